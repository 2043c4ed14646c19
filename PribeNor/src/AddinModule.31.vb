' Turns ribbon state into worksheet formula text for the add-in's custom functions and writes that
' text into Excel's active cell. It also connects ribbon buttons either to those builders or to a
' browser form that shows a help page. Each builder follows the same order: it skips a merged
' active cell, clears any array formula the cell belongs to, and joins quoted arguments into one
' formula string. It then puts that string on the clipboard, pastes it into the active cell and
' empties the clipboard. The builders share the ribbon check boxes, AdxRibbonEditBox1 and
' uiInputStart/uiInputEnd, and reach Excel only through ExcelApp. The button handlers further down
' feed them captions, fixed field names, date window values and pre-quoted extra argument text.
Imports AddinExpress.MSO
Imports Excel

Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    ''Constructor Functions''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public Sub EstimatesConstructor(ByVal tick As String, ByVal field As String, ByVal startDate As String, ByVal endDate As String, ByVal frequency As String)
        ''Gather Inputs'''''''''''''''''''''''''''''''''''''''''''''

        If Not String.IsNullOrEmpty(uiInputStart) Then
            ' A non-empty uiInputStart replaces the startDate argument, so a value typed in the UI
            ' wins over whatever the caller passed. An empty or Nothing uiInputStart leaves the
            ' argument as given.
            startDate = uiInputStart
        End If

        ' uiInputEnd overrides endDate by the same rule, and each override is independent. If only
        ' the end is set, the caller's start date stays.
        If Not String.IsNullOrEmpty(uiInputEnd) Then
            endDate = uiInputEnd
        End If

        ' Every fragment starts as an empty string, so an unchecked option or an absent wrapper
        ' adds nothing when the pieces are joined. The empty constructor is also what gets pasted
        ' if the active cell is merged.
        Dim constructor As String = ""
        Dim removeDates As String = ""
        Dim reverse As String = ""
        Dim transpose As String = ""
        Dim removeHeaders As String = ""
        Dim formulaStart As String = ""
        Dim formulaEnd As String = ""

        ''Create constructor string'''''''''''''''''''''''''''''''
        Try
            ' A merged active cell skips the whole build, which leaves constructor empty. The
            ' clipboard steps below sit outside this If, so they run in both cases.
            If Not ExcelApp.ActiveCell.MergeCells Then
                ' Excel refuses to change one cell of an array formula. Clearing the whole
                ' CurrentArray range first lets the new formula go into the active cell alone.
                If ExcelApp.ActiveCell.HasArray Then
                    ExcelApp.ActiveCell.CurrentArray.Clear()
                End If

                ' Each option fragment begins with its own comma and carries its own quotes, so it
                ' can be appended straight after the frequency argument. The joined order is
                ' always RemoveDates, Reverse, Transpose, RemoveHeaders, whatever order the boxes
                ' were pressed in.
                If AdxRibbonCheckBox1.Pressed = True Then
                    removeDates = ",""RemoveDates=TRUE"""
                End If

                If AdxRibbonCheckBox2.Pressed = True Then
                    reverse = ",""Reverse=TRUE"""
                End If

                If AdxRibbonCheckBox3.Pressed = True Then
                    transpose = ",""Transpose=TRUE"""
                End If

                If AdxRibbonCheckBox4.Pressed = True Then
                    removeHeaders = ",""RemoveHeaders=TRUE"""
                End If

                ' AdxRibbonCheckBox11 forces RemoveDates and RemoveHeaders on and wraps the call
                ' in VALUE(...). It overwrites the same variables that boxes 1 and 4 set, so
                ' pressing all three still gives each option only once.
                If AdxRibbonCheckBox11.Pressed = True Then
                    removeDates = ",""RemoveDates=TRUE"""
                    removeHeaders = ",""RemoveHeaders=TRUE"""
                    ' With box 11 pressed, the result has the shape
                    ' =VALUE(Estimates("T","F","S","E","Q","RemoveDates=TRUE","RemoveHeaders=TRUE")),
                    ' with Reverse or Transpose added in between if those boxes are also pressed.
                    formulaStart = "VALUE("
                    formulaEnd = ")"
                End If

                ' Ticker choice order: the tick argument if present, else AdxRibbonEditBox1, else
                ' a fixed default ticker. No argument is escaped, so a double quote inside any
                ' input would end the string literal early in the formula.
                If String.IsNullOrEmpty(tick) Then
                    If String.IsNullOrEmpty(AdxRibbonEditBox1.Text) Then
                        constructor = "=" & formulaStart & "Estimates(""AAPL"",""" & field & """,""" & startDate & """,""" & endDate & """,""" & frequency & """" & removeDates & reverse & transpose & removeHeaders & ")" & formulaEnd
                    Else
                        ' The edit box text is upper-cased. For example, box text abc with field
                        ' F, dates S and E, frequency Q and only box 2 pressed gives
                        ' =Estimates("ABC","F","S","E","Q","Reverse=TRUE").
                        constructor = "=" & formulaStart & "Estimates(""" & AdxRibbonEditBox1.Text.ToUpper & """,""" & field & """,""" & startDate & """,""" & endDate & """,""" & frequency & """" & removeDates & reverse & transpose & removeHeaders & ")" & formulaEnd
                    End If
                Else
                    ' A caller-supplied tick goes in exactly as given, with no upper-casing,
                    ' unlike the edit box path.
                    constructor = "=" & formulaStart & "Estimates(""" & tick & """,""" & field & """,""" & startDate & """,""" & endDate & """,""" & frequency & """" & removeDates & reverse & transpose & removeHeaders & ")" & formulaEnd
                End If
            End If
            ' The formula reaches the cell through the system clipboard, so whatever the user had
            ' copied before is replaced here.
            My.Computer.Clipboard.SetText(constructor)
            ' xlPasteAll with no paste operation drops the clipboard text into the active cell.
            ExcelApp.ActiveCell.PasteSpecial(XlPasteType.xlPasteAll, XlPasteSpecialOperation.xlPasteSpecialOperationNone)
            ' Emptying the clipboard afterwards means the previous clipboard content is gone, not
            ' restored. Any exception on the way is caught and discarded, so the caller gets no
            ' signal that nothing was written.
            My.Computer.Clipboard.Clear()
        Catch ex As Exception
        End Try
    End Sub


    ''Risk Functions'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public Sub valueAtRisk(ByVal tick As String, ByVal startDate As String, ByVal endDate As String, ByVal confidenceInterval As String, ByVal [type] As String)
        ' Builds =ValueAtRisk(ticker,start,end,confidence,type) with all five arguments quoted as
        ' text, so confidenceInterval goes in as a quoted string even when it holds a number.
        ' Unlike EstimatesConstructor, this method does not consult uiInputStart or uiInputEnd.
        Dim constructor As String = ""

        Try
            ' Here the clipboard steps sit inside the merge check as well. A merged active cell
            ' therefore leaves both the sheet and the clipboard unchanged.
            If Not ExcelApp.ActiveCell.MergeCells Then
                If ExcelApp.ActiveCell.HasArray Then
                    ExcelApp.ActiveCell.CurrentArray.Clear()
                End If
                ' A given tick goes in as given. Else the edit box text goes in as typed, without
                ' the ToUpper used in EstimatesConstructor, and "AAPL" is the default when the box
                ' is empty.
                If String.IsNullOrEmpty(tick) Then
                    If String.IsNullOrEmpty(AdxRibbonEditBox1.Text) Then
                        ' Argument order is fixed as ticker, startDate, endDate,
                        ' confidenceInterval, type. Reordering the concatenation changes what the
                        ' worksheet function receives.
                        constructor = "=ValueAtRisk(""AAPL"",""" & startDate & """,""" & endDate & """,""" & confidenceInterval & """,""" & [type] & """)"
                    Else
                        constructor = "=ValueAtRisk(""" & AdxRibbonEditBox1.Text & """,""" & startDate & """,""" & endDate & """,""" & confidenceInterval & """,""" & [type] & """)"
                    End If
                Else
                    constructor = "=ValueAtRisk(""" & tick & """,""" & startDate & """,""" & endDate & """,""" & confidenceInterval & """,""" & [type] & """)"
                End If
                ' The same clipboard, paste and clear sequence as in EstimatesConstructor. It
                ' destroys the user's clipboard content only when a formula was actually built.
                My.Computer.Clipboard.SetText(constructor)
                ExcelApp.ActiveCell.PasteSpecial(XlPasteType.xlPasteAll, XlPasteSpecialOperation.xlPasteSpecialOperationNone)
                My.Computer.Clipboard.Clear()
            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Builds a =Calendar call whose first argument is the quoted calendarType. optionalArgs
    ''' defaults to empty, so callers that pass only a type get a one-argument formula.
    ''' </summary>
    Public Sub calendarsPrint(ByVal calendarType As String, Optional ByVal optionalArgs As String = "")
        ''Create constructor string'''''''''''''''''''''''''''''''
        Dim constructor As String = ""
        Try
            ' A merged cell exits without touching the clipboard, the same guard as in
            ' valueAtRisk.
            If Not ExcelApp.ActiveCell.MergeCells Then
                If ExcelApp.ActiveCell.HasArray Then
                    ExcelApp.ActiveCell.CurrentArray.Clear()
                End If
                ' optionalArgs is appended raw after the closing quote of calendarType. It must
                ' therefore begin with a comma and carry its own quotes. Example: calendarType T
                ' with optionalArgs ,"X" gives =Calendar("T","X"). An empty optionalArgs gives
                ' =Calendar("T").
                constructor = "=Calendar(""" & calendarType & """" & optionalArgs & ")"
                ' Push, paste, clear, in that order. Clearing before the paste would leave
                ' PasteSpecial with nothing to paste.
                My.Computer.Clipboard.SetText(constructor)
                ExcelApp.ActiveCell.PasteSpecial(XlPasteType.xlPasteAll, XlPasteSpecialOperation.xlPasteSpecialOperationNone)
                My.Computer.Clipboard.Clear()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''Greeks Functions'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public Sub GreeksCalculator(ByVal [type] As String, ByVal volatility As String)
        ''Create constructor string'''''''''''''''''''''''''''''''
        Dim constructor As String = ""
        ' Only type and volatility come from the caller. Neither the edit box nor the tick
        ' argument is read here.
        Try
            If Not ExcelApp.ActiveCell.MergeCells Then
                If ExcelApp.ActiveCell.HasArray Then
                    ExcelApp.ActiveCell.CurrentArray.Clear()
                End If
                ' The middle argument is a fixed literal string placed between type and
                ' volatility, so every formula built here uses the same second argument.
                ' Backslashes need no escaping in a Visual Basic string, so the literal reaches
                ' the formula exactly as written.
                constructor = "=GreeksCalculator(""" & [type] & """,""O:AAPL\17A20\125 .0"",""" & volatility & """)"
                My.Computer.Clipboard.SetText(constructor)
                ExcelApp.ActiveCell.PasteSpecial(XlPasteType.xlPasteAll, XlPasteSpecialOperation.xlPasteSpecialOperationNone)
                My.Computer.Clipboard.Clear()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''Market Functions''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public Sub MarketCreator(ByVal field As String)
        ' installerOfNewVersion runs before the Try block, so any exception it throws propagates
        ' to the ribbon event instead of being swallowed like the ones below.
        Call installerOfNewVersion()
        Dim constructor As String = ""
        Try
            If Not ExcelApp.ActiveCell.MergeCells Then
                If ExcelApp.ActiveCell.HasArray Then
                    ExcelApp.ActiveCell.CurrentArray.Clear()
                End If
                ' The field is upper-cased, so market text m gives =Markets("M"). A Nothing field
                ' throws at ToUpper, and the Catch below swallows that exception.
                constructor = "=Markets(""" & field.ToUpper & """)"
            End If
            ' These clipboard steps sit outside the merge check. With a merged active cell,
            ' constructor is still empty when it is pushed and pasted.
            My.Computer.Clipboard.SetText(constructor)
            ExcelApp.ActiveCell.PasteSpecial(XlPasteType.xlPasteAll, XlPasteSpecialOperation.xlPasteSpecialOperationNone)
            My.Computer.Clipboard.Clear()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shadows hides the base class's shared CurrentInstance, so code that calls
    ''' AddinModule.CurrentInstance gets this derived type without casting it itself.
    ''' </summary>
    Public Shared Shadows ReadOnly Property CurrentInstance() As AddinModule
        Get
            ' CType throws InvalidCastException if the running module instance is not an
            ' AddinModule, and the base property's value passes through unchanged otherwise.
            Return CType(AddinExpress.MSO.ADXAddinModule.CurrentInstance, AddinModule)
        End Get
    End Property

    ''' <summary>
    ''' Typed access to the host Excel application, which every formula builder uses to reach the
    ''' active cell.
    ''' </summary>
    Public ReadOnly Property ExcelApp() As Excel._Application
        Get
            ' HostApplication is the add-in host's COM object. The cast fails if the module is
            ' loaded into a host that does not expose Excel's _Application.
            Return CType(HostApplication, Excel._Application)
        End Get
    End Property

    'Web Browsers'
    Private Sub AdxRibbonButton376_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton376.OnClick
        ' Each help-page handler creates a new WebBrowser form, points its inner control at one
        ' fixed page and shows it modelessly, so repeated clicks open further windows.
        Dim wb As WebBrowser = New WebBrowser
        ' Suppressing script errors keeps the embedded control from raising its own error dialogs
        ' for page scripts.
        wb.WebBrowser1.ScriptErrorsSuppressed = True
        wb.WebBrowser1.Navigate("https://docs.vendor.example/wiki/display/reference/Excel+Real+Time+Fields")
        wb.Show()
    End Sub
    Private Sub AdxRibbonButton377_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton377.OnClick
        Dim wb As WebBrowser = New WebBrowser
        wb.WebBrowser1.ScriptErrorsSuppressed = True
        wb.WebBrowser1.Navigate("https://docs.vendor.example/wiki/display/reference/Excel+Historical+Fields")
        wb.Show()
    End Sub
    Private Sub AdxRibbonButton378_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton378.OnClick
        Dim wb As WebBrowser = New WebBrowser
        wb.WebBrowser1.ScriptErrorsSuppressed = True
        wb.WebBrowser1.Navigate("https://docs.vendor.example/wiki/display/reference/Economic+and+Commodity+Fields")
        wb.Show()
    End Sub
    ''' <summary>
    ''' This handler and AdxRibbonButton378 open the same page, so two ribbon buttons lead to one
    ''' destination.
    ''' </summary>
    Private Sub AdxRibbonButton379_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton379.OnClick
        Dim wb As WebBrowser = New WebBrowser
        wb.WebBrowser1.ScriptErrorsSuppressed = True
        wb.WebBrowser1.Navigate("https://docs.vendor.example/wiki/display/reference/Economic+and+Commodity+Fields")
        wb.Show()
    End Sub
    ''' <summary>
    ''' This handler leaves ScriptErrorsSuppressed at whatever the form's control already has, as do
    ''' AdxRibbonButton363 and AdxRibbonButton364 below.
    ''' </summary>
    Private Sub AdxRibbonButton380_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton380.OnClick
        Dim wb As WebBrowser = New WebBrowser
        wb.WebBrowser1.Navigate("https://docs.vendor.example/wiki/display/reference/Excel+Add-in+Templates")
        wb.Show()
    End Sub
    Private Sub AdxRibbonButton363_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton363.OnClick
        Dim wb As WebBrowser = New WebBrowser
        wb.WebBrowser1.Navigate("https://docs.vendor.example/wiki/display/reference/Excel+Add-in+User+Guide")
        wb.Show()
    End Sub
    Private Sub AdxRibbonButton364_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton364.OnClick
        Dim wb As WebBrowser = New WebBrowser
        wb.WebBrowser1.Navigate("https://www.vendor.example/excel")
        wb.Show()
    End Sub
    Private Sub AdxRibbonButton365_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton365.OnClick
        Dim wb As WebBrowser = New WebBrowser
        wb.WebBrowser1.ScriptErrorsSuppressed = True
        wb.WebBrowser1.Navigate("https://docs.vendor.example/wiki/display/reference/Ticker+Symbology")
        wb.Show()
    End Sub
    Private Sub AdxRibbonButton52_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton52.OnClick
        ' Process.Start hands the address to the operating system shell, so this page opens in the
        ' user's default browser rather than in the add-in's WebBrowser form.
        Process.Start("https://www.vendor.example")
    End Sub
    Private Sub AdxRibbonButton54_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton54.OnClick
        Dim wb As WebBrowser = New WebBrowser
        wb.WebBrowser1.ScriptErrorsSuppressed = True
        wb.WebBrowser1.Navigate("https://www.vendor.example/contact")
        wb.Show()
    End Sub
    Private Sub AdxRibbonButton1_OnClick_1(ByVal sender As Object, ByVal control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1.OnClick
        Dim wb As WebBrowser = New WebBrowser
        wb.WebBrowser1.ScriptErrorsSuppressed = True
        wb.WebBrowser1.Navigate("https://tearsheet.vendor.example/search.php")
        ' ShowDialog is modal: the ribbon handler does not return until the user closes the search
        ' window, unlike the Show calls in the other handlers.
        wb.ShowDialog()
    End Sub
    ''' <summary>
    ''' Buttons 1046 to 1049 open the same four pages as buttons 376 to 379, in the same order.
    ''' </summary>
    Private Sub AdxRibbonButton1046_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1046.OnClick
        Dim wb As WebBrowser = New WebBrowser
        wb.WebBrowser1.ScriptErrorsSuppressed = True
        wb.WebBrowser1.Navigate("https://docs.vendor.example/wiki/display/reference/Excel+Real+Time+Fields")
        wb.Show()
    End Sub
    Private Sub AdxRibbonButton1047_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1047.OnClick
        Dim wb As WebBrowser = New WebBrowser
        wb.WebBrowser1.ScriptErrorsSuppressed = True
        wb.WebBrowser1.Navigate("https://docs.vendor.example/wiki/display/reference/Excel+Historical+Fields")
        wb.Show()
    End Sub
    Private Sub AdxRibbonButton1048_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1048.OnClick
        Dim wb As WebBrowser = New WebBrowser
        wb.WebBrowser1.ScriptErrorsSuppressed = True
        wb.WebBrowser1.Navigate("https://docs.vendor.example/wiki/display/reference/Economic+and+Commodity+Fields")
        wb.Show()
    End Sub
    Private Sub AdxRibbonButton1049_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1049.OnClick
        Dim wb As WebBrowser = New WebBrowser
        wb.WebBrowser1.ScriptErrorsSuppressed = True
        wb.WebBrowser1.Navigate("https://docs.vendor.example/wiki/display/reference/Economic+and+Commodity+Fields")
        wb.Show()
    End Sub

    ''Constructor Button Events''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ''Real-Time Data Quick Functions
    Private Sub AdxRibbonButton340_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton340.OnClick
        ' The button caption is passed as the first CopyRealtime argument, so editing a caption
        ' changes the text handed over. The remaining arguments are empty strings and False for
        ' every real-time button here.
        CopyRealtime(AdxRibbonButton340.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton341_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton341.OnClick
        CopyRealtime(AdxRibbonButton341.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton343_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton343.OnClick
        CopyRealtime(AdxRibbonButton343.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton345_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton345.OnClick
        CopyRealtime(AdxRibbonButton345.Caption, "", False, "")
    End Sub
    Private Sub AdxRibbonButton346_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton346.OnClick
        CopyRealtime(AdxRibbonButton346.Caption, "", False, "")
    End Sub

    ''Historical Data Quick Functions
    Private Sub AdxRibbonButton373_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton373.OnClick
        ' This handler passes a fixed field string rather than its caption, with a one-year window
        ' ending at todaysDate and Daily frequency.
        HistoricalDataConstructor("", "HISTVOL (20)", oneYearAgo, todaysDate, "Daily", "")
    End Sub
    Private Sub AdxRibbonButton374_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton374.OnClick
        ' AdxRibbonButton374 passes exactly the same arguments as AdxRibbonButton373, so both
        ' buttons produce the same result.
        HistoricalDataConstructor("", "HISTVOL (20)", oneYearAgo, todaysDate, "Daily", "")
    End Sub
    Private Sub AdxRibbonButton390_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton390.OnClick
        ' The empty first argument leaves the ticker slot empty, as for all the buttons in this
        ' group. The caption goes in as the field over a five-month daily window.
        HistoricalDataConstructor("", AdxRibbonButton390.Caption, fiveMonthsAgo, todaysDate, "Daily", "")
    End Sub
    Private Sub AdxRibbonButton383_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton383.OnClick
        ' The last argument is extra argument text. It starts with a comma and holds its own
        ' quotes, the same shape as the options in EstimatesConstructor.
        HistoricalDataConstructor("", "Close", fiveMonthsAgo, todaysDate, "Daily", ",""Find=High""")
    End Sub
    Private Sub AdxRibbonButton384_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton384.OnClick
        HistoricalDataConstructor("", "Low", fiveMonthsAgo, todaysDate, "Daily", ",""Find=Low""")
    End Sub
    Private Sub AdxRibbonButton385_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton385.OnClick
        HistoricalDataConstructor("", "High", fiveMonthsAgo, todaysDate, "Daily", ",""Find=High""")
    End Sub
    Private Sub AdxRibbonButton386_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton386.OnClick
        ' The Transformation extra argument asks the function for a reduced result rather than the
        ' raw series. Average is used here and for Dividends below, and StdDev is used for Close.
        HistoricalDataConstructor("", "Volume", fiveMonthsAgo, todaysDate, "Daily", ",""Transformation=Average""")
    End Sub
    Private Sub AdxRibbonButton387_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton387.OnClick
        HistoricalDataConstructor("", "Dividends", fiveMonthsAgo, todaysDate, "Daily", ",""Transformation=Average""")
    End Sub
    Private Sub AdxRibbonButton394_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton394.OnClick
        HistoricalDataConstructor("", "Close", fiveMonthsAgo, todaysDate, "Daily", ",""Transformation=StdDev""")
    End Sub
    ''Intraday
    Private Sub AdxRibbonButton986_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton986.OnClick
        ' The intraday buttons use a five-day window with the 45M frequency string and pass no
        ' extra arguments. Each one sends its own caption as the field.
        HistoricalDataConstructor("", AdxRibbonButton986.Caption, fiveDaysAgo, todaysDate, "45M", "")
    End Sub
    Private Sub AdxRibbonButton987_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton987.OnClick
        HistoricalDataConstructor("", AdxRibbonButton987.Caption, fiveDaysAgo, todaysDate, "45M", "")
    End Sub
    Private Sub AdxRibbonButton988_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton988.OnClick
        HistoricalDataConstructor("", AdxRibbonButton988.Caption, fiveDaysAgo, todaysDate, "45M", "")
    End Sub
    Private Sub AdxRibbonButton989_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton989.OnClick
        HistoricalDataConstructor("", AdxRibbonButton989.Caption, fiveDaysAgo, todaysDate, "45M", "")
    End Sub
    Private Sub AdxRibbonButton990_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton990.OnClick
        HistoricalDataConstructor("", AdxRibbonButton990.Caption, fiveDaysAgo, todaysDate, "45M", "")
    End Sub

    ''Pricing
    Private Sub Close_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles Close.OnClick
        ' The pricing buttons all use a three-month daily window and append adjustmentFactor as
        ' the extra argument text. That value must therefore follow the same comma-led,
        ' self-quoted shape as the literals in the buttons above.
        HistoricalDataConstructor("", Close.Caption, threeMonthsAgo, todaysDate, "Daily", adjustmentFactor)
    End Sub
    Private Sub High_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles High.OnClick
        HistoricalDataConstructor("", High.Caption, threeMonthsAgo, todaysDate, "Daily", adjustmentFactor)
    End Sub
    Private Sub Low_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles Low.OnClick
        HistoricalDataConstructor("", Low.Caption, threeMonthsAgo, todaysDate, "Daily", adjustmentFactor)
    End Sub
    Private Sub Open_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles Open.OnClick
        HistoricalDataConstructor("", Open.Caption, threeMonthsAgo, todaysDate, "Daily", adjustmentFactor)
    End Sub
    Private Sub Volume_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles Volume.OnClick
        HistoricalDataConstructor("", Volume.Caption, threeMonthsAgo, todaysDate, "Daily", adjustmentFactor)
    End Sub
    Private Sub Split_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles Split.OnClick
        HistoricalDataConstructor("", Split.Caption, threeMonthsAgo, todaysDate, "Daily", adjustmentFactor)
    End Sub
    Private Sub ExDividend_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles ExDividend.OnClick
        ' ExDividend is the only pricing button that passes an empty extra argument instead of
        ' adjustmentFactor.
        HistoricalDataConstructor("", ExDividend.Caption, threeMonthsAgo, todaysDate, "Daily", "")
    End Sub
    Private Sub AdjustedHigh_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdjustedHigh.OnClick
        HistoricalDataConstructor("", AdjustedHigh.Caption, threeMonthsAgo, todaysDate, "Daily", adjustmentFactor)
    End Sub
    Private Sub AdjustedLow_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdjustedLow.OnClick
        HistoricalDataConstructor("", AdjustedLow.Caption, threeMonthsAgo, todaysDate, "Daily", adjustmentFactor)
    End Sub
    Private Sub AdjustedClose_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdjustedClose.OnClick
        HistoricalDataConstructor("", AdjustedClose.Caption, threeMonthsAgo, todaysDate, "Daily", adjustmentFactor)
    End Sub
    Private Sub AdjustedOpen_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdjustedOpen.OnClick
        HistoricalDataConstructor("", AdjustedOpen.Caption, threeMonthsAgo, todaysDate, "Daily", adjustmentFactor)
    End Sub
    Private Sub AdjustedVolume_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdjustedVolume.OnClick
        HistoricalDataConstructor("", AdjustedVolume.Caption, threeMonthsAgo, todaysDate, "Daily", adjustmentFactor)
    End Sub

    ''Macroeconomic Data
    Private Sub AdxRibbonButton2_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton2.OnClick
        ' The macroeconomic buttons swap the pattern: the caption fills the first argument and the
        ' fixed string USA fills the second, with Yearly frequency. Buttons 2 and 3 use a
        ' three-month window.
        HistoricalDataConstructor(AdxRibbonButton2.Caption, "USA", threeMonthsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton3_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton3.OnClick
        HistoricalDataConstructor(AdxRibbonButton3.Caption, "USA", threeMonthsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub GDP_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles GDP.OnClick
        ' From GDP onward every macroeconomic button uses a five-year window and differs only in
        ' which caption it passes.
        HistoricalDataConstructor(GDP.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton7_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton7.OnClick
        HistoricalDataConstructor(AdxRibbonButton7.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton8_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton8.OnClick
        HistoricalDataConstructor(AdxRibbonButton8.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton9_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton9.OnClick
        HistoricalDataConstructor(AdxRibbonButton9.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton10_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton10.OnClick
        HistoricalDataConstructor(AdxRibbonButton10.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton11_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton11.OnClick
        HistoricalDataConstructor(AdxRibbonButton11.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton12_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton12.OnClick
        HistoricalDataConstructor(AdxRibbonButton12.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton13_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton13.OnClick
        HistoricalDataConstructor(AdxRibbonButton13.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton14_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton14.OnClick
        HistoricalDataConstructor(AdxRibbonButton14.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton15_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton15.OnClick
        HistoricalDataConstructor(AdxRibbonButton15.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton16_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton16.OnClick
        HistoricalDataConstructor(AdxRibbonButton16.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton17_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton17.OnClick
        HistoricalDataConstructor(AdxRibbonButton17.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton18_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton18.OnClick
        HistoricalDataConstructor(AdxRibbonButton18.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton19_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton19.OnClick
        HistoricalDataConstructor(AdxRibbonButton19.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton20_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton20.OnClick
        HistoricalDataConstructor(AdxRibbonButton20.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton21_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton21.OnClick
        HistoricalDataConstructor(AdxRibbonButton21.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton22_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton22.OnClick
        HistoricalDataConstructor(AdxRibbonButton22.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton23_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton23.OnClick
        HistoricalDataConstructor(AdxRibbonButton23.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton24_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton24.OnClick
        HistoricalDataConstructor(AdxRibbonButton24.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton25_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton25.OnClick
        HistoricalDataConstructor(AdxRibbonButton25.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton26_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton26.OnClick
        HistoricalDataConstructor(AdxRibbonButton26.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton27_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton27.OnClick
        HistoricalDataConstructor(AdxRibbonButton27.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton28_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton28.OnClick
        HistoricalDataConstructor(AdxRibbonButton28.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton29_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton29.OnClick
        HistoricalDataConstructor(AdxRibbonButton29.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton30_OnClick(ByVal sender As Object, ByVal control As AddinExpress.MSO.IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton30.OnClick
        ' The last macroeconomic handler, with the same shape as the ones from GDP onward. Adding
        ' another button of this kind needs only a new handler that passes its caption the same
        ' way.
        HistoricalDataConstructor(AdxRibbonButton30.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    ''End of Button Events'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

End Class
