/*
 * Holds one futures quote as a table of named fields and resolves the names callers use for them.
 * Three tables work together: QuoteTags maps short tags to canonical field names, Keys maps the
 * aliases a caller may type to canonical names, and the per-instance values table stores each
 * field under its canonical name, with "--" meaning no data. The constructor lays supplied fields
 * over those placeholders, scales market capitalization and derives the change figures; GetValue
 * then reads a field by its lowercased name. Callers such as RtdFutures normalise a name through
 * Keys before calling GetValue, because GetValue does not resolve aliases.
 */
using System;
using System.Collections.Generic;

namespace MelmeTor.RtdServer
{
    /// <summary>
    /// Nothing in this class changes the stored values once the constructor finishes, since
    /// GetValue only reads them, so an updated quote arrives as a new instance rather than as an
    /// edit to an existing one.
    /// </summary>
    public class QuoteFutures
    {
        /// <summary>
        /// Tags use the default ordinal, case-sensitive comparer, so an upper and a lower case tag
        /// name different fields: "A" is ask while "a" is the exchange of the ask price. Every
        /// target except "eps date/time" is a canonical name that values already holds; that one
        /// has no preset slot, so GetValue returns "--" for it unless the constructor was given
        /// that exact key. A duplicate key in this initializer throws ArgumentException during
        /// static initialization, which surfaces as TypeInitializationException on first use of the
        /// class.
        /// </summary>
        public static readonly Dictionary<string, string> QuoteTags = 
        new Dictionary<string, string> {
                                            { "1", "year high" },
                                            { "2", "year low" },
                                            { "3", "bid size" },
                                            { "4", "ask size" },
                                            { "5", "upc" },
                                            { "6", "beta" },
                                            { "A", "ask" },
                                            { "a", "exchange of the ask price" },
                                            { "B", "bid" },
                                            { "b", "exchange of the bid price" },
                                            { "C", "market capitalization" },
                                            { "c", "last trade condition" },
                                            { "D", "description" },
                                            { "d", "last trade direction" },
                                            { "E", "eps" },
                                            { "e", "eps date/time" },
                                            { "F", "last trade time" },
                                            { "f", "time of last update" },
                                            { "H", "high" },
                                            { "I", "open interest" },
                                            { "i", "short interest" },
                                            { "J", "limit up" },
                                            { "j", "limit down" },
                                            { "K", "eps diluted" },
                                            { "k", "eps diluted date/time" },
                                            { "L", "low" }, 
                                            { "M", "last trade date" },
                                            { "N", "dividend" },
                                            { "n", "list of latest news ids" },
                                            { "O", "open" },
                                            { "P", "pe ratio" },
                                            { "p", "price to book ratio" },
                                            { "Q", "currency code" },
                                            { "q", "quote condition" },
                                            { "R", "expiration" },
                                            { "r", "settle" },
                                            { "S", "strike" },
                                            { "s", "security type" },
                                            { "T", "last" },
                                            { "t", "last outside" },
                                            { "U", "average volume" },
                                            { "V", "volume" },
                                            { "v", "last trade size" },
                                            { "W", "year high date/time" },
                                            { "w", "year low date/time" },
                                            { "X", "exchange" },
                                            { "x", "last trade exchange" },
                                            { "Y", "close" },
                                            { "y", "close date/time" },
                                            { "change", "change" },
                                            { "changeInPercent", "change in percent" },
                                            { "#", "symbol" }
                                       };

