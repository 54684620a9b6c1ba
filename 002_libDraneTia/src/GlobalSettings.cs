/*
 * Keeps kiosk settings as strings in a static dictionary, backed by a text file that holds one
 * "key::value" line per setting. Each typed property reads through GetSetting and parses the text,
 * falling back to a default, and writes through SetSetting after formatting. The dictionary is
 * loaded from the file whenever GetSetting or SetSetting finds it empty, and every insert or
 * change rewrites the whole file. LoadSettingsFromDictionary maps numeric KioskSettings entries
 * onto the same property setters, so they persist the same way. Access point credentials are
 * stored as JSON passed through Crypto.EncryptTripleDes and read back through
 * Crypto.DecryptTripleDES.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Text.RegularExpressions;
using Newtonsoft.Json;

namespace libDraneTia
{
    public class GlobalSettings
    {
        /// <summary>
        /// Stored name to stored text for every setting; LoadSettings replaces the whole object. An
        /// empty dictionary is the signal that nothing is loaded yet.
        /// </summary>
        private static Dictionary<string, string> _Settings = new Dictionary<string, string>();
        /// <summary>
        /// LoadSettings reads this file and SaveSettings overwrites it in full.
        /// </summary>
        private const string SettingPath = @"C:\install\DraneTiaSettings.txt";
        /// <summary>
        /// Must not appear in a key or value, because LoadSettings keeps only the text between the
        /// first and second delimiter as the value.
        /// </summary>
        private const string KeyValueDelimiter = "::";
        /// <summary>
        /// Taken by SaveSettings so that file rewrites run one at a time.
        /// </summary>
        private static Object SettingsLock = new Object();

        public delegate void Log(string text);
        /// <summary>
        /// Raised directly with the exception text when LoadSettingsFromDictionary fails.
        /// </summary>
        public static event Log LogError;

        /// <summary>
        /// Integer keys for LoadSettingsFromDictionary, numbered by position: SplashScreen is 0 and
        /// MicBoostLvl is 13. These are not the file names; SplashScreen is stored as
        /// "SplashScreenEnabled" and AllowedAccessPoints as "AccessPointCredentials".
        /// </summary>
        public enum KioskSettings : int
        {
            SplashScreen,
            AdditionalLoggingEnabled,
            WebBrowserMemoryFixEnabled,
            DisableChromiumGPU,
            DeviceVolume,
            AllowedAccessPoints,
            MultipleAccessPointsEnabled,
            MaxMemoryPercent,
            MemoryThreshold,
            EnableMemoryRestarting,
            MicVolume,
            RestrictKeyboard,
            DraneTiaPatent,
            MicBoostLvl
        }

        /// <summary>
        /// Casts each integer key to KioskSettings and assigns the value through the matching
        /// property, so a changed entry is written to the file. Keys without a case are skipped.
        /// Bool and string entries are cast directly, so a value of another type throws. The single
        /// catch then stops the loop: earlier entries stay applied, later ones are not, and
        /// LogError gets the exception text.
        /// </summary>
        public static void LoadSettingsFromDictionary(Dictionary<int, object> SettingsDictionary)
        {
            try
            {
                foreach (var value in SettingsDictionary)
                {
                    switch ((KioskSettings)value.Key)
                    {
                        case KioskSettings.AdditionalLoggingEnabled:
                            AdditionalLoggingEnabled = (bool)value.Value;
                            break;
                        case KioskSettings.SplashScreen:
                            SplashScreenEnabled = (bool)value.Value;
                            break;
                        case KioskSettings.DisableChromiumGPU:
                            DisableChromiumGPU = (bool)value.Value;
                            break;
                        case KioskSettings.WebBrowserMemoryFixEnabled:
                            WebBrowserMemoryFixEnabled = (bool)value.Value;
                            break;
                        case KioskSettings.DeviceVolume:
                            int deviceVolume = 0;
                            // A failed TryParse leaves 0, so a value of "abc" stores a volume of
                            // 0.
                            int.TryParse(value.Value.ToString(), out deviceVolume);
                            DeviceVolume = deviceVolume;
                            break;
                        case KioskSettings.AllowedAccessPoints:
                            // An empty value leaves the stored credentials unchanged. Otherwise
                            // the decrypted JSON list replaces them through the property setter,
                            // which encrypts it again.
                            if (!string.IsNullOrEmpty(value.Value.ToString()))
                            {
                                AccessPointCredentials = JsonConvert.DeserializeObject<List<AccessPointCredential>>(Crypto.DecryptTripleDES(value.Value.ToString()));
                            }
                            break;
                        case KioskSettings.MultipleAccessPointsEnabled:
                            MultipleAccessPointsEnabled = (bool)value.Value;
                            break;
                        case KioskSettings.MaxMemoryPercent:
                            // A value that does not parse stores the default, 60 here and 800 in
                            // the MemoryThreshold case below.
                            int MaxMemoryPercentI = 60;
                            if (!int.TryParse(value.Value.ToString(), out MaxMemoryPercentI)) MaxMemoryPercentI = 60;
                            MaxMemoryPercent = MaxMemoryPercentI;
                            break;
                        case KioskSettings.MemoryThreshold:
                            int MemoryThresholdI = 800;
                            if (!int.TryParse(value.Value.ToString(), out MemoryThresholdI)) MemoryThresholdI = 800;
                            MemoryThreshold = MemoryThresholdI;
                            break;
                        case KioskSettings.EnableMemoryRestarting:
                            EnableMemoryRestarting = (bool)value.Value;
                            break;
                        case KioskSettings.MicVolume:
                            int micVolume = 0;
                            int.TryParse(value.Value.ToString(), out micVolume);
                            MicVolume = micVolume;
                            break;
                        case KioskSettings.RestrictKeyboard:
                            RestrictKeyboard = (bool)value.Value;
                            break;
                        case KioskSettings.DraneTiaPatent:
                            DraneTiaPatent = (string)value.Value;
                            break;
                        case KioskSettings.MicBoostLvl:
                            // A value that does not parse stores 0 here, while the getter's
                            // default for a missing key is 1.
                            int micBoostLvl = 0;
                            int.TryParse(value.Value.ToString(), out micBoostLvl);
                            MicBoostLvl = micBoostLvl;
                            break;
                    }
                }
            }
            catch (Exception ex) { LogError(ex.ToString()); }
        }

        private const string strMicBoostLvl = "MicBoostLvl";
        /// <summary>
        /// A missing key adds "1" to the file and returns 1. Stored text that is not an integer
        /// reads as 0, because TryParse overwrites value on failure.
        /// </summary>
        public static int MicBoostLvl
        {
            get 
            {
                int value = 0;
                int.TryParse(GetSetting(strMicBoostLvl, "1"), out value);
                return value;
            }
            set { SetSetting(strMicBoostLvl, value.ToString()); }
        }

        private const string strDraneTiaPatent = "DraneTiaPatent";
        public static string DraneTiaPatent
        {
            get 
            {
                string defaultPatent = "United States patents US 9106789B1, US 8498937B1, US 9311627B1, US 9858632B1, US 9742935B1.  Other patents pending.  All rights reserved.";
                // A null set earlier is stored as an empty value, so this returns an empty string.
                return GetSetting(strDraneTiaPatent, defaultPatent).Replace("[CRLF]", "\r\n");
            }
            // Line breaks ("\r\n", "\n" or "\r") are stored as the literal marker [CRLF] so that
            // the text fits on one line of the file. The getter turns the marker back into "\r\n".
            // A null value is stored as an empty one, and its line is written as "DraneTiaPatent::".
            set { SetSetting(strDraneTiaPatent, value != null ? Regex.Replace(value, "\r\n|\n|\r", "[CRLF]") : string.Empty); }
        }


        private const string strRestrictKeyboard = "RestrictKeyboard";
        /// <summary>
        /// The default true applies only when the key is missing. TryParse sets false on failure,
        /// so stored text other than "True" or "False" (in any case) reads as false.
        /// </summary>
        public static bool RestrictKeyboard
        {
            get
            {
                bool value = true;
                bool.TryParse(GetSetting(strRestrictKeyboard, value.ToString()), out value);
                return value;
            }
            set { SetSetting(strRestrictKeyboard, value.ToString()); }
        }

        private const string strEnableMemoryRestarting = "EnableMemoryRestarting";
        public static bool EnableMemoryRestarting
        {
            get 
            {
                bool value = false;
                bool.TryParse(GetSetting(strEnableMemoryRestarting, value.ToString()), out value);                
                return value;
            }
            set { SetSetting(strEnableMemoryRestarting, value.ToString()); }
        }

        private const string strMemoryThreshold = "MemoryThreshold";
        /// <summary>
        /// 800 is used only for a missing key; stored text that does not parse reads as 0.
        /// </summary>
        public static int MemoryThreshold
        {
            get 
            {
                int value = 800;
                int.TryParse(GetSetting(strMemoryThreshold,value.ToString()), out value);
                return value;
            }
            set { SetSetting(strMemoryThreshold, value.ToString()); }
        }

        private const string strMaxMemoryPercent = "MaxMemoryPercent";
        /// <summary>
        /// As with MemoryThreshold, 60 covers a missing key and unparsable text reads as 0. No
        /// range is enforced.
        /// </summary>
        public static int MaxMemoryPercent
        {
            get 
            {
                int value = 60;
                int.TryParse(GetSetting(strMaxMemoryPercent, value.ToString()), out value);
                return value;
            }
            set { SetSetting(strMaxMemoryPercent, value.ToString()); }
        }

        private const string strAccessPointCredentials = "AccessPointCredentials";
        /// <summary>
        /// A missing key stores an empty string and passes it to DecryptTripleDES. A null result
        /// from deserializing becomes an empty list. Each get builds a new list, so editing the
        /// returned list changes nothing until it is assigned back.
        /// </summary>
        public static List<AccessPointCredential> AccessPointCredentials
        {
            get 
            {
                List<AccessPointCredential> credentials = JsonConvert.DeserializeObject<List<AccessPointCredential>>(Crypto.DecryptTripleDES(GetSetting(strAccessPointCredentials, string.Empty)));
                if (credentials == null)
                {
                    credentials = new List<AccessPointCredential>();
                }
                return credentials;
            }
            // The whole list is serialized and encrypted as one value, so each assignment replaces
            // every stored credential.
            set { SetSetting(strAccessPointCredentials, Crypto.EncryptTripleDes(JsonConvert.SerializeObject(value))); }
        }

        /// <summary>
        /// Built on each get from the SSIDs of AccessPointCredentials, in list order; it has no
        /// storage of its own. Assignments have no effect, so change access points through
        /// AccessPointCredentials.
        /// </summary>
        public static List<string> AllowedAccessPoints
        {
            get
            {
                List<string> ssids = new List<string>();
                foreach (AccessPointCredential cred in AccessPointCredentials) { ssids.Add(cred.SSID); }
                return ssids;
            }
            set { }
        }

        private const string strSplashScreenEnabled = "SplashScreenEnabled";
        /// <summary>
        /// Default true for a missing key; the file key is "SplashScreenEnabled", not the enum
        /// name.
        /// </summary>
        public static bool SplashScreenEnabled
        {
            get
            {
                bool value = true;
                bool.TryParse(GetSetting(strSplashScreenEnabled, value.ToString()), out value);
                return value;
            }
            set { SetSetting(strSplashScreenEnabled, value.ToString()); }
        }

        private const string strAdditionalLoggingEnabled = "AdditionalLoggingEnabled";
        public static bool AdditionalLoggingEnabled
        {
            get
            {
                bool value = false;
                bool.TryParse(GetSetting(strAdditionalLoggingEnabled, value.ToString()), out value);
                return value;
            }
            set { SetSetting(strAdditionalLoggingEnabled, value.ToString()); }
        }

        private const string strWebBrowserMemoryFixEnabled = "WebBrowserMemoryFixEnabled";
        public static bool WebBrowserMemoryFixEnabled
        {
            get
            {
                bool value = false;
                bool.TryParse(GetSetting(strWebBrowserMemoryFixEnabled, value.ToString()), out value);
                return value;
            }
            set { SetSetting(strWebBrowserMemoryFixEnabled, value.ToString()); }
        }

        private const string strDisableChromiumGPU = "DisableChromiumGPU";
        public static bool DisableChromiumGPU
        {
            get
            {
                bool value = false;
                bool.TryParse(GetSetting(strDisableChromiumGPU, value.ToString()), out value);
                return value;
            }
            set { SetSetting(strDisableChromiumGPU, value.ToString()); }
        }

        private const string strDeviceVolume = "DeviceVolume";
        /// <summary>
        /// Any int is stored as given; no volume range is enforced here.
        /// </summary>
        public static int DeviceVolume
        {
            get
            {
                int value = 0;
                int.TryParse(GetSetting(strDeviceVolume, value.ToString()), out value);
                return value;
            }
            set { SetSetting(strDeviceVolume, value.ToString()); }
        }

        private const string strMicrophoneVolume = "MicVolume";
        /// <summary>
        /// Stored under the file key "MicVolume", the same text as the enum name.
        /// </summary>
        public static int MicVolume
        {
            get
            {
                int value = 0;
                int.TryParse(GetSetting(strMicrophoneVolume, value.ToString()), out value);
                return value;
            }
            set { SetSetting(strMicrophoneVolume, value.ToString()); }
        }

        private const string strMultipleAccessPointsEnabled = "MultipleAccessPointsEnabled";
        public static bool MultipleAccessPointsEnabled
        {
            get
            {
                bool value = false;
                bool.TryParse(GetSetting(strMultipleAccessPointsEnabled, value.ToString()), out value);
                return value;
            }
            set { SetSetting(strMultipleAccessPointsEnabled, value.ToString()); }
        }

        /// <summary>
        /// Inserts only absent keys and then rewrites the whole file; for an existing key it does
        /// nothing. GetSetting calls it for defaults, so a plain read can write the file.
        /// </summary>
        private static void AddSetting(string SettingsKey, string SettingsValue)
        {
            if (!_Settings.Keys.Contains(SettingsKey))
            {
                _Settings.Add(SettingsKey, SettingsValue);
                SaveSettings();
            }
        }

        /// <summary>
        /// Truncates the file and writes every pair in dictionary enumeration order.
        /// </summary>
        private static void SaveSettings()
        {
            lock (SettingsLock)
            {
                try
                {
                    using (System.IO.StreamWriter outputFile = new System.IO.StreamWriter(SettingPath, false))
                    {
                        foreach (var pair in _Settings)
                        {
                            outputFile.WriteLine(pair.Key + KeyValueDelimiter + pair.Value);
                        }
                    };
                }
                catch (Exception)
                {
                    try
                    {
                        // A failed write can leave a partial file. Deleting it means the next
                        // LoadSettings starts from no file, while the in-memory values stay as
                        // they were.
                        if (System.IO.File.Exists(SettingPath)) System.IO.File.Delete(SettingPath);
                    }
                    catch (Exception) { }
                }
            }
        }

        /// <summary>
        /// Replaces the dictionary before touching the file, so earlier in-memory values are
        /// dropped even when the file is missing.
        /// </summary>
        private static void LoadSettings()
        {
            try
            {
                _Settings = new Dictionary<string, string>();
                if (System.IO.File.Exists(SettingPath))
                {
                    using (System.IO.StreamReader file = new System.IO.StreamReader(SettingPath))
                    {
                        string line = "";
                        while ((line = file.ReadLine()) != null)
                        {
                            // "DeviceVolume::50" splits into ["DeviceVolume", "50"]. A line
                            // without the delimiter, such as a blank one, gives one part, so
                            // parts[1] throws. A repeated key makes Add throw. Either way the
                            // catch deletes the file, and the dictionary keeps the lines read
                            // before the failure.
                            string[] parts = line.Split(new string[] { KeyValueDelimiter }, StringSplitOptions.None);
                            _Settings.Add(parts[0], parts[1]);
                        }
                    }
                }
            }
            catch (Exception)
            {
                try
                {
                    if(System.IO.File.Exists(SettingPath)) System.IO.File.Delete(SettingPath);
                }
                catch (Exception) { }
            }
        }

        /// <summary>
        /// Returns the stored text unparsed and leaves parsing to the caller. A key that is missing
        /// is added with DefaultValue and saved, so the first read of each setting creates its line
        /// in the file.
        /// </summary>
        private static string GetSetting(string SettingsKey, string DefaultValue)
        {
            // A missing file leaves the dictionary empty, but the AddSetting below then makes it
            // non-empty, so the load is not retried on the next call.
            if (_Settings.Count == 0)
            {
                LoadSettings();
            }
            if (_Settings.Keys.Contains(SettingsKey))
            {
                return _Settings[SettingsKey];
            }
            else
            {
                AddSetting(SettingsKey, DefaultValue);
                return DefaultValue;
            }
        }

        /// <summary>
        /// Rewrites the file only when the key is new or its text differs by ordinal comparison.
        /// Assigning DeviceVolume = 50 while "50" is stored does no file I/O.
        /// </summary>
        private static void SetSetting(string SettingsKey, string Value)
        {
            bool changed = false;
            // As in GetSetting, the file is loaded first, so that saving keeps the other settings.
            if (_Settings.Count == 0)
            {
                LoadSettings();
            }
            if (_Settings.Keys.Contains(SettingsKey))
            {
                if (_Settings[SettingsKey] != Value)
                {
                    changed = true;
                    _Settings[SettingsKey] = Value;
                }
            }
            else
            {
                // AddSetting saves on its own, so changed stays false and the file is not written
                // twice.
                AddSetting(SettingsKey, Value);
            }
            if (changed)
            {
                SaveSettings();
            }
        }

    }
}
