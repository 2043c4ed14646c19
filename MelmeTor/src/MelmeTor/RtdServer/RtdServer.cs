/*
 * Implements Excel's real-time data server interface for quote cells. ConnectData stores each
 * cell's symbol and field as a "SYMBOL@field" topic, adds the symbol to the QuotesInformer's poll
 * list and puts a placeholder Quote in the shared static table. ServerStart must run first,
 * because it creates that table, the informer and two timers. One timer fetches quotes into the
 * table through OnUpdate; the other tells Excel to call RefreshData, which reads each topic's
 * value back out of the table.
 */
using System;
using Microsoft.Win32;
using System.Collections.Generic;
using System.Threading;
using System.Net.Sockets;
using System.Collections;
using System.Windows.Forms;
using System.Data;
using System.Linq;
using System.Runtime.InteropServices;
using Microsoft.Office;
using Microsoft.Office.Interop;
using Timer = System.Threading.Timer;

namespace MelmeTor.RtdServer
{
    [Guid("F73CA29D-7285-47C0-83D7-517A943816E0"), ProgId("MelmeTor.RtdServer")]
    public class RtdServer : Microsoft.Office.Interop.Excel.IRtdServer  //RealTimeDataServer
    {
        #region RtdServer
        private int counter = 0;
        /// <summary>
        /// Maps topic ids assigned by Excel to "SYMBOL@field" strings, or to "unknown" for
        /// arguments that are not quotes.
        /// </summary>
        private readonly Dictionary<int, string> _topics = new Dictionary<int, string>();
        private QuotesInformer qi = null;
        private static Hashtable _data = new Hashtable();
        private static readonly object _dataLock = new object();
        private Timer _timer;
        private Timer _dataTimer;

        public object ConnectData(int TopicID, ref Array Strings, ref bool GetNewValues)
        {
            GetNewValues = true;

            // The first two formula arguments are taken as symbol and field. The symbol is
            // upper-cased, so "abc" and "ABC" share one entry, and the field is lower-cased to
            // match the alias table.
            string symbol = Strings.GetValue(0).ToString().Trim().ToUpper();
            string field = Strings.GetValue(1).ToString().Trim().ToLower();

            if (Quote.Keys.ContainsKey(field))
            {
                field = Quote.Keys[field];
            }

            string id = string.Empty;
            object result = new object();
            //for quote
            if(Utils.isQuote(symbol))
            {
                // The lock covers only the following if/else. New symbols are accepted until the
                // table holds more than 2000 entries. After that they get no entry, and the limit
                // dialog appears only while the viewer flag is set; pressing OK clears that flag.
                lock (_dataLock)
                if (!_data.ContainsKey(symbol) && _data.Count<=2000)
                {
                    qi.Add(symbol);
                    //for drastically changing symbols
                    _data.Add(symbol, new Quote(new Dictionary<string, object>()));
                }
                else if (_data.Count > 2000 && PortRTFutures.wantToViewExceedPrompt["VIEWER"])
                {
                    using(ExceedPromptForm exceedPrompt = new ExceedPromptForm())
                    {
                        DialogResult dialogResult = exceedPrompt.ShowDialog();
                        if (dialogResult == System.Windows.Forms.DialogResult.OK)
                        {
                            PortRTFutures.wantToViewExceedPrompt["VIEWER"] = false;
                        }
                    }
                }
                // For example, symbol "ABC" with field "52wk high" becomes topic "ABC@year high".
                // Its first value is "--" until a later poll fills in the Quote.
                id = string.Format("{0}@{1}", symbol, field);
                result = _data.ContainsKey(symbol) ? ((Quote)_data[symbol]).GetValue(field) : "--";                
            }            
            else
            {
                id = "unknown";
                result =  "--";
            }
            _topics[TopicID] = id;
            return result;
        }