        /// <summary>
        /// Maps lowercase aliases to canonical keys; many canonical names also map to themselves.
        /// Every target here is a key of values, so a mapped name always finds a slot in GetValue.
        /// RtdFutures trims and lowercases the typed field before this lookup, so a new alias must
        /// be entered in lowercase or it never matches. Names not listed pass through unchanged:
        /// "52wk high" becomes "year high" and "x" becomes "exchange", while "foo" stays "foo" and
        /// reads as "--". Duplicates throw during static initialization, as with QuoteTags.
        /// </summary>
        public static Dictionary<string, string> Keys = 
        new Dictionary<string, string> {
                                            { "settle", "settle" },
                                            { "year high", "year high" },
                                            { "yh", "year high" },
                                            { "52wk high", "year high" },
                                            { "52wk high date", "year high date/time" },
                                            { "52wk high date/time", "year high date/time" },
                                            { "year low", "year low" },
                                            { "yl", "year low" },
                                            { "52wk low", "year low" },
                                            { "52wk low date", "year low date/time" },
                                            { "52wk low date/time", "year low date/time" },
                                            { "bid size", "bid size" },
                                            { "b. size", "bid size" },
                                            { "bs", "bid size" },
                                            { "ask size", "ask size" },
                                            { "a. size", "ask size" },
                                            { "as", "ask size" },
                                            { "upc", "upc" },
                                            { "beta", "beta" },
                                            { "limit up", "limit up" },
                                            { "limit down", "limit down" },
                                            { "currency", "currency code" },
                                            { "currency code", "currency code" },
                                            { "ask", "ask" },
                                            { "exchange of the ask price", "exchange of the ask price" }, 
                                            { "x. ask price", "exchange of the ask price" },
                                            { "exchange of the current ask price", "exchange of the ask price" },
                                            { "bid", "bid" },
                                            { "exchange of the bid price", "exchange of the bid price" },
                                            { "x. bid price", "exchange of the bid price" },
                                            { "exchange of the current bid price", "exchange of the bid price" },
                                            { "market capitalization", "market capitalization" },
                                            { "mkt. cap.", "market capitalization" },
                                            { "market cap", "market capitalization" },
                                            { "last trade condition", "last trade condition" },
                                            { "ltc", "last trade condition" },
                                            { "last condition", "last trade condition" },
                                            { "description", "description" },
                                            { "name", "description" },
                                            { "title", "description" },
                                            { "desc", "description" },
                                            { "last trade direction", "last trade direction" },
                                            { "last direction", "last trade direction" },
                                            { "eps", "eps" },
                                            { "eps diluted", "eps diluted" },
                                            { "eps diluted date", "eps diluted date/time" },
                                            { "eps diluted date/time", "eps diluted date/time" },
                                            { "last trade time", "last trade time" },
                                            { "ltt", "last trade time" },
                                            { "last time", "last trade time" },
                                            { "time of last update", "time of last update" },
                                            { "lut", "time of last update" },
                                            { "high", "high" },
                                            { "open interest", "open interest" },
                                            { "o/i", "open interest" },
                                            { "short interest", "short interest" },
                                            { "low", "low" },
                                            { "last trade date", "last trade date" },
                                            { "last date", "last trade date" },
                                            { "dividend", "dividend" },
                                            { "div.", "dividend" },
                                            { "list of latest news ids", "list of latest news ids" },
                                            { "news ids", "list of latest news ids" },
                                            { "price to book ratio", "price to book ratio" },
                                            { "price to book", "price to book ratio" },
                                            { "p/b", "price to book ratio" },
                                            { "pb/r", "price to book ratio" },
                                            { "open", "open" },
                                            { "pe ratio", "pe ratio" },
                                            { "pe ration", "pe ratio" },
                                            { "pe/r", "pe ratio" },
                                            { "quote condition", "quote condition" },
                                            { "q/c", "quote condition" },
                                            { "expiration", "expiration" },
                                            { "exp.", "expiration" },
                                            { "strike", "strike" },
                                            { "str.", "strike" },
                                            { "security type", "security type" },
                                            { "s/t", "security type" },
                                            { "last", "last" },
                                            { "last outside", "last outside" },
                                            { "l/o", "last outside" },
                                            { "average volume", "average volume" },
                                            { "avg. vol.", "average volume" },
                                            { "volume", "volume" },
                                            { "vol.", "volume" },
                                            { "last trade size", "last trade size" },
                                            { "last size", "last trade size" },
                                            { "exchange", "exchange" },
                                            { "x", "exchange" },
                                            { "last trade exchange", "last trade exchange" },
                                            { "last exchange", "last trade exchange" },
                                            { "ltx", "last trade exchange" },
                                            { "close", "close" },
                                            { "close date", "close date/time" },
                                            { "close date/time", "close date/time" },
                                            { "symbol", "symbol" },
                                            { "quote", "symbol" },
                                            { "ticker", "symbol" },
                                            { "change", "change" },
                                            { "chg", "change" },
                                            { "change in percent", "change in percent" },
                                            { "change (%)", "change in percent" }
                                       };
                                                
