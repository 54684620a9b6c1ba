' Defines the data classes for replies exchanged with a remote service through WCF data contract
' serialization, plus typed event-argument wrappers that hand those replies to event-based
' asynchronous callers. Each data class keeps private backing fields behind its DataMember
' properties. Those setters store a value only when it differs from the current one and then raise
' PropertyChanged, so subscribers see each real change once. Each data class also holds an
' ExtensionDataObject, so elements the service sends but this contract does not declare survive a
' deserialize-then-serialize round trip. Each event-argument class stores the object array from a
' completion callback and exposes its first element, cast, through Result.
Option Strict On
Option Explicit On

Imports System.Runtime.Serialization


''' <summary>
''' The DataContract Name and Namespace, not the VB class name, must match the service's contract
''' for incoming XML to bind to this class. The VB class can be renamed without breaking the wire
''' format, but changing Name or Namespace stops the reply from matching. Serializable also opens
''' the class to field-based runtime serialization, which is why the extension field below is
''' excluded from it.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="wsUpdateOperationCompleteReponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Services"),  _
 System.SerializableAttribute()>  _
Public Class wsUpdateOperationCompleteReponse
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Keeps the bag of unknown members out of field-based serialization. The data contract
    ''' serializer reaches it only through the ExtensionData property.
    ''' </summary>
    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    ''' <summary>
    ''' OptionalField lets field-based deserialization accept a stream that lacks this field,
    ''' leaving it at Nothing instead of failing.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private MessageField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private SuccessField As Boolean

    ''' <summary>
    ''' Hidden from property grids because it is plumbing for the serializer. During deserialization
    ''' the serializer stores undeclared elements here and writes them back out on serialization.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(false)>  _
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set
            Me.extensionDataField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Message() As String
        Get
            Return Me.MessageField
        End Get
        Set
            ' ReferenceEquals compares string identity, not content. Assigning a different String
            ' instance with the same text still counts as a change and raises the event. Assigning
            ' Nothing over Nothing raises nothing.
            If (Object.ReferenceEquals(Me.MessageField, value) <> true) Then
                Me.MessageField = value
                Me.RaisePropertyChanged("Message")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Success() As Boolean
        Get
            Return Me.SuccessField
        End Get
        Set
            ' Boolean Equals compares by value. Setting True twice in a row stores and notifies
            ' once; the second call changes nothing.
            If (Me.SuccessField.Equals(value) <> true) Then
                Me.SuccessField = value
                Me.RaisePropertyChanged("Success")
            End If
        End Set
    End Property

    ''' <summary>
    ''' With no subscribers attached, RaiseEvent in VB does nothing, so setters are usable on
    ''' freshly deserialized objects without any handler.
    ''' </summary>
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Protected so derived classes can notify too. The string passed must match the property name
    ''' exactly, because listeners typically compare it to decide what to refresh.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Same members as the completion reply, but the distinct contract Name keeps the two shapes as
''' separate types when the serializer picks a class for an incoming message.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="wsUpdateVerificationReponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Services"),  _
 System.SerializableAttribute()>  _
