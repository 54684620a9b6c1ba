// Stand-ins of the pod update server (port 24011) and of the tablet station server (port
// 24013), serving the contracts of PodMonitor's own clients.
using System;
using System.Collections.Generic;
using System.ServiceModel;
using PodMonitor.ServiceReference1;
using PodMonitor.TabletStationWS;

namespace StandIn
{
    [ServiceBehavior(InstanceContextMode = InstanceContextMode.Single)]
    public class PodUpdateServer : IPodUpdateService
    {
        /// <summary>The pulse settings that every check-in answers with.</summary>
        public static wsGlobalKioskSettings Settings = new wsGlobalKioskSettings { PulseLength = 1000, PulseCodeStartPattern = "1110", PulseCodeDataBits = 6, PulseCodeChecksumBits = 2 };
        public static readonly List<string> Received = new List<string>();

        private static wsGlobalKioskSettings Answer(string call)
        {
            lock (Received) Received.Add(call);
            Program.Print(call);
            return Settings;
        }

        public wsGlobalKioskSettings ServiceCheckin(string SecurityToken, Guid KioskGuid)
        {
            return Answer("ServiceCheckin " + KioskGuid);
        }

        public wsGlobalKioskSettings ServiceCheckinWithDiskSpace(string SecurityToken, Guid KioskGuid, double TotalDiskSizeInGB, double FreeDiskSizeInGB)
        {
            return Answer(string.Format("ServiceCheckinWithDiskSpace {0} {1:N1}GB free of {2:N1}GB", KioskGuid, FreeDiskSizeInGB, TotalDiskSizeInGB));
        }

        public wsPodFacilityDetailsResponse GetCodeForKiosk(string SecurityToken, Guid KioskGUID)
        {
            throw new NotSupportedException("The kiosk doesn't call GetCodeForKiosk.");
        }
    }

    [ServiceBehavior(InstanceContextMode = InstanceContextMode.Single)]
    public class TabletStationServer : TabletStationService1Soap
    {
        /// <summary>The station bays, by the pulse code (data and checksum bits) that each sends.</summary>
        public static readonly Dictionary<string, string> Bays = new Dictionary<string, string> { { "10100101", "station 1, bay 1" }, { "11001010", "station 1, bay 2" } };
        public static readonly List<string> Received = new List<string>();

        public ProcessPulseCodeResponse ProcessPulseCode(ProcessPulseCodeRequest1 request)
        {
            string code = request.request.PulseCode ?? "", bay;
            Guid kiosk;
            ServiceStatusCodes status =
                !Guid.TryParse(request.request.KioskGuid, out kiosk) || kiosk == Guid.Empty ? ServiceStatusCodes.UNKNOWN_KIOSK
                : code.Length != PodUpdateServer.Settings.PulseCodeDataBits + PodUpdateServer.Settings.PulseCodeChecksumBits ? ServiceStatusCodes.INVALID_SERVICE_PARAMETER
                : Bays.TryGetValue(code, out bay) ? ServiceStatusCodes.OK : ServiceStatusCodes.UNKNOWN_TABLET_STATION;
            string call = "ProcessPulseCode " + request.request.KioskGuid + " " + code + " -> " + status;
            lock (Received) Received.Add(call);
            Program.Print(call);
            return new ProcessPulseCodeResponse(new ServiceResponse { StatusCode = status });
        }
    }
}
