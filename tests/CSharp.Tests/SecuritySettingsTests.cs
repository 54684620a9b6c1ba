/*
 * Expects setSecurityProtocol to switch on TLS 1.0, 1.1 and 1.2 together, and CheckSettings to
 * return false when the settings are already present.
 */
using System.Net;
using libDraneTia;
using Xunit;

namespace CSharp.Tests
{
    public class SecuritySettingsTests
    {
        [Fact]
        public void SecurityProtocolIsSetAndPresentSettingsAreKept()
        {
            Assert.True(modGeneral.setSecurityProtocol());
            Assert.Equal(SecurityProtocolType.Tls | SecurityProtocolType.Tls11 | SecurityProtocolType.Tls12, ServicePointManager.SecurityProtocol);
            Assert.False(CheckApplicationSettings.CheckSettings());
        }
    }
}
