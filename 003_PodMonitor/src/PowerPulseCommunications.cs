using System;
using System.Text;
using System.Threading;
using System.Threading.Tasks;
using System.Windows.Forms;
using log4net;
using PodMonitor.TabletStationWS;

namespace PodMonitor
{
    /// <summary>
    /// Reads the pulse codes that the charging station sends over the power line: the power line
    /// status (online 1, offline 0) is sampled every PPCSampleIntervalMS, one bit is taken per
    /// PulseLength ms, and once the bits read equal PulseCodeStartPattern, the next
    /// PulseCodeDataBits + PulseCodeChecksumBits bits are sent, with the kiosk's GUID, to the
    /// tablet station. Then the next start pattern is awaited.
    /// </summary>
    public class PowerPulseCommunications
    {
        private readonly ILog _log = LogManager.GetLogger(typeof(PowerPulseCommunications));
        private readonly int sampleIntervalMS = Properties.Settings.Default.PPCSampleIntervalMS;
        private readonly System.Threading.Timer timSample;
        private readonly object decodeLock = new object();

        private int pulseLength;
        private string startPattern;
        private uint dataBits;
        private uint checksumBits;

        private int samplesInBit;
        private int onesInBit;
        private readonly StringBuilder bits = new StringBuilder();
        private bool readingCode;

        public string KioskGuidString { get; set; }

        public PowerPulseCommunications(string kioskGuidString)
        {
            KioskGuidString = kioskGuidString;
            timSample = new System.Threading.Timer(timSample_Tick, null, sampleIntervalMS, sampleIntervalMS);
        }

        private void timSample_Tick(object state)
        {
            try
            {
                Sample(SystemInformation.PowerStatus.PowerLineStatus == PowerLineStatus.Online ? 1 : 0);
            }
            catch (Exception ex)
            {
                timSample.Change(Timeout.Infinite, Timeout.Infinite);
                _log.Error("The power line status can't be read: sampling stopped.", ex);
            }
        }

        /// <summary>
        /// Takes the pulse settings of a check-in. New settings restart the search for a start
        /// pattern.
        /// </summary>
        public void UpdateSettings(int pulseLength, string startPattern, uint dataBits, uint checksumBits)
        {
            lock (decodeLock)
            {
                startPattern = startPattern.Trim();
                if (pulseLength == this.pulseLength && startPattern == this.startPattern && dataBits == this.dataBits && checksumBits == this.checksumBits) return;
                this.pulseLength = pulseLength;
                this.startPattern = startPattern;
                this.dataBits = dataBits;
                this.checksumBits = checksumBits;
                samplesInBit = onesInBit = 0;
                bits.Clear();
                readingCode = false;
                _log.Info(string.Format("Pulse settings: {0} ms a bit, start pattern {1}, {2} data bits, {3} checksum bits", pulseLength, startPattern, dataBits, checksumBits));
            }
        }

        /// <summary>
        /// Decodes one sample of the power line (1 online, 0 offline). A bit is the majority of
        /// the samples in its PulseLength ms. Until the settings give a pulse length, it only
        /// samples.
        /// </summary>
        public void Sample(int level)
        {
            string code = null;
            lock (decodeLock)
            {
                if (pulseLength <= 0) return;
                onesInBit += level;
                if (++samplesInBit < Math.Max(1, pulseLength / sampleIntervalMS)) return;
                bits.Append(2 * onesInBit > samplesInBit ? '1' : '0');
                samplesInBit = onesInBit = 0;

                if (!readingCode)
                {
                    if (bits.Length > startPattern.Length) bits.Remove(0, bits.Length - startPattern.Length);
                    if (bits.ToString() != startPattern) return;
                    readingCode = true;
                    bits.Clear();
                }
                if (bits.Length < dataBits + checksumBits) return;
                code = bits.ToString();
                readingCode = false;
                bits.Clear();
            }
            Task.Run(() => Send(code));
        }

        private void Send(string code)
        {
            try
            {
                var client = new TabletStationService1SoapClient("TabletStationWS.TabletStationService1Soap");
                var request = new ProcessPulseCodeRequest { KioskGuid = KioskGuidString, PulseCode = code };
                ProcessPulseCodeResponse response = client.ProcessPulseCode(new ProcessPulseCodeRequest1(request));
                _log.Info("Pulse code " + code + ": " + response.ProcessPulseCodeResult.StatusCode);
                client.Close();
            }
            catch (Exception ex)
            {
                _log.Error("Error sending pulse code " + code, ex);
            }
        }
    }
}