        public void DisconnectData(int TopicID)
        {
            string quote = _topics[TopicID];
            _topics.Remove(TopicID);
            if (quote.Contains("@"))
            {
                quote = quote.Split('@')[0];
                // Another cell may still use the same symbol with a different field. The symbol
                // leaves polling and the table only when no topic starting with "SYMBOL@" remains:
                // with cells "ABC@last" and "ABC@bid", disconnecting one keeps ABC polled.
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
            // Excel expects a two-row array: row 0 holds topic ids and row 1 the matching values,
            // one column per topic. Every topic is returned on each call, and a failure reading
            // one value yields "--" for that cell instead of aborting the batch.
            object[,] results = new object[2, _topics.Count];
            int count = 0;
            
            foreach (KeyValuePair<int, string> topic in _topics)
            {
                results[0, count] = topic.Key;
                try
                {
                    if (topic.Value.Contains("@"))
                    {
                        string[] temp = topic.Value.Split('@');
                        if (_data.ContainsKey(temp[0]))
                        {
                            //for quote
                            results[1, count] = ((Quote)_data[temp[0]]).GetValue(temp[1]);
                        }
                        else
                        {
                            results[1, count] = "--";
                        }
                    }
                    else
                    {
                        results[1, count] = "--";
                    }
                }
                catch (Exception exc)
                {
                    results[1,count] =  "--";
                }                
                count++;
            }
            TopicCount = _topics.Count;
            return results;
        }

        private  static void OnUpdate(Hashtable data)
        {
            lock (_dataLock)
                foreach (DictionaryEntry pair in data)
                    if(pair.Value!=null && _data.ContainsKey(pair.Key))
                        _data[pair.Key] = pair.Value;
        }

        public int ServerStart(Microsoft.Office.Interop.Excel.IRTDUpdateEvent CallbackObject)
        {
            // When not yet authorized, the sign-in dialog runs first; both branches then build the
            // same table, informer and timers. The data timer fires at once and then every 12
            // seconds, and the Excel notification timer fires at once and then every 6 seconds.
            if (!PortRTFutures.isAuthorized["ISAUTHORIZED"])
            {
                using (AuthForm authentication = new AuthForm())
                {
                    if (authentication.ShowDialog() == System.Windows.Forms.DialogResult.OK)
                    {
                        PortRTFutures.isAuthorized["ISAUTHORIZED"] = true;
                        _data = new Hashtable();
                        qi = new QuotesInformer(new string[] { });
                        qi.OnUpdate += new QuotesInformer.UpdateHandler(OnUpdate);
                        TimerCallback callbackMethod = new TimerCallback(qi.RefreshData);
                        _dataTimer = new Timer(callbackMethod, (object)null, TimeSpan.Zero, TimeSpan.FromSeconds(12));
                        //For Excel
                        this._timer = new Timer(param0 => CallbackObject.UpdateNotify(), (object)null, TimeSpan.Zero, TimeSpan.FromSeconds(6));
                    }
                    else
                        return 0;   // not signed in: Excel takes a start below 1 as failed
                }
            }
            else
            {
                _data = new Hashtable();
                qi = new QuotesInformer(new string[] { });
                qi.OnUpdate += new QuotesInformer.UpdateHandler(OnUpdate);
                TimerCallback callbackMethod = new TimerCallback(qi.RefreshData);
                _dataTimer = new Timer(callbackMethod, (object)null, TimeSpan.Zero, TimeSpan.FromSeconds(12));
                
                this._timer = new Timer(param0 => CallbackObject.UpdateNotify(), (object)null, TimeSpan.Zero, TimeSpan.FromSeconds(6));
            }
            
            return 1;
        }



        public void ServerTerminate()
        {
            if (_timer != null)
                _timer.Dispose();
            if (_dataTimer != null)
                _dataTimer.Dispose();
        }
        #endregion

        #region COM Registration
        [ComRegisterFunction]
        public static void RegisterFunction(Type t)
        {
            // Marks the class as programmable and sets the InprocServer32 default value to
            // mscoree.dll in the system directory, so the .NET runtime hosts the in-process COM
            // server.
            Registry.ClassesRoot.CreateSubKey(String.Format("CLSID\\{{{0}}}\\Programmable", t.GUID.ToString().ToUpper()));
            RegistryKey inprocServer32 = Registry.ClassesRoot.OpenSubKey(String.Format("CLSID\\{{{0}}}\\InprocServer32", t.GUID.ToString().ToUpper()), true);
            if (inprocServer32 != null) 
                inprocServer32.SetValue(String.Empty, String.Format("{0}\\mscoree.dll", Environment.SystemDirectory), RegistryValueKind.String);
        }
 
        [ComUnregisterFunction]
        public static void UnregisterFunction(Type t)
        {
            Registry.ClassesRoot.DeleteSubKey(String.Format("CLSID\\{{{0}}}\\Programmable", t.GUID.ToString().ToUpper()));
        }
        #endregion 
    }

    
}
