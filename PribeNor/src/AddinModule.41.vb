Option Explicit On
Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports AddinExpress.MSO
Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

#Region " RIBBON TAB "

    ''' <summary>
    ''' Puts =FXActiveCurrencies() into the active cell by way of the clipboard. This handler has no
    ''' Handles clause, and neither do those for buttons 1789, 1792 and 1793. In VB each of them
    ''' runs only if it is attached to its button's OnClick with AddHandler or by the designer.
    ''' </summary>
    Private Sub AdxRibbonButton1788_OnClick_1(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean)
        ' Every error ends the click without a message, including the one raised when no workbook
        ' is open or the sheet is protected. If the paste throws, the Clipboard.Clear below is
        ' skipped and the formula text stays on the clipboard.
        Try
            ' A merged active cell is left as it is, and the click does nothing.
            If Not ExcelApp.ActiveCell.MergeCells Then
                ' Excel refuses to change one cell of a multi-cell array formula, so the whole
                ' array block is cleared first. That empties every other cell of the block too,
                ' not just the active one.
                If ExcelApp.ActiveCell.HasArray Then
                    ' Range.Clear removes the block's formatting as well as its formulas and
                    ' values, so number formats and fills set on those cells are gone after the
                    ' click. When the active cell holds a single-cell array formula, CurrentArray
                    ' is just that cell, and only that cell is cleared before the paste.
                    ExcelApp.ActiveCell.CurrentArray.Clear()
                End If
                ' This replaces whatever the user had on the clipboard. The earlier contents are
                ' not saved or put back.
                My.Computer.Clipboard.SetText("=FXActiveCurrencies()")
                ' Pastes everything with no arithmetic operation. The two Type.Missing arguments
                ' leave SkipBlanks and Transpose at Excel's defaults.
                ExcelApp.ActiveCell.PasteSpecial(Excel.XlPasteType.xlPasteAll, Excel.XlPasteSpecialOperation.xlPasteSpecialOperationNone,
                                               Type.Missing, Type.Missing)
                ' After a successful click the clipboard is empty rather than holding the formula
                ' text or the user's earlier data.
                My.Computer.Clipboard.Clear()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The Handles clause binds this sub to AdxRibbonButton1789.OnClick when the class is compiled,
    ''' so it runs on each click without any AddHandler call. The sender, control and pressed
    ''' parameters are never read, and the button is named directly in the body instead.
    ''' </summary>
    Private Sub AdxRibbonButton1789_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1789.OnClick
        ' The button's Caption is the first argument to CopyRealtime, so editing the caption text
        ' changes what is passed, not only what the ribbon shows. The remaining arguments are
        ' fixed at "", False, "" for every real-time button here.
        CopyRealtime(AdxRibbonButton1789.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' Handles binds this sub to AdxRibbonButton1792.OnClick. Each """" literal is a one-character
    ''' string holding a single double-quote mark, so the pieces join as symbol, quote, comma,
    ''' quote, label. The box text is not trimmed: "  msft " keeps its spaces and becomes "  MSFT
    ''' ","ListType=Analyst Ratings.
    ''' </summary>
    Private Sub AdxRibbonButton1792_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1792.OnClick
        ' One string carries two quoted values with quote-comma-quote between them, and it has no
        ' leading or trailing quote of its own. For an edit box holding msft it reads
        ' MSFT","ListType=Analyst Ratings. An empty box gives ","ListType=Analyst Ratings with no
        ' symbol. ToUpper follows the current culture's casing rules.
        createFunctionAndInputs("MNChains", AdxRibbonEditBox1.Text.ToUpper & """" & "," & """" & "ListType=Analyst Ratings")
    End Sub

    ''' <summary>
    ''' MarketCreator receives only the packed string, with no function name beside it as
    ''' createFunctionAndInputs gets. The box text goes in as typed apart from casing, so any quote
    ''' mark or comma the user types ends up inside the packed string too.
    ''' </summary>
    Private Sub AdxRibbonButton1793_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean)
        ' Same packing as the MNChains calls, but the second value has no ListType= prefix: msft
        ' gives MSFT","Similar Stocks.
        MarketCreator(AdxRibbonEditBox1.Text.ToUpper & """" & "," & """" & "Similar Stocks")
    End Sub

    ''' <summary>
    ''' Buttons 1795 to 1813 differ only in which caption they pass. A new real-time field therefore
    ''' needs a button whose caption is exactly the text to send.
    ''' </summary>
    Private Sub AdxRibbonButton1795_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1795.OnClick
        ' Caption is read when the click happens, not stored beforehand. A caption changed at run
        ' time is therefore what gets sent, not the value set in the designer.
        CopyRealtime(AdxRibbonButton1795.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' Like every handler in this group, the button is named in the body rather than taken from
    ''' sender or control. A copied handler must change both its Handles target and its Caption
    ''' reference, or the new button sends the old button's text.
    ''' </summary>
    Private Sub AdxRibbonButton1796_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1796.OnClick
        ' No exception from CopyRealtime is caught in this sub, unlike the formula-pasting handler
        ' at the top of the region, where every error is swallowed.
        CopyRealtime(AdxRibbonButton1796.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' pressed is not read, so the call is the same whatever state the ribbon reports for the
    ''' button.
    ''' </summary>
    Private Sub AdxRibbonButton1797_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1797.OnClick
        ' If two buttons were given the same caption, they would make identical CopyRealtime
        ' calls, because the caption is the only value that differs between these requests.
        CopyRealtime(AdxRibbonButton1797.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1798_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1798.OnClick
        ' An empty caption would be passed as "" in the first argument. Nothing in this handler
        ' checks the text before the call.
        CopyRealtime(AdxRibbonButton1798.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1799_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1799.OnClick
        ' The caption goes through exactly as written, spacing and casing included. ToUpper is not
        ' applied here, unlike the handlers that read AdxRibbonEditBox1.
        CopyRealtime(AdxRibbonButton1799.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1800_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1800.OnClick
        ' Every argument except the caption is a constant, so a change in how real-time data is
        ' requested for all of these buttons belongs in CopyRealtime, not in each of the nineteen
        ' handlers.
        CopyRealtime(AdxRibbonButton1800.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1801_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1801.OnClick
        CopyRealtime(AdxRibbonButton1801.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1802_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1802.OnClick
        ' The symbol edit box is not read by any real-time handler. Only the caption tells
        ' CopyRealtime what to fetch.
        CopyRealtime(AdxRibbonButton1802.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1803_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1803.OnClick
        CopyRealtime(AdxRibbonButton1803.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1804_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1804.OnClick
        ' Handler order in the file does not decide which button fires which sub. Only the Handles
        ' clause on each declaration does.
        CopyRealtime(AdxRibbonButton1804.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1805_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1805.OnClick
        CopyRealtime(AdxRibbonButton1805.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1806_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1806.OnClick
        CopyRealtime(AdxRibbonButton1806.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1807_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1807.OnClick
        ' The same four-argument shape, caption, "", False, "", is repeated verbatim, so a search
        ' for that pattern finds every real-time button in the region.
        CopyRealtime(AdxRibbonButton1807.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1808_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1808.OnClick
        CopyRealtime(AdxRibbonButton1808.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1809_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1809.OnClick
        CopyRealtime(AdxRibbonButton1809.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1810_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1810.OnClick
        ' A caption edited in the designer for layout reasons, for example shortened to fit the
        ' ribbon, also changes this request, because the displayed text and the sent text are one
        ' value.
        CopyRealtime(AdxRibbonButton1810.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1811_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1811.OnClick
        CopyRealtime(AdxRibbonButton1811.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1812_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1812.OnClick
        CopyRealtime(AdxRibbonButton1812.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton1813_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1813.OnClick
        ' This is the last caption-driven CopyRealtime handler. The handlers after it build their
        ' requests from literal strings and HistoricalDataConstructor or createFunctionAndInputs
        ' instead.
        CopyRealtime(AdxRibbonButton1813.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' The symbol comes from the same AdxRibbonEditBox1 as the analyst-ratings and similar-stocks
    ''' buttons, so one entry in the box serves all three. An empty box again leaves nothing before
    ''' the first quote mark.
    ''' </summary>
    Private Sub AdxRibbonButton1816_OnClick_1(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1816.OnClick
        ' Differs from the analyst-ratings call only in the ListType text. For msft it reads
        ' MSFT","ListType=Institutional Holders.
        createFunctionAndInputs("MNChains", AdxRibbonEditBox1.Text.ToUpper & """" & "," & """" & "ListType=Institutional Holders")
    End Sub

    ''' <summary>
    ''' No HistoricalDataConstructor call in this region reads AdxRibbonEditBox1. Unlike the
    ''' MNChains and MarketCreator buttons, none of them passes the typed symbol.
    ''' </summary>
    Private Sub AdxRibbonButton1819_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1819.OnClick
        ' Insider transactions go in the second argument with the first left empty. The interval
        ' is "N/A" here, while every indicator button passes "Daily". All history buttons pass
        ' oneYearAgo and todaysDate unchanged, so the range is set where those two are defined,
        ' not per button.
        HistoricalDataConstructor("", "Insider Transactions - Recent Transactions", oneYearAgo, todaysDate, "N/A", "")
    End Sub

    ''' <summary>
    ''' Handles ties this sub to AdxRibbonButton1817 even though it comes after the 1819 handler in
    ''' the file. Declaration order has no effect on event binding.
    ''' </summary>
    Private Sub AdxRibbonButton1817_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1817.OnClick
        ' Only the label text separates this from the Recent Transactions call.
        HistoricalDataConstructor("", "Insider Transactions - Calendar View", oneYearAgo, todaysDate, "N/A", "")
    End Sub

    ''' <summary>
    ''' Because the symbol is fixed, typing in the edit box has no effect on this button. Changing
    ''' the index means editing the literal "I:SPX", which is sent with its colon and casing exactly
    ''' as written, since ToUpper is not applied to it.
    ''' </summary>
    Private Sub AdxRibbonButton1821_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1821.OnClick
        ' Constituents always come for I:SPX, and the edit-box symbol is not read. The packed text
        ' is I:SPX","ListType=Constituents.
        createFunctionAndInputs("MNChains", "I:SPX" & """" & "," & """" & "ListType=Constituents")
    End Sub

    ''' <summary>
    ''' The _OnClick_1 suffix is only part of the method name. The Handles clause after the
    ''' parameter list is what ties this sub to AdxRibbonButton382.
    ''' </summary>
    Private Sub AdxRibbonButton382_OnClick_1(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton382.OnClick
        ' Indicator buttons put the indicator text in the second argument and leave the first
        ' empty. The period travels inside the same string in parentheses, so moving from 50 to
        ' 200 is a text change only: "SMA (200)".
        HistoricalDataConstructor("", "SMA (50)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton460_OnClick_1(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton460.OnClick
        ' EMA, TMA and WMA also send (50), the same value as SMA, so these four strings differ
        ' only in their three-letter prefix.
        HistoricalDataConstructor("", "EMA (50)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton467_OnClick_1(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton467.OnClick
        ' A period changed in one of the SMA, EMA, TMA, WMA or PVMA strings does not carry over to
        ' the others, because each literal holds its own (50).
        HistoricalDataConstructor("", "TMA (50)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton468_OnClick_1(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton468.OnClick
        HistoricalDataConstructor("", "WMA (50)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton469_OnClick_1(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton469.OnClick
        ' Several parameters sit in the parentheses separated by single spaces: "BBUPPER (20 2)"
        ' carries 20 and 2.
        HistoricalDataConstructor("", "BBUPPER (20 2)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton470_OnClick_1(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton470.OnClick
        ' BBMIDDLE carries both numbers, 20 and 2, not the 20 alone, even though it shares the
        ' Bollinger prefix with the other band strings.
        HistoricalDataConstructor("", "BBMIDDLE (20 2)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton471_OnClick_1(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton471.OnClick
        HistoricalDataConstructor("", "BBLOWER (20 2)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton984_OnClick_1(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton984.OnClick
        ' The decimals are written without a leading zero, ".02 .2", and the string is passed
        ' exactly as written.
        HistoricalDataConstructor("", "SAR (.02 .2)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1822_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1822.OnClick
        ' TSF's single value of 20 matches CMF, CCI, DPO, HISTVOL and SD further down. Each is
        ' still a separate literal and has to be edited on its own.
        HistoricalDataConstructor("", "TSF (20)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1823_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1823.OnClick
        ' An indicator without parameters is passed as the bare name, with no empty parentheses.
        HistoricalDataConstructor("", "TYPPRICE", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1824_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1824.OnClick
        ' Like TYPPRICE, WGTCLOSE and MEDPRICE carry no parentheses. Adding parameters later means
        ' appending " (n)" with the leading space that every parameterised string here uses, as in
        ' "SMA (50)", not "SMA(50)".
        HistoricalDataConstructor("", "WGTCLOSE", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1825_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1825.OnClick
        HistoricalDataConstructor("", "MEDPRICE", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1826_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1826.OnClick
        ' AD is sent as the two letters alone, with no parameters. The whole literal is passed, so
        ' the string is exactly "AD".
        HistoricalDataConstructor("", "AD", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1827_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1827.OnClick
        ' ASI is another bare name, sent with the same Daily interval and date arguments as the
        ' parameterised indicators.
        HistoricalDataConstructor("", "ASI", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1828_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1828.OnClick
        ' ARDOWN, ARUP and AROSC all send (25). The three literals have to be edited together to
        ' keep the same window.
        HistoricalDataConstructor("", "ARDOWN (25)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1829_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1829.OnClick
        HistoricalDataConstructor("", "ARUP (25)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1830_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1830.OnClick
        HistoricalDataConstructor("", "AROSC (25)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1831_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1831.OnClick
        ' ADXLINE, PLUSDI and MINUSDI each send two values, (14 14), in the same space-separated
        ' form as the Bollinger strings.
        HistoricalDataConstructor("", "ADXLINE (14 14)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1832_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1832.OnClick
        HistoricalDataConstructor("", "PLUSDI (14 14)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1833_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1833.OnClick
        HistoricalDataConstructor("", "MINUSDI (14 14)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1834_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1834.OnClick
        ' ATR sends one value, 14. That is the same number used by MFI, WMR and the RSI strings
        ' further on.
        HistoricalDataConstructor("", "ATR (14)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1835_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1835.OnClick
        ' All Bollinger buttons (BBUPPER, BBMIDDLE, BBLOWER, BBPCTB, BBWIDTH) send "(20 2)".
        ' Changing the settings in one string and not the others makes them describe different
        ' bands.
        HistoricalDataConstructor("", "BBPCTB (20 2)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1836_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1836.OnClick
        ' BBWIDTH completes the Bollinger set. Its "(20 2)" is a separate copy of the values in
        ' the other four strings.
        HistoricalDataConstructor("", "BBWIDTH (20 2)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1837_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1837.OnClick
        ' CMF (20) has the most common shape among these strings: a name, one space, and a single
        ' value in parentheses.
        HistoricalDataConstructor("", "CMF (20)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1838_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1838.OnClick
        HistoricalDataConstructor("", "CCI (20)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1839_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1839.OnClick
        HistoricalDataConstructor("", "DPO (20)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1840_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1840.OnClick
        ' EOM and FI follow with no parameters, in the same bare form as TYPPRICE.
        HistoricalDataConstructor("", "EOM", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1841_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1841.OnClick
        HistoricalDataConstructor("", "FI", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1842_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1842.OnClick
        ' HISTVOL sends one value, 20, in the usual name, space, parentheses form. The string
        ' carries nothing beyond that number.
        HistoricalDataConstructor("", "HISTVOL (20)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1843_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1843.OnClick
        ' MACDLINE, MACDEMA and MACDHIST all send "(12 26 9)" and differ only in the prefix. A
        ' change of periods has to go into all three strings for the values to line up.
        HistoricalDataConstructor("", "MACDLINE (12 26 9)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1844_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1844.OnClick
        HistoricalDataConstructor("", "MACDEMA (12 26 9)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1845_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1845.OnClick
        HistoricalDataConstructor("", "MACDHIST (12 26 9)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1846_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1846.OnClick
        ' The name itself contains a space. The name and its parenthesised parameters still form a
        ' single string.
        HistoricalDataConstructor("", "MASS INDEX (25 9)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1847_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1847.OnClick
        ' MFI (14) uses the same single 14 as ATR and the RSI strings, and it is also kept as its
        ' own literal.
        HistoricalDataConstructor("", "MFI (14)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1848_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1848.OnClick
        ' NVI, OBV, PVI and PVT are all sent as bare names with no parentheses.
        HistoricalDataConstructor("", "NVI", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1849_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1849.OnClick
        HistoricalDataConstructor("", "OBV", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1850_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1850.OnClick
        ' PPOLINE, PPOSIGNAL and PPOHISTOGRAM share "(12 26)" the same way the MACD trio shares
        ' its set.
        HistoricalDataConstructor("", "PPOLINE (12 26)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1851_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1851.OnClick
        ' PPOSIGNAL repeats the "(12 26)" of PPOLINE. It has two values, one fewer than the MACD
        ' strings' "(12 26 9)".
        HistoricalDataConstructor("", "PPOSIGNAL (12 26)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1852_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1852.OnClick
        ' PPOHISTOGRAM closes the PPO set with the same two values.
        HistoricalDataConstructor("", "PPOHISTOGRAM (12 26)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1853_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1853.OnClick
        HistoricalDataConstructor("", "PVI", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1854_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1854.OnClick
        ' PVMA (50) shares the 50 of the SMA group but is a separate literal. The windows stay
        ' equal only while both strings are kept in step.
        HistoricalDataConstructor("", "PVMA (50)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1855_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1855.OnClick
        HistoricalDataConstructor("", "PVT", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1856_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1856.OnClick
        ' RSI, CUTLERSRSI, REVERSERSI and STOCHRSI each send (14). STOCHRSI sends a single value,
        ' not the (14 3) of the stochastic strings that precede it.
        HistoricalDataConstructor("", "RSI (14)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1857_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1857.OnClick
        HistoricalDataConstructor("", "CUTLERSRSI (14)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1858_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1858.OnClick
        HistoricalDataConstructor("", "REVERSERSI (14)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1859_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1859.OnClick
        ' SHARPERATIO's 200 is the largest single value in this region, four times the 50 of the
        ' moving-average strings. It still receives the same oneYearAgo and todaysDate arguments
        ' as every other request.
        HistoricalDataConstructor("", "SHARPERATIO (200)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1860_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1860.OnClick
        ' SD (20) uses the same 20 that appears as the first value in the Bollinger strings.
        HistoricalDataConstructor("", "SD (20)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1861_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1861.OnClick
        ' FSTK, FSTD, SSTK and SSTD share "(14 3)", while the FLSTK and FLSTD strings carry a
        ' third value, "(14 3 3)".
        HistoricalDataConstructor("", "FSTK (14 3)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1862_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1862.OnClick
        ' FSTD repeats FSTK's "(14 3)". Only the prefix differs between the two.
        HistoricalDataConstructor("", "FSTD (14 3)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1863_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1863.OnClick
        HistoricalDataConstructor("", "SSTK (14 3)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1864_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1864.OnClick
        ' SSTD pairs with SSTK in the same way, with the same two values.
        HistoricalDataConstructor("", "SSTD (14 3)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1865_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1865.OnClick
        ' FLSTK and FLSTD add a further 3 after (14 3). The extra value is one more
        ' space-separated number inside the same string.
        HistoricalDataConstructor("", "FLSTK (14 3 3)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1866_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1866.OnClick
        HistoricalDataConstructor("", "FLSTD (14 3 3)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1867_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1867.OnClick
        ' STOCHRSI keeps the single (14) of the RSI strings rather than the two or three values of
        ' the stochastic strings above.
        HistoricalDataConstructor("", "STOCHRSI (14)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1868_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1868.OnClick
        ' TRIX (15) is the only string here that sends 15.
        HistoricalDataConstructor("", "TRIX (15)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1869_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1869.OnClick
        ' Three periods are sent in one string: "ULTOSC (7 14 28)".
        HistoricalDataConstructor("", "ULTOSC (7 14 28)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1870_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1870.OnClick
        ' CHAIKINVOL sends two equal values, (10 10). No other string in the region uses 10.
        HistoricalDataConstructor("", "CHAIKINVOL (10 10)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1871_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1871.OnClick
        ' WMR (14) is the last parameterised string. The six requests that follow are bare names.
        HistoricalDataConstructor("", "WMR (14)", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1872_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1872.OnClick
        ' HIGHLOWSPREAD through LOWERSHADOW all send bare names with the Daily interval, in the
        ' same form as TYPPRICE.
        HistoricalDataConstructor("", "HIGHLOWSPREAD", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1873_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1873.OnClick
        HistoricalDataConstructor("", "HIGHLOWMIDPRICE", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1874_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1874.OnClick
        ' REALBODY and REALBODYMIDPRICE share a prefix, but each call passes its own complete
        ' literal.
        HistoricalDataConstructor("", "REALBODY", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1875_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1875.OnClick
        HistoricalDataConstructor("", "REALBODYMIDPRICE", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1876_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1876.OnClick
        ' UPPERSHADOW and LOWERSHADOW differ only in their first five letters, and both are sent
        ' with no parameters.
        HistoricalDataConstructor("", "UPPERSHADOW", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton1877_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1877.OnClick
        ' LOWERSHADOW is the last literal-string request. From here on, the first argument comes
        ' from each button's Caption instead.
        HistoricalDataConstructor("", "LOWERSHADOW", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton53_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton53.OnClick
        ' These buttons pass their Caption in the first argument and leave the second empty, the
        ' reverse of the indicator buttons above. The caption text is what
        ' HistoricalDataConstructor receives, so renaming a caption changes the request.
        HistoricalDataConstructor(AdxRibbonButton53.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    ''' <summary>
    ''' Because the text sent is the caption, what this button requests is not visible in this file.
    ''' It lives in the designer's Caption value for AdxRibbonButton368.
    ''' </summary>
    Private Sub AdxRibbonButton368_OnClick_1(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton368.OnClick
        HistoricalDataConstructor(AdxRibbonButton368.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    ''' <summary>
    ''' Each caption handler names its own button in the body. A copied handler still pointing at an
    ''' earlier button would send that button's caption instead.
    ''' </summary>
    Private Sub AdxRibbonButton370_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton370.OnClick
        HistoricalDataConstructor(AdxRibbonButton370.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton371_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton371.OnClick
        HistoricalDataConstructor(AdxRibbonButton371.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton372_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton372.OnClick
        ' Caption requests get the Daily interval, oneYearAgo and todaysDate, the same date and
        ' interval arguments as the indicator buttons.
        HistoricalDataConstructor(AdxRibbonButton372.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton375_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton375.OnClick
        ' The second argument is "" here, where indicator calls put their indicator text. No
        ' handler in this region fills both text arguments at once.
        HistoricalDataConstructor(AdxRibbonButton375.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton381_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton381.OnClick
        HistoricalDataConstructor(AdxRibbonButton381.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton472_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton472.OnClick
        ' sender, control and pressed are ignored, as in every handler in this region. The button
        ' is identified only by the name written in the body.
        HistoricalDataConstructor(AdxRibbonButton472.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton473_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton473.OnClick
        HistoricalDataConstructor(AdxRibbonButton473.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton474_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton474.OnClick
        ' No Try block wraps these calls, so an exception from HistoricalDataConstructor is not
        ' caught in this sub.
        HistoricalDataConstructor(AdxRibbonButton474.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton475_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton475.OnClick
        HistoricalDataConstructor(AdxRibbonButton475.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton491_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton491.OnClick
        ' An empty caption would be sent as "" in the first argument, making a call with both text
        ' arguments empty.
        HistoricalDataConstructor(AdxRibbonButton491.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton492_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton492.OnClick
        HistoricalDataConstructor(AdxRibbonButton492.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton493_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton493.OnClick
        ' The caption is passed exactly as it appears on the ribbon, with no ToUpper or trimming,
        ' so its spacing and casing reach HistoricalDataConstructor unchanged.
        HistoricalDataConstructor(AdxRibbonButton493.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton494_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton494.OnClick
        HistoricalDataConstructor(AdxRibbonButton494.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton495_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton495.OnClick
        ' Nothing from the edit box is added to this request. Any symbol must come from inside
        ' HistoricalDataConstructor or from the caption text itself.
        HistoricalDataConstructor(AdxRibbonButton495.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton496_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton496.OnClick
        HistoricalDataConstructor(AdxRibbonButton496.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton497_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton497.OnClick
        HistoricalDataConstructor(AdxRibbonButton497.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton498_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton498.OnClick
        HistoricalDataConstructor(AdxRibbonButton498.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton499_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton499.OnClick
        HistoricalDataConstructor(AdxRibbonButton499.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton500_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton500.OnClick
        ' Two caption buttons with identical text would produce identical history requests, since
        ' the caption is their only difference.
        HistoricalDataConstructor(AdxRibbonButton500.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton501_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton501.OnClick
        HistoricalDataConstructor(AdxRibbonButton501.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton502_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton502.OnClick
        HistoricalDataConstructor(AdxRibbonButton502.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton503_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton503.OnClick
        HistoricalDataConstructor(AdxRibbonButton503.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton504_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton504.OnClick
        ' Caption and Handles must both point at AdxRibbonButton504 for this button to request its
        ' own data.
        HistoricalDataConstructor(AdxRibbonButton504.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton505_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton505.OnClick
        HistoricalDataConstructor(AdxRibbonButton505.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton506_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton506.OnClick
        HistoricalDataConstructor(AdxRibbonButton506.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton507_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton507.OnClick
        HistoricalDataConstructor(AdxRibbonButton507.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton508_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton508.OnClick
        ' As with the real-time group, a rule that should apply to every caption request belongs
        ' in HistoricalDataConstructor, not in these one-line handlers.
        HistoricalDataConstructor(AdxRibbonButton508.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton509_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton509.OnClick
        HistoricalDataConstructor(AdxRibbonButton509.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton510_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton510.OnClick
        HistoricalDataConstructor(AdxRibbonButton510.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton511_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton511.OnClick
        HistoricalDataConstructor(AdxRibbonButton511.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton512_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton512.OnClick
        HistoricalDataConstructor(AdxRibbonButton512.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

    Private Sub AdxRibbonButton513_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton513.OnClick
        ' This is the last handler in the region. A new caption-driven history button needs its
        ' own sub with a Handles clause naming that button, its Caption as the first argument, and
        ' the same five fixed arguments after it.
        HistoricalDataConstructor(AdxRibbonButton513.Caption, "", oneYearAgo, todaysDate, "Daily", "")
    End Sub

#End Region

End Class
