// Stand-in for the outside data sources that MelmeTor talks to, on loopback only:
// - the quote server: the TCP line protocol that User.cs speaks (AP, AM, QS, NQ, QH, QOM, QO, CE);
// - the local futures service (QS) that UtilsFutures reaches on PortRTFutures.RTPORT (3099);
// - one HTTP listener for the fundamentals CSV (UtilsFundamentals.PullFundamentals), the
//   datasets CSV (PullQuandlHist) and the COT CSV (PullICECOTR).
// Every answer is computed from the request and the small files in data/ beside the program.
// Runs until killed.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Net;
using System.Net.Sockets;
using System.Text;
using System.Threading;
using MelmeTor.RtdServer;

namespace Servers
{
    static class Program
    {
        static string data = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data");
        static readonly CultureInfo inv = CultureInfo.InvariantCulture;

        static int Main(string[] args)
        {
            var ends = new Dictionary<string, string> { { "--quote", "127.0.0.1:7701" }, { "--futures", "127.0.0.1:3099" }, { "--http", "127.0.0.1:7702" }, { "--data", data } };
            for (int i = 0; i < args.Length; i += 2)
            {
                if (!ends.ContainsKey(args[i]) || i + 1 >= args.Length)
                {
                    Console.Error.WriteLine("usage: Servers.exe [--quote host:port] [--futures host:port] [--http host:port] [--data dir]");
                    return 2;
                }
                ends[args[i]] = args[i + 1];
            }
            data = ends["--data"];
            Listen(ends["--quote"], QuoteSession);
            Listen(ends["--futures"], FuturesSession);
            var http = new HttpListener();
            http.Prefixes.Add("http://" + Loopback(ends["--http"]) + "/");
            http.Start();
            new Thread(() => { while (true) { var ctx = http.GetContext(); ThreadPool.QueueUserWorkItem(_ => Serve(ctx)); } }) { IsBackground = true }.Start();
            Console.WriteLine("Servers listening: quote {0}, futures {1}, http http://{2}/", ends["--quote"], ends["--futures"], ends["--http"]);
            Thread.Sleep(Timeout.Infinite);
            return 0;
        }

        static string Loopback(string hostPort)
        {
            var ip = IPAddress.Parse(hostPort.Split(':')[0]);
            if (!IPAddress.IsLoopback(ip)) throw new ArgumentException("loopback only: " + hostPort);
            return hostPort;
        }

        static void Listen(string hostPort, Action<TextReader, TextWriter> session)
        {
            string[] hp = Loopback(hostPort).Split(':');
            var listener = new TcpListener(IPAddress.Parse(hp[0]), int.Parse(hp[1]));
            listener.Start();
            new Thread(() =>
            {
                while (true)
                {
                    TcpClient client = listener.AcceptTcpClient();
                    ThreadPool.QueueUserWorkItem(_ =>
                    {
                        try
                        {
                            using (client)
                            using (var stream = client.GetStream())
                                session(new StreamReader(stream, Encoding.ASCII), new StreamWriter(stream, Encoding.ASCII) { NewLine = "\r\n", AutoFlush = true });
                        }
                        catch (Exception e) { Console.Error.WriteLine(e.Message); }
                    });
                }
            }) { IsBackground = true }.Start();
        }

        /// <summary>Rows of a CSV file in data/, the heading first.</summary>
        static List<string[]> Table(string name)
        {
            return File.ReadAllLines(Path.Combine(data, name)).Where(l => l.Trim() != "").Select(l => l.Split(',')).ToList();
        }

        static bool Is(string a, string b) { return string.Equals(a.Trim(), b.Trim(), StringComparison.OrdinalIgnoreCase); }

        // ---- quote server ----

