/*
 * Fetches company fundamentals for each ticker over HTTP and flattens the returned CSV into one
 * pipe-delimited text record per symbol; parseQuoteResponse turns that text back into
 * QuoteFundamentals objects keyed by symbol. PullFundamentals writes the format and
 * parseQuoteResponse reads it, so their delimiters ("|", ",", "~", "===", "\r\n") must stay in
 * step. Requests run synchronously, one symbol at a time, and nothing here catches their
 * exceptions, so a failed request ends the whole pull without returning the partial text.
 */
using System;
using System.Collections;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Net;

namespace MelmeTor.RtdServer
{
    class UtilsFundamentals
    {
        public static String PullFundamentals(List<String> quotes)
        {
            String PullResult = "";
            // An empty list makes no request and returns an empty string.
            if (quotes.Count > 0)
            {//pull initial fundamentals before main loop
                for (int i = 0; i < quotes.Count; i++)
                {
                    // Every record starts with "QS Symbol,<ticker>|", and parseQuoteResponse
                    // relies on this prefix when it strips the first two characters of each row.
                    PullResult = PullResult + "QS Symbol," + quotes.ElementAt(i) + "|";

                    string IdAppender = quotes.ElementAt(i);
                    // The base address comes from an environment variable when it is set,
                    // otherwise from the default host; the ticker and the request-key suffix are
                    // appended as query text.
                    string FundamentalPullCV1 = (Environment.GetEnvironmentVariable("MELMETOR_XIGNITE_URL") ?? "http://fundamentals.xignite.com") + "/xfundamentals.csv/GetCompanyFundamentalList?IdentifierType=Symbol&Identifier="
                        + IdAppender
                        + FundamentalKeys.requestKey["requestKey"]
                        + "&UpdatedSince=&_Token=YOUR_API_TOKEN";
                    // Create the web request  
                    HttpWebRequest requestCV1 = WebRequest.Create(FundamentalPullCV1) as HttpWebRequest;

                    // Get response  
                    using (HttpWebResponse responseCV1 = requestCV1.GetResponse() as HttpWebResponse)
                    {
                        // Get the response stream  
                        Stream dataStreamCV1 = responseCV1.GetResponseStream();

                        StreamReader readerCV1 = new StreamReader(dataStreamCV1);
                        string responseFromServerCV1 = readerCV1.ReadToEnd();
                        readerCV1.Close();
                        dataStreamCV1.Close();

                        // Turning '\n' into '\r' and then dropping empty pieces splits "\r\n",
                        // "\n" and "\r" line endings the same way.
                        responseFromServerCV1 = responseFromServerCV1.Replace('\n', '\r');
                        String[] lineCV1 = responseFromServerCV1.Split(new char[] { '\r' }, StringSplitOptions.RemoveEmptyEntries);
                        int lengthCV1 = lineCV1.Length;
                        int HeaderCountCV1 = lineCV1[0].Split(new char[] { ',' }).Length;

                        // Check for error
                        String[] tempCV1 = lineCV1[1].Split(new char[] { ',' });
                        if (tempCV1[1].Contains("RequestError"))
                        {
                        }
                        else { PullResult = PullResult + "CUSIP," + tempCV1[6] + "|ISIN," + tempCV1[7] + "|CIK," + tempCV1[8] + "|Valoren," + tempCV1[9] + "|"; }

                        for (int j = 1; j < lengthCV1; j++)
                        {
                            String[] tempCV2 = lineCV1[j].Split(new char[] { ',' });
                            // Rows with more than 19 columns are officer rows: column 13 is the
                            // name and columns 14 through Length-5 are titles, so 22 columns give
                            // titles from indexes 14 to 17, each joined with '~' so they survive
                            // the later split on ','.
                            if (tempCV2.Length > 19) //Company Officers
                            {
                                PullResult = PullResult + tempCV2[13] + ","; //name
                                for (int k = 14; k < tempCV2.Length - 4; k++) { PullResult = PullResult + tempCV2[k] + "~"; }  //Title
                                PullResult = PullResult + "|";
                            }
                            else
                            {
                                // After a request error, each short row adds the "===" marker,
                                // which parseQuoteResponse treats as a not-found symbol.
                                if (tempCV1[1].Contains("RequestError"))
                                { PullResult = PullResult + "===|"; }
                                else if (tempCV2[14] == "" && tempCV2[15] == "")
                                {
                                    // Columns 14 and 15 are merged: both empty gives "--", only
                                    // one filled gives that one, and both filled give "a / b".
                                    PullResult = PullResult + tempCV2[13] + ",--|";
                                }

                                else if (tempCV2[15] == "" && tempCV2[14] != "")
                                {
                                    PullResult = PullResult + tempCV2[13] + "," + tempCV2[14] + "|";
                                }

                                else if (tempCV2[14] != "" && tempCV2[15] != "")
                                {
                                    PullResult = PullResult + tempCV2[13] + "," + tempCV2[14] + " / " + tempCV2[15] + "|";
                                }
                                else if (tempCV2[14] == "" && tempCV2[15] != "")
                                {
                                    PullResult = PullResult + tempCV2[13] + "," + tempCV2[15] + "|";
                                }
                            }
                        }
                        // "\r\n" ends the symbol's record and matches the separator
                        // parseQuoteResponse splits on.
                        PullResult = PullResult + "\r\n";
                    }
                }
            }
            return PullResult;
        }
        public static Hashtable parseQuoteResponse(String returnVal)
        {
            Hashtable fundamentals = new Hashtable();

            // Response is sent in a return delimited string of values 
            string[] rows = returnVal.Split(new string[] { "\r\n" }, StringSplitOptions.None);
            foreach (var row in rows)
            {
                if (!string.IsNullOrEmpty(row))
                {
                    // Dropping two characters turns "QS Symbol,XYZ|..." into " Symbol,XYZ|...",
                    // and the leading space is trimmed from the tag name later.
                    var data = row.Substring(2);
                    string[] fields = data.Split('|');

                    var values = new Dictionary<string, object>();


                    // Handle "not found" error in symbol matching
                    if (row.Contains("==="))
                    {
                        var requestKey = FundamentalKeys.requestKey["requestKey"];
                        // The request key is broken on ',' and '=', and every piece that is a
                        // known tag is given "--", so a not-found symbol still shows placeholders
                        // for the requested fields.
                        var requestVal = requestKey.Split(',', '=');
                        // fields[0] is " Symbol,XYZ", which gives the tag "Symbol" and the ticker
                        // "XYZ".
                        var queryVal = fields[0].Split(',');
                        string quoteName = queryVal[0].Trim();
                        string data0 = queryVal[1];

                        if (QuoteFundamentals.QuoteTags.ContainsKey(quoteName))
                        {
                            quoteName = QuoteFundamentals.QuoteTags[quoteName];
                            values[quoteName] = data0.Trim();

                        }

                        foreach (var tempKey in requestVal)
                        {
                            if (QuoteFundamentals.QuoteTags.ContainsKey(tempKey))
                            {
                                quoteName = QuoteFundamentals.QuoteTags[tempKey];
                                values[quoteName] = "--";
                            }
                        }

                    }
                    else // Normal parsing of each key-value pair
                    {
                        foreach (var tempD in fields)
                        {
                            if (tempD.Contains(","))
                            {
                                var val = tempD.Split(',');
                                string tagName = val[0].Trim();
                                // Pairs whose first part is not a key in QuoteTags are dropped,
                                // including officer entries whose name is not a tag.
                                if (QuoteFundamentals.QuoteTags.ContainsKey(tagName))
                                {
                                    tagName = QuoteFundamentals.QuoteTags[tagName];
                                    var quoteValue = val[1];
                                    // Clean up delimiter characters if needed
                                    if (quoteValue.Contains('~'))
                                    {
                                        // Removing the trailing '~' and turning the rest into
                                        // commas makes "CEO~Director~" become "CEO,Director".
                                        quoteValue = quoteValue.Remove(quoteValue.Length - 1);
                                        quoteValue = quoteValue.Replace('~', ',');
                                    }
                                    // Empty values are not stored, so that tag is absent from the
                                    // dictionary rather than set to an empty string.
                                    if (quoteValue == "")
                                    {
                                    }
                                    else
                                    { values[tagName] = quoteValue.Trim(); }
                                }
                            }
                        }
                    }

                    // Store parsed fundamentals in a quote object
                    var quote = new QuoteFundamentals(values);
                    // The result is keyed by the object's "Symbol" value, so a later row with the
                    // same symbol replaces an earlier one.
                    fundamentals[quote.GetValue("Symbol")] = quote;
                }//if not empty
            }//row
            return fundamentals;
        }
    }
}
