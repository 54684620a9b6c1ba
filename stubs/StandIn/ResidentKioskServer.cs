// Stand-in of the resident kiosk server (port 24012): the two operations that the project
// calls, with ResidentKiosk's contract name, namespace and actions. Each records what it gets.
using System;
using System.Collections.Generic;
using System.ServiceModel;
using libDraneTia.ResidentKioskSvc;

namespace StandIn
{
    [ServiceContract(Namespace = "", Name = "ResidentKiosk")]
    public interface IResidentKioskServer
    {
        [OperationContract(Action = "urn:ResidentKiosk/ReportNetworkStatus", ReplyAction = "urn:ResidentKiosk/ReportNetworkStatusResponse")]
        GenericResponse ReportNetworkStatus(Guid KioskGUID, KioskNetworkStatusNetworkStatusEnum NetworkStatus);

        [OperationContract(Action = "urn:ResidentKiosk/CreateAdminNotification", ReplyAction = "urn:ResidentKiosk/CreateAdminNotificationResponse")]
        CreateAdminNotificationResponse CreateAdminNotification(Guid LoginTicket, AdminNotificationNotificationTypes NotificationType, Guid KioskGuid, string Message);
    }

    [ServiceBehavior(InstanceContextMode = InstanceContextMode.Single)]
    public class ResidentKioskServer : IResidentKioskServer
    {
        public static readonly List<string> Received = new List<string>();

        private static void Record(string call)
        {
            lock (Received) Received.Add(call);
            Program.Print(call);
        }

        public GenericResponse ReportNetworkStatus(Guid KioskGUID, KioskNetworkStatusNetworkStatusEnum NetworkStatus)
        {
            Record("ReportNetworkStatus " + KioskGUID + " " + NetworkStatus);
            return new GenericResponse { ResponseCode = ResponseBase.ResponseCodes.Success };
        }

        public CreateAdminNotificationResponse CreateAdminNotification(Guid LoginTicket, AdminNotificationNotificationTypes NotificationType, Guid KioskGuid, string Message)
        {
            Record("CreateAdminNotification " + NotificationType + " " + KioskGuid + " " + Message);
            return new CreateAdminNotificationResponse { ResponseCode = ResponseBase.ResponseCodes.Success, Response = CreateAdminNotificationResponse.Responses.CreateSuccess };
        }
    }
}
