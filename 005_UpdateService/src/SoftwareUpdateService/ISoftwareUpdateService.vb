' Declares the client-side WCF contract for a remote software update service. Every operation
' takes a Token first, six of them add a numeric Type and an Identifier, and three also pass a
' Version. Each operation is bound to a fixed SOAP action and reply action. All the calls are
' synchronous request-reply, so a caller waits until the service answers or the call fails.
Option Strict On
Option Explicit On


Namespace SoftwareUpdateService
    
    ''' <summary>
    ''' ConfigurationName is the contract name that an endpoint in the application's configuration
    ''' must reference for a client proxy to bind to this interface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="SoftwareUpdateService.ISoftwareUpdateService")>  _
    Public Interface ISoftwareUpdateService
        
        ''' <summary>
        ''' The Action and ReplyAction strings must exactly match what the service expects, or the
        ''' service rejects the message; the same holds for every operation below.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISoftwareUpdateService/CheckForUpdate", ReplyAction:="http://tempuri.org/ISoftwareUpdateService/CheckForUpdateResponse")>  _
        Function CheckForUpdate(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String, ByVal Version As String) As wsUpdateResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISoftwareUpdateService/GetCurrentOperation", ReplyAction:="http://tempuri.org/ISoftwareUpdateService/GetCurrentOperationResponse")>  _
        Function GetCurrentOperation(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String) As wsUpdateGetOperationResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISoftwareUpdateService/OperationComplete", ReplyAction:="http://tempuri.org/ISoftwareUpdateService/OperationCompleteResponse")>  _
        Function OperationComplete(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String, ByVal Operation As Integer) As wsUpdateOperationCompleteReponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISoftwareUpdateService/VerifyUpdate", ReplyAction:="http://tempuri.org/ISoftwareUpdateService/VerifyUpdateResponse")>  _
        Function VerifyUpdate(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String, ByVal Version As String) As wsUpdateVerificationReponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISoftwareUpdateService/GetTabletSettings", ReplyAction:="http://tempuri.org/ISoftwareUpdateService/GetTabletSettingsResponse")>  _
        Function GetTabletSettings(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String) As wsUpdateTabletSettings
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISoftwareUpdateService/UpdateCurrentVersion", ReplyAction:="http://tempuri.org/ISoftwareUpdateService/UpdateCurrentVersionResponse")>  _
        Function UpdateCurrentVersion(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String, ByVal Version As String) As wsUpdateVersionResponse
        
        ''' <summary>
        ''' This Sub has no IsOneWay flag, so it still waits for the service's reply message, and
        ''' faults or timeouts reach the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISoftwareUpdateService/ProcessQueuedStatus", ReplyAction:="http://tempuri.org/ISoftwareUpdateService/ProcessQueuedStatusResponse")>  _
        Sub ProcessQueuedStatus(ByVal Token As String, ByVal Identifier As String)
        
        ''' <summary>
        ''' Unlike the other operations, this one takes no Type or Identifier; the kiosk is named by
        ''' OldGuid and ComputerName instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISoftwareUpdateService/RefurbishKiosk", ReplyAction:="http://tempuri.org/ISoftwareUpdateService/RefurbishKioskResponse")>  _
        Function RefurbishKiosk(ByVal Token As String, ByVal OldGuid As String, ByVal ComputerName As String) As wsRefurbishResponse
        
    End Interface
    
End Namespace
