/*
 * Checks that DisableHardware.StopHardware reads DisableDevices.txt from the install folder and
 * launches the device tool once for each line. It does this by reading what the tool appended to
 * host.log.
 */
using System.IO;
using libDraneTia;
using Xunit;

namespace CSharp.Tests
{
    public class DisableHardwareTests
    {
        // C:\install\DisableDevice.exe is the stand-in of stubs/bin: it writes its name and
        // arguments to host.log in the run folder.
        private const string HostLog = "host.log";

        /// <summary>
        /// xUnit creates a new instance for each test, so host.log is cleared before every test and
        /// the empty-list test can rely on its absence.
        /// </summary>
        public DisableHardwareTests()
        {
            Drive.Delete(HostLog);
        }

        [Fact]
        public void StopHardwareRunsTheToolOncePerLineOfTheList()
        {
            File.WriteAllLines(Drive.Install + "DisableDevices.txt", new[] { "Camera Sensor|ACPI|2", "Bosch Accelerometer" });

            DisableHardware.StopHardware(true);

            // Each '|' in a list line becomes a separate argument; the leading False does not
            // follow the true passed in.
            Assert.Equal(new[] { "DisableDevice False Camera Sensor ACPI 2", "DisableDevice False Bosch Accelerometer" }, File.ReadAllLines(HostLog));
        }

        [Fact]
        public void StopHardwareRunsNothingWithoutTheList()
        {
            Drive.Delete(Drive.Install + "DisableDevices.txt");

            DisableHardware.StopHardware(false);

            Assert.False(File.Exists(HostLog));
        }
    }
}
