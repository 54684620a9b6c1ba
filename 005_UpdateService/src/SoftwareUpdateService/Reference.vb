' Defines the messages exchanged with a remote software update service and a client class that
' calls it. The client passes each call's arguments through its WCF channel and gets back one of
' the response classes, which the DataContractSerializer fills from the reply by the contract
' names and namespace in their attributes. Every response class follows one pattern: private
' backing fields, public data-member properties whose setters raise PropertyChanged only when the
' stored value changes, and an ExtensionData slot for members the class does not declare. The
' classes share no state with one another.
Option Strict On
Option Explicit On


Namespace SoftwareUpdateService
    
    ''' <summary>
    ''' Result of OperationComplete. The serializer matches the DataContract Name and Namespace
    ''' values on the wire, not the class name, so changing either value stops replies from binding.
    ''' Renaming the class leaves the wire format as it is. Serializable with the OptionalField
    ''' markers lets a binary stream that lacks a field still load.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="wsUpdateOperationCompleteReponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Services"),  _
     System.SerializableAttribute()>  _
    Public Class wsUpdateOperationCompleteReponse
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds any members the reply carried that this class does not declare, so they are
        ''' written back out if the object is sent again. NonSerialized keeps it out of binary
        ''' formatting, so it only serves the data contract serializer.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' If a binary stream lacks this field, OptionalField lets loading succeed, and the field
        ''' stays Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MessageField As String
        
        ''' <summary>
        ''' Defaults to False, so a reply that omits Success reads the same as one that reports
        ''' failure.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SuccessField As Boolean
        
        ''' <summary>
        ''' Browsable(false) hides it from property grids; the serializer reaches it through
        ''' IExtensibleDataObject.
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
                ' ReferenceEquals compares instances, not text. Assigning a separate String object
                ' with the same characters still stores it and raises PropertyChanged. Assigning
                ' the same instance, or Nothing when the field is already Nothing, does nothing.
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
                ' Boolean.Equals compares values. With SuccessField False, setting False raises
                ' nothing, while setting True stores it and raises "Success" once.
                If (Me.SuccessField.Equals(value) <> true) Then
                    Me.SuccessField = value
                    Me.RaisePropertyChanged("Success")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners are optional: RaiseEvent does nothing when no handler is attached, so the
        ''' setters need no null check.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter calls this. The name passed must match the property name exactly, because
        ''' binding code looks the property up by that string.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Result of VerifyUpdate. It has the same two members and change rules as
    ''' wsUpdateOperationCompleteReponse, under its own contract name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="wsUpdateVerificationReponse", [Namespace]:="http://schemas.datacontract.org/2004/07/Services"),  _
     System.SerializableAttribute()>  _
    Public Class wsUpdateVerificationReponse
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Carries undeclared reply members so they survive a round trip; it is excluded from
        ''' binary formatting.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MessageField As String
        
        ''' <summary>
        ''' A missing Success member leaves False, which looks like a failed verification.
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
                ' Compares references, so an equal but distinct string still counts as a change
                ' and raises the event.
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
                ' Value comparison: the event fires only on a real False/True flip.
                If (Me.SuccessField.Equals(value) <> true) Then
                    Me.SuccessField = value
                    Me.RaisePropertyChanged("Success")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The argument must match a property name for listeners that filter on PropertyName.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Result of GetTabletSettings. It holds three independent flags and no Success or Message, so
    ''' a caller gets no status field to check. Each flag reads False if the reply omits it.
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
        
        ''' <summary>
        ''' Defaults to False when absent from the reply.
        ''' </summary>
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
                ' Each flag setter compares by value and raises its own property name, so changing
                ' two flags raises two separate events.
                If (Me.IsTabletField.Equals(value) <> true) Then
                    Me.IsTabletField = value
                    Me.RaisePropertyChanged("IsTablet")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property facSleepEnabled() As Boolean
            Get
                Return Me.facSleepEnabledField
            End Get
            Set
                ' The string passed keeps the member's lower-case first letter, because it must
                ' match the property name exactly.
                If (Me.facSleepEnabledField.Equals(value) <> true) Then
                    Me.facSleepEnabledField = value
                    Me.RaisePropertyChanged("facSleepEnabled")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property tabSleepEnabled() As Boolean
            Get
                Return Me.tabSleepEnabledField
            End Get
            Set
                ' Same value check as the other flags. Setting tabSleepEnabled to its current
                ' value raises nothing.
                If (Me.tabSleepEnabledField.Equals(value) <> true) Then
                    Me.tabSleepEnabledField = value
                    Me.RaisePropertyChanged("tabSleepEnabled")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Shared by all three flag setters in this class.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Result of UpdateCurrentVersion, with the same Success/Message pair and change rules as the
    ''' other status replies.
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
        
        ''' <summary>
        ''' False both on an explicit failure and when the member is missing.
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
                ' Reference comparison, as in the other Message setters.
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
                ' Raises "Success" only when the Boolean actually changes.
                If (Me.SuccessField.Equals(value) <> true) Then
                    Me.SuccessField = value
                    Me.RaisePropertyChanged("Success")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Result of RefurbishKiosk, again only Success and Message.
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
        
        ''' <summary>
        ''' Stays Nothing if the reply carries no Message, so callers reading it should allow for
        ''' Nothing.
        ''' </summary>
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
                ' Assigning Nothing over an existing message counts as a change and raises
                ' "Message".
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
                ' Value comparison; a repeated identical assignment is silent.
                If (Me.SuccessField.Equals(value) <> true) Then
                    Me.SuccessField = value
                    Me.RaisePropertyChanged("Success")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Result of CheckForUpdate. It is the only class here that carries a payload: a byte array
    ''' File next to Success and Message.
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
        ''' Stays Nothing when the reply omits File, so code that reads File.Length must check for
        ''' Nothing first. OptionalField covers the same case for binary streams.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileField() As Byte
    
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MessageField As String
    
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SuccessField As Boolean
    
        ''' <summary>
        ''' Here the attribute is written without the Global prefix; both forms name the same type.
        ''' </summary>
        <System.ComponentModel.BrowsableAttribute(false)>  _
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
                Return Me.FileField
            End Get
            Set
                ' Compares array references, not contents. Writing new bytes into the array
                ' already stored raises no event. Assigning a fresh array with identical bytes
                ' does raise "File".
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
                ' Reference comparison, as in the other Message setters.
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
                ' Raises "Success" only on a value change.
                If (Me.SuccessField.Equals(value) <> true) Then
                    Me.SuccessField = value
                    Me.RaisePropertyChanged("Success")
                End If
            End Set
        End Property
    
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Used by all three setters, including File.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Result of GetCurrentOperation. It adds an Integer Operation to the usual Success and
    ''' Message, and nothing in this class gives meaning to the Operation values.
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
        ''' Defaults to 0 when the reply omits it, and that cannot be told apart from an explicit 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OperationField As Integer
    
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SuccessField As Boolean
    
        ''' <summary>
        ''' Undeclared reply members are kept here as in the other classes.
        ''' </summary>
        <System.ComponentModel.BrowsableAttribute(false)>  _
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
                ' Integer.Equals compares values. Going from 0 to 3 raises "Operation", and
                ' setting 3 again raises nothing.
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
                ' Same value check as Operation.
                If (Me.SuccessField.Equals(value) <> true) Then
                    Me.SuccessField = value
                    Me.RaisePropertyChanged("Success")
                End If
            End Set
        End Property
    
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raises with this instance as sender, so one handler can serve several response
            ' objects.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<summary>
    '''A strongly-typed helper for invoking web methods.
    '''</summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SoftwareUpdateServiceClient
        Inherits System.ServiceModel.ClientBase(Of UpdateService.SoftwareUpdateService.ISoftwareUpdateService)
        Implements UpdateService.SoftwareUpdateService.ISoftwareUpdateService
        
        ''' <summary>
        ''' Takes its binding and address from the application configuration. It needs exactly one
        ''' endpoint for this contract there, because ClientBase cannot choose between several.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint element from the configuration, which resolves the case where
        ''' more than one endpoint exists.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviours of the named endpoint but replaces its address with the
        ''' given URI string, so one configuration entry can point at different servers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but the address can also carry identity or headers through
        ''' EndpointAddress.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file: binding and address both come from code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Each service method passes its arguments unchanged to MyBase.Channel and returns the
        ''' reply. The channel opens on first use, and the call blocks until the reply arrives. A
        ''' service fault or transport failure surfaces as an exception, not as Success False, so
        ''' callers need both checks. Token is passed on every call because the client stores none.
        ''' </summary>
        Public Function CheckForUpdate(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String, ByVal Version As String) As UpdateService.SoftwareUpdateService.wsUpdateResponse Implements UpdateService.SoftwareUpdateService.ISoftwareUpdateService.CheckForUpdate
            Return MyBase.Channel.CheckForUpdate(Token, Type, Identifier, Version)
        End Function
        
        ''' <summary>
        ''' Returns the Operation code together with Success and Message; the client does not read
        ''' or act on the code itself.
        ''' </summary>
        Public Function GetCurrentOperation(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String) As UpdateService.SoftwareUpdateService.wsUpdateGetOperationResponse Implements UpdateService.SoftwareUpdateService.ISoftwareUpdateService.GetCurrentOperation
            Return MyBase.Channel.GetCurrentOperation(Token, Type, Identifier)
        End Function
        
        ''' <summary>
        ''' Sends an Operation Integer back to the service; the reply holds only Success and
        ''' Message.
        ''' </summary>
        Public Function OperationComplete(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String, ByVal Operation As Integer) As UpdateService.SoftwareUpdateService.wsUpdateOperationCompleteReponse Implements UpdateService.SoftwareUpdateService.ISoftwareUpdateService.OperationComplete
            Return MyBase.Channel.OperationComplete(Token, Type, Identifier, Operation)
        End Function
        
        ''' <summary>
        ''' Takes the same four arguments as CheckForUpdate but returns a verification reply with no
        ''' File.
        ''' </summary>
        Public Function VerifyUpdate(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String, ByVal Version As String) As UpdateService.SoftwareUpdateService.wsUpdateVerificationReponse Implements UpdateService.SoftwareUpdateService.ISoftwareUpdateService.VerifyUpdate
            Return MyBase.Channel.VerifyUpdate(Token, Type, Identifier, Version)
        End Function
        
        ''' <summary>
        ''' The reply's flags carry no status field, so exceptions are the only failure signal here.
        ''' </summary>
        Public Function GetTabletSettings(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String) As UpdateService.SoftwareUpdateService.wsUpdateTabletSettings Implements UpdateService.SoftwareUpdateService.ISoftwareUpdateService.GetTabletSettings
            Return MyBase.Channel.GetTabletSettings(Token, Type, Identifier)
        End Function
        
        ''' <summary>
        ''' Sends the version string as given; nothing here checks its format.
        ''' </summary>
        Public Function UpdateCurrentVersion(ByVal Token As String, ByVal Type As Integer, ByVal Identifier As String, ByVal Version As String) As UpdateService.SoftwareUpdateService.wsUpdateVersionResponse Implements UpdateService.SoftwareUpdateService.ISoftwareUpdateService.UpdateCurrentVersion
            Return MyBase.Channel.UpdateCurrentVersion(Token, Type, Identifier, Version)
        End Function
        
        ''' <summary>
        ''' Returns nothing, so the caller learns of problems only through exceptions thrown from
        ''' the channel.
        ''' </summary>
        Public Sub ProcessQueuedStatus(ByVal Token As String, ByVal Identifier As String) Implements UpdateService.SoftwareUpdateService.ISoftwareUpdateService.ProcessQueuedStatus
            MyBase.Channel.ProcessQueuedStatus(Token, Identifier)
        End Sub
        
        ''' <summary>
        ''' Unlike the other calls, it takes OldGuid and ComputerName instead of Type and
        ''' Identifier, and passes them through unchanged.
        ''' </summary>
        Public Function RefurbishKiosk(ByVal Token As String, ByVal OldGuid As String, ByVal ComputerName As String) As UpdateService.SoftwareUpdateService.wsRefurbishResponse Implements UpdateService.SoftwareUpdateService.ISoftwareUpdateService.RefurbishKiosk
            Return MyBase.Channel.RefurbishKiosk(Token, OldGuid, ComputerName)
        End Function
    End Class
End Namespace
