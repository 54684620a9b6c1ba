// Stand-in of the servers that the kiosk talks to. They are not ours: this program serves, on
// loopback, only the operations that the project's code calls, each server on its own port,
// and prints one line for each call it receives.
//
//   mono StandIn.exe [--package FILE.zip --version TARGET] [--tablet] [--pulse MS,START,DATA,CHECKSUM]
//
// --package gives an update package that waits for every kiosk until it runs at TARGET.
// --tablet makes GetTabletSettings answer that the kiosk is a tablet with sleep enabled.
// --pulse sets the pulse settings of each pod check-in (default 1000,1110,6,2).
using System;
using System.IO;
using System.ServiceModel;
using System.Threading;

namespace StandIn
{
    public static class Program
    {
        public static void Main(string[] args)
        {
            for (int i = 0; i < args.Length; i++)
            {
                switch (args[i])
                {
                    case "--package": SoftwareUpdateServer.Package = File.ReadAllBytes(args[++i]); break;
                    case "--version": SoftwareUpdateServer.TargetVersion = args[++i]; break;
                    case "--tablet": SoftwareUpdateServer.Tablet = true; break;
                    case "--pulse":
                        string[] pulse = args[++i].Split(',');
                        PodUpdateServer.Settings = new PodMonitor.ServiceReference1.wsGlobalKioskSettings { PulseLength = int.Parse(pulse[0]), PulseCodeStartPattern = pulse[1], PulseCodeDataBits = int.Parse(pulse[2]), PulseCodeChecksumBits = int.Parse(pulse[3]) };
                        break;
                }
            }
            Start();
            Print("stand-in servers ready");
            Thread.Sleep(Timeout.Infinite);
        }

        private static bool started;

        /// <summary>Opens every stand-in server once; later calls do nothing.</summary>
        public static void Start()
        {
            if (started) return;
            started = true;
            Open(typeof(SoftwareUpdateServer), typeof(ISoftwareUpdateService), new WSHttpBinding(SecurityMode.None), "http://localhost:24010/SoftwareUpdateService");
            Open(typeof(PodUpdateServer), typeof(PodMonitor.ServiceReference1.IPodUpdateService), new BasicHttpBinding(), "http://localhost:24011/PodUpdateService");
            Open(typeof(ResidentKioskServer), typeof(IResidentKioskServer), new BasicHttpBinding(), "http://localhost:24012/ResidentKiosk");
            Open(typeof(TabletStationServer), typeof(PodMonitor.TabletStationWS.TabletStationService1Soap), new BasicHttpBinding(), "http://localhost:24013/TabletStationService1");
        }

        private static void Open(Type service, Type contract, System.ServiceModel.Channels.Binding binding, string address)
        {
            var host = new ServiceHost(service);
            host.AddServiceEndpoint(contract, binding, address);
            host.Open();
        }

        public static void Print(string line)
        {
            Console.WriteLine(DateTime.Now.ToString("HH:mm:ss") + " " + line);
        }
    }
}
