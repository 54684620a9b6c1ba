// Stand-in of the Managed Wifi API (NativeWifi) over Windows' wlanapi, which drives a device
// and isn't served by NuGet. It holds only the members that libDraneTia's WirelessInfo calls,
// over a Wi-Fi adapter simulated in memory: its interfaces, the networks in range, the
// profiles set and the connection. It starts with no adapter; a test or a run adds one to
// WlanClient.Adapters and puts networks in its range.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Linq;
using System.Net.NetworkInformation;
using System.Text;
using System.Xml.Linq;

namespace NativeWifi
{
    public static class Wlan
    {
        public enum WlanInterfaceState { Disconnected, Connected }
        public enum WlanGetAvailableNetworkFlags { IncludeAllAdhocProfiles = 1 }
        public enum WlanProfileFlags { AllUser = 0 }
        public enum WlanConnectionMode { Profile = 0 }
        public enum Dot11BssType { Any = 3 }

        public struct Dot11Ssid
        {
            public uint SSIDLength;
            public byte[] SSID;
        }

        public struct WlanAvailableNetwork
        {
            public Dot11Ssid dot11Ssid;
            public uint wlanSignalQuality;
        }

        public struct WlanAssociationAttributes
        {
            public Dot11Ssid dot11Ssid;
            public uint wlanSignalQuality;
            public PhysicalAddress Dot11Bssid { get; set; }
        }

        public struct WlanConnectionAttributes
        {
            public string profileName;
            public WlanAssociationAttributes wlanAssociationAttributes;
        }

        internal static Dot11Ssid ToSsid(string ssid)
        {
            var bytes = Encoding.ASCII.GetBytes(ssid);
            return new Dot11Ssid { SSID = bytes, SSIDLength = (uint)bytes.Length };
        }
    }

    public class WlanClient
    {
        /// <summary>The simulated adapters of this machine.</summary>
        public static readonly List<WlanInterface> Adapters = new List<WlanInterface>();

        public WlanInterface[] Interfaces
        {
            get { return Adapters.ToArray(); }
        }

        /// <summary>A network that the simulated adapter has in range.</summary>
        public class Network
        {
            public string Ssid;
            public uint SignalQuality;
            public int Channel;
            public PhysicalAddress Bssid;
        }

        public class WlanInterface
        {
            public readonly List<Network> InRange = new List<Network>();
            public readonly Dictionary<string, string> Profiles = new Dictionary<string, string>();
            private Network connected;
            private string connectedProfile;

            public Wlan.WlanInterfaceState InterfaceState
            {
                get { return connected == null ? Wlan.WlanInterfaceState.Disconnected : Wlan.WlanInterfaceState.Connected; }
            }

            public int Channel
            {
                get { return connected == null ? 0 : connected.Channel; }
            }

            public Wlan.WlanConnectionAttributes CurrentConnection
            {
                get
                {
                    if (connected == null) throw new Win32Exception(0x139F, "The group or resource is not in the correct state to perform the requested operation.");
                    return new Wlan.WlanConnectionAttributes
                    {
                        profileName = connectedProfile,
                        wlanAssociationAttributes = new Wlan.WlanAssociationAttributes
                        {
                            dot11Ssid = Wlan.ToSsid(connected.Ssid),
                            wlanSignalQuality = connected.SignalQuality,
                            Dot11Bssid = connected.Bssid
                        }
                    };
                }
            }

            public Wlan.WlanAvailableNetwork[] GetAvailableNetworkList(Wlan.WlanGetAvailableNetworkFlags flags)
            {
                return InRange.Select(n => new Wlan.WlanAvailableNetwork { dot11Ssid = Wlan.ToSsid(n.Ssid), wlanSignalQuality = n.SignalQuality }).ToArray();
            }

            public string GetProfileXml(string profileName)
            {
                string xml;
                if (!Profiles.TryGetValue(profileName, out xml)) throw new Win32Exception(0x490, "Element not found.");
                return xml;
            }

            /// <summary>Stores the profile under the name that its XML gives.</summary>
            public void SetProfile(Wlan.WlanProfileFlags flags, string profileXml, bool overwrite)
            {
                var root = XDocument.Parse(profileXml).Root;
                string name = root.Element(root.Name.Namespace + "name").Value;
                if (Profiles.ContainsKey(name) && !overwrite) throw new Win32Exception(0xB7, "Cannot create a file when that file already exists.");
                Profiles[name] = profileXml;
            }

            /// <summary>Joins the network in range whose SSID the profile names.</summary>
            public void Connect(Wlan.WlanConnectionMode mode, Wlan.Dot11BssType bssType, string profile)
            {
                var root = XDocument.Parse(GetProfileXml(profile)).Root;
                string ssid = root.Descendants(root.Name.Namespace + "SSID").Elements(root.Name.Namespace + "name").First().Value;
                connected = InRange.FirstOrDefault(n => n.Ssid == ssid);
                connectedProfile = connected == null ? null : profile;
            }
        }
    }
}
