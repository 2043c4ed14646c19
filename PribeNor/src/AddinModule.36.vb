Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports System
Imports System.Drawing
Imports System.Threading.Thread
Imports System.Windows.Forms

Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

#Region " Installer of New Version "

    ' -V-V-V-V-V- INSTALLER OF NEW VERSION -V-V-V-V-V-

    Private Sub adxExcelEvents_NewWorkbook(sender As Object, hostObj As Object) Handles adxExcelEvents.NewWorkbook
        ' Runs the version check when a new workbook is created. Nothing here limits how often
        ' the check runs, so any once-per-session limit must live inside installerOfNewVersion.
        installerOfNewVersion()
    End Sub

    ''' <summary>
    ''' The sender and hostObj arguments are not passed on, so installerOfNewVersion receives
    ''' nothing about which workbook was opened. Any check that needs that workbook has to obtain it
    ''' some other way.
    ''' </summary>
    Private Sub adxExcelEvents_WorkbookOpen(sender As Object, hostObj As Object) Handles adxExcelEvents.WorkbookOpen
        ' Runs the same check each time a workbook is opened. Excel waits for an event handler to
        ' return, so a slow check delays the open.
        installerOfNewVersion()
    End Sub

    ''' <summary>
    ''' Three different Excel events end in the same call with no arguments. So
    ''' installerOfNewVersion cannot tell whether it was reached from a new workbook, an opened
    ''' workbook or a sheet switch. Behaviour that should differ by event would need an argument
    ''' added to each of these three calls.
    ''' </summary>
    Private Sub adxExcelEvents_SheetActivate(sender As Object, hostObj As Object) Handles adxExcelEvents.SheetActivate
        ' SheetActivate fires on every switch between sheets, so this is by far the most frequent
        ' caller of installerOfNewVersion in a session. Anything added to that check runs on every
        ' sheet change.
        installerOfNewVersion()
    End Sub

    ' -Λ-Λ-Λ-Λ-Λ- INSTALLER OF NEW VERSION -Λ-Λ-Λ-Λ-Λ-

#End Region

#Region " Regular Functions "

    Private Sub AdxRibbonDialogBoxLauncher1_OnAction(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean)

    End Sub

    ''' <summary>
    ''' Show opens the options form modelessly and returns at once. Each click builds a new
    ''' instance, so repeated clicks leave several option windows open. The form outlives this local
    ''' variable because it stays open.
    ''' </summary>
    Private Sub AdxRibbonButton1113_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1113.OnClick
        ' The local variable reuses the form class's name. VB reads the As clause and New as the
        ' type, and later uses of OptionalArgs in this method as the new instance, so the clash
        ' compiles.
        Dim OptionalArgs As OptionalArgs = New OptionalArgs

        ' No owner window is passed to Show. The only reference to the new form is this local
        ' variable, so once the handler returns, this code has no way to reach, close or reuse
        ' that window.
        OptionalArgs.Show()

    End Sub


    ''' <summary>
    ''' This opens the same options form as button 1113 and button 1164, so a change to how the form
    ''' is created must be made in all three places.
    ''' </summary>
    Private Sub AdxRibbonDialogBoxLauncher1_OnAction_1(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonDialogBoxLauncher1.OnAction
        ' Each call builds a fresh form, so this handler does not carry over values typed into an
        ' earlier options window. Any carrying over would have to happen inside OptionalArgs
        ' itself.
        Dim OptionalArgs As OptionalArgs = New OptionalArgs

        ' Show returns before the user has touched the form, so nothing in this method reads the
        ' chosen options back. Whatever the form does with them happens after this handler has
        ' ended.
        OptionalArgs.Show()
    End Sub

    ''' <summary>
    ''' This handler and the 41 after it, for buttons 1114 to 1155, differ only in the button they
    ''' name. Handles requires AdxRibbonButton1114 to be a WithEvents member of this class, or the
    ''' method does not compile.
    ''' </summary>
    Private Sub AdxRibbonButton1114_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1114.OnClick
        ' The button caption is passed as the screener argument, so editing a caption in the
        ' designer changes what gets requested. The Handles clause binds each handler to its
        ' button directly.
        screener(AdxRibbonButton1114.Caption)
    End Sub

    ''' <summary>
    ''' The sender, control and pressed parameters are never read. Screener gets only the caption
    ''' text, so it cannot tell which button or which ribbon the click came from.
    ''' </summary>
    Private Sub AdxRibbonButton1115_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1115.OnClick
        screener(AdxRibbonButton1115.Caption)
    End Sub
    ''' <summary>
    ''' Caption is read when the click happens, not when the add-in loads. A caption changed at run
    ''' time therefore changes the next request sent to screener.
    ''' </summary>
    Private Sub AdxRibbonButton1116_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1116.OnClick
        screener(AdxRibbonButton1116.Caption)
    End Sub
    ''' <summary>
    ''' The caption text goes to screener exactly as it appears on the ribbon, with its spacing and
    ''' capitalisation, because nothing here trims or maps it.
    ''' </summary>
    Private Sub AdxRibbonButton1117_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1117.OnClick
        screener(AdxRibbonButton1117.Caption)
    End Sub
    ''' <summary>
    ''' An empty caption would reach screener as an empty string, since this handler performs no
    ''' check on the text.
    ''' </summary>
    Private Sub AdxRibbonButton1118_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1118.OnClick
        screener(AdxRibbonButton1118.Caption)
    End Sub
    ''' <summary>
    ''' Two buttons with the same caption would produce identical screener calls, because the
    ''' caption is the only thing that tells one request from another.
    ''' </summary>
    Private Sub AdxRibbonButton1119_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1119.OnClick
        screener(AdxRibbonButton1119.Caption)
    End Sub
    Private Sub AdxRibbonButton1120_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1120.OnClick
        ' Same caption-driven pattern as above, bound by Handles. Each of these handlers reads its
        ' own button's caption, so a copied handler must also have its button name changed in both
        ' places.
        screener(AdxRibbonButton1120.Caption)
    End Sub
    Private Sub AdxRibbonButton1121_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1121.OnClick
        screener(AdxRibbonButton1121.Caption)
    End Sub
    ''' <summary>
    ''' The call is synchronous, so the click does not complete until screener has finished.
    ''' </summary>
    Private Sub AdxRibbonButton1122_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1122.OnClick
        screener(AdxRibbonButton1122.Caption)
    End Sub
    ''' <summary>
    ''' Nothing here catches exceptions. Anything screener throws leaves this handler unhandled and
    ''' goes back to whatever raised OnClick.
    ''' </summary>
    Private Sub AdxRibbonButton1123_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1123.OnClick
        screener(AdxRibbonButton1123.Caption)
    End Sub
    Private Sub AdxRibbonButton1124_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1124.OnClick
        screener(AdxRibbonButton1124.Caption)
    End Sub
    Private Sub AdxRibbonButton1125_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1125.OnClick
        screener(AdxRibbonButton1125.Caption)
    End Sub
    ''' <summary>
    ''' If a second method also listed AdxRibbonButton1126.OnClick in its Handles clause, both would
    ''' run on each click and screener would be called twice.
    ''' </summary>
    Private Sub AdxRibbonButton1126_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1126.OnClick
        screener(AdxRibbonButton1126.Caption)
    End Sub
    Private Sub AdxRibbonButton1127_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1127.OnClick
        screener(AdxRibbonButton1127.Caption)
    End Sub
    Private Sub AdxRibbonButton1128_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1128.OnClick
        screener(AdxRibbonButton1128.Caption)
    End Sub
    ''' <summary>
    ''' The method name plays no part in routing, because only the Handles clause connects this code
    ''' to AdxRibbonButton1129's click. Renaming the method changes nothing at run time, but
    ''' changing the Handles target moves the behaviour to another button.
    ''' </summary>
    Private Sub AdxRibbonButton1129_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1129.OnClick
        screener(AdxRibbonButton1129.Caption)
    End Sub
    Private Sub AdxRibbonButton1130_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1130.OnClick
        screener(AdxRibbonButton1130.Caption)
    End Sub
    Private Sub AdxRibbonButton1131_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1131.OnClick
        screener(AdxRibbonButton1131.Caption)
    End Sub
    Private Sub AdxRibbonButton1132_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1132.OnClick
        screener(AdxRibbonButton1132.Caption)
    End Sub
    ''' <summary>
    ''' Each click makes one independent screener call. Nothing in this handler remembers an earlier
    ''' click, so pressing the button twice sends two requests.
    ''' </summary>
    Private Sub AdxRibbonButton1133_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1133.OnClick
        screener(AdxRibbonButton1133.Caption)
    End Sub
    Private Sub AdxRibbonButton1134_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1134.OnClick
        screener(AdxRibbonButton1134.Caption)
    End Sub
    Private Sub AdxRibbonButton1135_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1135.OnClick
        screener(AdxRibbonButton1135.Caption)
    End Sub
    Private Sub AdxRibbonButton1136_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1136.OnClick
        screener(AdxRibbonButton1136.Caption)
    End Sub
    ''' <summary>
    ''' The screener handlers share no fields with one another, so one can be added or removed
    ''' without touching the others. Removing it leaves its button with no click action from this
    ''' class.
    ''' </summary>
    Private Sub AdxRibbonButton1137_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1137.OnClick
        screener(AdxRibbonButton1137.Caption)
    End Sub
    Private Sub AdxRibbonButton1138_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1138.OnClick
        screener(AdxRibbonButton1138.Caption)
    End Sub
    Private Sub AdxRibbonButton1139_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1139.OnClick
        screener(AdxRibbonButton1139.Caption)
    End Sub
    Private Sub AdxRibbonButton1140_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1140.OnClick
        screener(AdxRibbonButton1140.Caption)
    End Sub
    Private Sub AdxRibbonButton1141_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1141.OnClick
        screener(AdxRibbonButton1141.Caption)
    End Sub
    ''' <summary>
    ''' The caption is the only argument. Moving this button to another group on the ribbon does not
    ''' change what screener receives, as long as the caption stays the same.
    ''' </summary>
    Private Sub AdxRibbonButton1142_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1142.OnClick
        screener(AdxRibbonButton1142.Caption)
    End Sub
    Private Sub AdxRibbonButton1143_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1143.OnClick
        screener(AdxRibbonButton1143.Caption)
    End Sub
    Private Sub AdxRibbonButton1144_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1144.OnClick
        screener(AdxRibbonButton1144.Caption)
    End Sub
    Private Sub AdxRibbonButton1145_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1145.OnClick
        screener(AdxRibbonButton1145.Caption)
    End Sub
    Private Sub AdxRibbonButton1146_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1146.OnClick
        screener(AdxRibbonButton1146.Caption)
    End Sub
    Private Sub AdxRibbonButton1147_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1147.OnClick
        screener(AdxRibbonButton1147.Caption)
    End Sub
    Private Sub AdxRibbonButton1148_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1148.OnClick
        screener(AdxRibbonButton1148.Caption)
    End Sub
    Private Sub AdxRibbonButton1149_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1149.OnClick
        screener(AdxRibbonButton1149.Caption)
    End Sub
    Private Sub AdxRibbonButton1150_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1150.OnClick
        screener(AdxRibbonButton1150.Caption)
    End Sub
    Private Sub AdxRibbonButton1151_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1151.OnClick
        screener(AdxRibbonButton1151.Caption)
    End Sub
    Private Sub AdxRibbonButton1152_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1152.OnClick
        screener(AdxRibbonButton1152.Caption)
    End Sub
    Private Sub AdxRibbonButton1153_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1153.OnClick
        screener(AdxRibbonButton1153.Caption)
    End Sub
    Private Sub AdxRibbonButton1154_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1154.OnClick
        screener(AdxRibbonButton1154.Caption)
    End Sub
    ''' <summary>
    ''' This is the last of the screener handlers. The next button, 1156, switches to
    ''' createFunctionAndInputs with an argument string that it builds itself.
    ''' </summary>
    Private Sub AdxRibbonButton1155_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1155.OnClick
        screener(AdxRibbonButton1155.Caption)
    End Sub

    ''' <summary>
    ''' The function name "Returns" is fixed, and only the second argument varies, built from the
    ''' edit box text and two date members at the moment of the click. Because &amp; converts
    ''' threeMonthsAgo and todaysDate to text, their string form is exactly what ends up between the
    ''' quotes.
    ''' </summary>
    Private Sub AdxRibbonButton1156_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1156.OnClick
        ' The three pieces are joined with "," (a quote, a comma and a quote, since a doubled
        ' quote inside a VB literal stands for one quote). For example, text T with dates a and b
        ' gives T","a","b. These become three separate quoted values only once the whole string is
        ' placed between an opening and a closing quote. The edit box text is inserted as is, so
        ' it must not contain a quote character. An empty box gives an empty first value.
        createFunctionAndInputs("Returns", AdxRibbonEditBox1.Text & """,""" & threeMonthsAgo & """,""" & todaysDate)
    End Sub


    ''' <summary>
    ''' Buttons 1112 and 1158 to 1163 all call EstimatesConstructor with the same empty first
    ''' argument, the same window and "Quarterly". Only the second argument changes between them, so
    ''' changing the window for all of them means editing seven calls.
    ''' </summary>
    Private Sub AdxRibbonButton1112_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1112.OnClick
        ' The estimates window runs from five months back to one year forward in quarterly steps.
        ' One year forward covers four quarterly periods. The first argument is left empty, and
        ' the caption names the estimate, so renaming the button changes the request.
        EstimatesConstructor("", AdxRibbonButton1112.Caption, fiveMonthsAgo, oneYearForward, "Quarterly")
    End Sub

    ''' <summary>
    ''' fiveMonthsAgo and oneYearForward are passed as they are at the moment of the click. The
    ''' handler does no date arithmetic itself, so the ends of the window are whatever those members
    ''' hold then.
    ''' </summary>
    Private Sub AdxRibbonButton1158_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1158.OnClick
        EstimatesConstructor("", AdxRibbonButton1158.Caption, fiveMonthsAgo, oneYearForward, "Quarterly")
    End Sub

    Private Sub AdxRibbonButton1159_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1159.OnClick
        EstimatesConstructor("", AdxRibbonButton1159.Caption, fiveMonthsAgo, oneYearForward, "Quarterly")
    End Sub

    ''' <summary>
    ''' "Quarterly" is a plain literal, so EstimatesConstructor receives its exact spelling and
    ''' capitalisation. A typo here would not be caught at compile time.
    ''' </summary>
    Private Sub AdxRibbonButton1160_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1160.OnClick
        EstimatesConstructor("", AdxRibbonButton1160.Caption, fiveMonthsAgo, oneYearForward, "Quarterly")
    End Sub

    ''' <summary>
    ''' The caption of AdxRibbonButton1161 names the estimate in the request, so the text on the
    ''' button and the estimate requested always match.
    ''' </summary>
    Private Sub AdxRibbonButton1161_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1161.OnClick
        EstimatesConstructor("", AdxRibbonButton1161.Caption, fiveMonthsAgo, oneYearForward, "Quarterly")
    End Sub

    Private Sub AdxRibbonButton1162_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1162.OnClick
        ' Unlike its neighbours, this button passes a fixed name instead of its caption, so its
        ' caption can be edited without changing the request.
        EstimatesConstructor("", "All EPS Estimates Points", fiveMonthsAgo, oneYearForward, "Quarterly")
    End Sub

    Private Sub AdxRibbonButton1163_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1163.OnClick
        ' As with 1158 to 1161, the estimate requested follows this button's caption. Button 1162
        ' just above is the only one in the group that does not.
        EstimatesConstructor("", AdxRibbonButton1163.Caption, fiveMonthsAgo, oneYearForward, "Quarterly")
    End Sub

    Private Sub AdxRibbonButton1164_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1164.OnClick
        ' This is the third entry point to the same options form, with the same modeless,
        ' new-instance-per-click behaviour.
        Dim OptionalArgs As OptionalArgs = New OptionalArgs

        ' Three handlers now create this form. Each keeps its own local variable, and none checks
        ' whether an options window is already open.
        OptionalArgs.Show()
    End Sub

    ''' <summary>
    ''' HistoricalDataConstructor takes six arguments. Here the caption fills the second, and the
    ''' first and sixth are empty. The dataset buttons below use the mirror layout: a full title in
    ''' the first argument and an empty second.
    ''' </summary>
    Private Sub AdxRibbonButton1165_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1165.OnClick
        ' The caption names the series, and the first argument is empty. Five years of daily data
        ' up to today comes to roughly 1,260 rows at about 252 trading days a year, which is much
        ' larger than the one-year monthly dataset requests below.
        HistoricalDataConstructor("", AdxRibbonButton1165.Caption, fiveYearsAgo, todaysDate, "Daily", "")
    End Sub


    ''' <summary>
    ''' Apart from the title, all six dataset buttons, 1167 to 1172, send identical arguments:
    ''' oneYearAgo, todaysDate, "Monthly" and an empty sixth argument.
    ''' </summary>
    Private Sub AdxRibbonButton1167_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1167.OnClick
        ' The dataset buttons reverse the argument layout. The full dataset title goes in the
        ' first argument verbatim and the second is empty, so the title string is the whole
        ' identifier and is not taken from the caption. Each of these requests one year back to
        ' today with a frequency of "Monthly", which gives about 12 rows per series.
        HistoricalDataConstructor("FAMA/FRENCH 6 GLOBAL PORTFOLIOS FORMED ON SIZE AND BOOK-TO-MARKET - AVERAGE EQUAL WEIGHTED RETURNS - MONTHLY", "", oneYearAgo, todaysDate, "Monthly", "")
    End Sub

    Private Sub AdxRibbonButton1168_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1168.OnClick
        ' The frequency argument stays "Monthly" here as in every dataset button, whatever period
        ' the title names. Only the title differs between these handlers.
        HistoricalDataConstructor("FAMA/FRENCH 25 GLOBAL PORTFOLIOS (WITHOUT USA) FORMED ON SIZE AND BOOK-TO-MARKET - AVERAGE VALUE WEIGHTED RETURNS - ANNUAL", "", oneYearAgo, todaysDate, "Monthly", "")
    End Sub

    ''' <summary>
    ''' The title is passed character for character, including the spaces around the dash and the
    ''' parentheses. Any change in punctuation produces a different first argument.
    ''' </summary>
    Private Sub AdxRibbonButton1169_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1169.OnClick
        HistoricalDataConstructor("FAMA/FRENCH EUROPEAN FACTORS - (MONTHLY)", "", oneYearAgo, todaysDate, "Monthly", "")
    End Sub

    ''' <summary>
    ''' This title and the one at 1167 differ only in their region and weighting words. A single
    ''' changed word therefore turns the request into one for a different title.
    ''' </summary>
    Private Sub AdxRibbonButton1170_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1170.OnClick
        HistoricalDataConstructor("FAMA/FRENCH 6 JAPANESE PORTFOLIOS FORMED ON SIZE AND BOOK-TO-MARKET - AVERAGE VALUE WEIGHTED RETURNS - MONTHLY", "", oneYearAgo, todaysDate, "Monthly", "")

    End Sub

    ''' <summary>
    ''' The titles are written in upper case, and this handler sends them unaltered. Any handling of
    ''' letter case is left to HistoricalDataConstructor.
    ''' </summary>
    Private Sub AdxRibbonButton1171_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1171.OnClick
        HistoricalDataConstructor("FAMA/FRENCH 25 ASIA-PACIFIC PORTFOLIOS (WITHOUT JAPAN) FORMED ON SIZE AND BOOK-TO-MARKET - AVERAGE EQUAL WEIGHTED RETURNS - ANNUAL", "", oneYearAgo, todaysDate, "Monthly", "")

    End Sub

    ''' <summary>
    ''' This is the last of the dataset buttons. Adding another means copying one of these calls and
    ''' changing only the title string. The dates, the frequency and the empty arguments can stay as
    ''' they are.
    ''' </summary>
    Private Sub AdxRibbonButton1172_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton1172.OnClick
        HistoricalDataConstructor("FAMA/FRENCH 6 NORTH AMERICAN PORTFOLIOS FORMED ON SIZE AND BOOK-TO-MARKET - AVERAGE VALUE WEIGHTED RETURNS - ANNUAL", "", oneYearAgo, todaysDate, "Monthly", "")
    End Sub

    ''' <summary>
    ''' The address is fixed in code, so this button opens the same page regardless of the active
    ''' cell, sheet or workbook. Nothing from Excel is sent with it.
    ''' </summary>
    Private Sub AdxRibbonButton58_OnClick_1(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton58.OnClick
        ' This WebBrowser is a type other than System.Windows.Forms.WebBrowser, since it exposes
        ' WebBrowser1 and Show. WebBrowser1 is the browser control it holds. Every click opens a
        ' separate window.
        Dim WebBrowser As WebBrowser = New WebBrowser

        ' Navigate only starts the page load and returns immediately, so the window is shown while
        ' the page is still loading.
        WebBrowser.WebBrowser1.Navigate("https://www.marketdata.example/excel/search")
        ' Show is modeless, so Excel stays usable while the search window is open.
        WebBrowser.Show()
    End Sub

    Private Sub AdxRibbonButton49_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton49.OnClick
        ' Every real-time quote button follows this pattern. The caption is the only argument that
        ' varies and names the field to insert. The remaining three arguments are fixed at "",
        ' False and "" for all of them, so a new quote field needs only a button whose caption is
        ' the field name and a handler like this one.
        CopyRealtime(AdxRibbonButton49.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' From here to the end of the file, every handler is this same CopyRealtime call with only the
    ''' button name changed.
    ''' </summary>
    Private Sub AdxRibbonButton59_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton59.OnClick
        CopyRealtime(AdxRibbonButton59.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' The sender, control and pressed parameters are ignored, as in the screener handlers.
    ''' CopyRealtime can learn which button was clicked only through the caption text.
    ''' </summary>
    Private Sub AdxRibbonButton60_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton60.OnClick
        CopyRealtime(AdxRibbonButton60.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' None of the arguments depends on the active cell or the selection. Anything about where the
    ''' field is placed is decided inside CopyRealtime.
    ''' </summary>
    Private Sub AdxRibbonButton61_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton61.OnClick
        CopyRealtime(AdxRibbonButton61.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton62_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton62.OnClick
        CopyRealtime(AdxRibbonButton62.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' The call is synchronous, so the click completes only after CopyRealtime returns. Any
    ''' exception it throws leaves this handler uncaught.
    ''' </summary>
    Private Sub AdxRibbonButton63_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton63.OnClick
        CopyRealtime(AdxRibbonButton63.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton64_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton64.OnClick
        CopyRealtime(AdxRibbonButton64.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' Two clicks make two CopyRealtime calls with the same four arguments, because this handler
    ''' keeps no record of earlier clicks.
    ''' </summary>
    Private Sub AdxRibbonButton65_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton65.OnClick
        CopyRealtime(AdxRibbonButton65.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton66_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton66.OnClick
        CopyRealtime(AdxRibbonButton66.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' An empty caption would be sent as an empty field name, because nothing here inspects the
    ''' text first.
    ''' </summary>
    Private Sub AdxRibbonButton67_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton67.OnClick
        CopyRealtime(AdxRibbonButton67.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton69_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton69.OnClick
        CopyRealtime(AdxRibbonButton69.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton70_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton70.OnClick
        CopyRealtime(AdxRibbonButton70.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton71_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton71.OnClick
        CopyRealtime(AdxRibbonButton71.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' Handles requires AdxRibbonButton72 to be a WithEvents member of this class. If that
    ''' declaration changes, this method stops compiling rather than quietly losing its click.
    ''' </summary>
    Private Sub AdxRibbonButton72_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton72.OnClick
        CopyRealtime(AdxRibbonButton72.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton73_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton73.OnClick
        CopyRealtime(AdxRibbonButton73.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton74_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton74.OnClick
        CopyRealtime(AdxRibbonButton74.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' If two real-time buttons had the same caption, both would request the same field, because
    ''' the button's name never reaches CopyRealtime.
    ''' </summary>
    Private Sub AdxRibbonButton75_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton75.OnClick
        CopyRealtime(AdxRibbonButton75.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton76_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton76.OnClick
        CopyRealtime(AdxRibbonButton76.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton77_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton77.OnClick
        CopyRealtime(AdxRibbonButton77.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton78_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton78.OnClick
        CopyRealtime(AdxRibbonButton78.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton79_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton79.OnClick
        CopyRealtime(AdxRibbonButton79.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton80_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton80.OnClick
        CopyRealtime(AdxRibbonButton80.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' The caption is read on each click. A caption set by code after loading is the one used, not
    ''' the designer text.
    ''' </summary>
    Private Sub AdxRibbonButton81_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton81.OnClick
        CopyRealtime(AdxRibbonButton81.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton82_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton82.OnClick
        CopyRealtime(AdxRibbonButton82.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton83_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton83.OnClick
        CopyRealtime(AdxRibbonButton83.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton84_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton84.OnClick
        CopyRealtime(AdxRibbonButton84.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton85_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton85.OnClick
        CopyRealtime(AdxRibbonButton85.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' The third argument is the Boolean False for every real-time button. A button that needs True
    ''' would need its own call written out, not a copy of this one.
    ''' </summary>
    Private Sub AdxRibbonButton86_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton86.OnClick
        CopyRealtime(AdxRibbonButton86.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton87_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton87.OnClick
        CopyRealtime(AdxRibbonButton87.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton88_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton88.OnClick
        CopyRealtime(AdxRibbonButton88.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton89_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton89.OnClick
        CopyRealtime(AdxRibbonButton89.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton90_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton90.OnClick
        CopyRealtime(AdxRibbonButton90.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton91_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton91.OnClick
        CopyRealtime(AdxRibbonButton91.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' Only the Handles clause routes the click. The method name AdxRibbonButton92_OnClick has no
    ''' effect at run time, so renaming it changes nothing, while changing the Handles target moves
    ''' the behaviour to another button.
    ''' </summary>
    Private Sub AdxRibbonButton92_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton92.OnClick
        CopyRealtime(AdxRibbonButton92.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton93_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton93.OnClick
        CopyRealtime(AdxRibbonButton93.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton94_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton94.OnClick
        CopyRealtime(AdxRibbonButton94.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton95_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton95.OnClick
        CopyRealtime(AdxRibbonButton95.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton96_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton96.OnClick
        CopyRealtime(AdxRibbonButton96.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton97_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton97.OnClick
        CopyRealtime(AdxRibbonButton97.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' These handlers share no state with each other, so one can be added or deleted on its own.
    ''' Deleting this one leaves its button with no click action from this class.
    ''' </summary>
    Private Sub AdxRibbonButton98_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton98.OnClick
        CopyRealtime(AdxRibbonButton98.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton99_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton99.OnClick
        CopyRealtime(AdxRibbonButton99.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton100_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton100.OnClick
        CopyRealtime(AdxRibbonButton100.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton101_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton101.OnClick
        CopyRealtime(AdxRibbonButton101.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton102_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton102.OnClick
        CopyRealtime(AdxRibbonButton102.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton103_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton103.OnClick
        CopyRealtime(AdxRibbonButton103.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' If another method also named AdxRibbonButton104.OnClick in its Handles clause, each click
    ''' would call CopyRealtime twice.
    ''' </summary>
    Private Sub AdxRibbonButton104_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton104.OnClick
        CopyRealtime(AdxRibbonButton104.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton105_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton105.OnClick
        CopyRealtime(AdxRibbonButton105.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton106_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton106.OnClick
        CopyRealtime(AdxRibbonButton106.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton107_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton107.OnClick
        CopyRealtime(AdxRibbonButton107.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton108_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton108.OnClick
        CopyRealtime(AdxRibbonButton108.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton109_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton109.OnClick
        CopyRealtime(AdxRibbonButton109.Caption, "", False, "")

    End Sub

    Private Sub AdxRibbonButton110_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton110.OnClick
        ' Same real-time pattern. The field sent is whatever the caption of AdxRibbonButton110
        ' reads at the moment of the click.
        CopyRealtime(AdxRibbonButton110.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' This is the same call as for button 110. The captions of 110 and 111 are the only difference
    ''' between their requests.
    ''' </summary>
    Private Sub AdxRibbonButton111_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton111.OnClick
        CopyRealtime(AdxRibbonButton111.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton112_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton112.OnClick
        CopyRealtime(AdxRibbonButton112.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton113_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton113.OnClick
        CopyRealtime(AdxRibbonButton113.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton114_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton114.OnClick
        CopyRealtime(AdxRibbonButton114.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton115_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton115.OnClick
        CopyRealtime(AdxRibbonButton115.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton116_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton116.OnClick
        CopyRealtime(AdxRibbonButton116.Caption, "", False, "")
    End Sub

    ''' <summary>
    ''' Each field is a separate request, and no handler here sends several captions in one
    ''' CopyRealtime call. Inserting many fields therefore takes many clicks.
    ''' </summary>
    Private Sub AdxRibbonButton117_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton117.OnClick
        CopyRealtime(AdxRibbonButton117.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton118_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton118.OnClick
        CopyRealtime(AdxRibbonButton118.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton119_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton119.OnClick
        CopyRealtime(AdxRibbonButton119.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton120_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton120.OnClick
        CopyRealtime(AdxRibbonButton120.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton121_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton121.OnClick
        CopyRealtime(AdxRibbonButton121.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton122_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton122.OnClick
        CopyRealtime(AdxRibbonButton122.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton123_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton123.OnClick
        CopyRealtime(AdxRibbonButton123.Caption, "", False, "")
    End Sub


    Private Sub AdxRibbonButton127_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton127.OnClick
        ' Same real-time pattern. The handler is tied to its button only through the Handles
        ' clause, so renaming the button in the designer requires updating both the Handles clause
        ' and the Caption reference.
        CopyRealtime(AdxRibbonButton127.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton128_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton128.OnClick
        CopyRealtime(AdxRibbonButton128.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton129_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton129.OnClick
        CopyRealtime(AdxRibbonButton129.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton130_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton130.OnClick
        CopyRealtime(AdxRibbonButton130.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton131_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton131.OnClick
        CopyRealtime(AdxRibbonButton131.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton132_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton132.OnClick
        CopyRealtime(AdxRibbonButton132.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton133_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton133.OnClick
        CopyRealtime(AdxRibbonButton133.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton134_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton134.OnClick
        CopyRealtime(AdxRibbonButton134.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton135_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton135.OnClick
        CopyRealtime(AdxRibbonButton135.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton136_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton136.OnClick
        CopyRealtime(AdxRibbonButton136.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton137_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton137.OnClick
        CopyRealtime(AdxRibbonButton137.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton138_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton138.OnClick
        CopyRealtime(AdxRibbonButton138.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton139_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton139.OnClick
        CopyRealtime(AdxRibbonButton139.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton140_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton140.OnClick
        CopyRealtime(AdxRibbonButton140.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton141_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton141.OnClick
        CopyRealtime(AdxRibbonButton141.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton142_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton142.OnClick
        CopyRealtime(AdxRibbonButton142.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton143_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton143.OnClick
        CopyRealtime(AdxRibbonButton143.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton145_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton145.OnClick
        CopyRealtime(AdxRibbonButton145.Caption, "", False, "")
    End Sub


    Private Sub AdxRibbonButton147_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton147.OnClick
        CopyRealtime(AdxRibbonButton147.Caption, "", False, "")
    End Sub

    Private Sub AdxRibbonButton148_OnClick(ByVal sender As System.Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As System.Boolean) Handles AdxRibbonButton148.OnClick
        ' Nothing in this handler returns a value or sets any state, so the visible effect of a
        ' click depends entirely on what CopyRealtime does with the four arguments.
        CopyRealtime(AdxRibbonButton148.Caption, "", False, "")
    End Sub


#End Region

End Class
