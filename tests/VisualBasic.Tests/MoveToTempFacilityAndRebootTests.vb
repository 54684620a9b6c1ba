Imports System.IO
Imports Xunit

Public Class MoveToTempFacilityAndRebootTests

    ''' <summary>
    ''' Runs the program as its user does, here with the tests' folder as drive C: and Windows'
    ''' commands standing in stubs/bin, and returns what it printed.
    ''' </summary>
    Private Shared Function Run(ByVal kioskGuidLine As String) As String
        StandIn.Program.Start()
        ' config.ini is written line by line: a URL, the kiosk GUID line, then two further values;
        ' only the GUID line varies between tests.
        File.WriteAllLines("c:\install\config.ini", {"http://kiosk.test/lock.aspx", kioskGuidLine, "3", "1000"})
        ' Deleted first so that HostLog sees only the commands of this run.
        If File.Exists("host.log") Then File.Delete("host.log")
        Dim program = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "001_MoveToTempFacilityAndReboot", "src", "bin", "Debug", "MoveToTempFacilityAndReboot.exe")
        Using process As Process = Process.Start(New ProcessStartInfo("mono", """" & program & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            ' The output is read to its end before WaitForExit, so the child cannot block on a
            ' full redirected pipe while the test waits for it.
            Dim output = process.StandardOutput.ReadToEnd()
            process.WaitForExit()
            Return output
        End Using
    End Function

    Private Shared Function HostLog() As String
        ' A missing log counts as empty, so DoesNotContain passes when no command ran at all.
        Return If(File.Exists("host.log"), File.ReadAllText("host.log"), "")
    End Function

    <Fact>
    Public Sub AnAcceptedMoveRebootsTheKiosk()
        Dim kiosk = Guid.NewGuid().ToString()

        Dim output = Run(kiosk)

        Assert.Contains("Kiosk moved to the temporary facility.", output)
        Assert.Equal(Environment.MachineName, StandIn.SoftwareUpdateServer.KioskOf(kiosk).MovedAs)
        Assert.Contains("shutdown -r -t 0", HostLog())
    End Sub

    <Fact>
    Public Sub ARefusedMoveDoesNotReboot()
        ' A GUID line that does not parse makes the move fail, and the reboot command must then be
        ' absent.
        Dim output = Run("not a guid")

        Assert.Contains("OldGuid 00000000-0000-0000-0000-000000000000 is not a kiosk GUID", output)
        Assert.DoesNotContain("shutdown", HostLog())
    End Sub
End Class
