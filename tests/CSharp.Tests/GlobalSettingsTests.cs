/*
 * Exercises how GlobalSettings keeps its values in DraneTiaSettings.txt, one key::value line per
 * setting. Restart swaps the private static _Settings cache for an empty dictionary, so the next
 * get or set has to go back to the file. That is how each test proves a value was written and not
 * only cached. The tests also show which inputs are converted, defaulted or thrown away on the
 * way.
 */
using System.Collections.Generic;
using System.IO;
using System.Reflection;
using libDraneTia;
using Xunit;

namespace CSharp.Tests
{
    public class GlobalSettingsTests
    {
        private const string SettingsFile = Drive.Install + "DraneTiaSettings.txt";

        /// <summary>Forgets what GlobalSettings holds in memory, as a new process would.</summary>
        private static void Restart()
        {
            // Setting a static field passes null as the target; the empty dictionary is what the
            // tests expect to trigger a reload from disk.
            typeof(GlobalSettings).GetField("_Settings", BindingFlags.NonPublic | BindingFlags.Static).SetValue(null, new Dictionary<string, string>());
        }

        [Fact]
        public void AValueRoundTripsThroughTheSettingsFile()
        {
            Restart();
            GlobalSettings.DeviceVolume = 42;
            GlobalSettings.DraneTiaPatent = "line one\r\nline two";

            Restart();

            Assert.Equal(42, GlobalSettings.DeviceVolume);
            Assert.Equal("line one\r\nline two", GlobalSettings.DraneTiaPatent);
            // CR LF is stored as the literal [CRLF] token, so a multi-line value stays on one file
            // line.
            Assert.Contains("DraneTiaPatent::line one[CRLF]line two", File.ReadAllLines(SettingsFile));
        }

        [Fact]
        public void AMissingKeyIsWrittenWithItsDefault()
        {
            File.WriteAllLines(SettingsFile, new[] { "DeviceVolume::5" });
            Restart();

            Assert.Equal(60, GlobalSettings.MaxMemoryPercent);
            // Reading a key that is absent returns its default (60 here) and appends it to the
            // file, leaving existing lines first and in order.
            Assert.Equal(new[] { "DeviceVolume::5", "MaxMemoryPercent::60" }, File.ReadAllLines(SettingsFile));
        }

        [Fact]
        public void LoadSettingsFromDictionaryAppliesTheNumberedEntries()
        {
            Restart();
            // Values arrive as objects keyed by KioskSettings number; a bool and a numeric string
            // are applied, while text that is not a number leaves MemoryThreshold at its default
            // of 800.
            GlobalSettings.LoadSettingsFromDictionary(new Dictionary<int, object>
            {
                { (int)GlobalSettings.KioskSettings.RestrictKeyboard, false },
                { (int)GlobalSettings.KioskSettings.MicVolume, "35" },
                { (int)GlobalSettings.KioskSettings.MemoryThreshold, "not a number" },
            });

            Restart();

            Assert.False(GlobalSettings.RestrictKeyboard);
            Assert.Equal(35, GlobalSettings.MicVolume);
            Assert.Equal(800, GlobalSettings.MemoryThreshold);
        }

        [Fact]
        public void ASetterBeforeAnyReadKeepsTheStoredSettings()
        {
            File.WriteAllLines(SettingsFile, new[] { "DeviceVolume::5" });
            Restart();

            GlobalSettings.MicVolume = 7;

            // The setter has to load the file before writing; if it did not, DeviceVolume::5 would
            // be lost when MicVolume is saved.
            Assert.Equal(new[] { "DeviceVolume::5", "MicVolume::7" }, File.ReadAllLines(SettingsFile));
        }

        [Fact]
        public void DraneTiaPatentTakesANullAndBareNewlines()
        {
            Restart();
            GlobalSettings.DeviceVolume = 42;

            // Null reads back as empty, and a bare \n comes back as \r\n after the reload;
            // DeviceVolume still being 42 shows these writes left other keys alone.
            GlobalSettings.DraneTiaPatent = null;
            Assert.Equal(string.Empty, GlobalSettings.DraneTiaPatent);

            GlobalSettings.DraneTiaPatent = "line one\nline two";
            Restart();

            Assert.Equal("line one\r\nline two", GlobalSettings.DraneTiaPatent);
            Assert.Equal(42, GlobalSettings.DeviceVolume);
        }

        [Fact]
        public void ADamagedFileIsDeletedAndTheDefaultsComeBack()
        {
            // One line without the :: delimiter makes the whole file count as damaged, so even the
            // valid DeviceVolume::9 is dropped and only the default 0 is written back.
            File.WriteAllLines(SettingsFile, new[] { "a line without a delimiter", "DeviceVolume::9" });
            Restart();

            Assert.Equal(0, GlobalSettings.DeviceVolume);
            Assert.Equal(new[] { "DeviceVolume::0" }, File.ReadAllLines(SettingsFile));
        }
    }
}
