/*
 * Unit tests that need no servers: each hands a literal wire string or table to a static parser or
 * helper and checks the result. A quote or news line starts with a code and a symbol, followed by
 * pipe-separated fields. In each field the first letter is the tag and the rest is the value.
 * Fundamentals lines use Title,value pairs instead. The later tests cover the date counting,
 * option pricing and table helpers of AnalyticsUtils and UtilsHistorical.
 */
using System;
using System.Collections;
using MelmeTor.RtdServer;
using Xunit;

namespace MelmeTor.Tests
{
    // Rules of the parsers and helpers the RTD jobs rest on; inputs are in the wire shapes the code reads.
    public class ParserTests
    {
        [Fact]
        public void QuoteResponse_MapsTags_FillsMissingWithNA_ComputesChange()
        {
            // T maps to last, Y to close and D to description. A bare tag and a tag left out both
            // read as N/A. Both lines are kept, keyed by symbol.
            Hashtable q = Utils.parseQuoteResponse("QS AAPL|T101.5|Y100|C2|A|DApple Inc|Z9\r\nQS IBM|T5|Y0|C1\r\n");
            var aapl = (Quote)q["AAPL"];
            Assert.Equal(2, q.Count);
            Assert.Equal("Apple Inc", aapl.GetValue("description"));
            Assert.Equal("101.5", aapl.GetValue("last"));
            Assert.Equal("N/A", aapl.GetValue("ask"));          // bare tag
            Assert.Equal("N/A", aapl.GetValue("bid"));          // tag left out of the line
            Assert.Equal("N/A", aapl.GetValue("eps date/time"));
            // C2 becomes 2000000.0, the C value times one million.
            Assert.Equal(2000000.0, aapl.GetValue("market capitalization"));
            // change is last minus close, 101.5 − 100 = 1.5. change in percent is 1.5 / 100 × 100
            // = 1.5.
            Assert.Equal(1.5, (double)aapl.GetValue("change"), 9);
            Assert.Equal(1.5, (double)aapl.GetValue("change in percent"), 9);
            // A close of 0 would divide by zero in the percentage, so change reads -- instead.
            Assert.Equal("--", ((Quote)q["IBM"]).GetValue("change"));   // close 0: no change
            Assert.Equal("--", new Quote(new System.Collections.Generic.Dictionary<string, object> { { "close", "100" } }).GetValue("change"));   // no last yet
        }

        [Fact]
        public void FuturesQuoteResponse_BareTagIsDashes_ComputesChange()
        {
            // Unlike the equity parser, a bare tag here is stored as -- rather than N/A. Two lines
            // of the same symbol fold into one entry.
            Hashtable q = UtilsFutures.parseQuoteResponse("QS ESH4|T78|Y80|B|C3|Xcme\r\nQS ESH4|T78|Y80|B77|C3\r\n");
            var es = (QuoteFutures)q["ESH4"];
            Assert.Single(q);
            Assert.Equal("77", es.GetValue("bid"));             // later line wins
            Assert.Equal("--", es.GetValue("exchange"));
            // As with equities, C3 scales to 3000000.0.
            Assert.Equal(3000000.0, es.GetValue("market capitalization"));
            // change is 78 − 80 = −2, and the percentage is −2 / 80 × 100 = −2.5.
            Assert.Equal(-2.0, (double)es.GetValue("change"), 9);
            Assert.Equal(-2.5, (double)es.GetValue("change in percent"), 9);
            // With no Y close, change falls back to --, and an unset B also reads --.
            var bare = (QuoteFutures)UtilsFutures.parseQuoteResponse("QS NQH4|B|T1\r\n")["NQH4"];
            Assert.Equal("--", bare.GetValue("bid"));
            Assert.Equal("--", bare.GetValue("change"));
            Assert.Equal("--", ((QuoteFutures)UtilsFutures.parseQuoteResponse("QS NQH4|T|Y80\r\n")["NQH4"]).GetValue("change"));   // bare last
        }

