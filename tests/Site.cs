/*
 * Runs a local Python quote server and points the program at it through the http_proxy variable.
 * The static constructor picks the port once. Write replaces the quote file and starts the server
 * on the first call. Stop kills the server, and the next Write starts a new one.
 */
using System;
using System.Diagnostics;
using System.IO;
using System.Linq;
using System.Net;
using System.Net.Sockets;
using System.Threading;

namespace marketwatcheryahoo.Tests
{
    /// <summary>
    /// The stand-in quote site (stubs/quotesite.py), which the program reaches through the http_proxy setting.
    /// </summary>
    internal static class Site
    {
        private static readonly string Data = Path.Combine(Ui.Folder, "quotes.txt");
        private static readonly int Port;
        private static Process server;

        static Site()
        {
            // Binding port 0 makes the system choose a free loopback port. The listener is stopped
            // at once so the Python process can bind that port.
            var listener = new TcpListener(IPAddress.Loopback, 0);
            listener.Start();
            Port = ((IPEndPoint)listener.LocalEndpoint).Port;
            listener.Stop();
            Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" + Port);
        }

        /// <summary>
        /// Gives the site these quotes ("code,name,price") and this clock, and starts it if it is down.
        /// </summary>
        internal static void Write(string clock, params string[] quotes)
        {
            Directory.CreateDirectory(Ui.Folder);
            // The quotes are written to a side file and swapped in afterwards, so the server never
            // reads a half-written list. The clock goes on a last line of the form "time,<clock>".
            File.WriteAllLines(Data + ".new", quotes.Concat(new[] { "time," + clock }));
            if (File.Exists(Data))
            {
                // File.Replace needs the target to exist already, so the first write moves the
                // file into place instead.
                File.Replace(Data + ".new", Data, null);
            }
            else
            {
                File.Move(Data + ".new", Data);
            }

            if (server == null)
            {
                string script = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "quotesite.py");
                server = Process.Start(new ProcessStartInfo("python3", $"\"{script}\" {Port} \"{Data}\"") { UseShellExecute = false });
                // Write returns only once the server accepts a connection, checked every 50 ms.
                while (!Answers())
                {
                    Thread.Sleep(50);
                }
            }
        }

        /// <summary>
        /// Takes the site away.
        /// </summary>
        internal static void Stop()
        {
            if (server != null)
            {
                server.Kill();
                server.WaitForExit();
                // Clearing the field makes the next Write start a fresh server.
                server = null;
            }
        }

        /// <summary>
        /// Reports whether a TCP connect to the port succeeds, meaning the server is listening; a
        /// refused connection comes back as false.
        /// </summary>
        private static bool Answers()
        {
            try
            {
                using (new TcpClient("127.0.0.1", Port))
                {
                    return true;
                }
            }
            catch (SocketException)
            {
                return false;
            }
        }
    }
}
