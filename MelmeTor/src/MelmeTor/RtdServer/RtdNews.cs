/*
 * Serves news fields to Excel as an RTD server. ConnectData turns a symbol and field into the
 * topic "SYMBOL@field" and starts tracking the symbol, and DisconnectData stops tracking it once
 * no topic refers to it. ServerStart must run first: it creates the informer, which refetches
 * every 15 seconds and merges results through OnUpdate into the static _data, and it starts a
 * second timer that asks Excel every 5 seconds to call RefreshData.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Collections;
using System.Runtime.InteropServices;
using System.Threading;
using MelmeTor.RtdServer;

using Microsoft.Office.Interop.Excel;
using Microsoft.Win32;

namespace MelmeTor.RtdServer
{
    /// <summary>
    /// Excel locates this server through the ProgId, as in =RTD("MelmeTor.RtdNews",,"XYZ","title").
    /// </summary>
    [Guid("9AA100A8-E50E-4047-9C60-E4732391063F")]
    [ProgId("MelmeTor.RtdNews")]
    public class RtdNews : IRtdServer
    {
        public int a = 5;
        /// <summary>
        /// Timer for notify excel about new data
        /// </summary>
        private Timer _timer;
        /// <summary>
        /// Timer for get new data
        /// </summary>
        private Timer _dataTimer;
        /// <summary>
        /// Created in ServerStart and null until then.
        /// </summary>
        private NewsInformer qi = null;

        /// <summary>
        /// Topics that requested from excel.
        /// </summary>
        private readonly Dictionary<int, string> _topics = new Dictionary<int, string>();

        /// <summary>
        /// Data which contains all quotes.
        /// </summary>
        private static Hashtable _data = new Hashtable();
        /// <summary>
        /// Guards _data between Excel's calls and the data timer's thread-pool callbacks.
        /// </summary>
        private static readonly object _dataLock = new object();

        public object ConnectData(int TopicID, ref System.Array Strings, ref bool GetNewValues)
        {
            GetNewValues = true;

            // "xyz " and "XYZ" become the same symbol. A field missing from Keys is kept as typed
            // and later yields "--". Fewer than two strings throws.
            string symbol = Strings.GetValue(0).ToString().Trim().ToUpper();

            string key = Strings.GetValue(1).ToString().Trim().ToLower();
            if (NewsQuote.Keys.ContainsKey(key))
            {
                key = NewsQuote.Keys[key];
            }

            string topic = string.Empty;
            object value = new object();

            // if new quote
            lock (_dataLock)
            if (!_data.ContainsKey(symbol) && _data.Count <= 1000)
            {
                // Runs for an unseen symbol only while _data holds at most 1000 entries, so at
                // most 1001 symbols are tracked. The placeholder NewsQuote answers "Retrieving
                // Data..." until the next fetch.
                qi.Add(symbol);

                _data.Add(symbol, new NewsQuote(new Dictionary<string, object>()));
            }

            // compose a key and save it
            topic = string.Format("{0}@{1}", symbol, key);

            // GetValue
            value = _data.ContainsKey(symbol) ? ((NewsQuote)_data[symbol]).GetValue(key) : "--";

            // RefreshData and DisconnectData recover the symbol and the field by splitting this
            // string at '@'.
            _topics[TopicID] = topic;

            return value;
        }

        public void DisconnectData(int TopicID)
        {
            //Remove quote
            var quote = _topics[TopicID];
            _topics.Remove(TopicID);

            if (quote.Contains("@"))
            {
                quote = quote.Split('@')[0];

                // Evaluated lazily by Count() inside the lock. With topics 1 "XYZ@title" and 2
                // "XYZ@url", disconnecting 1 keeps XYZ, and disconnecting 2 afterwards removes it.
                var items = _topics.Where(pair => pair.Value.StartsWith(quote + "@")).Select(pair => pair.Key);
                lock (_dataLock)
                if (items.Count() <= 0)
                {
                    qi.Remove(quote);

                    _data.Remove(quote);
                }
            }
        }

        public int Heartbeat()
        {
            return 1;
        }

        /// <summary>
        /// Refresh existing quotes
        /// </summary>
        /// <param name="TopicCount">Number of topics excel wants us to update</param>
        public System.Array RefreshData(ref int TopicCount)
        {
            // Row 0 holds topic IDs and row 1 their values, one column per topic.
            var result = new object[2, _topics.Count];

            int i = 0;
            foreach (KeyValuePair<int, string> pair in _topics)
            {
                //id
                result[0, i] = pair.Key;

                //value
                try
                {
                    if (pair.Value.Contains("@"))
                    {
                        var quote = pair.Value.Split('@');
                        // The symbol is missing if it was refused at the 1000-entry limit or
                        // already removed.
                        if (_data.ContainsKey(quote[0]))
                        {
                            result[1, i] = ((NewsQuote)_data[quote[0]]).GetValue(quote[1]);
                        }
                        else
                        {
                            result[1, i] = "--";
                        }
                    }
                    else
                    {
                        result[1, i] = "--";
                    }
                }
                catch (Exception)
                {
                    // A failed lookup or cast shows "--" for that topic without aborting the whole
                    // refresh.
                    result[1, i] = "--";
                }

                i++;
            }

            TopicCount = _topics.Count;

            return result;
        }

        public int ServerStart(IRTDUpdateEvent CallbackObject)
        {
            // Resets the shared static table, discarding entries from any earlier start.
            _data = new Hashtable();

            qi = new NewsInformer(new string[] { });
            qi.OnUpdate += new NewsInformer.UpdateHandler(OnUpdate);
            TimerCallback timeDataCB = new TimerCallback(qi.RefreshData);

            // The first fetch runs immediately, then every 15 seconds; NewsInformer skips a tick
            // while a previous fetch still holds its lock.
            _dataTimer = new Timer(timeDataCB, null, TimeSpan.Zero, TimeSpan.FromSeconds(15));
            // Excel calls RefreshData after each notification, so cells change only after a fetch
            // has replaced data.
            _timer = new System.Threading.Timer(delegate(object param0)
            {
                CallbackObject.UpdateNotify();
            }, null, TimeSpan.Zero, TimeSpan.FromSeconds(5));

            return 1;
        }

        /// <summary>
        /// Only symbols still tracked are replaced, so one disconnected during a fetch is not
        /// re-added.
        /// </summary>
        private static void OnUpdate(Hashtable data)
        {
            lock (_dataLock)
                foreach (DictionaryEntry item in data) if (item.Value != null && _data.ContainsKey(item.Key)) _data[item.Key] = item.Value;
        }

        public void ServerTerminate()
        {
            _timer.Dispose();
            _dataTimer.Dispose();
        }

        [ComRegisterFunction]
        public static void RegisterFunction(Type t)
        {
            // The InprocServer32 default value is pointed at mscoree.dll so that COM loads the
            // .NET runtime for this class.
            Registry.ClassesRoot.CreateSubKey(string.Format("CLSID\\{{{0}}}\\Programmable", t.GUID.ToString().ToUpper()));
            var inprocServer32 = Registry.ClassesRoot.OpenSubKey(string.Format("CLSID\\{{{0}}}\\InprocServer32", t.GUID.ToString().ToUpper()), true);
            if (inprocServer32 != null) inprocServer32.SetValue(string.Empty, string.Format("{0}\\mscoree.dll", Environment.SystemDirectory), RegistryValueKind.String);
        }

        [ComUnregisterFunction]
        public static void UnregisterFunction(Type t)
        {
            Registry.ClassesRoot.DeleteSubKey(string.Format("CLSID\\{{{0}}}\\Programmable", t.GUID.ToString().ToUpper()));
        }
    }
}