        [Fact]
        public void QuoteHistory_CutsHeaderAtFirstColon()
        {
            // The text up to the first colon is the header, and # separates records. F is the last
            // trade time. The space after 102 is trimmed away, as the second record's last shows.
            var h = Utils.parseQuoteHistory("QH AAPL:#T101.5|V1000|F09:30|H#T102 |V900");
            Assert.Equal(2, h.Count);
            Assert.Equal("101.5", h[0]["last"]);
            Assert.Equal("1000", h[0]["volume"]);
            Assert.Equal("09:30", h[0]["last trade time"]);
            Assert.False(h[0].ContainsKey("high"));             // bare tag skipped
            Assert.Equal("102", h[1]["last"]);
            Assert.Single(Utils.parseQuoteHistory("#T7"));      // no header: all parsed
            Assert.Empty(Utils.parseQuoteHistory(""));
        }

        [Fact]
        public void QuoteHistoryUpdated_CutsHeaderAtSecondColon()
        {
            // A symbol that contains a colon, such as ES:H24, needs the header cut at the second
            // colon. The plain parser cuts at the first colon and so also keeps the fragment
            // "H24:" as a record, which is how it reaches 3.
            var h = Utils.parseQuoteHistoryUpdated("QH ES:H24:#T101.5|V1000#T99|V5");
            Assert.Equal(2, h.Count);
            Assert.Equal("101.5", h[0]["last"]);
            Assert.Equal("99", h[1]["last"]);
            Assert.Equal(3, Utils.parseQuoteHistory("QH ES:H24:#T101.5|V1000#T99|V5").Count);
        }

        [Fact]
        public void NewsResponse_MapsTagsPerSymbol()
        {
            // D maps to title and U to url. Each NS line becomes its own NewsQuote keyed by
            // symbol.
            Hashtable n = Utils.parseNewsResponse("NS AAPL|DApple beats|Uhttp://n/1|B|Zx\r\nNS IBM|DIBM news\r\n");
            var a = (NewsQuote)n["AAPL"];
            Assert.Equal(2, n.Count);
            Assert.Equal("Apple beats", a.GetValue("title"));
            Assert.Equal("http://n/1", a.GetValue("url"));
            Assert.Equal("Retrieving Data...", a.GetValue("description"));   // bare tag skipped
            Assert.Equal("IBM news", ((NewsQuote)n["IBM"]).GetValue("title"));
        }

        [Fact]
        public void FundamentalsResponse_PairsTitlesAndNotFound()
        {
            // Titles are matched to field names with spaces between the words, as in NameOfCEO to
            // "name of ceo", and ~ inside a value becomes a comma. A symbol line of === markers
            // stands for an unknown symbol: its symbol is kept and its other fields read --. The
            // fundamentals placeholder ends in an ellipsis character, not the three dots news
            // uses.
            Hashtable f = UtilsFundamentals.parseQuoteResponse(
                "QS Symbol,AAPL|CUSIP,037833100|Industry,Computers|NameOfCEO,Chief~Executive~|DividendRate,|\r\n" +
                "QS Symbol,ZZZZ|===|===|\r\n");
            var a = (QuoteFundamentals)f["AAPL"];
            Assert.Equal("037833100", a.GetValue("cusip"));
            Assert.Equal("Computers", a.GetValue("industry"));
            Assert.Equal("Chief,Executive", a.GetValue("name of ceo"));
            Assert.Equal("Retrieving Data…", a.GetValue("dividend rate"));   // empty value left out
            var z = (QuoteFundamentals)f["ZZZZ"];
            Assert.Equal("ZZZZ", z.GetValue("symbol"));
            Assert.Equal("--", z.GetValue("country"));
        }

        [Fact]
        public void IsQuote_AllowsSymbolCharactersOnly()
        {
            // Both parsers accept letters, digits and ^ . : space - and backslash. They refuse an
            // empty string, and the , and | that delimit the wire format.
            foreach (Func<string, bool> isQuote in new Func<string, bool>[] { Utils.isQuote, UtilsFutures.isQuote })
            {
                Assert.True(isQuote("^GSPC"));
                Assert.True(isQuote("BRK.B"));
                Assert.True(isQuote("ES:H24 X-1\\2"));
                Assert.False(isQuote(""));
                Assert.False(isQuote("AAPL,IBM"));
                Assert.False(isQuote("A|B"));
            }
        }

        [Fact]
        public void Encrypt_Is43CharsAndStable()
        {
            // base64(ascii(md5hex("secret" + suffix))) with the '=' trimmed
            Assert.Equal("Y2OkJQD1WZK4LtWsUEMnILXrGzCvRPWyCFI9IDDdEUE", Utils.Encrypt("secret"));
            // MD5 hex is 32 ASCII characters, which is 32 bytes. Base64 of 32 bytes is 44
            // characters with one = of padding, and trimming it leaves 43 for any input.
            Assert.Equal(43, Utils.Encrypt("other").Length);
        }

