' Each test works on files written to a fresh temporary folder, so no test reads another's data.
' The helpers below make a folder, write a file into it and load a licence document from one.
' Tests that build frmcViewMain set RMain.AppDir, and where needed RMain.xRemoteLicense, before
' constructing the form. The tests then check what the user would see: menus, status bar, grid
' rows and tree nodes.
Imports System.Reflection
Imports Xunit
Imports cViewCLASS

''' <summary>
''' The startup screen, the licence check and File > Open, run through the main form as RMain
''' and the menus call it. Message boxes are kept out: each would wait for a click.
''' </summary>
Public Class cViewTests

    Private Shared Function NewFolder() As String
        ' Format "N" gives 32 hex digits without hyphens, so each call yields a new folder name.
        Dim sDir As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(sDir)
        Return sDir
    End Function

    Private Shared Function WriteFile(ByVal sDir As String, ByVal sName As String, ByVal sText As String) As String
        File.WriteAllText(Path.Combine(sDir, sName), sText)
        Return Path.Combine(sDir, sName)
    End Function

    Private Shared Function LicenseFile(ByVal sProduct As String) As clsLicense
        Dim xLicense As New clsLicense
        ' The fragment goes inside a LicenseDoc root, which matches the tag given to LoadFile, so
        ' the document loads instead of coming back empty.
        xLicense.LoadFile(WriteFile(NewFolder(), "license.xml", _
            "<LicenseDoc><LicenseName>Acme Ltd</LicenseName><LicenseCode>A1</LicenseCode>" & sProduct & "</LicenseDoc>"), "LicenseDoc")
        Return xLicense
    End Function

    <Fact>
    Public Sub StartupWithoutLicenceShowsExpiredMenuAndStartupRows()
        RMain.AppDir = NewFolder()
        Dim fMain As New frmcViewMain
        ' A new clsLicense holds an empty document, so GetStatus finds no Product and returns
        ' "Expired".
        fMain.CheckExpired(New clsLicense().GetStatus("cViewSERVER", "S1;R1"), "", True)

        Assert.True(fMain.mnuExpired.Visible)
        Assert.True(fMain.mnuFile.Visible)
        Assert.False(fMain.mnuInsert.Visible)
        Assert.False(fMain.mnuTools.Visible)
        Assert.Equal(" Expired", fMain.sbLicense.Text)
        Dim dvRows As DataView = CType(fMain.dgSchedule.DataSource, DataView)
        Assert.Equal("cViewSERVER start up", fMain.dgSchedule.CaptionText)
        Assert.Equal({"New System", "cViewSERVER", "Next Task", "Look For"}, _
            dvRows.Cast(Of DataRowView).Select(Function(r) CStr(r("Property"))).ToArray())
        ' A DataGrid applies a table style only when its MappingName equals the shown table's
        ' name.
        Assert.Equal(dvRows.Table.TableName, fMain.DataGridTableStyle1.MappingName)
    End Sub

    <Fact>
    Public Sub GetStatusRefusesNoLicenceOtherProductOtherCodeAndPastDate()
        ' Each case fails exactly one test in GetStatus: no document, another product name, code
        ' X9 not among "S1;R1", and an expiry date before today.
        Assert.Equal("Expired", New clsLicense().GetStatus("cViewSERVER", "S1;R1"))
        Assert.Equal("Expired", LicenseFile("<Product Name=""cViewOTHER"" Code=""S1"" Expires=""2999-01-01""/>").GetStatus("cViewSERVER", "S1;R1"))
        Assert.Equal("Expired", LicenseFile("<Product Name=""cViewSERVER"" Code=""X9"" Expires=""2999-01-01""/>").GetStatus("cViewSERVER", "S1;R1"))
        Assert.Equal("Expired", LicenseFile("<Product Name=""cViewSERVER"" Code=""S1"" Expires=""2001-01-01""/>").GetStatus("cViewSERVER", "S1;R1"))
    End Sub

    <Fact>
    Public Sub LoadServerFillsTreeStatusBarAndRegistry()
        RMain.AppDir = NewFolder()
        Dim sDir As String = NewFolder()
        Dim FName As String = WriteFile(sDir, "cView.xml", _
            "<Schedule Application=""cViewSERVER"" WriteEventFiles=""True""><Report Name=""Daily sales""/><Report Name=""Weekly stock""/></Schedule>")
        WriteFile(sDir, "Users.xml", "<UserDoc LicenseCount=""2""><User Name=""ann""/><User Name=""bob""/></UserDoc>")
        WriteFile(sDir, "History.xml", "<History><Run Name=""Daily sales"" Date=""2026-12-01 06:00""/></History>")
        ' This licence names Acme Ltd but has a product that expired in 2001, which is why both
        ' the licence text and the Expired menu are asserted below.
        RMain.xRemoteLicense = LicenseFile("<Product Name=""cViewSERVER"" Code=""S1"" Expires=""2001-01-01""/>")
        Dim fMain As New frmcViewMain

        ' LoadServer is not public, so it is found by reflection and called with the schedule path
        ' as its only argument.
        GetType(frmcViewMain).GetMethod("LoadServer", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(fMain, {FName})

        Assert.Equal("License: Acme Ltd", fMain.sbLicense.Text)
        Assert.True(fMain.mnuExpired.Visible)
        Dim nServer As TreeNode = fMain.tvSchedule.Nodes(0)
        Assert.Equal({"Daily sales", "Weekly stock"}, nServer.Nodes(0).Nodes.Cast(Of TreeNode).Select(Function(n) n.Text).ToArray())
        ' The second child node of the server node lists History.xml runs as the run name followed
        ' by its date.
        Assert.Equal("Daily sales 2026-12-01 06:00", nServer.Nodes(1).Nodes(0).Text)
        Assert.True(fMain.mnuWriteEventLogs.Checked)
        ' This reads the current user's real registry, where LoadServer is expected to have stored
        ' the schedule path.
        Assert.Equal(FName, Chelsea.StaticChelsea.GetUserReg("Software\Chelsea Technologies\cViewREMOTE\System", "Server"))
    End Sub

    <Fact>
    Public Sub ForeignFileLoadsAsEmptySchedule()
        Dim sDir As String = NewFolder()
        ' The first file makes ReadFile raise an XmlException; the second parses but has a UserDoc
        ' root instead of Schedule. Both give an empty document, so the Application attribute
        ' reads as "".
        For Each FName As String In {WriteFile(sDir, "notes.txt", "not xml <"), WriteFile(sDir, "other.xml", "<UserDoc Application=""cViewSERVER""/>")}
            Dim xSchedule As New clsSchedule
            xSchedule.LoadFile(FName, "Schedule")
            Assert.Equal("", xSchedule.GetApplicationTag())
        Next
    End Sub

    <Fact>
    Public Sub GetConfigFileReadsNamedValueElseEmpty()
        ' GetConfigFile trims both sides of the '=' and compares names case-insensitively, so
        ' "DataFolder = /srv/data" yields "/srv/data".
        Dim sFile As String = WriteFile(NewFolder(), "cViewSERVER.cfg", "Other=x" & vbCrLf & "DataFolder = /srv/data" & vbCrLf)
        Assert.Equal("/srv/data", Chelsea.StaticChelsea.GetConfigFile(sFile, "DataFolder"))
        Assert.Equal("", Chelsea.StaticChelsea.GetConfigFile(sFile, "Missing"))
    End Sub

End Class
