Imports libUpdate.SoftwareUpdateService


Partial Module Module1

    ''' <summary>
    ''' WithEvents lets methods here handle this client's events via Handles.
    ''' </summary>
    WithEvents _UpdateService As SoftwareUpdateServiceClient
    Private _count As Int32 = 0

    ''' <summary>
    ''' Asks the software update server to move this kiosk to the temporary facility, and waits up
    ''' to two minutes (1200 steps of 100 ms) for the answer.
    ''' </summary>
    Sub Main()
        _UpdateService = New SoftwareUpdateServiceClient()
        _UpdateService.RefurbishKioskAsync("YOUR_SECURITY_TOKEN", libDraneTia.Config.ConfigFile.KioskGUID.ToString(), Environment.MachineName)
        Do While _count < 1200
            Threading.Thread.Sleep(100)
            _count += 1
        Loop
    End Sub

    ''' <summary>
    ''' Reboots once the server has moved the kiosk, else prints why not. Either way the wait ends.
    ''' </summary>
    Private Sub _UpdateService_RefurbishKioskCompleted(ByVal sender As Object, ByVal e As RefurbishKioskCompletedEventArgs) Handles _UpdateService.RefurbishKioskCompleted
        If e.Error IsNot Nothing Then
            Console.WriteLine("The kiosk was not moved: " & e.Error.Message)
        Else
            Console.WriteLine(e.Result.Message)
            If e.Result.Success Then Process.Start("shutdown.exe", "-r -t 0")
        End If
        _count = 1200
    End Sub


End Module
