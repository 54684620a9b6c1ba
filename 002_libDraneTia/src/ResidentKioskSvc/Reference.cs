namespace libDraneTia.ResidentKioskSvc {
    using System.Runtime.Serialization;
    using System;
    
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="clSessionOperate.SessionResponse", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
    [System.SerializableAttribute()]
    public class clSessionOperateSessionResponse : libDraneTia.ResidentKioskSvc.ResponseBase {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int DailyMinutesRemainingField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ResultMsgField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private libDraneTia.ResidentKioskSvc.clSessionOperateOperateResultType SessionOperateResultTypeField;
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int DailyMinutesRemaining {
            get {
                return this.DailyMinutesRemainingField;
            }
            set {
                if ((this.DailyMinutesRemainingField.Equals(value) != true)) {
                    this.DailyMinutesRemainingField = value;
                    this.RaisePropertyChanged("DailyMinutesRemaining");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ResultMsg {
            get {
                return this.ResultMsgField;
            }
            set {
                if ((object.ReferenceEquals(this.ResultMsgField, value) != true)) {
                    this.ResultMsgField = value;
                    this.RaisePropertyChanged("ResultMsg");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public libDraneTia.ResidentKioskSvc.clSessionOperateOperateResultType SessionOperateResultType {
            get {
                return this.SessionOperateResultTypeField;
            }
            set {
                if ((this.SessionOperateResultTypeField.Equals(value) != true)) {
                    this.SessionOperateResultTypeField = value;
                    this.RaisePropertyChanged("SessionOperateResultType");
                }
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="IsKioskRegisteredResponse", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
    [System.SerializableAttribute()]
    public class IsKioskRegisteredResponse : libDraneTia.ResidentKioskSvc.ResponseBase {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private libDraneTia.ResidentKioskSvc.WSFacility[] FacilitiesField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsKioskRegisteredField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private libDraneTia.ResidentKioskSvc.WSWorkflow[] WorkflowsField;
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public libDraneTia.ResidentKioskSvc.WSFacility[] Facilities {
            get {
                return this.FacilitiesField;
            }
            set {
                if ((object.ReferenceEquals(this.FacilitiesField, value) != true)) {
                    this.FacilitiesField = value;
                    this.RaisePropertyChanged("Facilities");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsKioskRegistered {
            get {
                return this.IsKioskRegisteredField;
            }
            set {
                if ((this.IsKioskRegisteredField.Equals(value) != true)) {
                    this.IsKioskRegisteredField = value;
                    this.RaisePropertyChanged("IsKioskRegistered");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public libDraneTia.ResidentKioskSvc.WSWorkflow[] Workflows {
            get {
                return this.WorkflowsField;
            }
            set {
                if ((object.ReferenceEquals(this.WorkflowsField, value) != true)) {
                    this.WorkflowsField = value;
                    this.RaisePropertyChanged("Workflows");
                }
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="IsKioskRegisteredResponse2", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
    [System.SerializableAttribute()]
    public class IsKioskRegisteredResponse2 : libDraneTia.ResidentKioskSvc.ResponseBase {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private libDraneTia.ResidentKioskSvc.WSFacility2[] FacilitiesField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsKioskRegisteredField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string KioskNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private libDraneTia.ResidentKioskSvc.WSWorkflow[] WorkflowsField;
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public libDraneTia.ResidentKioskSvc.WSFacility2[] Facilities {
            get {
                return this.FacilitiesField;
            }
            set {
                if ((object.ReferenceEquals(this.FacilitiesField, value) != true)) {
                    this.FacilitiesField = value;
                    this.RaisePropertyChanged("Facilities");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsKioskRegistered {
            get {
                return this.IsKioskRegisteredField;
            }
            set {
                if ((this.IsKioskRegisteredField.Equals(value) != true)) {
                    this.IsKioskRegisteredField = value;
                    this.RaisePropertyChanged("IsKioskRegistered");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string KioskName {
            get {
                return this.KioskNameField;
            }
            set {
                if ((object.ReferenceEquals(this.KioskNameField, value) != true)) {
                    this.KioskNameField = value;
                    this.RaisePropertyChanged("KioskName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public libDraneTia.ResidentKioskSvc.WSWorkflow[] Workflows {
            get {
                return this.WorkflowsField;
            }
            set {
                if ((object.ReferenceEquals(this.WorkflowsField, value) != true)) {
                    this.WorkflowsField = value;
                    this.RaisePropertyChanged("Workflows");
                }
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="IsKioskRegisteredResponse3", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
    [System.SerializableAttribute()]
    public class IsKioskRegisteredResponse3 : libDraneTia.ResidentKioskSvc.ResponseBase {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private libDraneTia.ResidentKioskSvc.WSFacility3[] FacilitiesField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsKioskRegisteredField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsTabletField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string KioskNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string KioskVersionField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private libDraneTia.ResidentKioskSvc.WSWorkflow[] WorkflowsField;
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public libDraneTia.ResidentKioskSvc.WSFacility3[] Facilities {
            get {
                return this.FacilitiesField;
            }
            set {
                if ((object.ReferenceEquals(this.FacilitiesField, value) != true)) {
                    this.FacilitiesField = value;
                    this.RaisePropertyChanged("Facilities");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsKioskRegistered {
            get {
                return this.IsKioskRegisteredField;
            }
            set {
                if ((this.IsKioskRegisteredField.Equals(value) != true)) {
                    this.IsKioskRegisteredField = value;
                    this.RaisePropertyChanged("IsKioskRegistered");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsTablet {
            get {
                return this.IsTabletField;
            }
            set {
                if ((this.IsTabletField.Equals(value) != true)) {
                    this.IsTabletField = value;
                    this.RaisePropertyChanged("IsTablet");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string KioskName {
            get {
                return this.KioskNameField;
            }
            set {
                if ((object.ReferenceEquals(this.KioskNameField, value) != true)) {
                    this.KioskNameField = value;
                    this.RaisePropertyChanged("KioskName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string KioskVersion {
            get {
                return this.KioskVersionField;
            }
            set {
                if ((object.ReferenceEquals(this.KioskVersionField, value) != true)) {
                    this.KioskVersionField = value;
                    this.RaisePropertyChanged("KioskVersion");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public libDraneTia.ResidentKioskSvc.WSWorkflow[] Workflows {
            get {
                return this.WorkflowsField;
            }
            set {
                if ((object.ReferenceEquals(this.WorkflowsField, value) != true)) {
                    this.WorkflowsField = value;
                    this.RaisePropertyChanged("Workflows");
                }
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="RegisterResidentKioskResponse", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
    [System.SerializableAttribute()]
    public class RegisterResidentKioskResponse : libDraneTia.ResidentKioskSvc.ResponseBase {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private RegisterResidentKioskResponse.RegisterKioskResults RegisterKioskResultField;
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public RegisterResidentKioskResponse.RegisterKioskResults RegisterKioskResult {
            get {
                return this.RegisterKioskResultField;
            }
            set {
                if ((this.RegisterKioskResultField.Equals(value) != true)) {
                    this.RegisterKioskResultField = value;
                    this.RaisePropertyChanged("RegisterKioskResult");
                }
            }
        }
        
        [System.Runtime.Serialization.DataContractAttribute(Name="RegisterResidentKioskResponse.RegisterKioskResults", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
        public enum RegisterKioskResults : int {
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            Success = 0,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            Failure = 1,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            KioskAlreadyExists = 2,
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ActivateResidentSubscriptionResult", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
    [System.SerializableAttribute()]
    public class ActivateResidentSubscriptionResult : libDraneTia.ResidentKioskSvc.ResponseBase {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private ActivateResidentSubscriptionResult.ActivateResults ActivateResultField;
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ActivateResidentSubscriptionResult.ActivateResults ActivateResult {
            get {
                return this.ActivateResultField;
            }
            set {
                if ((this.ActivateResultField.Equals(value) != true)) {
                    this.ActivateResultField = value;
                    this.RaisePropertyChanged("ActivateResult");
                }
            }
        }
        
        [System.Runtime.Serialization.DataContractAttribute(Name="ActivateResidentSubscriptionResult.ActivateResults", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
        public enum ActivateResults : int {
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            Success = 0,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            Failure = 1,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            InsufficientFunds = 2,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            AlreadyActive = 4,
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="CancelSubscriptionResponse", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
    [System.SerializableAttribute()]
    public class CancelSubscriptionResponse : libDraneTia.ResidentKioskSvc.ResponseBase {
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="CheckContactStatusResponse", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
    [System.SerializableAttribute()]
    public class CheckContactStatusResponse : libDraneTia.ResidentKioskSvc.ResponseBase {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private CheckContactStatusResponse.CheckContactResponses CheckContactResponseField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private libDraneTia.ResidentKioskSvc.clContact ContactField;
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public CheckContactStatusResponse.CheckContactResponses CheckContactResponse {
            get {
                return this.CheckContactResponseField;
            }
            set {
                if ((this.CheckContactResponseField.Equals(value) != true)) {
                    this.CheckContactResponseField = value;
                    this.RaisePropertyChanged("CheckContactResponse");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public libDraneTia.ResidentKioskSvc.clContact Contact {
            get {
                return this.ContactField;
            }
            set {
                if ((object.ReferenceEquals(this.ContactField, value) != true)) {
                    this.ContactField = value;
                    this.RaisePropertyChanged("Contact");
                }
            }
        }
        
        [System.Runtime.Serialization.DataContractAttribute(Name="CheckContactStatusResponse.CheckContactResponses", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
        public enum CheckContactResponses : int {
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            ContactNotApproved = 0,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            ContactApproved = 1,
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ResidentCreateNewContactResponse", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
    [System.SerializableAttribute()]
    public class ResidentCreateNewContactResponse : libDraneTia.ResidentKioskSvc.ResponseBase {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private ResidentCreateNewContactResponse.CreateContactResults CreateContactResultField;
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ResidentCreateNewContactResponse.CreateContactResults CreateContactResult {
            get {
                return this.CreateContactResultField;
            }
            set {
                if ((this.CreateContactResultField.Equals(value) != true)) {
                    this.CreateContactResultField = value;
                    this.RaisePropertyChanged("CreateContactResult");
                }
            }
        }
        
        [System.Runtime.Serialization.DataContractAttribute(Name="ResidentCreateNewContactResponse.CreateContactResults", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
        public enum CreateContactResults : int {
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            ContactRequested = 0,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            ContactAlreadyRequested = 1,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            ContactNotApproved = 2,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            ContactAlreadyExists = 3,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            ContactNameNotFound = 4,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            ContactHasNotResponded = 5,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            ContactRejectsAll = 6,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            EmailDisabled = 7,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            ContactBlacklisted = 8,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            ContactNotPrivilegedWithCommunicationRestriction = 9,
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ResidentUpdateResponse", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
    [System.SerializableAttribute()]
    public class ResidentUpdateResponse : libDraneTia.ResidentKioskSvc.ResponseBase {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private ResidentUpdateResponse.ResidentUpdateResults ResidentUpdateResultField;
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ResidentUpdateResponse.ResidentUpdateResults ResidentUpdateResult {
            get {
                return this.ResidentUpdateResultField;
            }
            set {
                if ((this.ResidentUpdateResultField.Equals(value) != true)) {
                    this.ResidentUpdateResultField = value;
                    this.RaisePropertyChanged("ResidentUpdateResult");
                }
            }
        }
        
        [System.Runtime.Serialization.DataContractAttribute(Name="ResidentUpdateResponse.ResidentUpdateResults", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
        public enum ResidentUpdateResults : int {
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            UpdateFailed = 0,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            Success = 1,
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="GetMailListingResult", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
    [System.SerializableAttribute()]
    public class GetMailListingResult : libDraneTia.ResidentKioskSvc.ResponseBase {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool EmailIsEnabledField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime ResultDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int TotalNumberOfAvailableMessagesField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private libDraneTia.ResidentKioskSvc.WSEntityMessage[] WSMessagesField;
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool EmailIsEnabled {
            get {
                return this.EmailIsEnabledField;
            }
            set {
                if ((this.EmailIsEnabledField.Equals(value) != true)) {
                    this.EmailIsEnabledField = value;
                    this.RaisePropertyChanged("EmailIsEnabled");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime ResultDate {
            get {
                return this.ResultDateField;
            }
            set {
                if ((this.ResultDateField.Equals(value) != true)) {
                    this.ResultDateField = value;
                    this.RaisePropertyChanged("ResultDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int TotalNumberOfAvailableMessages {
            get {
                return this.TotalNumberOfAvailableMessagesField;
            }
            set {
                if ((this.TotalNumberOfAvailableMessagesField.Equals(value) != true)) {
                    this.TotalNumberOfAvailableMessagesField = value;
                    this.RaisePropertyChanged("TotalNumberOfAvailableMessages");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public libDraneTia.ResidentKioskSvc.WSEntityMessage[] WSMessages {
            get {
                return this.WSMessagesField;
            }
            set {
                if ((object.ReferenceEquals(this.WSMessagesField, value) != true)) {
                    this.WSMessagesField = value;
                    this.RaisePropertyChanged("WSMessages");
                }
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="GetEntityMessageResponse", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
    [System.SerializableAttribute()]
    public class GetEntityMessageResponse : libDraneTia.ResidentKioskSvc.ResponseBase {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private GetEntityMessageResponse.GetEntityMessageResults GetEntityMessageResultField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private libDraneTia.ResidentKioskSvc.WSEntityMessage MessageField;
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public GetEntityMessageResponse.GetEntityMessageResults GetEntityMessageResult {
            get {
                return this.GetEntityMessageResultField;
            }
            set {
                if ((this.GetEntityMessageResultField.Equals(value) != true)) {
                    this.GetEntityMessageResultField = value;
                    this.RaisePropertyChanged("GetEntityMessageResult");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public libDraneTia.ResidentKioskSvc.WSEntityMessage Message {
            get {
                return this.MessageField;
            }
            set {
                if ((object.ReferenceEquals(this.MessageField, value) != true)) {
                    this.MessageField = value;
                    this.RaisePropertyChanged("Message");
                }
            }
        }
        
        [System.Runtime.Serialization.DataContractAttribute(Name="GetEntityMessageResponse.GetEntityMessageResults", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
        public enum GetEntityMessageResults : int {
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            Success = 0,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            MessageNotFound = 1,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            MessageRecipientMismatch = 2,
            
            [System.Runtime.Serialization.EnumMemberAttribute()]
            EmailDisabled = 3,
        }
    }
}