Public Class wsUpdateVerificationReponse
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    ''' <summary>
    ''' Members are not marked IsRequired. If the reply omits Message, the field keeps its default
    ''' of Nothing rather than raising a deserialization error.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private MessageField As String

    ''' <summary>
    ''' An omitted Success element leaves this False, so a missing value and an explicit False look
    ''' the same to callers.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private SuccessField As Boolean

    <Global.System.ComponentModel.BrowsableAttribute(false)>  _
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set
            Me.extensionDataField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Message() As String
        Get
            Return Me.MessageField
        End Get
        Set
            ' The deserializer fills fields directly rather than through this setter, so no
            ' PropertyChanged fires while a reply is being read. Events come only from later
            ' assignments in code.
            If (Object.ReferenceEquals(Me.MessageField, value) <> true) Then
                Me.MessageField = value
                Me.RaisePropertyChanged("Message")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Success() As Boolean
        Get
            Return Me.SuccessField
        End Get
        Set
            If (Me.SuccessField.Equals(value) <> true) Then
                Me.SuccessField = value
                Me.RaisePropertyChanged("Success")
            End If
        End Set
    End Property

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This contract carries three independent Boolean flags and no Message or Success pair, unlike the
''' other reply classes in this file.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="wsUpdateTabletSettings", [Namespace]:="http://schemas.datacontract.org/2004/07/Services"),  _
 System.SerializableAttribute()>  _
Public Class wsUpdateTabletSettings
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private IsTabletField As Boolean

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private facSleepEnabledField As Boolean

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private tabSleepEnabledField As Boolean

    <Global.System.ComponentModel.BrowsableAttribute(false)>  _
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set
            Me.extensionDataField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IsTablet() As Boolean
        Get
            Return Me.IsTabletField
        End Get
        Set
            ' Each flag raises its own property name, so a subscriber can tell which of the three
            ' settings changed.
            If (Me.IsTabletField.Equals(value) <> true) Then
                Me.IsTabletField = value
                Me.RaisePropertyChanged("IsTablet")
            End If
        End Set
    End Property

    ''' <summary>
    ''' With no Name given on DataMember, the XML element name is the property name exactly as
    ''' written, including the lowercase start. XML names are case-sensitive, so recasing this
    ''' property changes the wire element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property facSleepEnabled() As Boolean
        Get
            Return Me.facSleepEnabledField
        End Get
        Set
            If (Me.facSleepEnabledField.Equals(value) <> true) Then
                Me.facSleepEnabledField = value
                Me.RaisePropertyChanged("facSleepEnabled")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Like the other flags, an omitted element deserializes as False.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property tabSleepEnabled() As Boolean
        Get
            Return Me.tabSleepEnabledField
        End Get
        Set
            If (Me.tabSleepEnabledField.Equals(value) <> true) Then
                Me.tabSleepEnabledField = value
                Me.RaisePropertyChanged("tabSleepEnabled")
            End If
        End Set
    End Property

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Same Message and Success shape as the other replies, bound to its own contract name.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="wsUpdateVersionResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Services"),  _
 System.SerializableAttribute()>  _
Public Class wsUpdateVersionResponse
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private MessageField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private SuccessField As Boolean

    <Global.System.ComponentModel.BrowsableAttribute(false)>  _
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set
            Me.extensionDataField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Message() As String
        Get
            Return Me.MessageField
        End Get
        Set
            ' Only a new String reference is treated as a change. Code that builds an equal string
            ' and assigns it raises the event again.
            If (Object.ReferenceEquals(Me.MessageField, value) <> true) Then
                Me.MessageField = value
                Me.RaisePropertyChanged("Message")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Success() As Boolean
        Get
            Return Me.SuccessField
        End Get
        Set
            If (Me.SuccessField.Equals(value) <> true) Then
                Me.SuccessField = value
                Me.RaisePropertyChanged("Success")
            End If
        End Set
    End Property

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Another Message and Success reply, distinguished from the others only by its contract Name.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="wsRefurbishResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Services"),  _
 System.SerializableAttribute()>  _
Public Class wsRefurbishResponse
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private MessageField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private SuccessField As Boolean

    <Global.System.ComponentModel.BrowsableAttribute(false)>  _
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set
            Me.extensionDataField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Message() As String
        Get
            Return Me.MessageField
        End Get
        Set
            If (Object.ReferenceEquals(Me.MessageField, value) <> true) Then
                Me.MessageField = value
                Me.RaisePropertyChanged("Message")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Success() As Boolean
        Get
            Return Me.SuccessField
        End Get
        Set
            ' Going from False to True raises "Success". Setting True again afterwards does not.
            If (Me.SuccessField.Equals(value) <> true) Then
                Me.SuccessField = value
                Me.RaisePropertyChanged("Success")
            End If
        End Set
    End Property

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' The only reply here that carries a binary payload next to the usual Message and Success.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="wsUpdateResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Services"),  _
 System.SerializableAttribute()>  _
Public Class wsUpdateResponse
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    ''' <summary>
    ''' The data contract serializer writes a Byte array as base64 text in XML, so the payload grows
    ''' by about a third on the wire. For example, 3 bytes become 4 characters.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private FileField() As Byte

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private MessageField As String

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private SuccessField As Boolean

    <Global.System.ComponentModel.BrowsableAttribute(false)>  _
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set
            Me.extensionDataField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property File() As Byte()
        Get
            ' The getter returns the stored array itself, not a copy. A caller that edits its
            ' elements changes this object's contents without any PropertyChanged.
            Return Me.FileField
        End Get
        Set
            ' Array comparison is by reference. A new array holding identical bytes still raises
            ' "File", while changing bytes inside the current array raises nothing.
            If (Object.ReferenceEquals(Me.FileField, value) <> true) Then
                Me.FileField = value
                Me.RaisePropertyChanged("File")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Message() As String
        Get
            Return Me.MessageField
        End Get
        Set
            If (Object.ReferenceEquals(Me.MessageField, value) <> true) Then
                Me.MessageField = value
                Me.RaisePropertyChanged("Message")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Success() As Boolean
        Get
            Return Me.SuccessField
        End Get
        Set
            If (Me.SuccessField.Equals(value) <> true) Then
                Me.SuccessField = value
                Me.RaisePropertyChanged("Success")
            End If
        End Set
    End Property

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Adds an Integer Operation value to the usual Message and Success pair.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="wsUpdateGetOperationResponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Services"),  _
 System.SerializableAttribute()>  _
