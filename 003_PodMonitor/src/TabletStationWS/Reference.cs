/*
 * Carries one pulse code from this kiosk to a tablet station over WCF and brings back a status
 * code. A caller fills a ProcessPulseCodeRequest with the kiosk GUID and the pulse code as
 * strings, then wraps it in ProcessPulseCodeRequest1. It passes that wrapper to the client's
 * ProcessPulseCode. The reply arrives as ProcessPulseCodeResponse, whose ProcessPulseCodeResult
 * holds a ServiceResponse with the StatusCode. The two wrapper classes set the message's outer
 * element names, while the two data contracts describe its content.
 */
namespace PodMonitor.TabletStationWS
{
    using System;
    using System.CodeDom.Compiler;
    using System.ComponentModel;
    using System.Diagnostics;
    using System.Runtime.Serialization;
    using System.ServiceModel;

    /// <summary>
    /// What the kiosk sends the tablet station: its GUID and the bits of a pulse code.
    /// </summary>
    [DebuggerStepThrough, GeneratedCode("System.Runtime.Serialization", "4.0.0.0")]
    [DataContract(Name="ProcessPulseCodeRequest", Namespace="http://tempuri.org/"), Serializable]
    public partial class ProcessPulseCodeRequest : object, IExtensibleDataObject, INotifyPropertyChanged
    {
        [NonSerialized]
        private ExtensionDataObject extensionDataField;

        /// <summary>
        /// A string, not a Guid, so the client checks no format and sends whatever text it is
        /// given.
        /// </summary>
        [OptionalField]
        private string KioskGuidField;

        [OptionalField]
        private string PulseCodeField;

        [Browsable(false)]
        public ExtensionDataObject ExtensionData
        {
            get { return this.extensionDataField; }
            set { this.extensionDataField = value; }
        }

        /// <summary>
        /// EmitDefaultValue=false leaves a null KioskGuid out of the message instead of sending a
        /// nil element; having no Order, it is written before PulseCode.
        /// </summary>
        [DataMember(EmitDefaultValue=false)]
        public string KioskGuid
        {
            get { return this.KioskGuidField; }
            set
            {
                if (object.ReferenceEquals(this.KioskGuidField, value) != true)
                {
                    this.KioskGuidField = value;
                    this.RaisePropertyChanged("KioskGuid");
                }
            }
        }

        /// <summary>
        /// Order=1 places this after KioskGuid; a null code is left out, just as a null KioskGuid
        /// is.
        /// </summary>
        [DataMember(EmitDefaultValue=false, Order=1)]
        public string PulseCode
        {
            get { return this.PulseCodeField; }
            set
            {
                // Compared by reference, so an equal code held in another string instance still
                // raises PropertyChanged.
                if (object.ReferenceEquals(this.PulseCodeField, value) != true)
                {
                    this.PulseCodeField = value;
                    this.RaisePropertyChanged("PulseCode");
                }
            }
        }

        public event PropertyChangedEventHandler PropertyChanged;

        protected void RaisePropertyChanged(string propertyName)
        {
            PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            if (propertyChanged != null)
            {
                propertyChanged(this, new PropertyChangedEventArgs(propertyName));
            }
        }
    }

    /// <summary>
    /// The tablet station's answer, with its status code.
    /// </summary>
    [DebuggerStepThrough, GeneratedCode("System.Runtime.Serialization", "4.0.0.0")]
    [DataContract(Name="ServiceResponse", Namespace="http://tempuri.org/"), Serializable]
    public partial class ServiceResponse : object, IExtensibleDataObject, INotifyPropertyChanged
    {
        [NonSerialized]
        private ExtensionDataObject extensionDataField;

        /// <summary>
        /// OptionalField matters only to [Serializable] formatter deserialization; on the wire,
        /// StatusCode is required, as its DataMember states.
        /// </summary>
        [OptionalField]
        private ServiceStatusCodes StatusCodeField;

        [Browsable(false)]
        public ExtensionDataObject ExtensionData
        {
            get { return this.extensionDataField; }
            set { this.extensionDataField = value; }
        }

        /// <summary>
        /// IsRequired=true makes deserializing a ServiceResponse without StatusCode throw a
        /// SerializationException, instead of leaving the enum at its zero value.
        /// </summary>
        [DataMember(IsRequired=true)]
        public ServiceStatusCodes StatusCode
        {
            get { return this.StatusCodeField; }
            set
            {
                if (this.StatusCodeField.Equals(value) != true)
                {
                    this.StatusCodeField = value;
                    this.RaisePropertyChanged("StatusCode");
                }
            }
        }

        public event PropertyChangedEventHandler PropertyChanged;

        protected void RaisePropertyChanged(string propertyName)
        {
            PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            if (propertyChanged != null)
            {
                propertyChanged(this, new PropertyChangedEventArgs(propertyName));
            }
        }
    }

    [DebuggerStepThrough, GeneratedCode("System.ServiceModel", "4.0.0.0"), EditorBrowsable(EditorBrowsableState.Advanced)]
    [MessageContract(WrapperName="ProcessPulseCode", WrapperNamespace="http://tempuri.org/", IsWrapped=true)]
    public partial class ProcessPulseCodeRequest1
    {
        /// <summary>
        /// The request goes as the only body part inside the ProcessPulseCode wrapper element, and
        /// that inner element takes this field's name.
        /// </summary>
        [MessageBodyMember(Namespace="http://tempuri.org/", Order=0)]
        public ProcessPulseCodeRequest request;

        public ProcessPulseCodeRequest1()
        {
        }

        public ProcessPulseCodeRequest1(ProcessPulseCodeRequest request)
        {
            this.request = request;
        }
    }

    [DebuggerStepThrough, GeneratedCode("System.ServiceModel", "4.0.0.0"), EditorBrowsable(EditorBrowsableState.Advanced)]
    [MessageContract(WrapperName="ProcessPulseCodeResponse", WrapperNamespace="http://tempuri.org/", IsWrapped=true)]
    public partial class ProcessPulseCodeResponse
    {
        /// <summary>
        /// Callers reach the status through ProcessPulseCodeResult.StatusCode; the body element's
        /// name comes from this field's name.
        /// </summary>
        [MessageBodyMember(Namespace="http://tempuri.org/", Order=0)]
        public ServiceResponse ProcessPulseCodeResult;

        public ProcessPulseCodeResponse()
        {
        }

        public ProcessPulseCodeResponse(ServiceResponse ProcessPulseCodeResult)
        {
            this.ProcessPulseCodeResult = ProcessPulseCodeResult;
        }
    }

    [DebuggerStepThrough, GeneratedCode("System.ServiceModel", "4.0.0.0")]
    public partial class TabletStationService1SoapClient : ClientBase<TabletStationService1Soap>, TabletStationService1Soap
    {
        /// <summary>
        /// This is the only constructor, so the application configuration must hold an endpoint
        /// with this name, or construction throws.
        /// </summary>
        public TabletStationService1SoapClient(string endpointConfigurationName) :
                base(endpointConfigurationName)
        {
        }

        /// <summary>
        /// Blocks until the reply arrives or the binding's send timeout passes, in which case it
        /// throws a TimeoutException.
        /// </summary>
        public ProcessPulseCodeResponse ProcessPulseCode(ProcessPulseCodeRequest1 request)
        {
            return base.Channel.ProcessPulseCode(request);
        }
    }
}
