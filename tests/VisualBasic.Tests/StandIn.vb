Imports System.ServiceModel
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens the stand-in servers of stubs/ in the test process, once.
''' </summary>
Public Module StandInServers
    Public Const UpdateServerUri As String = "http://localhost:24010/SoftwareUpdateService"

    Public Sub Start()
        StandIn.Program.Start()
    End Sub
End Module
