/*
 * Carries pod settings and facility replies between this service and a pod update server over WCF.
 * PodUpdateServiceClient passes each of its three calls unchanged to ClientBase's channel. The
 * channel serializes the arguments and deserializes the reply into wsGlobalKioskSettings or
 * wsPodFacilityDetailsResponse. Both reply types keep any element they do not name in
 * ExtensionData, and each typed setter raises PropertyChanged only when it sees a change.
 */
namespace PodMonitor.ServiceReference1
{
    using System;
    using System.CodeDom.Compiler;
    using System.ComponentModel;
    using System.Diagnostics;
    using System.Runtime.Serialization;
    using System.ServiceModel;

    /// <summary>
    /// The pod's settings, sent back by each check-in: the pulse code settings of the power line.
    /// </summary>
    [DebuggerStepThrough, GeneratedCode("System.Runtime.Serialization", "4.0.0.0")]
    [DataContract(Name="wsGlobalKioskSettings", Namespace="http://schemas.datacontract.org/2004/07/Services"), Serializable]
    public class wsGlobalKioskSettings : object, IExtensibleDataObject, INotifyPropertyChanged
    {
        /// <summary>
        /// Kept out of [Serializable] formatter copies, so such a copy drops the unknown elements
        /// that ExtensionData held; the data contract serializer reaches them through the property
        /// instead.
        /// </summary>
        [NonSerialized]
        private ExtensionDataObject extensionDataField;

        /// <summary>
        /// OptionalField lets formatter deserialization of a stream that lacks this field succeed,
        /// leaving it at 0.
        /// </summary>
        [OptionalField]
        private int PulseCodeChecksumBitsField;

        [OptionalField]
        private int PulseCodeDataBitsField;

        [OptionalField]
        private string PulseCodeStartPatternField;

        [OptionalField]
        private int PulseLengthField;

        /// <summary>
        /// Holds the reply's elements that no data member names, so they survive a round trip
        /// through deserialize and serialize.
        /// </summary>
        [Browsable(false)]
        public ExtensionDataObject ExtensionData
        {
            get { return this.extensionDataField; }
            set { this.extensionDataField = value; }
        }

        /// <summary>
        /// A plain DataMember is optional on the wire, so a reply without it leaves 0; members
        /// without an Order are written in alphabetical order.
        /// </summary>
        [DataMember]
        public int PulseCodeChecksumBits
        {
            get { return this.PulseCodeChecksumBitsField; }
            set
            {
                // Compares by value: setting 6 when the field already holds 6 changes nothing and
                // raises no event.
                if (this.PulseCodeChecksumBitsField.Equals(value) != true)
                {
                    this.PulseCodeChecksumBitsField = value;
                    this.RaisePropertyChanged("PulseCodeChecksumBits");
                }
            }
        }

        [DataMember]
        public int PulseCodeDataBits
        {
            get { return this.PulseCodeDataBitsField; }
            set
            {
                if (this.PulseCodeDataBitsField.Equals(value) != true)
                {
                    this.PulseCodeDataBitsField = value;
                    this.RaisePropertyChanged("PulseCodeDataBits");
                }
            }
        }

        [DataMember]
        public string PulseCodeStartPattern
        {
            get { return this.PulseCodeStartPatternField; }
            set
            {
                // Compares references, not text. Assigning an equal string from another instance,
                // such as "1110" taken from a Split where the field holds the literal "1110",
                // still counts as a change and raises the event.
                if (object.ReferenceEquals(this.PulseCodeStartPatternField, value) != true)
                {
                    this.PulseCodeStartPatternField = value;
                    this.RaisePropertyChanged("PulseCodeStartPattern");
                }
            }
        }

        [DataMember]
        public int PulseLength
        {
            get { return this.PulseLengthField; }
            set
            {
                if (this.PulseLengthField.Equals(value) != true)
                {
                    this.PulseLengthField = value;
                    this.RaisePropertyChanged("PulseLength");
                }
            }
        }

        public event PropertyChangedEventHandler PropertyChanged;

        protected void RaisePropertyChanged(string propertyName)
        {
            // The handler is copied first, so a subscriber removed on another thread between the
            // null check and the call cannot cause a NullReferenceException.
            PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            if (propertyChanged != null)
            {
                propertyChanged(this, new PropertyChangedEventArgs(propertyName));
            }
        }
    }

    /// <summary>
    /// Declares no data members, so every element of a GetCodeForKiosk reply lands only in
    /// ExtensionData, and no typed property can read it.
    /// </summary>
    [DebuggerStepThrough, GeneratedCode("System.Runtime.Serialization", "4.0.0.0")]
    [DataContract(Name="wsPodFacilityDetailsResponse", Namespace="http://schemas.datacontract.org/2004/07/Services"), Serializable]
    public class wsPodFacilityDetailsResponse : object, IExtensibleDataObject, INotifyPropertyChanged
    {
        [NonSerialized]
        private ExtensionDataObject extensionDataField;

        [Browsable(false)]
        public ExtensionDataObject ExtensionData
        {
            get { return this.extensionDataField; }
            set { this.extensionDataField = value; }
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

    [DebuggerStepThrough, GeneratedCode("System.ServiceModel", "4.0.0.0")]
    public partial class PodUpdateServiceClient : ClientBase<IPodUpdateService>, IPodUpdateService
    {
        /// <summary>
        /// Takes the binding and address from the application configuration's endpoint for this
        /// contract; ClientBase throws when the configuration gives none or more than one.
        /// </summary>
        public PodUpdateServiceClient()
        {
        }

        public PodUpdateServiceClient(string endpointConfigurationName) :
                base(endpointConfigurationName)
        {
        }

        public PodUpdateServiceClient(string endpointConfigurationName, string remoteAddress) :
                base(endpointConfigurationName, remoteAddress)
        {
        }

        public PodUpdateServiceClient(string endpointConfigurationName, EndpointAddress remoteAddress) :
                base(endpointConfigurationName, remoteAddress)
        {
        }

        public PodUpdateServiceClient(System.ServiceModel.Channels.Binding binding, EndpointAddress remoteAddress) :
                base(binding, remoteAddress)
        {
        }

        /// <summary>
        /// Each method hands its arguments to the channel, which ClientBase opens on first use; a
        /// fault or a timeout comes back to the caller as an exception.
        /// </summary>
        public wsPodFacilityDetailsResponse GetCodeForKiosk(string SecurityToken, Guid KioskGUID)
        {
            return base.Channel.GetCodeForKiosk(SecurityToken, KioskGUID);
        }

        public wsGlobalKioskSettings ServiceCheckin(string SecurityToken, Guid KioskGuid)
        {
            return base.Channel.ServiceCheckin(SecurityToken, KioskGuid);
        }

        public wsGlobalKioskSettings ServiceCheckinWithDiskSpace(string SecurityToken, Guid KioskGuid, double TotalDiskSizeInGB, double FreeDiskSizeInGB)
        {
            // The disk sizes are sent exactly as the caller gives them; nothing here checks that
            // free space is at most the total or that either value is positive.
            return base.Channel.ServiceCheckinWithDiskSpace(SecurityToken, KioskGuid, TotalDiskSizeInGB, FreeDiskSizeInGB);
        }
    }
}
