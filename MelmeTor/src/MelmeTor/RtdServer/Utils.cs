/*
 * Turns pipe-delimited quote and news responses into lookup tables, and provides a hashing helper
 * and a symbol-format check. The parsers split a response into lines or '#'-separated records,
 * then split each into '|' fields. Each field's first character is a tag that the QuoteTags tables
 * of Quote or NewsQuote map to a field name, and the rest of the field is its value. Results are
 * keyed by the parsed Symbol, or collected into a list of Hashtables for history responses.
 */
using System;
using System.Collections.Generic;
using System.Collections;
using System.Linq;
using System.Text;
using System.Security.Cryptography;
using System.Text.RegularExpressions;


namespace MelmeTor.RtdServer
{
    public static class Utils
    {

        /// <summary>
        /// Each character becomes one ASCII byte before Base64; characters outside ASCII are
        /// replaced rather than preserved.
        /// </summary>
        public static string EncodeTo64(string toEncode)
        {
            var toEncodeAsBytes = System.Text.Encoding.ASCII.GetBytes(toEncode);
            var returnValue = System.Convert.ToBase64String(toEncodeAsBytes);
            return returnValue;
        }

        /// <summary>
        /// Appends a fixed suffix, takes the MD5 digest and writes it as 32 lowercase hex
        /// characters, then Base64-encodes that text. For example, 32 ASCII bytes encode to 44
        /// Base64 characters ending in one '=', which is trimmed to 43.
        /// </summary>
        public static string Encrypt(string str)
        {
            MD5 md5 = MD5.Create();

            byte[] buffer = md5.ComputeHash(Encoding.UTF8.GetBytes(str + "SALT_PLACEHOLDER"));

            StringBuilder buf = new StringBuilder(buffer.Length);

            for (int i = 0; i < buffer.Length; i++)
            {
                buf.Append(buffer[i].ToString("x2"));
            }

            return EncodeTo64(buf.ToString()).TrimEnd('=');

        }

        /// <summary>
        /// Each non-empty CRLF-separated line has its first two characters dropped, and '#' is
        /// prefixed so that the first field is read under the '#' tag. For example, "xyABC|b1.5"
        /// becomes "#ABC|b1.5". A non-empty line shorter than two characters makes Substring throw.
        /// </summary>
        public static Hashtable parseNewsResponse(string response) {
            Hashtable news = new Hashtable();
            var lines = response.Split(new string[] { "\r\n" }, StringSplitOptions.None);

            foreach (string l in lines) {
                if (!string.IsNullOrEmpty(l)) {

                    string line_item = l.Substring(2);


                    string[] parts = ("#"+line_item).Split('|');


                    var newsParsed = new Dictionary<string, Object>();

                    foreach (string p in parts)
                    {

                        // A bare tag with no value is skipped, so that field is left absent rather
                        // than set.
                        if (p.Length == 1) continue;

                        var st = p.Substring(0, 1);

                        if (NewsQuote.QuoteTags.ContainsKey(st))
                        {
                            st = NewsQuote.QuoteTags[st];

                            if (p.Length == 1)
                            {
                                newsParsed[st] = "--";

                            }
                            else {
                                var value = p.Substring(1);

                                // If a tag appears twice in a line, the later value overwrites the
                                // earlier one.
                                newsParsed[st] = value.Trim();
                            }


                        }

                    }

                    NewsQuote nq = new NewsQuote(newsParsed);
                    // Lines with the same Symbol overwrite each other, so only the last one is
                    // kept.
                    news[nq.GetValue("Symbol")] = nq;
                }

            }
            return news;
        }

  
        /// <summary>
        /// The full tag set a quote line may carry. parseQuoteResponse subtracts the received tags
        /// from it to find the fields to fill with "N/A".
        /// </summary>
        public static string[] AllKeys = new string[] { "#", "1", "2", "3", "4", "6", "A", "a", "B", "b", "C", "c", "D", "d", "E", "e", "F", "f", "H", "I", "J", "j", "K", "k", "L", "M", "N", "O", "P", "p", "Q", "q", "R", "S", "s", "T", "t", "U", "V", "v", "W", "w", "X", "x", "Y", "y", "Z", "z" };


