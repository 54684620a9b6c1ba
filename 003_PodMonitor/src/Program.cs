using System.ServiceProcess;

namespace PodMonitor
{
    static class Program
    {
        /// <summary>
        /// The main entry point of the service.
        /// </summary>
        static void Main()
        {
            ServiceBase.Run(new ServiceBase[] { new Service1() });
        }
    }
}