        static void QuoteSession(TextReader r, TextWriter w)
        {
            bool signedIn = false;
            string line;
            while ((line = r.ReadLine()) != null)
            {
                string cmd = line.StartsWith("QOM") ? "QOM" : line.Split(' ')[0];
                string arg = line.Substring(cmd.Length).Trim();
                if (cmd == "CE") return;
                try
                {
                    if (cmd == "AM")
                    {
                        signedIn = SignIn(arg);
                        w.WriteLine(signedIn ? cmd + " OK" : cmd + " ER invalid user name or password");
                    }
                    else if (!signedIn) w.WriteLine(cmd + " ER sign in first");
                    else if (cmd == "QS") foreach (string s in arg.Split(',')) w.WriteLine(QuoteLine("quotes.csv", s.Trim()));
                    else if (cmd == "NQ") News(w, arg.Split('|'));
                    else if (cmd == "QH") w.WriteLine(History(arg.Split('|')));
                    else if (cmd == "QOM") w.WriteLine("QOM " + arg + string.Concat(Table("options.csv").Skip(1).Where(o => Is(o[0], arg)).Select(o => "|" + o[1]).Distinct()));
                    else if (cmd == "QO") w.WriteLine(OptionChain(arg));
                    else w.WriteLine(cmd + " ER unknown command");
                }
                catch (Exception e) when (!(e is IOException)) { w.WriteLine(cmd + " ER " + e.Message); }
            }
        }

        /// <summary>AM sends the hash Utils.Encrypt makes of the password, then ",EXCL".</summary>
        static bool SignIn(string arg)
        {
            string[] p = arg.Split(',');
            if (p.Length < 2) return false;
            return Table("users.csv").Skip(1).Any(u => u[0] == p[0] && Utils.Encrypt(u[1]) == p[1]);
        }

        /// <summary>"QS SYM|Tvalue|..." from a table whose heading holds the tags; an unknown symbol gets "--" in each.</summary>
        static string QuoteLine(string file, string symbol)
        {
            List<string[]> t = Table(file);
            string[] row = t.Skip(1).FirstOrDefault(q => Is(q[0], symbol));
            var sb = new StringBuilder("QS " + symbol);
            for (int i = 1; i < t[0].Length; i++)
                sb.Append("|" + t[0][i] + (row == null || row[i] == "" ? "--" : row[i]));
            return sb.ToString();
        }

        /// <summary>"NQ *|*|count|SYM": the newest count items of SYM, one line each after a 6-character head.</summary>
        static void News(TextWriter w, string[] q)
        {
            List<string[]> t = Table("news.csv");
            int f = Array.IndexOf(t[0], "F");
            var items = t.Skip(1).Where(n => Is(n[0], q[q.Length - 1])).OrderByDescending(n => n[f]).Take(q.Length > 2 ? int.Parse(q[2]) : 1).ToList();
            if (items.Count == 0) w.WriteLine("NQ NO ");
            foreach (string[] n in items)
                w.WriteLine("NQ OK " + string.Concat(Enumerable.Range(1, t[0].Length - 1).Select(i => "|" + t[0][i] + n[i])));
        }

        /// <summary>"QH sym|interval|start|end" (dates yyyyMMddHHmmss): bars of the interval between the dates.</summary>
        static string History(string[] q)
        {
            string sym = q[0], interval = q[1].Trim().ToUpper();
            DateTime start = DateTime.ParseExact(q[2], "yyyyMMddHHmmss", inv), end = DateTime.ParseExact(q[3], "yyyyMMddHHmmss", inv);
            char unit = interval[interval.Length - 1];
            int n = interval.Length > 1 ? int.Parse(interval.Substring(0, interval.Length - 1)) : 1;
            // Daily rows (Symbol,Date,Time,Open,High,Low,Close,Volume) are joined n at a time;
            // trades (Symbol,Time,Price,Size) are cut into bars of n seconds, minutes or hours.
            var bars = new List<string[]>();
            if (unit == 'D')
            {
                var days = Table("daily.csv").Skip(1).Where(d => Is(d[0], sym)).Select(d => new { t = DateTime.Parse(d[1], inv), d })
                    .Where(x => x.t >= start.Date && x.t <= end).OrderBy(x => x.t).Select(x => x.d).ToList();
                for (int i = 0; i < days.Count; i += n)
                {
                    var g = days.Skip(i).Take(n).ToList();
                    bars.Add(new[] { g.Last()[1], g.Last()[2], g[0][3], g.OrderBy(d => Num(d[4])).Last()[4], g.OrderBy(d => Num(d[5])).First()[5], g.Last()[6], g.Sum(d => Num(d[7])).ToString(inv) });
                }
            }
            else
            {
                long span = TimeSpan.FromSeconds(n * (unit == 'H' ? 3600 : unit == 'M' ? 60 : 1)).Ticks;
                foreach (var g in Table("trades.csv").Skip(1).Where(d => Is(d[0], sym)).Select(d => new { t = DateTime.Parse(d[1], inv), d })
                    .Where(x => x.t >= start && x.t <= end).OrderBy(x => x.t).GroupBy(x => x.t.Ticks / span))
                {
                    var b = new DateTime(g.Key * span);
                    bars.Add(new[] { b.ToString("yyyy-MM-dd", inv), b.ToString("HH:mm:ss", inv), g.First().d[2], g.OrderBy(x => Num(x.d[2])).Last().d[2], g.OrderBy(x => Num(x.d[2])).First().d[2], g.Last().d[2], g.Sum(x => Num(x.d[3])).ToString(inv) });
                }
            }
            return "QH " + sym + ":" + string.Concat(bars.Select(b => string.Format("#M{0}|F{1}|O{2}|H{3}|L{4}|T{5}|V{6}", b)));
        }

