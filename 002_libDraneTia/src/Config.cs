/*
 * Holds the kiosk's runtime settings, read from a fixed, line-based config.ini through one lazily
 * created instance. The first read of ConfigFile builds the object, which sets up log4net, and
 * then calls LoadConfig. Later reads return the same object without loading again. LoadConfig
 * either parses the existing file by line position or, when the file is absent, creates it with a
 * new kiosk GUID and default values.
 */
using System;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Text;
using log4net;


namespace libDraneTia
{
    public class Config
    {
        public ILog _log;

        private static Config instance;

        private int rebootTime;
        private string url;
        private Boolean focusOverride = false;
        private int focusStart;
        private int focusStep;
        private int focusMax;
        private Guid kioskGUID;

        /// <summary>
        /// Each member's value is the zero-based line index in config.ini where that setting sits,
        /// so reordering the members changes the file layout the code expects.
        /// </summary>
        enum ConfigFormat
        {
            Url = 0,
            KioskGuid,
            RebootTime,
            Version,
            FocusOverride,
            FocusStart,
            FocusMax,
            FocusStep
        }

        /// <summary>
        /// The constructor is private, so ConfigFile is the only way to get an instance. log4net is
        /// configured here, before LoadConfig writes its first log entry.
        /// </summary>
        private Config()
        {
            // Use log4net library to log events of this application.

            // When this method is called the framework reads the configuration data 
            // from the default application configuration file.
            log4net.Config.XmlConfigurator.Configure();

            _log = LogManager.GetLogger(System.Reflection.MethodBase.GetCurrentMethod().DeclaringType);
        }

        public static Config ConfigFile
        {
            get
            {
                if (instance == null)
                {
                    instance = new Config();
                    instance.LoadConfig();
                }
                return instance;
            }
        }

        public int RebootTime
        { 
            get
            {
                return rebootTime;
            }
        }

        public string Url
        {
            get
            {
                return url;
            }
        }

        public bool FocusOverride
        {
            get
            {
                return focusOverride; 
            }
        }

        public Int32 FocusStart
        {
            get
            {
                return focusStart;
            }
        }

        public Int32 FocusStep
        {
            get
            {
                return focusStep;
            }
        }

        public Int32 FocusMax
        {
            get
            {
                return focusMax;
            }
        }

        public Guid KioskGUID
        {
            get
            {
                return kioskGUID;
            }
        }

        public void LoadConfig()
        {
            _log.Info("Load Config");
            FileInfo fi = new FileInfo(@"c:\install\config.ini");
            System.Text.StringBuilder sb;
            if (fi.Exists)
            {
                string[] data = File.ReadAllLines(@"c:\install\config.ini");

                // Convert.ToInt32 throws if the RebootTime line is not an integer. A file shorter
                // than three lines throws IndexOutOfRangeException here, and either exception
                // leaves LoadConfig.
                rebootTime = Convert.ToInt32(data[(int)ConfigFormat.RebootTime]);

                sb = new StringBuilder();
                // The URL is the first line with the GUID line appended as a query value; for
                // example, lines "U" and "G" give "U?KioskID=G".
                sb.Append(data[(int)ConfigFormat.Url]);
                sb.Append("?KioskID=");
                sb.Append(data[(int)ConfigFormat.KioskGuid]);

                url = sb.ToString();
                // TryParse does not throw on malformed text, so a bad GUID line still loads, and
                // the URL carries the raw text.
                Guid.TryParse(data[(int)ConfigFormat.KioskGuid], out kioskGUID);
                // Focus settings are read only when the file has at least eight lines, since index
                // 7 is FocusStep. Otherwise the fields keep false and zero, as they do for files
                // written by the branch below.
                if (data.Length > (int)ConfigFormat.FocusStep)
                {
                    focusOverride = bool.Parse(data[(int)ConfigFormat.FocusOverride]);
                    focusStart = int.Parse(data[(int)ConfigFormat.FocusStart]);
                    focusStep = int.Parse(data[(int)ConfigFormat.FocusStep]);
                    focusMax = int.Parse(data[(int)ConfigFormat.FocusMax]);
                }
                
            }
            else
            {
                Int32 version = 1000;

                // Only four lines are written, so a later run reads this file as having no focus
                // settings and keeps their defaults.
                string[] data = { "http://deposits.kiosk-host.example/webserver/lockdownkiosk.aspx", kioskGUID.ToString(), rebootTime.ToString(), version.ToString() };

                sb = new StringBuilder();
                sb.Append(data[(int)ConfigFormat.Url]);
                sb.Append("?KioskID=");
                // A fresh GUID replaces the placeholder in slot 1 before it is appended, so the
                // file and the URL carry the same identifier.
                kioskGUID = Guid.NewGuid();
                data[(int)ConfigFormat.KioskGuid] = kioskGUID.ToString();
                sb.Append(data[(int)ConfigFormat.KioskGuid]);

                // The defaults saved to the file are a reboot time of 3 and version 1000.
                rebootTime = 3;
                data[(int)ConfigFormat.RebootTime] = rebootTime.ToString();
                data[(int)ConfigFormat.Version] = version.ToString();

                File.WriteAllLines(@"c:\install\config.ini", data);
                url = sb.ToString();
            }
        }
    }
}
