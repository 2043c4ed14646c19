using System;
using System.Collections;
using System.Collections.Generic;
using System.Linq;
using System.Threading;

namespace MelmeTor.RtdServer
{
    /// <summary>
    /// Pulls news for a set of symbols on a timer thread and hands each parsed result to OnUpdate
    /// subscribers.
    /// </summary>
    public class NewsInformer
    {
        public delegate void UpdateHandler(Hashtable data);
        public event UpdateHandler OnUpdate;

        /// <summary>
        /// Static, so every NewsInformer instance shares one lock and only one news refresh runs at
        /// a time across them.
        /// </summary>
        private static object isActive = new object();
        private List<string> quotes = null;

        public NewsInformer(IEnumerable<string> quotes)
        {
            this.quotes = new List<string>(quotes);
        }

        /// <summary>
        /// Add a new quote to serve
        /// </summary>
        /// <param name="quote">Requested quote</param>
        public void Add(string quote)
        {
            if (!quotes.Contains(quote))
                quotes.Add(quote);
        }

        /// <summary>
        /// Remove a quote from the informer
        /// </summary>
        /// <param name="quote">Quote to remove</param>
        public void Remove(string quote)
        {
            if (quotes.Contains(quote))
                quotes.Remove(quote);
        }

        /// <summary>
        /// Query for new quotes and
        /// Build a dictionary to return
        /// </summary>
        /// <param name="stateInfo">Param for initial times since timer can't be in static context</param>
        public void RefreshData(object stateInfo)
        {
            // If a previous refresh is still running, this tick is skipped rather than queued, so
            // slow responses never pile up.
            if (!Monitor.TryEnter(isActive)) return;
            try
            {
                NewsBuilder builder = NewsBuilder.Create();
                // The builder copies the symbols into its own list, so Add or Remove during the
                // request do not change this batch.
                builder.AddQuotes(quotes);

                Hashtable data = builder.Execute();
                // Throws if nothing subscribed; the empty catch swallows that along with any fetch
                // or parse failure, leaving old data in place.
                OnUpdate.Invoke(data);
            }
            catch (Exception e)
            { }
            finally
            {
                // Runs only after TryEnter succeeded, so the lock is always released exactly once.
                Monitor.Exit(isActive);
            }
        }
    }

    /// <summary>
    /// One-shot request object; Execute empties its symbol list, so a reused builder sends nothing
    /// until symbols are added again.
    /// </summary>
    public class NewsBuilder
    {
        private List<string> quotes = null;

        private NewsBuilder()
        {
            quotes = new List<string>();
        }

        public static NewsBuilder Create()
        {
            return new NewsBuilder();
        }

        public NewsBuilder AddQuote(string quote)
        {
            return this.AddQuotes(new string[] { quote });
        }

        public NewsBuilder AddQuotes(IEnumerable<string> quotes)
        {
            this.quotes.AddRange(quotes);
            return this;
        }

        /// <summary>
        /// Get new quotes from MelmeTor
        /// </summary>
        public Hashtable Execute()
        {
            string newsInfo = User.Instance.NewsInfo(quotes);
            Hashtable ht = Utils.parseNewsResponse(newsInfo);

            // clear list
            quotes.Clear();

            return ht;
        }
    }
}
