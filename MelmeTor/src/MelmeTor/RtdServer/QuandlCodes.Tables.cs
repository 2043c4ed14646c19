using System.Collections.Generic;

namespace MelmeTor.RtdServer
{
    /// <summary>
    /// The code tables PullQuandlHist.testifQuandlData reads. Keys are what a user types as the
    /// ticker, field or frequency, upper-cased (the ribbon passes its button captions); the
    /// comparer is the default ordinal one, so a key must be stored in upper case. A dataset table
    /// maps to "DATABASE/DATASET", the path after /api/v1/datasets/. The two-step tables map the
    /// user text to a name, and a second table maps that name to the fragment put into the request.
    /// </summary>
    public partial class QuandlCodes
    {
        // Frequency typed by the user -> Quandl collapse name.
        public static Dictionary<string, string> frequenciesUserInputted = new Dictionary<string, string>
            {
{"DAILY","daily"},
{"D","daily"},
{"WEEKLY","weekly"},
{"W","weekly"},
{"MONTHLY","monthly"},
{"M","monthly"},
{"QUARTERLY","quarterly"},
{"Q","quarterly"},
{"YEARLY","annual"},
{"ANNUAL","annual"},
{"A","annual"},
            };

        // Collapse name -> query fragment appended to the request.
        public static Dictionary<string, string> frequenciesQuand = new Dictionary<string, string>
            {
{"daily","&collapse=daily"},
{"weekly","&collapse=weekly"},
{"monthly","&collapse=monthly"},
{"quarterly","&collapse=quarterly"},
{"annual","&collapse=annual"},
            };

        // Federal Reserve series -> FRED series id (the request adds "FRED/").
        public static Dictionary<string, string> FREDCodes = new Dictionary<string, string>
            {
{"GDP","GDP"},
{"REAL GROSS DOMESTIC PRODUCT","GDPC1"},
{"CONSUMER PRICE INDEX FOR ALL URBAN CONSUMERS: ALL ITEMS","CPIAUCSL"},
{"CIVILIAN UNEMPLOYMENT RATE","UNRATE"},
{"M2 MONEY STOCK","M2"},
{"EFFECTIVE FEDERAL FUNDS RATE","FEDFUNDS"},
{"EFFECTIVE FEDERAL FUND RATE","DFF"},
{"3-MONTH BILL","DTB3"},
{"10-YEAR TREASURY CONSTANT MATURITY","DGS10"},
{"30-YEAR FIXED","MORTGAGE30US"},
            };

        // IMF World Economic Outlook indicator -> indicator code (the request adds "ODA/" + country + "_").
        public static Dictionary<string, string> IMFIndicators = new Dictionary<string, string>
            {
{"COUNTRY GDP BASED ON PPP VALUATION, USD BILLIONS","PPPGDP"},
{"CURRENT ACCOUNT BALANCE, USD BILLIONS","BCA"},
{"GDP AT CURRENT PRICES, LCU BILLIONS","NGDP"},
{"GDP - CURRENT PRICES, US DOLLARS","NGDPD"},
{"POPULATION, MILLIONS","LP"},
{"UNEMPLOYMENT RATE, % OF TOTAL LABOR FORCE","LUR"},
            };

        // Country typed as the field -> ISO 3166 alpha-3 code.
        public static Dictionary<string, string> IMFCountryISOCodes = new Dictionary<string, string>
            {
{"AUSTRALIA","AUS"},
{"BRAZIL","BRA"},
{"CANADA","CAN"},
{"CHINA","CHN"},
{"FRANCE","FRA"},
{"GERMANY","DEU"},
{"INDIA","IND"},
{"JAPAN","JPN"},
{"UNITED KINGDOM","GBR"},
{"UNITED STATES","USA"},
{"USA","USA"},
            };

        public static Dictionary<string, string> BOECodes = new Dictionary<string, string>
            {
{"OFFICIAL BANK RATE","BOE/IUDBEDR"},
{"GOLD PRICE AGAINST US$","BOE/XUDLGPD"},
{"GOLD PRICE AGAINST STERLING","BOE/XUDLGPS"},
            };

        public static Dictionary<string, string> quandlComms = new Dictionary<string, string>
            {
{"OPEC CRUDE OIL PRICE","OPEC/ORB"},
{"PLATINUM PRICES","JOHNMATT/PLAT"},
{"PALLADIUM PRICES","JOHNMATT/PALL"},
{"WTI CRUDE OIL SPOT CUSHING, OK FOB","EIA/PET_RWTC_D"},
{"COPPER (IMF)","ODA/PCOPP_USD"},
{"BRENT CRUDE OIL (IMF)","ODA/POILBRE_USD"},
            };

        public static Dictionary<string, string> NationalHomeBuilders = new Dictionary<string, string>
            {
{"NAHB / WELLS FARGO NATIONAL HOUSING MARKET INDEX","NAHB/NWFHMI"},
{"HOUSING OPPORTUNITY INDEX, MEDIAN PRICE & INTEREST RATES","NAHB/HOI"},
            };

