Imports System.Runtime.InteropServices

<ComVisible(True), Guid("D48C28D8-2AB7-4A1E-A2C2-F5E1DF77ABB6"), ProgId("PribeNor.AddinModule")>
Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    ''' <summary>
    ''' Start dates of the ribbon's date ranges, as short date strings like todaysDate.
    ''' </summary>
    Public fiveYearsAgo As String
    Public fiveMonthsAgo As String
    Public threeMonthsAgo As String
    Public fiveDaysAgo As String
    Public oneYearForward As String

    ''' <summary>
    ''' Each range boundary is computed once, from the day the module is constructed, and is not
    ''' refreshed later, so a session left open past midnight keeps the earlier day's dates.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' ToShortDateString follows the current culture's short date pattern, so the date text
        ' that reaches the formulas depends on the user's regional settings, for example month
        ' first under a US locale.
        todaysDate = Date.Today.ToShortDateString()
        ' AddYears and AddMonths clamp to the last valid day of the target month when the same day
        ' number does not exist there.
        oneYearAgo = Date.Today.AddYears(-1).ToShortDateString()
        fiveYearsAgo = Date.Today.AddYears(-5).ToShortDateString()
        fiveMonthsAgo = Date.Today.AddMonths(-5).ToShortDateString()
        threeMonthsAgo = Date.Today.AddMonths(-3).ToShortDateString()
        fiveDaysAgo = Date.Today.AddDays(-5).ToShortDateString()
        oneYearForward = Date.Today.AddYears(1).ToShortDateString()
    End Sub

    ''' <summary>
    ''' Passes its caption as the tick with a fixed USA field, for yearly data over five years
    ''' ending today, unless the options dialog overrides the dates.
    ''' </summary>
    Private Sub AdxRibbonButton50_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton50.OnClick
        HistoricalDataConstructor(AdxRibbonButton50.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    ''' <summary>
    ''' Passes an empty tick and its caption as the field, so HistoricalDataConstructor takes the
    ''' tick from the edit box, or AAPL when that box is empty; the range is one year, quarterly.
    ''' </summary>
    Private Sub AdxRibbonButton463_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton463.OnClick
        HistoricalDataConstructor("", AdxRibbonButton463.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton464_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton464.OnClick
        HistoricalDataConstructor("", AdxRibbonButton464.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton465_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton465.OnClick
        HistoricalDataConstructor("", AdxRibbonButton465.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton466_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton466.OnClick
        HistoricalDataConstructor("", AdxRibbonButton466.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton540_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton540.OnClick
        HistoricalDataConstructor("", AdxRibbonButton540.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    Private Sub AdxRibbonButton541_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton541.OnClick
        HistoricalDataConstructor("", AdxRibbonButton541.Caption, oneYearAgo, todaysDate, "Quarterly", "")
    End Sub

    ''' <summary>
    ''' Unlike button 50, this leaves the field empty, so the formula carries an empty quoted field
    ''' argument.
    ''' </summary>
    Private Sub AdxRibbonButton892_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton892.OnClick
        HistoricalDataConstructor(AdxRibbonButton892.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

End Class
