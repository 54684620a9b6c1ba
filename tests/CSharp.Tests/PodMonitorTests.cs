/*
 * Runs the PodMonitor service class Service1 in-process. It is checked through its timer handlers,
 * its WCF endpoint on localhost:24000, and the call records that PodUpdateServer,
 * ResidentKioskServer and TabletStationServer keep in their Received lists. The constructor starts
 * the service and then stops or replaces its timers, so handlers run only when a test invokes them
 * by reflection through Tick. Field reads private members the same way. Log output goes to a fresh
 * log4net repository with a MemoryAppender, so messages can be asserted. Dispose closes the
 * service host, so the next test's instance can bind the same port.
 */
using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.IO;
using System.Net;
using System.Reflection;
using System.ServiceModel;
using System.Threading;
using System.Threading.Tasks;
using libDraneTia;
using libDraneTia.ResidentKioskSvc;
using log4net;
using log4net.Appender;
using log4net.Config;
using PodMonitor;
using PodMonitor.ServiceReference1;
using StandIn;
using Xunit;

namespace CSharp.Tests
{
    public class PodMonitorTests : IDisposable
    {
        private const BindingFlags Members = BindingFlags.NonPublic | BindingFlags.Instance | BindingFlags.Static;
        private readonly Service1 service = new Service1();
        private readonly MemoryAppender memory = new MemoryAppender();
        /// <summary>
        /// A client channel to the service's own endpoint, used to make the calls the shell makes.
        /// </summary>
        private readonly IPodMonitorWCF shell;
        private readonly Guid kiosk;

        /// <summary>
        /// Starts Service1 as Windows does and runs its wait timer's tick, which loads the config
        /// and opens the endpoint. The test ticks the other timers itself.
        /// </summary>
        public PodMonitorTests()
        {
            StandIn.Program.Start();
            typeof(Service1).GetMethod("OnStart", Members).Invoke(service, new object[] { new string[0] });
            // OnStart leaves these timers running; halting them keeps the reboot and keep-alive
            // handlers from firing during a test.
            Field<System.Threading.Timer>(service, "timWaitTimer").Change(Timeout.Infinite, Timeout.Infinite);
            Field<System.Threading.Timer>(service, "timShellKeepAlive").Change(Timeout.Infinite, Timeout.Infinite);
            Field<System.Timers.Timer>(service, "timRebootSystemIfOnLogonScreen").Stop();
            // The single-argument Timer constructor has infinite due time and period, so the
            // check-in handler runs only when a test ticks it.
            typeof(Service1).GetField("timPodMonitor", Members).SetValue(service, new System.Threading.Timer(state => { }));
            // This must run before kiosk is read, so Config.ConfigFile holds the loaded GUID, and
            // before shell is built, so the endpoint is open.
            Tick("timWaitTimer_Tick");
            var repository = LogManager.CreateRepository(Guid.NewGuid().ToString());
            BasicConfigurator.Configure(repository, memory);
            // The logger is swapped after the startup tick, so memory holds only messages from the
            // test's own calls.
            service._log = LogManager.GetLogger(repository.Name, "PodMonitor");
            kiosk = Config.ConfigFile.KioskGUID;
            shell = new ChannelFactory<IPodMonitorWCF>(new BasicHttpBinding(), "http://localhost:24000/PodMonitor").CreateChannel();
        }

        public void Dispose()
        {
            // Closing the host frees port 24000 for the next test's constructor, which opens it
            // again.
            Field<ServiceHost>(service, "WCFServiceHost").Close();
        }

        private static T Field<T>(object owner, string name)
        {
            // Covers static and instance non-public fields on the runtime type; a misspelled name
            // gives a null FieldInfo and a NullReferenceException here.
            return (T)owner.GetType().GetField(name, Members).GetValue(owner);
        }

        private void Tick(string handler)
        {
            // The timer handlers take a single state argument, so null is passed as that state.
            typeof(Service1).GetMethod(handler, Members).Invoke(service, new object[] { null });
        }

