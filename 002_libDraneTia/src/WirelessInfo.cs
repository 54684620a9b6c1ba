/*
 * Reads and manages the machine's Wi-Fi state through one shared NativeWifi WlanClient, created by
 * whichever method first finds it null. The query methods report on interfaces in the Connected
 * state: signal quality, SSID, access point address and band. UpdateWifiConnections and its
 * T-prefixed variant use these queries to scan and to pick an allowed network with better quality
 * than the current link. They then pass its credentials to ConnectToWifi or TConnectToWifi, which
 * write a profile and connect. Progress text goes out through the Stuff event, and separate
 * methods time an HTTP download and upload to estimate speed.
 */
using System;
using System.Linq;
using System.Text;
using System.Net;
using System.Net.Sockets;
using System.Net.NetworkInformation;
using NativeWifi;
using libDraneTia;
using System.Text.RegularExpressions;
using log4net;

namespace libDraneTia
{
    public static class WirelessInfo
    {
        /// <summary>
        /// Channels 1 to 14 belong to the 2.4 GHz band, so getWifiFrequency treats any higher
        /// channel number as 5 GHz.
        /// </summary>
        private const int MAX_CHANNEL_FOR_2_4GHZ = 14;

        /// <summary>
        /// Shared by every Wi-Fi method in this class and created by whichever one first finds it
        /// null.
        /// </summary>
        private static WlanClient client = null;

        public static ILog _log;

        static WirelessInfo()
        {
            _log = LogManager.GetLogger(System.Reflection.MethodBase.GetCurrentMethod().DeclaringType);
        }

        /// <summary>
        /// Returns the connected interface's signal quality on the 0 to 100 scale the WLAN API
        /// reports. It returns -1 when no interface is connected or the query throws, and with
        /// several connected interfaces the last one enumerated wins.
        /// </summary>
        public static int getSignalStrengthValue()
        {
            try
            {
                if (client == null)
                {
                    client = new WlanClient();
                }
                int strength = -1;
                foreach (WlanClient.WlanInterface wlanIface in client.Interfaces)
                {
                    Wlan.WlanInterfaceState state = wlanIface.InterfaceState;
                    if (state == Wlan.WlanInterfaceState.Connected)
                    {
                        strength = (int)wlanIface.CurrentConnection.wlanAssociationAttributes.wlanSignalQuality;
                    }
                }
                return strength;
            }
            catch (Exception ex)
            {
                return -1;
            }
            
        }

        /// <summary>
        /// Starts with an empty handler, so the Stuff(...) calls below need no null check;
        /// subscribers receive plain-text progress messages.
        /// </summary>
        public static event DebugStuff Stuff = delegate { };

        public delegate void DebugStuff(string x);

        public static string getSignalStrength()
        {
            
            // One sentence is appended per connected interface with no separator between them. The
            // result is empty when none is connected or the WLAN call throws.
            StringBuilder sb = new StringBuilder();

            try
            {
                if (client == null)
                {
                    client = new WlanClient();
                }

                foreach (WlanClient.WlanInterface wlanIface in client.Interfaces)
                {
                    Wlan.WlanInterfaceState state = wlanIface.InterfaceState;
                    if (state == Wlan.WlanInterfaceState.Connected)
                    {
                        Wlan.WlanConnectionAttributes conn = wlanIface.CurrentConnection;
                        sb.Append("Connected to " + conn.profileName + " with a signal strength of " + conn.wlanAssociationAttributes.wlanSignalQuality.ToString());
                    }
                }
            }
            catch (Exception ex)
            {
            }
            
            return sb.ToString();
        }

        public enum WifiFrequencies
        {
            F2_4GHz,
            F5GHz,
            UNKNOWN
        }

