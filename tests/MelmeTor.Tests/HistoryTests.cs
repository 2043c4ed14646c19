/*
 * Exercises the history, analytics and account calls against the local data servers, checking row
 * counts and whole rows of the returned two-dimensional tables. The class joins the Servers
 * collection, so ServersFixture has started the servers and set the connection settings before the
 * constructor signs in. Each pull method returns a tuple: Item2 reports success and Item1 holds
 * the table, whose row 0 is a header. On refusal the table has no cells rather than being null.
 * Row flattens one table row into a comma-joined string, so a whole row can be compared in one
 * assertion.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Reflection;
using MelmeTor.RtdServer;
using Xunit;

namespace MelmeTor.Tests
{
    /// <summary>The history and analytics library calls against stubs/Servers, behind sign-in.</summary>
    [Collection("Servers")]
    public class HistoryTests
    {
        /// <summary>
        /// xUnit injects the shared fixture only so that it exists first; the parameter is not
        /// read. xUnit builds a new instance for each test, so this sign-in runs before every test.
        /// </summary>
        public HistoryTests(ServersFixture servers)
        {
            User.CreateInstance(ServersFixture.UserName, ServersFixture.Password);
        }

        /// <summary>
        /// Joins the cells of row i across every column with commas. string.Join writes a null or
        /// empty cell as nothing, so the expected daily rows end in a comma for their blank last
        /// column.
        /// </summary>
        static string Row(object[,] t, int i)
        {
            return string.Join(",", Enumerable.Range(0, t.GetLength(1)).Select(j => t[i, j]));
        }

        [Theory]
        [InlineData("AAPL", "Daily", "2015-01-06 16:00:00,106.54,107.43,104.63,106.26,65797116,")]
        [InlineData("F:ESH15", "D", "2015-01-06 16:15:00,2013.50,2019.00,1985.00,1992.50,2203512,")]
        public void MoneyHistDailyTable(string tick, string frequency, string lastRow)
        {
            // Trading days 01-02, 01-05 and 01-06 plus the header make 4 rows, so row 3 is the
            // last bar. "Daily" and "D" are both accepted as the daily frequency.
            var r = PullMoneyHist.testifMoneyValue(tick, "", "2015-01-02", "2015-01-06", frequency);
            Assert.True(r.Item2);
            Assert.Equal(4, r.Item1.GetLength(0));
            Assert.Equal(lastRow, Row(r.Item1, 3));
        }

        [Theory]
        [InlineData("close")]
        [InlineData("last")]
        public void MoneyHistDailyField(string field)
        {
            // Both "close" and "last" narrow the table to a single Close column. Rows 1 and 2 are
            // 01-05 and 01-06.
            var r = PullMoneyHist.testifMoneyValue("AAPL", field, "2015-01-05", "2015-01-06", "1D");
            Assert.True(r.Item2);
            Assert.Equal("Date/Time,Close", Row(r.Item1, 0));
            Assert.Equal("2015-01-06 16:00:00,106.26", Row(r.Item1, 2));
        }

        [Theory]
        [InlineData("", "5M", "2015-01-02", "2015-01-02", "2015-01-02 15:55:00,109.33,109.33,109.33,109.33,15000", 5)]
        [InlineData("last", "30S", "2015-01-02 09:30", "2015-01-02 09:31:30", "2015-01-02 09:31:00,111.05", 4)]
        public void MoneyHistIntraday(string field, string frequency, string start, string end, string lastRow, int rows)
        {
            // For the 30S case, bars at 09:30:00, 09:30:30 and 09:31:00 plus the header make 4
            // rows, and the 09:31:30 end does not appear as a row.
            var r = PullMoneyHist.testifMoneyValue("AAPL", field, start, end, frequency);
            Assert.True(r.Item2);
            Assert.Equal(rows, r.Item1.GetLength(0));
            Assert.Equal(lastRow, Row(r.Item1, rows - 1));
        }

        [Theory]
        [InlineData("AAPL", "bid", "1D")]
        [InlineData("AAPL", "open", "5M")]
        [InlineData("AAPL", "", "W")]
        [InlineData("ZZZ", "", "1D")]
        public void MoneyHistRefusesFieldFrequencyOrEmptyHistory(string tick, string field, string frequency)
        {
            // The cases are a field the frequency does not offer, the weekly W frequency and a
            // symbol with no history. Each answers false with a table of zero cells, which
            // Assert.Empty also proves is not null.
            var r = PullMoneyHist.testifMoneyValue(tick, field, "2015-01-02", "2015-01-06", frequency);
            Assert.False(r.Item2);
            Assert.Empty(r.Item1);
        }

        [Theory]
        [InlineData("GDP", "USA", "2016-01-01", "2016-12-31", "Q", 5, "2016-10-01,18869.4")]
        [InlineData("UNEMPLOYMENT RATE, % OF TOTAL LABOR FORCE", "AUSTRALIA", "2014-01-01", "2016-12-31", "A", 4, "2016-12-31,5.7")]
        [InlineData("BITCOIN MARKET PRICE USD", "", "2016-10-01", "2016-12-31", "M", 4, "2016-12-01,745.7")]
        [InlineData("GDP", "USA", "2016-01-01", "2016-12-31", "A_rdiff", 2, "2016-10-01,18869.4")]
        [InlineData("AAPL", "CLOSE", "2016-01-01", "2016-06-30", "QUARTERLY", 3, "2016-06-01,98.46")]
        [InlineData("AAPL", "REVENUE", "2016-01-01", "2016-12-31", "QUARTERLY", 5, "2016-12-31,78351000000.0")]
        [InlineData("LBMA/GOLD", "QUANDL", "2016-12-01", "2016-12-31", "D", 3, "2016-12-30,1151.0,--,935.21,--,1092.32,--")]
        public void QuandlData(string tick, string field, string start, string end, string frequency, int rows, string firstRow)
        {
            // Data rows run newest first, so row 1 holds the latest date. For example, quarterly
            // GDP over 2016 gives four rows plus the header, 5, with 2016-10-01 first. In the
            // multi-column row, -- marks an empty cell.
            var r = PullQuandlHist.testifQuandlData(tick, field, start, end, frequency);
            Assert.True(r.Item2);
            Assert.Equal(rows, r.Item1.GetLength(0));
            Assert.Equal(firstRow, Row(r.Item1, 1));
        }

        [Theory]
        [InlineData("NO SUCH SERIES", "NO FIELD", "M")]
        [InlineData("GDP", "GERMANY", "Q")]         // FRED series outside the US
        [InlineData("AAPL", "REVENUE", "MONTHLY")]  // not a reporting period
        public void QuandlUnknownTickerAndField(string tick, string field, string frequency)
        {
            // An unknown series, a series outside its country, and a period the field is not
            // reported in are all refused with an empty table.
            var r = PullQuandlHist.testifQuandlData(tick, field, "2016-01-01", "2016-12-31", frequency);
            Assert.False(r.Item2);
            Assert.Empty(r.Item1);
        }

        [Fact]
        public void IceCot()
        {
            // A 14-day window up to today is expected to hold one report of 24 markets under a
            // header row, 25 rows, with the market name in column 0.
            var r = PullICECOTR.pullIce("", DateTime.Today.AddDays(-14).ToString("yyyy-MM-dd"), DateTime.Today.ToString("yyyy-MM-dd"));
            Assert.True(r.Item2);
            Assert.Equal(25, r.Item1.GetLength(0));
            Assert.Equal("Market_and_Exchange_Names", r.Item1[0, 0]);
            Assert.Equal("ICE CER Futures - ICE Futures Europe", r.Item1[24, 0]);

            // A window that ends eight days ago is expected to be refused with an empty table.
            r = PullICECOTR.pullIce("", "2015-01-01", DateTime.Today.AddDays(-8).ToString("yyyy-MM-dd"));
            Assert.False(r.Item2);
            Assert.Empty(r.Item1);
        }

        [Fact]
        public void OptionChain()
        {
            // The chain is one pipe-separated string: a yyyyMM expiry token, then one entry per
            // contract, each a C or P with its strike followed by three numbers.
            Assert.Equal("201502|C105,5.60,5.75,5.70|P105,1.52,1.58,1.55|C110,2.68,2.74,2.71|P110,3.55,3.65,3.60|201503|C110,3.90,4.00,3.95|P110,4.60,4.75,4.70",
                User.Instance.QuotesOptionChain("AAPL"));
        }

        [Fact]
        public void NewsInfo()
        {
            // Each symbol's answer is its own CRLF-terminated line. ZZZ gets a bare "NS ZZZ" line
            // with no fields, so the response ends with it.
            string news = User.Instance.NewsInfo(new List<string> { "AAPL", "ZZZ" });
            Assert.StartsWith("NS AAPL|F2015-01-02 14:40:00|DApple shares slip in first session of 2015|", news);
            Assert.EndsWith("|Y1\r\nNS ZZZ\r\n", news);
        }

        [Fact]
        public void QuotesInfo()
        {
            // QuotesInfo returns raw wire text, and parseQuoteResponse turns it into a Hashtable
            // of Quote objects keyed by symbol.
            var quotes = Utils.parseQuoteResponse(User.Instance.QuotesInfo(new List<string> { "AAPL", "IBM" }));
            Assert.Equal("109.33", ((Quote)quotes["AAPL"]).GetValue("last"));
            Assert.Equal("--", ((Quote)quotes["IBM"]).GetValue("market capitalization"));
        }

        [Fact]
        public void AuthTest()
        {
            // A correct password answers exactly "AM OK"; a wrong one answers text without "OK".
            Assert.Equal("AM OK", User.AuthTest(ServersFixture.UserName, ServersFixture.Password));
            Assert.DoesNotContain("OK", User.AuthTest(ServersFixture.UserName, "wrong"));
        }

        [Fact]
        public void RefusedSignInAnswersNothing()
        {
            // The non-public constructor is reached by reflection to build a User whose sign-in
            // fails, without going through CreateInstance. Every request from it then answers an
            // empty string or an empty table rather than throwing.
            var refused = (User)Activator.CreateInstance(typeof(User), BindingFlags.Instance | BindingFlags.NonPublic, null, new object[] { ServersFixture.UserName, "wrong" }, null);
            Assert.Equal("", refused.QuotesInfo(new List<string> { "AAPL" }));
            Assert.Equal("", refused.NewsInfo(new List<string> { "AAPL" }));
            Assert.Equal("", refused.QuotesOptionChain("AAPL"));
            Assert.Empty(refused.QuoteHistory("AAPL", "2015-01-02", "2015-01-06", "1D"));
        }
    }
}