        public static Hashtable parseQuoteResponse(string response) {
            string rcvd_keys = "";
            Hashtable quotes = new Hashtable();
            var lines = response.Split(new string[] { "\r\n" }, StringSplitOptions.None);

            foreach (string l in lines) {
                if (!string.IsNullOrEmpty(l)) {

                    string line_item = l.Substring(2);

                    // Reset per line so the missing-key check only sees tags from the current
                    // line.
                    rcvd_keys = "";
                    string[] parts = ("#"+line_item).Split('|');


                    var quotesParsed = new Dictionary<string, Object>();

                    foreach (string p in parts)
                    {

                        string st = p.Substring(0, 1);

                        // Records every tag seen, including ones not in QuoteTags, as "tag|". For
                        // example, "#|b|" splits to "#", "b" and a trailing "".
                        rcvd_keys = rcvd_keys + st + "|";


                        if (Quote.QuoteTags.ContainsKey(st))
                        {
                            st = Quote.QuoteTags[st];

                            if (p.Length == 1)
                            {
                                // Unlike news, a bare tag is stored as "N/A" instead of being
                                // skipped.
                                quotesParsed[st] = "N/A";
                            }
                            else {
                                var value = p.Substring(1);
                                quotesParsed[st] = value.Trim();
                            }


                        }

                    }

                    string[] receivedKeys = rcvd_keys.Split('|');
                    // Subtract with the second set.
                    IEnumerable<string> missingKeys =
                        AllKeys.Except(receivedKeys);

                    // Except also removes duplicates, so each absent tag is filled once, and only
                    // when QuoteTags knows it.
                    foreach (string t in missingKeys) {
                        
                        if (Quote.QuoteTags.ContainsKey(t))
                        {
                            var st = Quote.QuoteTags[t];

                            quotesParsed[st] = "N/A";

                        }
                    }

                    Quote quote_item = new Quote(quotesParsed);
                    quotes[quote_item.GetValue("Symbol")] = quote_item;
                }

            }
            return quotes;
        }


        /// <summary>
        /// Accepts one or more of: word characters, caret, hyphen, colon, space, dot or backslash,
        /// across the whole string. An empty string fails.
        /// </summary>
        public static bool isQuote(string quote){

            Regex reg_allowFBSeparator = new Regex(@"^(\^|\w|\-|\:|\ |\.|\\)+$");

            
            return reg_allowFBSeparator.IsMatch(quote);
        }

        public static List<Hashtable> parseQuoteHistory(string response) {
            var aux_quote_history = new List<Hashtable>();
            if (!String.IsNullOrEmpty(response))
            {

                // Drops everything up to the first ':' as a header. If there is no ':', the whole
                // response is parsed.
                string[] response_result = response.Split(new char[] { ':' }, 2);

                if (response_result.Length > 1)
                {
                    response = response_result[1];
                }

                string[] history_quotes =
                                response.Split(
                                new char[] { '#' });

                // Consecutive or leading '#' produce empty records, which are skipped.
                foreach (string hq in history_quotes)
                {
                    if (hq != "")
                    {
                        var aux_quote = new Hashtable();


                        string[] parts = hq.Split(new char[] { '|' });

                        foreach (string p in parts)
                        {

                            if (p.Length == 1) continue;

                            var st = p.Substring(0, 1);

                            if (Quote.QuoteTags.ContainsKey(st))
                            {
                                st = Quote.QuoteTags[st];

                                var value = p.Trim().Substring(1);

                                // Hashtable.Add throws ArgumentException when a tag repeats within
                                // one record, unlike the indexer assignment used in the other
                                // parsers.
                                aux_quote.Add(st, value);
                            }

                        }

                        aux_quote_history.Add(aux_quote);
                    }
                }
            }

            return aux_quote_history;
           
        }

        /// <summary>
        /// Same record parsing as parseQuoteHistory, but with a two-part header. For example,
        /// "A:B:rest:x" yields "rest:x", while "A:rest" has fewer than three pieces and is parsed
        /// whole.
        /// </summary>
        public static List<Hashtable> parseQuoteHistoryUpdated(string response)
        {
            var aux_quote_history = new List<Hashtable>();
            if (!String.IsNullOrEmpty(response))
            {

                string[] response_result = response.Split(new char[] { ':' }, 3);

                if (response_result.Length > 2)
                {
                    response = response_result[2];
                }

                string[] history_quotes =
                                response.Split(
                                new char[] { '#' });

                foreach (string hq in history_quotes)
                {
                    if (hq != "")
                    {
                        var aux_quote = new Hashtable();


                        string[] parts = hq.Split(new char[] { '|' });

                        foreach (string p in parts)
                        {

                            if (p.Length == 1) continue;

                            var st = p.Substring(0, 1);

                            if (Quote.QuoteTags.ContainsKey(st))
                            {
                                st = Quote.QuoteTags[st];

                                // Trim runs before the tag character is removed, so trailing
                                // whitespace is stripped from the value.
                                var value = p.Trim().Substring(1);

                                aux_quote.Add(st, value);
                            }

                        }

                        aux_quote_history.Add(aux_quote);
                    }
                }
            }

            return aux_quote_history;

        }

    }
}
