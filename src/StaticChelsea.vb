Imports System.IO
Imports System.ServiceProcess
Imports Microsoft.Win32

' Shared helpers: the configuration file, the user's registry, the data folder and the service.
Namespace Global.Chelsea

    Public Module StaticChelsea
        Private Const AppKey As String = "Software\Chelsea Technologies"

#Region "Settings"
        ''' <summary>
        ''' The value of a Name=Value line of the configuration file, "" when absent.
        ''' </summary>
        Public Function GetConfigFile(ByVal sFile As String, ByVal sName As String) As String
            For Each sLine As String In File.ReadAllLines(sFile)
                Dim iPos As Integer = sLine.IndexOf("="c)
                If iPos > 0 AndAlso sLine.Substring(0, iPos).Trim.ToLower = sName.ToLower Then
                    Return sLine.Substring(iPos + 1).Trim
                End If
            Next
            Return ""
        End Function

        Public Function GetUserReg(ByVal sKey As String, ByVal sName As String) As String
            Using rKey As RegistryKey = Registry.CurrentUser.OpenSubKey(sKey)
                If rKey Is Nothing Then Return ""
                Return CStr(rKey.GetValue(sName, ""))
            End Using
        End Function

        Public Sub SetUserReg(ByVal sKey As String, ByVal sName As String, ByVal sValue As String)
            Using rKey As RegistryKey = Registry.CurrentUser.CreateSubKey(sKey)
                rKey.SetValue(sName, sValue)
            End Using
        End Sub

        Public Sub SaveAppKey(ByVal sName As String, ByVal sValue As String)
            SetUserReg(AppKey, sName, sValue)
        End Sub
#End Region

#Region "System"
        Public Function IsVista() As Boolean
            Return Environment.OSVersion.Platform = PlatformID.Win32NT And Environment.OSVersion.Version.Major >= 6
        End Function

        ''' <summary>
        ''' Windows' public folder, "" when there is none.
        ''' </summary>
        Public Function PublicDataFolder() As String
            Return Environment.GetEnvironmentVariable("PUBLIC") & ""
        End Function

        ''' <summary>
        ''' The service's status name, or "Not Installed" when no such service can be reached.
        ''' </summary>
        Public Function ServiceStatus(ByVal sName As String) As String
            Try
                Using sc As New ServiceController(sName)
                    Return sc.Status.ToString
                End Using
            Catch ex As InvalidOperationException
                Return "Not Installed"
            Catch ex As NotImplementedException
                Return "Not Installed"
            End Try
        End Function

        ''' <summary>
        ''' Starts the service, waits up to 30 seconds for it to run, and tells its status.
        ''' </summary>
        Public Function ServiceStart(ByVal sName As String) As String
            Using sc As New ServiceController(sName)
                If sc.Status <> ServiceControllerStatus.Running Then
                    sc.Start()
                    Try
                        sc.WaitForStatus(ServiceControllerStatus.Running, TimeSpan.FromSeconds(30))
                    Catch ex As System.ServiceProcess.TimeoutException
                    End Try
                    sc.Refresh()
                End If
                Return sName & " service is " & sc.Status.ToString
            End Using
        End Function
#End Region

    End Module

End Namespace
