/*
 * Holds one symbol's quote as a table of named fields, each starting at the placeholder "--". It
 * also supplies two lookup tables: one maps short codes to field names, and one maps the many
 * spellings a formula may use to the same canonical names. The constructor lays the supplied
 * values over the defaults, then derives market capitalization, change and change in percent from
 * the raw numbers. Readers fetch fields by canonical name through GetValue, which lower-cases its
 * argument and falls back to "--" for unknown fields.
 */
using System;
using System.Collections.Generic;

namespace MelmeTor.RtdServer
{
    public class Quote
    {
        /// <summary>
        /// Maps canonical, lower-case field names to their current values. Every key starts as
        /// "--", so GetValue can return a placeholder for any listed field before any data arrives.
        /// Values are whatever the caller supplies, except that the constructor may replace market
        /// capitalization, change and change in percent with doubles.
        /// </summary>
        protected Dictionary<string, object> values = new Dictionary<string, object> 
        {
            {"year high",      "--"},
            {"year high date/time",      "--"},
            {"year low",       "--"},
            {"year low date/time",       "--"},
            {"bid size",       "--"},
            {"ask size",       "--"},
            {"upc",            "--"},
            {"beta",           "--"},
            {"ask",            "--"},
            {"exchange of the ask price", "--"},
            {"bid",            "--"},
            {"exchange of the bid price", "--"},
            {"market capitalization",  "--"},
            {"last trade condition",   "--"},
            {"description",    "--"},
            {"last trade direction",   "--"},
            {"eps",            "--"},
            {"eps diluted",    "--"},
            {"eps diluted date/time",    "--"},
            {"last trade time",        "--"},
            {"time of last update",    "--"},
            {"high",           "--"},
            {"open interest",  "--"},
            {"short interest", "--"},
            {"limit up",            "--" },
            {"limit down",          "--" },
            {"low",            "--"},
            {"last trade date","--"},
            {"dividend",       "--"},
            {"dividend yield", "--"},
            {"list of latest news ids", "--"},
            {"open",           "--"},
            {"shares outstanding", "--"},
            {"pe ratio",       "--"},
            {"price to book ratio", "--"},
            {"quote condition","--"},
            {"expiration",     "--"},
            {"settle",         "--"},
            {"strike",         "--"},
            {"security type",  "--"},
            {"last",           "--"},
            {"last outside",   "--"},
            {"average volume", "--"},
            {"volume",         "--"},
            {"last trade size","--"},
            {"exchange",       "--"},
            {"last trade exchange", "--"},
            {"close",          "--"},
            {"close date/time",    "--"},
            {"symbol",         "--"},
            {"currency code",  "--"},
            {"change",         "--"},
            {"change in percent", "--"}
        };

        /// <summary>
        /// An empty dictionary skips all work and leaves every field at "--"; ConnectData relies on
        /// this for its placeholder Quote. Keys in the argument that are missing from the defaults
        /// are added rather than rejected, because the indexer inserts them.
        /// </summary>
        public Quote(Dictionary<string, object> values)
        {
            if (values.Count > 0)
            {
                foreach (KeyValuePair<string, object> pair in values)
                {
                    // Incoming keys overwrite defaults one at a time, so a source value of "--" or
                    // "Retrieving Data..." simply keeps a placeholder in that field.
                    this.values[pair.Key] = pair.Value;
                }

                if (this.values["market capitalization"].ToString() != "--" && this.values["market capitalization"].ToString() != "Retrieving Data...")
                    this.values["market capitalization"] = Convert.ToDouble(this.values["market capitalization"]) * 1000000;

                // Change is derived only when last and close both hold real numbers and close is
                // non-zero, which keeps the percentage free of division by zero. Otherwise any
                // supplied change values stay as given, or remain "--".
                if(this.values["close"].ToString() != "--" && this.values["close"].ToString() != "Retrieving Data..." && this.values["last"].ToString() != "--" && this.values["last"].ToString() != "Retrieving Data..." && Convert.ToDouble(this.values["close"]) != 0)
                {
                    // Worked example: last 105 and close 100 give a change of 5, then 5 / 100 *
                    // 100 = 5 percent; last 95 gives -5 and -5 percent. The percentage reads
                    // change back from the table, so it must follow this line.
                    this.values["change"] = Convert.ToDouble(this.values["last"]) - Convert.ToDouble(this.values["close"]);
                    this.values["change in percent"] = Convert.ToDouble(this.values["change"]) / Convert.ToDouble(this.values["close"]) * 100;
                }

            }
        }

