using System.Diagnostics;
using System.IO;
using libDraneTia;
using Xunit;

namespace CSharp.Tests
{
    public class DisableHardwareTests
    {
        private const string Runs = Drive.Install + "DisableDevice.runs";

        public DisableHardwareTests()
        {
            // DisableDevice.exe is an outside tool: a script of that name writes down its arguments.
            File.WriteAllText(Drive.Install + "DisableDevice.exe", "#!/bin/sh\nfor a; do printf '[%s]' \"$a\"; done >> C:/install/DisableDevice.runs\necho >> C:/install/DisableDevice.runs\n");
            Process.Start("chmod", "+x C:/install/DisableDevice.exe").WaitForExit();
            Drive.Delete(Runs);
        }

        [Fact]
        public void StopHardwareRunsTheToolOncePerLineOfTheList()
        {
            File.WriteAllLines(Drive.Install + "DisableDevices.txt", new[] { "Camera Sensor|ACPI|2", "Bosch Accelerometer" });

            DisableHardware.StopHardware(true);

            Assert.Equal(new[] { "[False][Camera Sensor][ACPI][2]", "[False][Bosch Accelerometer]" }, File.ReadAllLines(Runs));
        }

        [Fact]
        public void StopHardwareRunsNothingWithoutTheList()
        {
            Drive.Delete(Drive.Install + "DisableDevices.txt");

            DisableHardware.StopHardware(false);

            Assert.False(File.Exists(Runs));
        }
    }
}
