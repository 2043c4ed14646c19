/*
 * Drives the quote, futures, fundamentals and news RTD servers through the IRtdServer calls Excel
 * makes, against the local servers of ServersFixture. Values starts a server and connects the
 * topics. It then polls RefreshData until the watched topic moves off the value ConnectData first
 * returned, and hands back each topic's latest value. Sign-in state, the exceed-prompt flag and
 * the futures port live in static PortRTFutures dictionaries shared across tests. Tests therefore
 * set these before starting a server and restore them afterwards. Other tests cover the
 * subscription limit, a cancelled sign-in, a peer that never answers and the COM registry keys.
 */
using System;
using System.Collections;
using System.Linq;
using System.Net;
using System.Net.Sockets;
using System.Threading;
using System.Windows.Forms;
using MelmeTor.RtdServer;
using Microsoft.Office.Interop.Excel;
using Microsoft.Win32;
using Xunit;
using RtdQuotes = MelmeTor.RtdServer.RtdServer;

namespace MelmeTor.Tests
{
    // The four RTD servers driven as Excel drives them (ServerStart, ConnectData, RefreshData,
    // DisconnectData, ServerTerminate) against stubs/Servers.
    [Collection("Servers")]
    public class RtdTests
    {
        /// <summary>
        /// The fixture is taken only so that xUnit starts the servers first; nothing is stored.
        /// </summary>
        public RtdTests(ServersFixture servers) { }

        /// <summary>The ServerStart callback: counts the server's UpdateNotify calls.</summary>
        class Callback : IRTDUpdateEvent { public int Count; public void UpdateNotify() { Interlocked.Increment(ref Count); } }

        /// <summary>
        /// As Excel does, the topic strings are passed as a ref Array of objects: the symbol, then
        /// the field. The return value is whatever the server has at once, either cached data or a
        /// placeholder.
        /// </summary>
        static object Connect(IRtdServer server, int topic, string symbol, string field)
        {
            Array strings = new object[] { symbol, field };
            bool getNew = false;
            return server.ConnectData(topic, ref strings, ref getNew);
        }

        static Callback Start(IRtdServer server)
        {
            var callback = new Callback();
            server.ServerStart(callback);
            PortRTFutures.isAuthorized["ISAUTHORIZED"] = false;   // as a new process starts, for the next test
            return callback;
        }

        /// <summary>Starts the server, connects each symbol/field pair as topics 0, 1, ... and returns their
        /// values at the refresh after the topic of the symbol subscribed last left its placeholder (a fetch
        /// that holds that symbol holds all the others); the server is left running.</summary>
        static string[] Values(IRtdServer server, params string[] pairs)
        {
            Callback callback = Start(server);
            int topics = pairs.Length / 2;
            var connected = new object[topics];
            // Topics are connected from the highest index down, so topic 0 is subscribed last.
            for (int t = topics - 1; t >= 0; t--) connected[t] = Connect(server, t, pairs[2 * t], pairs[2 * t + 1]);
            // last is the lowest topic whose symbol, ignoring case, does not reappear at a higher
            // index. In the Quotes test, AAPL and MSFT recur above topics 0–2, but msft at 3 does
            // not, so last = 3. That is the final topic in connection order to bring in a new
            // symbol.
            int last = Enumerable.Range(0, topics).First(t => !Enumerable.Range(t + 1, topics - t - 1).Any(u => pairs[2 * u].ToUpper() == pairs[2 * t].ToUpper()));
            var values = new string[topics];
            bool arrived = false;
            // Polls every 250 ms for up to 60 s. arrived is computed before each refresh, so one
            // more refresh runs after the watched value changes and picks up the values delivered
            // with it.
            for (DateTime end = DateTime.Now.AddSeconds(60); !arrived && DateTime.Now < end;)
            {
                arrived = values[last] != null && values[last] != connected[last].ToString();
                Thread.Sleep(250);
                int count = 0;
                // The result is a 2×count array, with topic ids in row 0 and values in row 1.
                // count is set through the ref argument.
                Array data = server.RefreshData(ref count);
                for (int i = 0; i < count; i++) values[(int)data.GetValue(0, i)] = Convert.ToString(data.GetValue(1, i));
            }
            // At least one UpdateNotify must have reached the callback, showing that the server
            // signalled new data.
            Assert.True(callback.Count > 0);
            return values;
        }

        static void SignIn()
        {
            // Set to true so the test does not stop at the sign-in form, which the cancel test
            // shows appears when the flag is false.
            PortRTFutures.isAuthorized["ISAUTHORIZED"] = true;
            User.CreateInstance(ServersFixture.UserName, ServersFixture.Password);
        }

        [Fact]
        public void Quotes_AliasesUnknownShape_AndDisconnectDropsTheSymbol()
        {
            SignIn();
            var rtd = new RtdQuotes();
            // msft matches MSFT regardless of case, and name reads the description. A*B fails
            // isQuote and stays --, as does IBMX.
            Assert.Equal(new[] { "109.33", "46.75", "109.36", "Microsoft Corporation", "N/A", "--", "162.06", "--" },
                Values(rtd, "AAPL", "last", "MSFT", "bid", "AAPL", "ask", "msft", "name", "AAPL", "pb/r", "A*B", "last", "IBM", "last", "IBMX", "last"));
            rtd.DisconnectData(6);                                 // IBM's last topic; IBMX stays
            Assert.Equal("--", Connect(rtd, 8, "IBM", "last"));    // dropped: placeholder again
            Assert.Equal("109.33", Connect(rtd, 9, "AAPL", "last"));
            rtd.ServerTerminate();
        }