        /// <summary>
        /// Builds a one-line dump of every field as "Title Case Name:value; ", for example "Year
        /// High:--; Bid:12.5; ". Keys are title-cased with the current thread culture, the output
        /// ends with a trailing "; ", and field order follows the dictionary's enumeration.
        /// </summary>
        public override string ToString()
        {
            System.Globalization.CultureInfo ci = System.Threading.Thread.CurrentThread.CurrentCulture;
            System.Globalization.TextInfo ti = ci.TextInfo;
            string output = string.Empty;
            foreach (KeyValuePair<string, object> pair in values)
            {
                output += String.Format("{0}:{1}; ", ti.ToTitleCase(pair.Key), pair.Value.ToString());
            }
            return output;
        }

        public object GetValue(string field)
        {
            // Lower-casing uses the current culture and lets callers pass any casing of a
            // canonical name. Aliases such as "yh" are not resolved here, so callers translate
            // through Keys first, as ConnectData does. Fields absent from the table return the
            // same "--" placeholder as fields with no data.
            field = field.ToLower();
            if (values.ContainsKey(field))
            {
                return values[field];
            }
            else return "--";
        }

        public void BlankValue(string offset)
        {
            if (values.ContainsValue(offset))
            {

            }
        }

        /// <summary>
        /// Maps short codes to canonical field names. Lookups are case-sensitive, so "A" (ask) and
        /// "a" (exchange of the ask price) are separate entries. The last three entries use words
        /// or "#" instead of a letter or digit. A target that is not among the defaults, such as
        /// "eps date/time", would be added by the constructor's indexer if a value for it were
        /// supplied.
        /// </summary>
        public static readonly Dictionary<string, string> QuoteTags = new Dictionary<string, string>()
        {
            {"1", "year high"},
            {"2", "year low"},
            {"3", "bid size"},
            {"4", "ask size"},
            {"5", "upc"},
            {"6", "beta"},
            {"A", "ask"},
            {"a", "exchange of the ask price"},
            {"B", "bid"},
            {"b", "exchange of the bid price"},
            {"C", "market capitalization"},
            {"c", "last trade condition"},
            {"D", "description"},
            {"d", "last trade direction"},
            {"E", "eps"},
            {"e", "eps date/time"},
            {"F", "last trade time"},
            {"f", "time of last update"},
            {"H", "high"},
            {"I", "open interest"},
            {"i", "short interest"},
            {"J", "limit up"},
            {"j", "limit down"},
            {"K", "eps diluted"},
            {"k", "eps diluted date/time"},
            {"L", "low"},
            {"M", "last trade date"},
            {"N", "dividend"},
            {"n", "list of latest news ids"},            
            {"O", "open"},
            {"o", "shares outstanding"},
            {"P", "pe ratio"},
            {"p", "price to book ratio"},
            {"Q", "currency code"},
            {"q", "quote condition"},
            {"R", "expiration"},
            {"r", "settle"},
            {"S", "strike"},
            {"s", "security type"},
            {"T", "last"},
            {"t", "last outside"},
            {"U", "average volume"},
            {"u", "dividend yield"},
            {"V", "volume"},
            {"v", "last trade size"},
            {"W", "year high date/time"},
            {"w", "year low date/time"},
            {"X", "exchange"},
            {"x", "last trade exchange"},
            {"Y", "close"},
            {"y", "close date/time"},
            {"change", "change"},
            {"changeInPercent", "change in percent"},
            {"#", "symbol"}
            
        };

