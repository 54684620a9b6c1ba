/*
 * Checks ThrottledLogger's two modes against a MemoryAppender in a private log4net repository.
 * LogUnique drops a repeated text inside its window. LogThrottled queues entries and writes one
 * per WinForms timer tick, which the test drives by pumping this thread's message loop.
 */
using System;
using System.Diagnostics;
using System.Linq;
using System.Windows.Forms;
using libDraneTia;
using log4net;
using log4net.Appender;
using log4net.Config;
using Xunit;

namespace CSharp.Tests
{
    public class ThrottledLoggerTests
    {
        private readonly MemoryAppender memory = new MemoryAppender();
        private readonly ILog log;

        public ThrottledLoggerTests()
        {
            // A repository named by a fresh GUID keeps each test's events apart from every other
            // logger.
            var repository = LogManager.CreateRepository(Guid.NewGuid().ToString());
            BasicConfigurator.Configure(repository, memory);
            log = LogManager.GetLogger(repository.Name, "throttled");
        }

        private string[] Logged()
        {
            return memory.GetEvents().Select(e => e.RenderedMessage).ToArray();
        }

        /// <summary>Runs the WinForms timers of this thread until the condition holds.</summary>
        private static void PumpUntil(Func<bool> condition)
        {
            var watch = Stopwatch.StartNew();
            while (!condition() && watch.ElapsedMilliseconds < 10000) Application.DoEvents();
        }

        [Fact]
        public void LogUniqueLogsATextOnceWithinItsWindow()
        {
            var logger = new ThrottledLogger(log);

            logger.LogUnique("door open", 60000);
            logger.LogUnique("door open", 60000);
            logger.LogUnique("door closed", 60000);

            // Uniqueness is per text: the second "door open" falls inside 60 s and is dropped,
            // while "door closed" is new and gets logged.
            Assert.Equal(new[] { "door open", "door closed" }, Logged());
        }

        [Fact]
        public void LogThrottledWritesOneQueuedEntryATick()
        {
            Application.DoEvents(); // Mono starts a WinForms timer only on a thread with a message queue.
            var logger = new ThrottledLogger(log, 300);

            logger.LogThrottled("one");
            logger.LogThrottled("two");
            logger.LogThrottled("three");
            // Nothing is written synchronously; entries wait for the timer.
            Assert.Empty(Logged());

            PumpUntil(() => Logged().Length > 0);
            Assert.Equal(new[] { "one" }, Logged());
            // Two more ticks are needed for the rest, and they come out in queue order.
            PumpUntil(() => Logged().Length == 3);
            Assert.Equal(new[] { "one", "two", "three" }, Logged());
        }
    }
}
