Imports libUpdate.SoftwareUpdateService


Partial Module Module1

    ''' <summary>
    ''' WithEvents lets methods here handle this client's events via Handles.
    ''' </summary>
    WithEvents _UpdateService As SoftwareUpdateServiceClient
    Private _count As Int32 = 0


End Module
