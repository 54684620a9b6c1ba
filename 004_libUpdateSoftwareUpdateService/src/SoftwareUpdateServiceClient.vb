' Wraps the remote update service contract so a caller can reach each operation in three ways: a
' blocking call, a Begin/End pair, and an event-based Async method. All three paths end at
' MyBase.Channel. ClientBase builds and opens that channel on first use, for the endpoint chosen
' in the constructor. The event-based path runs through ClientBase.InvokeAsync. The Async method
' packs the arguments into an object array, a private onBegin method unpacks them and calls the
' Begin method, a private onEnd method calls End and wraps the reply, and a private on…Completed
' method raises the public …Completed event. The three delegates for each operation are cached in
' fields on first use and shared by every later Async call on the same instance.
Option Strict On
Option Explicit On


''' <summary>
''' Each service operation appears here as one group of members: a sync method, Begin/End,
''' onBegin/onEnd/on…Completed adapters, a …Completed event and two Async overloads.
''' DebuggerStepThrough makes the debugger step over these members instead of into them. InvokeAsync
''' captures the caller's synchronization context when an Async method is called, so the …Completed
''' events are posted back to that context, for example a UI thread. The blocking and Begin/End
''' paths do no such marshalling.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class SoftwareUpdateServiceClient
    Inherits System.ServiceModel.ClientBase(Of libUpdate.SoftwareUpdateService.ISoftwareUpdateService)
    Implements libUpdate.SoftwareUpdateService.ISoftwareUpdateService
    
    ''' <summary>
    ''' The delegate fields come in threes per operation: the begin and end adapters handed to
    ''' InvokeAsync, and the SendOrPostCallback it posts when the call finishes. Each field stays
    ''' Nothing until the first matching Async call assigns it, and it is then reused for the life
    ''' of the instance.
    ''' </summary>
    Private onBeginCheckForUpdateDelegate As BeginOperationDelegate
    
    Private onEndCheckForUpdateDelegate As EndOperationDelegate
    
    Private onCheckForUpdateCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetCurrentOperationDelegate As BeginOperationDelegate
    
    Private onEndGetCurrentOperationDelegate As EndOperationDelegate
    
    Private onGetCurrentOperationCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginOperationCompleteDelegate As BeginOperationDelegate
    
    Private onEndOperationCompleteDelegate As EndOperationDelegate
    
    Private onOperationCompleteCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginVerifyUpdateDelegate As BeginOperationDelegate
    
    Private onEndVerifyUpdateDelegate As EndOperationDelegate
    
    Private onVerifyUpdateCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginGetTabletSettingsDelegate As BeginOperationDelegate
    
    Private onEndGetTabletSettingsDelegate As EndOperationDelegate
    
    Private onGetTabletSettingsCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginUpdateCurrentVersionDelegate As BeginOperationDelegate
    
    Private onEndUpdateCurrentVersionDelegate As EndOperationDelegate
    
    Private onUpdateCurrentVersionCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ProcessQueuedStatus has the same three delegates even though it returns no value; its end
    ''' adapter only ends the call, and its completion callback raises an event without a result.
    ''' </summary>
    Private onBeginProcessQueuedStatusDelegate As BeginOperationDelegate
    
    Private onEndProcessQueuedStatusDelegate As EndOperationDelegate
    
    Private onProcessQueuedStatusCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginRefurbishKioskDelegate As BeginOperationDelegate
    
    Private onEndRefurbishKioskDelegate As EndOperationDelegate
    
    Private onRefurbishKioskCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Reads both binding and address from the application configuration, using the endpoint
    ''' configured for this contract; a missing or ambiguous entry surfaces as an exception from
    ''' ClientBase.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects a named endpoint element from configuration, which is needed when more than one
    ''' endpoint is configured for the same contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Keeps the binding from the named configuration element but replaces its address with the
    ''' given URI string, for example to point the same settings at another server.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string overload, but an EndpointAddress can also carry identity and headers
    ''' along with the URI.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client entirely in code, so no configuration file is read; the caller owns the
    ''' binding settings such as timeouts and message sizes.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Raised only by the CheckForUpdateAsync path; calls made through CheckForUpdate or
    ''' Begin/EndCheckForUpdate never raise it.
    ''' </summary>
    Public Event CheckForUpdateCompleted As System.EventHandler(Of CheckForUpdateCompletedEventArgs)
    
    Public Event GetCurrentOperationCompleted As System.EventHandler(Of GetCurrentOperationCompletedEventArgs)
    
    Public Event OperationCompleteCompleted As System.EventHandler(Of OperationCompleteCompletedEventArgs)
    
    Public Event VerifyUpdateCompleted As System.EventHandler(Of VerifyUpdateCompletedEventArgs)
    
    Public Event GetTabletSettingsCompleted As System.EventHandler(Of GetTabletSettingsCompletedEventArgs)
    
    Public Event UpdateCurrentVersionCompleted As System.EventHandler(Of UpdateCurrentVersionCompletedEventArgs)
    
    ''' <summary>
    ''' Uses plain AsyncCompletedEventArgs because the operation returns nothing, so handlers can
    ''' only inspect Error, Cancelled and UserState.
    ''' </summary>
    Public Event ProcessQueuedStatusCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
    
    Public Event RefurbishKioskCompleted As System.EventHandler(Of RefurbishKioskCompletedEventArgs)
    
    ''' <summary>
    ''' Blocks the calling thread until the reply arrives or the binding's send timeout expires.
    ''' Communication failures and service faults surface here as exceptions, and the arguments go
    ''' to the channel unchanged, with no checks in this class.
    ''' </summary>
    Public Function CheckForUpdate(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String, ByVal Version As String) As wsUpdateResponse Implements ISoftwareUpdateService.CheckForUpdate
        Return MyBase.Channel.CheckForUpdate(Token, Type, Identifier, Version)
    End Function
    
    ''' <summary>
    ''' Starts the call and returns at once. The caller must later pass the returned IAsyncResult to
    ''' EndCheckForUpdate to get the response, and the callback runs on whatever thread completes
    ''' the call. EditorBrowsable Advanced hides it from IntelliSense by default.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginCheckForUpdate(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String, ByVal Version As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ISoftwareUpdateService.BeginCheckForUpdate
        Return MyBase.Channel.BeginCheckForUpdate(Token, Type, Identifier, Version, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks if the call has not finished yet, then returns the response or rethrows the failure
    ''' of the call; it must receive the IAsyncResult from the matching Begin call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndCheckForUpdate(ByVal result As System.IAsyncResult) As wsUpdateResponse Implements ISoftwareUpdateService.EndCheckForUpdate
        Return MyBase.Channel.EndCheckForUpdate(result)
    End Function
    
    ''' <summary>
    ''' The indexes must match the array built in CheckForUpdateAsync. For CheckForUpdateAsync("t",
    ''' 3, "id", "2.0"), inValues is {"t", 3, "id", "2.0"} and index 1 unboxes to 3. Reordering
    ''' either side would make the Integer cast throw or shift the strings into the wrong
    ''' parameters.
    ''' </summary>
    Private Function onBeginCheckForUpdate(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim Token As String = CType(inValues(0),String)
        Dim Type As Integer = CType(inValues(1),Integer)
        Dim Identifier As String = CType(inValues(2),String)
        Dim Version As String = CType(inValues(3),String)
        Return Me.BeginCheckForUpdate(Token, Type, Identifier, Version, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the single response in a one-element array because InvokeAsync expects the results as
    ''' an object array. The array reaches the handler through e.Results, and
    ''' CheckForUpdateCompletedEventArgs receives it whole. If EndCheckForUpdate throws, InvokeAsync
    ''' records the exception in e.Error instead of a result.
    ''' </summary>
    Private Function onEndCheckForUpdate(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As wsUpdateResponse = Me.EndCheckForUpdate(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Runs on the captured synchronization context, and state is always the
    ''' InvokeAsyncCompletedEventArgs built by InvokeAsync. CheckForUpdateCompletedEvent is the
    ''' hidden field Visual Basic creates for the event. Testing it skips building event arguments
    ''' when no handler is attached, so in that case the outcome, including any error, is dropped.
    ''' </summary>
    Private Sub onCheckForUpdateCompleted(ByVal state As Object)
        If (Not (Me.CheckForUpdateCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of libUpdate.SoftwareUpdateService.ISoftwareUpdateService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of libUpdate.SoftwareUpdateService.ISoftwareUpdateService).InvokeAsyncCompletedEventArgs)
            RaiseEvent CheckForUpdateCompleted(Me, New CheckForUpdateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Passes Nothing as userState, so a handler cannot tell overlapping CheckForUpdateAsync calls
    ''' on this instance apart; use the other overload to tag each call.
    ''' </summary>
    Public Overloads Sub CheckForUpdateAsync(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String, ByVal Version As String)
        Me.CheckForUpdateAsync(Token, Type, Identifier, Version, Nothing)
    End Sub
    
    ''' <summary>
    ''' Returns immediately, and the outcome arrives only through CheckForUpdateCompleted. userState
    ''' is carried through unchanged to e.UserState.
    ''' </summary>
    Public Overloads Sub CheckForUpdateAsync(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String, ByVal Version As String, ByVal userState As Object)
        ' The three delegates are created lazily on the first call and then reused, so repeated
        ' Async calls do not allocate new delegate objects.
        If (Me.onBeginCheckForUpdateDelegate Is Nothing) Then
            Me.onBeginCheckForUpdateDelegate = AddressOf Me.onBeginCheckForUpdate
        End If
        If (Me.onEndCheckForUpdateDelegate Is Nothing) Then
            Me.onEndCheckForUpdateDelegate = AddressOf Me.onEndCheckForUpdate
        End If
        If (Me.onCheckForUpdateCompletedDelegate Is Nothing) Then
            Me.onCheckForUpdateCompletedDelegate = AddressOf Me.onCheckForUpdateCompleted
        End If
        ' InvokeAsync calls the begin adapter with this array, calls the end adapter when the
        ' channel finishes, and then posts the completion callback with the results or the error.
        MyBase.InvokeAsync(Me.onBeginCheckForUpdateDelegate, New Object() {Token, Type, Identifier, Version}, Me.onEndCheckForUpdateDelegate, Me.onCheckForUpdateCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Blocking call with three arguments; exceptions from the channel propagate to the caller.
    ''' </summary>
    Public Function GetCurrentOperation(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String) As wsUpdateGetOperationResponse Implements ISoftwareUpdateService.GetCurrentOperation
        Return MyBase.Channel.GetCurrentOperation(Token, Type, Identifier)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetCurrentOperation(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ISoftwareUpdateService.BeginGetCurrentOperation
        Return MyBase.Channel.BeginGetCurrentOperation(Token, Type, Identifier, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetCurrentOperation(ByVal result As System.IAsyncResult) As wsUpdateGetOperationResponse Implements ISoftwareUpdateService.EndGetCurrentOperation
        Return MyBase.Channel.EndGetCurrentOperation(result)
    End Function
    
    ''' <summary>
    ''' Three slots here, not four: for GetCurrentOperationAsync("t", 1, "id"), inValues is {"t", 1,
    ''' "id"}. The order must match the array built in GetCurrentOperationAsync.
    ''' </summary>
    Private Function onBeginGetCurrentOperation(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim Token As String = CType(inValues(0),String)
        Dim Type As Integer = CType(inValues(1),Integer)
        Dim Identifier As String = CType(inValues(2),String)
        Return Me.BeginGetCurrentOperation(Token, Type, Identifier, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The one-element array becomes e.Results in onGetCurrentOperationCompleted.
    ''' </summary>
    Private Function onEndGetCurrentOperation(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As wsUpdateGetOperationResponse = Me.EndGetCurrentOperation(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Skips raising the event when no handler is attached; otherwise it repackages results, error,
    ''' cancellation and userState into the typed arguments.
    ''' </summary>
    Private Sub onGetCurrentOperationCompleted(ByVal state As Object)
        If (Not (Me.GetCurrentOperationCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of libUpdate.SoftwareUpdateService.ISoftwareUpdateService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of libUpdate.SoftwareUpdateService.ISoftwareUpdateService).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetCurrentOperationCompleted(Me, New GetCurrentOperationCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub GetCurrentOperationAsync(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String)
        Me.GetCurrentOperationAsync(Token, Type, Identifier, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same lazy delegate caching as the other Async methods; completion is reported only through
    ''' GetCurrentOperationCompleted.
    ''' </summary>
    Public Overloads Sub GetCurrentOperationAsync(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String, ByVal userState As Object)
        If (Me.onBeginGetCurrentOperationDelegate Is Nothing) Then
            Me.onBeginGetCurrentOperationDelegate = AddressOf Me.onBeginGetCurrentOperation
        End If
        If (Me.onEndGetCurrentOperationDelegate Is Nothing) Then
            Me.onEndGetCurrentOperationDelegate = AddressOf Me.onEndGetCurrentOperation
        End If
        If (Me.onGetCurrentOperationCompletedDelegate Is Nothing) Then
            Me.onGetCurrentOperationCompletedDelegate = AddressOf Me.onGetCurrentOperationCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginGetCurrentOperationDelegate, New Object() {Token, Type, Identifier}, Me.onEndGetCurrentOperationDelegate, Me.onGetCurrentOperationCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Operation is an Integer passed to the service unchanged; this class gives no meaning to its
    ''' values.
    ''' </summary>
    Public Function OperationComplete(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String, ByVal Operation As Integer) As wsUpdateOperationCompleteReponse Implements ISoftwareUpdateService.OperationComplete
        Return MyBase.Channel.OperationComplete(Token, Type, Identifier, Operation)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginOperationComplete(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String, ByVal Operation As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ISoftwareUpdateService.BeginOperationComplete
        Return MyBase.Channel.BeginOperationComplete(Token, Type, Identifier, Operation, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndOperationComplete(ByVal result As System.IAsyncResult) As wsUpdateOperationCompleteReponse Implements ISoftwareUpdateService.EndOperationComplete
        Return MyBase.Channel.EndOperationComplete(result)
    End Function
    
    ''' <summary>
    ''' Indexes 1 and 3 are both Integer. For OperationCompleteAsync("t", 2, "id", 5), the unpacked
    ''' values are Type = 2 and Operation = 5, and swapping them in either array would compile but
    ''' send wrong values.
    ''' </summary>
    Private Function onBeginOperationComplete(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim Token As String = CType(inValues(0),String)
        Dim Type As Integer = CType(inValues(1),Integer)
        Dim Identifier As String = CType(inValues(2),String)
        Dim Operation As Integer = CType(inValues(3),Integer)
        Return Me.BeginOperationComplete(Token, Type, Identifier, Operation, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' If EndOperationComplete throws, no array is returned and the error reaches the handler
    ''' through e.Error instead.
    ''' </summary>
    Private Function onEndOperationComplete(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As wsUpdateOperationCompleteReponse = Me.EndOperationComplete(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' The event is named OperationCompleteCompleted because the operation name already ends in
    ''' Complete and the usual suffix is added to it.
    ''' </summary>
    Private Sub onOperationCompleteCompleted(ByVal state As Object)
        If (Not (Me.OperationCompleteCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of libUpdate.SoftwareUpdateService.ISoftwareUpdateService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of libUpdate.SoftwareUpdateService.ISoftwareUpdateService).InvokeAsyncCompletedEventArgs)
            RaiseEvent OperationCompleteCompleted(Me, New OperationCompleteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub OperationCompleteAsync(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String, ByVal Operation As Integer)
        Me.OperationCompleteAsync(Token, Type, Identifier, Operation, Nothing)
    End Sub
    
    ''' <summary>
    ''' The array order {Token, Type, Identifier, Operation} is the contract shared with
    ''' onBeginOperationComplete.
    ''' </summary>
    Public Overloads Sub OperationCompleteAsync(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String, ByVal Operation As Integer, ByVal userState As Object)
        If (Me.onBeginOperationCompleteDelegate Is Nothing) Then
            Me.onBeginOperationCompleteDelegate = AddressOf Me.onBeginOperationComplete
        End If
        If (Me.onEndOperationCompleteDelegate Is Nothing) Then
            Me.onEndOperationCompleteDelegate = AddressOf Me.onEndOperationComplete
        End If
        If (Me.onOperationCompleteCompletedDelegate Is Nothing) Then
            Me.onOperationCompleteCompletedDelegate = AddressOf Me.onOperationCompleteCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginOperationCompleteDelegate, New Object() {Token, Type, Identifier, Operation}, Me.onEndOperationCompleteDelegate, Me.onOperationCompleteCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Takes the same four arguments as CheckForUpdate but returns a verification response. Like
    ''' every sync method here, it blocks until the reply or a timeout.
    ''' </summary>
    Public Function VerifyUpdate(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String, ByVal Version As String) As wsUpdateVerificationReponse Implements ISoftwareUpdateService.VerifyUpdate
        Return MyBase.Channel.VerifyUpdate(Token, Type, Identifier, Version)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginVerifyUpdate(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String, ByVal Version As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ISoftwareUpdateService.BeginVerifyUpdate
        Return MyBase.Channel.BeginVerifyUpdate(Token, Type, Identifier, Version, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndVerifyUpdate(ByVal result As System.IAsyncResult) As wsUpdateVerificationReponse Implements ISoftwareUpdateService.EndVerifyUpdate
        Return MyBase.Channel.EndVerifyUpdate(result)
    End Function
    
    ''' <summary>
    ''' Index 1 is the only Integer slot. A non-Integer value placed there by a changed array would
    ''' throw InvalidCastException under Option Strict's CType unboxing.
    ''' </summary>
    Private Function onBeginVerifyUpdate(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim Token As String = CType(inValues(0),String)
        Dim Type As Integer = CType(inValues(1),Integer)
        Dim Identifier As String = CType(inValues(2),String)
        Dim Version As String = CType(inValues(3),String)
        Return Me.BeginVerifyUpdate(Token, Type, Identifier, Version, callback, asyncState)
    End Function
    
    Private Function onEndVerifyUpdate(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As wsUpdateVerificationReponse = Me.EndVerifyUpdate(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Repackages e.Results into VerifyUpdateCompletedEventArgs; nothing is raised if no handler is
    ''' attached.
    ''' </summary>
    Private Sub onVerifyUpdateCompleted(ByVal state As Object)
        If (Not (Me.VerifyUpdateCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of libUpdate.SoftwareUpdateService.ISoftwareUpdateService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of libUpdate.SoftwareUpdateService.ISoftwareUpdateService).InvokeAsyncCompletedEventArgs)
            RaiseEvent VerifyUpdateCompleted(Me, New VerifyUpdateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub VerifyUpdateAsync(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String, ByVal Version As String)
        Me.VerifyUpdateAsync(Token, Type, Identifier, Version, Nothing)
    End Sub
    
    ''' <summary>
    ''' After the first call the three cached delegates are reused; each call still builds a fresh
    ''' argument array.
    ''' </summary>
    Public Overloads Sub VerifyUpdateAsync(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String, ByVal Version As String, ByVal userState As Object)
        If (Me.onBeginVerifyUpdateDelegate Is Nothing) Then
            Me.onBeginVerifyUpdateDelegate = AddressOf Me.onBeginVerifyUpdate
        End If
        If (Me.onEndVerifyUpdateDelegate Is Nothing) Then
            Me.onEndVerifyUpdateDelegate = AddressOf Me.onEndVerifyUpdate
        End If
        If (Me.onVerifyUpdateCompletedDelegate Is Nothing) Then
            Me.onVerifyUpdateCompletedDelegate = AddressOf Me.onVerifyUpdateCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginVerifyUpdateDelegate, New Object() {Token, Type, Identifier, Version}, Me.onEndVerifyUpdateDelegate, Me.onVerifyUpdateCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Three-argument blocking call that returns the settings object from the service as-is.
    ''' </summary>
    Public Function GetTabletSettings(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String) As wsUpdateTabletSettings Implements ISoftwareUpdateService.GetTabletSettings
        Return MyBase.Channel.GetTabletSettings(Token, Type, Identifier)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGetTabletSettings(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ISoftwareUpdateService.BeginGetTabletSettings
        Return MyBase.Channel.BeginGetTabletSettings(Token, Type, Identifier, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGetTabletSettings(ByVal result As System.IAsyncResult) As wsUpdateTabletSettings Implements ISoftwareUpdateService.EndGetTabletSettings
        Return MyBase.Channel.EndGetTabletSettings(result)
    End Function
    
    ''' <summary>
    ''' For GetTabletSettingsAsync("t", 1, "id"), inValues is {"t", 1, "id"}; index 1 unboxes to 1
    ''' and the strings pass through, including Nothing.
    ''' </summary>
    Private Function onBeginGetTabletSettings(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim Token As String = CType(inValues(0),String)
        Dim Type As Integer = CType(inValues(1),Integer)
        Dim Identifier As String = CType(inValues(2),String)
        Return Me.BeginGetTabletSettings(Token, Type, Identifier, callback, asyncState)
    End Function
    
    Private Function onEndGetTabletSettings(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As wsUpdateTabletSettings = Me.EndGetTabletSettings(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' The settings object reaches the handler through e.Results wrapped in
    ''' GetTabletSettingsCompletedEventArgs.
    ''' </summary>
    Private Sub onGetTabletSettingsCompleted(ByVal state As Object)
        If (Not (Me.GetTabletSettingsCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of libUpdate.SoftwareUpdateService.ISoftwareUpdateService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of libUpdate.SoftwareUpdateService.ISoftwareUpdateService).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetTabletSettingsCompleted(Me, New GetTabletSettingsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub GetTabletSettingsAsync(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String)
        Me.GetTabletSettingsAsync(Token, Type, Identifier, Nothing)
    End Sub
    
    ''' <summary>
    ''' Reports only through GetTabletSettingsCompleted, on the context captured at the time of this
    ''' call.
    ''' </summary>
    Public Overloads Sub GetTabletSettingsAsync(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String, ByVal userState As Object)
        If (Me.onBeginGetTabletSettingsDelegate Is Nothing) Then
            Me.onBeginGetTabletSettingsDelegate = AddressOf Me.onBeginGetTabletSettings
        End If
        If (Me.onEndGetTabletSettingsDelegate Is Nothing) Then
            Me.onEndGetTabletSettingsDelegate = AddressOf Me.onEndGetTabletSettings
        End If
        If (Me.onGetTabletSettingsCompletedDelegate Is Nothing) Then
            Me.onGetTabletSettingsCompletedDelegate = AddressOf Me.onGetTabletSettingsCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginGetTabletSettingsDelegate, New Object() {Token, Type, Identifier}, Me.onEndGetTabletSettingsDelegate, Me.onGetTabletSettingsCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Four arguments like CheckForUpdate, but this call returns a version response.
    ''' </summary>
    Public Function UpdateCurrentVersion(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String, ByVal Version As String) As wsUpdateVersionResponse Implements ISoftwareUpdateService.UpdateCurrentVersion
        Return MyBase.Channel.UpdateCurrentVersion(Token, Type, Identifier, Version)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginUpdateCurrentVersion(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String, ByVal Version As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ISoftwareUpdateService.BeginUpdateCurrentVersion
        Return MyBase.Channel.BeginUpdateCurrentVersion(Token, Type, Identifier, Version, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndUpdateCurrentVersion(ByVal result As System.IAsyncResult) As wsUpdateVersionResponse Implements ISoftwareUpdateService.EndUpdateCurrentVersion
        Return MyBase.Channel.EndUpdateCurrentVersion(result)
    End Function
    
    ''' <summary>
    ''' The slot order must match UpdateCurrentVersionAsync; Version is the last slot, index 3.
    ''' </summary>
    Private Function onBeginUpdateCurrentVersion(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim Token As String = CType(inValues(0),String)
        Dim Type As Integer = CType(inValues(1),Integer)
        Dim Identifier As String = CType(inValues(2),String)
        Dim Version As String = CType(inValues(3),String)
        Return Me.BeginUpdateCurrentVersion(Token, Type, Identifier, Version, callback, asyncState)
    End Function
    
    Private Function onEndUpdateCurrentVersion(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As wsUpdateVersionResponse = Me.EndUpdateCurrentVersion(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Same pattern as the other completion methods: skip if no handler, otherwise wrap results,
    ''' error, cancellation and userState.
    ''' </summary>
    Private Sub onUpdateCurrentVersionCompleted(ByVal state As Object)
        If (Not (Me.UpdateCurrentVersionCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of libUpdate.SoftwareUpdateService.ISoftwareUpdateService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of libUpdate.SoftwareUpdateService.ISoftwareUpdateService).InvokeAsyncCompletedEventArgs)
            RaiseEvent UpdateCurrentVersionCompleted(Me, New UpdateCurrentVersionCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub UpdateCurrentVersionAsync(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String, ByVal Version As String)
        Me.UpdateCurrentVersionAsync(Token, Type, Identifier, Version, Nothing)
    End Sub
    
    ''' <summary>
    ''' The argument array is built per call, so later changes to the caller's variables do not
    ''' affect a call already started.
    ''' </summary>
    Public Overloads Sub UpdateCurrentVersionAsync(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String, ByVal Version As String, ByVal userState As Object)
        If (Me.onBeginUpdateCurrentVersionDelegate Is Nothing) Then
            Me.onBeginUpdateCurrentVersionDelegate = AddressOf Me.onBeginUpdateCurrentVersion
        End If
        If (Me.onEndUpdateCurrentVersionDelegate Is Nothing) Then
            Me.onEndUpdateCurrentVersionDelegate = AddressOf Me.onEndUpdateCurrentVersion
        End If
        If (Me.onUpdateCurrentVersionCompletedDelegate Is Nothing) Then
            Me.onUpdateCurrentVersionCompletedDelegate = AddressOf Me.onUpdateCurrentVersionCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginUpdateCurrentVersionDelegate, New Object() {Token, Type, Identifier, Version}, Me.onEndUpdateCurrentVersionDelegate, Me.onUpdateCurrentVersionCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Has no Type argument and returns nothing; success is known only when the call returns
    ''' without throwing.
    ''' </summary>
    Public Sub ProcessQueuedStatus(ByVal Token As String, ByVal Identifier As String) Implements ISoftwareUpdateService.ProcessQueuedStatus
        MyBase.Channel.ProcessQueuedStatus(Token, Identifier)
    End Sub
    
    ''' <summary>
    ''' Begin/End pair for the no-result operation; EndProcessQueuedStatus still has to be called to
    ''' observe failures.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginProcessQueuedStatus(ByVal Token As String, ByVal Identifier As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ISoftwareUpdateService.BeginProcessQueuedStatus
        Return MyBase.Channel.BeginProcessQueuedStatus(Token, Identifier, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns no value; its only job is to finish the call and rethrow its failure, if any.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Sub EndProcessQueuedStatus(ByVal result As System.IAsyncResult) Implements ISoftwareUpdateService.EndProcessQueuedStatus
        MyBase.Channel.EndProcessQueuedStatus(result)
    End Sub
    
    ''' <summary>
    ''' Only two slots: for ProcessQueuedStatusAsync("t", "id"), Token is index 0 and Identifier is
    ''' index 1, with no Integer cast involved.
    ''' </summary>
    Private Function onBeginProcessQueuedStatus(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim Token As String = CType(inValues(0),String)
        Dim Identifier As String = CType(inValues(1),String)
        Return Me.BeginProcessQueuedStatus(Token, Identifier, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns Nothing because there is no result, so e.Results is empty for this operation, which
    ''' is why onProcessQueuedStatusCompleted never reads it.
    ''' </summary>
    Private Function onEndProcessQueuedStatus(ByVal result As System.IAsyncResult) As Object()
        Me.EndProcessQueuedStatus(result)
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Builds plain AsyncCompletedEventArgs from error, cancellation and userState alone.
    ''' </summary>
    Private Sub onProcessQueuedStatusCompleted(ByVal state As Object)
        If (Not (Me.ProcessQueuedStatusCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of libUpdate.SoftwareUpdateService.ISoftwareUpdateService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of libUpdate.SoftwareUpdateService.ISoftwareUpdateService).InvokeAsyncCompletedEventArgs)
            RaiseEvent ProcessQueuedStatusCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub ProcessQueuedStatusAsync(ByVal Token As String, ByVal Identifier As String)
        Me.ProcessQueuedStatusAsync(Token, Identifier, Nothing)
    End Sub
    
    ''' <summary>
    ''' Completion, including any error, is reported only through ProcessQueuedStatusCompleted.
    ''' </summary>
    Public Overloads Sub ProcessQueuedStatusAsync(ByVal Token As String, ByVal Identifier As String, ByVal userState As Object)
        If (Me.onBeginProcessQueuedStatusDelegate Is Nothing) Then
            Me.onBeginProcessQueuedStatusDelegate = AddressOf Me.onBeginProcessQueuedStatus
        End If
        If (Me.onEndProcessQueuedStatusDelegate Is Nothing) Then
            Me.onEndProcessQueuedStatusDelegate = AddressOf Me.onEndProcessQueuedStatus
        End If
        If (Me.onProcessQueuedStatusCompletedDelegate Is Nothing) Then
            Me.onProcessQueuedStatusCompletedDelegate = AddressOf Me.onProcessQueuedStatusCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginProcessQueuedStatusDelegate, New Object() {Token, Identifier}, Me.onEndProcessQueuedStatusDelegate, Me.onProcessQueuedStatusCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Unlike the other operations it takes no Type or Identifier. OldGuid and ComputerName are
    ''' sent as given, with no format checks here.
    ''' </summary>
    Public Function RefurbishKiosk(ByVal Token As String, ByVal OldGuid As String, ByVal ComputerName As String) As wsRefurbishResponse Implements ISoftwareUpdateService.RefurbishKiosk
        Return MyBase.Channel.RefurbishKiosk(Token, OldGuid, ComputerName)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginRefurbishKiosk(ByVal Token As String, ByVal OldGuid As String, ByVal ComputerName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ISoftwareUpdateService.BeginRefurbishKiosk
        Return MyBase.Channel.BeginRefurbishKiosk(Token, OldGuid, ComputerName, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndRefurbishKiosk(ByVal result As System.IAsyncResult) As wsRefurbishResponse Implements ISoftwareUpdateService.EndRefurbishKiosk
        Return MyBase.Channel.EndRefurbishKiosk(result)
    End Function
    
    ''' <summary>
    ''' All three slots are strings, so for RefurbishKioskAsync("t", "g", "pc") the values pass
    ''' through by position; swapping OldGuid and ComputerName in either array would go unnoticed at
    ''' run time.
    ''' </summary>
    Private Function onBeginRefurbishKiosk(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim Token As String = CType(inValues(0),String)
        Dim OldGuid As String = CType(inValues(1),String)
        Dim ComputerName As String = CType(inValues(2),String)
        Return Me.BeginRefurbishKiosk(Token, OldGuid, ComputerName, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The refurbish response becomes the single element of e.Results.
    ''' </summary>
    Private Function onEndRefurbishKiosk(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As wsRefurbishResponse = Me.EndRefurbishKiosk(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises RefurbishKioskCompleted only when a handler is attached, on the context captured when
    ''' RefurbishKioskAsync was called.
    ''' </summary>
    Private Sub onRefurbishKioskCompleted(ByVal state As Object)
        If (Not (Me.RefurbishKioskCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of libUpdate.SoftwareUpdateService.ISoftwareUpdateService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of libUpdate.SoftwareUpdateService.ISoftwareUpdateService).InvokeAsyncCompletedEventArgs)
            RaiseEvent RefurbishKioskCompleted(Me, New RefurbishKioskCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub RefurbishKioskAsync(ByVal Token As String, ByVal OldGuid As String, ByVal ComputerName As String)
        Me.RefurbishKioskAsync(Token, OldGuid, ComputerName, Nothing)
    End Sub
    
    ''' <summary>
    ''' The last group follows the same pattern: cache three delegates on first use, then let
    ''' InvokeAsync drive begin, end and completion.
    ''' </summary>
    Public Overloads Sub RefurbishKioskAsync(ByVal Token As String, ByVal OldGuid As String, ByVal ComputerName As String, ByVal userState As Object)
        If (Me.onBeginRefurbishKioskDelegate Is Nothing) Then
            Me.onBeginRefurbishKioskDelegate = AddressOf Me.onBeginRefurbishKiosk
        End If
        If (Me.onEndRefurbishKioskDelegate Is Nothing) Then
            Me.onEndRefurbishKioskDelegate = AddressOf Me.onEndRefurbishKiosk
        End If
        If (Me.onRefurbishKioskCompletedDelegate Is Nothing) Then
            Me.onRefurbishKioskCompletedDelegate = AddressOf Me.onRefurbishKioskCompleted
        End If
        ' The array {Token, OldGuid, ComputerName} must keep this order to match
        ' onBeginRefurbishKiosk.
        MyBase.InvokeAsync(Me.onBeginRefurbishKioskDelegate, New Object() {Token, OldGuid, ComputerName}, Me.onEndRefurbishKioskDelegate, Me.onRefurbishKioskCompletedDelegate, userState)
    End Sub
End Class