        static double Num(string s) { return double.Parse(s, inv); }

        /// <summary>"QO SYM:MONTH": "QO SYM:MONTH|C100,bid,ask,last|P100,...".</summary>
        static string OptionChain(string arg)
        {
            string[] q = arg.Split(':');
            return "QO " + arg + string.Concat(Table("options.csv").Skip(1).Where(o => Is(o[0], q[0]) && q.Length > 1 && Is(o[1], q[1]))
                .Select(o => "|" + o[2] + o[3] + "," + o[4] + "," + o[5] + "," + o[6]));
        }

        // ---- futures service ----

        static void FuturesSession(TextReader r, TextWriter w)
        {
            string line;
            while ((line = r.ReadLine()) != null && line != "CE")
            {
                if (line.StartsWith("QS ")) foreach (string s in line.Substring(3).Split(',')) w.WriteLine(QuoteLine("futures.csv", s.Trim()));
                else w.WriteLine("ER unknown command");
            }
        }

        // ---- HTTP ----

        static void Serve(HttpListenerContext ctx)
        {
            string path = ctx.Request.Url.AbsolutePath, body;
            var query = ctx.Request.QueryString;
            int status = 200;
            try
            {
                if (path.EndsWith("/xfundamentals.csv/GetCompanyFundamentalList")) body = Fundamentals(query["IdentifierType"], query["Identifier"] ?? "", (query["FundamentalTypes"] ?? "").Split(','));
                else if (path.StartsWith("/api/v1/datasets/") && path.EndsWith(".csv")) body = Dataset(path.Substring(17, path.Length - 21), query);
                else if (path == "/publicdocs/futures/COTHist2015.csv") body = Cot();
                else { status = 404; body = "not found: " + path; }
            }
            catch (FileNotFoundException) { status = 404; body = "error,dataset not found"; }
            catch (DirectoryNotFoundException) { status = 404; body = "error,dataset not found"; }
            catch (Exception e) { status = 400; body = "error," + e.Message; }
            try
            {
                byte[] bytes = Encoding.UTF8.GetBytes(body);
                ctx.Response.StatusCode = status;
                ctx.Response.ContentType = "text/csv";
                ctx.Response.ContentLength64 = bytes.Length;
                ctx.Response.OutputStream.Write(bytes, 0, bytes.Length);
                ctx.Response.Close();
            }
            catch (Exception e) { Console.Error.WriteLine(e.Message); }
        }