        /// <summary>
        /// Each instance gets its own copy of this table, filled before the constructor body runs,
        /// with "--" in every slot as the no-data marker. The constructor compares against exactly
        /// this string to decide whether market capitalization, close and last were supplied, and
        /// GetValue returns the same string for unknown names, so a caller cannot tell a missing
        /// field from an unfilled one. All keys are lowercase because GetValue lowercases the
        /// requested name before the lookup.
        /// </summary>
        protected Dictionary<string, object> values = 
        new Dictionary<string, object> {
                                            { "year high", "--" },
                                            { "year high date/time", "--" },
                                            { "year low", "--" },
                                            { "year low date/time", "--" },
                                            { "bid size", "--" },
                                            { "ask size", "--" },
                                            { "upc", "--" },
                                            { "beta", "--" },
                                            { "ask", "--" },
                                            { "exchange of the ask price", "--" },
                                            { "bid", "--" },
                                            { "exchange of the bid price", "--" },
                                            { "market capitalization", "--" },
                                            { "last trade condition", "--" },
                                            { "description", "--" },
                                            { "last trade direction", "--" },
                                            { "eps", "--" },
                                            { "eps diluted", "--" },
                                            { "eps diluted date/time", "--" },
                                            { "last trade time", "--" },
                                            { "time of last update", "--" },
                                            { "high", "--" },
                                            { "open interest", "--" },
                                            { "short interest", "--" },
                                            { "limit up", "--" },
                                            { "limit down", "--" },
                                            { "low", "--" },
                                            { "last trade date", "--" },
                                            { "dividend", "--" },
                                            { "list of latest news ids", "--" },
                                            { "open", "--" },
                                            { "pe ratio", "--" },
                                            { "price to book ratio", "--" },
                                            { "quote condition", "--" },
                                            { "expiration", "--" },
                                            { "settle", "--" },
                                            { "strike", "--" },
                                            { "security type", "--" },
                                            { "last", "--" },
                                            { "last outside", "--" },
                                            { "average volume", "--" },
                                            { "volume", "--" },
                                            { "last trade size", "--" },
                                            { "exchange", "--" },
                                            { "last trade exchange", "--" },
                                            { "close", "--" },
                                            { "close date/time", "--" },
                                            { "symbol", "--" },
                                            { "currency code", "--" },
                                            { "change", "--" },
                                            { "change in percent", "--" }
                                       };

        /// <summary>
        /// The incoming dictionary is only read, entry by entry. A null argument throws
        /// NullReferenceException at the Count check. RtdFutures passes an empty dictionary to
        /// create a placeholder quote whose every field reads "--".
        /// </summary>
        public QuoteFutures(Dictionary<string, object> values)
        {
            // An empty input leaves every field at "--" and skips all derivations, so no Convert
            // call can fail for a placeholder instance.
            if (values.Count > 0)
            {
                // Assigning through the indexer either overwrites a preset slot or adds a new key.
                // Keys are compared case-sensitively, so an incoming "Last" becomes a separate
                // entry that GetValue, which lowercases, can never reach, while "last" replaces
                // the placeholder.
                foreach (KeyValuePair<string, object> de in values)
	    				this.values[de.Key] = de.Value;
                
                if (this.values["market capitalization"].ToString() != "--")
                    this.values["market capitalization"] = Convert.ToDouble(this.values["market capitalization"]) * 1000000;

                // Change is derived only when last and close are present and close is nonzero. The
                // zero check keeps the percentage from becoming Infinity or NaN. Example: last 101.5
                // and close 100 give change 1.5 and a change in percent of 1.5.
                if (this.values["close"].ToString() != "--" && this.values["last"].ToString() != "--" && Convert.ToDouble(this.values["close"]) != 0)
                {
                    // When the condition holds, the computed change replaces any supplied value;
                    // otherwise a supplied change or the "--" placeholder stays. Example: last 48
                    // and close 50 give -2.
                    this.values["change"] = Convert.ToDouble(this.values["last"]) - Convert.ToDouble(this.values["close"]);
                    // Reads back the double just stored, so the percentage uses the same
                    // difference; continuing the example, -2 / 50 * 100 gives -4.
                    this.values["change in percent"] = Convert.ToDouble(this.values["change"]) / Convert.ToDouble(this.values["close"]) * 100;
                }
            }
        }

        /// <summary>
        /// Lowercases the field name, so any casing of a canonical name matches. Aliases are not
        /// resolved here, so callers must map them through Keys first. Names that are not stored
        /// return "--". A null field throws NullReferenceException.
        /// </summary>
        public object GetValue(string field)
        {
            // String.ToLower follows the current culture's casing rules, which for some letters
            // differ from invariant lowercasing.
            field = field.ToLower();
            // ContainsKey guards the indexer, which would otherwise throw KeyNotFoundException for
            // names that have no slot, such as "eps date/time".
            if (values.ContainsKey(field))
            {
                // Returns the stored object itself. Its type depends on where it came from: the
                // "--" string, whatever the constructor was given, or a double for market
                // capitalization, change and change in percent after derivation.
                return values[field];
            }
            else
                return "--";
        }
    }
}
