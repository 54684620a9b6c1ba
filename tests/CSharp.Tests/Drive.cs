using System.IO;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace CSharp.Tests
{
    /// <summary>
    /// The tests run in a folder that stands for drive C: (tests/run makes it), so the code's
    /// Windows paths resolve there under MONO_IOMAP=all.
    /// </summary>
    public static class Drive
    {
        public const string Install = @"C:\install\";

        public static void Delete(string path)
        {
            if (File.Exists(path)) File.Delete(path);
        }
    }
}
