Imports System.IO
Imports System.Globalization

' The schedule, licence and user documents: each an XML file with its own root tag.
Namespace Global.cViewCLASS

    ''' <summary>
    ''' An XML document loaded from a file whose root element is the expected tag. Any other file
    ''' loads as an empty document.
    ''' </summary>
    Public Class clsXmlFile
        Public AppName As String
        Public AppVersion As String
        Public xmlDir As String
        Public xmlDoc As New XmlDocument

        Public Sub LoadFile(ByVal sFile As String, ByVal sTag As String)
            xmlDoc = ReadFile(sFile, sTag)
            xmlDir = Path.GetDirectoryName(sFile)
        End Sub

        Protected Shared Function ReadFile(ByVal sFile As String, ByVal sTag As String) As XmlDocument
            Dim xDoc As New XmlDocument
            Try
                xDoc.LoadXml(File.ReadAllText(sFile))
            Catch ex As XmlException
                Return New XmlDocument
            End Try
            If xDoc.DocumentElement.Name <> sTag Then Return New XmlDocument
            Return xDoc
        End Function

        ''' <summary>
        ''' An attribute of the root element, "" when absent or when nothing is loaded.
        ''' </summary>
        Protected Function RootAttribute(ByVal sName As String) As String
            If xmlDoc.DocumentElement Is Nothing Then Return ""
            Return xmlDoc.DocumentElement.GetAttribute(sName)
        End Function
    End Class

#Region "License"
    ''' <summary>
    ''' license.xml: the licensee and the products licensed, each with its code and expiry date.
    ''' </summary>
    Public Class clsLicense
        Inherits clsXmlFile

        Public ReadOnly Property LicenseName() As String
            Get
                Return xmlDoc.SelectSingleNode("/LicenseDoc/LicenseName")?.InnerText
            End Get
        End Property

        Public ReadOnly Property LicenseCode() As String
            Get
                Return xmlDoc.SelectSingleNode("/LicenseDoc/LicenseCode")?.InnerText
            End Get
        End Property

        ''' <summary>
        ''' "Licensed" when a Product names sProduct with one of the ;-separated sCodes and has not
        ''' expired; else "Expired".
        ''' </summary>
        Public Function GetStatus(ByVal sProduct As String, ByVal sCodes As String) As String
            Dim dExpires As Date
            For Each nProduct As XmlElement In xmlDoc.SelectNodes("/LicenseDoc/Product")
                If nProduct.GetAttribute("Name") = sProduct _
                And Array.IndexOf(sCodes.Split(";"c), nProduct.GetAttribute("Code")) >= 0 _
                And Date.TryParse(nProduct.GetAttribute("Expires"), CultureInfo.InvariantCulture, DateTimeStyles.None, dExpires) Then
                    If dExpires >= Date.Today Then Return "Licensed"
                End If
            Next
            Return "Expired"
        End Function
    End Class
#End Region

#Region "Schedule"
    ''' <summary>
    ''' The schedule database file (cView.xml) and the history of its runs (History.xml).
    ''' </summary>
    Public Class clsSchedule
        Inherits clsXmlFile
        Public ServerApp As String
        Public ServerDir As String
        Public ServerVersion As String
        Public LicenseCode As String
        Public LicenseName As String
        Public xmlMap As New XmlDocument

        Public Function GetApplicationTag() As String
            Return RootAttribute("Application")
        End Function

        Public ReadOnly Property WriteEventFiles() As Boolean
            Get
                Return RootAttribute("WriteEventFiles").ToLower = "true"
            End Get
        End Property

        Public Sub LoadMap(ByVal sDir As String)
            xmlMap = New XmlDocument
            If File.Exists(sDir & "\History.xml") Then xmlMap = ReadFile(sDir & "\History.xml", "History")
        End Sub
    End Class
#End Region

#Region "Users"
    ''' <summary>
    ''' Users.xml: the remote users of a server and the number of remote user licences.
    ''' </summary>
    Public Class clsUsers
        Inherits clsXmlFile

        Public Function LicenseCount() As Integer
            Return CInt(Val(RootAttribute("LicenseCount")))
        End Function

        Public Function Count() As Integer
            Return xmlDoc.SelectNodes("/UserDoc/User").Count
        End Function
    End Class
#End Region

    Public Class clsReseller
    End Class

End Namespace
