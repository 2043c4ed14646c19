Imports Xunit

' The add-in starting in the Excel stand-in host, and its ribbon wired to the handlers.
<Collection("RibbonHost")>
Public Class StartTests
    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts the host again; the
    ''' collection attribute stops these tests from running in parallel with each other.
    ''' </summary>
    Private ReadOnly m As Global.PribeNor.AddinModule = CType(RibbonHost.Start(), Global.PribeNor.AddinModule)

    <Fact>
    Public Sub Start_BuildsRibbonFromResourcesAndConnects()
        Assert.Same(m, Global.PribeNor.AddinModule.CurrentInstance)
        Assert.Same(RibbonHost.App, m.ExcelApp)
        Assert.Equal(53, m.ImageList1.Images.Count)
        Assert.False(String.IsNullOrEmpty(m.AdxRibbonMenu64.SuperTip))
        ' The expected text uses the current culture's short date format, so the module's field
        ' must hold exactly that string.
        Assert.Equal(Date.Today.AddYears(-1).ToShortDateString(), m.oneYearAgo)
    End Sub

    <Fact>
    Public Sub Click_ByCaptionPath_PastesFormula_ButNotIntoMergedCell()
        Const path As String = "MelmeTor//Economic Fields/Federal Reserve (US Data)/COMMERCIAL AND INDUSTRIAL LOANS, ALL COMMERCIAL BANKS"
        RibbonHost.Click(m, path)
        ' The formula includes the module's own fiveYearsAgo and todaysDate strings, so the check
        ' holds on any day.
        Assert.Equal("=HistoricalData(""COMMERCIAL AND INDUSTRIAL LOANS, ALL COMMERCIAL BANKS"",""USA"",""" & m.fiveYearsAgo & """,""" & m.todaysDate & """,""Yearly"")", RibbonHost.App.ActiveCell.Formula)
        RibbonHost.App.ActiveCell.Formula = "kept"
        ' The marker formula set above shows that clicking into a merged cell writes nothing.
        RibbonHost.App.ActiveCell.MergeCells = True
        RibbonHost.Click(m, path)
        Assert.Equal("kept", RibbonHost.App.ActiveCell.Formula)
    End Sub

    <Fact>
    Public Sub CheckBox_KeepsItsPairInLine()
        ' Clicking checkbox 1 also presses checkbox 5. Clicking 11 and then 5 must leave both 1
        ' and 11 unpressed.
        RibbonHost.Click(m, "AdxRibbonCheckBox1")
        Assert.True(m.AdxRibbonCheckBox5.Pressed)
        RibbonHost.Click(m, "AdxRibbonCheckBox11")
        RibbonHost.Click(m, "AdxRibbonCheckBox5")
        Assert.False(m.AdxRibbonCheckBox1.Pressed)
        Assert.False(m.AdxRibbonCheckBox11.Pressed)
    End Sub
End Class