        public static Dictionary<string, string> BakerHughes = new Dictionary<string, string>
            {
{"BAKER HUGHES OIL-GAS SPLIT","BKRHUGHES/OILGAS_SPLIT"},
{"US DRILL COUNT BY TRAJECTORY","BKRHUGHES/COUNT_BY_TRAJECTORY"},
            };

        // No ribbon button reaches this table or ACC; a typed ticker that misses falls through.
        public static Dictionary<string, string> Singularity = new Dictionary<string, string>
            {
            };

        public static Dictionary<string, string> YaleEconomics = new Dictionary<string, string>
            {
{"STOCK MARKET CONFIDENCE INDICES - UNITED STATES VALUATION INDEX DATA - INSTITUTI","YALE/US_CONF_INDEX_VAL_INST"},
{"STOCK MARKET CONFIDENCE INDICES - UNITED STATES CRASH INDEX DATA - INSTITUTIONAL","YALE/US_CONF_INDEX_CRASH_INST"},
{"U.S. STOCK PRICE DATA; LONG GOVERNMENT BOND YIELD","YALE/SPCOMP"},
{"HISTORICAL HOUSING MARKET DATA - REAL HOME PRICE INDEX","YALE/RHPI"},
            };

        // Market breadth -> dataset suffix; the request puts the field (exchange) before it: URC/AMEX_ADV.
        public static Dictionary<string, string> Unicorn = new Dictionary<string, string>
            {
{"NUMBER OF STOCKS MAKING 52-WEEK HIGHS","52W_HI"},
{"NUMBER OF STOCKS MAKING 52-WEEK LOWS","52W_LO"},
{"NUMBER OF STOCKS WITH PRICES ADVANCING","ADV"},
{"NUMBER OF STOCKS WITH PRICES DECLINING","DEC"},
{"NUMBER OF STOCKS WITH PRICES UNCHANGED","UNCH"},
{"VOLUME OF STOCKS WITH PRICES ADVANCING","ADV_VOL"},
{"VOLUME OF STOCKS WITH PRICES DECLINING","DEC_VOL"},
{"VOLUME OF STOCKS WITH PRICES UNCHANGED","UNCH_VOL"},
            };

        public static Dictionary<string, string> EconomicCycleResearchInstitute = new Dictionary<string, string>
            {
{"U.S. WEEKLY LEADING INDEX","ECRI/USLEADING"},
{"U.S. MONTHLY COINCIDENT INDEX","ECRI/USCOINCIDENT"},
{"U.S. MONTHLY LAGGING INDEX","ECRI/USLAGGING"},
            };

        public static Dictionary<string, string> InstituteofSupplyChainManagement = new Dictionary<string, string>
            {
{"PMI COMPOSITE INDEX","ISM/MAN_PMI"},
{"MANUFACTURING EMPLOYMENT INDEX","ISM/MAN_EMPL"},
{"MANUFACTURING PRICES INDEX","ISM/MAN_PRICES"},
{"NMI NON-MANUFACTURING INDEX","ISM/NONMAN_NMI"},
            };

        public static Dictionary<string, string> MeryllLynchResearch = new Dictionary<string, string>
            {
{"US AAA RATED BOND INDEX (YIELD)","ML/AAAEY"},
{"US CCC-RATED BOND INDEX YIELD","ML/CCCY"},
{"US CORPORATE BONDS TOTAL RETURN INDEX","ML/TRI"},
{"EMERGING MARKETS CORPORATE BOND TOTAL RETURN INDEX","ML/EMCTRI"},
            };

        public static Dictionary<string, string> Renaissance = new Dictionary<string, string>
            {
{"U.S. IPO PRICINGS","RENCAP/IPO_PRICINGS"},
{"U.S. IPO FILINGS","RENCAP/IPO_FILINGS"},
            };

        public static Dictionary<string, string> theEconomist = new Dictionary<string, string>
            {
{"BIG MAC INDEX - UNITED STATES","ECONOMIST/BIGMAC_USA"},
{"BIG MAC INDEX - BRITAIN","ECONOMIST/BIGMAC_GBR"},
{"BIG MAC INDEX - JAPAN","ECONOMIST/BIGMAC_JPN"},
{"BIG MAC INDEX - CHINA","ECONOMIST/BIGMAC_CHN"},
            };

        public static Dictionary<string, string> ACC = new Dictionary<string, string>
            {
            };

        public static Dictionary<string, string> LLoydsBaltic = new Dictionary<string, string>
            {
{"BALTIC DRY INDEX","LLOYDS/BDI"},
{"BALTIC CAPESIZE INDEX","LLOYDS/BCI"},
{"BALTIC PANAMAX INDEX","LLOYDS/BPI"},
{"BALTIC SUPRAMAX INDEX","LLOYDS/BSI"},
            };

