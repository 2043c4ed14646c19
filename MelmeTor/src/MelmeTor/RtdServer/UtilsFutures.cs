/*
 * Static helpers for a futures quote feed: Base64 encoding of ASCII text, a one-shot request to a
 * local quote server, parsing of its line-based reply into QuoteFutures objects keyed by symbol,
 * and a symbol syntax check. QuotesInfo returns lines joined with "\r\n", the same form that
 * parseQuoteResponse splits on.
 */
using System;
using System.Collections.Generic;
using System.Collections;
using System.Linq;
using System.Net.Sockets;
using System.Text;
using System.Timers;

namespace MelmeTor.RtdServer
{
    public static class UtilsFutures
    {
        public static string EncodeTo64(string toEncode)
        {
            // Characters outside ASCII become '?' before encoding; for example, "ab" encodes to
            // "YWI=".
            byte[] toEncodeAsBytes
                  = System.Text.Encoding.ASCII.GetBytes(toEncode);
            string returnValue
                  = System.Convert.ToBase64String(toEncodeAsBytes);
            return returnValue;
        }
        public static string QuotesInfo(List<string> quotes)
        {
            string quotesresult = string.Empty;
            // An empty list returns an empty string without opening a connection.
            if (quotes.Count > 0)
            {
                try
                {
                    using (TcpClient tcpClient = new TcpClient())
                    {
                        string host = "localhost";
                        // The port comes from PortRTFutures.RTPORT, and any exception from the
                        // lookup or the connection is caught below, giving an empty result.
                        int port = PortRTFutures.RTPORT["PORTNUMBER"];
                        tcpClient.Connect(host, port);

                        while (tcpClient.Connected)
                        {
                            int numOfLines = quotes.Count;
                            CommandStream cs = new CommandStream(tcpClient.GetStream(), 1000);
                            // One "QS" command carries all symbols separated by commas, such as
                            // "QS AAA,BBB", and one reply line is expected per symbol.
                            cs.WriteLine("QS " + string.Join(",", quotes));

                            for (int i = 0; i < numOfLines; i++)
                            {
                                try
                                {
                                    // A failed read is skipped, so the result may hold fewer lines
                                    // than the number of symbols requested.
                                    string response = cs.ReadLine();
                                    if (response != null)
                                        quotesresult += response + "\r\n";
                                }
                                catch (Exception e)
                                {
                                }
                            }
                            // Closing the client makes Connected false, so the loop body runs
                            // once.
                            tcpClient.Close();
                            cs.Close();
                        }
                    }
                }
                catch (Exception e)
                {
                    Console.WriteLine(e.Message);
                }

            }
            return quotesresult;

        }

        public static Hashtable parseQuoteResponse(string response)
        {
            Hashtable quotes = new Hashtable();

            string[] rows = response.Split(new string[] { "\r\n" }, StringSplitOptions.None);
            foreach (string row in rows)
            {
                if (!string.IsNullOrEmpty(row))
                {
                    // The first two characters of each row are dropped, and "#" is prepended so
                    // that the first field carries the tag '#'. The first character of each '|'
                    // piece is a tag translated through QuoteFutures.QuoteTags, and unknown tags
                    // are ignored. A row shorter than two characters, or an empty piece, makes
                    // Substring throw.
                    string rowWithoutCode = row.Substring(2);
                    string[] keyValuePairs = ("#" + rowWithoutCode).Split('|');
                    Dictionary<string, dynamic> quoute = new Dictionary<string, dynamic>();
                    foreach (string keyValuePair in keyValuePairs)
                    {
                        string key = keyValuePair.Substring(0, 1);
                        if (QuoteFutures.QuoteTags.ContainsKey(key))
                        {
                            key = QuoteFutures.QuoteTags[key];
                            if (keyValuePair.Length == 1)
                            {
                                // A tag with no value after it is stored as "--".
                                quoute[key] = "--";
                            }
                            else
                            {
                                string value = keyValuePair.Substring(1);
                                quoute[key] = value.Trim();
                            }
                        }
                    }
                    QuoteFutures quoteFutures = new QuoteFutures(quoute);
                    // Rows are keyed by their Symbol value, so a repeated symbol keeps the last
                    // row.
                    quotes[quoteFutures.GetValue("Symbol")] = quoteFutures;
                }
            }

            return quotes;
        }
        public static bool isQuote(string quote)
        {
            // The whole string must consist of word characters, '-', ':', space, '.' or backslash,
            // so "BRK.B" passes while "A/B" and the empty string fail.
            System.Text.RegularExpressions.Regex rxIndex = new System.Text.RegularExpressions.Regex(@"^(\^|\w|\-|\:|\ |\.|\\)+$");
            // The pattern also allows '^', as used in index symbols.
            return rxIndex.IsMatch(quote);
        }
    }
}
