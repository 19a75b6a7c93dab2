using System;
using System.IO;
using Xunit;

// A device folder is named to the library through a process-wide environment variable, so the tests
// of this assembly do not run side by side.
[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace Sdk2Com.Tests
{
    /// <summary>
    /// A temporary device folder for one test; the stand-in device keeps its files there. The host's
    /// per-user data folders, where the library stages its package files, are made as the host makes them at start.
    /// </summary>
    public sealed class DeviceFolder : IDisposable
    {
        private readonly string myOld;

        public DeviceFolder()
        {
            Path_ = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "sdk2com-test-" + Guid.NewGuid().ToString("N"));
            Directory.CreateDirectory(Path_);
            foreach (string maker in new[] { "DRADEVIO", "SYVOZA JALNEVO" })
            {
                Directory.CreateDirectory(System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), maker, "PSDA", "Systemdata", "data"));
            }
            myOld = Environment.GetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER");
            Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", Path_);
        }

        public string Path_ { get; private set; }

        public void Dispose()
        {
            Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", myOld);
            try { Directory.Delete(Path_, true); } catch (IOException) { }
        }
    }
}
