/*
 * Checks how Config.ConfigFile.LoadConfig reads and creates config.ini. One test writes eight
 * lines and reads back the parsed fields. The other deletes the file and expects a new one with a
 * fresh GUID. Both tests share the static Config.ConfigFile, so each assertion sees whatever
 * LoadConfig last set.
 */
using System;
using System.IO;
using libDraneTia;
using Xunit;

namespace CSharp.Tests
{
    public class ConfigTests
    {
        private const string ConfigIni = @"c:\install\config.ini";

        [Fact]
        public void ReadsTheKioskConfigFile()
        {
            var guid = Guid.NewGuid();
            // The values go in line order: URL, GUID, reboot time, a fourth value these tests do
            // not read back, then the focus flag and its start, max and step.
            File.WriteAllLines(ConfigIni, new[] { "http://kiosk.test/lock.aspx", guid.ToString(), "4", "1000", "true", "10", "90", "5" });

            Config.ConfigFile.LoadConfig();

            // The URL is expected back with ?KioskID= and the GUID from the second line appended.
            Assert.Equal("http://kiosk.test/lock.aspx?KioskID=" + guid, Config.ConfigFile.Url);
            Assert.Equal(guid, Config.ConfigFile.KioskGUID);
            Assert.Equal(4, Config.ConfigFile.RebootTime);
            Assert.True(Config.ConfigFile.FocusOverride);
            Assert.Equal(10, Config.ConfigFile.FocusStart);
            Assert.Equal(90, Config.ConfigFile.FocusMax);
            Assert.Equal(5, Config.ConfigFile.FocusStep);
        }

        [Fact]
        public void WritesANewConfigFileWithAFreshGuidWhenItIsMissing()
        {
            Drive.Delete(ConfigIni);

            Config.ConfigFile.LoadConfig();

            string[] lines = File.ReadAllLines(ConfigIni);
            Assert.NotEqual(Guid.Empty, Config.ConfigFile.KioskGUID);
            Assert.Equal(Config.ConfigFile.KioskGUID.ToString(), lines[1]);
            // Index 2 is the reboot time (4 in the first test), so 3 is what a newly created file
            // holds.
            Assert.Equal(new[] { "3", "1000" }, new[] { lines[2], lines[3] });
            Assert.EndsWith("?KioskID=" + lines[1], Config.ConfigFile.Url);
        }
    }
}
