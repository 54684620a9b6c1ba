using System;
using System.Diagnostics;
using System.IO;
using System.Reflection;
using System.Security;
using System.ServiceProcess;
using log4net;
using log4net.Config;
using log4net.Repository.Hierarchy;

namespace libDraneTia 
{
    public static class DisableHardware 
    {
        public static ILog _log;

        static string DisableDevicefile = @"C:\install\DisableDevices.txt";
        static char[] delimiter = new char[1] { '|' };
        static string shutdownFile = @"C:\install\ShutdownFlag.txt";
        static object ThreadLock = new object();

        /// <summary>
        /// Configures log4net from the application configuration before the logger is fetched, so
        /// _log is ready for first use.
        /// </summary>
        static DisableHardware()
        {
            XmlConfigurator.Configure();

            _log = LogManager.GetLogger(MethodBase.GetCurrentMethod().DeclaringType);
        }
    
        public static void StopHardware(bool stop)
        {
            if(stop)
            {
                _log.Info("Stopping Hardware");
            }
            else
            {
                _log.Info("Starting Hardware");
            }
            
            // The flag is inverted because ChangeHardwareStatus takes "enable" while this method
            // takes "stop".
            ChangeHardwareStatus(!stop);
        }

        /// <summary>
        /// Stop or start the PQ Digitizer services
        /// </summary>
        /// <param name="stop">If true we stop the services, if false we start them</param>
        static void StopServices(bool stop)
        {
            ServiceController[] scServices;
            ServiceController sc = null;

            scServices = ServiceController.GetServices();

            try
            {
                foreach (ServiceController scTemp in scServices)
                {
                    sc = null;

                    // Only these two exact service names are acted on; all others are skipped.
                    if (scTemp.ServiceName == "PQMTDigitizer" || scTemp.ServiceName == "MTDigitizer")
                        sc = new ServiceController(scTemp.ServiceName);

                    if (sc != null)
                    {
                        // Acts only from Running or Stopped, so a service in a pending state is
                        // left alone.
                        if (stop && sc.Status == ServiceControllerStatus.Running)
                        {
                            sc.Stop();

                            _log.Info("Stopped " + scTemp.ServiceName);
                        }

                        if (!stop && sc.Status == ServiceControllerStatus.Stopped)
                        {
                            // Start the service if the current status is "Stopped".

                            sc.Start();

                            _log.Info("Started " + scTemp.ServiceName);
                        }
                    }
                }
            }
            catch
            {
                // Do nothing
            }
        }


        /// <summary>
        /// Runs the disable or enable commands
        /// </summary>
        /// <param name="enable">If true we enable devices, if false we disable them</param>
        /// <param name="attempt">Not used</param>
        static void ChangeHardwareStatus(bool enable, int attempt = 0)
        {
            _log.Info("Change Hardware Status: " + enable);
			
			try {
				//get a list of devices to Enable/disable
				ProcessStartInfo processStartInfo = new ProcessStartInfo();
				
				// When the list file is missing, nothing is changed and only an error is logged.
				if (File.Exists(DisableDevicefile))
				{
					var fileContents = File.ReadAllLines(DisableDevicefile);
					
					foreach (var line in fileContents)
					{
						// Each line is either "a|b|c" or "a"; every field is quoted before being
						// passed to the tool.
						var fields = line.Split(delimiter);
						
						if (fields.Length > 0)
						{
							var arguments = string.Empty;
							
							// A line with two fields or more than three leaves arguments empty,
							// and the tool is still run with no arguments.
							if (fields.Length == 3)
							{
								// The bool becomes "True" or "False", so a line "x|y|z" with
								// enable true gives: True "x" "y" "z".
								arguments = enable + " \"" + fields[0] + "\" \"" + fields[1] + "\" \"" + fields[2] + "\"";
							}
							
							if (fields.Length == 1)
							{
								arguments = enable + " \"" + fields[0] + "\"";
							}
							
							processStartInfo.Arguments = arguments;
							processStartInfo.FileName = @"C:\install\DisableDevice.exe";
							processStartInfo.WindowStyle = ProcessWindowStyle.Hidden;
							processStartInfo.CreateNoWindow = false;
							
							var process = Process.Start(processStartInfo);
							
							try
							{
								// Waits for each device change to finish before the next, so the
								// lines are applied one at a time in file order.
								process.WaitForExit();
								
								if (process.ExitCode == 0)
								{
									_log.Info("Disable Device ran successfully: " + processStartInfo.FileName + " " + processStartInfo.Arguments);
								}
								else
								{
									_log.Info("Disable Device Failed");
								}
							}
							finally
							{
								if (process != null)
									process.Dispose();
							}
						}
						else
						{
							// Split always returns at least one element, so this branch is never
							// reached.
							_log.Error("Wrong number of arguments for DisableDevice.exe: " + processStartInfo.FileName + " " + processStartInfo.Arguments);
						}
					}
				}
				else
				{
					_log.Error("Could not find Disable Device file at " + DisableDevicefile);
				}
				
			}
			catch (Exception ex)
			{
			
                // Any exception stops the remaining lines; devices already changed stay changed.
                _log.Error("Error disabling devices: " + ex.Message + "\n" + ex.StackTrace);
			}
		}
    }
}