        /// <summary>
        /// Translates a formula's field argument into a canonical key of the values table, with
        /// several spellings sharing one target: "yh", "52wk high" and "year high" all give "year
        /// high". Every key is lower case because ConnectData lower-cases the field before the
        /// lookup. A field with no entry is passed on unchanged and then reads as "--" from
        /// GetValue unless it is itself a canonical name.
        /// </summary>
        public static Dictionary<string, string> Keys = new Dictionary<string, string>()
        {
            {"year high",                       "year high"},
            {"yh",                              "year high"},
            {"52wk high",                       "year high"},
            {"52wk high date",                  "year high date/time"},
            {"52wk high date/time",             "year high date/time"},
            {"year low",                        "year low"},
            {"yl",                              "year low"},
            {"52wk low",                        "year low"},
            {"52wk low date",                   "year low date/time"},
            {"52wk low date/time",              "year low date/time"},
            {"bid size",                        "bid size"},
            {"b. size",                         "bid size"},
            {"bs",                              "bid size"},
            {"ask size",                        "ask size"},
            {"a. size",                         "ask size"},
            {"as",                              "ask size"},
            {"upc",                             "upc"},
            {"beta",                            "beta"},
            {"limit up",                        "limit up" },
            {"limit down",                      "limit down" },
            {"currency",                        "currency code"  },
            {"currency code",                   "currency code"  },
            {"ask",                             "ask"},
            {"exchange of the ask price",       "exchange of the ask price"},
            {"x. ask price",                    "exchange of the ask price"},
            {"exchange of the current ask price",     "exchange of the ask price"},
            {"bid",                             "bid"},
            {"exchange of the bid price",       "exchange of the bid price"},
            {"x. bid price",                    "exchange of the bid price"},
            {"exchange of the current bid price",     "exchange of the bid price"},
            {"market capitalization",           "market capitalization"},
            {"mkt. cap.",                       "market capitalization"},
            {"market cap",                      "market capitalization"},
            {"last trade condition",            "last trade condition"},
            {"ltc",                             "last trade condition"},
            {"last condition",                   "last trade condition"},
            {"description",                     "description"},
            {"name",                            "description"},
            {"title",                           "description"},
            {"desc",                            "description"},
            {"last trade direction",            "last trade direction"},
            {"last direction",                   "last trade direction"},
            {"eps",                             "eps"},
            {"eps diluted",                     "eps diluted"},
            {"eps diluted date",                "eps diluted date/time"},
            {"eps diluted date/time",           "eps diluted date/time"},
            {"last trade time",                         "last trade time"},
            {"ltt",                             "last trade time"},
            {"last time",                       "last trade time"},
            {"time of last update",             "time of last update"},
            {"lut",                             "time of last update"},
            {"high",                            "high"},
            {"open interest",                   "open interest"},
            {"o/i",                             "open interest"},
            {"short interest",                  "short interest"},
            {"low",                             "low"},
            {"last trade date",                         "last trade date"},
            {"last date",                       "last trade date"},
            {"dividend",                        "dividend"},
            {"div.",                            "dividend"},
            {"dividend yield",                  "dividend yield"},
            {"div. yield",                      "dividend yield"},
            {"list of latest news ids",         "list of latest news ids"},
            {"news ids",                        "list of latest news ids"},
            {"price to book ratio",             "price to book ratio"},
            {"price to book",                   "price to book ratio"},
            {"p/b",                             "price to book ratio"},
            {"pb/r",                            "price to book ratio"},
            {"open",                            "open"},
            {"pe ratio",                        "pe ratio"},
            {"pe ration",                       "pe ratio"},
            {"pe/r",                            "pe ratio"},
            {"quote condition",                 "quote condition"},
            {"q/c",                             "quote condition"},
            {"expiration",                      "expiration"},
            {"exp.",                            "expiration"},
            {"strike",                          "strike"},
            {"str.",                            "strike"},
            {"security type",                   "security type"},
            {"s/t",                             "security type"},
            {"last",                            "last"},
            {"last outside",                    "last outside"},
            {"l/o",                             "last outside"},
            {"average volume",                  "average volume"},
            {"avg. vol.",                       "average volume"},
            {"volume",                          "volume"},
            {"vol.",                            "volume"},
            {"last trade size",                 "last trade size"},
            {"last size",                       "last trade size"},
            {"exchange",                        "exchange"},
            {"x",                               "exchange"},
            {"last trade exchange",             "last trade exchange"},
            {"last exchange",                   "last trade exchange"},
            {"ltx",                             "last trade exchange"},
            {"close",                           "close"},
            {"yesterday's close",               "close"},
            {"yesterday",                       "close"},
            {"close date",                      "close date/time"},
            {"close date/time",                 "close date/time"},
            {"symbol",                          "symbol"},
            {"quote",                           "symbol"},
            {"ticker",                          "symbol"},
            {"change",                          "change"},
            {"chg",                             "change"},
            {"change in percent",               "change in percent"},
            {"change (%)",                      "change in percent"},
            {"shares outstanding",              "shares outstanding"},
            {"settle",                          "settle"}
        };
    }
}