        /// <summary>
        /// Unlike the other queries, this method has no try/catch, so WLAN errors reach the caller.
        /// Channel 6 gives F2_4GHz and channel 36 gives F5GHz, the last connected interface
        /// decides, and UNKNOWN remains when nothing is connected.
        /// </summary>
        public static WifiFrequencies getWifiFrequency()
        {
            WifiFrequencies Frequency = WifiFrequencies.UNKNOWN;
            if (client == null) client = new WlanClient();
            foreach (WlanClient.WlanInterface wlanIface in client.Interfaces)
            {
                if (wlanIface.InterfaceState == Wlan.WlanInterfaceState.Connected)
                {
                    Frequency = wlanIface.Channel > MAX_CHANNEL_FOR_2_4GHZ
                                    ? WifiFrequencies.F5GHz
                                    : WifiFrequencies.F2_4GHz;
                }
            }
            return Frequency;
        }



        /// <summary>
        /// Only the first connected interface is used and its SSID is returned at once; an empty
        /// string means none is connected or the query failed.
        /// </summary>
        public static string getSSID()
        {
            try
            {
                if (client == null)
                {
                    client = new WlanClient();
                }
                foreach (WlanClient.WlanInterface wlanIface in client.Interfaces)
                {
                    if (wlanIface.InterfaceState != Wlan.WlanInterfaceState.Connected) continue;
                    Wlan.Dot11Ssid ssid = wlanIface.CurrentConnection.wlanAssociationAttributes.dot11Ssid;
                    return GetStringForSSID(ssid);
                }
            }
            catch (Exception ex)
            {
            }
            return string.Empty;
        }

        /// <summary>
        /// Joins every IPv4 address resolved for the host name with " ; ", so two addresses give "a
        /// ; b". IPv6 entries are skipped, and a failed lookup yields an empty string.
        /// </summary>
        public static string GetLocalIPAddress()
        {
            string ip = string.Empty;
            try
            {
                IPHostEntry host = Dns.GetHostEntry(Dns.GetHostName());
                Boolean first = true;
                foreach (IPAddress addr in host.AddressList)
                {

                    if (addr.AddressFamily == AddressFamily.InterNetwork)
                    {
                        if (!first)
                        {
                            ip += " ; ";
                        }
                        ip += addr.ToString();
                        first = false;
                    }
                        
                }
                    
                    
            }
            catch (Exception ex)
            {
            }
            return ip;
        }
        /// <summary>
        /// The SSID array is fixed-size, so only its first SSIDLength bytes are decoded as UTF-8.
        /// </summary>
        static string GetStringForSSID(Wlan.Dot11Ssid ssid)
        {
            return Encoding.UTF8.GetString(ssid.SSID, 0, (int)ssid.SSIDLength);
        }

        /// <summary>
        /// Returns the BSSID of the access point the last connected interface is joined to, or an
        /// empty string when none is connected or the call throws.
        /// </summary>
        public static string getRouterMac()
        {
            string bssid = string.Empty;
            try
            {
                if (client == null)
                {
                    client = new WlanClient();
                }
                foreach (WlanClient.WlanInterface wlanIface in client.Interfaces)
                {
                    Wlan.WlanInterfaceState state = wlanIface.InterfaceState;
                    if (state == Wlan.WlanInterfaceState.Connected)
                    {
                        Wlan.WlanAssociationAttributes connection = wlanIface.CurrentConnection.wlanAssociationAttributes;
                        bssid = connection.Dot11Bssid.ToString();
                    }
                }
            }
            catch (Exception ex)
            {

            }
            return bssid;
        }

