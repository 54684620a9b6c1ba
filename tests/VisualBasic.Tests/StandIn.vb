Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The stand-in servers of stubs/ run in the test process (StandIn.Program.Start opens them once).
''' </summary>
Public Module StandInServers
    Public Const UpdateServerUri As String = "http://localhost:24010/SoftwareUpdateService"
End Module
