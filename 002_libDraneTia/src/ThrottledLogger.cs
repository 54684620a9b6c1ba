using System;
using System.Collections.Generic;
using System.Windows.Forms;
using log4net;

namespace libDraneTia {
    /// <summary>
    /// Writes debug output in three ways: at once, one queued entry per timer tick, or once per
    /// text within a time window.
    /// </summary>
    public class ThrottledLogger {

        private const int UNIQUELOG_CLEANUP_INTERVAL = 1000;

        /// <summary>
        /// Contains a list of strings to log
        /// </summary>
        private readonly Queue<LogInfo> logQueue = new Queue<LogInfo>();

        /// <summary>
        /// Set equality uses only the log text, so a repeated text is rejected while its first
        /// entry stays in the set.
        /// </summary>
        private readonly HashSet<LogInfo> logSet = new HashSet<LogInfo>(new LogComparer());

        /// <summary>
        /// The timer used to throttle the logging
        /// </summary>
        private readonly Timer logTimer = new Timer();

        /// <summary>
        /// The timer used to remove unique logs
        /// </summary>
        private readonly Timer uniqueLogTimer = new Timer();

        /// <summary>
        /// The actual log
        /// </summary>
        private readonly ILog log;

        /// <summary>
        /// Queued throttled logs older than this many milliseconds are discarded (0 keeps them all)
        /// </summary>
        private readonly int removeLogsIfOlderThanXMilliseconds;


        /// <summary>
        /// Creates a new throttled log that discards queued entries older than the cleanup threshold
        /// (useful for preventing long debugging sessions with log of thousands of entries and because you probably dont want to see really old entries)
        /// </summary>
        /// <param name="log">The log to write to</param>
        /// <param name="throttleLogToEveryXMilliseconds">How often a queued entry is written</param>
        /// <param name="cleanUpThreshold">Age in milliseconds after which queued entries are discarded</param>
        public ThrottledLogger(ILog log, int throttleLogToEveryXMilliseconds = 0, int cleanUpThreshold = 0) {
            this.log = log;
            removeLogsIfOlderThanXMilliseconds = cleanUpThreshold;

            // The handler is always attached, but the timer only starts when an interval is given;
            // otherwise LogThrottled logs at once.
            logTimer.Tick += logTimer_Tick;
            if (throttleLogToEveryXMilliseconds > 0) {
                logTimer.Interval = throttleLogToEveryXMilliseconds;
                logTimer.Start();
            }

            // Expired unique entries are removed once a second, so a text can stay blocked up to
            // about a second past its window.
            uniqueLogTimer.Interval = UNIQUELOG_CLEANUP_INTERVAL;
            uniqueLogTimer.Tick += uniqueLogTimer_Tick;
            uniqueLogTimer.Start();
        }

        /// <summary>
        /// Called when the unique log cleanup timer expires.  Gets rid of any stale unique logs.
        /// </summary>
        void uniqueLogTimer_Tick(object sender, EventArgs e) {
            try {
                // An entry expires once its own DateToRemove has passed, regardless of when it was
                // added.
                logSet.RemoveWhere(info => info.DateToRemove < DateTime.Now);
            }
            catch (Exception) {
                //just give up
            }
        }

        /// <summary>
        /// Called when the timer expires and we need to log a message.
        /// </summary>
        void logTimer_Tick(object sender, EventArgs e) {
            try {
                //check to see if we need to clean up the queue (in case we don't have anything waiting to log and don't discard the items)
                if (removeLogsIfOlderThanXMilliseconds > 0) {
                    // Drops stale entries from the head first. With a 5000 ms threshold, an entry
                    // queued at 10:00:00 is discarded after 10:00:05 even if it was never written.
                    while (logQueue.Count > 0 && logQueue.Peek().DateCreated.AddMilliseconds(removeLogsIfOlderThanXMilliseconds) < DateTime.Now) {
                        logQueue.Dequeue();
                    }
                }

                // Writes at most one entry per tick, so a 100 ms interval caps output at about 10
                // lines a second.
                if (logQueue.Count > 0) {
                    log.Debug(logQueue.Dequeue().Log);
                }
            }
            catch (Exception) {
                //just give up
            }
        }

        /// <summary>
        /// Logs something immediately
        /// </summary>
        /// <param name="log">The thing to log</param>
        public void LogImmediately(string log) {
            try {
                this.log.Debug(log);
            }
            catch (Exception) {
            }
        }


        /// <summary>
        /// Logs something throttled
        /// </summary>
        /// <param name="log">The thing to log</param>
        public void LogThrottled(string log) {
            try {
                // A stopped timer means no throttling was requested, so the text is written at
                // once instead of queued.
                if (logTimer.Enabled)
                    logQueue.Enqueue(new LogInfo { Log = log, DateCreated = DateTime.Now });
                else
                    LogImmediately(log);
            }
            catch (Exception) {
            }
        }


        /// <summary>
        /// Logs something unique to the debug logger.  If it is unique, then it will log immediately.  If the same string is still in the LogUnique pool,
        /// then it will not be logged again.  All strings passed in stay in the LogUnique pool for the amount of time passed in.
        /// </summary>
        /// <param name="log">The thing to log</param>
        /// <param name="timeToStayUniqueInMiliseconds">The amount of time to throttle the log in miliseconds</param>
        public void LogUnique(string log, int timeToStayUniqueInMiliseconds) {
            try {
                // A non-positive window makes the entry expire at the next cleanup tick.
                var info = new LogInfo { Log = log, DateCreated = DateTime.Now, DateToRemove = DateTime.Now.AddMilliseconds(timeToStayUniqueInMiliseconds) };

                //try to add it to the set
                if (logSet.Add(info)) {
                    // Add returns false for text already in the pool, so only the first occurrence
                    // in the window is written.
                    LogImmediately(log);
                }
            }
            catch (Exception) {
            }
        }

        /// <summary>
        /// One text to log, with when it was queued and when it leaves the LogUnique pool.
        /// </summary>
        internal class LogInfo {
            public string Log;
            public DateTime DateCreated;
            public DateTime DateToRemove;
        }

        /// <summary>
        /// Compares LogInfos in HashSet by their log text.
        /// </summary>
        internal class LogComparer : IEqualityComparer<LogInfo> {
            #region IEqualityComparer<LogInfo> Members

            /// <summary>
            /// Compares only the text; the dates are ignored, so a duplicate keeps the first
            /// entry's removal time.
            /// </summary>
            public bool Equals(LogInfo log1, LogInfo log2) {
                return log1.Log == log2.Log;
            }

            public int GetHashCode(LogInfo log) {
                // A null log text throws here; LogUnique catches it and logs nothing.
                return log.Log.GetHashCode();
            }

            #endregion
        }

       internal static class Factory {
            /// <summary>
            /// Creates a new throttled log.
            /// </summary>
            /// <param name="log">The log to write to</param>
            /// <param name="throttleLogToEveryXMilliseconds">How often a queued entry is written</param>
            /// <param name="cleanUpThreshold">Age in milliseconds after which queued entries are discarded</param>
            /// <returns>The new logger</returns>
            public static ThrottledLogger CreateNewLogger(ILog log, int throttleLogToEveryXMilliseconds = 0, int cleanUpThreshold = 0) {
                return new ThrottledLogger(log, throttleLogToEveryXMilliseconds, cleanUpThreshold);
            }
        }
    }
}
