/*
 * Calls ResidentKioskClient against the server started by StandIn.Program.Start. A synchronous
 * call is expected to return Success and be recorded by the server, and the async form is expected
 * to raise its Completed event. A client aimed at a port with no listener is expected to throw a
 * CommunicationException.
 */
using System;
using System.ServiceModel;
using System.Threading;
using libDraneTia.ResidentKioskSvc;
using StandIn;
using Xunit;

namespace CSharp.Tests
{
    public class ResidentKioskClientTests
    {
        [Fact]
        public void ReportNetworkStatusReachesTheServer()
        {
            Program.Start();
            var kiosk = Guid.NewGuid();

            // The parameterless constructor uses the configured endpoint, which these tests expect
            // to reach the local server.
            var response = new ResidentKioskClient().ReportNetworkStatus(kiosk, KioskNetworkStatusNetworkStatusEnum.Unsecure);

            Assert.Equal(ResponseBase.ResponseCodes.Success, response.ResponseCode);
            Assert.Contains("ReportNetworkStatus " + kiosk + " Unsecure", ResidentKioskServer.Received);
        }

        [Fact]
        public void AsyncFormRaisesItsCompletedEvent()
        {
            Program.Start();
            var client = new ResidentKioskClient();
            var done = new ManualResetEvent(false);
            CreateAdminNotificationCompletedEventArgs completed = null;
            // The handler stores the event args and signals done; the event can arrive on another
            // thread, so the test waits on the signal, capped at 30 s.
            client.CreateAdminNotificationCompleted += (sender, e) => { completed = e; done.Set(); };
            var kiosk = Guid.NewGuid();

            client.CreateAdminNotificationAsync(Guid.Empty, AdminNotificationNotificationTypes.TabletIssue, kiosk, "tablet check");

            Assert.True(done.WaitOne(30000));
            Assert.Equal(ResponseBase.ResponseCodes.Success, completed.Result.ResponseCode);
            Assert.Contains("CreateAdminNotification TabletIssue " + kiosk + " tablet check", ResidentKioskServer.Received);
        }

        [Fact]
        public void ACallToAServerThatIsNotThereFailsWithTheCommunicationError()
        {
            // Nothing listens on 24019 in these tests, so the call fails at the transport.
            var client = new ResidentKioskClient(new BasicHttpBinding(), new EndpointAddress("http://localhost:24019/ResidentKiosk"));

            // ThrowsAny also accepts subtypes such as EndpointNotFoundException.
            Assert.ThrowsAny<CommunicationException>(() => client.ReportNetworkStatus(Guid.NewGuid(), KioskNetworkStatusNetworkStatusEnum.Offline));
        }
    }
}
