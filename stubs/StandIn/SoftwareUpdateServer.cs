// Stand-in of the software update server (port 24010). It keeps each kiosk's state by its
// Identifier and walks one update package through the operations of the update cycle.
using System;
using System.Collections.Generic;
using System.ServiceModel;
using libUpdate.SoftwareUpdateService;

namespace StandIn
{
    /// <summary>The server's side of the client's ISoftwareUpdateService, with the same
    /// contract name, namespace and (default) actions.</summary>
    [ServiceContract]
    public interface ISoftwareUpdateService
    {
        [OperationContract] wsUpdateResponse CheckForUpdate(string Token, int Type, string Identifier, string Version);
        [OperationContract] wsUpdateGetOperationResponse GetCurrentOperation(string Token, int Type, string Identifier);
        [OperationContract] wsUpdateOperationCompleteReponse OperationComplete(string Token, int Type, string Identifier, int Operation);
        [OperationContract] wsUpdateVerificationReponse VerifyUpdate(string Token, int Type, string Identifier, string Version);
        [OperationContract] wsUpdateTabletSettings GetTabletSettings(string Token, int Type, string Identifier);
        [OperationContract] wsUpdateVersionResponse UpdateCurrentVersion(string Token, int Type, string Identifier, string Version);
        [OperationContract] wsRefurbishResponse RefurbishKiosk(string Token, string OldGuid, string ComputerName);
    }

    /// <summary>Operations in the order the update cycle walks them.</summary>
    public enum Operation { Nothing, InitialCallOnBoot, UpdateDownloadComplete, CloseApplications, UpdateSoftware, UpdateFailed }

    public class Kiosk
    {
        public string Version;
        public bool Updated;
        public Operation Current = Operation.InitialCallOnBoot;
        public List<Operation> Completed = new List<Operation>();
        public string MovedAs;
    }

    [ServiceBehavior(InstanceContextMode = InstanceContextMode.Single, ConcurrencyMode = ConcurrencyMode.Single)]
    public class SoftwareUpdateServer : ISoftwareUpdateService
    {
        public static byte[] Package;
        public static string TargetVersion;
        public static bool Tablet;
        public static readonly Dictionary<string, Kiosk> Kiosks = new Dictionary<string, Kiosk>();

        public static Kiosk KioskOf(string identifier)
        {
            lock (Kiosks)
            {
                Kiosk kiosk;
                if (!Kiosks.TryGetValue(identifier ?? "", out kiosk)) Kiosks[identifier ?? ""] = kiosk = new Kiosk();
                return kiosk;
            }
        }

        private static bool Waiting(Kiosk kiosk)
        {
            return Package != null && !kiosk.Updated;
        }

        public wsUpdateVersionResponse UpdateCurrentVersion(string Token, int Type, string Identifier, string Version)
        {
            Program.Print("UpdateCurrentVersion " + Identifier + " " + Version);
            KioskOf(Identifier).Version = Version;
            return new wsUpdateVersionResponse { Success = true };
        }

        public wsUpdateGetOperationResponse GetCurrentOperation(string Token, int Type, string Identifier)
        {
            var kiosk = KioskOf(Identifier);
            var operation = Waiting(kiosk) ? kiosk.Current : Operation.Nothing;
            Program.Print("GetCurrentOperation " + Identifier + " -> " + operation);
            return new wsUpdateGetOperationResponse { Success = true, Operation = (int)operation };
        }

        public wsUpdateResponse CheckForUpdate(string Token, int Type, string Identifier, string Version)
        {
            bool send = Package != null && Version != TargetVersion;
            Program.Print("CheckForUpdate " + Identifier + " " + Version + " -> " + (send ? Package.Length + " bytes" : "no file"));
            return new wsUpdateResponse { Success = true, File = send ? Package : new byte[0] };
        }

        public wsUpdateOperationCompleteReponse OperationComplete(string Token, int Type, string Identifier, int Operation)
        {
            var kiosk = KioskOf(Identifier);
            var operation = (Operation)Operation;
            Program.Print("OperationComplete " + Identifier + " " + operation);
            kiosk.Completed.Add(operation);
            kiosk.Current = operation;
            if (operation == StandIn.Operation.UpdateFailed) kiosk.Updated = true;
            return new wsUpdateOperationCompleteReponse { Success = true };
        }

        public wsUpdateVerificationReponse VerifyUpdate(string Token, int Type, string Identifier, string Version)
        {
            var kiosk = KioskOf(Identifier);
            bool verified = Version == TargetVersion;
            Program.Print("VerifyUpdate " + Identifier + " " + Version + " -> " + (verified ? "verified" : "not verified"));
            if (verified)
            {
                kiosk.Updated = true;
                kiosk.Current = StandIn.Operation.Nothing;
            }
            return new wsUpdateVerificationReponse { Success = verified, Message = verified ? "" : "Version " + Version + " is not " + TargetVersion };
        }

        public wsUpdateTabletSettings GetTabletSettings(string Token, int Type, string Identifier)
        {
            Program.Print("GetTabletSettings " + Identifier);
            return new wsUpdateTabletSettings { IsTablet = Tablet, facSleepEnabled = Tablet, tabSleepEnabled = Tablet };
        }

        public wsRefurbishResponse RefurbishKiosk(string Token, string OldGuid, string ComputerName)
        {
            Guid guid;
            string refused = !Guid.TryParse(OldGuid, out guid) || guid == Guid.Empty ? "OldGuid " + OldGuid + " is not a kiosk GUID"
                : string.IsNullOrEmpty(ComputerName) ? "ComputerName is empty" : null;
            Program.Print("RefurbishKiosk " + OldGuid + " " + ComputerName + " -> " + (refused ?? "moved to the temporary facility"));
            if (refused == null) KioskOf(OldGuid).MovedAs = ComputerName;
            return new wsRefurbishResponse { Success = refused == null, Message = refused ?? "Kiosk moved to the temporary facility." };
        }
    }
}