        /// <summary>
        /// Tries to move to a better allowed network, and at quality 100 nothing is scanned.
        /// Otherwise only the first interface is scanned, because of the break at the end of its
        /// loop. Each listed network is tried with its matching credential when its SSID is in
        /// AllowedAccessPoints, differs from the current SSID and has higher quality than
        /// connectionStrength. Exceptions, including those rethrown by ConnectToWifi, are logged
        /// and end the attempt.
        /// </summary>
        public static void UpdateWifiConnections()
        {
            try
            {
                Stuff("Update Wifi Connectins Called");
                int connectionStrength = getSignalStrengthValue();
                Stuff("Current Signal Strength" + connectionStrength.ToString());
                // The current SSID is captured before scanning, so the network already joined is
                // never picked again, whatever quality the scan shows for it.
                string ssid = getSSID();
                if (connectionStrength != 100) // already at a full signal strength, don't scan
                {
                    
                    if (client == null)
                    {
                        client = new WlanClient();
                    }

                    foreach (WlanClient.WlanInterface wlanIface in client.Interfaces)
                    {
                        Wlan.WlanAvailableNetwork[] networks = wlanIface.GetAvailableNetworkList(Wlan.WlanGetAvailableNetworkFlags.IncludeAllAdhocProfiles);


                        Stuff("Signal Strength was not 100, Looking for Available Networks");
                        foreach (Wlan.WlanAvailableNetwork network in networks)
                        {
                            string ssidName = GetStringForSSID(network.dot11Ssid);
                            Stuff("Network Found SSID: " + ssidName);
                            if (GlobalSettings.AllowedAccessPoints.Contains(ssidName) && ssidName != ssid)
                            {
                                Stuff("Network " + ssidName + " was in allowed list checking signal quality");
                                if (network.wlanSignalQuality > connectionStrength)
                                {

                                    Stuff("Network " + ssidName + " signal was better than current connection");
                                    foreach (AccessPointCredential app in GlobalSettings.AccessPointCredentials)
                                    {
                                        if (app.SSID == ssidName)
                                        {
                                            Stuff("Connecing to Wifi SSID: " + ssidName);
                                            ConnectToWifi(ssidName, app.Password, app.EncryptionType);
                                            // After connecting, quality is polled every 100 ms for
                                            // up to 100 tries, about ten seconds, until a
                                            // connected interface reports a value other than -1.
                                            int count = 0;
                                            do
                                            {
                                                connectionStrength = getSignalStrengthValue();
                                                System.Threading.Thread.Sleep(100);
                                                count++;
                                            }
                                            while (connectionStrength == -1 && count < 100);

                                            // The refreshed value becomes the bar for the rest of
                                            // the list, since break leaves only the credential
                                            // loop. For example, with a current quality of 40, a
                                            // network at 70 is joined; if the new link reads 68, a
                                            // later network at 60 is skipped.
                                            connectionStrength = getSignalStrengthValue(); // a little bit redundant, just wanted to be certain
                                            break;
                                        }
                                    }
                                }
                            }
                        }
                        break;
                    }
                }
            }
            catch (Exception ex)
            {
                _log.Error(ex);
            }
        }



        /// <summary>
        /// For each WLAN interface, the method reuses a stored profile named after the SSID when
        /// GetProfileXml returns one. Otherwise it fills the template from
        /// AccessPointCredential.GetProfileText for the encryption type. The profile is saved for
        /// all users, and the connection is then requested by profile name, so the profile name
        /// must match the SSID.
        /// </summary>
        public static void ConnectToWifi(string SSID, string password, AccessPointCredential.EncryptionTypes EncryptionType)
        {
            try
            {
                if (client == null)
                {
                    client = new WlanClient();
                }
                foreach (WlanClient.WlanInterface wlanIface in client.Interfaces)
                {
                    string networkProfileXML = string.Empty;
                    try
                    {
                        // test to see if this profile is in windows, if not this will cause an exception and we create the profile
                        networkProfileXML = wlanIface.GetProfileXml(SSID);
                    }
                    catch (Exception ex)
                    {

                    }

                    if (String.IsNullOrEmpty(networkProfileXML))
                    {
                        // network does not exist, ensure the profile is there
                        networkProfileXML = AccessPointCredential.GetProfileText(EncryptionType);
                        // HtmlEncode escapes characters such as & and <, so an SSID or password
                        // containing them still gives well-formed XML in the profile.
                        networkProfileXML = networkProfileXML.Replace("!!SSID!!", WebUtility.HtmlEncode(SSID));
                        networkProfileXML = networkProfileXML.Replace("!!PASSWORD!!", WebUtility.HtmlEncode(password));
                    }
                    
                    Stuff("Connecting to Wifi Setting Profile");
                    // The true argument lets SetProfile overwrite a profile of the same name, so a
                    // stored profile is written back unchanged.
                    wlanIface.SetProfile(Wlan.WlanProfileFlags.AllUser, networkProfileXML, true);

                    Stuff("Connecting to Wifi");
                    // Connect only requests the connection, which is why callers poll signal
                    // quality afterwards to see when the link is up.
                    wlanIface.Connect(Wlan.WlanConnectionMode.Profile, Wlan.Dot11BssType.Any, SSID);




                    
                }
            }
            catch (Exception ex)
            {

                Console.WriteLine(ex);
                // The error is printed and rethrown unchanged, so callers see the original
                // exception; UpdateWifiConnections catches and logs it.
                throw;
            }
        }

