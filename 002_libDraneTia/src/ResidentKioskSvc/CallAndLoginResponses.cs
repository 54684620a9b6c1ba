namespace libDraneTia.ResidentKioskSvc {
    using System.Runtime.Serialization;
    using System;

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="IsCallAnsweredResponse", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
    [System.SerializableAttribute()]
    public partial class IsCallAnsweredResponse : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CalledStreamIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsAnsweredField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private libDraneTia.ResidentKioskSvc.IsCallAnsweredResponse.ResponseCodes ResponseField;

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
        public string CalledStreamID {
            get {
                return this.CalledStreamIDField;
            }
            set {
                if ((object.ReferenceEquals(this.CalledStreamIDField, value) != true)) {
                    this.CalledStreamIDField = value;
                    this.RaisePropertyChanged("CalledStreamID");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsAnswered {
            get {
                return this.IsAnsweredField;
            }
            set {
                if ((this.IsAnsweredField.Equals(value) != true)) {
                    this.IsAnsweredField = value;
                    this.RaisePropertyChanged("IsAnswered");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public libDraneTia.ResidentKioskSvc.IsCallAnsweredResponse.ResponseCodes Response {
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
        [System.Runtime.Serialization.DataContractAttribute(Name="IsCallAnsweredResponse.ResponseCodes", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
        public enum ResponseCodes {
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            Success = 0,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            Failure = 1,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            InvalidLoginTicket = 2,
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="GetCallToAnswerResponse", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
    [System.SerializableAttribute()]
    public partial class GetCallToAnswerResponse : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private libDraneTia.ResidentKioskSvc.WSCall CallField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private libDraneTia.ResidentKioskSvc.GetCallToAnswerResponse.Responses ResponseField;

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
        public libDraneTia.ResidentKioskSvc.WSCall Call {
            get {
                return this.CallField;
            }
            set {
                if ((object.ReferenceEquals(this.CallField, value) != true)) {
                    this.CallField = value;
                    this.RaisePropertyChanged("Call");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public libDraneTia.ResidentKioskSvc.GetCallToAnswerResponse.Responses Response {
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
        [System.Runtime.Serialization.DataContractAttribute(Name="GetCallToAnswerResponse.Responses", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
        public enum Responses {
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            Success = 0,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            Failure = 1,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            InvalidLogin = 2,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            CallEnded = 3,
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="TimedProductActivationResponse", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
    [System.SerializableAttribute()]
    public partial class TimedProductActivationResponse : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private libDraneTia.ResidentKioskSvc.TimedProductActivationResponse.ActivationStatuses ActivationStatusField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool FirstTimeActivingField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int TimeRemainingField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private libDraneTia.ResidentKioskSvc.TimedProductProductTypes TypeField;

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
        public libDraneTia.ResidentKioskSvc.TimedProductActivationResponse.ActivationStatuses ActivationStatus {
            get {
                return this.ActivationStatusField;
            }
            set {
                if ((this.ActivationStatusField.Equals(value) != true)) {
                    this.ActivationStatusField = value;
                    this.RaisePropertyChanged("ActivationStatus");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool FirstTimeActiving {
            get {
                return this.FirstTimeActivingField;
            }
            set {
                if ((this.FirstTimeActivingField.Equals(value) != true)) {
                    this.FirstTimeActivingField = value;
                    this.RaisePropertyChanged("FirstTimeActiving");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public int TimeRemaining {
            get {
                return this.TimeRemainingField;
            }
            set {
                if ((this.TimeRemainingField.Equals(value) != true)) {
                    this.TimeRemainingField = value;
                    this.RaisePropertyChanged("TimeRemaining");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public libDraneTia.ResidentKioskSvc.TimedProductProductTypes Type {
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
        
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        
        protected void RaisePropertyChanged(string propertyName) {
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            if ((propertyChanged != null)) {
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
        
        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
        [System.Runtime.Serialization.DataContractAttribute(Name="TimedProductActivationResponse.ActivationStatuses", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
        public enum ActivationStatuses {
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            SuccessfullyActivated = 0,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            NotActivated = 1,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            AlreadyActivated = 2,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            ActivationError = 3,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            NeedsActivation = 4,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            LockedForTabletCount = 5,
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="KioskTimeRemainingResponse", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
    [System.SerializableAttribute()]
    public partial class KioskTimeRemainingResponse : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool CallOverRideField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CooldownRemainingField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int KioskSessionIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private libDraneTia.ResidentKioskSvc.KioskTimeRemainingResponse.TimeStatuses KioskTimeStatusField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int MinutesRemainingField;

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
        public bool CallOverRide {
            get {
                return this.CallOverRideField;
            }
            set {
                if ((this.CallOverRideField.Equals(value) != true)) {
                    this.CallOverRideField = value;
                    this.RaisePropertyChanged("CallOverRide");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CooldownRemaining {
            get {
                return this.CooldownRemainingField;
            }
            set {
                if ((this.CooldownRemainingField.Equals(value) != true)) {
                    this.CooldownRemainingField = value;
                    this.RaisePropertyChanged("CooldownRemaining");
                }
            }
        }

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

        [System.Runtime.Serialization.DataMemberAttribute()]
        public libDraneTia.ResidentKioskSvc.KioskTimeRemainingResponse.TimeStatuses KioskTimeStatus {
            get {
                return this.KioskTimeStatusField;
            }
            set {
                if ((this.KioskTimeStatusField.Equals(value) != true)) {
                    this.KioskTimeStatusField = value;
                    this.RaisePropertyChanged("KioskTimeStatus");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public int MinutesRemaining {
            get {
                return this.MinutesRemainingField;
            }
            set {
                if ((this.MinutesRemainingField.Equals(value) != true)) {
                    this.MinutesRemainingField = value;
                    this.RaisePropertyChanged("MinutesRemaining");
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
        [System.Runtime.Serialization.DataContractAttribute(Name="KioskTimeRemainingResponse.TimeStatuses", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
        public enum TimeStatuses {
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            TimeRemaining = 0,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            CooldownActive = 1,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            DailyTimeLimitReached = 2,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            KioskLocked = 3,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            InvalidKiosk = 4,
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ResidentLoginResult", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
    [System.SerializableAttribute()]
    public partial class ResidentLoginResult : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private libDraneTia.ResidentKioskSvc.WSKioskRestrictionRule[] ActiveRestrictionRulesField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CheckoutTimeLimitField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CooldownRemainingField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int FacilityIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool GoldPassActivatedField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsLimitedSessionField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int KioskSessionIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Guid LoginTicketField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int MinutesRemainingField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string NextLoginTimeTodayField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private libDraneTia.ResidentKioskSvc.UserDetails ResidentField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private libDraneTia.ResidentKioskSvc.ResidentLoginResult.ResidentIDStatusType ResidentIDStatusField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ResidentKioskIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string RestrictedIconsJsonField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private libDraneTia.ResidentKioskSvc.WSScheduledTask[] ScheduledCallsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private libDraneTia.ResidentKioskSvc.WSTabletTerms[] TabletTermsField;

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
        public libDraneTia.ResidentKioskSvc.WSKioskRestrictionRule[] ActiveRestrictionRules {
            get {
                return this.ActiveRestrictionRulesField;
            }
            set {
                if ((object.ReferenceEquals(this.ActiveRestrictionRulesField, value) != true)) {
                    this.ActiveRestrictionRulesField = value;
                    this.RaisePropertyChanged("ActiveRestrictionRules");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CheckoutTimeLimit {
            get {
                return this.CheckoutTimeLimitField;
            }
            set {
                if ((this.CheckoutTimeLimitField.Equals(value) != true)) {
                    this.CheckoutTimeLimitField = value;
                    this.RaisePropertyChanged("CheckoutTimeLimit");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CooldownRemaining {
            get {
                return this.CooldownRemainingField;
            }
            set {
                if ((this.CooldownRemainingField.Equals(value) != true)) {
                    this.CooldownRemainingField = value;
                    this.RaisePropertyChanged("CooldownRemaining");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public int FacilityID {
            get {
                return this.FacilityIDField;
            }
            set {
                if ((this.FacilityIDField.Equals(value) != true)) {
                    this.FacilityIDField = value;
                    this.RaisePropertyChanged("FacilityID");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool GoldPassActivated {
            get {
                return this.GoldPassActivatedField;
            }
            set {
                if ((this.GoldPassActivatedField.Equals(value) != true)) {
                    this.GoldPassActivatedField = value;
                    this.RaisePropertyChanged("GoldPassActivated");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsLimitedSession {
            get {
                return this.IsLimitedSessionField;
            }
            set {
                if ((this.IsLimitedSessionField.Equals(value) != true)) {
                    this.IsLimitedSessionField = value;
                    this.RaisePropertyChanged("IsLimitedSession");
                }
            }
        }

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

        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Guid LoginTicket {
            get {
                return this.LoginTicketField;
            }
            set {
                if ((this.LoginTicketField.Equals(value) != true)) {
                    this.LoginTicketField = value;
                    this.RaisePropertyChanged("LoginTicket");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public int MinutesRemaining {
            get {
                return this.MinutesRemainingField;
            }
            set {
                if ((this.MinutesRemainingField.Equals(value) != true)) {
                    this.MinutesRemainingField = value;
                    this.RaisePropertyChanged("MinutesRemaining");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string NextLoginTimeToday {
            get {
                return this.NextLoginTimeTodayField;
            }
            set {
                if ((object.ReferenceEquals(this.NextLoginTimeTodayField, value) != true)) {
                    this.NextLoginTimeTodayField = value;
                    this.RaisePropertyChanged("NextLoginTimeToday");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public libDraneTia.ResidentKioskSvc.UserDetails Resident {
            get {
                return this.ResidentField;
            }
            set {
                if ((object.ReferenceEquals(this.ResidentField, value) != true)) {
                    this.ResidentField = value;
                    this.RaisePropertyChanged("Resident");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public libDraneTia.ResidentKioskSvc.ResidentLoginResult.ResidentIDStatusType ResidentIDStatus {
            get {
                return this.ResidentIDStatusField;
            }
            set {
                if ((this.ResidentIDStatusField.Equals(value) != true)) {
                    this.ResidentIDStatusField = value;
                    this.RaisePropertyChanged("ResidentIDStatus");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ResidentKioskID {
            get {
                return this.ResidentKioskIDField;
            }
            set {
                if ((this.ResidentKioskIDField.Equals(value) != true)) {
                    this.ResidentKioskIDField = value;
                    this.RaisePropertyChanged("ResidentKioskID");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string RestrictedIconsJson {
            get {
                return this.RestrictedIconsJsonField;
            }
            set {
                if ((object.ReferenceEquals(this.RestrictedIconsJsonField, value) != true)) {
                    this.RestrictedIconsJsonField = value;
                    this.RaisePropertyChanged("RestrictedIconsJson");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public libDraneTia.ResidentKioskSvc.WSScheduledTask[] ScheduledCalls {
            get {
                return this.ScheduledCallsField;
            }
            set {
                if ((object.ReferenceEquals(this.ScheduledCallsField, value) != true)) {
                    this.ScheduledCallsField = value;
                    this.RaisePropertyChanged("ScheduledCalls");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public libDraneTia.ResidentKioskSvc.WSTabletTerms[] TabletTerms {
            get {
                return this.TabletTermsField;
            }
            set {
                if ((object.ReferenceEquals(this.TabletTermsField, value) != true)) {
                    this.TabletTermsField = value;
                    this.RaisePropertyChanged("TabletTerms");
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
        [System.Runtime.Serialization.DataContractAttribute(Name="ResidentLoginResult.ResidentIDStatusType", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
        public enum ResidentIDStatusType {
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            Unknown_Resident = 0,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            Missing_Password = 1,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            Login_Success = 2,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            Login_Failure = 3,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            Cooldown_Active = 4,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            Daily_Time_Limit_Reached = 5,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            Kiosk_Locked = 6,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            Invalid_Kiosk = 7,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            Bad_SmartCard = 8,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            Login_Success_With_Gold_Pass = 9,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            Consecutive_Login = 10,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            Outside_Allowed_Hours = 11,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            Locked_Until_Checkin = 12,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            Login_Success_With_Phone_Pass = 13,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            Checkout_Timelimit_Reached = 14,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            Restricted_Login = 15,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            Checkout_Required_To_Use_Tablet = 16,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            Locked_For_TabletCounts = 17,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            Accept_Tablet_Terms_To_Use_Tablet = 18,
        }
    }
}
