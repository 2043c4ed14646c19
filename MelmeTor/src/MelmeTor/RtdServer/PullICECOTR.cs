using System;
using System.Linq;
using System.Net;
using System.IO;

namespace MelmeTor.RtdServer
{
    class PullICECOTR
    {
        /// <summary>
        /// Returns an empty table with false when the end date is more than 7 days before now,
        /// otherwise the parsed CSV rows with true.
        /// </summary>
        public static Tuple<object[,], bool> pullIce(string field, string startDate, string endDate)
        {
            //Pulls COT data from The ICE

            DateTime dateTimeNow = DateTime.Now;
            DateTime chartra_startDay0 = Convert.ToDateTime(startDate);
            DateTime chartra_endDay0 = Convert.ToDateTime(endDate);
            double dateDiff = (chartra_endDay0 - chartra_startDay0).TotalDays;

            string csvText;
            int rowCount = 13; //size of how big the array should be, including headings
            int columnCount = 0;

            //if the diff in dates is more than a week,
            //take the number of weeks and times by 12
            if (dateDiff > 7)
            {
                // Row count is 12 per whole week in the range plus one heading row, e.g. 20 days
                // gives 2 weeks and 25 rows.
                int dimMult = Convert.ToInt32(Math.Floor(dateDiff / 7));
                rowCount = 12 * dimMult + 1;
            }

            string chartra_hyperLink = (Environment.GetEnvironmentVariable("MELMETOR_ICE_URL") ?? "https://www.theice.com") + "/publicdocs/futures/COTHist2015.csv";
            object[,] outputData = new object[0, 0];

            //only pull cotr when the end date is within the last week
            double dateDiff1 = (dateTimeNow - chartra_endDay0).TotalDays;
            if (dateDiff1 > 7)
            {
                return Tuple.Create(outputData, false);
            }

            // The download and parse run five times; later passes overwrite the rows of the first.
            for (int pullIteration = 1; pullIteration <= 5; pullIteration++)//tries to pull the cot of by 5 times to make sure it works
            {

                var siteRequest = (HttpWebRequest)WebRequest.Create(chartra_hyperLink);
                var siteResponse = (HttpWebResponse)siteRequest.GetResponse();
                var myStream = siteResponse.GetResponseStream();

                //simple array procedure
                StreamReader chartra_rdr = new StreamReader(myStream);
                csvText = chartra_rdr.ReadToEnd();
                chartra_rdr.Close();
                myStream.Close();

                //Normalize line breaks to carriage returns
                csvText = csvText.Replace('\n', '\r');
                // Empty entries are removed, so blank lines and CRLF pairs do not create empty
                // rows.
                string[] rows = csvText.Split(new[] { '\r' }, StringSplitOptions.RemoveEmptyEntries);


                columnCount = rows[0].Split(',').Length; //define number of columns

                // Rows beyond the file length raise IndexOutOfRange, since rowCount comes from the
                // date range, not the file.
                if (pullIteration == 1)
                    outputData = new string[rowCount, columnCount];

                //break them up into the rows and the coloumns of the data table
                for (int i = 0; i < rowCount; i++)
                {
                    // On later passes row 0 is skipped, so the heading of the first pass stays.
                    if (pullIteration > 1 && i == 0)
                    {
                        i = 1;
                    }

                    string[] columns = rows[i].Split(',');

                    for (int o = 0; o < columnCount; o++)
                    {
                        // Empty CSV cells are shown as "--" rather than blank strings.
                        if (columns[o] == "")
                        {
                            outputData[i, o] = "--";
                        }
                        else
                        {
                            outputData[i, o] = columns[o];
                        }

                    }

                }
            }
            if (rowCount > 0 && columnCount > 0)
            {
                return Tuple.Create(outputData, true);
            }
            else return Tuple.Create(outputData, false);
        }
    }
}
