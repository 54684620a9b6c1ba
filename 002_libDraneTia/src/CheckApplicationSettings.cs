/*
 * Checks the application's configuration at startup by opening the per-user configuration. If that
 * throws a configuration error, it deletes the file named in the error so the settings can be
 * rebuilt. The method returns true when the main .config file is missing or when a bad file was
 * found or removed.
 */
using System;
using System.Configuration;
using System.Windows.Forms;
using System.IO;

namespace libDraneTia
{
    public class CheckApplicationSettings
    {
        /// <summary>
        /// This method is called when the Application starts, to check the settings and reset if required.
        /// </summary>
        /// <returns>true if settings have been reset.</returns>
        public static bool CheckSettings()
        {
            bool fReturn = false;

            try
            {
                // Opening the roaming and local user configuration makes the framework parse those
                // files, so a corrupt one shows up here as a ConfigurationErrorsException.
                Configuration cfg = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.PerUserRoamingAndLocal);
                if (!File.Exists(Application.ExecutablePath + ".config"))
                    fReturn = true;
            }
            catch (ConfigurationErrorsException confException)
            {
                try
                {
                    string fileName = string.Empty;

                    if (!string.IsNullOrEmpty(confException.Filename))
                        fileName = confException.Filename;
                    else
                    {
                        // When the outer exception has no file name, the inner configuration
                        // exception is checked for one. If neither has it, fileName stays empty
                        // and false is returned.
                        ConfigurationErrorsException settingsEx = confException.InnerException as ConfigurationErrorsException;
                        if ((settingsEx != null) && !string.IsNullOrEmpty(settingsEx.Filename))
                            fileName = settingsEx.Filename;
                    }

                    if (!string.IsNullOrEmpty(fileName))
                    {
                        if (File.Exists(fileName))
                        {
                            FileInfo confFi = new FileInfo(fileName);
                            // The watcher is created before the delete so a deletion that finishes
                            // late is still seen. WaitForChanged has no timeout and blocks until a
                            // Deleted event arrives.
                            FileSystemWatcher deleteConfigWatch = new FileSystemWatcher(confFi.Directory.FullName, confFi.Name);
                            File.Delete(fileName);
                            fReturn = true;

                            if (File.Exists(fileName))
                                deleteConfigWatch.WaitForChanged(WatcherChangeTypes.Deleted);
                            deleteConfigWatch.Dispose();
                        }
                        else
                            fReturn = true;
                    }
                }
                catch (Exception ex)
                {
                }
            }
            return fReturn;
        }
    }
}
