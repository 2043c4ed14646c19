/*
 * Excel RTD server for futures quotes: each worksheet topic names a symbol and a field, and the
 * server answers from a static table of QuoteFutures keyed by symbol. ServerStart must run first.
 * It creates the informer and two timers: one fetches all subscribed symbols every 20 seconds and
 * feeds OnUpdate, and the other prompts Excel every 10 seconds to call RefreshData. ConnectData
 * and DisconnectData keep the topic map and the informer's symbol list in step, adding a symbol on
 * first use and dropping it when its last topic goes.
 */
using System;
using System.Runtime.InteropServices;
using Microsoft.Win32;
using Microsoft.Office.Interop.Excel;
using System.Collections.Generic;
using System.Collections;
using System.Linq;
using System.Threading;

namespace MelmeTor.RtdServer
{
    [ProgId("MelmeTor.RtdFutures")]
    [Guid("EBD9B4A9-3E17-45F0-A1C9-E134043923D3")]
    public class RtdFutures : IRtdServer
    {
        private Timer _timer;
        private Timer _dataTimer;
        private readonly Dictionary<int, string> _topics = new Dictionary<int, string>();
        private static Hashtable _data = new Hashtable();
        private static readonly object _dataLock = new object();
        QuotesInformerFutures qi = null;

        public object ConnectData(int TopicID, ref Array Strings, ref bool GetNewValues)
        {
            GetNewValues = true;

            // Symbols are uppercased and fields lowercased, so " abc " and "ABC" share one entry
            // and "Last" reads the "last" slot; the field is then mapped through Keys, and names
            // not listed there pass through unchanged.
            string symbol = Strings.GetValue(0).ToString().Trim().ToUpper();
            string field = Strings.GetValue(1).ToString().Trim().ToLower();

            if (QuoteFutures.Keys.ContainsKey(field))
            {
                field = QuoteFutures.Keys[field];
            }
            
            string regName = string.Empty;
            object value = new object();
            
            if (UtilsFutures.isQuote(symbol))
            {
                lock (_dataLock)
                if (!_data.ContainsKey(symbol) && _data.Count <= 1000)
                {
                    qi.Add(symbol);
                    _data.Add(symbol, new QuoteFutures(new Dictionary<string, object>()));
                }

                regName = string.Format("{0}@{1}", symbol, field);
                value = _data.ContainsKey(symbol) ? ((QuoteFutures)_data[symbol]).GetValue(field) : "--";
            }
            else
            {
                regName = "unknown";
                value = "--";
            }

            // Topics are stored as "SYMBOL@field" strings, which DisconnectData and RefreshData
            // split on '@'; "unknown" topics have no '@' and always read "--".
            _topics[TopicID] = regName;
            
            return value;
        }

        public void DisconnectData(int TopicID)
        {
            // An unknown TopicID throws KeyNotFoundException here.
            string quote = _topics[TopicID];
            _topics.Remove(TopicID);
            if (quote.Contains("@"))
            {
                quote = quote.Split('@')[0];
                // Remove quote only if it not subscribed by any function
                var remainingTopics = _topics.Where(pair => pair.Value.StartsWith(quote + "@")).Select(pair => pair.Key);

                lock (_dataLock)
                if (remainingTopics.Count() <= 0)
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

        public Array RefreshData(ref int TopicCount)
        {
            // Row 0 holds topic IDs and row 1 their values, the two-row layout Excel expects back
            // from RefreshData.
            var data = new object[2, _topics.Count];
            var index = 0;
            string[] tmp;

            foreach (var pair in _topics)
            {
                data[0, index] = pair.Key;
                try
                {
                    if (pair.Value.Contains("@"))
                    {
                        tmp = pair.Value.Split('@');
                        if (_data.ContainsKey(tmp[0]))
                        {
                            data[1, index] = ((QuoteFutures)_data[tmp[0]]).GetValue(tmp[1]);
                        }
                        else
                        {
                            data[1, index] = "--";
                        }
                    }
                    else
                    {
                        data[1, index] = "--";
                    }
                }
                catch (Exception)
                {
                    // A failure on one topic yields "--" for that topic without aborting the rest
                    // of the array.
                    data[1, index] = "--";
                }
                index++;
            }
            TopicCount = _topics.Count;

            return data;
        }

        public int ServerStart(IRTDUpdateEvent CallbackObject)
        {
            // _data is static, so starting a server replaces the table that any earlier instance
            // filled.
            _data = new Hashtable();

            qi = new QuotesInformerFutures(new string[0]);
            qi.OnUpdate += OnUpdate;
            TimerCallback tcb = qi.RefreshData;

            _dataTimer = new Timer(tcb, null, TimeSpan.Zero, TimeSpan.FromSeconds(20));
            _timer = new Timer(param => { CallbackObject.UpdateNotify(); }, null, TimeSpan.Zero, TimeSpan.FromSeconds(10));
            return 1;
        }

        /// <summary>
        /// Only symbols that are still subscribed are replaced, so a response for a symbol dropped
        /// during the fetch is not added back. Entries must be QuoteFutures, because ConnectData
        /// and RefreshData cast them.
        /// </summary>
        private static void OnUpdate(Hashtable data)
        {
            lock (_dataLock)
                foreach (DictionaryEntry item in data)
                    if (item.Value != null && _data.ContainsKey(item.Key))
                        _data[item.Key] = item.Value;
        }

        public void ServerTerminate()
        {
            // Throws NullReferenceException if ServerStart never ran.
            _timer.Dispose();
            _dataTimer.Dispose();
        }

        [ComRegisterFunction]
        public static void RegisterFunction(Type t)
        {
            // Marks the CLSID as Programmable and sets InprocServer32's default value to
            // mscoree.dll in the system directory, the runtime loader that hosts the managed
            // class.
            Registry.ClassesRoot.CreateSubKey(
              string.Format(@"CLSID\{{{0}}}\Programmable", t.GUID.ToString().ToUpper()));
            var key =
              Registry.ClassesRoot.OpenSubKey(
                string.Format(@"CLSID\{{{0}}}\InprocServer32", t.GUID.ToString().ToUpper()), true);
            if (key != null)
                key.SetValue(string.Empty,
                             string.Format(@"{0}\mscoree.dll", Environment.SystemDirectory), RegistryValueKind.String);
        }

        [ComUnregisterFunction]
        public static void UnregisterFunction(Type t)
        {
            Registry.ClassesRoot.DeleteSubKey(string.Format(@"CLSID\{{{0}}}\Programmable", t.GUID.ToString().ToUpper()));
        }
    }
}