Public Class wsUpdateGetOperationResponse
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private MessageField As String

    ''' <summary>
    ''' If the reply omits Operation, this stays 0, which callers cannot tell apart from an explicit
    ''' 0.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private OperationField As Integer

    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private SuccessField As Boolean

    <Global.System.ComponentModel.BrowsableAttribute(false)>  _
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set
            Me.extensionDataField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Message() As String
        Get
            Return Me.MessageField
        End Get
        Set
            If (Object.ReferenceEquals(Me.MessageField, value) <> true) Then
                Me.MessageField = value
                Me.RaisePropertyChanged("Message")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Operation() As Integer
        Get
            Return Me.OperationField
        End Get
        Set
            ' Integer Equals compares by value. Assigning 3 when the field already holds 3 stores
            ' nothing and raises nothing.
            If (Me.OperationField.Equals(value) <> true) Then
                Me.OperationField = value
                Me.RaisePropertyChanged("Operation")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Success() As Boolean
        Get
            Return Me.SuccessField
        End Get
        Set
            If (Me.SuccessField.Equals(value) <> true) Then
                Me.SuccessField = value
                Me.RaisePropertyChanged("Success")
            End If
        End Set
    End Property

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Wraps one completed asynchronous call in the standard AsyncCompletedEventArgs pattern, adding a
''' typed view of the first result.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class CheckForUpdateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Holds the reference the proxy passed in; no copy is taken.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Error, Cancelled and UserState go to the base class, which Result consults before touching
    ''' the array.
    ''' </summary>
    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As wsUpdateResponse
        Get
            ' RaiseExceptionIfNecessary throws TargetInvocationException wrapping Error when the
            ' call failed, or InvalidOperationException when it was cancelled. Result can
            ' therefore be read only after a successful completion.
            Me.RaiseExceptionIfNecessary
            ' A Nothing array throws NullReferenceException, an empty one
            ' IndexOutOfRangeException, and an element of another type InvalidCastException. A
            ' Nothing element comes back as Nothing.
            Return CType(Me.results(0),wsUpdateResponse)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class GetCurrentOperationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    ''' <summary>
    ''' The proxy supplies results. Only index 0 is ever read, so any further elements are ignored.
    ''' </summary>
    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As wsUpdateGetOperationResponse
        Get
            ' Reading Result on a failed call throws, so handlers should check Error and Cancelled
            ' first.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),wsUpdateGetOperationResponse)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class OperationCompleteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As wsUpdateOperationCompleteReponse
        Get
            ' On cancellation this throws even if the array holds a value, because the base check
            ' runs before the cast.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),wsUpdateOperationCompleteReponse)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class VerifyUpdateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stored as given. If the caller reuses or changes this array after construction, Result
        ' sees the change.
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As wsUpdateVerificationReponse
        Get
            Me.RaiseExceptionIfNecessary
            ' The cast is checked at run time because the stored array is typed as Object.
            Return CType(Me.results(0),wsUpdateVerificationReponse)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class GetTabletSettingsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As wsUpdateTabletSettings
        Get
            ' The base check runs on every read, so reading Result twice after a failure throws
            ' twice.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),wsUpdateTabletSettings)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class UpdateCurrentVersionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As wsUpdateVersionResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the same reply object on each read. Changes made by one handler are seen by
            ' later readers of this event args instance.
            Return CType(Me.results(0),wsUpdateVersionResponse)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class RefurbishKioskCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps results even when an error occurred. Result still refuses to expose it in that
        ' case.
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As wsRefurbishResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the reply object itself, so a subscriber that changes its properties raises
            ' PropertyChanged on that shared instance.
            Return CType(Me.results(0),wsRefurbishResponse)
        End Get
    End Property
End Class
