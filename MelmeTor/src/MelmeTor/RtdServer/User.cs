/*
 * Talks to the quote server over short-lived TCP connections. Each request signs in by sending the
 * stored "AM user,password" line with ",EXCL" appended and continues only if the reply contains
 * "OK". It then sends its command, reads the reply lines, sends "CE" and closes. The class is a
 * process-wide singleton created by CreateInstance and read through Instance, while AuthTest
 * checks credentials without any instance. Most request methods catch network errors, write them
 * to the console and return what they had gathered.
 */
using System;
using System.Collections.Generic;
using System.Net.Sockets;
using System.Collections;
using System.Globalization;
using System.Linq;

namespace MelmeTor.RtdServer
{
    public class User
    {
        private static User instance = null;
        /// <summary>
        /// Host and port come from environment variables when they are set. A port value that is
        /// not a number makes Convert.ToInt32 throw when the class is first used.
        /// </summary>
        private static readonly string HOST = Environment.GetEnvironmentVariable("MELMETOR_QUOTE_HOST") ?? "excel.data.quoteserver.example";
        private static readonly int PORT = Convert.ToInt32(Environment.GetEnvironmentVariable("MELMETOR_QUOTE_PORT") ?? "80");
        private string auth = "";

        private User(string username, string password)
        {            
            // The password is passed through Utils.Encrypt and the sign-in line is built once. The
            // credentials are not kept separately, so a different user needs a new instance, which
            // CreateInstance never makes after the first.
            this.auth = string.Format("AM {0},{1}", username, Utils.Encrypt(password));
        }

        public string NewsInfo(List<string> quotes)
        {
            string sAll = string.Empty;
            if (quotes.Count > 0)
            {
                // Each symbol gets its own connection and sign-in, so three symbols mean three
                // round trips. A failure for one symbol is logged and the loop moves on to the
                // next.
                for (int i = 0; i < quotes.Count; i++)
                {
                    try
                    {
                        using(TcpClient quoteClient = new TcpClient())
                        {
                            quoteClient.Connect(HOST, PORT);
                            CommandStream qStream = new CommandStream(quoteClient.GetStream(), 1000);

                            qStream.WriteLine(string.Format("{0},{1}", auth, "EXCL"));
                            string authResponse = qStream.ReadLine();
                            
                            if (authResponse.Contains("OK"))
                            {
                                int count = quotes.Count;
                                string command = "NQ *|*|1|" + quotes.ElementAt(i);
                                qStream.WriteLine(command);
                                try
                                {
                                    string s = qStream.ReadLine();
                                    if (s != null)
                                        s = s.Substring(6);
                                    sAll += "NS " + quotes.ElementAt(i) + s + "\r\n";
                                }
                                catch (Exception ex)
                                {
                                    Console.WriteLine(ex.Message);
                                }
                            }
                            qStream.WriteLine("CE");
                            qStream.Close();
                            quoteClient.Close();
                        }
                    }
                    catch (Exception ex)
                    {
                        Console.WriteLine(ex.Message);
                    }

                }
            }
            return sAll;
        }

        public List<Hashtable> QuoteHistory(string quote, string startDate, string endDate, string interval)
        { 
            // Dates are parsed with US conventions and rewritten as yyyyMMddHHmmss. When start and
            // end are the same string, the end is moved to 23:59:59 of that day so a single-day
            // request covers the whole day: an end of yyyyMMdd103000 becomes yyyyMMdd235959.
            if (startDate != endDate)
            {
                startDate = Convert.ToDateTime(startDate, new CultureInfo("en-US", true)).ToString("yyyyMMddHHmmss");
                endDate = Convert.ToDateTime(endDate, new CultureInfo("en-US", true)).ToString("yyyyMMddHHmmss");
            }
            else if (string.Equals(startDate, endDate))
            {
                startDate = Convert.ToDateTime(startDate, new CultureInfo("en-US", true)).ToString("yyyyMMddHHmmss");
                if (!string.IsNullOrEmpty(startDate))
                {
                }

                endDate = Convert.ToDateTime(endDate, new CultureInfo("en-US", true)).ToString("yyyyMMddHHmmss");
                if (!string.IsNullOrEmpty(endDate))
                {
                    endDate = endDate.Substring(0, 8);
                    endDate += "235959";
                }
            }
            
            string response = string.Empty;
            TcpClient quoteHistoryClient = new TcpClient();
            try
            {
                quoteHistoryClient.Connect(HOST, PORT);
                // History replies get a 30-second timeout, against one second for quotes.
                CommandStream qhStream = new CommandStream(quoteHistoryClient.GetStream(), 30000);
                qhStream.WriteLine(string.Format("{0},{1}", auth, "EXCL"));
                string isAuthorized = qhStream.ReadLine();

                if (isAuthorized.Contains("OK"))
                {
                    qhStream.WriteLine("QH " + string.Join("|", new string[] { quote, interval, startDate, endDate }));
                    response = qhStream.ReadLine();
                }
                qhStream.WriteLine("CE");
                qhStream.Close();


            }
            catch (Exception ex)
            {
                Console.WriteLine(ex.Message);
            }
            finally
            {
                quoteHistoryClient.Close();
            }
            // A symbol containing ':' is parsed by parseQuoteHistoryUpdated and any other by
            // parseQuoteHistory. After a network failure, the empty response is still handed to
            // the parser.
            if(quote.Contains(":"))
            {
                return Utils.parseQuoteHistoryUpdated(response);
            }
            else
            {
                return Utils.parseQuoteHistory(response);
            }
            
                
        }

