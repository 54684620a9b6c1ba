''' <summary>
''' The operations of the update cycle, in the order it walks them, numbered as the software
''' update server numbers them.
''' </summary>
Public Enum UpdateStatus
    [Nothing] = 0
    InitialCallOnBoot = 1
    UpdateDownloadComplete = 2
    CloseApplications = 3
    UpdateSoftware = 4
    UpdateFailed = 5
End Enum
