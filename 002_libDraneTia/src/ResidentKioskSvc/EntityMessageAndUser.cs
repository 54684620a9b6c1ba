namespace libDraneTia.ResidentKioskSvc {
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="WSEntityMessage", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
    public class WSEntityMessage : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private WSEntityDocument[] AttachedDocumentsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.Guid> BillTransactionGUIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool BlockRepliesField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string DisplayMessageField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string DisplaySubjectField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private WSUser EditUserField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<int> EditorUserIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int EntityMessageIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.Guid> GUIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsDraftField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<bool> IsExportedToEmailServerField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<bool> IsExternalEmailField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsPaymentProcessingField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<bool> IsReadField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private EntityMessageMessageTypes MessageTypeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string Message_EditedField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string Message_OrigField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> ReadDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> ReceiveDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private WSEntity ReceivingEntityField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ReceivingEntityNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<int> RecipientEntityIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.Guid> ReplyParentGUIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<int> RequestIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> ReviewDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<int> ReviewStatusField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private WSUser ReviewUserField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<int> ReviewUserIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> SendDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SenderEntityIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private clContact SendingEntityField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SendingEntityNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string Subject_EditedField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string Subject_OrigField;
        
        private global::System.ComponentModel.PropertyChangedEventHandler propertyChanged;
        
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
        public WSEntityDocument[] AttachedDocuments {
            get {
                return this.AttachedDocumentsField;
            }
            set {
                if ((object.ReferenceEquals(this.AttachedDocumentsField, value) != true)) {
                    this.AttachedDocumentsField = value;
                    this.RaisePropertyChanged("AttachedDocuments");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.Guid> BillTransactionGUID {
            get {
                return this.BillTransactionGUIDField;
            }
            set {
                if ((this.BillTransactionGUIDField.Equals(value) != true)) {
                    this.BillTransactionGUIDField = value;
                    this.RaisePropertyChanged("BillTransactionGUID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool BlockReplies {
            get {
                return this.BlockRepliesField;
            }
            set {
                if ((this.BlockRepliesField.Equals(value) != true)) {
                    this.BlockRepliesField = value;
                    this.RaisePropertyChanged("BlockReplies");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DisplayMessage {
            get {
                return this.DisplayMessageField;
            }
            set {
                if ((object.ReferenceEquals(this.DisplayMessageField, value) != true)) {
                    this.DisplayMessageField = value;
                    this.RaisePropertyChanged("DisplayMessage");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DisplaySubject {
            get {
                return this.DisplaySubjectField;
            }
            set {
                if ((object.ReferenceEquals(this.DisplaySubjectField, value) != true)) {
                    this.DisplaySubjectField = value;
                    this.RaisePropertyChanged("DisplaySubject");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public WSUser EditUser {
            get {
                return this.EditUserField;
            }
            set {
                if ((object.ReferenceEquals(this.EditUserField, value) != true)) {
                    this.EditUserField = value;
                    this.RaisePropertyChanged("EditUser");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<int> EditorUserId {
            get {
                return this.EditorUserIdField;
            }
            set {
                if ((this.EditorUserIdField.Equals(value) != true)) {
                    this.EditorUserIdField = value;
                    this.RaisePropertyChanged("EditorUserId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int EntityMessageID {
            get {
                return this.EntityMessageIDField;
            }
            set {
                if ((this.EntityMessageIDField.Equals(value) != true)) {
                    this.EntityMessageIDField = value;
                    this.RaisePropertyChanged("EntityMessageID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.Guid> GUID {
            get {
                return this.GUIDField;
            }
            set {
                if ((this.GUIDField.Equals(value) != true)) {
                    this.GUIDField = value;
                    this.RaisePropertyChanged("GUID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsDraft {
            get {
                return this.IsDraftField;
            }
            set {
                if ((this.IsDraftField.Equals(value) != true)) {
                    this.IsDraftField = value;
                    this.RaisePropertyChanged("IsDraft");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<bool> IsExportedToEmailServer {
            get {
                return this.IsExportedToEmailServerField;
            }
            set {
                if ((this.IsExportedToEmailServerField.Equals(value) != true)) {
                    this.IsExportedToEmailServerField = value;
                    this.RaisePropertyChanged("IsExportedToEmailServer");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<bool> IsExternalEmail {
            get {
                return this.IsExternalEmailField;
            }
            set {
                if ((this.IsExternalEmailField.Equals(value) != true)) {
                    this.IsExternalEmailField = value;
                    this.RaisePropertyChanged("IsExternalEmail");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsPaymentProcessing {
            get {
                return this.IsPaymentProcessingField;
            }
            set {
                if ((this.IsPaymentProcessingField.Equals(value) != true)) {
                    this.IsPaymentProcessingField = value;
                    this.RaisePropertyChanged("IsPaymentProcessing");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<bool> IsRead {
            get {
                return this.IsReadField;
            }
            set {
                if ((this.IsReadField.Equals(value) != true)) {
                    this.IsReadField = value;
                    this.RaisePropertyChanged("IsRead");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public EntityMessageMessageTypes MessageType {
            get {
                return this.MessageTypeField;
            }
            set {
                if ((this.MessageTypeField.Equals(value) != true)) {
                    this.MessageTypeField = value;
                    this.RaisePropertyChanged("MessageType");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Message_Edited {
            get {
                return this.Message_EditedField;
            }
            set {
                if ((object.ReferenceEquals(this.Message_EditedField, value) != true)) {
                    this.Message_EditedField = value;
                    this.RaisePropertyChanged("Message_Edited");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Message_Orig {
            get {
                return this.Message_OrigField;
            }
            set {
                if ((object.ReferenceEquals(this.Message_OrigField, value) != true)) {
                    this.Message_OrigField = value;
                    this.RaisePropertyChanged("Message_Orig");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> ReadDate {
            get {
                return this.ReadDateField;
            }
            set {
                if ((this.ReadDateField.Equals(value) != true)) {
                    this.ReadDateField = value;
                    this.RaisePropertyChanged("ReadDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> ReceiveDate {
            get {
                return this.ReceiveDateField;
            }
            set {
                if ((this.ReceiveDateField.Equals(value) != true)) {
                    this.ReceiveDateField = value;
                    this.RaisePropertyChanged("ReceiveDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public WSEntity ReceivingEntity {
            get {
                return this.ReceivingEntityField;
            }
            set {
                if ((object.ReferenceEquals(this.ReceivingEntityField, value) != true)) {
                    this.ReceivingEntityField = value;
                    this.RaisePropertyChanged("ReceivingEntity");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ReceivingEntityName {
            get {
                return this.ReceivingEntityNameField;
            }
            set {
                if ((object.ReferenceEquals(this.ReceivingEntityNameField, value) != true)) {
                    this.ReceivingEntityNameField = value;
                    this.RaisePropertyChanged("ReceivingEntityName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<int> RecipientEntityID {
            get {
                return this.RecipientEntityIDField;
            }
            set {
                if ((this.RecipientEntityIDField.Equals(value) != true)) {
                    this.RecipientEntityIDField = value;
                    this.RaisePropertyChanged("RecipientEntityID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.Guid> ReplyParentGUID {
            get {
                return this.ReplyParentGUIDField;
            }
            set {
                if ((this.ReplyParentGUIDField.Equals(value) != true)) {
                    this.ReplyParentGUIDField = value;
                    this.RaisePropertyChanged("ReplyParentGUID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<int> RequestID {
            get {
                return this.RequestIDField;
            }
            set {
                if ((this.RequestIDField.Equals(value) != true)) {
                    this.RequestIDField = value;
                    this.RaisePropertyChanged("RequestID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> ReviewDate {
            get {
                return this.ReviewDateField;
            }
            set {
                if ((this.ReviewDateField.Equals(value) != true)) {
                    this.ReviewDateField = value;
                    this.RaisePropertyChanged("ReviewDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<int> ReviewStatus {
            get {
                return this.ReviewStatusField;
            }
            set {
                if ((this.ReviewStatusField.Equals(value) != true)) {
                    this.ReviewStatusField = value;
                    this.RaisePropertyChanged("ReviewStatus");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public WSUser ReviewUser {
            get {
                return this.ReviewUserField;
            }
            set {
                if ((object.ReferenceEquals(this.ReviewUserField, value) != true)) {
                    this.ReviewUserField = value;
                    this.RaisePropertyChanged("ReviewUser");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<int> ReviewUserId {
            get {
                return this.ReviewUserIdField;
            }
            set {
                if ((this.ReviewUserIdField.Equals(value) != true)) {
                    this.ReviewUserIdField = value;
                    this.RaisePropertyChanged("ReviewUserId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> SendDate {
            get {
                return this.SendDateField;
            }
            set {
                if ((this.SendDateField.Equals(value) != true)) {
                    this.SendDateField = value;
                    this.RaisePropertyChanged("SendDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int SenderEntityID {
            get {
                return this.SenderEntityIDField;
            }
            set {
                if ((this.SenderEntityIDField.Equals(value) != true)) {
                    this.SenderEntityIDField = value;
                    this.RaisePropertyChanged("SenderEntityID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public clContact SendingEntity {
            get {
                return this.SendingEntityField;
            }
            set {
                if ((object.ReferenceEquals(this.SendingEntityField, value) != true)) {
                    this.SendingEntityField = value;
                    this.RaisePropertyChanged("SendingEntity");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SendingEntityName {
            get {
                return this.SendingEntityNameField;
            }
            set {
                if ((object.ReferenceEquals(this.SendingEntityNameField, value) != true)) {
                    this.SendingEntityNameField = value;
                    this.RaisePropertyChanged("SendingEntityName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Subject_Edited {
            get {
                return this.Subject_EditedField;
            }
            set {
                if ((object.ReferenceEquals(this.Subject_EditedField, value) != true)) {
                    this.Subject_EditedField = value;
                    this.RaisePropertyChanged("Subject_Edited");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Subject_Orig {
            get {
                return this.Subject_OrigField;
            }
            set {
                if ((object.ReferenceEquals(this.Subject_OrigField, value) != true)) {
                    this.Subject_OrigField = value;
                    this.RaisePropertyChanged("Subject_Orig");
                }
            }
        }
        
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged {
            add {
                System.ComponentModel.PropertyChangedEventHandler handler = this.propertyChanged;
                System.ComponentModel.PropertyChangedEventHandler _p, _n;
                do {
                    _p = handler;
                    _n = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Combine(_p, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.propertyChanged, _n, _p);
                } while ((((object)handler == (object)_p) 
                            != true));
            }
            remove {
                System.ComponentModel.PropertyChangedEventHandler handler = this.propertyChanged;
                System.ComponentModel.PropertyChangedEventHandler _p, _n;
                do {
                    _p = handler;
                    _n = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Remove(_p, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.propertyChanged, _n, _p);
                } while ((((object)handler == (object)_p) 
                            != true));
            }
        }
        
        protected void RaisePropertyChanged(string propertyName) {
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.propertyChanged;
            if ((propertyChanged != null)) {
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="WSUser", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
    public class WSUser : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CashDrawerIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int DefaultFacilityIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string FirstNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool HandheldIsAdminField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string HandheldPasswordField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string HandheldUserNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsActiveField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsAdminField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsGroupTemplateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsInternalField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string LastNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SecurityToken1Field;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SecurityToken2Field;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int UserIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string UserIDStringField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string UserNameField;
        
        private global::System.ComponentModel.PropertyChangedEventHandler propertyChanged;
        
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
        public int CashDrawerID {
            get {
                return this.CashDrawerIDField;
            }
            set {
                if ((this.CashDrawerIDField.Equals(value) != true)) {
                    this.CashDrawerIDField = value;
                    this.RaisePropertyChanged("CashDrawerID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int DefaultFacilityID {
            get {
                return this.DefaultFacilityIDField;
            }
            set {
                if ((this.DefaultFacilityIDField.Equals(value) != true)) {
                    this.DefaultFacilityIDField = value;
                    this.RaisePropertyChanged("DefaultFacilityID");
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
        public bool HandheldIsAdmin {
            get {
                return this.HandheldIsAdminField;
            }
            set {
                if ((this.HandheldIsAdminField.Equals(value) != true)) {
                    this.HandheldIsAdminField = value;
                    this.RaisePropertyChanged("HandheldIsAdmin");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string HandheldPassword {
            get {
                return this.HandheldPasswordField;
            }
            set {
                if ((object.ReferenceEquals(this.HandheldPasswordField, value) != true)) {
                    this.HandheldPasswordField = value;
                    this.RaisePropertyChanged("HandheldPassword");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string HandheldUserName {
            get {
                return this.HandheldUserNameField;
            }
            set {
                if ((object.ReferenceEquals(this.HandheldUserNameField, value) != true)) {
                    this.HandheldUserNameField = value;
                    this.RaisePropertyChanged("HandheldUserName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsActive {
            get {
                return this.IsActiveField;
            }
            set {
                if ((this.IsActiveField.Equals(value) != true)) {
                    this.IsActiveField = value;
                    this.RaisePropertyChanged("IsActive");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsAdmin {
            get {
                return this.IsAdminField;
            }
            set {
                if ((this.IsAdminField.Equals(value) != true)) {
                    this.IsAdminField = value;
                    this.RaisePropertyChanged("IsAdmin");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsGroupTemplate {
            get {
                return this.IsGroupTemplateField;
            }
            set {
                if ((this.IsGroupTemplateField.Equals(value) != true)) {
                    this.IsGroupTemplateField = value;
                    this.RaisePropertyChanged("IsGroupTemplate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsInternal {
            get {
                return this.IsInternalField;
            }
            set {
                if ((this.IsInternalField.Equals(value) != true)) {
                    this.IsInternalField = value;
                    this.RaisePropertyChanged("IsInternal");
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
        public int SecurityToken1 {
            get {
                return this.SecurityToken1Field;
            }
            set {
                if ((this.SecurityToken1Field.Equals(value) != true)) {
                    this.SecurityToken1Field = value;
                    this.RaisePropertyChanged("SecurityToken1");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int SecurityToken2 {
            get {
                return this.SecurityToken2Field;
            }
            set {
                if ((this.SecurityToken2Field.Equals(value) != true)) {
                    this.SecurityToken2Field = value;
                    this.RaisePropertyChanged("SecurityToken2");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int UserID {
            get {
                return this.UserIDField;
            }
            set {
                if ((this.UserIDField.Equals(value) != true)) {
                    this.UserIDField = value;
                    this.RaisePropertyChanged("UserID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string UserIDString {
            get {
                return this.UserIDStringField;
            }
            set {
                if ((object.ReferenceEquals(this.UserIDStringField, value) != true)) {
                    this.UserIDStringField = value;
                    this.RaisePropertyChanged("UserIDString");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string UserName {
            get {
                return this.UserNameField;
            }
            set {
                if ((object.ReferenceEquals(this.UserNameField, value) != true)) {
                    this.UserNameField = value;
                    this.RaisePropertyChanged("UserName");
                }
            }
        }
        
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged {
            add {
                System.ComponentModel.PropertyChangedEventHandler handler = this.propertyChanged;
                System.ComponentModel.PropertyChangedEventHandler _p, _n;
                do {
                    _p = handler;
                    _n = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Combine(_p, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.propertyChanged, _n, _p);
                } while ((((object)handler == (object)_p) 
                            != true));
            }
            remove {
                System.ComponentModel.PropertyChangedEventHandler handler = this.propertyChanged;
                System.ComponentModel.PropertyChangedEventHandler _p, _n;
                do {
                    _p = handler;
                    _n = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Remove(_p, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.propertyChanged, _n, _p);
                } while ((((object)handler == (object)_p) 
                            != true));
            }
        }
        
        protected void RaisePropertyChanged(string propertyName) {
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.propertyChanged;
            if ((propertyChanged != null)) {
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
}
