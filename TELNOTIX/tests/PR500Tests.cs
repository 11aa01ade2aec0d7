/*
 * Exercises PR500 end to end against a separate device process, which the constructor starts fresh
 * for each test and Dispose ends, so every test begins with the card set by the constructor's
 * arguments. The process is driven through its standard streams. It prints "ready" once listening,
 * and each command sent through Send must be answered with "ok" before the test goes on. The tests
 * then call PR500 as the application would and compare the strings it returns.
 */
using System;
using System.Diagnostics;
using System.IO;
using System.Runtime.InteropServices;
using Xunit;

namespace TELNOTIX.Tests
{
    // Runs PR500 against the reader stand-in (stubs/PR500Device), linked at COM9 in the working directory.
    public class PR500Tests : IDisposable
    {
        const int Port = 9;
        const string Site = "0060000001";
        readonly Process device;

        [DllImport("__Internal")]
        static extern void mono_config_parse_memory(string config);

        /// <summary>
        /// Runs once before any test. Under Mono it gives the runtime the contents of
        /// mono-pty.config from the output directory. Other runtimes skip this.
        /// </summary>
        static PR500Tests()
        {
            if (Type.GetType("Mono.Runtime") != null)
                mono_config_parse_memory(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "mono-pty.config")));
        }

        public PR500Tests()
        {
            string exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PR500Device.exe");
            string link = Path.Combine(Environment.CurrentDirectory, "COM" + Port);
            device = Process.Start(new ProcessStartInfo("mono", "\"" + exe + "\" \"" + link + "\" " + Site + " 1234567890 0001 50")
            { UseShellExecute = false, RedirectStandardInput = true, RedirectStandardOutput = true });
            // Reading the first line blocks until the device reports it is listening. Any other
            // first line fails the test before PR500 is used.
            Assert.StartsWith("ready", device.StandardOutput.ReadLine());
        }

        public void Dispose()
        {
            device.StandardInput.Close();
            // Closing standard input ends the device's command stream. A device still running
            // after three seconds is killed so it cannot outlive the test.
            if (!device.WaitForExit(3000)) device.Kill();
        }

        void Send(string command)
        {
            device.StandardInput.WriteLine(command);
            // Waiting for "ok" ensures the next PR500 call sees the changed card.
            Assert.Equal("ok", device.StandardOutput.ReadLine());
        }

        [Fact]
        public void ReadsCardThenWritesNewBalanceAndReadsItBack()
        {
            var reader = new PR500(Port);
            Assert.Equal("1234567890" + "0001" + "000050" + "00", reader.ReadCardDetails());
            // Card number, the balance before (four whole digits and cents), the balance written.
            Assert.Equal("1234567890" + "005000" + "003750", reader.WriteCardDetails("37.5", "1234567890", Site));
            Assert.Equal("1234567890" + "0001" + "000037" + "50", reader.ReadCardDetails());
        }

        [Fact]
        public void CardOfAnotherSiteIsRefused()
        {
            // The new card carries site 0060000002, while PR500 accepts only 0060000001.
            Send("card 0060000002 1234567890 0001 50");
            var reader = new PR500(Port);
            Assert.Equal("SiteCodeError", reader.ReadCardDetails());
            Assert.Equal("SiteCodeError", reader.WriteCardDetails("10", "1234567890", Site));
        }

        [Fact]
        public void NoCardOrUnacknowledgedWriteGivesNoResult()
        {
            var reader = new PR500(Port);
            // A balance of five whole digits can't be put into the write frame; the reader refuses it.
            Assert.Equal("", reader.WriteCardDetails("10000", "1234567890", Site));
            Assert.Equal("1234567890" + "0001" + "000050" + "00", reader.ReadCardDetails());
            Send("remove");
            // With the card removed, the reply lacks the status header PR500 checks for, so both
            // calls return "Failure".
            Assert.Equal("Failure", reader.ReadCardDetails());
            Assert.Equal("Failure", reader.WriteCardDetails("10", "1234567890", Site));
        }
    }
}