        public string QuotesOptionChain(string symbol)
        {
            TcpClient quoteClient = new TcpClient();
            TcpClient quoteClient2 = new TcpClient();
            string optionChain = "";
            quoteClient.NoDelay = true;
            string availability = string.Empty;
            // Connect runs before the try, so a connection failure propagates to the caller
            // instead of being logged.
            quoteClient.Connect(HOST, PORT);
            
            
            try
            {                
                if (quoteClient.Connected)
                {
                    CommandStream qStream = new CommandStream(quoteClient.GetStream(), 1000);
                    qStream.WriteLine(string.Format("{0},{1}", auth, "EXCL"));
                    string authResponse = qStream.ReadLine();
                    Console.WriteLine(authResponse);
                    if (authResponse.Contains("OK"))
                    {
                        Console.WriteLine("Reached");
                        qStream.WriteLine("QOM" + symbol);
                        availability = qStream.ReadLine();

                        // The availability reply is split on '|', entry 0 is skipped, and each
                        // later entry is requested as "QO SYMBOL:entry" on the same connection.
                        // The first 4 + symbol-length characters of each reply are dropped (7 for
                        // "ABC"), and the remainders are joined with '|'.
                        string[] arr = availability.Split('|');
                        for (int i = 1; i < arr.Length; i++)
                        {                            
                            string command = "QO " + symbol + ":" + arr[i];
                            qStream.WriteLine(command);
                            if (i == 1)
                            {
                                optionChain += qStream.ReadLine().Substring(4 + symbol.Length);
                            }
                            else
                            {
                                optionChain += "|" + qStream.ReadLine().Substring(4 + symbol.Length);
                            }


                        }



                    }

                }



            }
            catch (Exception e)
            {
                Console.Write(e);
            }
            finally
            {
                quoteClient.Close();
            }

            return optionChain;
        }



        public string QuotesInfo(List<string> quotes)
        {
            string sAll = string.Empty;
            // An empty list returns an empty string without connecting.
            if (quotes.Count > 0)
            {
                try
                {
                    using(TcpClient quoteClient = new TcpClient())
                    {
                        quoteClient.Connect(HOST, PORT);
                        CommandStream qStream = new CommandStream(quoteClient.GetStream(), 1000);

                        qStream.WriteLine(string.Format("{0},{1}", auth, "EXCL"));
                        string authResponse = qStream.ReadLine();
                        if (authResponse.Contains("OK"))
                        {
                            int count = quotes.Count;
                            // All symbols go in one comma-separated "QS" command, and exactly one
                            // reply line is read per symbol. A line that fails to arrive within
                            // one second is skipped silently, so the result may hold fewer lines
                            // than symbols.
                            qStream.WriteLine("QS " + string.Join(",", quotes));
                            for (int i = 0; i < count; i++)
                            {
                                try
                                {

                                    string s = qStream.ReadLine();
                                    if (s != null)
                                        sAll += s + "\r\n";
                                }
                                catch (Exception ex)
                                {
                                }
                            }
                        }

                        qStream.WriteLine("CE");
                        qStream.Close();
                        quoteClient.Close();
                    }
                }
                catch (Exception ex)
                {
                    Console.WriteLine(ex.Message);
                }
                finally
                {
                }

            }

            return sAll;
        }

        public static User CreateInstance(string username, string password)
        {
            // Only the first call creates the instance; later calls return it unchanged whatever
            // credentials they pass. Instance stays null until then, and QuoteInfoBuilder.Execute
            // depends on it being set.
            if (instance == null)
                instance = new User(username, password);
            return instance;
        }
        public static User Instance
        {
            get
            {
                return instance;
            }
        }

        public static string AuthTest(string _username, string _password)
        {
            string response = string.Empty;
            TcpClient authClient = new TcpClient();
            try
            {
                authClient.Connect(HOST, PORT);
                CommandStream aStream = new CommandStream(authClient.GetStream(), 5000);
                // Sends the same sign-in line the request methods use. The server's reply is
                // returned as is, or the exception's message on failure, so callers judge the
                // result by its text.
                aStream.WriteLine(string.Format("AM {0},{1},EXCL", _username, Utils.Encrypt(_password)));
                response = aStream.ReadLine();
                aStream.WriteLine("CE");
                aStream.Close();


            }
            catch (Exception ex)
            {
                response = ex.Message;
            }
            finally
            {
                authClient.Close();
            }
            return response;
        }


    }
}
