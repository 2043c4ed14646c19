/*
 * Keeps a list of symbols to poll and, on each timer tick, fetches quotes for all of them through
 * QuoteInfoBuilder, then hands the resulting Hashtable to every subscribed UpdateHandler. The lock
 * object is static, so only one refresh runs at a time across all instances. Subscriptions change
 * through compare-and-swap loops rather than a lock.
 */
using System;
using System.Collections.Generic;
using System.Threading;
using System.Collections;

namespace MelmeTor.RtdServer
{
    public class QuotesInformer
    {
        public delegate void UpdateHandler(Hashtable data);
        private static object isActive = new object();
        private UpdateHandler onUpdate;
        private List<string> quotes = null;

        public QuotesInformer(IEnumerable<string> quotes)
        {
            this.quotes = new List<string>(quotes);
        }

        public void Add(string quote)
        {
            // Duplicates are ignored, so each symbol is requested once per refresh.
            if (!this.quotes.Contains(quote))
                this.quotes.Add(quote);
        }

        public void Remove(string quote)
        {
            if (this.quotes.Contains(quote))
                this.quotes.Remove(quote);
        }

        public void RefreshData(object stateInfo)
        {
            // TryEnter does not wait: if the previous refresh is still busy on the network, this
            // tick is dropped rather than queued.
            if (!Monitor.TryEnter(isActive))
            {
                return;
            }
            try
            {
                QuoteInfoBuilder qib = QuoteInfoBuilder.Create();
                qib.AddQuotes(quotes);
                Hashtable data = qib.Execute();                
                // Any exception here, including one raised while invoking onUpdate, is caught
                // below and the tick ends without an update.
                onUpdate(data);
              
            }
            catch(Exception exc)
            {
                exc = exc;
            }
            finally
            {
                Monitor.Exit(isActive);
            }

        }
        public event UpdateHandler OnUpdate
        {
            add
            {
                UpdateHandler original;
                UpdateHandler combined;
                original = onUpdate;
                do
                {
                    combined = original;
                    // Retries until no other thread has changed onUpdate between reading it and
                    // swapping in the combined delegate, so concurrent subscriptions are not lost.
                    original = System.Threading.Interlocked.CompareExchange<UpdateHandler>(ref onUpdate,
                        (UpdateHandler)System.Delegate.Combine(combined, value), combined);
                }
                while ((object)original != (object)combined);
            }
            remove
            {
                UpdateHandler original;
                UpdateHandler removed;
                original = onUpdate;
                do
                {
                    removed = original;
                    original = System.Threading.Interlocked.CompareExchange<UpdateHandler>(ref onUpdate,
                        (UpdateHandler)System.Delegate.Remove(removed, value), removed);

                }
                while ((object)original != (object)removed);
            }
        }
    }
}
