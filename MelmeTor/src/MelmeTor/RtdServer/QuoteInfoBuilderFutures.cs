/*
 * Collects futures symbols in a reusable builder and fetches them in one batch: Execute passes the
 * list to UtilsFutures.QuotesInfo, parses the response with UtilsFutures.parseQuoteResponse and
 * returns that table.
 */
using System.Collections;
using System.Collections.Generic;

namespace MelmeTor.RtdServer
{
    public class QuoteInfoBuilderFutures
    {
        private List<string> quotes = null;

        private QuoteInfoBuilderFutures()
        {
            quotes = new List<string>();
        }

        public static QuoteInfoBuilderFutures Create()
        {
            return new QuoteInfoBuilderFutures();
        }

        public QuoteInfoBuilderFutures AddQuote(string quote)
        {
            return AddQuotes(new string[] { quote });
        }

        public QuoteInfoBuilderFutures AddQuotes(IEnumerable<string> quotes)
        {
            this.quotes.AddRange(quotes);
            return this;
        }

        public Hashtable Execute()
        {
            string response = UtilsFutures.QuotesInfo(quotes);
            Hashtable result = UtilsFutures.parseQuoteResponse(response);
            // Clearing after parsing lets the same builder take a new batch; if either call
            // throws, the symbols stay queued.
            quotes.Clear();
            return result;
        }
    }
}
