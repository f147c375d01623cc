' Opens a schedule database file and wires up licensing and remote users for the main form,
' installs or removes the cViewSERVER Windows service through a generated batch file, and shows a
' startup grid that can auto-open cView.xml. Main in RMain works out the program and data folders,
' loads a license, shows the form and starts the message loop. The form's methods then read and
' replace the module's shared xmlServer, xRemoteLicense, AppDir and DataDir. LoadServer depends on
' Main having set AppName, AppVersion, AppDir and xRemoteLicense first.
Option Strict Off
Option Explicit On
Imports System
Imports System.IO
Imports Chelsea.StaticChelsea
Partial Public Class frmcViewMain
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Set only when Users.xml exists in the server folder; otherwise it keeps whatever value it
    ''' already had.
    ''' </summary>
    Private xRemoteUsers As cViewCLASS.clsUsers
    Friend WithEvents mnuWriteEventLogs As System.Windows.Forms.MenuItem
    Friend WithEvents sbRemote As System.Windows.Forms.StatusBar
#Region "Server"

    Private Sub LoadServer(ByVal FName As String)
        Dim LicCount As Integer
        RMain.xmlServer = New cViewCLASS.clsSchedule
        RMain.xmlServer.AppName = RMain.AppName
        RMain.xmlServer.AppVersion = RMain.AppVersion
        RMain.xmlServer.LoadFile(FName, "Schedule")
        ' The tag is lowercased, so the match ignores case. The empty first Case accepts the file.
        ' Any other tag sets xmlServer to Nothing and returns early, so the rest of the form must
        ' cope with a null schedule.
        Select Case RMain.xmlServer.GetApplicationTag.ToLower
            Case Is = "cviewserver", "cviewmanager"
            Case Else
                MsgBox("That is not a valid schedule database file", MsgBoxStyle.Critical, "Invalid Schedule")
                RMain.xmlServer = Nothing
                Exit Sub

        End Select
        RMain.xmlServer.ServerApp = FName
        RMain.xmlServer.ServerDir = System.IO.Path.GetDirectoryName(FName)
        RMain.xmlServer.ServerVersion = RMain.AppVersion
        ' The license code and name are copied from the license already loaded, such as Main's,
        ' before license.xml may be reloaded below. The schedule therefore keeps the earlier
        ' license's values.
        RMain.xmlServer.LicenseCode = RMain.xRemoteLicense.LicenseCode
        RMain.xmlServer.LicenseName = RMain.xRemoteLicense.LicenseName
        ' The status check below runs only in the Else branch, when AppDir has no license.xml. If
        ' neither folder has the file, the existing license object is the one checked.
        If System.IO.File.Exists(RMain.AppDir & "\license.xml") Then
            RMain.xRemoteLicense = New cViewCLASS.clsLicense
            RMain.xRemoteLicense.LoadFile(RMain.AppDir & "\license.xml", "LicenseDoc")
        Else
            If System.IO.File.Exists(RMain.xmlServer.xmlDir & "\license.xml") Then
                RMain.xRemoteLicense = New cViewCLASS.clsLicense
                RMain.xRemoteLicense.LoadFile(RMain.xmlServer.xmlDir & "\license.xml", "LicenseDoc")
            End If
            Dim FinalStatus As String
            FinalStatus = RMain.xRemoteLicense.GetStatus("cViewSERVER", "S1;R1")
            CheckExpired(FinalStatus, RMain.xRemoteLicense.LicenseName, False)
        End If
        If System.IO.File.Exists(RMain.xmlServer.ServerDir & "\Users.xml") Then
            xRemoteUsers = New cViewCLASS.clsUsers
            xRemoteUsers.LoadFile(RMain.xmlServer.ServerDir & "\Users.xml", "UserDoc")
            LicCount = xRemoteUsers.LicenseCount()
            ' A license count of 0 or 1 is raised to 2. For example, 3 users with a count of 1
            ' gives 3 > 2 and a warning. The warning does not stop loading.
            If LicCount <= 1 Then LicCount = 2
            If xRemoteUsers.Count() > LicCount Then
                MsgBox("You do not have sufficient remote user licenses for this server." & vbCrLf & _
                "You may continue if you plan to obtain additional licenses or reset the user count.", _
                MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Remote Licenses")
            End If
        End If
        sbLicense.Text = "License: " & RMain.xmlServer.LicenseName
        ' SaveAppKey is called with the name "Scheduler" and the value "cViewSERVER".
        SaveAppKey("Scheduler", "cViewSERVER")
        'Save remote log events in folder 
        SaveAppKey("LogFolder", RMain.xmlServer.ServerDir & "\Remote")
        ' now load the history file
        RMain.xmlServer.LoadMap(RMain.xmlServer.xmlDir)
        LoadTree()
        mnuWriteEventLogs.Checked = RMain.xmlServer.WriteEventFiles
        ' Main reads this same registry value at the next start to find license.xml beside the
        ' last opened server file.
        SetUserReg("Software\Chelsea Technologies\cViewREMOTE\System", "Server", FName)

    End Sub
    ''' <summary>
    ''' The service name is matched case-insensitively against the installed services. The method
    ''' refuses a second install or an uninstall of nothing, and it requires both executables in
    ''' AppDir. It then rewrites and runs InstallService.bat, waits for it to finish, and scans the
    ''' services again to report the result.
    ''' </summary>
    Public Sub InstallService(ByVal bInstall As Boolean)
        Dim bFound As Boolean
        Dim sService As String = "cViewSERVER"
        Dim sCommand As String
        Dim sStatus As String
        Dim pMyProc As System.Diagnostics.Process
        Dim Services() As System.ServiceProcess.ServiceController
        Dim oneService As System.ServiceProcess.ServiceController
        Dim oWrite As System.IO.StreamWriter
        If bInstall Then
            sCommand = "InstallUtil.exe cViewSERVER.exe"
            sStatus = "Install Service"
        Else
            sCommand = "InstallUtil.exe cViewSERVER.exe /u"
            sStatus = "Uninstall Service"
        End If

        Services = System.ServiceProcess.ServiceController.GetServices
        bFound = False
        For Each oneService In Services
            If oneService.ServiceName.ToLower = sService.ToLower Then
                bFound = True
                Exit For
            End If
        Next
        If bInstall And bFound Then
            MsgBox("cViewSERVER already installed as a service", MsgBoxStyle.OkOnly, sStatus)
            Exit Sub
        End If
        If Not bInstall And Not bFound Then
            MsgBox("cViewSERVER not currently installed as a service", MsgBoxStyle.OkOnly, sStatus)
            Exit Sub
        End If
        If Not File.Exists(RMain.AppDir & "\cViewSERVER.EXE") Then
            MsgBox("Cannot find cViewSERVER", MsgBoxStyle.Exclamation, sStatus)
            Exit Sub
        End If

        If Not File.Exists(RMain.AppDir & "\InstallUtil.EXE") Then
            MsgBox("Cannot find service installer", MsgBoxStyle.Exclamation, sStatus)
            Exit Sub
        End If
        ' StreamWriter overwrites any existing InstallService.bat. The batch file stays in AppDir
        ' after it runs.
        oWrite = New System.IO.StreamWriter(RMain.AppDir & "\InstallService.bat")
        oWrite.WriteLine(sCommand)
        If bInstall Then
            ' The description command is written only for an install.
            oWrite.WriteLine("sc description cViewSERVER ""Schedule Crystal Reports and Database Utilities""")
        End If
        oWrite.Close()
        pMyProc = System.Diagnostics.Process.Start(RMain.AppDir & "\InstallService.bat")
        pMyProc.WaitForExit()
        ' After an install, the ServiceStart result is shown only if the service now appears. If
        ' it is still missing, no message is shown.
        Services = System.ServiceProcess.ServiceController.GetServices
        bFound = False
        For Each oneService In Services
            If oneService.ServiceName.ToLower = sService.ToLower Then
                bFound = True
                If bInstall Then
                    MsgBox(ServiceStart("cViewSERVER"), MsgBoxStyle.OkOnly, "cViewSERVER status")
                End If
                Exit For
            End If
        Next
        ' After an uninstall, a service that is still listed counts as a failure.
        If Not bInstall Then
            If bFound Then
                MsgBox("Failed to remove service", MsgBoxStyle.Exclamation, sStatus)
            Else
                MsgBox("cViewSERVER service no longer installed", MsgBoxStyle.OkOnly, sStatus)
            End If
        End If
    End Sub
#End Region
#Region "ShowStartup"
    ''' <summary>
    ''' Writes guidance rows to the grid. When the service is installed, it also loads cView.xml,
    ''' looking in AppDir first and then DataDir. A hit in AppDir also sets DataDir to AppDir.
    ''' </summary>
    Private Sub ShowStartup(ByVal sFile As String)
        ClearGridTable()
        LoadGridRow("New System", _
        "This appears to be the first time here", "", "")

        If File.Exists(RMain.AppDir & "\cViewSERVER.exe") Then
            LoadGridRow("cViewSERVER", "is installed in this program folder", "", "")
            ' This depends on ServiceStatus returning exactly "Not Installed". Any other text is
            ' treated as installed.
            If ServiceStatus("cViewSERVER") = "Not Installed" Then
                LoadGridRow("Next Task", _
                "Install the cViewSERVER service", "", "")
                LoadGridRow("How?", _
                "Run the InstallService.bat command line", "", "")
                ' The menu hint is left out when IsVista is true.
                If Not IsVista() Then
                    LoadGridRow("Or", "Use the Menu Item Tools/InstallService", "", "")
                End If
            Else
                If File.Exists(RMain.AppDir & "\cView.xml") Then
                    DataDir = RMain.AppDir
                    LoadGridRow( _
                    "Autorun", _
                    "Will Open cView.xml file in this folder", _
                    "", _
                    "")
                    HideMenus(True)
                    LoadServer(RMain.AppDir & "\cView.xml")
                ElseIf File.Exists(DataDir & "\cView.xml") Then
                    LoadGridRow( _
                    "Autorun", _
                    "Will Open cView.xml file in the data folder", _
                    "", _
                    "")
                    HideMenus(True)
                    LoadServer(DataDir & "\cView.xml")
                End If
            End If
        Else
            LoadGridRow("cViewSERVER", "is not installed in this program folder", "", "")
            LoadGridRow( _
                    "Next Task", _
                    "Use File Open to connect the the schedule database", "", "")
            LoadGridRow( _
                    "Look For", _
                    "the cView.xml file in the cViewSERVER program folder", "", "")
        End If

        ' The grid is displayed after any auto-run LoadServer call, so its message boxes appear
        ' first.
        DisplayGrid("cViewSERVER start up")
    End Sub
#End Region

End Class

Module RMain
    Public xRemoteLicense As New cViewCLASS.clsLicense
    ''' <summary>
    ''' The field initializer creates a form, and Main replaces it with a new instance.
    ''' </summary>
    Private fRForm As New frmcViewMain
    Public xmlServer As cViewCLASS.clsSchedule
    Public AppName As String
    Public AppVersion As String
    Public AppDir As String
    Public DataDir As String
    <STAThread()> _
    Public Sub Main()
        fRForm = New frmcViewMain
        Dim FinalStatus As String
        ' The path of the running executable supplies AppDir and AppName below.
        Dim FName As String = System.Diagnostics.FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).FileName
        SaveAppKey("cViewREMOTE", FName)
        AppDir = System.IO.Path.GetDirectoryName(FName)
        AppName = System.IO.Path.GetFileName(FName)
        AppVersion = System.Diagnostics.FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).FileVersion
        DataDir = AppDir
        ' DataDir is taken from the DataFolder entry in cViewSERVER.cfg when that file exists.
        ' Otherwise, on Vista it is the public data folder (or c:\Data if that comes back empty)
        ' plus a fixed subpath, and elsewhere it is AppDir. For example, a cfg file with an empty
        ' DataFolder falls back to AppDir.
        If File.Exists(AppDir & "\cViewSERVER.cfg") Then
            DataDir = GetConfigFile(AppDir & "\cViewSERVER.cfg", "DataFolder")
        Else
            If IsVista() Then
                Dim dDir As String = PublicDataFolder()
                If dDir = "" Then dDir = "c:\Data"
                DataDir = dDir & "\Chelsea Technologies\cViewSERVER"
            Else
                DataDir = AppDir
            End If
        End If
        If DataDir = "" Then DataDir = AppDir
        xRemoteLicense = New cViewCLASS.clsLicense
        xRemoteLicense.AppName = AppName
        xRemoteLicense.AppVersion = AppVersion
        ' license.xml is looked for in DataDir first. If it is not there, the search falls back to
        ' the folder of the last server file stored in the registry. If neither has it, the
        ' license stays empty but its status is still checked.
        If File.Exists(DataDir & "\license.xml") Then
            xRemoteLicense.LoadFile(DataDir & "\license.xml", "LicenseDoc")
        Else
            Dim sFile As String
            sFile = GetUserReg("Software\Chelsea Technologies\cViewREMOTE\System", "Server")
            If sFile <> "" Then
                If File.Exists(sFile) Then
                    Dim sDir As String
                    sDir = System.IO.Path.GetDirectoryName(sFile)
                    If File.Exists(sDir & "\license.xml") Then
                        xRemoteLicense.LoadFile(sDir & "\license.xml", "LicenseDoc")
                    End If
                End If
            End If
        End If
        ' Uses the same product name and code string as LoadServer.
        FinalStatus = xRemoteLicense.GetStatus("cViewSERVER", "S1;R1")
        fRForm.Show()
        ' Passes True here, while LoadServer passes False.
        fRForm.CheckExpired(FinalStatus, xRemoteLicense.LicenseName, True)
        ' Application.Run without a form keeps the message loop running after the form closes,
        ' until Application.Exit is called.
        System.Windows.Forms.Application.Run()
   End Sub
End Module
