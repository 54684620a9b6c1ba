Imports System.ServiceModel
Imports System.Threading
Imports libUpdate.SoftwareUpdateService
Imports StandIn
Imports Xunit

Public Class SoftwareUpdateServiceClientTests

    Private Shared Function NewClient(ByVal uri As String) As SoftwareUpdateServiceClient
        ' SecurityMode.None leaves the WSHttpBinding without transport or message security, so it
        ' works against a plain http address.
        Return New SoftwareUpdateServiceClient(New WSHttpBinding(SecurityMode.None), New EndpointAddress(uri))
    End Function

    <Fact>
    Public Sub BlockingCallsCarryTheUpdatePackageAndTheOperation()
        StandIn.Program.Start()
        SoftwareUpdateServer.Package = New Byte() {1, 2, 3}
        SoftwareUpdateServer.TargetVersion = "2.0.0.0"
        Dim client = NewClient(StandInServers.UpdateServerUri)

        Dim update = client.CheckForUpdate("token", 0, "blocking-kiosk", "1.0.0.0")
        Dim operation = client.GetCurrentOperation("token", 0, "blocking-kiosk")

        Assert.True(update.Success)
        Assert.Equal(New Byte() {1, 2, 3}, update.File)
        ' 1 is InitialCallOnBoot in the UpdateStatus numbering.
        Assert.Equal(1, operation.Operation)
        ' A kiosk that reports the target version gets an empty file.
        Assert.Empty(client.CheckForUpdate("token", 0, "blocking-kiosk", "2.0.0.0").File)
    End Sub

    <Fact>
    Public Sub AsyncFormRaisesItsCompletedEventWithTheResult()
        StandIn.Program.Start()
        Dim client = NewClient(StandInServers.UpdateServerUri)
        Dim done As New ManualResetEvent(False)
        Dim result As wsRefurbishResponse = Nothing
        ' The handler runs on another thread. It stores result before it sets done, so the test
        ' reads result only after WaitOne has returned.
        AddHandler client.RefurbishKioskCompleted, Sub(sender, e)
                                                       result = e.Result
                                                       done.Set()
                                                   End Sub
        Dim guid = System.Guid.NewGuid().ToString()

        client.RefurbishKioskAsync("token", guid, "KIOSK-7")

        ' WaitOne returns False after 30 seconds, so the test fails instead of hanging.
        Assert.True(done.WaitOne(30000))
        Assert.True(result.Success)
        Assert.Equal("KIOSK-7", SoftwareUpdateServer.KioskOf(guid).MovedAs)
    End Sub

    <Fact>
    Public Sub CompletedEventCarriesTheErrorOfAServerThatDoesNotAnswer()
        ' Program.Start is not called here, and the test expects no server to answer at this
        ' address.
        Dim client = NewClient("http://localhost:24019/SoftwareUpdateService")
        Dim done As New ManualResetEvent(False)
        Dim failure As Exception = Nothing
        AddHandler client.UpdateCurrentVersionCompleted, Sub(sender, e)
                                                             failure = e.Error
                                                             done.Set()
                                                         End Sub

        ' The asynchronous call does not throw; the connection failure arrives as e.Error in the
        ' Completed event.
        client.UpdateCurrentVersionAsync("token", 0, "silent-kiosk", "1.0.0.0")

        ' The longer wait leaves room for the binding's connection timeout to expire first.
        Assert.True(done.WaitOne(60000))
        Assert.IsAssignableFrom(Of CommunicationException)(failure)
    End Sub
End Class