        [Theory]
        [InlineData("2024-01-01", "2024-01-10", 8)]   // Mon..Wed next week, both ends counted
        [InlineData("2024-01-05", "2024-01-09", 3)]   // Fri..Tue wraps a weekend
        [InlineData("2024-01-07", "2024-01-08", 1)]   // Sun start adds nothing before Monday
        public void Weekdays_CountsMondayToFriday(string start, string end, int expected)
        {
            // Both ends count. 2024-01-01 is a Monday, so the first case is Mon–Fri (5) plus
            // Mon–Wed (3), 8. Fri 01-05 to Tue 01-09 counts Fri, Mon and Tue, 3.
            Assert.Equal(expected, AnalyticsUtils.Weekdays(DateTime.Parse(start), DateTime.Parse(end)));
        }

        [Fact]
        public void BlackScholes_KnownPriceAndPutCallParity()
        {
            // The arguments are type, spot, strike, years, rate, volatility and dividend yield.
            // The at-the-money case S=K=100, T=1, r=0.05, σ=0.2 gives 10.4506 for the call and
            // 5.5735 for the put.
            Assert.Equal(10.4506, AnalyticsUtils.BlackScholes("c", 100, 100, 1, 0.05, 0.2, 0), 4);
            Assert.Equal(5.5735, AnalyticsUtils.BlackScholes("p", 100, 100, 1, 0.05, 0.2, 0), 4);
            double c = AnalyticsUtils.BlackScholes("c", 100, 95, 0.5, 0.03, 0.25, 0.02);
            double p = AnalyticsUtils.BlackScholes("p", 100, 95, 0.5, 0.03, 0.25, 0.02);
            // Put-call parity with a yield: C − P = S·e^(−qT) − K·e^(−rT) = 100·e^(−0.02·0.5) −
            // 95·e^(−0.03·0.5).
            Assert.Equal(100 * Math.Exp(-0.01) - 95 * Math.Exp(-0.015), c - p, 9);
            // A type other than "c" or "p" prices to 0.
            Assert.Equal(0.0, AnalyticsUtils.BlackScholes("x", 100, 95, 0.5, 0.03, 0.25, 0.02));
        }

        [Fact]
        public void FindIV_RecoversVolatility_FlagsNoSolution()
        {
            // Here the arguments run spot, strike, rate, then years, which is rate before time,
            // the reverse of BlackScholes. Solving at the 0.3-vol price recovers 0.3 to three
            // decimals.
            var iv = AnalyticsUtils.findIV(100, 100, 0.05, 1, "c", 14.2313, 0);   // price at vol 0.3
            Assert.True(iv.Item2);
            Assert.Equal(0.3, iv.Item1, 3);
            // No volatility can make a call worth more than the stock, so the solver reports
            // false.
            Assert.False(AnalyticsUtils.findIV(100, 100, 0.05, 1, "c", 150, 0).Item2);   // above the stock price
        }

        [Fact]
        public void TrimArray_DropsFirstColumn()
        {
            // Every row keeps its length minus the first column, so the row count is unchanged.
            var t = UtilsHistorical.TrimArray(new object[,] { { "Date", "Close", "Vol" }, { "d1", "10", "5" } });
            Assert.Equal(2, t.GetLength(1));
            Assert.Equal(new object[,] { { "Close", "Vol" }, { "10", "5" } }, t);
        }

        [Fact]
        public void ComputeReturns_CurrentOverNextRow()
        {
            var v = new object[,] { { "Date", "Close" }, { "d3", "150" }, { "d2", "120" }, { "d1", "100" } };
            // Rows run newest first, and each return is the current value over the next row's
            // minus 1: 150/120 − 1 = 0.25 and 120/100 − 1 = 0.2. The results come back as strings,
            // and 4 is the number of rows in v.
            var r = UtilsHistorical.computeReturns(v, 4);
            Assert.Equal("Date", r[0, 0]);
            Assert.Equal("Returns", r[0, 1]);
            Assert.Equal(0.25, double.Parse((string)r[1, 1]), 6);
            Assert.Equal(0.2, double.Parse((string)r[2, 1]), 6);
        }
    }
}
