Imports System.IO
Imports System.IO.Compression
Imports System.Reflection
Imports System.Security.Cryptography
Imports System.ServiceModel
Imports log4net
Imports log4net.Appender
Imports StandIn
Imports UpdateService
Imports Xunit

Public Class UpdateServiceTests

    ''' <summary>
    ''' OnStart, the timer properties and their handlers are non-public instance members, so
    ''' reflection needs these flags to find them.
    ''' </summary>
    Private Const Members As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
    ''' <summary>
    ''' Collects the service's log events in memory. xUnit makes a new instance for each test, so
    ''' each test gets its own appender.
    ''' </summary>
    Private ReadOnly memory As New MemoryAppender()
    Private ReadOnly kiosk As String

    Public Sub New()
        StandIn.Program.Start()
        ' Clears the kiosk records so that Completed, Updated and Version reflect this test alone.
        SoftwareUpdateServer.Kiosks.Clear()
        SoftwareUpdateServer.TargetVersion = "1.0.0.1"
        ' The installed software whose version the service reports: here version 0.0.0.0.
        File.Copy(GetType(UpdateServiceTests).Assembly.Location, "C:\install\Kiosk.exe", True)
        ' The same GUID that KioskIdentity.GetLocalGuidAsString returns, which is the one the
        ' service reports under.
        kiosk = libDraneTia.Config.ConfigFile.KioskGUID.ToString()
    End Sub

    ''' <summary>
    ''' Starts Service1 as Windows does, then stops its timers so that the test ticks them.
    ''' </summary>
    Private Function Started() As Service1
        Dim service As New Service1()
        ' OnStart takes the argument array Windows passes; here it is empty.
        GetType(Service1).GetMethod("OnStart", Members).Invoke(service, New Object() {New String() {}})
        ' Stopping the timers right after OnStart keeps them from firing on their own and racing
        ' the test's Tick calls.
        For Each name In {"timUpdateTimer", "timWCFServiceTimer", "timRepairFiles", "timCheckForExplorer"}
            CType(GetType(Service1).GetProperty(name, Members).GetValue(service), Timers.Timer).Stop()
        Next
        ' A fresh repository, named with a new GUID, so memory receives only this test's events.
        ' _log is replaced after OnStart, so OnStart's own messages are not captured.
        Dim repository = LogManager.CreateRepository(Guid.NewGuid().ToString())
        log4net.Config.BasicConfigurator.Configure(repository, memory)
        service._log = LogManager.GetLogger(repository.Name, "UpdateService")
        Return service
    End Function

    Private Shared Sub Tick(ByVal service As Service1, ByVal handler As String)
        ' Timer handlers take sender and event arguments; both are passed as Nothing.
        GetType(Service1).GetMethod(handler, Members).Invoke(service, New Object() {Nothing, Nothing})
    End Sub

    Private Function Logged() As String
        ' Only the rendered message texts, joined by line feeds, so assertions can search for
        ' substrings.
        Return String.Join(vbLf, memory.GetEvents().Select(Function(e) e.RenderedMessage))
    End Function

    ''' <summary>
    ''' An update package as the server sends it: md5.txt, the two scripts and one file.
    ''' </summary>
    Private Shared Function Package(ByVal md5Of As Func(Of Byte(), String)) As Byte()
        Dim files As New Dictionary(Of String, String) From {{"PreUpdateScript.bat", "echo pre"}, {"PostUpdateScript.bat", "echo post"}, {"Shell.txt", "new shell"}}
        Using stream As New MemoryStream()
            Using zip As New ZipArchive(stream, ZipArchiveMode.Create)
                Dim md5 As New List(Of String)
                For Each entry In files
                    Using writer As New StreamWriter(zip.CreateEntry(entry.Key).Open())
                        writer.Write(entry.Value)
                    End Using
                    ' Each md5.txt line has the form "name","hash" with both parts quoted. md5Of
                    ' supplies the hash, so a test can make it wrong.
                    md5.Add("""" & entry.Key & """,""" & md5Of(Text.Encoding.UTF8.GetBytes(entry.Value)) & """")
                Next
                Using writer As New StreamWriter(zip.CreateEntry("md5.txt").Open())
                    writer.Write(String.Join(vbCrLf, md5))
                End Using
            End Using
            ' Called after the ZipArchive's Using block, because the archive writes its central
            ' directory only when it is disposed.
            Return stream.ToArray()
        End Using
    End Function

    Private Shared Function RightMd5(ByVal data As Byte()) As String
        ' Uppercase hex with the dashes of BitConverter removed, 32 characters for the 16-byte
        ' digest.
        Return BitConverter.ToString(MD5.Create().ComputeHash(data)).Replace("-", "")
    End Function

    <Fact>
    Public Sub UpdateCycleUnzipsChecksAndReportsTheDownload()
        SoftwareUpdateServer.Package = Package(AddressOf RightMd5)
        Dim service = Started()

        Tick(service, "timUpdateTimer_tick")

        Assert.Equal("new shell", File.ReadAllText("C:\install\temp\Shell.txt"))
        Assert.Equal(Operation.UpdateDownloadComplete, Assert.Single(SoftwareUpdateServer.KioskOf(kiosk).Completed))
        Assert.Equal("0.0.0.0", SoftwareUpdateServer.KioskOf(kiosk).Version)
    End Sub

    <Fact>
    Public Sub AWrongMd5StopsTheUpdateAndTheThirdFailureIsReported()
        ' md5Of ignores the data, so md5.txt does not carry the files' real hashes.
        SoftwareUpdateServer.Package = Package(Function(data) New String("0"c, 32))
        Dim service = Started()

        Tick(service, "timUpdateTimer_tick")
        Tick(service, "timUpdateTimer_tick")
        ' The first two failed ticks report nothing to the server; only the third reports
        ' UpdateFailed.
        Assert.Empty(SoftwareUpdateServer.KioskOf(kiosk).Completed)
        Tick(service, "timUpdateTimer_tick")

        Assert.Contains("Update Failed MD5 checksum.", Logged())
        Assert.Equal(Operation.UpdateFailed, Assert.Single(SoftwareUpdateServer.KioskOf(kiosk).Completed))
    End Sub

    <Fact>
    Public Sub AVersionAlreadyInPlaceIsVerified()
        SoftwareUpdateServer.Package = Package(AddressOf RightMd5)
        ' The target equals the installed 0.0.0.0. The service must mark the kiosk updated without
        ' running an update, and the current operation stays Nothing.
        SoftwareUpdateServer.TargetVersion = "0.0.0.0"
        Dim service = Started()

        Tick(service, "timUpdateTimer_tick")

        Assert.Contains("The software update's targeted version is already in place.", Logged())
        Assert.True(SoftwareUpdateServer.KioskOf(kiosk).Updated)
        Assert.Equal(Operation.Nothing, SoftwareUpdateServer.KioskOf(kiosk).Current)
    End Sub

    <Fact>
    Public Sub StartUpdateRunsACycleAndUpdateFinishedWaitsForItsEnd()
        SoftwareUpdateServer.Package = Package(AddressOf RightMd5)
        Dim service = Started()
        ' This tick opens the service's WCF host on port 24001.
        Tick(service, "timWCFServiceTimer_tick")
        Dim client = New ChannelFactory(Of IUpdateServiceWCF)(New BasicHttpBinding(), "http://localhost:24001/UpdateService").CreateChannel()
        Try
            ' StartUpdate returns only after its cycle has run, so the download report is already
            ' at the server.
            Assert.True(client.StartUpdate())
            Assert.Equal(Operation.UpdateDownloadComplete, Assert.Single(SoftwareUpdateServer.KioskOf(kiosk).Completed))
            Assert.False(client.UpdateFinished())

            ' Once the server marks the kiosk updated, the next StartUpdate sees the update as
            ' done and UpdateFinished answers True.
            SoftwareUpdateServer.KioskOf(kiosk).Updated = True
            Assert.True(client.StartUpdate())
            Assert.True(client.UpdateFinished())
        Finally
            ' Closed in Finally so that the port is free for the next test.
            service.WCFServiceHost.Close()
        End Try
    End Sub

    <Fact>
    Public Sub RepairRestoresAMissingScriptAndAnAlteredOne()
        Dim service = Started()
        ' The expected script texts are resources embedded in UpdateService, named without the
        ' .bat extension.
        Dim scripts As New Resources.ResourceManager("UpdateService.Resources", GetType(Service1).Assembly)
        ' One script is missing and one has altered content; a single repair tick must rewrite
        ' both.
        If File.Exists("C:\install\KioskUnlock.bat") Then File.Delete("C:\install\KioskUnlock.bat")
        File.WriteAllText("C:\install\UpdateLock.bat", "altered")

        Tick(service, "timRepairFiles_Elapsed")

        Assert.Equal(scripts.GetString("KioskUnlock"), File.ReadAllText("C:\install\KioskUnlock.bat"))
        Assert.Equal(scripts.GetString("UpdateLock"), File.ReadAllText("C:\install\UpdateLock.bat"))
    End Sub
End Class
