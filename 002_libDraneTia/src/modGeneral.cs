/*
 * Turns on TLS 1.0, 1.1 and 1.2 for the whole process for later ServicePointManager-based
 * connections such as WebClient, and returns false if the runtime rejects the setting.
 */
using System;
using System.Net;

namespace libDraneTia
{
    public static class modGeneral
    {
        public static bool setSecurityProtocol()
        {
            try
            {
                ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls | SecurityProtocolType.Tls11 | SecurityProtocolType.Tls12;
                return true;
            }
            catch (Exception ex)
            {
                return false;
            }
        }
    }
}
