namespace libDraneTia.ResidentKioskSvc {
    using System.Runtime.Serialization;
    using System;
    
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="EmailPriceExceptionsResponse", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
    [System.SerializableAttribute()]
    public class EmailPriceExceptionsResponse : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private libDraneTia.ResidentKioskSvc.DraneTiaEmailPriceException EmailPriceExceptionField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ExceptionRenewalPeriodField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IndigentChoiceMadeField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IndigentEmailsField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsIndigentField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int PotentialIndigentEmailsField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private libDraneTia.ResidentKioskSvc.EmailPriceExceptionsResponse.Responses ResponseField;
        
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
        public libDraneTia.ResidentKioskSvc.DraneTiaEmailPriceException EmailPriceException {
            get {
                return this.EmailPriceExceptionField;
            }
            set {
                if ((object.ReferenceEquals(this.EmailPriceExceptionField, value) != true)) {
                    this.EmailPriceExceptionField = value;
                    this.RaisePropertyChanged("EmailPriceException");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ExceptionRenewalPeriod {
            get {
                return this.ExceptionRenewalPeriodField;
            }
            set {
                if ((this.ExceptionRenewalPeriodField.Equals(value) != true)) {
                    this.ExceptionRenewalPeriodField = value;
                    this.RaisePropertyChanged("ExceptionRenewalPeriod");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IndigentChoiceMade {
            get {
                return this.IndigentChoiceMadeField;
            }
            set {
                if ((this.IndigentChoiceMadeField.Equals(value) != true)) {
                    this.IndigentChoiceMadeField = value;
                    this.RaisePropertyChanged("IndigentChoiceMade");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IndigentEmails {
            get {
                return this.IndigentEmailsField;
            }
            set {
                if ((this.IndigentEmailsField.Equals(value) != true)) {
                    this.IndigentEmailsField = value;
                    this.RaisePropertyChanged("IndigentEmails");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsIndigent {
            get {
                return this.IsIndigentField;
            }
            set {
                if ((this.IsIndigentField.Equals(value) != true)) {
                    this.IsIndigentField = value;
                    this.RaisePropertyChanged("IsIndigent");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int PotentialIndigentEmails {
            get {
                return this.PotentialIndigentEmailsField;
            }
            set {
                if ((this.PotentialIndigentEmailsField.Equals(value) != true)) {
                    this.PotentialIndigentEmailsField = value;
                    this.RaisePropertyChanged("PotentialIndigentEmails");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public libDraneTia.ResidentKioskSvc.EmailPriceExceptionsResponse.Responses Response {
            get {
                return this.ResponseField;
            }
            set {
                if ((this.ResponseField.Equals(value) != true)) {
                    this.ResponseField = value;
                    this.RaisePropertyChanged("Response");
                }
            }
        }
        
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        
        protected void RaisePropertyChanged(string propertyName) {
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            if ((propertyChanged != null)) {
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
        [System.Runtime.Serialization.DataContractAttribute(Name="EmailPriceExceptionsResponse.Responses", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
        public enum Responses {
            [System.Runtime.Serialization.EnumMemberAttribute()]
            Success,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            Failure,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            InvalidLoginTicket,
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="DraneTiaEmailPriceException", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
    [System.SerializableAttribute()]
    public class DraneTiaEmailPriceException : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int DiscountedEmailsField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int EmailCostField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ExceptionIDField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int RestrictionIDField;
        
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
        public int DiscountedEmails {
            get {
                return this.DiscountedEmailsField;
            }
            set {
                if ((this.DiscountedEmailsField.Equals(value) != true)) {
                    this.DiscountedEmailsField = value;
                    this.RaisePropertyChanged("DiscountedEmails");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int EmailCost {
            get {
                return this.EmailCostField;
            }
            set {
                if ((this.EmailCostField.Equals(value) != true)) {
                    this.EmailCostField = value;
                    this.RaisePropertyChanged("EmailCost");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ExceptionID {
            get {
                return this.ExceptionIDField;
            }
            set {
                if ((this.ExceptionIDField.Equals(value) != true)) {
                    this.ExceptionIDField = value;
                    this.RaisePropertyChanged("ExceptionID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int RestrictionID {
            get {
                return this.RestrictionIDField;
            }
            set {
                if ((this.RestrictionIDField.Equals(value) != true)) {
                    this.RestrictionIDField = value;
                    this.RaisePropertyChanged("RestrictionID");
                }
            }
        }
        
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        
        protected void RaisePropertyChanged(string propertyName) {
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            if ((propertyChanged != null)) {
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ResponseBase", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
    [System.SerializableAttribute()]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(libDraneTia.ResidentKioskSvc.GetEmailApproveStatusResponse))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(libDraneTia.ResidentKioskSvc.GetGoldPassOutsideUserListResult))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(libDraneTia.ResidentKioskSvc.FacilityGoldPassListResponse))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(libDraneTia.ResidentKioskSvc.ActivateResidentSubscriptionResult))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(libDraneTia.ResidentKioskSvc.GetCalendarEventsListResult))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(libDraneTia.ResidentKioskSvc.MarkVersionedTermsAgreedToResult))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(libDraneTia.ResidentKioskSvc.CreateAdminNotificationResponse))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(libDraneTia.ResidentKioskSvc.GetScheduledCallResponse))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(libDraneTia.ResidentKioskSvc.KioskLogoffResponse))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(libDraneTia.ResidentKioskSvc.HasPwdResponse))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(libDraneTia.ResidentKioskSvc.ChangeResidentPasswordResponse))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(libDraneTia.ResidentKioskSvc.CreateResidentPasswordResponse))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(libDraneTia.ResidentKioskSvc.GetSubscriptionStatusResult))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(libDraneTia.ResidentKioskSvc.GenericResponse))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(libDraneTia.ResidentKioskSvc.IsKioskRegisteredResponse))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(libDraneTia.ResidentKioskSvc.IsKioskRegisteredResponse2))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(libDraneTia.ResidentKioskSvc.IsKioskRegisteredResponse3))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(libDraneTia.ResidentKioskSvc.RegisterResidentKioskResponse))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(libDraneTia.ResidentKioskSvc.CancelSubscriptionResponse))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(libDraneTia.ResidentKioskSvc.CheckContactStatusResponse))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(libDraneTia.ResidentKioskSvc.ResidentCreateNewContactResponse))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(libDraneTia.ResidentKioskSvc.ResidentUpdateResponse))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(libDraneTia.ResidentKioskSvc.GetMailListingResult))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(libDraneTia.ResidentKioskSvc.GetEntityMessageResponse))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(libDraneTia.ResidentKioskSvc.clSessionOperateSessionResponse))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(libDraneTia.ResidentKioskSvc.SaveMessageResponse))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(libDraneTia.ResidentKioskSvc.SendMessageResponse))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(libDraneTia.ResidentKioskSvc.SendDraftResult))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(libDraneTia.ResidentKioskSvc.SendBulkMessageResponse))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(libDraneTia.ResidentKioskSvc.SendVideoVisitationInviteResponse))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(libDraneTia.ResidentKioskSvc.SaveDraftResponse))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(libDraneTia.ResidentKioskSvc.clGetContactListResponse))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(libDraneTia.ResidentKioskSvc.MarkMessageReadResponse))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(libDraneTia.ResidentKioskSvc.GetIdentifyingStationAndBayResponse))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(libDraneTia.ResidentKioskSvc.GetSettingsResponse))]
    public class ResponseBase : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private libDraneTia.ResidentKioskSvc.ResponseBase.ResponseCodes ResponseCodeField;
        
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
        public libDraneTia.ResidentKioskSvc.ResponseBase.ResponseCodes ResponseCode {
            get {
                return this.ResponseCodeField;
            }
            set {
                if ((this.ResponseCodeField.Equals(value) != true)) {
                    this.ResponseCodeField = value;
                    this.RaisePropertyChanged("ResponseCode");
                }
            }
        }
        
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        
        protected void RaisePropertyChanged(string propertyName) {
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            if ((propertyChanged != null)) {
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
        
        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
        [System.Runtime.Serialization.DataContractAttribute(Name="ResponseBase.ResponseCodes", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
        public enum ResponseCodes {
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            Success,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            WS_Runtime_Failure,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            InvalidLoginTicket,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            AttachmentFailSave,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            ServiceFailure,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            GoogleCloudVisionFailure,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            LockedForTabletCount,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            TIDAssigmentTabletNameDoesNotMatch,
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="GetCalendarEventsListResult", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
    [System.SerializableAttribute()]
    public class GetCalendarEventsListResult : libDraneTia.ResidentKioskSvc.ResponseBase {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private libDraneTia.ResidentKioskSvc.GetCalendarEventsListResult.Responses ResponseField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int TotalNumberOfAvailableEventsField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private libDraneTia.ResidentKioskSvc.WSEntityCalendarEvent[] WSCalendarEventsField;
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public libDraneTia.ResidentKioskSvc.GetCalendarEventsListResult.Responses Response {
            get {
                return this.ResponseField;
            }
            set {
                if ((this.ResponseField.Equals(value) != true)) {
                    this.ResponseField = value;
                    this.RaisePropertyChanged("Response");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int TotalNumberOfAvailableEvents {
            get {
                return this.TotalNumberOfAvailableEventsField;
            }
            set {
                if ((this.TotalNumberOfAvailableEventsField.Equals(value) != true)) {
                    this.TotalNumberOfAvailableEventsField = value;
                    this.RaisePropertyChanged("TotalNumberOfAvailableEvents");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public libDraneTia.ResidentKioskSvc.WSEntityCalendarEvent[] WSCalendarEvents {
            get {
                return this.WSCalendarEventsField;
            }
            set {
                if ((object.ReferenceEquals(this.WSCalendarEventsField, value) != true)) {
                    this.WSCalendarEventsField = value;
                    this.RaisePropertyChanged("WSCalendarEvents");
                }
            }
        }
        
        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
        [System.Runtime.Serialization.DataContractAttribute(Name="GetCalendarEventsListResult.Responses", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
        public enum Responses {
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            InvalidLoginTicket,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            Failure,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            Success,
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="MarkVersionedTermsAgreedToResult", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
    [System.SerializableAttribute()]
    public class MarkVersionedTermsAgreedToResult : libDraneTia.ResidentKioskSvc.ResponseBase {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private libDraneTia.ResidentKioskSvc.MarkVersionedTermsAgreedToResult.Responses ResponseField;
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public libDraneTia.ResidentKioskSvc.MarkVersionedTermsAgreedToResult.Responses Response {
            get {
                return this.ResponseField;
            }
            set {
                if ((this.ResponseField.Equals(value) != true)) {
                    this.ResponseField = value;
                    this.RaisePropertyChanged("Response");
                }
            }
        }
        
        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
        [System.Runtime.Serialization.DataContractAttribute(Name="MarkVersionedTermsAgreedToResult.Responses", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
        public enum Responses {
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            Failure = 1,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            AcceptSuccess = 2,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            RejectSuccess = 3,
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="CreateAdminNotificationResponse", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
    [System.SerializableAttribute()]
    public class CreateAdminNotificationResponse : libDraneTia.ResidentKioskSvc.ResponseBase {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private libDraneTia.ResidentKioskSvc.CreateAdminNotificationResponse.Responses ResponseField;
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public libDraneTia.ResidentKioskSvc.CreateAdminNotificationResponse.Responses Response {
            get {
                return this.ResponseField;
            }
            set {
                if ((this.ResponseField.Equals(value) != true)) {
                    this.ResponseField = value;
                    this.RaisePropertyChanged("Response");
                }
            }
        }
        
        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
        [System.Runtime.Serialization.DataContractAttribute(Name="CreateAdminNotificationResponse.Responses", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
        public enum Responses {
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            CreateSuccess = 1,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            CreateFailed = 2,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            ErrorFailure = 3,
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="GetScheduledCallResponse", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
    [System.SerializableAttribute()]
    public class GetScheduledCallResponse : libDraneTia.ResidentKioskSvc.ResponseBase {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private libDraneTia.ResidentKioskSvc.WSCall CallObjField;
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public libDraneTia.ResidentKioskSvc.WSCall CallObj {
            get {
                return this.CallObjField;
            }
            set {
                if ((object.ReferenceEquals(this.CallObjField, value) != true)) {
                    this.CallObjField = value;
                    this.RaisePropertyChanged("CallObj");
                }
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="KioskLogoffResponse", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
    [System.SerializableAttribute()]
    public class KioskLogoffResponse : libDraneTia.ResidentKioskSvc.ResponseBase {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int KioskSessionIDField;
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int KioskSessionID {
            get {
                return this.KioskSessionIDField;
            }
            set {
                if ((this.KioskSessionIDField.Equals(value) != true)) {
                    this.KioskSessionIDField = value;
                    this.RaisePropertyChanged("KioskSessionID");
                }
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="HasPwdResponse", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
    [System.SerializableAttribute()]
    public class HasPwdResponse : libDraneTia.ResidentKioskSvc.ResponseBase {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private libDraneTia.ResidentKioskSvc.HasPwdResponse.HasPwdResults HasPwdResultField;
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public libDraneTia.ResidentKioskSvc.HasPwdResponse.HasPwdResults HasPwdResult {
            get {
                return this.HasPwdResultField;
            }
            set {
                if ((this.HasPwdResultField.Equals(value) != true)) {
                    this.HasPwdResultField = value;
                    this.RaisePropertyChanged("HasPwdResult");
                }
            }
        }
        
        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
        [System.Runtime.Serialization.DataContractAttribute(Name="HasPwdResponse.HasPwdResults", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
        public enum HasPwdResults {
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            HasPassword,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            NoPassword,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            AccountDoesNotExist,
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ChangeResidentPasswordResponse", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
    [System.SerializableAttribute()]
    public class ChangeResidentPasswordResponse : libDraneTia.ResidentKioskSvc.ResponseBase {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private libDraneTia.ResidentKioskSvc.ChangeResidentPasswordResponse.ChangePasswordResults ChangePasswordResultField;
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public libDraneTia.ResidentKioskSvc.ChangeResidentPasswordResponse.ChangePasswordResults ChangePasswordResult {
            get {
                return this.ChangePasswordResultField;
            }
            set {
                if ((this.ChangePasswordResultField.Equals(value) != true)) {
                    this.ChangePasswordResultField = value;
                    this.RaisePropertyChanged("ChangePasswordResult");
                }
            }
        }
        
        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
        [System.Runtime.Serialization.DataContractAttribute(Name="ChangeResidentPasswordResponse.ChangePasswordResults", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
        public enum ChangePasswordResults {
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            Success,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            Failed,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            OldPasswordMismatch,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            UnAuthorized,
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="CreateResidentPasswordResponse", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
    [System.SerializableAttribute()]
    public class CreateResidentPasswordResponse : libDraneTia.ResidentKioskSvc.ResponseBase {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private libDraneTia.ResidentKioskSvc.CreateResidentPasswordResponse.CreateResidentPasswordResults CreateResidentPasswordResultField;
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public libDraneTia.ResidentKioskSvc.CreateResidentPasswordResponse.CreateResidentPasswordResults CreateResidentPasswordResult {
            get {
                return this.CreateResidentPasswordResultField;
            }
            set {
                if ((this.CreateResidentPasswordResultField.Equals(value) != true)) {
                    this.CreateResidentPasswordResultField = value;
                    this.RaisePropertyChanged("CreateResidentPasswordResult");
                }
            }
        }
        
        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
        [System.Runtime.Serialization.DataContractAttribute(Name="CreateResidentPasswordResponse.CreateResidentPasswordResults", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
        public enum CreateResidentPasswordResults {
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            Success,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            Failure,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            ResidentDoesNotExist,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            BadKioskGUID,
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="GetSubscriptionStatusResult", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
    [System.SerializableAttribute()]
    public class GetSubscriptionStatusResult : libDraneTia.ResidentKioskSvc.ResponseBase {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime SubscriptionExpirationField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private libDraneTia.ResidentKioskSvc.GetSubscriptionStatusResult.SubscriptionStatuses SubscriptionStatusField;
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime SubscriptionExpiration {
            get {
                return this.SubscriptionExpirationField;
            }
            set {
                if ((this.SubscriptionExpirationField.Equals(value) != true)) {
                    this.SubscriptionExpirationField = value;
                    this.RaisePropertyChanged("SubscriptionExpiration");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public libDraneTia.ResidentKioskSvc.GetSubscriptionStatusResult.SubscriptionStatuses SubscriptionStatus {
            get {
                return this.SubscriptionStatusField;
            }
            set {
                if ((this.SubscriptionStatusField.Equals(value) != true)) {
                    this.SubscriptionStatusField = value;
                    this.RaisePropertyChanged("SubscriptionStatus");
                }
            }
        }
        
        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
        [System.Runtime.Serialization.DataContractAttribute(Name="GetSubscriptionStatusResult.SubscriptionStatuses", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
        public enum SubscriptionStatuses {
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            Active,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            Inactive,
        }
    }
}
