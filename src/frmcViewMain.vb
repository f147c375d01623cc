' Declares the program's main window as a partial Windows Forms class. The constructor builds the
' base form and then its controls. The WithEvents fields hold its menus, schedule grid and tree,
' dialogs, editors and status panels. The private fields hold grid data, top-level tree nodes and
' the current selections. Because the class is Partial, the compiler merges these members with any
' other Partial declaration of frmcViewMain into one type, so a name declared here must not be
' declared again elsewhere in the class.
Imports cViewCLASS
Imports cViewCLASS.General
Imports System.ServiceProcess
Imports System.Drawing.Image
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine


Partial Public Class frmcViewMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

  ''' <summary>
  ''' Every new instance goes through this constructor, so the controls declared below exist only
  ''' after it returns.
  ''' </summary>
  Public Sub New()
    ' VB requires MyBase.New to be the first statement, which also ensures the underlying Form is
    ' set up before InitializeComponent creates and parents the child controls.
    MyBase.New()
    InitializeComponent()
  End Sub

  ''' <summary>
  ''' A WithEvents field lets methods attach to its events through Handles clauses, and assigning a
  ''' different object to the field moves those handlers to the new object.
  ''' </summary>
  Friend WithEvents mnuSendChelsea As System.Windows.Forms.MenuItem
  Friend WithEvents mnuResetRemUsers As System.Windows.Forms.MenuItem
  ''' <summary>
  ''' This is a NumericUpDown, and with dtRemote, cmbRemote and txtRemote it forms a set of four
  ''' different editor kinds that share the Remote suffix.
  ''' </summary>
  Friend WithEvents udRemote As System.Windows.Forms.NumericUpDown
  Friend WithEvents mnuDateParm As System.Windows.Forms.MenuItem
  Friend WithEvents mnuToolsBar3 As System.Windows.Forms.MenuItem
  Friend WithEvents mnuSortDest As System.Windows.Forms.MenuItem
  Friend WithEvents mnuInsertGroup As System.Windows.Forms.MenuItem
  Friend WithEvents mnuEditGroups As System.Windows.Forms.MenuItem
  Friend WithEvents mnuInsertCollection As System.Windows.Forms.MenuItem
  Friend WithEvents mnuToolsbar2 As System.Windows.Forms.MenuItem
  Friend WithEvents mnuRenameGroup As System.Windows.Forms.MenuItem
  Friend WithEvents mnuSortLastRun As System.Windows.Forms.MenuItem
  Friend WithEvents mnuPurchase As System.Windows.Forms.MenuItem
  Friend WithEvents mnuServiceUninstall As System.Windows.Forms.MenuItem
  Friend WithEvents mnuRemoveGroup As System.Windows.Forms.MenuItem
  Friend WithEvents mnuSortNextRun As System.Windows.Forms.MenuItem
  Friend WithEvents mnuSortFreq As System.Windows.Forms.MenuItem
  Friend WithEvents mnuSortGroup As System.Windows.Forms.MenuItem
  Friend WithEvents mnuSortName As System.Windows.Forms.MenuItem
  Friend WithEvents mnuBackupSchedule As System.Windows.Forms.MenuItem
  Friend WithEvents mnuSortScheduleID As System.Windows.Forms.MenuItem
  Friend WithEvents mnuOpenReport As System.Windows.Forms.MenuItem
  Friend WithEvents mnuOpenSchedule As System.Windows.Forms.MenuItem
  Friend WithEvents mnuBackupRestore As System.Windows.Forms.MenuItem
  Friend WithEvents mnuSuspendReports As System.Windows.Forms.MenuItem
  Friend WithEvents mnuRestoreSchedule As System.Windows.Forms.MenuItem
  Friend WithEvents mnuPreLaunch As System.Windows.Forms.MenuItem
  Friend WithEvents mnuTroubleBar As System.Windows.Forms.MenuItem
  Friend WithEvents mnuKnowledgebase As System.Windows.Forms.MenuItem
  Friend WithEvents mnuToolsBar1a As System.Windows.Forms.MenuItem
  Friend WithEvents mnuTrouble As System.Windows.Forms.MenuItem
  Friend WithEvents mnuViewBar As System.Windows.Forms.MenuItem
  Friend WithEvents mnuResumeReports As System.Windows.Forms.MenuItem
  Friend WithEvents mnuExpired As System.Windows.Forms.MenuItem
  Friend WithEvents mnuFilter As System.Windows.Forms.MenuItem
  Friend WithEvents mnuSort As System.Windows.Forms.MenuItem
  Friend WithEvents mnuHelpBar2 As System.Windows.Forms.MenuItem
  Friend WithEvents mnuUninstall As System.Windows.Forms.MenuItem
  Friend WithEvents mnuEditBar1 As System.Windows.Forms.MenuItem
  Friend WithEvents mnuTools As System.Windows.Forms.MenuItem
  Friend WithEvents mnuView As System.Windows.Forms.MenuItem
  Friend WithEvents mnuCloseSchedule As System.Windows.Forms.MenuItem
  Friend WithEvents mnuRemoveMember As System.Windows.Forms.MenuItem
  Friend WithEvents mnuInsert As System.Windows.Forms.MenuItem
  Friend WithEvents mnuEdit As System.Windows.Forms.MenuItem
  Friend WithEvents mnuSetTest As System.Windows.Forms.MenuItem
  Friend WithEvents mnuServiceInstall As System.Windows.Forms.MenuItem
  Friend WithEvents mnuRun As System.Windows.Forms.MenuItem
  Friend WithEvents mnuServiceStatus As System.Windows.Forms.MenuItem
  Friend WithEvents mnuHelpCTL As System.Windows.Forms.MenuItem
  Friend WithEvents mnuNULLValue As System.Windows.Forms.MenuItem
  Friend WithEvents mnuHelpCVS As System.Windows.Forms.MenuItem
  Friend WithEvents mnuHelpCVR As System.Windows.Forms.MenuItem
  Friend WithEvents mnuListEntry As System.Windows.Forms.MenuItem
  Friend WithEvents mnuParmBar As System.Windows.Forms.MenuItem
  Friend WithEvents mnuDeleteList As System.Windows.Forms.MenuItem
  Friend WithEvents mnuRefreshPrinter As System.Windows.Forms.MenuItem
  Friend WithEvents mnuRunLocal As System.Windows.Forms.MenuItem
  Friend WithEvents mnuTestConnection As System.Windows.Forms.MenuItem
  Friend WithEvents mnuActivateProd As System.Windows.Forms.MenuItem
  Friend WithEvents mnuSendTestMessage As System.Windows.Forms.MenuItem
  Friend WithEvents mnuDebugOn As System.Windows.Forms.MenuItem
  Friend WithEvents mnuDebugOff As System.Windows.Forms.MenuItem
  Friend WithEvents mnuSetDebug As System.Windows.Forms.MenuItem
  Friend WithEvents mnuLoadProgram As System.Windows.Forms.MenuItem
  Friend WithEvents mnuHelpBar As System.Windows.Forms.MenuItem
  Friend WithEvents mnuTestProcessSchedule As System.Windows.Forms.MenuItem
  Friend WithEvents mnuTestProcessServer As System.Windows.Forms.MenuItem
  Friend WithEvents mnuMultiBar2 As System.Windows.Forms.MenuItem
  Friend WithEvents mnuMultiRunFrom As System.Windows.Forms.MenuItem
  Friend WithEvents mnuMultiSep1 As System.Windows.Forms.MenuItem
  Friend WithEvents mnuMultiLineDown As System.Windows.Forms.MenuItem
  Friend WithEvents mnuMultiLineUp As System.Windows.Forms.MenuItem
  Friend WithEvents mnuRemoveMultiLine As System.Windows.Forms.MenuItem
  Friend WithEvents mnuNewMultiLine As System.Windows.Forms.MenuItem
  Friend WithEvents mnuRefreshReport As System.Windows.Forms.MenuItem
  Friend WithEvents mnuAbout As System.Windows.Forms.MenuItem
  Friend WithEvents mnuFileBar1 As System.Windows.Forms.MenuItem
  Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
  Friend WithEvents mnuMultirun As System.Windows.Forms.MenuItem
  Friend WithEvents mnuEditList As System.Windows.Forms.MenuItem
  Friend WithEvents mnuRemoveListEntry As System.Windows.Forms.MenuItem
  Friend WithEvents mnuHideTestMenu As System.Windows.Forms.MenuItem
  Friend WithEvents mnuNewListEntry As System.Windows.Forms.MenuItem
  ''' <summary>
  ''' The Save and Open dialogs return DialogResult.OK only when the user confirms, and FileName
  ''' should be read only in that case.
  ''' </summary>
  Friend WithEvents dlgSave As System.Windows.Forms.SaveFileDialog
  Friend WithEvents cmdSave As System.Windows.Forms.Button
  Friend WithEvents mnuListSep As System.Windows.Forms.MenuItem
  Friend WithEvents mnuDateTimeFormat As System.Windows.Forms.MenuItem
  Friend WithEvents mnuDateFormat As System.Windows.Forms.MenuItem
  Friend WithEvents mnuGeneralFormat As System.Windows.Forms.MenuItem
  Friend WithEvents mnuListFormat As System.Windows.Forms.MenuItem
  Friend WithEvents mnuSaveList As System.Windows.Forms.MenuItem
  Friend WithEvents mnuNewList As System.Windows.Forms.MenuItem
  Friend WithEvents mnuRemoveParm As System.Windows.Forms.MenuItem
  Friend WithEvents mnuShowIcons As System.Windows.Forms.MenuItem
  Friend WithEvents mnuAddParm As System.Windows.Forms.MenuItem
  Friend WithEvents mnuMainParm As System.Windows.Forms.MenuItem
  ''' <summary>
  ''' DateTimePicker.Value is always a valid date, so unlike txtRemote it cannot hold an empty entry
  ''' on its own.
  ''' </summary>
  Friend WithEvents dtRemote As System.Windows.Forms.DateTimePicker
  Friend WithEvents cmbRemote As System.Windows.Forms.ComboBox
  Friend WithEvents txtRemote As System.Windows.Forms.TextBox
  ''' <summary>
  ''' A DataGridTextBoxColumn takes effect only after it is added to a DataGridTableStyle's
  ''' GridColumnStyles, and then only for the member named by its MappingName.
  ''' </summary>
  Friend WithEvents DataGridTextBoxColumn6 As System.Windows.Forms.DataGridTextBoxColumn
  Friend WithEvents DataGridTextBoxColumn5 As System.Windows.Forms.DataGridTextBoxColumn
  Friend WithEvents DataGridTextBoxColumn4 As System.Windows.Forms.DataGridTextBoxColumn
  Friend WithEvents DataGridTextBoxColumn2 As System.Windows.Forms.DataGridTextBoxColumn
  Friend WithEvents DataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
  Friend WithEvents mnuRebuildUsers As System.Windows.Forms.MenuItem
  ''' <summary>
  ''' A DataGrid uses a table style only when the style's MappingName matches the name of the table
  ''' or list the grid is bound to, and otherwise it shows default columns.
  ''' </summary>
  Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
  Friend WithEvents dgSchedule As System.Windows.Forms.DataGrid
  ''' <summary>
  ''' A Splitter resizes the control docked just before it in z-order, so dock order decides which
  ''' pane it drags.
  ''' </summary>
  Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
  Friend WithEvents mnuRemove As System.Windows.Forms.MenuItem
  Friend WithEvents mnuRefreshServer As System.Windows.Forms.MenuItem
  Friend WithEvents mnuInsertFolder As System.Windows.Forms.MenuItem
  Friend WithEvents mnuInsertRpt As System.Windows.Forms.MenuItem
  Friend WithEvents mnuProcessMail As System.Windows.Forms.MenuItem
  Friend WithEvents mnuTestBar As System.Windows.Forms.MenuItem
  Friend WithEvents mnuTest As System.Windows.Forms.MenuItem
  Friend WithEvents mnuPurgeBackup As System.Windows.Forms.MenuItem
  ''' <summary>
  ''' Nodes in this tree can show icons from ImageList1 by index only if that list is assigned to
  ''' the tree's ImageList property.
  ''' </summary>
  Friend WithEvents tvSchedule As System.Windows.Forms.TreeView
  Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
  Friend WithEvents dlgOpen As System.Windows.Forms.OpenFileDialog
  Friend WithEvents mnuSendStats As System.Windows.Forms.MenuItem
  Friend WithEvents mnuInsertTrigger As System.Windows.Forms.MenuItem
  ''' <summary>
  ''' A StatusBarPanel appears only once it is in a StatusBar's Panels collection and that bar has
  ''' ShowPanels set to True.
  ''' </summary>
  Friend WithEvents sbStatus As System.Windows.Forms.StatusBarPanel
  Friend WithEvents mnuNewMultiComment As System.Windows.Forms.MenuItem
  Friend WithEvents mnuViewCalendar As System.Windows.Forms.MenuItem
  Friend WithEvents mnuShowDrives As System.Windows.Forms.MenuItem
  Friend WithEvents sbLicense As System.Windows.Forms.StatusBarPanel
  Friend WithEvents mnuInsertMappedDrive As System.Windows.Forms.MenuItem
  Friend WithEvents mnuImport As System.Windows.Forms.MenuItem
  Friend WithEvents mnuSaveDiagnostics As System.Windows.Forms.MenuItem
  Friend WithEvents mnuInsertApplication As System.Windows.Forms.MenuItem
  Friend WithEvents mnuInsertBar As System.Windows.Forms.MenuItem
  Friend WithEvents mnuSetStackTrace As System.Windows.Forms.MenuItem
  Friend WithEvents mnuRunNow As System.Windows.Forms.MenuItem
  Friend WithEvents mnuInsertTableMap As System.Windows.Forms.MenuItem
  ''' <summary>
  ''' A ContextMenu shows its items on right-click only for controls whose ContextMenu property
  ''' points to it.
  ''' </summary>
  Friend WithEvents GridMenu As System.Windows.Forms.ContextMenu
  Friend WithEvents mnuGridBrowse As System.Windows.Forms.MenuItem
  Friend WithEvents mnuFind As System.Windows.Forms.MenuItem
  Friend WithEvents mnuGridDynamicDate As System.Windows.Forms.MenuItem
  Friend WithEvents mnuGridCalendar As System.Windows.Forms.MenuItem
  Friend WithEvents mnuGridNULL As System.Windows.Forms.MenuItem
  Friend WithEvents mnuViewLog As System.Windows.Forms.MenuItem
  Friend WithEvents mnuGridNotAvailable As System.Windows.Forms.MenuItem
  Friend WithEvents mnuPurgeLog As System.Windows.Forms.MenuItem
  Friend WithEvents mnuAddLog As System.Windows.Forms.MenuItem
  Friend WithEvents mnuExit As System.Windows.Forms.MenuItem
  Friend WithEvents mnuShowTags As System.Windows.Forms.MenuItem
  Friend WithEvents mnuCollectionFieldP As System.Windows.Forms.MenuItem
  Friend WithEvents mnuCollectionFieldG As System.Windows.Forms.MenuItem
  Friend WithEvents mnuHelp As System.Windows.Forms.MenuItem
  Friend WithEvents mnuTroubleBar2 As System.Windows.Forms.MenuItem
  Friend WithEvents mnuDeleteLog As System.Windows.Forms.MenuItem
  Friend WithEvents mnuList As System.Windows.Forms.MenuItem
  Friend WithEvents mnuInsertTimeZone As System.Windows.Forms.MenuItem
  Friend WithEvents mnuHideMembers As System.Windows.Forms.MenuItem
  Friend WithEvents mnuInsertMailMessage As System.Windows.Forms.MenuItem
  Friend WithEvents mnuNewFileCommand As System.Windows.Forms.MenuItem
  ''' <summary>
  ''' MainMenu and MenuItem are the classic Windows Forms menus, and a MenuItem appears only after
  ''' it is added to a parent's MenuItems collection.
  ''' </summary>
  Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
  Friend WithEvents mnuNewPrinterList As System.Windows.Forms.MenuItem
  Friend WithEvents mnuEditConfig As System.Windows.Forms.MenuItem
  Friend WithEvents mnuGridSpecific As System.Windows.Forms.MenuItem
  Friend WithEvents mnuViewDestinationDomains As System.Windows.Forms.MenuItem
  Friend WithEvents mnuGetBlackList As System.Windows.Forms.MenuItem
