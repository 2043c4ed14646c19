/*
 * Keeps a list of symbols and, each time a timer calls RefreshData, fetches them in one batch
 * through QuoteInfoBuilderFutures and raises OnUpdate with the parsed table.
 */
using System;
using System.Collections.Generic;
using System.Collections;
using System.Threading;

namespace MelmeTor.RtdServer
{
    public class QuotesInformerFutures
    {
        private static object isActive = new object();
        private List<string> quotes = null;

        public delegate void UpdateHandler(Hashtable data);
        public QuotesInformerFutures(IEnumerable<string> quotes)
        {
            this.quotes = new List<string>(quotes);
        }

        public void Add(string quote)
        {
            if (!quotes.Contains(quote))
                quotes.Add(quote);
        }

        public void Remove(string quote)
        {
            if (quotes.Contains(quote))
                quotes.Remove(quote);
        }

        public void RefreshData(Object stateInfo)
        {
            // isActive is static, so while any instance is refreshing, an overlapping call returns
            // at once instead of queuing behind the lock.
            if (!Monitor.TryEnter(isActive))
            {
                return;
            }
		
		    try
		    {
                 QuoteInfoBuilderFutures builder = QuoteInfoBuilderFutures.Create();
                 builder.AddQuotes(quotes);
                 Hashtable result = builder.Execute();

                 // Any exception from the fetch or from the handlers is swallowed, so a failed
                 // round leaves subscribers with their previous data.
                 OnUpdate(result);
            }
            catch (Exception)
            {
    		}
            finally {
                Monitor.Exit(isActive);
            }
        }

        public event UpdateHandler OnUpdate;
    }
}
