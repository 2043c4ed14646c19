Imports System.Windows.Forms
Imports Xunit

' The formula builders of AddinModule, driven by ribbon clicks in the Excel stand-in host.
<Collection("RibbonHost")>
Public Class BuilderTests
    ''' <summary>
    ''' xUnit builds a new instance of the class for each Fact, so each test gets a module freshly
    ''' started by RibbonHost.Start; the RibbonHost collection keeps these tests from running in
    ''' parallel with the other classes that share the host.
    ''' </summary>
    Private ReadOnly m As Global.PribeNor.AddinModule = CType(RibbonHost.Start(), Global.PribeNor.AddinModule)

    ''' <summary>
    ''' Clicks the named control and returns the active cell's formula as text, so each assertion
    ''' compares the exact string the builder wrote, doubled quotes included.
    ''' </summary>
    Private Function ClickFormula(control As String) As String
        RibbonHost.Click(m, control)
        Return CStr(RibbonHost.App.ActiveCell.Formula)
    End Function

    <Fact>
    Public Sub HistoricalData_TickFallbackThenDateOverride()
        ' Button 997 passes no ticker and "N/A" for both dates.
        Assert.Equal("=HistoricalData(""AAPL"",""EPS (Realized & Estimates)"",""N/A"",""N/A"",""Quarterly"")", ClickFormula("AdxRibbonButton997"))
        ' The typed text is lower case, and the expected formula has MSFT, so the ticker is
        ' upper-cased on the way.
        RibbonHost.TypeText(m, "msft")
        ' Only the start date is overridden here, so the end date stays "N/A" in the expected
        ' formula.
        m.uiInputStart = "01/02/2015"
        Assert.Equal("=HistoricalData(""MSFT"",""EPS (Realized & Estimates)"",""01/02/2015"",""N/A"",""Quarterly"")", ClickFormula("AdxRibbonButton997"))
        ' A ticker passed by the button beats the edit box.
        m.uiInputEnd = "03/04/2016"
        ' Button 2 brings its own ticker, country and "Yearly", but both date overrides still
        ' apply.
        Assert.Equal("=HistoricalData(""REAL GROSS DOMESTIC PRODUCT"",""USA"",""01/02/2015"",""03/04/2016"",""Yearly"")", ClickFormula("AdxRibbonButton2"))
        ' So does one passed to the Value at Risk builder.
        m.valueAtRisk("IBM", "S", "E", ".95", "Historical")
        ' valueAtRisk is called directly, not through a click, and writes its formula into the
        ' active cell with every argument quoted.
        Assert.Equal("=ValueAtRisk(""IBM"",""S"",""E"","".95"",""Historical"")", CStr(RibbonHost.App.ActiveCell.Formula))
    End Sub

    <Fact>
    Public Sub HistoricalData_FlagsFollowRawFragmentAndValueWraps()
        ' One-letter dates make it easy to see where each override lands in the expected formulas.
        m.uiInputStart = "S"
        m.uiInputEnd = "E"
        ' With box 2 pressed, the 1080 formula gains the Transpose, RemoveArrayHeaders and Reverse
        ' arguments, the first after ", " with a space.
        RibbonHost.Click(m, "AdxRibbonCheckBox2")
        ' Button 1080's fragment keeps its space after the comma.
        Assert.Equal("=HistoricalData(""AAPL"",""Latest Balance Sheet"",""S"",""E"",""Quarterly"", ""Transpose=True"",""RemoveArrayHeaders=True"",""Reverse=TRUE"")", ClickFormula("AdxRibbonButton1080"))
        ' With boxes 3 and 11 also pressed, the 997 formula gains more flags and is wrapped in
        ' VALUE(...).
        RibbonHost.Click(m, "AdxRibbonCheckBox3")
        RibbonHost.Click(m, "AdxRibbonCheckBox11")
        Assert.Equal("=VALUE(HistoricalData(""AAPL"",""EPS (Realized & Estimates)"",""S"",""E"",""Quarterly"",""RemoveDates=TRUE"",""Reverse=TRUE"",""Transpose=TRUE"",""RemoveHeaders=TRUE""))", ClickFormula("AdxRibbonButton997"))
    End Sub

    <Fact>
    Public Sub RealtimeData_MirroredFlagsAndMenuIcons()
        ' This is the baseline: no flags are pressed, so the formula has only the symbol and the
        ' field.
        Assert.Equal("=RealtimeData(""AAPL"",""Book Value"")", ClickFormula("AdxRibbonButton306"))
        ' Boxes 9 and 13 (About and Settings) mirror 10 and 12 (Real Time Data Fields).
        RibbonHost.Click(m, "AdxRibbonCheckBox9")
        RibbonHost.Click(m, "AdxRibbonCheckBox13")
        Assert.Equal("=RealtimeData(""AAPL"",""Book Value"",""ReturnReportType=TRUE"",""ReturnUnit=TRUE"")", ClickFormula("AdxRibbonButton306"))
        ' With boxes 9 and 13 pressed, menus 90 and 88 switch to ImageList4, while menu 64 keeps
        ' ImageList3.
        Assert.Same(m.ImageList4, m.AdxRibbonMenu90.ImageList)
        Assert.Same(m.ImageList4, m.AdxRibbonMenu88.ImageList)
        Assert.Same(m.ImageList3, m.AdxRibbonMenu64.ImageList)
        ' After boxes 12 and 10 are clicked, menus 90 and 88 are back on ImageList3.
        RibbonHost.Click(m, "AdxRibbonCheckBox12")
        RibbonHost.Click(m, "AdxRibbonCheckBox10")
        Assert.Same(m.ImageList3, m.AdxRibbonMenu90.ImageList)
        Assert.Same(m.ImageList3, m.AdxRibbonMenu88.ImageList)
    End Sub

    <Fact>
    Public Sub ListButtonsQuoteTheirInputs()
        ' Each list option is quoted as its own "Name=Value" argument after the symbol.
        Assert.Equal("=MNChains(""F:CL"",""ListType=Futures Chain"",""StripType=Five Year"",""IncludeField=Description"")", ClickFormula("AdxRibbonButton1064"))
        Assert.Equal("=MNChains(""RSI Overbought"",""ListType=Stock Screener"")", ClickFormula("AdxRibbonButton1150"))
    End Sub

    <Fact>
    Public Sub ArrayIsClearedFirstAndMergedCellSkipped()
        ' SetArray(2, 2, ...) fills a 2 by 2 array at this cell, so Offset(2, 0) is the first cell
        ' below it and outside it.
        Dim cell = RibbonHost.App.ActiveCell
        ' The markets and implied volatility buttons clear an array as the others do, leaving the
        ' cells around it where they are.
        For Each button In {"AdxRibbonButton1051|=Markets(""BASIC MATERIALS"")", "AdxRibbonButton360|=ImpliedVol(""AAPL"",""01/2017"")"}
            cell.SetArray(2, 2, "={1}")
            cell.Offset(2, 0).Formula = "below"
            ' Each entry packs "button|expected formula", split on the bar.
            Assert.Equal(button.Split("|"c)(1), ClickFormula(button.Split("|"c)(0)))
            Assert.Equal("below", CStr(cell.Offset(2, 0).Formula))
        Next
        cell.SetArray(2, 2, "={1}")
        Assert.Equal("=MNChains(""RSI Overbought"",""ListType=Stock Screener"")", ClickFormula("AdxRibbonButton1150"))
        ' The cell at Offset(1, 1) was part of the array, and it is now empty, so the whole array
        ' was cleared before the paste.
        Assert.Equal("", CStr(cell.Offset(1, 1).Formula))
        cell.MergeCells = True
        ' Once the cell is merged, clicking 306 leaves the earlier MNChains formula in place, so
        ' nothing is written into a merged cell.
        Assert.Equal("=MNChains(""RSI Overbought"",""ListType=Stock Screener"")", ClickFormula("AdxRibbonButton306"))
    End Sub

    <Fact>
    Public Sub FunctionGeneratorInsertsRealtimeDataAndMovesRight()
        ' The generator is shown modeless, and its controls are found by name; Find with True
        ' searches nested containers too.
        Dim fg As New Global.PribeNor.FunctionGenerator
        fg.Show()
        CType(fg.Controls.Find("RadioButton1", True)(0), RadioButton).Checked = True
        fg.Controls.Find("TextBox1", True)(0).Text = "ibm"
        fg.Controls.Find("TextBox2", True)(0).Text = "Last"
        CType(fg.Controls.Find("FreezeBox", True)(0), CheckBox).Checked = True
        CType(fg.Controls.Find("Button1", True)(0), Button).PerformClick()
        ' The builder keeps "ibm" as typed, unlike the ribbon's upper-casing, adds Freeze=True for
        ' the checked box, and then moves the active cell one column right.
        Assert.Equal("=RealtimeData(""ibm"",""Last"",""Freeze=True"")", CStr(RibbonHost.App(1, 1).Formula))
        Assert.Equal(2, RibbonHost.App.ActiveCell.Column)
    End Sub
End Class
