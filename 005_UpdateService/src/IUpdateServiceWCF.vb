' Declares the WCF contract that UpdateServiceWCF implements: one call starts an update and the
' other asks whether it has finished.
Imports System.ServiceModel

<ServiceContract()>
Public Interface IUpdateServiceWCF
    <OperationContract()>
    Function StartUpdate() As Boolean
    <OperationContract()>
    Function UpdateFinished() As Boolean
End Interface
