namespace PodMonitor
{
    using System;
    using System.Collections.Generic;
    using System.Threading.Tasks;

    /// <summary>
    /// The kiosk shell's way in: each operation hands on to Service1's static member of the same
    /// purpose. The bool operations answer true once they have handed on.
    /// </summary>
    public class PodMonitorWCF : IPodMonitorWCF
    {
        public bool ShellCheckIn()
        {
            Service1.ShellCheckIn = true;
            return true;
        }

        /// <summary>
        /// Starts the 60 s check that the shell's browser has loaded.
        /// </summary>
        public bool ShellLoaded()
        {
            Service1.ShellBrowserLoaded = false;
            return true;
        }

        public bool ShellBrowserLoaded()
        {
            Service1.ShellBrowserLoaded = true;
            return true;
        }

        public bool TabletMonitorIsOff(bool flag)
        {
            Service1.TabletMonitorIsOff(flag);
            return true;
        }

        public bool DisableUpdateService()
        {
            Service1.DisableUpdateService();
            return true;
        }

        public void EnableIE()
        {
            Service1.EnableIE();
        }

        public void DisableIE()
        {
            Service1.DisableIE();
        }

        /// <summary>
        /// Each site may take 30 s, so the check runs in the background and reports its result
        /// itself.
        /// </summary>
        public bool CheckNetworkStatus(Guid KioskGuid, List<string> websites)
        {
            Task.Run(() => Service1.AllWebsitesBlocked(KioskGuid, websites));
            return true;
        }

        public float GetTemperature()
        {
            return Service1.GetTemperature();
        }
    }
}
