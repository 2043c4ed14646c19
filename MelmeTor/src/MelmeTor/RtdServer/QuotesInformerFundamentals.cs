using System;
using System.Collections;
using System.Collections.Generic;
using System.Linq;
using System.Threading;

namespace MelmeTor.RtdServer
{
    /// <summary>
    /// Fundamentals counterpart of NewsInformer: polls the fundamentals source for its symbols and
    /// passes results to OnUpdate.
    /// </summary>
    public class QuotesInformerFundamentals
    {
        public delegate void UpdateHandler(Hashtable data);
        public event UpdateHandler OnUpdate;

        /// <summary>
        /// Static lock shared by all instances, so overlapping fundamentals refreshes are skipped
        /// rather than run together.
        /// </summary>
        private static object isActive = new object();
        private List<string> quotes = null;
        
        public QuotesInformerFundamentals(IEnumerable<string> quotes)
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
            // A tick that arrives while a refresh is running returns at once.
            if (!Monitor.TryEnter(isActive)) return;
            try
            {
                QuoteInfoBuilderFundamentals builder = QuoteInfoBuilderFundamentals.Create();
                builder.AddQuotes(quotes);

                Hashtable data = builder.Execute();
                // Throws when nothing subscribed; the empty catch hides that and fetch errors, so
                // subscribers see no update.
                OnUpdate.Invoke(data);
            }
            catch (Exception e)
            { }
            finally
            {
                Monitor.Exit(isActive);
            }
        }
    }
}
