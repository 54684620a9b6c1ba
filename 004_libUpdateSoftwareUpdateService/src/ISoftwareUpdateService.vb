' Declares the WCF service contract that a client channel uses to call a remote software update
' service: checking for, verifying and recording versions, reading settings, reporting operations
' and refurbishing a kiosk. Each of the eight operations comes in two forms: a blocking call, and
' a Begin/End pair in the .NET asynchronous programming model. Both forms of an operation carry
' the same Action and ReplyAction, so they exchange identical SOAP messages and the service cannot
' tell which form a caller used. Every operation takes a Token string first, and six of them also
' take a Type number and an Identifier string.
Option Strict On
Option Explicit On



''' <summary>
''' ConfigurationName is the name that an endpoint's contract setting in the application
''' configuration must match, so renaming it breaks endpoint lookup even though the code still
''' compiles.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="SoftwareUpdateService.ISoftwareUpdateService")>  _
Public Interface ISoftwareUpdateService
    
    ''' <summary>
    ''' The blocking form holds the calling thread until the reply arrives, a fault comes back, or
    ''' the binding's send timeout expires.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISoftwareUpdateService/CheckForUpdate", ReplyAction:="http://tempuri.org/ISoftwareUpdateService/CheckForUpdateResponse")>  _
    Function CheckForUpdate(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String, ByVal Version As String) As wsUpdateResponse
    
    ''' <summary>
    ''' AsyncPattern:=True makes WCF pair this method with EndCheckForUpdate by name and treat the
    ''' two as a single operation alongside the blocking form. The End method therefore carries no
    ''' attribute of its own. The callback runs when the reply is ready, and asyncState is handed
    ''' back unchanged through IAsyncResult.AsyncState.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISoftwareUpdateService/CheckForUpdate", ReplyAction:="http://tempuri.org/ISoftwareUpdateService/CheckForUpdateResponse")>  _
    Function BeginCheckForUpdate(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String, ByVal Version As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' This must receive the IAsyncResult returned by the matching Begin call. It waits if the
    ''' reply has not yet arrived, then returns the response or throws any fault or communication
    ''' error.
    ''' </summary>
    Function EndCheckForUpdate(ByVal result As System.IAsyncResult) As wsUpdateResponse
    
    ''' <summary>
    ''' This has the same shape as GetTabletSettings and differs only in its Action and reply type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISoftwareUpdateService/GetCurrentOperation", ReplyAction:="http://tempuri.org/ISoftwareUpdateService/GetCurrentOperationResponse")>  _
    Function GetCurrentOperation(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String) As wsUpdateGetOperationResponse
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISoftwareUpdateService/GetCurrentOperation", ReplyAction:="http://tempuri.org/ISoftwareUpdateService/GetCurrentOperationResponse")>  _
    Function BeginGetCurrentOperation(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndGetCurrentOperation(ByVal result As System.IAsyncResult) As wsUpdateGetOperationResponse
    
    ''' <summary>
    ''' Operation is an integer that the contract passes through without interpreting.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISoftwareUpdateService/OperationComplete", ReplyAction:="http://tempuri.org/ISoftwareUpdateService/OperationCompleteResponse")>  _
    Function OperationComplete(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String, ByVal Operation As Integer) As wsUpdateOperationCompleteReponse
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISoftwareUpdateService/OperationComplete", ReplyAction:="http://tempuri.org/ISoftwareUpdateService/OperationCompleteResponse")>  _
    Function BeginOperationComplete(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String, ByVal Operation As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndOperationComplete(ByVal result As System.IAsyncResult) As wsUpdateOperationCompleteReponse
    
    ''' <summary>
    ''' The parameter list is identical to CheckForUpdate and UpdateCurrentVersion, so only the
    ''' Action header decides which service method handles the call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISoftwareUpdateService/VerifyUpdate", ReplyAction:="http://tempuri.org/ISoftwareUpdateService/VerifyUpdateResponse")>  _
    Function VerifyUpdate(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String, ByVal Version As String) As wsUpdateVerificationReponse
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISoftwareUpdateService/VerifyUpdate", ReplyAction:="http://tempuri.org/ISoftwareUpdateService/VerifyUpdateResponse")>  _
    Function BeginVerifyUpdate(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String, ByVal Version As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndVerifyUpdate(ByVal result As System.IAsyncResult) As wsUpdateVerificationReponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISoftwareUpdateService/GetTabletSettings", ReplyAction:="http://tempuri.org/ISoftwareUpdateService/GetTabletSettingsResponse")>  _
    Function GetTabletSettings(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String) As wsUpdateTabletSettings
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISoftwareUpdateService/GetTabletSettings", ReplyAction:="http://tempuri.org/ISoftwareUpdateService/GetTabletSettingsResponse")>  _
    Function BeginGetTabletSettings(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndGetTabletSettings(ByVal result As System.IAsyncResult) As wsUpdateTabletSettings
    
    ''' <summary>
    ''' The Version string travels as is, and no format is imposed on this side of the contract.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISoftwareUpdateService/UpdateCurrentVersion", ReplyAction:="http://tempuri.org/ISoftwareUpdateService/UpdateCurrentVersionResponse")>  _
    Function UpdateCurrentVersion(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String, ByVal Version As String) As wsUpdateVersionResponse
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISoftwareUpdateService/UpdateCurrentVersion", ReplyAction:="http://tempuri.org/ISoftwareUpdateService/UpdateCurrentVersionResponse")>  _
    Function BeginUpdateCurrentVersion(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String, ByVal Version As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndUpdateCurrentVersion(ByVal result As System.IAsyncResult) As wsUpdateVersionResponse
    
    ''' <summary>
    ''' Although this returns nothing, the attribute does not set IsOneWay, so the call is still
    ''' request-reply. The caller waits for an empty reply and still sees any fault.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISoftwareUpdateService/ProcessQueuedStatus", ReplyAction:="http://tempuri.org/ISoftwareUpdateService/ProcessQueuedStatusResponse")>  _
    Sub ProcessQueuedStatus(ByVal Token As String, ByVal Identifier As String)
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISoftwareUpdateService/ProcessQueuedStatus", ReplyAction:="http://tempuri.org/ISoftwareUpdateService/ProcessQueuedStatusResponse")>  _
    Function BeginProcessQueuedStatus(ByVal Token As String, ByVal Identifier As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Calling this remains necessary to learn that the operation finished and to surface faults,
    ''' even though no value is returned.
    ''' </summary>
    Sub EndProcessQueuedStatus(ByVal result As System.IAsyncResult)
    
    ''' <summary>
    ''' This is the only operation that takes no Type or Identifier, and it sends OldGuid and
    ''' ComputerName after the Token instead.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISoftwareUpdateService/RefurbishKiosk", ReplyAction:="http://tempuri.org/ISoftwareUpdateService/RefurbishKioskResponse")>  _
    Function RefurbishKiosk(ByVal Token As String, ByVal OldGuid As String, ByVal ComputerName As String) As wsRefurbishResponse
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISoftwareUpdateService/RefurbishKiosk", ReplyAction:="http://tempuri.org/ISoftwareUpdateService/RefurbishKioskResponse")>  _
    Function BeginRefurbishKiosk(ByVal Token As String, ByVal OldGuid As String, ByVal ComputerName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' The result is available only through this call, so a Begin without a matching End silently
    ''' discards the response.
    ''' </summary>
    Function EndRefurbishKiosk(ByVal result As System.IAsyncResult) As wsRefurbishResponse
End Interface
