/*
 * Builds a Windows WLAN profile XML string for one kind of network. GetProfileText picks a
 * security block from the encryption type through two private helpers and wraps it in a fixed
 * profile envelope. Keyed networks get a shared-key element; open networks do not.
 */
using System;

namespace libDraneTia
{
    /// <summary>
    /// A Wi-Fi network that the kiosk may join, as GlobalSettings stores it and WirelessInfo
    /// connects to it.
    /// </summary>
    public class AccessPointCredential
    {
        public enum EncryptionTypes
        {
            Open,
            WEP,
            WPA2PSK
        }

        public string SSID { get; set; }

        public string Password { get; set; }

        public EncryptionTypes EncryptionType { get; set; }

        /// <summary>
        /// Returns the Windows WLAN profile XML for this kind of network, with the !!SSID!! and
        /// !!PASSWORD!! placeholders that WirelessInfo.ConnectToWifi fills.
        /// </summary>
        public static string GetProfileText(EncryptionTypes EncryptionType)
        {
            string security;
            switch (EncryptionType)
            {
                case EncryptionTypes.WEP:
                    // WEP keeps "open" authentication and stores its key as networkKey, while
                    // WPA2PSK below stores a passPhrase.
                    security = Security("open", "WEP") + SharedKey("networkKey");
                    break;
                case EncryptionTypes.WPA2PSK:
                    security = Security("WPA2PSK", "AES") + SharedKey("passPhrase");
                    break;
                // Open, and any enum value not listed above, gets no sharedKey element, so the
                // text contains no password placeholder.
                default:
                    security = Security("open", "none");
                    break;
            }
            // The SSID placeholder appears twice, so once it is replaced the profile name equals
            // the network name.
            return "<?xml version=\"1.0\"?>\r\n" +
                   "<WLANProfile xmlns=\"http://www.microsoft.com/networking/WLAN/profile/v1\">\r\n" +
                   "  <name>!!SSID!!</name>\r\n" +
                   "  <SSIDConfig><SSID><name>!!SSID!!</name></SSID></SSIDConfig>\r\n" +
                   "  <connectionType>ESS</connectionType>\r\n" +
                   "  <connectionMode>auto</connectionMode>\r\n" +
                   "  <MSM><security>\r\n" + security + "  </security></MSM>\r\n" +
                   "</WLANProfile>\r\n";
        }

        private static string Security(string authentication, string encryption)
        {
            return "    <authEncryption><authentication>" + authentication + "</authentication><encryption>" + encryption + "</encryption><useOneX>false</useOneX></authEncryption>\r\n";
        }

        private static string SharedKey(string keyType)
        {
            // protected is false, so keyMaterial holds the key as written, not encrypted.
            return "    <sharedKey><keyType>" + keyType + "</keyType><protected>false</protected><keyMaterial>!!PASSWORD!!</keyMaterial></sharedKey>\r\n";
        }
    }
}