        private static void WaitFor(Func<bool> condition)
        {
            // Polls every 100 ms for up to 60 s and returns quietly on timeout, leaving the
            // following Assert to report the failure.
            var watch = Stopwatch.StartNew();
            while (!condition() && watch.ElapsedMilliseconds < 60000) Thread.Sleep(100);
        }

        private static string HostLog()
        {
            // Returns empty before the tool has written anything, so Contains checks fail instead
            // of throwing.
            return File.Exists("host.log") ? File.ReadAllText("host.log") : "";
        }

        [Fact]
        public void TheStartOpensTheEndpointAndAShellCallReachesService1()
        {
            Service1.ShellCheckIn = false;

            // The call crosses HTTP into the service, which is expected to set the static flag the
            // test cleared first.
            Assert.True(shell.ShellCheckIn());

            Assert.True(Service1.ShellCheckIn);
        }

        [Fact]
        public void CheckInSendsDiskSpaceFirstAndHandsTheSettingsOn()
        {
            PodUpdateServer.Received.Clear();

            // Two ticks are needed: the first check-in is expected to carry disk space and the
            // second to be plain. The server's settings are expected to reach _PPC, giving start
            // pattern 1110.
            Tick("timPodMonitor_Tick");
            Tick("timPodMonitor_Tick");

            Assert.StartsWith("ServiceCheckinWithDiskSpace " + kiosk, PodUpdateServer.Received[0]);
            Assert.Equal("ServiceCheckin " + kiosk, PodUpdateServer.Received[1]);
            var ppc = Field<PowerPulseCommunications>(service, "_PPC");
            Assert.Equal(kiosk.ToString(), ppc.KioskGuidString);
            Assert.Equal("1110", Field<string>(ppc, "startPattern"));
        }

        [Fact]
        public void AStartPatternWithAnotherCharacterThan0Or1IsRefused()
        {
            var settings = PodUpdateServer.Settings;
            // The x makes the settings hand-off fail; finally puts the shared server settings
            // back, so later tests get the valid ones.
            PodUpdateServer.Settings = new wsGlobalKioskSettings { PulseLength = 1000, PulseCodeStartPattern = "10x1", PulseCodeDataBits = 6, PulseCodeChecksumBits = 2 };
            try
            {
                Tick("timPodMonitor_Tick");
            }
            finally
            {
                PodUpdateServer.Settings = settings;
            }

            Assert.Contains(memory.GetEvents(), e => e.RenderedMessage.Contains("Illegal character in bit string :10x1"));
            // The refused pattern leaves startPattern unset on this test's fresh service.
            Assert.Null(Field<string>(Field<PowerPulseCommunications>(service, "_PPC"), "startPattern"));
        }

        [Fact]
        public void NetworkStatusIsReportedAndRetriedOnTheNextCheckIn()
        {
            var listener = new HttpListener();
            listener.Prefixes.Add("http://localhost:24021/");
            listener.Start();
            // Answers each request with an empty 200, so something is listening on 24021; nothing
            // listens on 24019.
            Task.Run(() => { while (listener.IsListening) listener.GetContext().Response.Close(); });
            var configured = typeof(Service1).GetField("wsResidentKioskClient", Members);
            try
            {
                shell.CheckNetworkStatus(kiosk, new List<string> { "localhost:24021/", "http://localhost:24019/" });
                // The report arrives asynchronously, so the test waits for it before asserting.
                WaitFor(() => ResidentKioskServer.Received.Contains("ReportNetworkStatus " + kiosk + " Unsecure"));
                Assert.Contains("ReportNetworkStatus " + kiosk + " Unsecure", ResidentKioskServer.Received);

                ResidentKioskServer.Received.Clear();
                // Aiming the service's client at the unserved port makes the report fail. The test
                // then expects nothing received, and _KioskGuid left holding the kiosk as the
                // pending report.
                configured.SetValue(null, new ResidentKioskClient(new BasicHttpBinding(), new EndpointAddress("http://localhost:24019/ResidentKiosk")));
                shell.CheckNetworkStatus(kiosk, new List<string> { "http://localhost:24019/" });
                WaitFor(() => Service1._KioskGuid == kiosk);
                Assert.Empty(ResidentKioskServer.Received);

                configured.SetValue(null, new ResidentKioskClient());
                // With the default client restored, the next check-in is expected to send the
                // pending report as Offline and reset _KioskGuid to Guid.Empty.
                Tick("timPodMonitor_Tick");
                Assert.Equal(new[] { "ReportNetworkStatus " + kiosk + " Offline" }, ResidentKioskServer.Received);
                Assert.Equal(Guid.Empty, Service1._KioskGuid);
            }
            finally
            {
                listener.Stop();
            }
        }

