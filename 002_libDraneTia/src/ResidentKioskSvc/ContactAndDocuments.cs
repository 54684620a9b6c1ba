namespace libDraneTia.ResidentKioskSvc {
    using System.Runtime.Serialization;
    using System;
    
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="clContact", Namespace="http://schemas.datacontract.org/2004/07/libWeb")]
    [System.SerializableAttribute()]
    public class clContact : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string AgeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool AutoPayLockoutInEffectField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime BirthdayField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool CanInviteToVideoVisitField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private EntityMessageTransportMethodType DeliveryTransportMethodField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int EntityIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ExternalEntityIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string FirstNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool FundMessagesField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string FundMessagesTextField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool FundSMSField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string FundSMSTextField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Guid GUIDRefField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool HasActiveVideoVisitInviteField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string LastNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool LimitedByMaxVideoVisitInvitesField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string MiddleNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string NameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ResidentIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ResponseStatusField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SMSNumberField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SuffixField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private EntityEntityGroupEnum TypeField;
        
        private System.ComponentModel.PropertyChangedEventHandler PropertyChangedField;
        
        [global::System.ComponentModel.BrowsableAttribute(false)]
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Age {
            get {
                return this.AgeField;
            }
            set {
                if ((object.ReferenceEquals(this.AgeField, value) != true)) {
                    this.AgeField = value;
                    this.RaisePropertyChanged("Age");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool AutoPayLockoutInEffect {
            get {
                return this.AutoPayLockoutInEffectField;
            }
            set {
                if ((this.AutoPayLockoutInEffectField.Equals(value) != true)) {
                    this.AutoPayLockoutInEffectField = value;
                    this.RaisePropertyChanged("AutoPayLockoutInEffect");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime Birthday {
            get {
                return this.BirthdayField;
            }
            set {
                if ((this.BirthdayField.Equals(value) != true)) {
                    this.BirthdayField = value;
                    this.RaisePropertyChanged("Birthday");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool CanInviteToVideoVisit {
            get {
                return this.CanInviteToVideoVisitField;
            }
            set {
                if ((this.CanInviteToVideoVisitField.Equals(value) != true)) {
                    this.CanInviteToVideoVisitField = value;
                    this.RaisePropertyChanged("CanInviteToVideoVisit");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public EntityMessageTransportMethodType DeliveryTransportMethod {
            get {
                return this.DeliveryTransportMethodField;
            }
            set {
                if ((this.DeliveryTransportMethodField.Equals(value) != true)) {
                    this.DeliveryTransportMethodField = value;
                    this.RaisePropertyChanged("DeliveryTransportMethod");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int EntityID {
            get {
                return this.EntityIDField;
            }
            set {
                if ((this.EntityIDField.Equals(value) != true)) {
                    this.EntityIDField = value;
                    this.RaisePropertyChanged("EntityID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ExternalEntityID {
            get {
                return this.ExternalEntityIDField;
            }
            set {
                if ((this.ExternalEntityIDField.Equals(value) != true)) {
                    this.ExternalEntityIDField = value;
                    this.RaisePropertyChanged("ExternalEntityID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string FirstName {
            get {
                return this.FirstNameField;
            }
            set {
                if ((object.ReferenceEquals(this.FirstNameField, value) != true)) {
                    this.FirstNameField = value;
                    this.RaisePropertyChanged("FirstName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool FundMessages {
            get {
                return this.FundMessagesField;
            }
            set {
                if ((this.FundMessagesField.Equals(value) != true)) {
                    this.FundMessagesField = value;
                    this.RaisePropertyChanged("FundMessages");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string FundMessagesText {
            get {
                return this.FundMessagesTextField;
            }
            set {
                if ((object.ReferenceEquals(this.FundMessagesTextField, value) != true)) {
                    this.FundMessagesTextField = value;
                    this.RaisePropertyChanged("FundMessagesText");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool FundSMS {
            get {
                return this.FundSMSField;
            }
            set {
                if ((this.FundSMSField.Equals(value) != true)) {
                    this.FundSMSField = value;
                    this.RaisePropertyChanged("FundSMS");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string FundSMSText {
            get {
                return this.FundSMSTextField;
            }
            set {
                if ((object.ReferenceEquals(this.FundSMSTextField, value) != true)) {
                    this.FundSMSTextField = value;
                    this.RaisePropertyChanged("FundSMSText");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Guid GUIDRef {
            get {
                return this.GUIDRefField;
            }
            set {
                if ((this.GUIDRefField.Equals(value) != true)) {
                    this.GUIDRefField = value;
                    this.RaisePropertyChanged("GUIDRef");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool HasActiveVideoVisitInvite {
            get {
                return this.HasActiveVideoVisitInviteField;
            }
            set {
                if ((this.HasActiveVideoVisitInviteField.Equals(value) != true)) {
                    this.HasActiveVideoVisitInviteField = value;
                    this.RaisePropertyChanged("HasActiveVideoVisitInvite");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string LastName {
            get {
                return this.LastNameField;
            }
            set {
                if ((object.ReferenceEquals(this.LastNameField, value) != true)) {
                    this.LastNameField = value;
                    this.RaisePropertyChanged("LastName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool LimitedByMaxVideoVisitInvites {
            get {
                return this.LimitedByMaxVideoVisitInvitesField;
            }
            set {
                if ((this.LimitedByMaxVideoVisitInvitesField.Equals(value) != true)) {
                    this.LimitedByMaxVideoVisitInvitesField = value;
                    this.RaisePropertyChanged("LimitedByMaxVideoVisitInvites");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MiddleName {
            get {
                return this.MiddleNameField;
            }
            set {
                if ((object.ReferenceEquals(this.MiddleNameField, value) != true)) {
                    this.MiddleNameField = value;
                    this.RaisePropertyChanged("MiddleName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Name {
            get {
                return this.NameField;
            }
            set {
                if ((object.ReferenceEquals(this.NameField, value) != true)) {
                    this.NameField = value;
                    this.RaisePropertyChanged("Name");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ResidentID {
            get {
                return this.ResidentIDField;
            }
            set {
                if ((object.ReferenceEquals(this.ResidentIDField, value) != true)) {
                    this.ResidentIDField = value;
                    this.RaisePropertyChanged("ResidentID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ResponseStatus {
            get {
                return this.ResponseStatusField;
            }
            set {
                if ((object.ReferenceEquals(this.ResponseStatusField, value) != true)) {
                    this.ResponseStatusField = value;
                    this.RaisePropertyChanged("ResponseStatus");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SMSNumber {
            get {
                return this.SMSNumberField;
            }
            set {
                if ((object.ReferenceEquals(this.SMSNumberField, value) != true)) {
                    this.SMSNumberField = value;
                    this.RaisePropertyChanged("SMSNumber");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Suffix {
            get {
                return this.SuffixField;
            }
            set {
                if ((object.ReferenceEquals(this.SuffixField, value) != true)) {
                    this.SuffixField = value;
                    this.RaisePropertyChanged("Suffix");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public EntityEntityGroupEnum Type {
            get {
                return this.TypeField;
            }
            set {
                if ((this.TypeField.Equals(value) != true)) {
                    this.TypeField = value;
                    this.RaisePropertyChanged("Type");
                }
            }
        }
        
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged {
            add {
                System.ComponentModel.PropertyChangedEventHandler propertyChangedHandler = this.PropertyChangedField;
                System.ComponentModel.PropertyChangedEventHandler prev;
                do {
                    prev = propertyChangedHandler;
                    System.ComponentModel.PropertyChangedEventHandler next = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Combine(prev, value)));
                    propertyChangedHandler = System.Threading.Interlocked.CompareExchange(ref this.PropertyChangedField, next, prev);
                } while ((propertyChangedHandler != prev));
            }
            remove {
                System.ComponentModel.PropertyChangedEventHandler propertyChangedHandler = this.PropertyChangedField;
                System.ComponentModel.PropertyChangedEventHandler prev;
                do {
                    prev = propertyChangedHandler;
                    System.ComponentModel.PropertyChangedEventHandler next = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Remove(prev, value)));
                    propertyChangedHandler = System.Threading.Interlocked.CompareExchange(ref this.PropertyChangedField, next, prev);
                } while ((propertyChangedHandler != prev));
            }
        }
        
        protected void RaisePropertyChanged(string propertyName) {
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChangedField;
            if ((propertyChanged != null)) {
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="WSEntityDocument", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
    [System.SerializableAttribute()]
    public class WSEntityDocument : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CreatorEntityIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string DocumentDescriptionField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Guid DocumentGUIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private WSEntityDocumentPart[] DocumentPartsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int EntityDocumentIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ResidentEntityIDField;
        
        private System.ComponentModel.PropertyChangedEventHandler PropertyChangedField;
        
        [global::System.ComponentModel.BrowsableAttribute(false)]
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CreatorEntityID {
            get {
                return this.CreatorEntityIDField;
            }
            set {
                if ((this.CreatorEntityIDField.Equals(value) != true)) {
                    this.CreatorEntityIDField = value;
                    this.RaisePropertyChanged("CreatorEntityID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DocumentDescription {
            get {
                return this.DocumentDescriptionField;
            }
            set {
                if ((object.ReferenceEquals(this.DocumentDescriptionField, value) != true)) {
                    this.DocumentDescriptionField = value;
                    this.RaisePropertyChanged("DocumentDescription");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Guid DocumentGUID {
            get {
                return this.DocumentGUIDField;
            }
            set {
                if ((this.DocumentGUIDField.Equals(value) != true)) {
                    this.DocumentGUIDField = value;
                    this.RaisePropertyChanged("DocumentGUID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public WSEntityDocumentPart[] DocumentParts {
            get {
                return this.DocumentPartsField;
            }
            set {
                if ((object.ReferenceEquals(this.DocumentPartsField, value) != true)) {
                    this.DocumentPartsField = value;
                    this.RaisePropertyChanged("DocumentParts");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int EntityDocumentID {
            get {
                return this.EntityDocumentIDField;
            }
            set {
                if ((this.EntityDocumentIDField.Equals(value) != true)) {
                    this.EntityDocumentIDField = value;
                    this.RaisePropertyChanged("EntityDocumentID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ResidentEntityID {
            get {
                return this.ResidentEntityIDField;
            }
            set {
                if ((this.ResidentEntityIDField.Equals(value) != true)) {
                    this.ResidentEntityIDField = value;
                    this.RaisePropertyChanged("ResidentEntityID");
                }
            }
        }
        
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged {
            add {
                System.ComponentModel.PropertyChangedEventHandler propertyChangedHandler = this.PropertyChangedField;
                System.ComponentModel.PropertyChangedEventHandler prev;
                do {
                    prev = propertyChangedHandler;
                    System.ComponentModel.PropertyChangedEventHandler next = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Combine(prev, value)));
                    propertyChangedHandler = System.Threading.Interlocked.CompareExchange(ref this.PropertyChangedField, next, prev);
                } while ((propertyChangedHandler != prev));
            }
            remove {
                System.ComponentModel.PropertyChangedEventHandler propertyChangedHandler = this.PropertyChangedField;
                System.ComponentModel.PropertyChangedEventHandler prev;
                do {
                    prev = propertyChangedHandler;
                    System.ComponentModel.PropertyChangedEventHandler next = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Remove(prev, value)));
                    propertyChangedHandler = System.Threading.Interlocked.CompareExchange(ref this.PropertyChangedField, next, prev);
                } while ((propertyChangedHandler != prev));
            }
        }
        
        protected void RaisePropertyChanged(string propertyName) {
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChangedField;
            if ((propertyChanged != null)) {
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="WSEntityDocumentPart", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
    [System.SerializableAttribute()]
    public class WSEntityDocumentPart : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string AssetURLField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string DocumentPartDescriptionField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Guid DocumentPartGUIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int EntityDocumentIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int EntityDocumentPartIDField;
        
        private System.ComponentModel.PropertyChangedEventHandler PropertyChangedField;
        
        [global::System.ComponentModel.BrowsableAttribute(false)]
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string AssetURL {
            get {
                return this.AssetURLField;
            }
            set {
                if ((object.ReferenceEquals(this.AssetURLField, value) != true)) {
                    this.AssetURLField = value;
                    this.RaisePropertyChanged("AssetURL");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DocumentPartDescription {
            get {
                return this.DocumentPartDescriptionField;
            }
            set {
                if ((object.ReferenceEquals(this.DocumentPartDescriptionField, value) != true)) {
                    this.DocumentPartDescriptionField = value;
                    this.RaisePropertyChanged("DocumentPartDescription");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Guid DocumentPartGUID {
            get {
                return this.DocumentPartGUIDField;
            }
            set {
                if ((this.DocumentPartGUIDField.Equals(value) != true)) {
                    this.DocumentPartGUIDField = value;
                    this.RaisePropertyChanged("DocumentPartGUID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int EntityDocumentID {
            get {
                return this.EntityDocumentIDField;
            }
            set {
                if ((this.EntityDocumentIDField.Equals(value) != true)) {
                    this.EntityDocumentIDField = value;
                    this.RaisePropertyChanged("EntityDocumentID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int EntityDocumentPartID {
            get {
                return this.EntityDocumentPartIDField;
            }
            set {
                if ((this.EntityDocumentPartIDField.Equals(value) != true)) {
                    this.EntityDocumentPartIDField = value;
                    this.RaisePropertyChanged("EntityDocumentPartID");
                }
            }
        }
        
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged {
            add {
                System.ComponentModel.PropertyChangedEventHandler propertyChangedHandler = this.PropertyChangedField;
                System.ComponentModel.PropertyChangedEventHandler prev;
                do {
                    prev = propertyChangedHandler;
                    System.ComponentModel.PropertyChangedEventHandler next = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Combine(prev, value)));
                    propertyChangedHandler = System.Threading.Interlocked.CompareExchange(ref this.PropertyChangedField, next, prev);
                } while ((propertyChangedHandler != prev));
            }
            remove {
                System.ComponentModel.PropertyChangedEventHandler propertyChangedHandler = this.PropertyChangedField;
                System.ComponentModel.PropertyChangedEventHandler prev;
                do {
                    prev = propertyChangedHandler;
                    System.ComponentModel.PropertyChangedEventHandler next = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Remove(prev, value)));
                    propertyChangedHandler = System.Threading.Interlocked.CompareExchange(ref this.PropertyChangedField, next, prev);
                } while ((propertyChangedHandler != prev));
            }
        }
        
        protected void RaisePropertyChanged(string propertyName) {
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChangedField;
            if ((propertyChanged != null)) {
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
}
