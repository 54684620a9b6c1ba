/*
 * Watches a kiosk tablet as a Windows service and reboots it when the shell, the logged-on user or
 * the network is not as expected. At start it adjusts boot settings, the audio limit and the
 * hardware, then leaves the rest to timers. A ten-second wait timer reads the kiosk GUID from
 * configuration, stops itself, starts the one-minute check-in timer and opens a local WCF
 * endpoint. Each check-in sends the GUID to the update web service, applies the returned pulse
 * settings and resends any network status report that failed earlier. A five-minute keep-alive
 * timer and a five-minute logon timer reboot the machine. Static flags written through public
 * static members carry shell state to the timer ticks, and the staticLog event routes messages
 * from static methods to the instance logger.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.Diagnostics;
using System.Net.NetworkInformation;
using System.Runtime.InteropServices;
using System.Linq;
using System.ServiceModel;
using System.ServiceProcess;
using System.Threading;
using PodMonitor.ServiceReference1;
using System.Configuration;
using System.Net;
using System.Net.Security;
using System.Security.Cryptography.X509Certificates;
using System.IO;
using System.Management;
using Microsoft.Win32;
using libDraneTia;
using System.Threading.Tasks;
using System.Windows.Forms;
using System.Timers;

namespace PodMonitor
{
    public partial class Service1 : ServiceBase
    {
        #region Static

        #region Timer Tick Definitions
        /// <summary>
        /// All four periods are in milliseconds, as both timer classes expect; FIVE_MINUTES paces
        /// the keep-alive tick and the logon-screen check, and TEN_SECONDS paces the start-up wait
        /// timer and the retry sleep in SetSecurityProtocol.
        /// </summary>
        const int FIVE_MINUTES = 300000; //60 * 5 * 1000;
        const int TWENTY_SECONDS = 20000;
        const int TEN_SECONDS = 10000; //1 * 10 * 1000
        const int FIVE_SECONDS = 5000;
        #endregion Timer Tick Definitions

        /// <summary>
        /// Threading timers run their callbacks on thread-pool threads, so ticks of different
        /// timers can run at the same time and share only the static flags below.
        /// </summary>
        private System.Threading.Timer timPodMonitor = null;
        private System.Threading.Timer timWaitTimer = null;
        private System.Threading.Timer timShellKeepAlive = null;
        private System.Threading.Timer timPodShellLoaded = null;

        /// <summary>
        /// Cleared at the end of every keep-alive tick and set back to true through ShellCheckIn; a
        /// tick that finds it still false while the shell runs treats the shell as hung.
        /// </summary>
        private static bool _ShellCheckIn = false;
        /// <summary>
        /// Written through ShellBrowserLoaded; together with _ShellLoadedWorked it decides whether
        /// timPodShellLoaded_Tick kills the shell after the 60-second wait.
        /// </summary>
        private static bool _ShellBrowserLoaded = false;
        private static bool _ShellLoadedWorked = false;
        /// <summary>
        /// When true, the check-in tick does nothing, the shell-load timeout kills nothing and the
        /// keep-alive tick skips the missed-check-in reboot; the reboot for a missing shell still
        /// applies.
        /// </summary>
        private static bool _TabletMonitorIsOff = false;
        /// <summary>
        /// Result of the start-up protocol setup; the missed-check-in reboot in
        /// timShellKeepAlive_Tick happens only when this is true.
        /// </summary>
        private static bool _SecurityProtocolSet = false;
        /// <summary>
        /// Holds the kiosk whose network status report failed in AllWebsitesBlocked; Guid.Empty
        /// means nothing is pending, and timPodMonitor_Tick resends and then clears it.
        /// </summary>
        public static Guid _KioskGuid = Guid.Empty;
        /// <summary>
        /// Result of the last website check, written from the parallel loop in AllWebsitesBlocked
        /// and resent from timPodMonitor_Tick.
        /// </summary>
        public static libDraneTia.ResidentKioskSvc.KioskNetworkStatusNetworkStatusEnum _NetworkStatus;

        public delegate void StaticLogHandler(String message, Boolean isError, Exception ex);

        private delegate void StaticLogCallBack(String message, Boolean isError, Exception ex);

        /// <summary>
        /// Static methods cannot reach the instance logger, so they raise this event; OnStart
        /// subscribes StaticLog to it.
        /// </summary>
        public static event StaticLogHandler staticLog;

        public delegate void ForcePodShellMonitorTick(Object blankObject);

        public static event ForcePodShellMonitorTick ForcePodShellTick;

        public delegate void PodShellLoadedEvent();

        /// <summary>
        /// Raised by the ShellBrowserLoaded setter when the value becomes false; OnStart subscribes
        /// StartPodShellLoadedTimer to it.
        /// </summary>
        public static event PodShellLoadedEvent PodShellLoaded;

        /// <summary>
        /// Client for the update service's check-in calls, created in OnStart and used by every pod
        /// monitor tick.
        /// </summary>
        PodMonitor.ServiceReference1.PodUpdateServiceClient webservicecall;
        /// <summary>
        /// Static so the static AllWebsitesBlocked can report network status; SetSecurityProtocol
        /// may create it early, and OnStart then replaces it with a new instance.
        /// </summary>
        private static libDraneTia.ResidentKioskSvc.ResidentKioskClient wsResidentKioskClient;

        private libDraneTia.Config config = null;

        public log4net.ILog _log;

        /// <summary>
        /// Errors go to the logger with their exception and other messages as Info; a failure of
        /// the logger itself is swallowed so it cannot escape into a timer callback or the parallel
        /// website loop.
        /// </summary>
        public void StaticLog(String message, Boolean isError, Exception ex)
        {
            try
            {
                if (isError) _log.Error(message, ex);
                else _log.Info(message);
            }
            catch (Exception e)
            {
                //do nothing... if logging failed that's all we can do.
            }
        }

        /// <summary>
        /// Shows a message box in the session of the first process named KioskBackScreen; if none
        /// runs, indexing the empty array throws, which the keep-alive tick catches and logs.
        /// </summary>
        public void SendPopUpMessage(string title, string msg)
        {
            IntPtr WTS_CURRENT_SERVER_HANDLE = IntPtr.Zero;
            int sessionId = Process.GetProcessesByName("KioskBackScreen")[0].SessionId;
            int length = title.Length;
            int length2 = msg.Length;
            int response = 0;
            // Style 0 with bWait true blocks until the box is dismissed or its 60-second timeout
            // ends, so a reboot that follows can wait up to a minute.
            Service1.WTSSendMessage(WTS_CURRENT_SERVER_HANDLE, sessionId, title, length, msg, length2, 0, 60, out response, true);
        }

        #region wtsapi32

        /// <summary>
        /// Win32 call that shows a message box in another session; callers pass IntPtr.Zero, the
        /// current-server handle.
        /// </summary>
        [DllImport("wtsapi32.dll", SetLastError = true)]
        public static extern bool WTSSendMessage(
        IntPtr hServer,
        [MarshalAs(UnmanagedType.I4)] int SessionId,
        String pTitle,
        [MarshalAs(UnmanagedType.U4)] int TitleLength,
        String pMessage,
        [MarshalAs(UnmanagedType.U4)] int MessageLength,
        [MarshalAs(UnmanagedType.U4)] int Style,
        [MarshalAs(UnmanagedType.U4)] int Timeout,
        [MarshalAs(UnmanagedType.U4)] out int pResponse,
        bool bWait);

        #endregion wtsapi32

        #endregion Static

        /// <summary>
        /// Stays null until timWaitTimer_Tick creates and opens it.
        /// </summary>
        private System.ServiceModel.ServiceHost WCFServiceHost = null;
        private PodMonitorWCF WCFService = new PodMonitorWCF();
        /// <summary>
        /// Built in OnStart while the kiosk GUID is still empty; each check-in sets its
        /// KioskGuidString before updating its settings.
        /// </summary>
        private PowerPulseCommunications _PPC;
        private bool _FirstRunSinceStart = true;
        /// <summary>
        /// Counts check-in ticks; the disk-space check-in runs when it passes 59, as traced in
        /// timPodMonitor_Tick.
        /// </summary>
        private int LoopCounter;

        #region Service Initialization

        /// <summary>
        /// Session change handling must be enabled before the service starts for OnSessionChange to
        /// be called; log4net reads its setup from the application config before the logger is
        /// fetched.
        /// </summary>
        public Service1()
        {
            InitializeComponent();
            CanHandleSessionChangeEvent = true;
            log4net.Config.XmlConfigurator.Configure();
            _log = log4net.LogManager.GetLogger(this.GetType());
        }

        /// <summary>
        /// Order matters: the protocol setup runs before any client is created, PreventRecoveryMode
        /// may reboot before anything else starts, and both clients exist before the first timer
        /// fires ten seconds later.
        /// </summary>
        protected override void OnStart(string[] args)
        {
            SetSecurityProtocol();

            // Only the exact string "true" adds the callback; "True" or a missing key leaves it
            // out.
            if (ConfigurationManager.AppSettings["IgnoreSSLErrors"] == "true")
            {
                SetCertificatePolicy();
            }

            PreventRecoveryMode();

            webservicecall = new ServiceReference1.PodUpdateServiceClient();
            wsResidentKioskClient = new libDraneTia.ResidentKioskSvc.ResidentKioskClient();

            // Create our timer.
            timRebootSystemIfOnLogonScreen.Elapsed += new System.Timers.ElapsedEventHandler(RebootIfVerifiedUserNotLoggedIn);
            // System.Timers.Timer repeats by default, so while nobody logs on the check recurs
            // every five minutes until a logon stops it.
            timRebootSystemIfOnLogonScreen.Interval = FIVE_MINUTES;
            timRebootSystemIfOnLogonScreen.Start();

            // Fires every ten seconds until a tick reads the configuration and stops it.
            timWaitTimer = new System.Threading.Timer(
                new TimerCallback(timWaitTimer_Tick),
                null,
                TEN_SECONDS,
                TEN_SECONDS
                );

            // Created stopped with infinite due time and period; timWaitTimer_Tick starts it once
            // the kiosk GUID is known, because each check-in builds a Guid from that string.
            timPodMonitor = new System.Threading.Timer(
                new TimerCallback(timPodMonitor_Tick),
                null,
                Timeout.Infinite,
                Timeout.Infinite);

            // First fires five minutes after start, giving the shell a full period to check in
            // before a missed check-in can cause a reboot.
            timShellKeepAlive = new System.Threading.Timer(
                new TimerCallback(timShellKeepAlive_Tick),
                null,
                FIVE_MINUTES,
                FIVE_MINUTES);

            PodShellLoaded += new PodShellLoadedEvent(StartPodShellLoadedTimer);

            staticLog += new StaticLogHandler(StaticLog);

            // guid is still empty here; timWaitTimer_Tick fills it and each check-in copies it
            // into _PPC.
            _PPC = new PowerPulseCommunications(guid);

            LoopCounter = 60;  //So it the first time it is run it will hit the if statement

            SetAudioVolBoost();

            // A failure to stop the hardware is logged and start-up continues.
            try
            {
                //This will also stop the USB Service
                libDraneTia.DisableHardware.StopHardware(false);
            }
            catch (Exception exGeneral)
            {
                _log.Error("Problem stopping the hardware.", exGeneral);
            }
        }

        #region Unmanaged code access methods

        string guid = string.Empty;
        /// <summary>
        /// Sent unchanged with every check-in call.
        /// </summary>
        string securitytoken = "SECURITY_TOKEN_PLACEHOLDER";
        /// <summary>
        /// Created with the instance so OnStart and OnSessionChange can start and stop it; OnStart
        /// wires its Elapsed event to RebootIfVerifiedUserNotLoggedIn.
        /// </summary>
        System.Timers.Timer timRebootSystemIfOnLogonScreen = new System.Timers.Timer();

        /// <summary>
        /// When the protocol setup fails, up to ten attempts are made to file an admin
        /// notification, each failure sleeping ten seconds, so OnStart can block for about 100
        /// seconds; _SecurityProtocolSet stays false, which turns off the missed-check-in reboot.
        /// </summary>
        private void SetSecurityProtocol()
        {
            _SecurityProtocolSet = libDraneTia.modGeneral.setSecurityProtocol();
            if (!_SecurityProtocolSet)
            {
                var msg = "There was a problem setting security protocol.  Update to the latest .net framework. Rolling back update.";

                var success = false;
                var tries = 0;
                // OnStart creates the client only after this method, so the notification needs its own.
                wsResidentKioskClient = new libDraneTia.ResidentKioskSvc.ResidentKioskClient();
                // tries grows only in the catch, so the loop ends on the first success or after
                // the tenth failure.
                do
                {
                    try
                    {
                        wsResidentKioskClient.CreateAdminNotification(Guid.Empty, libDraneTia.ResidentKioskSvc.AdminNotificationNotificationTypes.TabletIssue, libDraneTia.Config.ConfigFile.KioskGUID, msg);
                        success = true;
                    }
                    catch (Exception e)
                    {
                        tries++;
                        _log.Error("There was a problem creating security protocol admin notification.", e);
                        Thread.Sleep(TEN_SECONDS);
                    }

                }
                while (!success && tries < 10);

                _log.Info(msg);
            }
        }

        /// <summary>
        /// A counter file records how many times this method has rebooted the machine; once it
        /// holds 5 or more the bcdedit check is skipped, so settings that never stick cannot cause
        /// endless reboots.
        /// </summary>
        private void PreventRecoveryMode()
        {
            _log.Info("PreventRecovery");
            try
            {
                var countPath = "c:\\install\\preventrecovery.txt";
                var count = 0;

                // A missing file starts the count at 0, and text that does not parse also leaves
                // count at 0 because TryParse writes 0 on failure.
                if (!File.Exists(countPath))
                {
                    File.WriteAllText(countPath, "0");
                }
                else
                {
                    var countText = File.ReadAllText(countPath);
                    int.TryParse(countText, out count);
                }

                if (count < 5)
                {
                    // On a 64-bit system a 32-bit process sees System32 redirected, and Sysnative
                    // reaches the real 64-bit bcdedit.
                    var bcdedit = Environment.Is64BitOperatingSystem ? @"C:\Windows\Sysnative\bcdedit" : @"C:\Windows\System32\bcdedit";
                    // bcdedit with no arguments prints the boot store; the process is not awaited,
                    // and the loop below reads its output until the stream ends.
                    var p = RunCMDCommandWithRedirectedOutput(bcdedit);

                    var reboot = false;
                    while (!p.StandardOutput.EndOfStream)
                    {
                        string line = p.StandardOutput.ReadLine();
                        _log.Info(line);
                        // A line such as "recoveryenabled Yes" lowercases to text without "no", so
                        // the setting is changed and a reboot is scheduled; "recoveryenabled No"
                        // is left alone.
                        if (line.ToLower().Contains("recoveryenabled") && !line.ToLower().Contains("no"))
                        {
                            RunCMDCommand(bcdedit + " /set {default} recoveryenabled no").Dispose();
                            reboot = true;
                        }
                        // Any bootstatuspolicy value other than IgnoreAllFailures is replaced and
                        // a reboot is scheduled.
                        if (line.ToLower().Contains("bootstatuspolicy") && !line.ToLower().Contains("ignoreallfailures"))
                        {
                            RunCMDCommand(bcdedit + " /set {default} bootstatuspolicy ignoreallfailures").Dispose();
                            reboot = true;
                        }
                    }
                    p.Dispose();

                    // The counter is written before the reboot starts so the next start sees it; a
                    // first change moves the file from 0 to 1.
                    if (reboot)
                    {
                        File.WriteAllText(countPath, (++count).ToString());
                        System.Diagnostics.Process.Start("shutdown.exe", "-r -t 0");
                    }
                }
            }
            catch (Exception ex)
            {
                // Any failure, such as an unwritable counter file, is only logged and start-up
                // continues.
                _log.Info(ex);
            }
        }

        /// <summary>
        /// Takes ownership of both iexplore.exe paths and of cacls.exe, then grants the Kiosk
        /// account full control on each iexplore.exe; "echo Y|" answers the prompt cacls would
        /// otherwise wait on, and /e edits the existing ACL instead of replacing it. A path that
        /// does not exist makes only that command fail.
        /// </summary>
        public static void EnableIE()
        {
            var tasks = new string[]
            {
                 "takeown /f \"c:\\program files\\internet explorer\\iexplore.exe\"",
                 "takeown /f \"c:\\program files (x86)\\internet explorer\\iexplore.exe\"",
                 "takeown /f %windir%\\system32\\cacls.exe",
                 "echo Y| cacls \"c:\\program files\\internet explorer\\iexplore.exe\" /C /G Kiosk:f /e",
                 "echo Y| cacls \"c:\\program files (x86)\\internet explorer\\iexplore.exe\" /C /G Kiosk:f /e",
            };

            foreach (var task in tasks)
            {
                RunCMDCommand(task).Dispose();
            }
        }

        /// <summary>
        /// Same ownership steps as EnableIE, but /D denies the Kiosk account access to both
        /// iexplore.exe files.
        /// </summary>
        public static void DisableIE()
        {
            var tasks = new string[]
            {
                 "takeown /f \"c:\\program files\\internet explorer\\iexplore.exe\"",
                 "takeown /f \"c:\\program files (x86)\\internet explorer\\iexplore.exe\"",
                 "takeown /f %windir%\\system32\\cacls.exe",
                 "echo Y| cacls \"c:\\program files\\internet explorer\\iexplore.exe\" /C /D Kiosk /e",
                 "echo Y| cacls \"c:\\program files (x86)\\internet explorer\\iexplore.exe\" /C /D Kiosk /e",
            };

            foreach (var task in tasks)
            {
                RunCMDCommand(task).Dispose();
            }
        }

        /// <summary>
        /// Runs one command through cmd /c in a hidden window and waits for it to exit; the caller
        /// owns the returned Process and disposes it, as every caller here does.
        /// </summary>
        private static System.Diagnostics.Process RunCMDCommand(string command)
        {
            Process p = new Process();
            ProcessStartInfo startInfo = new ProcessStartInfo();
            startInfo.WindowStyle = ProcessWindowStyle.Hidden;
            startInfo.FileName = "cmd.exe";
            // Each command ends before the next one starts, so the commands in EnableIE and
            // DisableIE run in their order.
            startInfo.Arguments = "/c " + command;
            p.StartInfo = startInfo;
            p.Start();
            p.WaitForExit();

            return p;
        }

        /// <summary>
        /// Starts the command without waiting and returns it with standard output redirected, which
        /// needs UseShellExecute false; the caller reads the output and disposes the process, as
        /// PreventRecoveryMode does.
        /// </summary>
        public static System.Diagnostics.Process RunCMDCommandWithRedirectedOutput(string command)
        {
            Process p = new Process();
            ProcessStartInfo startInfo = new ProcessStartInfo();
            startInfo.WindowStyle = ProcessWindowStyle.Hidden;
            startInfo.FileName = "cmd.exe";
            startInfo.Arguments = "/c " + command;
            startInfo.RedirectStandardOutput = true;
            startInfo.UseShellExecute = false;
            p.StartInfo = startInfo;
            p.Start();

            return p;
        }

        /// <summary>
        /// Logoff restarts the five-minute countdown so a machine left on the logon screen gets
        /// rebooted; logon stops it and checks the new user at once. Other reasons, such as lock or
        /// unlock, change nothing.
        /// </summary>
        protected override void OnSessionChange(SessionChangeDescription changeDescription)
        {
            switch (changeDescription.Reason)
            {
                case SessionChangeReason.SessionLogoff: //If session changed to logoff, restart the timer
                    timRebootSystemIfOnLogonScreen.Stop();
                    timRebootSystemIfOnLogonScreen.Interval = FIVE_MINUTES;
                    timRebootSystemIfOnLogonScreen.Start();
                    _log.Info("User Logged Off");
                    break;
                case SessionChangeReason.SessionLogon: //If Session changed to "logon", then there is a user logged on, so stop the timer.
                    _log.Info("User Logged On");
                    timRebootSystemIfOnLogonScreen.Stop();
                    timRebootSystemIfOnLogonScreen.Interval = FIVE_MINUTES;
                    RebootIfVerifiedUserNotLoggedIn();
                    break;
            }
        }

        private string GetCurrentLoggedInUser()
        {
            var context = new ManagementObjectSearcher("SELECT UserName FROM Win32_ComputerSystem");
            var collection = context.Get();
            var loggedInUser = (string)collection.Cast<ManagementBaseObject>().First()["Username"];
            collection.Dispose();
            context.Dispose();
            return loggedInUser;
        }

        /// <summary>
        /// Setting false starts the 60-second shell-load wait through PodShellLoaded; setting true
        /// only stores the value.
        /// </summary>
        public static bool ShellBrowserLoaded
        {
            get { return _ShellBrowserLoaded; }
            set
            {
                _ShellBrowserLoaded = value;

                if (!value)
                {
                    PodShellLoaded();
                }
            }
        }

        /// <summary>
        /// A true value stops timPodShellLoaded_Tick from killing the shell even while
        /// _ShellBrowserLoaded is false.
        /// </summary>
        public static bool ShellLoadedWorked
        {
            get { return _ShellLoadedWorked; }
            set
            {
                _ShellLoadedWorked = value;
            }
        }

        /// <summary>
        /// Each keep-alive tick reads this flag and then clears it, so it must be set again within
        /// every five-minute period.
        /// </summary>
        public static bool ShellCheckIn
        {
            get { return _ShellCheckIn; }
            set { _ShellCheckIn = value; }
        }

        /// <summary>
        /// Called from the timer's Elapsed event and directly from OnSessionChange, hence the
        /// default arguments. A null or empty user reboots; otherwise the lowercased name must end
        /// with an allowed name, so "HOST\Kiosk" passes and "HOST\Administrator" reboots.
        /// </summary>
        private void RebootIfVerifiedUserNotLoggedIn(object sender = null, ElapsedEventArgs e = null)
        {
            var loggedInUser = GetCurrentLoggedInUser();

            string[] allowedUsers = new string[] { "kiosk_admin", "update", "kiosk" };
            if (string.IsNullOrEmpty(loggedInUser) || !allowedUsers.Any(user => loggedInUser.ToLower().EndsWith(user.ToLower())))
            {
                _log.Info("Logged in user " + loggedInUser + " is not allowed. Rebooting.");
                System.Diagnostics.Process.Start("shutdown.exe", "-r -t 0");
            }
        }

        /// <summary>
        /// Due time and period are both 60 seconds, but timPodShellLoaded_Tick disposes the timer
        /// on its first run, so the check happens once per request.
        /// </summary>
        private void StartPodShellLoadedTimer()
        {
            int shellLoadTimeOutMilliseconds = 60 * 1000; //60 seconds from the request to wait until the shell is loaded
            // A repeated request restarts the wait, so only one timer uses the field.
            timPodShellLoaded?.Dispose();
            timPodShellLoaded = new System.Threading.Timer(
                new TimerCallback(timPodShellLoaded_Tick),
                null,
                shellLoadTimeOutMilliseconds,
                shellLoadTimeOutMilliseconds
                );
        }

        #endregion Unmanaged code access methods

        #endregion

        #region Service Events

        /// <summary>
        /// Adds a server certificate callback for every HTTPS call in the process;
        /// ValidateRemoteCertificate accepts a certificate only when no SSL policy error was found.
        /// </summary>
        private static void SetCertificatePolicy()
        {
            ServicePointManager.ServerCertificateValidationCallback += ValidateRemoteCertificate;
        }
        private static bool ValidateRemoteCertificate(object sender, X509Certificate cert, X509Chain chain, SslPolicyErrors error)
        {
            return error == SslPolicyErrors.None;
        }

        /*
         * This timer tick takes care of checking in with the web service and updating the power pulse settings.
         * Every 60th check-in also reports the disk space.
         */
        private void timPodMonitor_Tick(object state)
        {
            // Returns before the counter moves, so disk-space reporting pauses while the monitor
            // is off.
            if (_TabletMonitorIsOff) return;

            try
            {
                _log.Info("Pod Monitor Timer");

                // LoopCounter starts at 60, so the first tick makes it 61, sends disk space and
                // resets it to 0; the next 59 ticks take it from 1 to 59 with plain check-ins, and
                // the one after reaches 60 and sends disk space again, once per 60 ticks, about
                // hourly at the 60-second period.
                ++LoopCounter;
                PodMonitor.ServiceReference1.wsGlobalKioskSettings setting;
                if (LoopCounter > 59)
                {
                    LoopCounter = 0;
                    // Either helper returns -1 when drive C: is missing or not ready, and that
                    // value is sent as is.
                    double totalSpace = GetTotalDiskSpaceGB("C:\\");
                    double freeSpace = GetFreeDiskSpaceGB("C:\\");
                    setting = webservicecall.ServiceCheckinWithDiskSpace(securitytoken, new Guid(guid), totalSpace, freeSpace);
                    _log.Info(string.Format("Sending Disk Space Information {0}GB/{1}GB", freeSpace.ToString("N1"), totalSpace.ToString("N1")));
                }
                else
                {
                    setting = webservicecall.ServiceCheckin(securitytoken, new Guid(guid));
                }

                _log.Info("Checking Power Pulse Communications for updates");
                // A null setting skips the pulse update but still falls through to the pending
                // network status report.
                if (setting == null)
                {
                    _log.Info("Settings not retruned from web call.");
                }
                else
                {
                    int loPulseLength = setting.PulseLength;

                    string loPulseCodeStartPattern = setting.PulseCodeStartPattern;
                    // Keeps only the '0' and '1' characters of the trimmed pattern and compares
                    // lengths: "1011" passes, "10x1" shrinks to three characters and throws. The
                    // throw lands in the outer catch, so this tick skips both the settings update
                    // and the pending status report; a null pattern fails the same way.
                    if (new string(loPulseCodeStartPattern.Trim().Where(c => (c == '1' || c == '0')).ToArray()).Count() != loPulseCodeStartPattern.Trim().Count()) throw new Exception("Illegal character in bit string :" + loPulseCodeStartPattern.Trim());
                    uint loPulseCodeDataBits = (uint)setting.PulseCodeDataBits;
                    uint loPulseCodeChecksumBits = (uint)setting.PulseCodeChecksumBits;
                    _PPC.KioskGuidString = guid;
                    _PPC.UpdateSettings(loPulseLength, loPulseCodeStartPattern, loPulseCodeDataBits, loPulseCodeChecksumBits);
                }

                try
                {
                    // The GUID is cleared only after a successful resend, so a call that throws
                    // leaves it for the next tick.
                    if (_KioskGuid != Guid.Empty)
                    {
                        staticLog.Invoke("Sending Network Status.", false, null);
                        var result = wsResidentKioskClient.ReportNetworkStatus(_KioskGuid, _NetworkStatus);
                        staticLog.Invoke(string.Format("Web response was {0}", result.ResponseCode.ToString()), false, null);
                        _KioskGuid = Guid.Empty;
                    }
                }
                catch (Exception ex)
                {
                    staticLog.Invoke("Error sending network status.", true, ex);
                }
            }
            catch (Exception ex)
            {
                // Check-in failures are logged and the timer keeps running, so the next tick a
                // minute later tries again.
                _log.Error("Exception hit in web service call: " + ex.Message + "\n" + ex.StackTrace);
            }
        }
        /// <summary>
        /// Asks sc.exe to stop UpdateService without waiting for it, then stops the PodUpdate
        /// service if it is running; errors in either step are swallowed.
        /// </summary>
        public static void DisableUpdateService()
        {
            try
            {
                System.Diagnostics.Process proc = new System.Diagnostics.Process();
                proc.StartInfo = new System.Diagnostics.ProcessStartInfo() { FileName = "sc.exe", Arguments = "stop UpdateService" };
                proc.Start();
            }
            catch (Exception exGeneral)
            {
                //do nothing;
            }

            ServiceController[] services = ServiceController.GetServices();
            ServiceController serv = null;
            try
            {
                foreach (ServiceController service in services)
                {
                    serv = null;
                    // Only an exact, case-sensitive name match gets a controller, and Stop sends
                    // the request without waiting for the service to stop.
                    if (service.ServiceName == "PodUpdate")
                        serv = new ServiceController(service.ServiceName);
                    if (serv != null)
                    {
                        if (serv.Status == ServiceControllerStatus.Running)
                            serv.Stop();
                    }
                }
            }
            catch (Exception ex)
            {
            }
        }

        /// <summary>
        /// Runs 60 seconds after the shell reported it had not loaded, and disposes its own timer
        /// first so it fires once.
        /// </summary>
        private void timPodShellLoaded_Tick(object state)
        {
            _log.Info("timPodShellLoaded_Tick");
            timPodShellLoaded.Dispose();
            timPodShellLoaded = null; //let the garbage collector get it
            try
            {
                // A true _ShellLoadedWorked alone is enough to spare the shell, as is the monitor
                // being off.
                if (!_ShellBrowserLoaded && !_ShellLoadedWorked && !_TabletMonitorIsOff)
                {
                    _log.Info("Attempting to kill the shell");
                    Process[] apProcs = Process.GetProcesses();
                    foreach (Process proc in apProcs)
                    {
                        // Process.ToString() includes the process name in brackets, so this
                        // matches any process whose name contains "DraneTia".
                        if (proc.ToString().Contains("DraneTia"))
                        {
                            _log.Info("Killing Shell");
                            proc.Kill();
                        }
                    }
                }
            }
            catch (Exception ex)
            {
                _log.Error("Error Shell Loaded Tick: " + ex.Message + "\n" + ex.StackTrace);
            }
        }

        public static void TabletMonitorIsOff(bool flag)
        {
            _TabletMonitorIsOff = flag;
        }

        /// <summary>
        /// Returns true only if a stream to the fixed address opens; any exception, such as a DNS
        /// failure, a timeout or an HTTP error status, returns false.
        /// </summary>
        public static bool IsConnectedToInternet()
        {
            try
            {
                using (var client = new WebClient())
                using (client.OpenRead("http://deposits.kiosk-host.example"))
                    return true;
            }
            catch
            {
                return false;
            }
        }

        #region timShellKeepAlive_Tick helper functions
        /// <summary>
        /// Runs every five minutes. A missing shell while the kiosk account is logged on reboots at
        /// once. A running shell that has not set ShellCheckIn since the previous tick gets a
        /// reason shown in the user's session and then a reboot, but only when _SecurityProtocolSet
        /// is true.
        /// </summary>
        private void timShellKeepAlive_Tick(object state)
        {
            try
            {
                // Case-insensitive substring match, so any process with DraneTia in its name
                // counts as the shell.
                bool shellIsRunning = ProcessIsFound("DraneTia");

                bool kioskUserIsLoggedIn = false;
                try
                {
                    // A null user makes ToLower throw; the empty catch leaves kioskUserIsLoggedIn
                    // false, so with nobody logged on this check never reboots.
                    var currentUser = GetCurrentLoggedInUser();
                    if (currentUser.ToLower().EndsWith("kiosk"))
                        kioskUserIsLoggedIn = true;
                }
                catch (Exception ex) { }

                // The reboot is only requested; the method goes on and the checks below still run
                // until the machine shuts down.
                if (shellIsRunning == false && kioskUserIsLoggedIn)
                {
                    _log.Info("Restarting Kiosk: Shell is not running and user is kiosk user.");
                    System.Diagnostics.Process.Start("shutdown.exe", "-r -t 0"); //dont risk anything else
                }

                if ((shellIsRunning) && (_ShellCheckIn == false) && _TabletMonitorIsOff == false)
                {
                    try
                    {
                        // On battery the message names the wireless cause; on mains power the
                        // wireless checks are skipped and only the server connection is tested.
                        if (System.Windows.Forms.SystemInformation.PowerStatus.PowerLineStatus == System.Windows.Forms.PowerLineStatus.Offline)
                        {
                            // -1 counts as no wireless connection. Any other value goes through
                            // (value / 2) - 100 < -70, which with integer division holds up to 59:
                            // 59 gives 29 - 100 = -71, weak; 60 gives -70, not weak. Each branch
                            // reads the strength again.
                            if (WirelessInfo.getSignalStrengthValue() == -1)
                            {
                                SendPopUpMessage("Rebooting", "No WIFI connection. Move closer to the charger.");
                                _log.Info("Kiosk not connected to a network.");
                            }
                            else if (WirelessInfo.getSignalStrengthValue() > -1 && ((WirelessInfo.getSignalStrengthValue() / 2) - 100 < -70))
                            {
                                SendPopUpMessage("Rebooting", "Weak WIFI connection. Move closer to the charger.");
                                _log.Info("Kiosk network connection is to weak.");
                            }
                            else if (!IsConnectedToInternet())
                            {
                                SendPopUpMessage("Rebooting", "No server connection. Please inform an officer.");
                                _log.Info("Kiosk not connected to the internet.");
                            }
                            else
                            {
                                SendPopUpMessage("Rebooting", "An unknown error has occurred.");
                                _log.Info("Unknown error occured.");
                            }
                        }
                        else
                        {
                            if (!IsConnectedToInternet())
                            {
                                SendPopUpMessage("Rebooting", "No server connection. Please inform an officer.");
                                _log.Info("Kiosk not connected to the internet.");
                            }
                            else
                            {
                                SendPopUpMessage("Rebooting", "An unknown error has occurred.");
                                _log.Info("Unknown error occured.");
                            }
                        }
                    }
                    catch (Exception e)
                    {
                        _log.Error("Could not show reboot message: " + e.Message + "\n" + e.StackTrace);
                    }

                    // The message box comes first, and because it blocks, this reboot can wait up
                    // to its 60-second timeout.
                    if (_SecurityProtocolSet)
                    {
                        _log.Info("Restarting Kiosk: Shell has not checked-in within the past 5 minutes.");
                        System.Diagnostics.Process.Start("shutdown.exe", "-r -t 0");
                    }
                }

                // Clearing after the check makes the next tick require a fresh check-in within the
                // following five minutes.
                _ShellCheckIn = false;

            }
            catch (Exception ex)
            {
                _log.Error("Error Shell Keep Alive: " + ex.Message + "\n" + ex.StackTrace);
            }
        }

        /// <summary>
        /// Matches the name inside Process.ToString() ignoring case; it keeps scanning after a hit,
        /// which does not change the result.
        /// </summary>
        private bool ProcessIsFound(string ProcName)
        {
            Process[] apProcs = Process.GetProcesses();
            bool found = false;
            foreach (Process proc in apProcs)
            {
                if (proc.ToString().ToLower().Contains(ProcName.ToLower()))
                {
                    found = true;
                }
            }
            return found;
        }
        #endregion timShellKeepAlive_Tick helper functions

        /*
         * This timer runs after the service is booted.  It reads the kiosk configuration, starts the
         * pod monitor timer and hooks up the WCF service interface.
         */
        private void timWaitTimer_Tick(object state)
        {
            // If this is the first time we have been called, HookupService the service.
            try
            {
                _log.Info("Wait Timer");

                // An exception here, such as an unreadable configuration, skips stopping this
                // timer, so it fires again ten seconds later and retries.
                config = Config.ConfigFile;
                this.guid = config.KioskGUID.ToString();

                //Once I have the guid, I dont need to keep checking it.
                timWaitTimer.Change(Timeout.Infinite, Timeout.Infinite);

                // Due time 0 runs the first check-in at once, then every 60 seconds.
                timPodMonitor.Change(0, 60000);

                // The WCF endpoint uses basic HTTP on port 24000 of the local machine with path
                // PodMonitor; a failure from here on comes after the wait timer was stopped, so it
                // is logged and not retried.
                Uri baseAddress = new Uri("http://localhost:24000");

                // Create the ServiceHost.
                WCFServiceHost = new System.ServiceModel.ServiceHost(typeof(PodMonitorWCF), baseAddress);
                WCFServiceHost.AddServiceEndpoint(typeof(IPodMonitorWCF), new BasicHttpBinding(), "PodMonitor");
                WCFServiceHost.Open();
            }
            catch (Exception ex)
            {
                _log.Error("Initialization Error: " + ex.Message + "\n" + ex.StackTrace);
            }
        }

        #endregion Service Events

        #region Disk Space Helper Functions

        /// <summary>
        /// Returns AvailableFreeSpace, the space free to the service's account; names compare
        /// case-insensitively against DriveInfo names such as "C:\", and -1 means no ready drive
        /// had that name.
        /// </summary>
        private double GetFreeDiskSpaceGB(string driveName)
        {
            foreach (DriveInfo drive in DriveInfo.GetDrives())
            {
                if (drive.IsReady && drive.Name.ToUpper() == driveName.ToUpper())
                {
                    return BytesToGigabytes(drive.AvailableFreeSpace);
                }
            }
            return -1;
        }

        private double GetTotalDiskSpaceGB(string driveName)
        {
            foreach (DriveInfo drive in DriveInfo.GetDrives())
            {
                if (drive.IsReady && drive.Name.ToUpper() == driveName.ToUpper())
                {
                    return BytesToGigabytes(drive.TotalSize);
                }
            }
            return -1;
        }

        /// <summary>
        /// Divides by 1024 three times: 128849018880 bytes gives 120.0.
        /// </summary>
        private static double BytesToGigabytes(long bytes)
        {
            return (bytes / 1024.0 / 1024.0 / 1024.0);
        }

        #endregion

        #region Network Status Functions

        /// <summary>
        /// Starts from Offline and switches to Unsecure once any listed site answers 200 or 202;
        /// the parallel writes only ever set that one value, so the order in which sites finish
        /// does not matter. Up to 50 sites are checked at once, each with a 30-second timeout.
        /// </summary>
        public static void AllWebsitesBlocked(Guid KioskGuid, List<string> Websites)
        {
            staticLog.Invoke("Starting Website Check", false, null);
            _NetworkStatus = libDraneTia.ResidentKioskSvc.KioskNetworkStatusNetworkStatusEnum.Offline;
            var po = new ParallelOptions();
            po.MaxDegreeOfParallelism = 50;
            Parallel.ForEach(Websites, po, website =>
            {
                string l_website = website;
                try
                {
                    staticLog.Invoke(string.Format("Checking {0}", l_website), false, null);

                    try
                    {
                        if (!website.ToLower().Contains("http")) l_website = "http://" + website;
                        HttpWebRequest request = (HttpWebRequest)HttpWebRequest.Create(l_website);
                        request.Timeout = 30000;//30 seconds
                        // GetResponse throws a WebException for error statuses and timeouts, which
                        // the inner catch drops, leaving the status as it was; a malformed address
                        // throws another exception type, which the outer catch logs as invalid.
                        HttpWebResponse response = (HttpWebResponse)request.GetResponse();

                        switch (response.StatusCode)
                        {
                            case HttpStatusCode.OK:
                            case HttpStatusCode.Accepted:
                                _NetworkStatus = libDraneTia.ResidentKioskSvc.KioskNetworkStatusNetworkStatusEnum.Unsecure;
                                staticLog.Invoke(string.Format("Network is unsecure.  Access to {0} was granted.", l_website), false, null);
                                break;
                        }
                        response.Close();
                    }
                    catch (WebException webex)
                    {
                    }

                }
                catch (Exception ex)
                {
                    try
                    {
                        staticLog.Invoke(string.Format("{0} was an invalid website.", l_website), true, ex);
                    }
                    catch (Exception ex2) { }
                }
            });

            // Runs once after every site is checked; on failure the GUID goes into _KioskGuid so
            // timPodMonitor_Tick resends the status on its next tick.
            try
            {
                staticLog.Invoke("Sending Network Status.", false, null);
                var result = wsResidentKioskClient.ReportNetworkStatus(KioskGuid, _NetworkStatus);
                staticLog.Invoke(string.Format("Web response was {0}", result.ResponseCode.ToString()), false, null);
            }
            catch (Exception ex)
            {
                staticLog.Invoke("Error sending network status.", true, ex);
                _KioskGuid = KioskGuid;
            }
        }
        #endregion

        #region Audio Boost

        /// <summary>
        /// Keeps the manufacturer of the last Win32_ComputerSystem instance, and only when it
        /// contains the string checked below writes the speaker limit under the audio driver's
        /// AudioVolBoost key; a WMI failure leaves the manufacturer empty, so nothing is written.
        /// </summary>
        public void SetAudioVolBoost()
        {
            string manufacturer = string.Empty;

            try
            {
                ManagementClass managementClass = new ManagementClass("Win32_ComputerSystem");
                ManagementObjectCollection managementObjectCollection = managementClass.GetInstances();

                if (managementObjectCollection.Count > 0)
                {
                    foreach (ManagementObject managementObject in managementClass.GetInstances())
                    {
                        manufacturer = managementObject["Manufacturer"].ToString();
                    }
                }
            }
            catch (Exception ex)
            {
                _log.Error("Problem initializing volume (ONLY ASUS).", ex);
            }

            if (manufacturer.Contains("ASUSTeK"))
            {
                try
                {
                    var handle = GetAudioVolBoostRegistryKey();
                    var vol_key = "SPKVolLimit";

                    // An empty path means no matching driver key was found, so nothing is written.
                    if (handle != string.Empty)
                    {
                        _log.Info("Setting " + handle + " - " + vol_key + " to 0");
                        // The value is written as the string "0", not as a DWORD.
                        Registry.SetValue(handle, vol_key, 0, RegistryValueKind.String);
                    }
                }
                catch (Exception ex) { _log.Error(ex); }
            }
        }

        /// <summary>
        /// For each sound device it finds PnP entities whose DeviceID contains the device's ID,
        /// then scans class subkeys under that entity's class GUID for a MatchingDeviceId equal to
        /// one of the entity's hardware IDs, ignoring case. The last match found wins, and an empty
        /// string means none.
        /// </summary>
        public string GetAudioVolBoostRegistryKey()
        {
            string audioFoundInRegistry = string.Empty;
            string baseHandle = @"HKEY_LOCAL_MACHINE\SYSTEM\ControlSet001\Control\Class\";
            //try searching registry for audio device id
            try
            {
                ManagementObjectSearcher sound = new ManagementObjectSearcher("select * from Win32_SoundDevice");
                foreach (ManagementObject soundDevice in sound.Get())
                {
                    string id = (string)soundDevice["DeviceID"];

                    // Backslashes and quotes are escaped because WQL string literals treat them as
                    // escape characters; an ID like A\B becomes A\\B inside the LIKE pattern.
                    string select = "select * from Win32_PnPEntity where DeviceID like '%" + id.Replace("\\", "\\\\").Replace("'", "\\'") + "%'";
                    var searcher = new ManagementObjectSearcher(select);
                    foreach (ManagementObject pnpEntity in searcher.Get())
                    {
                        try
                        {
                            string guid = (string)pnpEntity["ClassGuid"];

                            string[] hardwareIds = (string[])pnpEntity["HardwareID"];
                            string subCode = string.Empty;

                            // 0x0B gives j from 0 to 10, padded to subkeys 0000 through 0010.
                            for (int j = 0; j < 0x0B; j++)
                            {
                                string regSearchString = baseHandle + guid + "\\" + j.ToString().PadLeft(4, '0');
                                Guid dft_guid = Guid.NewGuid();

                                // Registry.GetValue returns null when the key does not exist and
                                // the default when only the value is missing; a fresh GUID as
                                // default is not expected to equal any hardware ID, so that case
                                // matches nothing.
                                object rawValue = Registry.GetValue(regSearchString, "MatchingDeviceId", dft_guid);

                                if (rawValue == null) continue;

                                if (hardwareIds.Contains(rawValue.ToString(), StringComparer.CurrentCultureIgnoreCase))

                                {//extract the last 4 digits of the matching device id
                                    subCode = j.ToString().PadLeft(4, '0');
                                    break; //found it so leave the loop
                                }
                            }



                            if (subCode != string.Empty)
                            {
                                audioFoundInRegistry = baseHandle + guid + "\\" + subCode + "\\" + "AudioVolBoost";
                            }
                        }
                        catch (Exception ex) { }
                    }
                }

            }
            catch (Exception ex)
            {
                //no reason to log that it didnt work because it works on most windows devices except asus so this will fail a lot.
            }

            return audioFoundInRegistry;
        }

        #endregion Audio Boost
        #region Temperature Functions

        //Get Temperature
        public static float GetTemperature()
        {
            // Stays 0 when WMI reports no thermal zone; with several zones the last one's reading
            // is returned.
            float temp = 0;

            ManagementObjectSearcher mos = new ManagementObjectSearcher(@"root\WMI", "SELECT * FROM MSAcpi_ThermalZoneTemperature");

            // A reading of 3000 becomes 3000 × 0.18 − 459.67 = 80.33 °F.
            foreach (ManagementObject mo in mos.Get())
            {
                // Returns current temperature in Kelvin * 10
                temp = float.Parse((mo["CurrentTemperature"].ToString()));
                // Convert to Fahrenheit
                temp = (float)(temp * 0.18 - 459.67);
            }

            return temp;
        }
        #endregion
    }
}
