/*
 * Declares the client-side SOAP contract for a tablet station web service, along with the status
 * codes that its data contract serializes under the tempuri.org namespace. The one operation sends
 * a wrapped request and gets back a wrapped response.
 */
namespace PodMonitor.TabletStationWS
{
    using System;
    using System.CodeDom.Compiler;
    using System.Runtime.Serialization;
    using System.ServiceModel;
    /// <summary>
    /// EnumMember without a Value serializes each code by its member name, so renaming a member
    /// changes the wire format; OK is zero, the enum default.
    /// </summary>
    [DataContract(Name="ServiceStatusCodes", Namespace="http://tempuri.org/"), GeneratedCode("System.Runtime.Serialization", "4.0.0.0")]
    public enum ServiceStatusCodes
    {
        [EnumMember]
        OK = 0,
        [EnumMember]
        INVALID_SERVICE_CREDENTIALS = 1,
        [EnumMember]
        UNKNOWN_TABLET_STATION = 2,
        [EnumMember]
        UNKNOWN_KIOSK = 3,
        [EnumMember]
        INCORRECT_RESIDENT_PIN = 4,
        [EnumMember]
        INVALID_TABLET_STATION_BAY = 5,
        [EnumMember]
        RESIDENT_RESTRICTED = 6,
        [EnumMember]
        RESIDENT_HAS_TABLET = 7,
        [EnumMember]
        INVALID_SERVICE_PARAMETER = 8,
        [EnumMember]
        TABLET_UNAVAILABLE = 9,
        [EnumMember]
        SERVICE_ERROR = 10
    }
    [ServiceContract(ConfigurationName="TabletStationWS.TabletStationService1Soap"), GeneratedCode("System.ServiceModel", "4.0.0.0")]
    public interface TabletStationService1Soap
    {
        [OperationContract(Action="http://tempuri.org/ProcessPulseCode", ReplyAction="*")]
        ProcessPulseCodeResponse ProcessPulseCode(ProcessPulseCodeRequest1 request);
    }
}
