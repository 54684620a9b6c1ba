Imports System.ServiceProcess
Imports Microsoft.Win32

''' <summary>
''' Stops a Windows service through the service controller and then disables it by editing the Start
''' value under its registry key.
''' </summary>
Public Class ServiceProperties

    ''' <summary>
    ''' The registry Start value Windows uses for a disabled service.
    ''' </summary>
    Private Const SERVICE_DISABLED As Integer = 4

    Enum StopServicesResults
        AlreadyStoppedAndDisabled
        Stopped
        Disabled
        Exception
    End Enum

    ''' <summary>
    ''' Stops the Windows service ServiceName if it runs, and sets its start type to disabled in
    ''' the registry. Stopped wins over Disabled when both were changed.
    ''' </summary>
    Public Shared Function StopDisabletService(ByVal ServiceName As String, ByRef ErrorText As String) As StopServicesResults

        Try
            ' Starts at AlreadyStoppedAndDisabled and changes only when a step actually alters
            ' something; a later Disabled never replaces Stopped.
            Dim result As StopServicesResults = StopServicesResults.AlreadyStoppedAndDisabled

            Using service As New ServiceController(ServiceName)
                If service.Status <> ServiceControllerStatus.Stopped Then
                    service.Stop()
                    ' If the service is not stopped within 30 seconds, WaitForStatus throws. The
                    ' Catch then returns Exception and the registry is left as it was.
                    service.WaitForStatus(ServiceControllerStatus.Stopped, TimeSpan.FromSeconds(30))
                    result = StopServicesResults.Stopped
                End If
            End Using

            ' Opened writable so that SetValue can change Start.
            Using key As RegistryKey = Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Services\" & ServiceName, True)
                If CInt(key.GetValue("Start")) <> SERVICE_DISABLED Then
                    key.SetValue("Start", SERVICE_DISABLED, RegistryValueKind.DWord)
                    If result = StopServicesResults.AlreadyStoppedAndDisabled Then result = StopServicesResults.Disabled
                End If
            End Using

            Return result

        Catch ex As Exception
            ' This is the only path that assigns ErrorText.
            ErrorText = ex.Message
            Return StopServicesResults.Exception
        End Try

    End Function

End Class