        // Bitcoin exchange charts.
        public static Dictionary<string, string> BitCoin = new Dictionary<string, string>
            {
{"BITCOIN MARKETS (BCEUR)","BCHARTS/BCEUR"},
{"BITCOIN MARKETS (ICBITUSD)","BCHARTS/ICBITUSD"},
{"BITCOIN MARKETS (RIPPLEXRP)","BCHARTS/RIPPLEXRP"},
            };

        public static Dictionary<string, string> BlockChainBitCoin = new Dictionary<string, string>
            {
{"BITCOIN MARKET PRICE USD","BCHAIN/MKPRU"},
{"BITCOIN USD EXCHANGE TRADE VOLUME","BCHAIN/TRVOU"},
{"TOTAL BITCOINS","BCHAIN/TOTBC"},
{"BITCOIN MARKET CAPITALIZATION","BCHAIN/MKTCP"},
{"BITCOIN HASH RATE","BCHAIN/HRATE"},
            };

        public static Dictionary<string, string> FamaFrenchPortfolios = new Dictionary<string, string>
            {
{"FAMA/FRENCH EUROPEAN FACTORS - (MONTHLY)","KFRENCH/FACTORS_EUROPE_M"},
{"FAMA/FRENCH 6 JAPANESE PORTFOLIOS FORMED ON SIZE AND BOOK-TO-MARKET - AVERAGE VALUE WEIGHTED RETURNS - MONTHLY","KFRENCH/PORTF_6_JAPAN_SZ_BM_VW_M"},
{"FAMA/FRENCH 6 GLOBAL PORTFOLIOS FORMED ON SIZE AND BOOK-TO-MARKET - AVERAGE EQUAL WEIGHTED RETURNS - MONTHLY","KFRENCH/PORTF_6_GLOBAL_SZ_BM_EW_M"},
            };

        public static Dictionary<string, string> BakerHughesRigCount = new Dictionary<string, string>
            {
{"RIGS BY STATE - TOTAL - TOTAL","BKRHUGHES/RIGS_BY_STATE_TOTALUS_TOTAL"},
{"RIGS BY STATE - TOTAL US - LAND","BKRHUGHES/RIGS_BY_STATE_TOTALUS_LAND"},
{"RIGS BY STATE - TOTAL US - OFFSHORE","BKRHUGHES/RIGS_BY_STATE_TOTALUS_OFFSHORE"},
{"RIGS BY BASIN - TOTAL US RIG COUNT","BKRHUGHES/RIGS_BY_BASIN_TOTAL_US_RIG_COUNT"},
{"RIGS BY PROVINCE - TOTAL CANADA - LAND","BKRHUGHES/RIGS_BY_PROV_TOTAL_CANADA_LAND"},
            };

        // Stock price field -> WIKI column name; the ticker is requested as WIKI/<ticker>.
        public static Dictionary<string, string> collapseCodeStockUser = new Dictionary<string, string>
            {
{"OPEN","Open"},
{"HIGH","High"},
{"LOW","Low"},
{"CLOSE","Close"},
{"VOLUME","Volume"},
{"ADJ. CLOSE","Adj. Close"},
            };

        // WIKI column name -> query fragment that keeps the date and that column.
        public static Dictionary<string, string> collapseCodesStocks = new Dictionary<string, string>
            {
{"Open","&column=1"},
{"High","&column=2"},
{"Low","&column=3"},
{"Close","&column=4"},
{"Volume","&column=5"},
{"Adj. Close","&column=11"},
            };

        // Fundamentals field -> indicator name (see SF1Fundamentals). Must not share a key with
        // collapseCodeStockUser, which is checked first.
        public static Dictionary<string, string> userinputedSF1Codes = new Dictionary<string, string>
            {
{"TOTAL SALES (OR REVENUE)","Revenues"},
{"REVENUE","Revenues"},
{"EBITDA","EBITDA"},
{"EBIT (OPERATING INCOME)","Operating Income"},
{"TOTAL DEBT","Total Debt"},
{"TOTAL CASH","Cash and Equivalents"},
            };

        // Frequency typed for fundamentals -> reporting period name.
        public static Dictionary<string, string> ReportedtimesSF1User = new Dictionary<string, string>
            {
{"QUARTERLY","As Reported Quarterly"},
{"YEARLY","As Reported Annual"},
{"ANNUAL","As Reported Annual"},
{"TTM","As Reported Trailing Twelve Months"},
            };

        // Reporting period name -> dimension suffix of the SF1 code: SF1/AAPL_REVENUE_ARQ.
        public static Dictionary<string, string> ReportedTimesSF1 = new Dictionary<string, string>
            {
{"As Reported Quarterly","ARQ"},
{"As Reported Annual","ARY"},
{"As Reported Trailing Twelve Months","ART"},
            };

        // Indicator name -> SF1 indicator code.
        public static Dictionary<string, string> SF1Fundamentals = new Dictionary<string, string>
            {
{"Revenues","REVENUE"},
{"EBITDA","EBITDA"},
{"Operating Income","OPINC"},
{"Total Debt","DEBT"},
{"Cash and Equivalents","CASHNEQ"},
            };
    }
}
