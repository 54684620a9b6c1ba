namespace libDraneTia.ResidentKioskSvc {
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="WSFacility2", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
    [System.SerializableAttribute()]
    public partial class WSFacility2 : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CreditCardCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int EmailSubRateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string EmailTermsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string FacilityCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int FacilityIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private libDraneTia.ResidentKioskSvc.WSWorkflow[] GrievanceWorkflowsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string HandbookFilesUriField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int HandbookPagesField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private libDraneTia.ResidentKioskSvc.WSWorkflow[] InquiryWorkflowsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsActiveField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string NameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int OrientationVideoLengthField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string OrientationVideoUriField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string PREAVideoUriField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int PreaVideoLengthField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ProductImageExtensionField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ProductImageURLField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private libDraneTia.ResidentKioskSvc.LockdownProduct[] ProductsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Collections.Generic.Dictionary<string, string> ScheduleURLsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string StateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int VideoCallCostField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool VideoCallEnabledField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string VideoCallFlyerUriField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int VideoCallLengthField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string VideoCallTermsField;
        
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
        public string CreditCardCode {
            get {
                return this.CreditCardCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.CreditCardCodeField, value) != true)) {
                    this.CreditCardCodeField = value;
                    this.RaisePropertyChanged("CreditCardCode");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int EmailSubRate {
            get {
                return this.EmailSubRateField;
            }
            set {
                if ((this.EmailSubRateField.Equals(value) != true)) {
                    this.EmailSubRateField = value;
                    this.RaisePropertyChanged("EmailSubRate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string EmailTerms {
            get {
                return this.EmailTermsField;
            }
            set {
                if ((object.ReferenceEquals(this.EmailTermsField, value) != true)) {
                    this.EmailTermsField = value;
                    this.RaisePropertyChanged("EmailTerms");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string FacilityCode {
            get {
                return this.FacilityCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.FacilityCodeField, value) != true)) {
                    this.FacilityCodeField = value;
                    this.RaisePropertyChanged("FacilityCode");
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
        public libDraneTia.ResidentKioskSvc.WSWorkflow[] GrievanceWorkflows {
            get {
                return this.GrievanceWorkflowsField;
            }
            set {
                if ((object.ReferenceEquals(this.GrievanceWorkflowsField, value) != true)) {
                    this.GrievanceWorkflowsField = value;
                    this.RaisePropertyChanged("GrievanceWorkflows");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string HandbookFilesUri {
            get {
                return this.HandbookFilesUriField;
            }
            set {
                if ((object.ReferenceEquals(this.HandbookFilesUriField, value) != true)) {
                    this.HandbookFilesUriField = value;
                    this.RaisePropertyChanged("HandbookFilesUri");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int HandbookPages {
            get {
                return this.HandbookPagesField;
            }
            set {
                if ((this.HandbookPagesField.Equals(value) != true)) {
                    this.HandbookPagesField = value;
                    this.RaisePropertyChanged("HandbookPages");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public libDraneTia.ResidentKioskSvc.WSWorkflow[] InquiryWorkflows {
            get {
                return this.InquiryWorkflowsField;
            }
            set {
                if ((object.ReferenceEquals(this.InquiryWorkflowsField, value) != true)) {
                    this.InquiryWorkflowsField = value;
                    this.RaisePropertyChanged("InquiryWorkflows");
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
        public int OrientationVideoLength {
            get {
                return this.OrientationVideoLengthField;
            }
            set {
                if ((this.OrientationVideoLengthField.Equals(value) != true)) {
                    this.OrientationVideoLengthField = value;
                    this.RaisePropertyChanged("OrientationVideoLength");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string OrientationVideoUri {
            get {
                return this.OrientationVideoUriField;
            }
            set {
                if ((object.ReferenceEquals(this.OrientationVideoUriField, value) != true)) {
                    this.OrientationVideoUriField = value;
                    this.RaisePropertyChanged("OrientationVideoUri");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string PREAVideoUri {
            get {
                return this.PREAVideoUriField;
            }
            set {
                if ((object.ReferenceEquals(this.PREAVideoUriField, value) != true)) {
                    this.PREAVideoUriField = value;
                    this.RaisePropertyChanged("PREAVideoUri");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int PreaVideoLength {
            get {
                return this.PreaVideoLengthField;
            }
            set {
                if ((this.PreaVideoLengthField.Equals(value) != true)) {
                    this.PreaVideoLengthField = value;
                    this.RaisePropertyChanged("PreaVideoLength");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ProductImageExtension {
            get {
                return this.ProductImageExtensionField;
            }
            set {
                if ((object.ReferenceEquals(this.ProductImageExtensionField, value) != true)) {
                    this.ProductImageExtensionField = value;
                    this.RaisePropertyChanged("ProductImageExtension");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ProductImageURL {
            get {
                return this.ProductImageURLField;
            }
            set {
                if ((object.ReferenceEquals(this.ProductImageURLField, value) != true)) {
                    this.ProductImageURLField = value;
                    this.RaisePropertyChanged("ProductImageURL");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public libDraneTia.ResidentKioskSvc.LockdownProduct[] Products {
            get {
                return this.ProductsField;
            }
            set {
                if ((object.ReferenceEquals(this.ProductsField, value) != true)) {
                    this.ProductsField = value;
                    this.RaisePropertyChanged("Products");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Collections.Generic.Dictionary<string, string> ScheduleURLs {
            get {
                return this.ScheduleURLsField;
            }
            set {
                if ((object.ReferenceEquals(this.ScheduleURLsField, value) != true)) {
                    this.ScheduleURLsField = value;
                    this.RaisePropertyChanged("ScheduleURLs");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string State {
            get {
                return this.StateField;
            }
            set {
                if ((object.ReferenceEquals(this.StateField, value) != true)) {
                    this.StateField = value;
                    this.RaisePropertyChanged("State");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int VideoCallCost {
            get {
                return this.VideoCallCostField;
            }
            set {
                if ((this.VideoCallCostField.Equals(value) != true)) {
                    this.VideoCallCostField = value;
                    this.RaisePropertyChanged("VideoCallCost");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool VideoCallEnabled {
            get {
                return this.VideoCallEnabledField;
            }
            set {
                if ((this.VideoCallEnabledField.Equals(value) != true)) {
                    this.VideoCallEnabledField = value;
                    this.RaisePropertyChanged("VideoCallEnabled");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string VideoCallFlyerUri {
            get {
                return this.VideoCallFlyerUriField;
            }
            set {
                if ((object.ReferenceEquals(this.VideoCallFlyerUriField, value) != true)) {
                    this.VideoCallFlyerUriField = value;
                    this.RaisePropertyChanged("VideoCallFlyerUri");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int VideoCallLength {
            get {
                return this.VideoCallLengthField;
            }
            set {
                if ((this.VideoCallLengthField.Equals(value) != true)) {
                    this.VideoCallLengthField = value;
                    this.RaisePropertyChanged("VideoCallLength");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string VideoCallTerms {
            get {
                return this.VideoCallTermsField;
            }
            set {
                if ((object.ReferenceEquals(this.VideoCallTermsField, value) != true)) {
                    this.VideoCallTermsField = value;
                    this.RaisePropertyChanged("VideoCallTerms");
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
    [System.Runtime.Serialization.DataContractAttribute(Name="WSFacility3", Namespace="http://schemas.datacontract.org/2004/07/WebDeposits")]
    [System.SerializableAttribute()]
    public partial class WSFacility3 : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CreditCardCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int EmailSubRateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string EmailTermsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string FacilityCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string FacilityDocumentsUriField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int FacilityIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private libDraneTia.ResidentKioskSvc.WSWorkflow[] GrievanceWorkflowsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string HandbookFilesUriField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int HandbookPagesField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int HandbookPagesSpanishField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private libDraneTia.ResidentKioskSvc.WSWorkflow[] InquiryWorkflowsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsActiveField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsTempFacilityField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string NameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int OrientationVideoLengthField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string OrientationVideoUriField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string PREAVideoUriField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int PreaVideoLengthField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ProductImageExtensionField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ProductImageURLField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private libDraneTia.ResidentKioskSvc.LockdownProduct[] ProductsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ResidentImageUriField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Collections.Generic.Dictionary<string, string> ScheduleURLsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SpanishHandbookFilesUriField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SpanishOrientationVideoUriField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SpanishPREAVideoUriField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string StateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int VideoCallCostField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool VideoCallEnabledField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string VideoCallFlyerUriField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool VideoCallInvitesAllowedField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int VideoCallLengthField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string VideoCallTermsField;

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
        public string CreditCardCode {
            get {
                return this.CreditCardCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.CreditCardCodeField, value) != true)) {
                    this.CreditCardCodeField = value;
                    this.RaisePropertyChanged("CreditCardCode");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int EmailSubRate {
            get {
                return this.EmailSubRateField;
            }
            set {
                if ((this.EmailSubRateField.Equals(value) != true)) {
                    this.EmailSubRateField = value;
                    this.RaisePropertyChanged("EmailSubRate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string EmailTerms {
            get {
                return this.EmailTermsField;
            }
            set {
                if ((object.ReferenceEquals(this.EmailTermsField, value) != true)) {
                    this.EmailTermsField = value;
                    this.RaisePropertyChanged("EmailTerms");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string FacilityCode {
            get {
                return this.FacilityCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.FacilityCodeField, value) != true)) {
                    this.FacilityCodeField = value;
                    this.RaisePropertyChanged("FacilityCode");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string FacilityDocumentsUri {
            get {
                return this.FacilityDocumentsUriField;
            }
            set {
                if ((object.ReferenceEquals(this.FacilityDocumentsUriField, value) != true)) {
                    this.FacilityDocumentsUriField = value;
                    this.RaisePropertyChanged("FacilityDocumentsUri");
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
        public libDraneTia.ResidentKioskSvc.WSWorkflow[] GrievanceWorkflows {
            get {
                return this.GrievanceWorkflowsField;
            }
            set {
                if ((object.ReferenceEquals(this.GrievanceWorkflowsField, value) != true)) {
                    this.GrievanceWorkflowsField = value;
                    this.RaisePropertyChanged("GrievanceWorkflows");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string HandbookFilesUri {
            get {
                return this.HandbookFilesUriField;
            }
            set {
                if ((object.ReferenceEquals(this.HandbookFilesUriField, value) != true)) {
                    this.HandbookFilesUriField = value;
                    this.RaisePropertyChanged("HandbookFilesUri");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int HandbookPages {
            get {
                return this.HandbookPagesField;
            }
            set {
                if ((this.HandbookPagesField.Equals(value) != true)) {
                    this.HandbookPagesField = value;
                    this.RaisePropertyChanged("HandbookPages");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int HandbookPagesSpanish {
            get {
                return this.HandbookPagesSpanishField;
            }
            set {
                if ((this.HandbookPagesSpanishField.Equals(value) != true)) {
                    this.HandbookPagesSpanishField = value;
                    this.RaisePropertyChanged("HandbookPagesSpanish");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public libDraneTia.ResidentKioskSvc.WSWorkflow[] InquiryWorkflows {
            get {
                return this.InquiryWorkflowsField;
            }
            set {
                if ((object.ReferenceEquals(this.InquiryWorkflowsField, value) != true)) {
                    this.InquiryWorkflowsField = value;
                    this.RaisePropertyChanged("InquiryWorkflows");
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
        public bool IsTempFacility {
            get {
                return this.IsTempFacilityField;
            }
            set {
                if ((this.IsTempFacilityField.Equals(value) != true)) {
                    this.IsTempFacilityField = value;
                    this.RaisePropertyChanged("IsTempFacility");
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
        public int OrientationVideoLength {
            get {
                return this.OrientationVideoLengthField;
            }
            set {
                if ((this.OrientationVideoLengthField.Equals(value) != true)) {
                    this.OrientationVideoLengthField = value;
                    this.RaisePropertyChanged("OrientationVideoLength");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string OrientationVideoUri {
            get {
                return this.OrientationVideoUriField;
            }
            set {
                if ((object.ReferenceEquals(this.OrientationVideoUriField, value) != true)) {
                    this.OrientationVideoUriField = value;
                    this.RaisePropertyChanged("OrientationVideoUri");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string PREAVideoUri {
            get {
                return this.PREAVideoUriField;
            }
            set {
                if ((object.ReferenceEquals(this.PREAVideoUriField, value) != true)) {
                    this.PREAVideoUriField = value;
                    this.RaisePropertyChanged("PREAVideoUri");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int PreaVideoLength {
            get {
                return this.PreaVideoLengthField;
            }
            set {
                if ((this.PreaVideoLengthField.Equals(value) != true)) {
                    this.PreaVideoLengthField = value;
                    this.RaisePropertyChanged("PreaVideoLength");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ProductImageExtension {
            get {
                return this.ProductImageExtensionField;
            }
            set {
                if ((object.ReferenceEquals(this.ProductImageExtensionField, value) != true)) {
                    this.ProductImageExtensionField = value;
                    this.RaisePropertyChanged("ProductImageExtension");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ProductImageURL {
            get {
                return this.ProductImageURLField;
            }
            set {
                if ((object.ReferenceEquals(this.ProductImageURLField, value) != true)) {
                    this.ProductImageURLField = value;
                    this.RaisePropertyChanged("ProductImageURL");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public libDraneTia.ResidentKioskSvc.LockdownProduct[] Products {
            get {
                return this.ProductsField;
            }
            set {
                if ((object.ReferenceEquals(this.ProductsField, value) != true)) {
                    this.ProductsField = value;
                    this.RaisePropertyChanged("Products");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ResidentImageUri {
            get {
                return this.ResidentImageUriField;
            }
            set {
                if ((object.ReferenceEquals(this.ResidentImageUriField, value) != true)) {
                    this.ResidentImageUriField = value;
                    this.RaisePropertyChanged("ResidentImageUri");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Collections.Generic.Dictionary<string, string> ScheduleURLs {
            get {
                return this.ScheduleURLsField;
            }
            set {
                if ((object.ReferenceEquals(this.ScheduleURLsField, value) != true)) {
                    this.ScheduleURLsField = value;
                    this.RaisePropertyChanged("ScheduleURLs");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SpanishHandbookFilesUri {
            get {
                return this.SpanishHandbookFilesUriField;
            }
            set {
                if ((object.ReferenceEquals(this.SpanishHandbookFilesUriField, value) != true)) {
                    this.SpanishHandbookFilesUriField = value;
                    this.RaisePropertyChanged("SpanishHandbookFilesUri");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SpanishOrientationVideoUri {
            get {
                return this.SpanishOrientationVideoUriField;
            }
            set {
                if ((object.ReferenceEquals(this.SpanishOrientationVideoUriField, value) != true)) {
                    this.SpanishOrientationVideoUriField = value;
                    this.RaisePropertyChanged("SpanishOrientationVideoUri");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SpanishPREAVideoUri {
            get {
                return this.SpanishPREAVideoUriField;
            }
            set {
                if ((object.ReferenceEquals(this.SpanishPREAVideoUriField, value) != true)) {
                    this.SpanishPREAVideoUriField = value;
                    this.RaisePropertyChanged("SpanishPREAVideoUri");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string State {
            get {
                return this.StateField;
            }
            set {
                if ((object.ReferenceEquals(this.StateField, value) != true)) {
                    this.StateField = value;
                    this.RaisePropertyChanged("State");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int VideoCallCost {
            get {
                return this.VideoCallCostField;
            }
            set {
                if ((this.VideoCallCostField.Equals(value) != true)) {
                    this.VideoCallCostField = value;
                    this.RaisePropertyChanged("VideoCallCost");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool VideoCallEnabled {
            get {
                return this.VideoCallEnabledField;
            }
            set {
                if ((this.VideoCallEnabledField.Equals(value) != true)) {
                    this.VideoCallEnabledField = value;
                    this.RaisePropertyChanged("VideoCallEnabled");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string VideoCallFlyerUri {
            get {
                return this.VideoCallFlyerUriField;
            }
            set {
                if ((object.ReferenceEquals(this.VideoCallFlyerUriField, value) != true)) {
                    this.VideoCallFlyerUriField = value;
                    this.RaisePropertyChanged("VideoCallFlyerUri");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool VideoCallInvitesAllowed {
            get {
                return this.VideoCallInvitesAllowedField;
            }
            set {
                if ((this.VideoCallInvitesAllowedField.Equals(value) != true)) {
                    this.VideoCallInvitesAllowedField = value;
                    this.RaisePropertyChanged("VideoCallInvitesAllowed");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int VideoCallLength {
            get {
                return this.VideoCallLengthField;
            }
            set {
                if ((this.VideoCallLengthField.Equals(value) != true)) {
                    this.VideoCallLengthField = value;
                    this.RaisePropertyChanged("VideoCallLength");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string VideoCallTerms {
            get {
                return this.VideoCallTermsField;
            }
            set {
                if ((object.ReferenceEquals(this.VideoCallTermsField, value) != true)) {
                    this.VideoCallTermsField = value;
                    this.RaisePropertyChanged("VideoCallTerms");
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
}
