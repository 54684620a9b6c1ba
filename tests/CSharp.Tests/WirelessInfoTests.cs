/*
 * Checks WirelessInfo against NativeWifi's WlanClient, whose static Adapters list each test fills
 * with one adapter that sees the network Pod-5G. Once ConnectToWifi has run, the signal, SSID,
 * band and router MAC are expected to come from that network. With no connection the readers
 * return -1 and empty. A local HttpListener serves the speed tests.
 */
using System;
using System.IO;
using System.Net;
using System.Net.NetworkInformation;
using System.Text;
using System.Threading.Tasks;
using libDraneTia;
using NativeWifi;
using Xunit;

namespace CSharp.Tests
{
    public class WirelessInfoTests
    {
        private readonly WlanClient.WlanInterface adapter = new WlanClient.WlanInterface();

        public WirelessInfoTests()
        {
            // Adapters is static, so it is cleared first; otherwise adapters from earlier tests
            // would still be listed.
            WlanClient.Adapters.Clear();
            WlanClient.Adapters.Add(adapter);
            // The test expects channel 36 to read as the 5 GHz band, and the BSSID to come back as
            // twelve hex digits without dashes.
            adapter.InRange.Add(new WlanClient.Network { Ssid = "Pod-5G", SignalQuality = 80, Channel = 36, Bssid = PhysicalAddress.Parse("00-11-22-33-44-55") });
        }

        [Fact]
        public void ConnectToWifiCreatesTheProfileAndReadsTheConnection()
        {
            WirelessInfo.ConnectToWifi("Pod-5G", "s3cret&more", AccessPointCredential.EncryptionTypes.WPA2PSK);

            // The & in the password has to be escaped as &amp; for the profile XML to stay
            // well-formed.
            Assert.Contains("<keyMaterial>s3cret&amp;more</keyMaterial>", adapter.GetProfileXml("Pod-5G"));
            Assert.Equal(80, WirelessInfo.getSignalStrengthValue());
            Assert.Equal("Pod-5G", WirelessInfo.getSSID());
            Assert.Equal(WirelessInfo.WifiFrequencies.F5GHz, WirelessInfo.getWifiFrequency());
            Assert.Equal("001122334455", WirelessInfo.getRouterMac());
        }

        [Fact]
        public void SignalStrengthIsMinusOneWithNoConnection()
        {
            // This test never calls ConnectToWifi, and the constructor built a new adapter, so
            // nothing is connected.
            Assert.Equal(-1, WirelessInfo.getSignalStrengthValue());
            Assert.Equal(string.Empty, WirelessInfo.getSSID());
        }

        [Fact]
        public void SpeedTestsMeasureALoopbackServerAndReportAFailure()
        {
            var listener = new HttpListener();
            listener.Prefixes.Add("http://localhost:24020/");
            listener.Start();
            Task.Run(() =>
            {
                while (listener.IsListening)
                {
                    var context = listener.GetContext();
                    // The request body is drained before replying. GET gets a 1 MiB body to time,
                    // and any other method gets SUCCESS.
                    context.Request.InputStream.CopyTo(Stream.Null);
                    byte[] body = context.Request.HttpMethod == "GET" ? new byte[1024 * 1024] : Encoding.ASCII.GetBytes("SUCCESS");
                    context.Response.OutputStream.Write(body, 0, body.Length);
                    context.Response.Close();
                }
            });
            try
            {
                // Both speeds come back as strings: a number on success, and a FAILED message when
                // nothing listens, as on 24019.
                Assert.True(double.Parse(WirelessInfo.getDownloadSpeed("http://localhost:24020/download")) > 0);
                Assert.True(double.Parse(WirelessInfo.getUploadSpeed("http://localhost:24020/upload")) > 0);
                Assert.StartsWith("getDownloadSpeed FAILED. Message: ", WirelessInfo.getDownloadSpeed("http://localhost:24019/download"));
            }
            finally
            {
                listener.Stop();
            }
        }
    }
}
