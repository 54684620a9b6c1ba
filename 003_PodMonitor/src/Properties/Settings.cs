namespace PodMonitor.Properties
{
    using System.CodeDom.Compiler;
    using System.Configuration;
    using System.Diagnostics;

    [GeneratedCode("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0")]
    internal sealed class Settings : ApplicationSettingsBase
    {
        private static Settings defaultInstance = (Settings) Synchronized(new Settings());

        [DebuggerNonUserCode, UserScopedSetting, DefaultSettingValue("250")]
        public int PPCSampleIntervalMS
        {
            get
            {
                return (int) this["PPCSampleIntervalMS"];
            }
            set
            {
                this["PPCSampleIntervalMS"] = value;
            }
        }
        public static Settings Default
        {
            get
            {
                return defaultInstance;
            }
        }
    }
}
