/*
 * Collects symbols and fetches their fundamentals in one request: Create gives an empty builder,
 * AddQuotes appends symbols and returns the builder for chaining, and Execute sends them to
 * UtilsFundamentals, parses the reply into a Hashtable and clears the list.
 */
using System.Collections;
using System.Collections.Generic;

namespace MelmeTor.RtdServer
{
    public class QuoteInfoBuilderFundamentals
    {
        private List<string> quotes = null;

        private QuoteInfoBuilderFundamentals()
        {
            quotes = new List<string>();
        }

        public static QuoteInfoBuilderFundamentals Create()
        {
            return new QuoteInfoBuilderFundamentals();
        }

        public QuoteInfoBuilderFundamentals AddQuotes(IEnumerable<string> quotes)
        {
            // AddRange keeps order and duplicates.
            this.quotes.AddRange(quotes);
            return this;
        }

        /// <summary>
        /// Get new fundamentals for the quotes
        /// </summary>
        public Hashtable Execute()
        {
            string financeInfo = UtilsFundamentals.PullFundamentals(quotes);
            Hashtable ht = UtilsFundamentals.parseQuoteResponse(financeInfo);

            // clear list
            quotes.Clear();

            return ht;
        }
    }
}
