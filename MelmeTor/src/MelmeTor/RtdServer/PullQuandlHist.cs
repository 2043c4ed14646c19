/*
 * Turns a ticker, field and frequency into a Quandl dataset request, downloads it as CSV and
 * returns it as a string table with a success flag. The ticker is first looked up in a fixed
 * sequence of QuandlCodes tables, starting with FRED and IMF, and the first table that holds it
 * decides the path. If no table holds it, the field chooses between a WIKI stock series, an SF1
 * fundamental and a raw dataset code. Dates become trim parameters, and the frequency becomes text
 * taken from QuandlCodes. Any combination that maps to no dataset returns an empty array and false
 * before any network call.
 */
using System;
using System.IO;
using System.Net;

namespace MelmeTor.RtdServer
{
    class PullQuandlHist
    {
        /// <summary>
        /// Returns false with an empty array for unknown combinations; network and parse errors are
        /// not caught here and reach the caller.
        /// </summary>
        public static Tuple<object[,], bool> testifQuandlData(string tick, string field, string startDate, string endDate, string frequency)
        {
            string frq = "";
            char[] delimiterChars = { '&', '_' };
            // A transform can follow the frequency after '&' or '_': "MONTHLY_RDIFF" gives
            // frequency "MONTHLY" and transfor "RDIFF". Only an exact two-part split sets
            // transfor.
            string[] words = frequency.Split(delimiterChars);
            string transfor = "";
            frequency = words[0];
            if (words.Length == 2)
                transfor = words[1];
            // The Quandl frequency suffix is looked up from the frequency without its transform.
            if (QuandlCodes.frequenciesUserInputted.ContainsKey(frequency.ToUpper()))
            {
                frq = QuandlCodes.frequenciesUserInputted[frequency.ToUpper()];
                // Two lookups are made: the user's spelling maps to a key, and the key maps to the
                // text appended to the URL. An unknown frequency leaves frq empty, so no frequency
                // text is added.
                frq = QuandlCodes.frequenciesQuand[frq];
            }
            bool OKret = false;
            object[,] result = new object[0, 0];
            char c = frequency[frequency.Length - 1];
            string frq2 = c.ToString();
            frequency = frequency.ToUpper();
            tick = tick.ToUpper();
            // The base address can be overridden with the MELMETOR_QUANDL_URL environment
            // variable; otherwise the public Quandl host is used.
            string stringRequest = String.Format((Environment.GetEnvironmentVariable("MELMETOR_QUANDL_URL") ?? "https://www.quandl.com") + "/api/v1/datasets");
            string code_id = "?auth_token=YOUR_QUANDL_AUTH_TOKEN";
            string start_date = "";
            string end_date = "";
            DateTime dat1 = new DateTime();
            DateTime dat2 = new DateTime();
            // Dates are parsed with Convert.ToDateTime under the current culture, so unparseable
            // text throws, and empty strings add no trim parameter.
            if (startDate != "")
            {
                dat1 = Convert.ToDateTime(startDate);
                // Date parts are not zero-padded, so 5 March 2014 becomes "&trim_start=2014-3-5".
                start_date = "&trim_start=" + dat1.Year + "-" + dat1.Month + "-" + dat1.Day;
            }
            if (endDate != "")
            {
                dat2 = Convert.ToDateTime(endDate);
                end_date = "&trim_end=" + dat2.Year + "-" + dat2.Month + "-" + dat2.Day;
            }
            string url = "";
            string type = ".csv";

            //check if this ticker is in the FRED codes, as well as if someone just inputed "USA" for country, then get the data
            if (QuandlCodes.FREDCodes.ContainsKey(tick))
            {
                // A FRED ticker is only requested when the field names the United States.
                // Otherwise no data is returned.
                if (field.ToUpper().Equals("USA") || field.ToUpper().Equals("US") || field.ToUpper().Equals("UNITED STATES") || field.ToUpper().Equals("UNITED STATES OF AMERICA"))
                {
                    // For a FRED ticker mapped to code X, the request becomes ".../FRED/X.csv",
                    // followed by the token, the trim parameters and the frequency text.
                    url = "FRED";
                    string data_id = QuandlCodes.FREDCodes[tick];
                    stringRequest = stringRequest + "/" + url + "/" + data_id + type + code_id + start_date + end_date + frq;
                }
                else
                    return Tuple.Create(result, false);
            }
            else if (QuandlCodes.IMFIndicators.ContainsKey(tick.ToUpper()))
            {
                string data_id = QuandlCodes.IMFIndicators[tick.ToUpper()];
                url = "ODA";
                string data_id2 = "";
                // For IMF indicators the field names the country, and the path is
                // "ODA/{country}_{indicator}". An unrecognised country leaves the part before the
                // underscore empty.
                if (QuandlCodes.IMFCountryISOCodes.ContainsKey(field.ToUpper()))
                {
                    data_id2 = QuandlCodes.IMFCountryISOCodes[field.ToUpper()];
                }
                stringRequest = stringRequest + "/" + url + "/" + data_id2 + "_" + data_id + type + code_id + start_date + end_date + frq;
            }
            else if (QuandlCodes.BOECodes.ContainsKey(tick.ToUpper()))
            {
                string data_id = QuandlCodes.BOECodes[tick.ToUpper()];
                // These ticker tables store the whole dataset path, so the value is appended
                // directly without a source prefix.
                stringRequest = stringRequest + "/" + data_id + type + code_id + start_date + end_date + frq;
            }
            else if (QuandlCodes.quandlComms.ContainsKey(tick.ToUpper()))
            {
                string data_id = QuandlCodes.quandlComms[tick.ToUpper()];
                stringRequest = stringRequest + "/" + data_id + type + code_id + start_date + end_date + frq;
            }
            else if (QuandlCodes.NationalHomeBuilders.ContainsKey(tick.ToUpper()))
            {
                string data_id = QuandlCodes.NationalHomeBuilders[tick.ToUpper()];
                stringRequest = stringRequest + "/" + data_id + type + code_id + start_date + end_date + frq;
            }
            else if (QuandlCodes.BakerHughes.ContainsKey(tick.ToUpper()))
            {
                string data_id = QuandlCodes.BakerHughes[tick.ToUpper()];
                stringRequest = stringRequest + "/" + data_id + type + code_id + start_date + end_date + frq;
            }
            else if (QuandlCodes.Singularity.ContainsKey(tick.ToUpper()))
            {
                string data_id = QuandlCodes.Singularity[tick.ToUpper()];
                stringRequest = stringRequest + "/" + data_id + type + code_id + start_date + end_date + frq;
            }
            else if (QuandlCodes.YaleEconomics.ContainsKey(tick.ToUpper()))
            {
                string data_id = QuandlCodes.YaleEconomics[tick.ToUpper()];
                stringRequest = stringRequest + "/" + data_id + type + code_id + start_date + end_date + frq;
            }
            else if (QuandlCodes.Unicorn.ContainsKey(tick.ToUpper()))
            {
                string data_id = QuandlCodes.Unicorn[tick.ToUpper()];
                // Unicorn datasets put the field into the path as typed, not uppercased, before an
                // underscore and the looked-up code.
                stringRequest = stringRequest + "/URC/" + field + "_" + data_id + type + code_id + start_date + end_date + frq;
            }
            else if (QuandlCodes.EconomicCycleResearchInstitute.ContainsKey(tick.ToUpper()))
            {
                string data_id = QuandlCodes.EconomicCycleResearchInstitute[tick.ToUpper()];
                stringRequest = stringRequest + "/" + data_id + type + code_id + start_date + end_date + frq;
            }
            else if (QuandlCodes.InstituteofSupplyChainManagement.ContainsKey(tick.ToUpper()))
            {
                string data_id = QuandlCodes.InstituteofSupplyChainManagement[tick.ToUpper()];
                stringRequest = stringRequest + "/" + data_id + type + code_id + start_date + end_date + frq;
            }
            else if (QuandlCodes.MeryllLynchResearch.ContainsKey(tick.ToUpper()))
            {
                string data_id = QuandlCodes.MeryllLynchResearch[tick.ToUpper()];
                stringRequest = stringRequest + "/" + data_id + type + code_id + start_date + end_date + frq;
            }
            else if (QuandlCodes.Renaissance.ContainsKey(tick.ToUpper()))
            {
                string data_id = QuandlCodes.Renaissance[tick.ToUpper()];
                stringRequest = stringRequest + "/" + data_id + type + code_id + start_date + end_date + frq;
            }
            else if (QuandlCodes.theEconomist.ContainsKey(tick.ToUpper()))
            {
                string data_id = QuandlCodes.theEconomist[tick.ToUpper()];
                stringRequest = stringRequest + "/" + data_id + type + code_id + start_date + end_date + frq;
            }
            else if (QuandlCodes.ACC.ContainsKey(tick.ToUpper()))
            {
                string data_id = QuandlCodes.ACC[tick.ToUpper()];
                stringRequest = stringRequest + "/" + data_id + type + code_id + start_date + end_date + frq;
            }
            else if (QuandlCodes.LLoydsBaltic.ContainsKey(tick.ToUpper()))
            {
                string data_id = QuandlCodes.LLoydsBaltic[tick.ToUpper()];
                stringRequest = stringRequest + "/" + data_id + type + code_id + start_date + end_date + frq;
            }
            else if (QuandlCodes.BitCoin.ContainsKey(tick.ToUpper()))
            {
                string data_id = QuandlCodes.BitCoin[tick.ToUpper()];
                stringRequest = stringRequest + "/" + data_id + type + code_id + start_date + end_date + frq;
            }
            else if (QuandlCodes.BlockChainBitCoin.ContainsKey(tick.ToUpper()))
            {
                string data_id = QuandlCodes.BlockChainBitCoin[tick.ToUpper()];
                stringRequest = stringRequest + "/" + data_id + type + code_id + start_date + end_date + frq;
            }
            else if (QuandlCodes.FamaFrenchPortfolios.ContainsKey(tick.ToUpper()))
            {
                string data_id = QuandlCodes.FamaFrenchPortfolios[tick.ToUpper()];
                stringRequest = stringRequest + "/" + data_id + type + code_id + start_date + end_date + frq;
            }
            else if (QuandlCodes.BakerHughesRigCount.ContainsKey(tick.ToUpper()))
            {
                string data_id = QuandlCodes.BakerHughesRigCount[tick.ToUpper()];
                stringRequest = stringRequest + "/" + data_id + type + code_id + start_date + end_date + frq;
            }
            else if (QuandlCodes.collapseCodeStockUser.ContainsKey(field.ToUpper()))
            {
                string collapse = "";
                if (QuandlCodes.collapseCodeStockUser.ContainsKey(field.ToUpper()))
                {
                    collapse = QuandlCodes.collapseCodeStockUser[field.ToUpper()];
                    collapse = QuandlCodes.collapseCodesStocks[collapse];

                }

                stringRequest = stringRequest + @"/WIKI/" + tick + type + code_id + start_date + end_date + collapse + frq;

            }
            else if (QuandlCodes.userinputedSF1Codes.ContainsKey(field.ToUpper()))
            {
                // Fundamentals use the frequency as a reporting period and add no frequency
                // suffix. If the frequency is neither a known period nor "N/A", no data is
                // returned.
                if (QuandlCodes.ReportedtimesSF1User.ContainsKey(frequency.ToUpper()))
                {
                    // The SF1 path is "{ticker}_{datacode}_{period}", with the period and the data
                    // code each translated through two QuandlCodes tables, as for the frequency.
                    string reported_time = QuandlCodes.ReportedtimesSF1User[frequency.ToUpper()];
                    reported_time = "_" + QuandlCodes.ReportedTimesSF1[reported_time];
                    string datacode = QuandlCodes.userinputedSF1Codes[field.ToUpper()];
                    datacode = QuandlCodes.SF1Fundamentals[datacode];
                    stringRequest = stringRequest + @"/SF1/" + tick + "_" + datacode + reported_time + type + code_id + start_date + end_date;
                }
                else if (frequency.ToUpper() == "N/A")
                {
                    string datacode = QuandlCodes.userinputedSF1Codes[field.ToUpper()];
                    datacode = QuandlCodes.SF1Fundamentals[datacode];
                    stringRequest = stringRequest + @"/SF1/" + tick + "_" + datacode + type + code_id + start_date + end_date;

                }
                else
                    return Tuple.Create(result, false);

            }
            else if (field.ToUpper() == "QUANDL")
            {
                // With the field "QUANDL", the uppercased ticker is used directly as the dataset
                // path.
                stringRequest = stringRequest + "/" + tick + type + code_id + start_date + end_date + frq;
            }
            else
            {
                return Tuple.Create(result, false);

            }
            // The request is synchronous, and GetResponse throws WebException for failed
            // connections and error status codes, which then leaves this method.
            HttpWebRequest webRequest = (HttpWebRequest)WebRequest.Create(stringRequest);
            HttpWebResponse webresponse = (HttpWebResponse)webRequest.GetResponse();
            Stream responseStream = webresponse.GetResponseStream();
            StreamReader responseReader = new StreamReader(responseStream);
            string readOut = responseReader.ReadToEnd();
            responseReader.Close();
            responseStream.Close();
            // Turning '\n' into '\r' and dropping empty pieces splits both "\n" and "\r\n" endings
            // into one entry per row, and blank lines disappear.
            readOut = readOut.Replace('\n', '\r');
            string[] lines = readOut.Split(new Char[] { '\r' }, StringSplitOptions.RemoveEmptyEntries);
            int rowCount = lines.Length;
            // The header line fixes the column count. A body with no lines leaves the lines array
            // empty, and this index then throws.
            int columnCount = lines[0].Split(new Char[] { ',' }).Length;
            // The string[,] is held through the object[,] variable by array covariance, so only
            // strings may be written into it.
            result = new string[rowCount, columnCount];
            for (int x = 0; x < rowCount; x++)
            {
                // Splitting on every comma ignores CSV quoting. A row with fewer fields than the
                // header makes parse[y] throw, and any extra fields are dropped.
                string[] parse = lines[x].Split(new Char[] { ',' });
                for (int y = 0; y < columnCount; y++)
                {
                    // Empty cells become "--", as parseQuoteResponse does for empty quote values.
                    if (parse[y] == "")
                        result[x, y] = "--";
                    else
                        result[x, y] = parse[y];
                }
            }
            if (rowCount > 0 && columnCount > 0)
                return Tuple.Create(result, true);
            else
                return Tuple.Create(result, false);
        }
    }
}