        [Fact]
        public void ARepeatedShellLoadedRestartsTheOneShellLoadTimer()
        {
            // Each ShellLoaded replaces timPodShellLoaded; the replaced timer is expected to be
            // disposed, which is why Change on first throws.
            shell.ShellLoaded();
            var first = Field<System.Threading.Timer>(service, "timPodShellLoaded");
            shell.ShellLoaded();
            var second = Field<System.Threading.Timer>(service, "timPodShellLoaded");
            shell.ShellBrowserLoaded();
            // The test disposes the current timer itself, so it cannot run after the test ends.
            second.Dispose();

            Assert.Throws<ObjectDisposedException>(() => first.Change(Timeout.Infinite, Timeout.Infinite));
        }

        [Fact]
        public void KeepAliveRebootsWhenTheShellRunsWithoutCheckingIn()
        {
            // Copies sleep to ./DraneTia, so a process by that name runs for 120 s while the
            // keep-alive handler checks for it.
            Process.Start("cp", "/bin/sleep DraneTia").WaitForExit();
            var shellProcess = Process.Start(new ProcessStartInfo("./DraneTia", "120") { UseShellExecute = false });
            try
            {
                File.Delete("host.log");
                Service1.ShellCheckIn = false;
                Tick("timShellKeepAlive_Tick");
                // With that process running and no check-in, the tick is expected to launch
                // shutdown -r -t 0, which host.log then records.
                WaitFor(() => HostLog().Contains("shutdown -r -t 0"));
                Assert.Contains("shutdown -r -t 0", HostLog());

                File.Delete("host.log");
                shell.ShellCheckIn();
                Tick("timShellKeepAlive_Tick");
                // After a real check-in, the 2 s pause gives any shutdown launch time to appear
                // before asserting that none did.
                Thread.Sleep(2000);
                Assert.DoesNotContain("shutdown", HostLog());
            }
            finally
            {
                shellProcess.Kill();
            }
        }

        [Fact]
        public void PowerPulseCommunicationsDecodesSamplesIntoOnePulseCode()
        {
            // A separate instance from the service's; its sample timer is halted, so only the
            // Sample calls below feed it.
            var ppc = new PowerPulseCommunications(kiosk.ToString());
            Field<System.Threading.Timer>(ppc, "timSample").Change(Timeout.Infinite, Timeout.Infinite);
            var settings = PodUpdateServer.Settings;
            ppc.UpdateSettings(settings.PulseLength, settings.PulseCodeStartPattern, (uint)settings.PulseCodeDataBits, (uint)settings.PulseCodeChecksumBits);
            TabletStationServer.Received.Clear();

            // 1000 ms bits of four 250 ms samples, each bit with one stray sample.
            foreach (char bit in "00" + "1110" + "10100101" + "0110")
            {
                // bit - '0' turns '0' or '1' into 0 or 1; the second of each four samples is
                // flipped, so decoding has to tolerate one bad sample per bit.
                int level = bit - '0';
                foreach (int sample in new[] { level, 1 - level, level, level }) ppc.Sample(sample);
            }

            WaitFor(() => TabletStationServer.Received.Count > 0);
            // The extra second lets a duplicate report arrive, which the single-element Equal
            // would then reject.
            Thread.Sleep(1000);
            Assert.Equal(new[] { "ProcessPulseCode " + kiosk + " 10100101 -> OK" }, TabletStationServer.Received);
        }
    }
}
