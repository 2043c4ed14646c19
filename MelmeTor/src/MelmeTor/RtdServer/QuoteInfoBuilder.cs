/*
 * Collects symbols through chained AddQuote and AddQuotes calls. Execute then sends them all in
 * one request through the shared User instance, parses the reply into a Hashtable and empties the
 * list so the builder can be reused.
 */
using System.Collections.Generic;
using System.Collections;

namespace MelmeTor.RtdServer
{
    public class QuoteInfoBuilder
    {
        private List<string> quotes = null;

        private QuoteInfoBuilder()
        {
            quotes = new List<string>();
        }

        public static QuoteInfoBuilder Create()
        {
            return new QuoteInfoBuilder();
        }

        public QuoteInfoBuilder AddQuote(string quote)
        {
            return AddQuotes(new string[] {quote});
        }

        public QuoteInfoBuilder AddQuotes(IEnumerable<string> quotes)
        {
            this.quotes.AddRange(quotes);
            return this;
        }

        public Hashtable Execute()
        {
            // User.Instance must already have been set by User.CreateInstance.
            string result = User.Instance.QuotesInfo(quotes);

            Hashtable collection = Utils.parseQuoteResponse(result);
            quotes.Clear();

            return collection;
        }
    }
}
