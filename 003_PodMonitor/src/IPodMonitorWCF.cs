/*
 * Declares the WCF contract that clients use to report shell status, toggle IE and the update
 * service, check the network and read a temperature.
 */
namespace PodMonitor
{
    using System;
    using System.Collections.Generic;
    using System.ServiceModel;
    [ServiceContract]
    public interface IPodMonitorWCF
    {
        /// <summary>
        /// Only members marked OperationContract are exposed by WCF, and every method in this
        /// interface carries one.
        /// </summary>
        [OperationContract]
        bool ShellCheckIn();
        [OperationContract]
        bool ShellLoaded();
        [OperationContract]
        bool ShellBrowserLoaded();
        [OperationContract]
        bool TabletMonitorIsOff(bool flag);
        [OperationContract]
        bool DisableUpdateService();
        [OperationContract]
        void EnableIE();
        [OperationContract]
        void DisableIE();
        [OperationContract]
        bool CheckNetworkStatus(Guid KioskGuid, List<string> websites);
        [OperationContract]
        float GetTemperature();
    }
}
