Imports System.IO
Imports WinSettings
Imports Xunit

''' <summary>
''' Runs the built WinSetting.exe under mono as a separate process, from the folder UpdateService
''' starts it in, and calls ServiceProperties directly.
''' </summary>
Public Class WinSettingsTests

    ''' <summary>
    ''' Installs WinSetting.exe where UpdateService starts it, runs it with the argument and
    ''' returns its log.
    ''' </summary>
    Private Shared Function Run(ByVal argument As String) As String
        Dim folder = "C:\install\WinSettings\"
        Dim build = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "006_WinSettings", "src", "bin", "Debug")
        Directory.CreateDirectory(folder)
        For Each built In Directory.GetFiles(build)
            ' Copies every file of the build output, so the program finds its libraries and config
            ' next to it.
            File.Copy(built, folder & Path.GetFileName(built), True)
        Next
        ' The old log is deleted so that the text returned is this run's alone.
        If File.Exists(folder & "WinSetting.log") Then File.Delete(folder & "WinSetting.log")
        ' The test waits for the program to exit, so the log is complete before it is read.
        Using program = Process.Start(New ProcessStartInfo("mono", "C:/install/WinSettings/WinSetting.exe " & argument) With {.UseShellExecute = False})
            program.WaitForExit()
        End Using
        Return File.ReadAllText(folder & "WinSetting.log")
    End Function

    ''' <summary>
    ''' Each argument must log under its own logger name; with no argument, the program logs under
    ''' WinSettings.Reseter.
    ''' </summary>
    <Theory>
    <InlineData("-SCREEN", "Screen Mode")>
    <InlineData("-service", "Service Mode")>
    <InlineData("", "WinSettings.Reseter")>
    Public Sub EachModeLogsUnderItsName(ByVal argument As String, ByVal logger As String)
        Dim log = Run(argument)

        Assert.Contains(logger & " - Starting Kiosk Settings", log)
        Assert.Contains(logger & " - -----", log)
    End Sub

    <Fact>
    Public Sub StopDisabletServiceOfAMissingServiceReportsTheException()
        Dim errorText As String = String.Empty

        ' A service that does not exist makes a call inside StopDisabletService throw. The method
        ' then returns Exception and fills errorText with the message.
        Assert.Equal(ServiceProperties.StopServicesResults.Exception, ServiceProperties.StopDisabletService("NoSuchKioskService", errorText))
        Assert.NotEmpty(errorText)
    End Sub
End Class