        /// <summary>
        /// Follows the same steps as ConnectToWifi but sends no progress messages and never reads a
        /// stored profile. Because networkProfileXML starts empty, the template is always filled
        /// and written over any profile of that name.
        /// </summary>
        public static void TConnectToWifi(string SSID, string password, AccessPointCredential.EncryptionTypes EncryptionType)
        {
            try
            {
                if (client == null)
                {
                    client = new WlanClient();
                }
                foreach (WlanClient.WlanInterface wlanIface in client.Interfaces)
                {
                    string networkProfileXML = string.Empty;

                    if (String.IsNullOrEmpty(networkProfileXML))
                    {
                        // network does not exist, ensure the profile is there
                        networkProfileXML = AccessPointCredential.GetProfileText(EncryptionType);
                        networkProfileXML = networkProfileXML.Replace("!!SSID!!", WebUtility.HtmlEncode(SSID));
                        networkProfileXML = networkProfileXML.Replace("!!PASSWORD!!", WebUtility.HtmlEncode(password));
                    }

                    wlanIface.SetProfile(Wlan.WlanProfileFlags.AllUser, networkProfileXML, true);
                    wlanIface.Connect(Wlan.WlanConnectionMode.Profile, Wlan.Dot11BssType.Any, SSID);
                }
            }
            catch (Exception ex)
            {
                throw;
            }
        }

        /// <summary>
        /// A variant of UpdateWifiConnections. It does not exclude the current SSID, so it can
        /// reconnect to the same network. Its poll loop tests getSignalStrengthValue directly, and
        /// connectionStrength is refreshed only once afterwards. It connects through
        /// TConnectToWifi, so profiles are always rewritten from the template.
        /// </summary>
        public static void TUpdateWifiConnectins()
        {
            try
            {
                int connectionStrength = getSignalStrengthValue();
                Stuff(connectionStrength.ToString());
                if (connectionStrength != 100) // already at a full signal strength, don't scan
                {
                    if (client == null)
                    {
                        client = new WlanClient();
                    }

                    foreach (WlanClient.WlanInterface wlanIface in client.Interfaces)
                    {
                        Wlan.WlanAvailableNetwork[] networks = wlanIface.GetAvailableNetworkList(Wlan.WlanGetAvailableNetworkFlags.IncludeAllAdhocProfiles);
                        foreach (Wlan.WlanAvailableNetwork network in networks)
                        {
                            string ssidName = GetStringForSSID(network.dot11Ssid);
                            if (GlobalSettings.AllowedAccessPoints.Contains(ssidName))
                            {
                                if (network.wlanSignalQuality > connectionStrength)
                                {
                                    foreach (AccessPointCredential app in GlobalSettings.AccessPointCredentials)
                                    {
                                        if (app.SSID == ssidName)
                                        {

                                            Stuff("Connecting To Network: " + ssidName);
                                            TConnectToWifi(ssidName, app.Password, app.EncryptionType);
                                            int count = 0;
                                            // The loop sleeps before its first check, so it waits
                                            // at least 100 ms and at most about ten seconds (100
                                            // tries) for a connected interface to report quality.
                                            do
                                            {
                                                count++;
                                                System.Threading.Thread.Sleep(100);
                                            }
                                            while (getSignalStrengthValue() == -1 && count < 100);

                                            connectionStrength = getSignalStrengthValue();
                                            Stuff(connectionStrength.ToString());
                                            break;
                                        }
                                    }
                                }
                            }
                        }
                        break;
                    }

                }
            }
            catch (Exception ex)
            {
                _log.Error(ex);
            }
        }