        [Fact]
        public void Quotes_PastTheLimit_ExceedPromptShowsUntilItsOk()
        {
            SignIn();
            var rtd = new RtdQuotes();
            Start(rtd);
            // Topics 0 through 2000 are 2001 subscriptions, made before the extra connects below.
            for (int i = 0; i <= 2000; i++) Connect(rtd, i, "S" + i, "last");
            int shown = 0;
            // The timer ticks on the message loop while ConnectData shows the prompt. The first
            // showing is closed, so the prompt returns on the next connect; the second is
            // confirmed with OK, after which X3 shows none, giving shown == 2.
            var timer = new System.Windows.Forms.Timer { Interval = 100, Enabled = true };
            timer.Tick += (s, e) =>
            {
                var form = Application.OpenForms.OfType<ExceedPromptForm>().FirstOrDefault();
                if (form != null) ((Button)form.Controls.Find(++shown == 1 ? "closeButton" : "okButton", true)[0]).PerformClick();
            };
            Assert.Equal("--", Connect(rtd, 2001, "X1", "last"));
            Connect(rtd, 2002, "X2", "last");
            Connect(rtd, 2003, "X3", "last");
            timer.Dispose();
            rtd.ServerTerminate();
            // Puts the shared viewer flag back to true for later tests after the OK choice.
            PortRTFutures.wantToViewExceedPrompt["VIEWER"] = true;
            Assert.Equal(2, shown);
        }

        [Fact]
        public void Quotes_SignInCancelled_StartFails()
        {
            PortRTFutures.isAuthorized["ISAUTHORIZED"] = false;
            var timer = new System.Windows.Forms.Timer { Interval = 100, Enabled = true };
            timer.Tick += (s, e) => Application.OpenForms.OfType<AuthForm>().FirstOrDefault()?.CancelButton.PerformClick();
            // With authorization cleared, ServerStart opens the sign-in form. The timer cancels
            // it, and ServerStart reports failure with 0.
            Assert.Equal(0, new RtdQuotes().ServerStart(new Callback()));
            timer.Dispose();
        }

        [Fact]
        public void Futures_FieldsOfTwoSymbols()
        {
            var rtd = new RtdFutures();
            Assert.Equal(new[] { "2046.25", "2039.25", "E-mini S&P 500 Mar 2015" },
                Values(rtd, "F:ESH15", "last", "F:ESM15", "bid", "F:ESH15", "name"));
            rtd.ServerTerminate();
        }

        [Fact]
        public void Fundamentals_FieldsAndAliasesOfTwoSymbols()
        {
            var rtd = new RtdFundamentals();
            Assert.Equal(new[] { "Computer Hardware", "United States", "037833100", "951692" },
                Values(rtd, "AAPL", "industry", "MSFT", "country", "AAPL", "cusip number", "MSFT", "valor"));
            rtd.ServerTerminate();
        }

        [Fact]
        public void Fundamentals_UnknownSymbol_MarksRequestedFields()
        {
            // Calls the builder directly, with no RTD server involved. An unknown symbol still
            // gets an entry, and its fields read --.
            var q = (QuoteFundamentals)QuoteInfoBuilderFundamentals.Create().AddQuotes(new[] { "ZZZZ" }).Execute()["ZZZZ"];
            Assert.Equal("--", q.GetValue("industry"));
            Assert.Equal("--", q.GetValue("country"));
        }

        [Fact]
        public void News_FieldsOfTwoSymbolsAfterSignIn()
        {
            SignIn();
            var rtd = new RtdNews();
            Assert.Equal(new[] { "Apple shares slip in first session of 2015", "Tech Daily" },
                Values(rtd, "AAPL", "title", "MSFT", "name of publisher"));
            rtd.ServerTerminate();
        }

        [Fact]
        public void Futures_AServerThatAnswersNothing_GivesNoData()
        {
            // The listener never writes, and the futures port points at it for one synchronous
            // RefreshData before being restored. OnUpdate still fires, with an empty Hashtable
            // rather than null.
            var silent = new TcpListener(IPAddress.Loopback, 0);
            silent.Start();
            int port = PortRTFutures.RTPORT["PORTNUMBER"];
            PortRTFutures.RTPORT["PORTNUMBER"] = ((IPEndPoint)silent.LocalEndpoint).Port;
            Hashtable update = null;
            var qi = new QuotesInformerFutures(new[] { "F:ESH15" });
            qi.OnUpdate += data => update = data;
            qi.RefreshData(null);
            PortRTFutures.RTPORT["PORTNUMBER"] = port;
            silent.Stop();
            Assert.Empty(update);
        }

        [Fact]
        public void RegisterFunction_WritesAndUnregisterRemovesTheProgrammableKey()
        {
            foreach (Type t in new[] { typeof(RtdQuotes), typeof(RtdFutures), typeof(RtdFundamentals), typeof(RtdNews) })
            {
                // The key sits under HKEY_CLASSES_ROOT, and the doubled braces in the format
                // string produce literal braces around the upper-case GUID.
                string key = string.Format(@"CLSID\{{{0}}}\Programmable", t.GUID.ToString().ToUpper());
                // RegisterFunction and UnregisterFunction are static methods taking the type, so
                // they are invoked by reflection with a null target.
                t.GetMethod("RegisterFunction").Invoke(null, new object[] { t });
                Assert.NotNull(Registry.ClassesRoot.OpenSubKey(key));
                t.GetMethod("UnregisterFunction").Invoke(null, new object[] { t });
                Assert.Null(Registry.ClassesRoot.OpenSubKey(key));
            }
        }
    }
}
