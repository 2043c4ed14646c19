// Test helper: starts stubs/Servers (stand-in data servers) on free loopback ports as a child
// process and points MelmeTor at it (MELMETOR_* settings, PortRTFutures.RTPORT) before User is
// first touched. Test classes that use it join [Collection("Servers")].
using System;
using System.Diagnostics;
using System.IO;
using System.Linq;
using System.Net;
using System.Net.Sockets;
using MelmeTor.RtdServer;
using Xunit;

namespace MelmeTor.Tests
{
    /// <summary>
    /// Built once by xUnit for the Servers collection. Its constructor must finish before any test
    /// in the collection signs in, because the connection settings are read from what it sets.
    /// </summary>
    public class ServersFixture : IDisposable
    {
        /// <summary>A user of stubs/Servers/data/users.csv.</summary>
        public const string UserName = "demo", Password = "demo123";
        /// <summary>
        /// Each port is found free when picked, then released so the child process can bind it.
        /// </summary>
        public readonly int QuotePort = FreePort(), FuturesPort = FreePort(), HttpPort = FreePort();
        readonly Process process;

        public ServersFixture()
        {
            // Walks up from the test output directory until a folder holding stubs/Servers/bin is
            // found.
            string root = AppDomain.CurrentDomain.BaseDirectory;
            while (!Directory.Exists(Path.Combine(root, "stubs", "Servers", "bin"))) root = Path.GetDirectoryName(root.TrimEnd(Path.DirectorySeparatorChar));
            // If several builds exist, the most recently written Servers.exe is used.
            string exe = Directory.GetFiles(Path.Combine(root, "stubs", "Servers", "bin"), "Servers.exe", SearchOption.AllDirectories).OrderByDescending(File.GetLastWriteTime).First();
            string args = string.Format("--quote 127.0.0.1:{0} --futures 127.0.0.1:{1} --http 127.0.0.1:{2}", QuotePort, FuturesPort, HttpPort);
            bool mono = Type.GetType("Mono.Runtime") != null;
            // Under Mono the exe runs through the mono command with its path quoted. Output is
            // redirected so the next line can wait on it.
            process = Process.Start(new ProcessStartInfo(mono ? "mono" : exe, mono ? "\"" + exe + "\" " + args : args) { UseShellExecute = false, RedirectStandardOutput = true });
            // Blocks until the child writes its first line, which serves as the ready signal. A
            // null line means its output closed without writing anything.
            if (process.StandardOutput.ReadLine() == null) throw new InvalidOperationException("stubs/Servers did not start");

            Environment.SetEnvironmentVariable("MELMETOR_QUOTE_HOST", "127.0.0.1");
            Environment.SetEnvironmentVariable("MELMETOR_QUOTE_PORT", QuotePort.ToString());
            foreach (string name in new[] { "MELMETOR_XIGNITE_URL", "MELMETOR_QUANDL_URL", "MELMETOR_ICE_URL" })
                Environment.SetEnvironmentVariable(name, "http://127.0.0.1:" + HttpPort);
            // The futures port is a static dictionary entry, not an environment setting.
            PortRTFutures.RTPORT["PORTNUMBER"] = FuturesPort;
        }

        static int FreePort()
        {
            // Port 0 lets the OS choose a free port, which is read back before the listener stops.
            var l = new TcpListener(IPAddress.Loopback, 0);
            l.Start();
            int port = ((IPEndPoint)l.LocalEndpoint).Port;
            l.Stop();
            return port;
        }

        public void Dispose()
        {
            // The child is killed only if it is still running, and WaitForExit then waits for it
            // to be gone.
            if (!process.HasExited) process.Kill();
            process.WaitForExit();
        }
    }

    /// <summary>
    /// Binds the collection name used by the test classes to this fixture, so they all share one
    /// instance, which is disposed after the last of them.
    /// </summary>
    [CollectionDefinition("Servers")]
    public class ServersCollection : ICollectionFixture<ServersFixture> { }
}
