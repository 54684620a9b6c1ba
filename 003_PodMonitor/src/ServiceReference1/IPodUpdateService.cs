/*
 * Declares the client-side contract for a remote update service, bound to endpoint configuration
 * by the name ServiceReference1.IPodUpdateService. Each call passes a security token string and a
 * kiosk Guid; one call returns facility details, and two return global kiosk settings.
 */
namespace PodMonitor.ServiceReference1
{
    using System;
    using System.CodeDom.Compiler;
    using System.ServiceModel;
    [ServiceContract(ConfigurationName="ServiceReference1.IPodUpdateService"), GeneratedCode("System.ServiceModel", "4.0.0.0")]
    public interface IPodUpdateService
    {
        [OperationContract(Action="http://tempuri.org/IPodUpdateService/GetCodeForKiosk", ReplyAction="http://tempuri.org/IPodUpdateService/GetCodeForKioskResponse")]
        wsPodFacilityDetailsResponse GetCodeForKiosk(string SecurityToken, Guid KioskGUID);

        [OperationContract(Action="http://tempuri.org/IPodUpdateService/ServiceCheckin", ReplyAction="http://tempuri.org/IPodUpdateService/ServiceCheckinResponse")]
        wsGlobalKioskSettings ServiceCheckin(string SecurityToken, Guid KioskGuid);

        /// <summary>
        /// Works like ServiceCheckin but also sends the total and free disk size, both as doubles
        /// in gigabytes.
        /// </summary>
        [OperationContract(Action="http://tempuri.org/IPodUpdateService/ServiceCheckinWithDiskSpace", ReplyAction="http://tempuri.org/IPodUpdateService/ServiceCheckinWithDiskSpaceResponse")]
        wsGlobalKioskSettings ServiceCheckinWithDiskSpace(string SecurityToken, Guid KioskGuid, double TotalDiskSizeInGB, double FreeDiskSizeInGB);
    }
}