        /// <summary>
        /// One row per requested type, in the columns PullFundamentals reads: identifiers in 6-9,
        /// the type in 13, its value in 14 and unit in 15. An unknown symbol gets one RequestError row.
        /// </summary>
        static string Fundamentals(string idType, string symbol, string[] types)
        {
            var sb = new StringBuilder("Identifier,Outcome,Message,Identity,Delay,Symbol,CUSIP,ISIN,CIK,Valoren,Name,Exchange,IdentifierType,Type,Value,Unit\r\n");
            // data/fundamentals.csv: Symbol,Name,CUSIP,ISIN,CIK,Valoren,Exchange,Type,Value,Unit
            var rows = Table("fundamentals.csv").Skip(1).Where(f => Is(f[0], symbol)).ToList();
            if (rows.Count == 0)
                return sb.AppendFormat("{0},RequestError,No match for {1} {0},Request,0,,,,,,,,{1},,,\r\n", symbol, idType).ToString();
            string[] c = rows[0];
            foreach (string type in types.Where(t => t != ""))
            {
                string[] v = rows.FirstOrDefault(f => Is(f[7], type)) ?? new string[10];
                sb.AppendFormat("{0},Success,,Request,0,{1},{2},{3},{4},{5},{6},{7},{8},{9},{10},{11}\r\n", symbol, c[0], c[2], c[3], c[4], c[5], c[1], c[6], idType, type, v[8], v[9]);
            }
            return sb.ToString();
        }

        /// <summary>
        /// data/datasets/DB/CODE.csv (heading, then rows newest first) cut to trim_start..trim_end,
        /// then collapse keeps the newest row of each week/month/quarter/year and column keeps
        /// the date and that one column.
        /// </summary>
        static string Dataset(string code, System.Collections.Specialized.NameValueCollection q)
        {
            string[] lines = File.ReadAllLines(Path.Combine(data, "datasets", code.Replace('/', Path.DirectorySeparatorChar) + ".csv")).Where(l => l.Trim() != "").ToArray();
            DateTime from = q["trim_start"] != null ? DateTime.Parse(q["trim_start"], inv) : DateTime.MinValue;
            DateTime to = q["trim_end"] != null ? DateTime.Parse(q["trim_end"], inv) : DateTime.MaxValue;
            string collapse = (q["collapse"] ?? "none").ToLower();
            int column = q["column"] != null ? int.Parse(q["column"]) : -1;
            var seen = new HashSet<string>();
            var rows = new List<string> { lines[0] };
            foreach (string l in lines.Skip(1).OrderByDescending(l => l.Split(',')[0]))
            {
                DateTime d = DateTime.Parse(l.Split(',')[0], inv);
                if (d < from || d > to) continue;
                string period = collapse == "daily" || collapse == "none" ? d.ToString("yyyyMMdd")
                    : collapse == "weekly" ? d.AddDays(-(int)d.DayOfWeek).ToString("yyyyMMdd")
                    : collapse == "monthly" ? d.ToString("yyyyMM")
                    : collapse == "quarterly" ? d.Year + "Q" + ((d.Month + 2) / 3)
                    : collapse == "annual" ? d.Year.ToString() : throw new ArgumentException("unknown collapse " + collapse);
                if (seen.Add(period)) rows.Add(l);
            }
            if (column >= 0) rows = rows.Select(l => { string[] p = l.Split(','); return p[0] + "," + p[column]; }).ToList();
            return string.Join("\n", rows) + "\n";
        }

        /// <summary>
        /// data/cot.csv holds 12 markets for each of a few weeks, counted back from the latest report
        /// (Weeks_Ago); the reply puts in the Tuesday of that week before today, newest week first.
        /// </summary>
        static string Cot()
        {
            List<string[]> t = Table("cot.csv");
            // The published yearly file carries fixed report dates, but here the dates move with
            // today. On a Tuesday, latest is today; on any other day it is the Tuesday before. For
            // example, a Thursday gives (4 - 2 + 7) % 7 = 2 days back.
            DateTime latest = DateTime.Today.AddDays(-(((int)DateTime.Today.DayOfWeek - (int)DayOfWeek.Tuesday + 7) % 7));
            var sb = new StringBuilder(t[0][0] + ",As_of_Date_In_Form_YYMMDD,As_of_Date_Form_MM/DD/YYYY," + string.Join(",", t[0].Skip(2)) + "\r\n");
            foreach (string[] r in t.Skip(1).OrderBy(r => int.Parse(r[1])))
            {
                DateTime d = latest.AddDays(-7 * int.Parse(r[1]));
                sb.Append(r[0] + "," + d.ToString("yyMMdd", inv) + "," + d.ToString("MM/dd/yyyy", inv) + "," + string.Join(",", r.Skip(2)) + "\r\n");
            }
            return sb.ToString();
        }
    }
}
