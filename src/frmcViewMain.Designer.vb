Option Strict Off
Option Explicit On

Partial Public Class frmcViewMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmcViewMain))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuFile = New System.Windows.Forms.MenuItem
        Me.mnuOpenSchedule = New System.Windows.Forms.MenuItem
        Me.mnuCloseSchedule = New System.Windows.Forms.MenuItem
        Me.mnuRefreshServer = New System.Windows.Forms.MenuItem
        Me.mnuImport = New System.Windows.Forms.MenuItem
        Me.mnuFileBar1 = New System.Windows.Forms.MenuItem
        Me.mnuExit = New System.Windows.Forms.MenuItem
        Me.mnuExpired = New System.Windows.Forms.MenuItem
        Me.mnuUninstall = New System.Windows.Forms.MenuItem
        Me.mnuInsert = New System.Windows.Forms.MenuItem
        Me.mnuInsertRpt = New System.Windows.Forms.MenuItem
        Me.mnuInsertCollection = New System.Windows.Forms.MenuItem
        Me.mnuNewFileCommand = New System.Windows.Forms.MenuItem
        Me.mnuInsertFolder = New System.Windows.Forms.MenuItem
        Me.mnuInsertMailMessage = New System.Windows.Forms.MenuItem
        Me.mnuLoadProgram = New System.Windows.Forms.MenuItem
        Me.mnuInsertGroup = New System.Windows.Forms.MenuItem
        Me.mnuInsertTrigger = New System.Windows.Forms.MenuItem
        Me.mnuInsertBar = New System.Windows.Forms.MenuItem
        Me.mnuInsertMappedDrive = New System.Windows.Forms.MenuItem
        Me.mnuInsertApplication = New System.Windows.Forms.MenuItem
        Me.mnuInsertTableMap = New System.Windows.Forms.MenuItem
        Me.mnuInsertTimeZone = New System.Windows.Forms.MenuItem
        Me.mnuEdit = New System.Windows.Forms.MenuItem
        Me.mnuFind = New System.Windows.Forms.MenuItem
        Me.mnuMainParm = New System.Windows.Forms.MenuItem
        Me.mnuAddParm = New System.Windows.Forms.MenuItem
        Me.mnuRemoveParm = New System.Windows.Forms.MenuItem
        Me.mnuParmBar = New System.Windows.Forms.MenuItem
        Me.mnuDateParm = New System.Windows.Forms.MenuItem
        Me.mnuCollectionFieldP = New System.Windows.Forms.MenuItem
        Me.mnuNULLValue = New System.Windows.Forms.MenuItem
        Me.mnuMultirun = New System.Windows.Forms.MenuItem
        Me.mnuNewMultiLine = New System.Windows.Forms.MenuItem
        Me.mnuNewMultiComment = New System.Windows.Forms.MenuItem
        Me.mnuRemoveMultiLine = New System.Windows.Forms.MenuItem
        Me.mnuMultiSep1 = New System.Windows.Forms.MenuItem
        Me.mnuMultiLineUp = New System.Windows.Forms.MenuItem
        Me.mnuMultiLineDown = New System.Windows.Forms.MenuItem
        Me.mnuMultiBar2 = New System.Windows.Forms.MenuItem
        Me.mnuMultiRunFrom = New System.Windows.Forms.MenuItem
        Me.mnuEditBar1 = New System.Windows.Forms.MenuItem
        Me.mnuRemove = New System.Windows.Forms.MenuItem
        Me.mnuRemoveMember = New System.Windows.Forms.MenuItem
        Me.mnuList = New System.Windows.Forms.MenuItem
        Me.mnuNewList = New System.Windows.Forms.MenuItem
        Me.mnuNewPrinterList = New System.Windows.Forms.MenuItem
        Me.mnuEditList = New System.Windows.Forms.MenuItem
        Me.mnuDeleteList = New System.Windows.Forms.MenuItem
        Me.mnuSaveList = New System.Windows.Forms.MenuItem
        Me.mnuListSep = New System.Windows.Forms.MenuItem
        Me.mnuListEntry = New System.Windows.Forms.MenuItem
        Me.mnuNewListEntry = New System.Windows.Forms.MenuItem
        Me.mnuRemoveListEntry = New System.Windows.Forms.MenuItem
        Me.mnuListFormat = New System.Windows.Forms.MenuItem
        Me.mnuGeneralFormat = New System.Windows.Forms.MenuItem
        Me.mnuDateFormat = New System.Windows.Forms.MenuItem
        Me.mnuDateTimeFormat = New System.Windows.Forms.MenuItem
        Me.mnuEditGroups = New System.Windows.Forms.MenuItem
        Me.mnuRenameGroup = New System.Windows.Forms.MenuItem
        Me.mnuRemoveGroup = New System.Windows.Forms.MenuItem
        Me.mnuRun = New System.Windows.Forms.MenuItem
        Me.mnuRunNow = New System.Windows.Forms.MenuItem
        Me.mnuRunLocal = New System.Windows.Forms.MenuItem
        Me.mnuView = New System.Windows.Forms.MenuItem
        Me.mnuOpenReport = New System.Windows.Forms.MenuItem
        Me.mnuViewLog = New System.Windows.Forms.MenuItem
        Me.mnuViewBar = New System.Windows.Forms.MenuItem
        Me.mnuServiceStatus = New System.Windows.Forms.MenuItem
        Me.mnuViewCalendar = New System.Windows.Forms.MenuItem
        Me.mnuViewDestinationDomains = New System.Windows.Forms.MenuItem
        Me.mnuSort = New System.Windows.Forms.MenuItem
        Me.mnuSortScheduleID = New System.Windows.Forms.MenuItem
        Me.mnuSortName = New System.Windows.Forms.MenuItem
        Me.mnuSortGroup = New System.Windows.Forms.MenuItem
        Me.mnuSortFreq = New System.Windows.Forms.MenuItem
        Me.mnuSortNextRun = New System.Windows.Forms.MenuItem
        Me.mnuSortLastRun = New System.Windows.Forms.MenuItem
        Me.mnuSortDest = New System.Windows.Forms.MenuItem
        Me.mnuFilter = New System.Windows.Forms.MenuItem
        Me.mnuHideMembers = New System.Windows.Forms.MenuItem
        Me.mnuTools = New System.Windows.Forms.MenuItem
        Me.mnuBackupRestore = New System.Windows.Forms.MenuItem
        Me.mnuBackupSchedule = New System.Windows.Forms.MenuItem
        Me.mnuRestoreSchedule = New System.Windows.Forms.MenuItem
        Me.mnuToolsBar1a = New System.Windows.Forms.MenuItem
        Me.mnuSuspendReports = New System.Windows.Forms.MenuItem
        Me.mnuResumeReports = New System.Windows.Forms.MenuItem
        Me.mnuToolsbar2 = New System.Windows.Forms.MenuItem
        Me.mnuEditConfig = New System.Windows.Forms.MenuItem
        Me.mnuServiceInstall = New System.Windows.Forms.MenuItem
        Me.mnuServiceUninstall = New System.Windows.Forms.MenuItem
        Me.mnuToolsBar3 = New System.Windows.Forms.MenuItem
        Me.mnuResetRemUsers = New System.Windows.Forms.MenuItem
        Me.mnuRefreshReport = New System.Windows.Forms.MenuItem
        Me.mnuHelp = New System.Windows.Forms.MenuItem
        Me.mnuHelpCVR = New System.Windows.Forms.MenuItem
        Me.mnuHelpCVS = New System.Windows.Forms.MenuItem
        Me.mnuPurchase = New System.Windows.Forms.MenuItem
        Me.mnuActivateProd = New System.Windows.Forms.MenuItem
        Me.mnuKnowledgebase = New System.Windows.Forms.MenuItem
        Me.mnuTrouble = New System.Windows.Forms.MenuItem
        Me.mnuSendTestMessage = New System.Windows.Forms.MenuItem
        Me.mnuSendChelsea = New System.Windows.Forms.MenuItem
        Me.mnuTestConnection = New System.Windows.Forms.MenuItem
        Me.mnuSetDebug = New System.Windows.Forms.MenuItem
        Me.mnuDebugOff = New System.Windows.Forms.MenuItem
        Me.mnuDebugOn = New System.Windows.Forms.MenuItem
        Me.mnuSetTest = New System.Windows.Forms.MenuItem
        Me.mnuTroubleBar = New System.Windows.Forms.MenuItem
        Me.mnuRefreshPrinter = New System.Windows.Forms.MenuItem
        Me.mnuPreLaunch = New System.Windows.Forms.MenuItem
        Me.mnuTroubleBar2 = New System.Windows.Forms.MenuItem
        Me.mnuWriteEventLogs = New System.Windows.Forms.MenuItem
        Me.mnuDeleteLog = New System.Windows.Forms.MenuItem
        Me.mnuHelpBar = New System.Windows.Forms.MenuItem
        Me.mnuHelpCTL = New System.Windows.Forms.MenuItem
        Me.mnuHelpBar2 = New System.Windows.Forms.MenuItem
        Me.mnuAbout = New System.Windows.Forms.MenuItem
        Me.mnuTest = New System.Windows.Forms.MenuItem
        Me.mnuTestProcessServer = New System.Windows.Forms.MenuItem
        Me.mnuTestProcessSchedule = New System.Windows.Forms.MenuItem
        Me.mnuShowIcons = New System.Windows.Forms.MenuItem
        Me.mnuRebuildUsers = New System.Windows.Forms.MenuItem
        Me.mnuProcessMail = New System.Windows.Forms.MenuItem
        Me.mnuPurgeBackup = New System.Windows.Forms.MenuItem
        Me.mnuAddLog = New System.Windows.Forms.MenuItem
        Me.mnuPurgeLog = New System.Windows.Forms.MenuItem
        Me.mnuSendStats = New System.Windows.Forms.MenuItem
        Me.mnuSetStackTrace = New System.Windows.Forms.MenuItem
        Me.mnuShowDrives = New System.Windows.Forms.MenuItem
        Me.mnuSaveDiagnostics = New System.Windows.Forms.MenuItem
        Me.mnuTestBar = New System.Windows.Forms.MenuItem
        Me.mnuHideTestMenu = New System.Windows.Forms.MenuItem
        Me.sbRemote = New System.Windows.Forms.StatusBar
        Me.sbLicense = New System.Windows.Forms.StatusBarPanel
        Me.sbStatus = New System.Windows.Forms.StatusBarPanel
        Me.dlgOpen = New System.Windows.Forms.OpenFileDialog
        Me.tvSchedule = New System.Windows.Forms.TreeView
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.dgSchedule = New System.Windows.Forms.DataGrid
        Me.GridMenu = New System.Windows.Forms.ContextMenu
        Me.mnuGridBrowse = New System.Windows.Forms.MenuItem
        Me.mnuGridCalendar = New System.Windows.Forms.MenuItem
        Me.mnuGridDynamicDate = New System.Windows.Forms.MenuItem
        Me.mnuCollectionFieldG = New System.Windows.Forms.MenuItem
        Me.mnuGridNULL = New System.Windows.Forms.MenuItem
        Me.mnuGridSpecific = New System.Windows.Forms.MenuItem
        Me.mnuShowTags = New System.Windows.Forms.MenuItem
        Me.mnuGridNotAvailable = New System.Windows.Forms.MenuItem
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn2 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn4 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn5 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn6 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.txtRemote = New System.Windows.Forms.TextBox
        Me.cmbRemote = New System.Windows.Forms.ComboBox
        Me.dtRemote = New System.Windows.Forms.DateTimePicker
        Me.cmdSave = New System.Windows.Forms.Button
        Me.dlgSave = New System.Windows.Forms.SaveFileDialog
        Me.udRemote = New System.Windows.Forms.NumericUpDown
        Me.mnuGetBlackList = New System.Windows.Forms.MenuItem
        CType(Me.sbLicense, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sbStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgSchedule, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udRemote, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.mnuExpired, Me.mnuInsert, Me.mnuEdit, Me.mnuRun, Me.mnuView, Me.mnuSort, Me.mnuFilter, Me.mnuTools, Me.mnuHelp, Me.mnuTest})
        '
        'mnuFile
        '
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuOpenSchedule, Me.mnuCloseSchedule, Me.mnuRefreshServer, Me.mnuImport, Me.mnuFileBar1, Me.mnuExit})
        Me.mnuFile.Text = "&File"
        '
        'mnuOpenSchedule
        '
        Me.mnuOpenSchedule.Index = 0
        Me.mnuOpenSchedule.Shortcut = System.Windows.Forms.Shortcut.CtrlO
        Me.mnuOpenSchedule.Text = "&Open Schedule Database"
        '
        'mnuCloseSchedule
        '
        Me.mnuCloseSchedule.Index = 1
        Me.mnuCloseSchedule.Text = "&Close Schedule Database"
        '
        'mnuRefreshServer
        '
        Me.mnuRefreshServer.Index = 2
        Me.mnuRefreshServer.Shortcut = System.Windows.Forms.Shortcut.F5
        Me.mnuRefreshServer.Text = "&Refresh Schedule Database"
        '
        'mnuImport
        '
        Me.mnuImport.Index = 3
        Me.mnuImport.Text = "&Import Schedule"
        '
        'mnuFileBar1
        '
        Me.mnuFileBar1.Index = 4
        Me.mnuFileBar1.Text = "-"
        '
        'mnuExit
        '
        Me.mnuExit.Index = 5
        Me.mnuExit.Text = "E&xit"
        '
        'mnuExpired
        '
        Me.mnuExpired.Index = 1
        Me.mnuExpired.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuUninstall})
        Me.mnuExpired.Text = "Expired"
        Me.mnuExpired.Visible = False
        '
        'mnuUninstall
        '
        Me.mnuUninstall.Index = 0
        Me.mnuUninstall.Text = "Uninstall Service"
        '
        'mnuInsert
        '
        Me.mnuInsert.Index = 2
        Me.mnuInsert.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuInsertRpt, Me.mnuInsertCollection, Me.mnuNewFileCommand, Me.mnuInsertFolder, Me.mnuInsertMailMessage, Me.mnuLoadProgram, Me.mnuInsertGroup, Me.mnuInsertTrigger, Me.mnuInsertBar, Me.mnuInsertMappedDrive, Me.mnuInsertApplication, Me.mnuInsertTableMap, Me.mnuInsertTimeZone})
        Me.mnuInsert.Text = "&Insert"
        '
        'mnuInsertRpt
        '
        Me.mnuInsertRpt.Index = 0
        Me.mnuInsertRpt.Text = "Crystal &Report"
        '
        'mnuInsertCollection
        '
        Me.mnuInsertCollection.Index = 1
        Me.mnuInsertCollection.Text = "&Collection"
        '
        'mnuNewFileCommand
        '
        Me.mnuNewFileCommand.Index = 2
        Me.mnuNewFileCommand.Text = "&Disk File Command"
        '
        'mnuInsertFolder
        '
        Me.mnuInsertFolder.Index = 3
        Me.mnuInsertFolder.Text = "&Folder"
        '
        'mnuInsertMailMessage
        '
        Me.mnuInsertMailMessage.Index = 4
        Me.mnuInsertMailMessage.Text = "&Mail Message"
        '
        'mnuLoadProgram
        '
        Me.mnuLoadProgram.Index = 5
        Me.mnuLoadProgram.Text = "&Program"
        '
        'mnuInsertGroup
        '
        Me.mnuInsertGroup.Index = 6
        Me.mnuInsertGroup.Text = "&Project"
        '
        'mnuInsertTrigger
        '
        Me.mnuInsertTrigger.Index = 7
        Me.mnuInsertTrigger.Text = "Trigger"
        Me.mnuInsertTrigger.Visible = False
        '
        'mnuInsertBar
        '
        Me.mnuInsertBar.Index = 8
        Me.mnuInsertBar.Text = "-"
        '
        'mnuInsertMappedDrive
        '
        Me.mnuInsertMappedDrive.Index = 9
        Me.mnuInsertMappedDrive.Text = "Mapped Drive"
        '
        'mnuInsertApplication
        '
        Me.mnuInsertApplication.Index = 10
        Me.mnuInsertApplication.Text = "Application"
        '
        'mnuInsertTableMap
        '
        Me.mnuInsertTableMap.Index = 11
        Me.mnuInsertTableMap.Text = "Table Map"
        '
        'mnuInsertTimeZone
        '
        Me.mnuInsertTimeZone.Index = 12
        Me.mnuInsertTimeZone.Text = "TimeZone"
        '
        'mnuEdit
        '
        Me.mnuEdit.Index = 3
        Me.mnuEdit.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFind, Me.mnuMainParm, Me.mnuMultirun, Me.mnuEditBar1, Me.mnuRemove, Me.mnuRemoveMember, Me.mnuList, Me.mnuEditGroups})
        Me.mnuEdit.Text = "&Edit"
        '
        'mnuFind
        '
        Me.mnuFind.Index = 0
        Me.mnuFind.Text = "&Find and Replace"
        Me.mnuFind.Visible = False
        '
        'mnuMainParm
        '
        Me.mnuMainParm.Index = 1
        Me.mnuMainParm.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAddParm, Me.mnuRemoveParm, Me.mnuParmBar, Me.mnuDateParm, Me.mnuCollectionFieldP, Me.mnuNULLValue})
        Me.mnuMainParm.Text = "&Parameter"
        '
        'mnuAddParm
        '
        Me.mnuAddParm.Index = 0
        Me.mnuAddParm.Text = "New Multi Value"
        '
        'mnuRemoveParm
        '
        Me.mnuRemoveParm.Index = 1
        Me.mnuRemoveParm.Text = "Remove Multi Value"
        '
        'mnuParmBar
        '
        Me.mnuParmBar.Index = 2
        Me.mnuParmBar.Text = "-"
        '
        'mnuDateParm
        '
        Me.mnuDateParm.Index = 3
        Me.mnuDateParm.Text = "Dynamic Date"
        '
        'mnuCollectionFieldP
        '
        Me.mnuCollectionFieldP.Index = 4
        Me.mnuCollectionFieldP.Text = "Collection Field"
        '
        'mnuNULLValue
        '
        Me.mnuNULLValue.Index = 5
        Me.mnuNULLValue.Text = "Use NULL value"
        '
        'mnuMultirun
        '
        Me.mnuMultirun.Index = 2
        Me.mnuMultirun.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuNewMultiLine, Me.mnuNewMultiComment, Me.mnuRemoveMultiLine, Me.mnuMultiSep1, Me.mnuMultiLineUp, Me.mnuMultiLineDown, Me.mnuMultiBar2, Me.mnuMultiRunFrom})
        Me.mnuMultirun.Text = "&Multirun"
        '
        'mnuNewMultiLine
        '
        Me.mnuNewMultiLine.Index = 0
        Me.mnuNewMultiLine.Text = "New Line"
        '
        'mnuNewMultiComment
        '
        Me.mnuNewMultiComment.Index = 1
        Me.mnuNewMultiComment.Text = "New Comment"
        '
        'mnuRemoveMultiLine
        '
        Me.mnuRemoveMultiLine.Index = 2
        Me.mnuRemoveMultiLine.Text = "Remove Line"
        '
        'mnuMultiSep1
        '
        Me.mnuMultiSep1.Index = 3
        Me.mnuMultiSep1.Text = "-"
        '
        'mnuMultiLineUp
        '
        Me.mnuMultiLineUp.Index = 4
        Me.mnuMultiLineUp.Text = "Move Up"
        '
        'mnuMultiLineDown
        '
        Me.mnuMultiLineDown.Index = 5
        Me.mnuMultiLineDown.Text = "Move Down"
        '
        'mnuMultiBar2
        '
        Me.mnuMultiBar2.Index = 6
        Me.mnuMultiBar2.Text = "-"
        '
        'mnuMultiRunFrom
        '
        Me.mnuMultiRunFrom.Index = 7
        Me.mnuMultiRunFrom.Text = "Run From"
        '
        'mnuEditBar1
        '
        Me.mnuEditBar1.Index = 3
        Me.mnuEditBar1.Text = "-"
        '
        'mnuRemove
        '
        Me.mnuRemove.Index = 4
        Me.mnuRemove.Text = "Remove Item from Schedule"
        '
        'mnuRemoveMember
        '
        Me.mnuRemoveMember.Index = 5
        Me.mnuRemoveMember.Text = "Remove Member of Collection"
        '
        'mnuList
        '
        Me.mnuList.Index = 6
        Me.mnuList.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuNewList, Me.mnuNewPrinterList, Me.mnuEditList, Me.mnuDeleteList, Me.mnuSaveList, Me.mnuListSep, Me.mnuListEntry, Me.mnuListFormat})
        Me.mnuList.Text = "Manage &Lists"
        '
        'mnuNewList
        '
        Me.mnuNewList.Index = 0
        Me.mnuNewList.Text = "&New List File"
        '
        'mnuNewPrinterList
        '
        Me.mnuNewPrinterList.Index = 1
        Me.mnuNewPrinterList.Text = "New Printer List"
        '
        'mnuEditList
        '
        Me.mnuEditList.Index = 2
        Me.mnuEditList.Text = "Open List File"
        '
        'mnuDeleteList
        '
        Me.mnuDeleteList.Index = 3
        Me.mnuDeleteList.Text = "DeleteList"
        Me.mnuDeleteList.Visible = False
        '
        'mnuSaveList
        '
        Me.mnuSaveList.Index = 4
        Me.mnuSaveList.Text = "&Save List"
        '
        'mnuListSep
        '
        Me.mnuListSep.Index = 5
        Me.mnuListSep.Text = "-"
        '
        'mnuListEntry
        '
        Me.mnuListEntry.Index = 6
        Me.mnuListEntry.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuNewListEntry, Me.mnuRemoveListEntry})
        Me.mnuListEntry.Text = "Entry"
        '
        'mnuNewListEntry
        '
        Me.mnuNewListEntry.Index = 0
        Me.mnuNewListEntry.Text = "New Entry"
        '
        'mnuRemoveListEntry
        '
        Me.mnuRemoveListEntry.Index = 1
        Me.mnuRemoveListEntry.Text = "Remove Entry"
        '
        'mnuListFormat
        '
        Me.mnuListFormat.Index = 7
        Me.mnuListFormat.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuGeneralFormat, Me.mnuDateFormat, Me.mnuDateTimeFormat})
        Me.mnuListFormat.Text = "&Format"
        Me.mnuListFormat.Visible = False
        '
        'mnuGeneralFormat
        '
        Me.mnuGeneralFormat.Index = 0
        Me.mnuGeneralFormat.Text = "General"
        '
        'mnuDateFormat
        '
        Me.mnuDateFormat.Index = 1
        Me.mnuDateFormat.Text = "Date"
        '
        'mnuDateTimeFormat
        '
        Me.mnuDateTimeFormat.Index = 2
        Me.mnuDateTimeFormat.Text = "Date Time"
        '
        'mnuEditGroups
        '
        Me.mnuEditGroups.Index = 7
        Me.mnuEditGroups.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuRenameGroup, Me.mnuRemoveGroup})
        Me.mnuEditGroups.Text = "Manage &Projects"
        '
        'mnuRenameGroup
        '
        Me.mnuRenameGroup.Index = 0
        Me.mnuRenameGroup.Text = "Rename Project"
        '
        'mnuRemoveGroup
        '
        Me.mnuRemoveGroup.Index = 1
        Me.mnuRemoveGroup.Text = "Remove Project"
        '
        'mnuRun
        '
        Me.mnuRun.Index = 4
        Me.mnuRun.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuRunNow, Me.mnuRunLocal})
        Me.mnuRun.Text = "&Run"
        '
        'mnuRunNow
        '
        Me.mnuRunNow.Index = 0
        Me.mnuRunNow.Text = "&Run Report Now on Server"
        '
        'mnuRunLocal
        '
        Me.mnuRunLocal.Index = 1
        Me.mnuRunLocal.Text = "Run Report Now on Desktop"
        '
        'mnuView
        '
        Me.mnuView.Index = 5
        Me.mnuView.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuOpenReport, Me.mnuViewLog, Me.mnuViewBar, Me.mnuServiceStatus, Me.mnuViewCalendar, Me.mnuViewDestinationDomains})
        Me.mnuView.Text = "&View"
        '
        'mnuOpenReport
        '
        Me.mnuOpenReport.Index = 0
        Me.mnuOpenReport.Text = "View Report"
        '
        'mnuViewLog
        '
        Me.mnuViewLog.Index = 1
        Me.mnuViewLog.Text = "&View Log"
        '
        'mnuViewBar
        '
        Me.mnuViewBar.Index = 2
        Me.mnuViewBar.Text = "-"
        '
        'mnuServiceStatus
        '
        Me.mnuServiceStatus.Index = 3
        Me.mnuServiceStatus.Text = "cViewSERVER Status"
        '
        'mnuViewCalendar
        '
        Me.mnuViewCalendar.Index = 4
        Me.mnuViewCalendar.Text = "Item Calendar"
        '
        'mnuViewDestinationDomains
        '
        Me.mnuViewDestinationDomains.Index = 5
        Me.mnuViewDestinationDomains.Text = "Destination Domains"
        '
        'mnuSort
        '
        Me.mnuSort.Index = 6
        Me.mnuSort.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuSortScheduleID, Me.mnuSortName, Me.mnuSortGroup, Me.mnuSortFreq, Me.mnuSortNextRun, Me.mnuSortLastRun, Me.mnuSortDest})
        Me.mnuSort.Text = "&Sort"
        '
        'mnuSortScheduleID
        '
        Me.mnuSortScheduleID.Index = 0
        Me.mnuSortScheduleID.Text = "by ScheduleID"
        '
        'mnuSortName
        '
        Me.mnuSortName.Index = 1
        Me.mnuSortName.Text = "by Name"
        '
        'mnuSortGroup
        '
        Me.mnuSortGroup.Index = 2
        Me.mnuSortGroup.Text = "by Project"
        '
        'mnuSortFreq
        '
        Me.mnuSortFreq.Index = 3
        Me.mnuSortFreq.Text = "by Frequency"
        '
        'mnuSortNextRun
        '
        Me.mnuSortNextRun.Index = 4
        Me.mnuSortNextRun.Text = "by Next Run"
        '
        'mnuSortLastRun
        '
        Me.mnuSortLastRun.Index = 5
        Me.mnuSortLastRun.Text = "by Previous Run"
        '
        'mnuSortDest
        '
        Me.mnuSortDest.Index = 6
        Me.mnuSortDest.Text = "by Destination"
        '
        'mnuFilter
        '
        Me.mnuFilter.Index = 7
        Me.mnuFilter.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuHideMembers})
        Me.mnuFilter.Text = "&Filter"
        '
        'mnuHideMembers
        '
        Me.mnuHideMembers.Index = 0
        Me.mnuHideMembers.Text = "Hide Members of Collections"
        '
        'mnuTools
        '
        Me.mnuTools.Index = 8
        Me.mnuTools.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuBackupRestore, Me.mnuToolsBar1a, Me.mnuSuspendReports, Me.mnuResumeReports, Me.mnuToolsbar2, Me.mnuEditConfig, Me.mnuServiceInstall, Me.mnuServiceUninstall, Me.mnuToolsBar3, Me.mnuResetRemUsers, Me.mnuRefreshReport})
        Me.mnuTools.Text = "&Tools"
        '
        'mnuBackupRestore
        '
        Me.mnuBackupRestore.Index = 0
        Me.mnuBackupRestore.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuBackupSchedule, Me.mnuRestoreSchedule})
        Me.mnuBackupRestore.Text = "Backup and Restore"
        '
        'mnuBackupSchedule
        '
        Me.mnuBackupSchedule.Index = 0
        Me.mnuBackupSchedule.Text = "&Backup Schedule Database"
        '
        'mnuRestoreSchedule
        '
        Me.mnuRestoreSchedule.Index = 1
        Me.mnuRestoreSchedule.Text = "Restore Schedule Database"
        '
        'mnuToolsBar1a
        '
        Me.mnuToolsBar1a.Index = 1
        Me.mnuToolsBar1a.Text = "-"
        '
        'mnuSuspendReports
        '
        Me.mnuSuspendReports.Index = 2
        Me.mnuSuspendReports.Text = "Suspend Report Processing"
        '
        'mnuResumeReports
        '
        Me.mnuResumeReports.Index = 3
        Me.mnuResumeReports.Text = "Resume Report Processing"
        '
        'mnuToolsbar2
        '
        Me.mnuToolsbar2.Index = 4
        Me.mnuToolsbar2.Text = "-"
        '
        'mnuEditConfig
        '
        Me.mnuEditConfig.Index = 5
        Me.mnuEditConfig.Text = "Configuration"
        '
        'mnuServiceInstall
        '
        Me.mnuServiceInstall.Index = 6
        Me.mnuServiceInstall.Text = "Install cViewSERVER service"
        '
        'mnuServiceUninstall
        '
        Me.mnuServiceUninstall.Index = 7
        Me.mnuServiceUninstall.Text = "Remove cViewSERVER service"
        '
        'mnuToolsBar3
        '
        Me.mnuToolsBar3.Index = 8
        Me.mnuToolsBar3.Text = "-"
        '
        'mnuResetRemUsers
        '
        Me.mnuResetRemUsers.Index = 9
        Me.mnuResetRemUsers.Text = "Reset Remote User Licenses"
        '
        'mnuRefreshReport
        '
        Me.mnuRefreshReport.Index = 10
        Me.mnuRefreshReport.Text = "Refresh Report"
        '
        'mnuHelp
        '
        Me.mnuHelp.Index = 9
        Me.mnuHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuHelpCVR, Me.mnuHelpCVS, Me.mnuPurchase, Me.mnuActivateProd, Me.mnuKnowledgebase, Me.mnuTrouble, Me.mnuHelpBar, Me.mnuHelpCTL, Me.mnuHelpBar2, Me.mnuAbout})
        Me.mnuHelp.Text = "&Help"
        '
        'mnuHelpCVR
        '
        Me.mnuHelpCVR.Index = 0
        Me.mnuHelpCVR.Shortcut = System.Windows.Forms.Shortcut.F1
        Me.mnuHelpCVR.Text = "cViewREMOTE Help Pages"
        '
        'mnuHelpCVS
        '
        Me.mnuHelpCVS.Index = 1
        Me.mnuHelpCVS.Text = "cViewSERVER Help Pages"
        '
        'mnuPurchase
        '
        Me.mnuPurchase.Index = 2
        Me.mnuPurchase.Text = "Purchase Now"
        '
        'mnuActivateProd
        '
        Me.mnuActivateProd.Index = 3
        Me.mnuActivateProd.Text = "Activate Product"
        '
        'mnuKnowledgebase
        '
        Me.mnuKnowledgebase.Index = 4
        Me.mnuKnowledgebase.Text = "Knowledgebase"
        '
        'mnuTrouble
        '
        Me.mnuTrouble.Index = 5
        Me.mnuTrouble.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuSendTestMessage, Me.mnuSendChelsea, Me.mnuTestConnection, Me.mnuSetDebug, Me.mnuTroubleBar, Me.mnuRefreshPrinter, Me.mnuPreLaunch, Me.mnuTroubleBar2, Me.mnuWriteEventLogs, Me.mnuDeleteLog})
        Me.mnuTrouble.Text = "Troubleshooting"
        '
        'mnuSendTestMessage
        '
        Me.mnuSendTestMessage.Index = 0
        Me.mnuSendTestMessage.Text = "Send Test Message"
        '
        'mnuSendChelsea
        '
        Me.mnuSendChelsea.Index = 1
        Me.mnuSendChelsea.Text = "Send XML files to Fabrikam"
        '
        'mnuTestConnection
        '
        Me.mnuTestConnection.Index = 2
        Me.mnuTestConnection.Text = "Send connection details to Fabrikam"
        '
        'mnuSetDebug
        '
        Me.mnuSetDebug.Index = 3
        Me.mnuSetDebug.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuDebugOff, Me.mnuDebugOn, Me.mnuSetTest})
        Me.mnuSetDebug.Text = "Set Debug Level"
        '
        'mnuDebugOff
        '
        Me.mnuDebugOff.Index = 0
        Me.mnuDebugOff.Text = "Off"
        '
        'mnuDebugOn
        '
        Me.mnuDebugOn.Index = 1
        Me.mnuDebugOn.Text = "On"
        '
        'mnuSetTest
        '
        Me.mnuSetTest.Index = 2
        Me.mnuSetTest.Text = "Test"
        '
        'mnuTroubleBar
        '
        Me.mnuTroubleBar.Index = 4
        Me.mnuTroubleBar.Text = "-"
        '
        'mnuRefreshPrinter
        '
        Me.mnuRefreshPrinter.Index = 5
        Me.mnuRefreshPrinter.Text = "Refresh Printer List"
        '
        'mnuPreLaunch
        '
        Me.mnuPreLaunch.Index = 6
        Me.mnuPreLaunch.Text = "Prelaunch Checklist"
        '
        'mnuTroubleBar2
        '
        Me.mnuTroubleBar2.Index = 7
        Me.mnuTroubleBar2.Text = "-"
        '
        'mnuWriteEventLogs
        '
        Me.mnuWriteEventLogs.Index = 8
        Me.mnuWriteEventLogs.Text = "Write Event Logs"
        '
        'mnuDeleteLog
        '
        Me.mnuDeleteLog.Index = 9
        Me.mnuDeleteLog.Text = "Delete Event Log Files"
        '
        'mnuHelpBar
        '
        Me.mnuHelpBar.Index = 6
        Me.mnuHelpBar.Text = "-"
        '
        'mnuHelpCTL
        '
        Me.mnuHelpCTL.Index = 7
        Me.mnuHelpCTL.Text = "Fabrikam Home Page"
        '
        'mnuHelpBar2
        '
        Me.mnuHelpBar2.Index = 8
        Me.mnuHelpBar2.Text = "-"
        '
        'mnuAbout
        '
        Me.mnuAbout.Index = 9
        Me.mnuAbout.Text = "About cViewREMOTE"
        '
        'mnuTest
        '
        Me.mnuTest.Index = 10
        Me.mnuTest.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuTestProcessServer, Me.mnuTestProcessSchedule, Me.mnuShowIcons, Me.mnuRebuildUsers, Me.mnuProcessMail, Me.mnuPurgeBackup, Me.mnuAddLog, Me.mnuPurgeLog, Me.mnuGetBlackList, Me.mnuSendStats, Me.mnuSetStackTrace, Me.mnuShowDrives, Me.mnuSaveDiagnostics, Me.mnuTestBar, Me.mnuHideTestMenu})
        Me.mnuTest.Text = "Test"
        Me.mnuTest.Visible = False
        '
        'mnuTestProcessServer
        '
        Me.mnuTestProcessServer.Index = 0
        Me.mnuTestProcessServer.Text = "Process Updates"
        '
        'mnuTestProcessSchedule
        '
        Me.mnuTestProcessSchedule.Index = 1
        Me.mnuTestProcessSchedule.Text = "Process Schedule"
        '
        'mnuShowIcons
        '
        Me.mnuShowIcons.Index = 2
        Me.mnuShowIcons.Text = "Show Icons"
        '
        'mnuRebuildUsers
        '
        Me.mnuRebuildUsers.Index = 3
        Me.mnuRebuildUsers.Text = "Rebuild Users"
        '
        'mnuProcessMail
        '
        Me.mnuProcessMail.Index = 4
        Me.mnuProcessMail.Text = "Process Mail"
        '
        'mnuPurgeBackup
        '
        Me.mnuPurgeBackup.Index = 5
        Me.mnuPurgeBackup.Text = "Purge Backup"
        '
        'mnuAddLog
        '
        Me.mnuAddLog.Index = 6
        Me.mnuAddLog.Text = "AddLog"
        '
        'mnuPurgeLog
        '
        Me.mnuPurgeLog.Index = 7
        Me.mnuPurgeLog.Text = "PurgeLog"
        '
        'mnuSendStats
        '
        Me.mnuSendStats.Index = 9
        Me.mnuSendStats.Text = "Send Stats"
        '
        'mnuSetStackTrace
        '
        Me.mnuSetStackTrace.Index = 10
        Me.mnuSetStackTrace.Text = "Set StackTrace"
        '
        'mnuShowDrives
        '
        Me.mnuShowDrives.Index = 11
        Me.mnuShowDrives.Text = "ShowDrives"
        '
        'mnuSaveDiagnostics
        '
        Me.mnuSaveDiagnostics.Index = 12
        Me.mnuSaveDiagnostics.Text = "Save Diagnostic File"
        '
        'mnuTestBar
        '
        Me.mnuTestBar.Index = 13
        Me.mnuTestBar.Text = "-"
        '
        'mnuHideTestMenu
        '
        Me.mnuHideTestMenu.Index = 14
        Me.mnuHideTestMenu.Text = "Hide Test Menu"
        '
        'sbRemote
        '
        Me.sbRemote.Location = New System.Drawing.Point(0, 249)
        Me.sbRemote.Name = "sbRemote"
        Me.sbRemote.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.sbLicense, Me.sbStatus})
        Me.sbRemote.Size = New System.Drawing.Size(568, 24)
        Me.sbRemote.TabIndex = 0
        '
        'sbLicense
        '
        Me.sbLicense.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        Me.sbLicense.Text = "License"
        Me.sbLicense.Width = 53
        '
        'sbStatus
        '
        Me.sbStatus.Text = "Status"
        '
        'tvSchedule
        '
        Me.tvSchedule.Dock = System.Windows.Forms.DockStyle.Left
        Me.tvSchedule.ImageList = Me.ImageList1
        Me.tvSchedule.Name = "tvSchedule"
        Me.tvSchedule.Size = New System.Drawing.Size(184, 249)
        Me.tvSchedule.TabIndex = 2
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'Splitter1
        '
        Me.Splitter1.Location = New System.Drawing.Point(184, 0)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(8, 249)
        Me.Splitter1.TabIndex = 3
        Me.Splitter1.TabStop = False
        '
        'dgSchedule
        '
        Me.dgSchedule.ContextMenu = Me.GridMenu
        Me.dgSchedule.DataMember = ""
        Me.dgSchedule.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgSchedule.GridLineColor = System.Drawing.Color.Silver
        Me.dgSchedule.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgSchedule.Location = New System.Drawing.Point(192, 0)
        Me.dgSchedule.Name = "dgSchedule"
        Me.dgSchedule.Size = New System.Drawing.Size(376, 249)
        Me.dgSchedule.TabIndex = 4
        Me.dgSchedule.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        '
        'GridMenu
        '
        Me.GridMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuGridBrowse, Me.mnuGridCalendar, Me.mnuGridDynamicDate, Me.mnuCollectionFieldG, Me.mnuGridNULL, Me.mnuGridSpecific, Me.mnuShowTags, Me.mnuGridNotAvailable})
        '
        'mnuGridBrowse
        '
        Me.mnuGridBrowse.Index = 0
        Me.mnuGridBrowse.Text = "Browse"
        '
        'mnuGridCalendar
        '
        Me.mnuGridCalendar.Index = 1
        Me.mnuGridCalendar.Text = "Calendar"
        '
        'mnuGridDynamicDate
        '
        Me.mnuGridDynamicDate.Index = 2
        Me.mnuGridDynamicDate.Text = "Dynamic Date"
        '
        'mnuCollectionFieldG
        '
        Me.mnuCollectionFieldG.Index = 3
        Me.mnuCollectionFieldG.Text = "Collection Field"
        '
        'mnuGridNULL
        '
        Me.mnuGridNULL.Index = 4
        Me.mnuGridNULL.Text = "Null Value"
        '
        'mnuGridSpecific
        '
        Me.mnuGridSpecific.Index = 5
        Me.mnuGridSpecific.Text = "Specific Value"
        '
        'mnuShowTags
        '
        Me.mnuShowTags.Index = 6
        Me.mnuShowTags.Text = "Show Tags"
        '
        'mnuGridNotAvailable
        '
        Me.mnuGridNotAvailable.Index = 7
        Me.mnuGridNotAvailable.Text = "Not Available"
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.AllowSorting = False
        Me.DataGridTableStyle1.DataGrid = Me.dgSchedule
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn2, Me.DataGridTextBoxColumn4, Me.DataGridTextBoxColumn5, Me.DataGridTextBoxColumn6})
        Me.DataGridTableStyle1.GridLineColor = System.Drawing.Color.Silver
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = ""
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Format = ""
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = "Setting"
        Me.DataGridTextBoxColumn1.MappingName = "Property"
        Me.DataGridTextBoxColumn1.ReadOnly = True
        Me.DataGridTextBoxColumn1.Width = 75
        '
        'DataGridTextBoxColumn2
        '
        Me.DataGridTextBoxColumn2.Format = ""
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.HeaderText = "Value"
        Me.DataGridTextBoxColumn2.MappingName = "Value"
        Me.DataGridTextBoxColumn2.Width = 75
        '
        'DataGridTextBoxColumn4
        '
        Me.DataGridTextBoxColumn4.Format = ""
        Me.DataGridTextBoxColumn4.FormatInfo = Nothing
        Me.DataGridTextBoxColumn4.HeaderText = "Tag"
        Me.DataGridTextBoxColumn4.MappingName = "Tag"
        Me.DataGridTextBoxColumn4.ReadOnly = True
        Me.DataGridTextBoxColumn4.Width = 0
        '
        'DataGridTextBoxColumn5
        '
        Me.DataGridTextBoxColumn5.Format = ""
        Me.DataGridTextBoxColumn5.FormatInfo = Nothing
        Me.DataGridTextBoxColumn5.HeaderText = "Format"
        Me.DataGridTextBoxColumn5.MappingName = "Format"
        Me.DataGridTextBoxColumn5.ReadOnly = True
        Me.DataGridTextBoxColumn5.Width = 0
        '
        'DataGridTextBoxColumn6
        '
        Me.DataGridTextBoxColumn6.Format = ""
        Me.DataGridTextBoxColumn6.FormatInfo = Nothing
        Me.DataGridTextBoxColumn6.MappingName = "Original"
        Me.DataGridTextBoxColumn6.ReadOnly = True
        Me.DataGridTextBoxColumn6.Width = 0
        '
        'txtRemote
        '
        Me.txtRemote.BackColor = System.Drawing.Color.PeachPuff
        Me.txtRemote.ContextMenu = Me.GridMenu
        Me.txtRemote.Location = New System.Drawing.Point(328, 176)
        Me.txtRemote.Multiline = True
        Me.txtRemote.Name = "txtRemote"
        Me.txtRemote.Size = New System.Drawing.Size(144, 80)
        Me.txtRemote.TabIndex = 5
        Me.txtRemote.Text = ""
        '
        'cmbRemote
        '
        Me.cmbRemote.ContextMenu = Me.GridMenu
        Me.cmbRemote.Location = New System.Drawing.Point(432, 216)
        Me.cmbRemote.MaxDropDownItems = 20
        Me.cmbRemote.Name = "cmbRemote"
        Me.cmbRemote.Size = New System.Drawing.Size(121, 21)
        Me.cmbRemote.TabIndex = 6
        '
        'dtRemote
        '
        Me.dtRemote.ContextMenu = Me.GridMenu
        Me.dtRemote.CustomFormat = "dd-MMM-yyyy HH:mm"
        Me.dtRemote.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtRemote.Location = New System.Drawing.Point(56, 232)
        Me.dtRemote.Name = "dtRemote"
        Me.dtRemote.TabIndex = 7
        '
        'cmdSave
        '
        Me.cmdSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSave.Location = New System.Drawing.Point(480, 248)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.TabIndex = 8
        Me.cmdSave.Text = "&Save"
        '
        'dlgSave
        '
        Me.dlgSave.FileName = "doc1"
        '
        'udRemote
        '
        Me.udRemote.Location = New System.Drawing.Point(260, 126)
        Me.udRemote.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.udRemote.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.udRemote.Name = "udRemote"
        Me.udRemote.Size = New System.Drawing.Size(48, 20)
        Me.udRemote.TabIndex = 10
        '
        'mnuGetBlackList
        '
        Me.mnuGetBlackList.Index = 8
        Me.mnuGetBlackList.Text = "Get BlackList"
        '
        'frmcViewMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(568, 273)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.udRemote, Me.cmdSave, Me.dtRemote, Me.cmbRemote, Me.txtRemote, Me.dgSchedule, Me.Splitter1, Me.tvSchedule, Me.sbRemote})
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Name = "frmcViewMain"
        Me.Text = "cViewREMOTE"
        CType(Me.sbLicense, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgSchedule, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udRemote, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