        /// <summary>
        /// Times one download against the wall clock and converts bytes per second to kilobits per
        /// second by dividing by 125 (8 bits per byte, over 1000). For example, 1,000,000 bytes in
        /// 2 seconds gives 500,000 / 125 = 4000. The return is either that number as text or a
        /// message starting "getDownloadSpeed FAILED", so callers must tell the two apart.
        /// </summary>
        public static string getDownloadSpeed(string downloadTestUrl)
        {
            string target = "";
            double result = 0;
            using (WebClient webClient = new WebClient())
            {
                
                Byte[] data = null;

                try
                {
                    DateTime startDate = DateTime.Now;
                    data = webClient.DownloadData(downloadTestUrl);
                    TimeSpan duration = DateTime.Now - startDate;

                    // A zero elapsed time, possible given the coarse resolution of DateTime.Now,
                    // would give an infinite rate, so it is turned into a failure message instead.
                    if (duration.TotalSeconds == 0)
                    {
                        throw new Exception(string.Format("Download duration time is {0} seconds", duration.TotalSeconds));
                    }

                    result = data.Length / duration.TotalSeconds / 125;
                    target = result.ToString();
                    _log.Info("DownloadSpeed: " + target);
                }
                catch (Exception e)
                {
                    target = "getDownloadSpeed FAILED. Message: " + e.Message;
                    _log.Error(string.Format("downloadTestUrl = \"{0}\"", downloadTestUrl));
                    _log.Error(e);
                }
                
            }
            return target;
        }

        public static string getUploadSpeed(string uploadTestUrl)
        {
            string target = "";
            double result = 0;

            using (WebClient webClient = new WebClient())
            {

                Byte[] data = null;

                try
                {
                    DateTime startDate = DateTime.Now;
                    // Sends 200 KiB of zero bytes, and the rate counts only those bytes, not the
                    // reply. For example, 204,800 bytes in 2 seconds gives 102,400 / 125 = 819.2
                    // kilobits per second.
                    data = webClient.UploadData(uploadTestUrl, new byte[200 * 1024]);
                    TimeSpan duration = DateTime.Now - startDate;

                    if (duration.TotalSeconds == 0)
                    {
                        throw new Exception(string.Format("Upload duration time is {0} seconds", duration.TotalSeconds));
                    }

                    // The server's reply must start with SUCCESS in ASCII for the timing to count;
                    // any other reply becomes a failure message that carries the reply text.
                    if (Encoding.ASCII.GetString(data).StartsWith("SUCCESS"))
                    {
                        result = (200 * 1024) / duration.TotalSeconds / 125;
                        target = result.ToString();
                        _log.Info("UploadSpeed: " + target);
                    }
                    else
                    {
                        throw new Exception("getUploadSpeed FAILED. Response from server: " + Encoding.ASCII.GetString(data));
                    }
                }
                catch (Exception e)
                {
                    target = "getUploadSpeed FAILED. Message: " + e.Message;
                    _log.Error(e);
                }    
            }
            return target;
        }
    }
}