#End Region

  ''' <summary>
  ''' This is a reference field, so it stays Nothing until a table is assigned, and members used
  ''' before that throw NullReferenceException.
  ''' </summary>
  Private dtGrid As DataTable
  ''' <summary>
  ''' A DataView applies Sort and RowFilter over the rows of its underlying DataTable without
  ''' copying them, so edits made through the view change that table.
  ''' </summary>
  Private dvGrid As DataView
  Private RefreshView As String
  ''' <summary>
  ''' Integer fields start at 0, so this count needs no explicit reset before its first use.
  ''' </summary>
  Private RefreshCount As Integer
  ''' <summary>
  ''' This holds Nothing until assigned, which is different from an empty string when compared with
  ''' Is Nothing.
  ''' </summary>
  Private CurrentReportID As String

#Region "Treeview Nodes"
  ''' <summary>
  ''' Each of these top-level nodes is Nothing until created, and a TreeNode can sit in only one
  ''' place in a tree, so it must be removed before it is added somewhere else.
  ''' </summary>
  Private nServer As TreeNode
  Private nSchedule As TreeNode
  Private nData As TreeNode
  Private nTrigger As TreeNode
  Private nMap As TreeNode
  Private nSystem As TreeNode
#End Region

#Region "STL Vars"
  Private sCurrentListFile As String
  Private sCurrentAction As String
  Private sCurrentMultiRunFile As String
  ''' <summary>
  ''' This array stays Nothing until it is assigned or ReDim'd, and UBound or indexing before then
  ''' throws.
  ''' </summary>
  Private sCurrentMultiArray() As String
  ''' <summary>
  ''' The index starts at 0, which is the first element of a VB array, so it stays within range only
  ''' while it is no greater than UBound of sCurrentMultiArray.
  ''' </summary>
  Private iCurrentMultiLine As Integer
  Private sCurrentNode As String
  ''' <summary>
  ''' This field stays Nothing until an instance is assigned to it.
  ''' </summary>
  Private xmlReseller As cViewCLASS.clsReseller
  Private xServerLicense As cViewCLASS.clsLicense

  ''' <summary>
  ''' This field keeps one log form reference, and once that form is closed after Show it is
  ''' disposed, so calling Show on it again throws ObjectDisposedException.
  ''' </summary>
  Private fLog As frmViewLog
#End Region

  ''' <summary>
  ''' Components added to this container are disposed together when the container itself is
  ''' disposed.
  ''' </summary>
  Private components As System.ComponentModel.IContainer

End Class
