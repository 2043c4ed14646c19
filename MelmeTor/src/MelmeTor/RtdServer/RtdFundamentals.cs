namespace MelmeTor.RtdServer
{
    using System;
    using System.Collections;
    using System.Collections.Generic;
    using Microsoft.Win32;
    using Microsoft.Office.Interop.Excel;
    using System.Runtime.InteropServices;
    using System.Media;
    using System.Windows.Forms;
    using System.Linq;

    /// <summary>
    /// Excel finds this server by this ProgId in RTD formulas; the Guid is the CLSID the register
    /// functions write under, so changing either breaks existing workbooks until re-registered.
    /// </summary>
    [Guid("9AA100A8-E50E-4047-9C60-E4732391063E")]
    [ProgId("MelmeTor.RtdFundamentals")]
    public class RtdFundamentals : IRtdServer
    {
        // Static field to hold quote data globally
        private static Hashtable _data = new Hashtable();
        private static readonly object _dataLock = new object();

        // Dictionary to map Excel topics to data requests
        private readonly Dictionary<int, string> _topics = new Dictionary<int, string>();
         

        public int a = 5;

        private QuotesInformerFundamentals qi = null;

        // Timers for Excel updates and periodic data refreshing
        private System.Threading.Timer _timer;
        private System.Threading.Timer _dataTimer;

        // Called by Excel when a topic is connected to this data source
        public object ConnectData(int TopicID, ref Array Strings, ref bool GetNewValues)
        {
            GetNewValues = true;
            string quote = Strings.GetValue(0).ToString().Trim().ToUpper(); // Ticker symbol
            string field = Strings.GetValue(1).ToString().Trim().ToLower(); // Data field

            // Resolve alias for fundamentals
            if (QuoteFundamentals.Keys.ContainsKey(field))
            {
                field = QuoteFundamentals.Keys[field];
            }

            string id = string.Empty;
            object value = new object();
            // New tickers stop being tracked once 1001 symbols are held; later ones still get a
            // topic but no data entry, so refreshes show "--".
            lock (_dataLock)
            if (!_data.ContainsKey(quote) && _data.Count <= 1000)
            {
                qi.Add(quote);
                _data.Add(quote, new QuoteFundamentals(new Dictionary<string, object>()));
            }
            id = string.Format("{0}@{1}", quote, field);


            // A ticker just added has an empty dictionary here, so the first value comes from
            // whatever GetValue returns for a missing field until OnUpdate replaces the entry.
            value = _data.ContainsKey(quote) ? ((QuoteFundamentals)_data[quote]).GetValue(field) : "--";

            // Stored as "TICKER@field"; DisconnectData and RefreshData both split on '@', so the
            // key format must stay in step with them.
            _topics[TopicID] = id; // Track this topic for refreshes

            return value;
        }

        // Called by Excel when the topic is disconnected from the data source
        public void DisconnectData(int TopicID)
        {
            string quote = _topics[TopicID];  // Ticker symbol and data field
            _topics.Remove(TopicID);

            if (quote.Contains("@"))
            {
                quote = quote.Split('@')[0];

                // If another topic still subscribes to the same quote — do not unsubscribe
                var count = _topics.Where(pair => pair.Value.StartsWith(quote + "@")).Select(pair => pair.Key).Count();
                lock (_dataLock)
                if (count == 0)
                {
                    qi.Remove(quote);
                    _data.Remove(quote);
                }
            }
        }

        // Called periodically by Excel to determine if the data source is still alive
        public int Heartbeat()
        {
            return 1;
        }

        // Called by Excel to retrieve the current data for each topic
        public Array RefreshData(ref int TopicCount)
        {
            // Excel expects row 0 to hold topic IDs and row 1 the matching values, one column per
            // topic.
            object[,] data = new object[2, _topics.Count];

            int i = 0;
            foreach (KeyValuePair<int, string> topic in _topics)
            {
                data[0, i] = topic.Key;

                try
                {
                    // Extract ticker symbol and field from the topic key
                    if (topic.Value.Contains("@"))
                    {
                        string[] par = topic.Value.Split('@');
                        if (_data.ContainsKey(par[0]))
                        {
                            data[1, i] = ((QuoteFundamentals)_data[par[0]]).GetValue(par[1]);
                        }
                        else
                        {
                            data[1, i] = "--";
                        }
                    }
                    else
                    {
                        data[1, i] = "--";
                    }
                }
                catch (Exception)
                {
                    // Any failure for one topic shows "--" for that cell only, so one bad entry
                    // does not abort the whole refresh.
                    data[1, i] = "--";
                }
                i++;
            }

            TopicCount = _topics.Count;
            return data;
        }

        // Starts the COM server and sets up timers for updates and data refresh
        public int ServerStart(IRTDUpdateEvent CallbackObject)
        {

            // Replacing the static table drops data left from an earlier server instance in the
            // same process.
            _data = new Hashtable();
            qi = new QuotesInformerFundamentals(new string[0]);
            qi.OnUpdate += OnUpdate;

            // Timer used to refresh all quote data periodically
            var timersCallBack = new System.Threading.TimerCallback(qi.RefreshData);
            // Due time zero fetches at once; after that every 30 seconds on a thread-pool thread.
            _dataTimer = new System.Threading.Timer(timersCallBack, null, TimeSpan.FromSeconds(0), TimeSpan.FromSeconds(30));

            // Timer used to trigger Excel to pull updated values from RefreshData()
            _timer = new System.Threading.Timer(param =>
            {
                // This only tells Excel that values are ready; Excel then calls RefreshData
                // itself, every 10 seconds whether or not new data arrived.
                CallbackObject.UpdateNotify();
            }, null, TimeSpan.FromSeconds(0), TimeSpan.FromSeconds(10));

            return 1;
        }

        // Handles updates received from the QuotesInformer and stores them globally
        static void OnUpdate(Hashtable data)
        {
            // Null values are skipped so a failed fetch keeps the previous data for that ticker.
            lock (_dataLock)
                foreach (DictionaryEntry pair in data)
                    if (pair.Value != null && _data.ContainsKey(pair.Key))
                        _data[pair.Key] = pair.Value;
        }

        // Called when the Excel server is being shut down — stops the timers
        public void ServerTerminate()
        {
            _timer.Dispose();
            _dataTimer.Dispose();
        }

        // Registers the server in the COM/Excel registry so it can be found by Excel
        [ComRegisterFunction]
        public static void RegisterFunction(Type t)
        {
            Registry.ClassesRoot.CreateSubKey(string.Format("CLSID\\{{{0}}}\\Programmable", t.GUID.ToString().ToUpper()));

            var inprocServer = Registry.ClassesRoot.OpenSubKey(string.Format("CLSID\\{{{0}}}\\InprocServer32", t.GUID.ToString().ToUpper()), true);
            if (inprocServer != null)
                inprocServer.SetValue(string.Empty, string.Format(@"{0}\mscoree.dll", Environment.SystemDirectory), RegistryValueKind.String);
        }

        // Removes the server from the registry
        [ComUnregisterFunction]
        public static void UnregisterFunction(Type t)
        {
            Registry.ClassesRoot.DeleteSubKey(string.Format("CLSID\\{{{0}}}\\Programmable", t.GUID.ToString().ToUpper()));
        }
    }
}
