/*
 * Builds a spreadsheet-style table of price history for a ticker from User.Instance.QuoteHistory
 * and returns it with a flag that is true only when rows were filled. Daily requests accept
 * several bar fields, while frequencies ending in M or S accept only the last price or the full
 * bar. Row 0 always holds column titles, and each history record fills one row below it, with its
 * date and time joined in column 0.
 */
using System;
using System.Collections;
using System.Collections.Generic;

namespace MelmeTor.RtdServer
{
    class PullMoneyHist
    {
        /// <summary>
        /// Returns an empty 0x0 array and false when the frequency is not matched, the field is not
        /// allowed for that frequency, or the history is empty, so callers check the flag before
        /// using the table.
        /// </summary>
        public static Tuple<object[,], bool> testifMoneyValue(string tick, string field, string startDate, string endDate, string frequency)
        {
            bool OKret = false;
            bool checkM = false;
            object[,] result = new object[0, 0];
            // The frequency's last character routes forms such as "5D", "10M" or "30S" by their
            // unit, so frequency must not be empty here.
            char c = frequency[frequency.Length - 1];
            string frq = c.ToString();
            // The daily path also requires the ticker to pass Utils.isQuote; a daily frequency for
            // a ticker that fails it matches neither branch and ends with false.
            if ((frequency.ToUpper() == "DAILY" || frequency.ToUpper() == "DAY" || frequency.ToUpper() == "1D" || frq.ToUpper() == "D") && Utils.isQuote(tick))
            {
                // Field names are compared case-insensitively, except the empty field, which asks
                // for all bar columns.
                if (field.ToLower() == "open" || field.ToLower() == "high"
                    || field.ToLower() == "low" || field.ToLower() == "close"
                    || field.ToLower() == "volume" || field == "" || field.ToUpper() == "VWAP"
                    || field.ToLower() == "last")
                {
                }
                else
                    return Tuple.Create(result, OKret);

                // Only the three word forms are rewritten to "1D"; other D-ending values such as
                // "5D" are passed through unchanged.
                string freqM = frequency.ToUpper() == "DAILY" || frequency.ToUpper() == "DAY" || frequency.ToUpper() == "1D" ? "1D" : frequency;
                List<Hashtable> hists = User.Instance.QuoteHistory(tick, startDate, endDate, freqM);
                if (hists.Count > 0)
                {
                    // Data rows start at 1 because row 0 holds the titles.
                    int i = 1;
                    if (field=="")
                        result = new object[hists.Count + 1, 7];
                    else
                        result = new object[hists.Count + 1, 2];
                    foreach (Hashtable content in hists)
                    {
                        if(field=="")
                        {
                            Console.WriteLine("OK");
                            result[0, 0] = " Date/Time";
                            result[0, 1] = "Open";
                            result[0, 2] = "High";
                            result[0, 3] = "Low";
                            result[0, 4] = "Close";
                            result[0, 5] = "Volume";
                            result[i, 0] = String.Format("{0} {1}", content["last trade date"], content["last trade time"]);
                            result[i, 1] = content["open"];
                            result[i, 2] = content["high"];
                            result[i, 3] = content["low"];
                            result[i, 4] = content["last"];
                            result[i, 5] = content["volume"];
                            i++;

                        }
                        else
                        {
                            // "last" and "close" both read the record's "last" value. The title
                            // shows "Close", the lookup uses "last", and field is set back to
                            // "Close" after each row so that the next iteration maps it the same
                            // way. For example, field "last" gives the title "Close" and the cell
                            // content["last"] on every row.
                            if (field.ToLower() == "last")
                                field = "Close";
                            result[0, 1] = field;
                            if (field.ToLower() == "close")
                                field = "last";
                            result[0, 0] = "Date/Time";
                            result[i, 0] = String.Format("{0} {1}", content["last trade date"], content["last trade time"]);
                            // Other fields are looked up by their lowercase name, so "VWAP" reads
                            // content["vwap"] while the title keeps the caller's spelling.
                            result[i, 1] = content[field.ToLower()];
                            i++;
                            if (field.ToLower() == "last")
                                field = "Close";
                        }
                        checkM = true;
                    }
                }
            }
            else if (frq.ToUpper() == "M" || frq.ToUpper() == "S")
            {
                // Intraday requests pass the uppercased frequency straight through and support
                // only the last price, in any case, or the full bar.
                if (field.ToUpper() == "LAST" || field=="")
                {
                    string freqM = frequency.ToUpper();
                    List<Hashtable> hists = User.Instance.QuoteHistory(tick, startDate, endDate, freqM);
                    if (hists.Count > 0)
                    {
                        int i = 1;
                        if (field == "")
                            result = new object[hists.Count + 1, 6];
                        else
                            result = new object[hists.Count + 1, 2];
                        foreach (Hashtable content in hists)
                        {
                            if (field == "" || field == "VWAP")
                            {
                                result[0, 0] = " Date/Time";
                                result[0, 1] = "Open";
                                result[0, 2] = "High";
                                result[0, 3] = "Low";
                                // In this layout the price column is titled "Last" rather than
                                // "Close".
                                result[0, 4] = "Last";
                                result[0, 5] = "Volume";
                                result[i, 0] = String.Format("{0} {1}", content["last trade date"], content["last trade time"]);
                                result[i, 1] = content["open"];
                                result[i, 2] = content["high"];
                                result[i, 3] = content["low"];
                                result[i, 4] = content["last"];
                                result[i, 5] = content["volume"];
                            }
                            else
                            {
                                result[0, 0] = "Date/Time";
                                result[0, 1] = field;
                                result[i, 0] = String.Format("{0} {1}", content["last trade date"], content["last trade time"]);
                                // With the field "last" in any case, this reads content["last"],
                                // and the title keeps the caller's spelling.
                                result[i, 1] = content[field.ToLower()];
                            }
                            i++;
                        }
                        checkM = true;
                    }
                }
            }
            // checkM is set only after at least one history row was written.
            if (checkM && result.GetLength(0) > 0)
                OKret = true;
            return Tuple.Create(result, OKret);
        }
    }
}
