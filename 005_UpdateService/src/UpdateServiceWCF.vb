''' <summary>
''' StartUpdate raises ForceUpdate, whose handlers run before it returns True. UpdateFinished defers
''' to Service1.UpdateFinished only while Service1.blnForcedUpdate is set.
''' </summary>
Public Class UpdateServiceWCF
    Implements IUpdateServiceWCF

    Public Event ForceUpdate()

    Public Function StartUpdate() As Boolean Implements IUpdateServiceWCF.StartUpdate
        RaiseEvent ForceUpdate()
        Return True
    End Function

    Public Function UpdateFinished() As Boolean Implements IUpdateServiceWCF.UpdateFinished
        Dim blnReturner As Boolean = True
        ' If no forced update is flagged, the call reports the update as finished.
        If Service1.blnForcedUpdate Then
            blnReturner = Service1.UpdateFinished
        End If
        Return blnReturner
    End Function
End Class
