Imports System.Runtime.InteropServices
Imports AddinExpress.MSO
Imports System.Windows.Forms
Imports Excel = Microsoft.Office.Interop.Excel
Imports Microsoft.VisualBasic

Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    ''' <summary>
    ''' Each button passes its own caption as the series name, so editing a caption changes what
    ''' is requested. Within a group the country is fixed; every button uses the same start, end
    ''' and Yearly frequency.
    ''' </summary>
    Private Sub AdxRibbonButton31_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton31.OnClick
        ' The caption is read when the click happens, not when the ribbon loads, so a caption
        ' changed at run time is what gets passed on. The last argument is an empty string literal
        ' in this handler and in each of the historical-data handlers below.
        HistoricalDataConstructor(AdxRibbonButton31.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    ''' <summary>
    ''' Each handler names its own button in both the Handles clause and the Caption reference, and
    ''' ignores the sender and control arguments. When a handler is copied to add a button, both
    ''' names must be changed together, or a click sends another button's caption.
    ''' </summary>
    Private Sub AdxRibbonButton32_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton32.OnClick
        HistoricalDataConstructor(AdxRibbonButton32.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    ''' <summary>
    ''' fiveYearsAgo and todaysDate are passed as they stand at the moment of the click. This
    ''' handler does not recompute or check them, so whatever the class holds then is what the
    ''' request uses.
    ''' </summary>
    Private Sub AdxRibbonButton33_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton33.OnClick
        HistoricalDataConstructor(AdxRibbonButton33.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    ''' <summary>
    ''' The frequency is the literal Yearly in every handler of this group, and nothing on the
    ''' ribbon feeds it. Offering another frequency means editing the literal in each handler.
    ''' </summary>
    Private Sub AdxRibbonButton34_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton34.OnClick
        HistoricalDataConstructor(AdxRibbonButton34.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    ''' <summary>
    ''' Button numbers in this group run from 31 to 48 with no gaps, one handler each. The number
    ''' only ties a handler to its ribbon control. It is never passed on, so it sets no order in the
    ''' request.
    ''' </summary>
    Private Sub AdxRibbonButton35_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton35.OnClick
        HistoricalDataConstructor(AdxRibbonButton35.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton36_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton36.OnClick
        HistoricalDataConstructor(AdxRibbonButton36.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton37_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton37.OnClick
        ' Apart from the caption, this call matches its neighbours argument for argument. Only the
        ' caption text separates one USA request from another.
        HistoricalDataConstructor(AdxRibbonButton37.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton38_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton38.OnClick
        HistoricalDataConstructor(AdxRibbonButton38.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton39_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton39.OnClick
        HistoricalDataConstructor(AdxRibbonButton39.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton40_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton40.OnClick
        HistoricalDataConstructor(AdxRibbonButton40.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton41_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton41.OnClick
        ' If two buttons in this group carry the same caption, they send identical requests,
        ' because no other argument differs between them.
        HistoricalDataConstructor(AdxRibbonButton41.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton42_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton42.OnClick
        HistoricalDataConstructor(AdxRibbonButton42.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton43_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton43.OnClick
        HistoricalDataConstructor(AdxRibbonButton43.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton44_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton44.OnClick
        ' A blank caption would still be passed as the series name. These handlers do nothing to
        ' stop an empty first argument reaching HistoricalDataConstructor.
        HistoricalDataConstructor(AdxRibbonButton44.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton45_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton45.OnClick
        HistoricalDataConstructor(AdxRibbonButton45.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton46_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton46.OnClick
        HistoricalDataConstructor(AdxRibbonButton46.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton47_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton47.OnClick
        HistoricalDataConstructor(AdxRibbonButton47.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton48_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton48.OnClick
        ' This is the last handler of the USA group. The handlers that follow switch the second
        ' argument to an empty string and keep every other argument the same.
        HistoricalDataConstructor(AdxRibbonButton48.Caption, "USA", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    ''' <summary>
    ''' This group passes an empty country string instead of a country name. Otherwise the call is
    ''' the same as in the USA group.
    ''' </summary>
    Private Sub AdxRibbonButton351_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton351.OnClick
        ' Button numbers in this group are not consecutive, for example 351, 353, 354 and 359.
        ' Each handler still names its own button. With the country empty and the other arguments
        ' fixed, the caption is the only argument that varies from call to call.
        HistoricalDataConstructor(AdxRibbonButton351.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton353_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton353.OnClick
        HistoricalDataConstructor(AdxRibbonButton353.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton354_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton354.OnClick
        HistoricalDataConstructor(AdxRibbonButton354.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton359_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton359.OnClick
        HistoricalDataConstructor(AdxRibbonButton359.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    ''' <summary>
    ''' Button 360, whose number falls inside this group's range, is handled separately below. It
    ''' pastes a formula into the sheet instead of calling HistoricalDataConstructor.
    ''' </summary>
    Private Sub AdxRibbonButton361_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton361.OnClick
        HistoricalDataConstructor(AdxRibbonButton361.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton388_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton388.OnClick
        HistoricalDataConstructor(AdxRibbonButton388.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton389_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton389.OnClick
        HistoricalDataConstructor(AdxRibbonButton389.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton391_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton391.OnClick
        HistoricalDataConstructor(AdxRibbonButton391.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton392_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton392.OnClick
        HistoricalDataConstructor(AdxRibbonButton392.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    ''' <summary>
    ''' The order of these handlers in the class has no effect. Each one runs only when its own
    ''' button raises OnClick.
    ''' </summary>
    Private Sub AdxRibbonButton393_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton393.OnClick
        HistoricalDataConstructor(AdxRibbonButton393.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton397_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton397.OnClick
        HistoricalDataConstructor(AdxRibbonButton397.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton403_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton403.OnClick
        HistoricalDataConstructor(AdxRibbonButton403.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton404_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton404.OnClick
        HistoricalDataConstructor(AdxRibbonButton404.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton405_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton405.OnClick
        HistoricalDataConstructor(AdxRibbonButton405.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton406_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton406.OnClick
        HistoricalDataConstructor(AdxRibbonButton406.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    ''' <summary>
    ''' From 406 the numbers jump to 418. Gaps like this say nothing about missing behaviour, since
    ''' the Handles clause alone decides which click reaches which handler.
    ''' </summary>
    Private Sub AdxRibbonButton418_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton418.OnClick
        HistoricalDataConstructor(AdxRibbonButton418.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton420_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton420.OnClick
        HistoricalDataConstructor(AdxRibbonButton420.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton422_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton422.OnClick
        HistoricalDataConstructor(AdxRibbonButton422.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton423_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton423.OnClick
        HistoricalDataConstructor(AdxRibbonButton423.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton425_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton425.OnClick
        HistoricalDataConstructor(AdxRibbonButton425.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton426_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton426.OnClick
        HistoricalDataConstructor(AdxRibbonButton426.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    ''' <summary>
    ''' Same pattern as the rest of the group: own caption, empty country, the same start and end
    ''' values, Yearly, and an empty final argument.
    ''' </summary>
    Private Sub AdxRibbonButton429_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton429.OnClick
        HistoricalDataConstructor(AdxRibbonButton429.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton435_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton435.OnClick
        HistoricalDataConstructor(AdxRibbonButton435.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton437_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton437.OnClick
        HistoricalDataConstructor(AdxRibbonButton437.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton440_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton440.OnClick
        HistoricalDataConstructor(AdxRibbonButton440.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton441_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton441.OnClick
        ' This is the last handler of the empty-country group. The handlers after it turn to
        ' formula pasting and other calls, before more country groups appear further down.
        HistoricalDataConstructor(AdxRibbonButton441.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    ''' <summary>
    ''' Unlike the caption-driven buttons, this handler writes a fixed ImpliedVol formula with both
    ''' arguments hard-coded. No ribbon input changes its content; the active cell decides only
    ''' where it lands.
    ''' </summary>
    Private Sub AdxRibbonButton360_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton360.OnClick

        ' Any failure here ends the click silently with nothing written, for example no active
        ' cell or a busy clipboard.
        Try
            ' Excel will not change one cell of a multi-cell array formula, so the whole array
            ' holding the active cell is cleared first. Without this the paste below fails, and
            ' the Catch hides the failure.
            If ExcelApp.ActiveCell.HasArray Then
                ' Range.Clear removes both contents and formatting across the whole array. The
                ' array can reach well beyond the active cell, so a single click may wipe a block
                ' of cells.
                ExcelApp.ActiveCell.CurrentArray.Clear()
            End If

            ' The formula travels through the clipboard as text and is pasted into the active
            ' cell. This replaces whatever the user had copied. Chr(34) is the double quote
            ' around each argument.
            My.Computer.Clipboard.SetText("=ImpliedVol(" & Chr(34) & "AAPL" & Chr(34) & "," & Chr(34) & "01/2017" & Chr(34) & ")")
            ' PasteSpecial takes the text that SetText placed on the clipboard one line above.
            ' Nothing that touches the clipboard may run between these two calls.
            ExcelApp.ActiveCell.PasteSpecial(Excel.XlPasteType.xlPasteAll, Excel.XlPasteSpecialOperation.xlPasteSpecialOperationNone)
            ' Clearing must come after the paste, since the paste reads the text set above. The
            ' user's earlier clipboard content is not put back.
            My.Computer.Clipboard.Clear()


        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Both value-at-risk buttons share the start, end and ".95" arguments and differ only in the
    ''' method name. CType on Date.Today gives the date in the current culture's short format with
    ''' no time, because the time part is midnight.
    ''' </summary>
    Private Sub AdxRibbonButton994_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton994.OnClick
        ' Historical selects the method for this button. The first argument is an empty string in
        ' both value-at-risk handlers. The confidence is passed as the text .95, not as a number,
        ' so changing it is a string edit in both calls.
        valueAtRisk("", fiveMonthsAgo, CType(Date.Today, String), ".95", "Historical")
    End Sub

    Private Sub AdxRibbonButton68_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton68.OnClick
        ' The arguments are identical to AdxRibbonButton994 except for Parametric. Keeping the two
        ' buttons comparable means editing both calls together.
        valueAtRisk("", fiveMonthsAgo, CType(Date.Today, String), ".95", "Parametric")
    End Sub

    ''' <summary>
    ''' Every sensitivity button uses this same fixed contract string and differs only in the
    ''' measure name. Changing the contract therefore means editing each of these handlers.
    ''' </summary>
    Private Sub AdxRibbonButton823_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton823.OnClick
        ' The third argument False and the empty fourth argument are the same in every
        ' CopyRealtime call in this class. Only the first argument, the measure name, varies from
        ' button to button.
        CopyRealtime("Delta", "O:AAPL\17A20\125 .0", False, "")
    End Sub

    Private Sub AdxRibbonButton824_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton824.OnClick
        CopyRealtime("Gamma", "O:AAPL\17A20\125 .0", False, "")
    End Sub

    Private Sub AdxRibbonButton825_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton825.OnClick
        ' Each measure name is a plain literal, spelled and cased as written, and nothing here
        ' normalises it before the call.
        CopyRealtime("Vega", "O:AAPL\17A20\125 .0", False, "")
    End Sub

    Private Sub AdxRibbonButton826_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton826.OnClick
        CopyRealtime("Theta", "O:AAPL\17A20\125 .0", False, "")
    End Sub

    Private Sub AdxRibbonButton827_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton827.OnClick
        ' Rho takes the same path as the other sensitivities. The contract string is repeated here
        ' rather than held in one place, so each copy has to be changed separately.
        CopyRealtime("Rho", "O:AAPL\17A20\125 .0", False, "")
    End Sub

    Private Sub AdxRibbonButton828_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton828.OnClick
        ' d1 and d2 are lower case, while the other measure names start with a capital. They go
        ' through CopyRealtime exactly like the named sensitivities, with nothing to mark them as
        ' a different kind of request.
        CopyRealtime("d1", "O:AAPL\17A20\125 .0", False, "")
    End Sub

    Private Sub AdxRibbonButton829_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton829.OnClick
        CopyRealtime("d2", "O:AAPL\17A20\125 .0", False, "")
    End Sub

    Private Sub AdxRibbonButton838_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton838.OnClick

        ' A new VWAPWizard is created on each click. Its controls are read only after ShowDialog
        ' returns OK.
        Dim vwapwizard As New VWAPWizard

        ' Any result other than OK, including closing the window, returns before the sheet or
        ' the clipboard is touched.
        If vwapwizard.ShowDialog = DialogResult.OK Then
        Else
            Exit Sub
        End If

        ' ToShortDateString follows the current culture, so the date text in the formula changes
        ' with regional settings. 4 March 2016 becomes 3/4/2016 under en-US and 04/03/2016 under
        ' en-GB.
        Dim startDate = vwapwizard.DateTimePicker1.Value.ToShortDateString
        ' Only the date part of each picker is kept, because ToShortDateString drops the time of
        ' day. The hour and minute come from the combo boxes instead.
        Dim endDate = vwapwizard.DateTimePicker2.Value.ToShortDateString
        ' SelectedItem is Nothing when no entry was picked, and GetItemText then gives an empty
        ' string. An unpicked hour or minute therefore leaves only the colon in the time part.
        Dim startHour As String = vwapwizard.ComboBox1.GetItemText(vwapwizard.ComboBox1.SelectedItem)
        ' ComboBox3 holds the start minute and ComboBox2 the end hour, so the control numbering
        ' does not follow a start-then-end order. Keep this mapping when the form is edited.
        Dim startMinute As String = vwapwizard.ComboBox3.GetItemText(vwapwizard.ComboBox3.SelectedItem)
        Dim endHour As String = vwapwizard.ComboBox2.GetItemText(vwapwizard.ComboBox2.SelectedItem)
        Dim endMinute = vwapwizard.ComboBox4.GetItemText(vwapwizard.ComboBox4.SelectedItem)

        ' The unit text is used only to pick the suffix below and never appears in the formula
        ' itself.
        Dim periodUnit As String = vwapwizard.ComboBox5.GetItemText(vwapwizard.ComboBox5.SelectedItem)

        ' The suffix is appended to the typed count: "5" with Intraday (minutes) gives "5M", and
        ' with Daily gives "5D". The item text must match one of the three strings exactly apart
        ' from letter case. Any other choice leaves the bare number with no suffix.
        Dim periodicity As String = vwapwizard.TextBox2.Text
        ' The three compared texts are distinct, so at most one branch runs. An unpicked unit box
        ' gives an empty string, which matches none of them.
        If periodUnit.ToUpper = "DAILY" Then
            periodicity = periodicity & "D"

        ElseIf periodUnit.ToUpper = "INTRADAY (MINUTES)" Then
            periodicity = periodicity & "M"

        ElseIf periodUnit.ToUpper = "INTRADAY (SECONDS)" Then
            ' With Intraday (seconds), a count of 30 becomes 30S.
            periodicity = periodicity & "S"
        End If

        ' The ticker goes between quotes exactly as typed, so it must not contain a double quote
        ' or the pasted formula will not parse.
        Dim ticker = vwapwizard.TextBox1.Text

        ' This is the same array clearing as in AdxRibbonButton360. This handler has no Try, so a
        ' failure here or in the paste leaves the handler as an exception.
        If ExcelApp.ActiveCell.HasArray Then
            ExcelApp.ActiveCell.CurrentArray.Clear()
        End If

        ' Example: ticker IBM, both pickers on 4 March 2016 in a US culture, hours 9 and 16,
        ' minutes 30 and 00, and count 5 with Intraday (minutes). These build
        ' =VWAPCalculator("IBM","3/4/2016 9:30","3/4/2016 16:00" ,"5M").
        My.Computer.Clipboard.SetText("=VWAPCalculator(" & Chr(34) & ticker & Chr(34) & "," & Chr(34) & startDate & " " & startHour & ":" & startMinute & Chr(34) & "," & Chr(34) & endDate _
        & " " & endHour & ":" & endMinute & Chr(34) & " ," & Chr(34) & periodicity & Chr(34) & ")")

        ' The order is the same as in AdxRibbonButton360. The paste must come after SetText and
        ' before Clear, because it reads the text that SetText placed.
        ExcelApp.ActiveCell.PasteSpecial(Excel.XlPasteType.xlPasteAll, Excel.XlPasteSpecialOperation.xlPasteSpecialOperationNone)
        ' If the paste throws, this Clear never runs, so the formula text stays on the clipboard
        ' along with the exception.
        My.Computer.Clipboard.Clear()

    End Sub

    Private Sub AdxRibbonButton835_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton835.OnClick
        ' Charm through Zomma are tied to buttons 830 to 837 out of numeric order: 835 Charm, 836
        ' Vanna, 830 Veta, 831 Vomma, 832 Color, 833 Speed, 834 Ultima and 837 Zomma. The measure
        ' name in each call, not the button number, decides what is requested.
        CopyRealtime("Charm", "O:AAPL\17A20\125 .0", False, "")
    End Sub

    Private Sub AdxRibbonButton836_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton836.OnClick
        CopyRealtime("Vanna", "O:AAPL\17A20\125 .0", False, "")
    End Sub

    Private Sub AdxRibbonButton830_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton830.OnClick
        CopyRealtime("Veta", "O:AAPL\17A20\125 .0", False, "")
    End Sub

    Private Sub AdxRibbonButton831_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton831.OnClick
        CopyRealtime("Vomma", "O:AAPL\17A20\125 .0", False, "")
    End Sub

    Private Sub AdxRibbonButton832_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton832.OnClick
        ' Color is spelled this way in the literal. Any other spelling would be passed as a
        ' different measure name.
        CopyRealtime("Color", "O:AAPL\17A20\125 .0", False, "")
    End Sub

    Private Sub AdxRibbonButton833_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton833.OnClick
        CopyRealtime("Speed", "O:AAPL\17A20\125 .0", False, "")
    End Sub

    Private Sub AdxRibbonButton834_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton834.OnClick
        CopyRealtime("Ultima", "O:AAPL\17A20\125 .0", False, "")
    End Sub

    Private Sub AdxRibbonButton837_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton837.OnClick
        ' This is the last of this run of fixed-contract sensitivity handlers. The option chain
        ' button that follows takes its ticker from the ribbon instead.
        CopyRealtime("Zomma", "O:AAPL\17A20\125 .0", False, "")
    End Sub

    ''' <summary>
    ''' The ticker comes from AdxRibbonEditBox1 at click time, not from a fixed string. Typing xyz
    ''' gives XYZ, then the quote-comma-quote separator, then ListType=Option Chain, another
    ''' separator, and the Expiration part, with no closing quote.
    ''' </summary>
    Private Sub AdxRibbonButton1208_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1208.OnClick
        Try

            ' The string opens and closes without a quote, so its three parts become separate
            ' quoted arguments only when one quote is added on each side. The ticker is
            ' upper-cased, and an empty edit box gives an empty first part. Any exception is
            ' swallowed, so a failed click writes nothing and shows nothing.
            createFunctionAndInputs("MNChains", AdxRibbonEditBox1.Text.ToUpper & Chr(34) & "," & Chr(34) & "ListType=Option Chain" & Chr(34) & "," & Chr(34) & "Expiration=01/2017")

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' This is the only CopyRealtime call in the class whose measure name contains a space.
    ''' </summary>
    Private Sub AdxRibbonButton1209_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1209.OnClick
        ' This button reaches implied volatility through CopyRealtime with the fixed contract.
        ' AdxRibbonButton360 instead pastes an ImpliedVol formula directly.
        CopyRealtime("Implied Volatility", "O:AAPL\17A20\125 .0", False, "")


    End Sub

    ''' <summary>
    ''' From here on, the groups differ only in the country string, and the caption still picks
    ''' the series.
    ''' </summary>
    Private Sub AdxRibbonButton51_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton51.OnClick
        ' In this group the country literal is the only argument that differs from the USA calls.
        ' A misspelt country would still be sent as written.
        HistoricalDataConstructor(AdxRibbonButton51.Caption, "Australia", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton56_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton56.OnClick
        HistoricalDataConstructor(AdxRibbonButton56.Caption, "Australia", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton57_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton57.OnClick
        HistoricalDataConstructor(AdxRibbonButton57.Caption, "Australia", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    ''' <summary>
    ''' Button numbers jump from 57 to 685 inside the Australia group. Membership of a group is set
    ''' by the country literal, not by the numbers.
    ''' </summary>
    Private Sub AdxRibbonButton685_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton685.OnClick
        HistoricalDataConstructor(AdxRibbonButton685.Caption, "Australia", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton686_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton686.OnClick
        HistoricalDataConstructor(AdxRibbonButton686.Caption, "Australia", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton687_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton687.OnClick
        HistoricalDataConstructor(AdxRibbonButton687.Caption, "Australia", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton688_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton688.OnClick
        HistoricalDataConstructor(AdxRibbonButton688.Caption, "Australia", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton689_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton689.OnClick
        HistoricalDataConstructor(AdxRibbonButton689.Caption, "Australia", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton690_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton690.OnClick
        HistoricalDataConstructor(AdxRibbonButton690.Caption, "Australia", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton691_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton691.OnClick
        HistoricalDataConstructor(AdxRibbonButton691.Caption, "Australia", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton692_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton692.OnClick
        HistoricalDataConstructor(AdxRibbonButton692.Caption, "Australia", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton693_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton693.OnClick
        HistoricalDataConstructor(AdxRibbonButton693.Caption, "Australia", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton694_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton694.OnClick
        HistoricalDataConstructor(AdxRibbonButton694.Caption, "Australia", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton695_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton695.OnClick
        ' This is the last Australia handler. The next number, 696, already belongs to Brazil.
        HistoricalDataConstructor(AdxRibbonButton695.Caption, "Australia", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton696_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton696.OnClick
        ' The Brazil group begins straight after the last Australia button, so the country changes
        ' at a number boundary that nothing else in the code marks.
        HistoricalDataConstructor(AdxRibbonButton696.Caption, "Brazil", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton697_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton697.OnClick
        HistoricalDataConstructor(AdxRibbonButton697.Caption, "Brazil", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton698_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton698.OnClick
        HistoricalDataConstructor(AdxRibbonButton698.Caption, "Brazil", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton699_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton699.OnClick
        HistoricalDataConstructor(AdxRibbonButton699.Caption, "Brazil", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton700_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton700.OnClick
        HistoricalDataConstructor(AdxRibbonButton700.Caption, "Brazil", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton701_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton701.OnClick
        HistoricalDataConstructor(AdxRibbonButton701.Caption, "Brazil", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton702_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton702.OnClick
        ' Same call shape as the other Brazil handlers: own caption, Brazil, shared start and end
        ' values, Yearly, and an empty final argument.
        HistoricalDataConstructor(AdxRibbonButton702.Caption, "Brazil", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton703_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton703.OnClick
        HistoricalDataConstructor(AdxRibbonButton703.Caption, "Brazil", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton704_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton704.OnClick
        HistoricalDataConstructor(AdxRibbonButton704.Caption, "Brazil", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton705_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton705.OnClick
        HistoricalDataConstructor(AdxRibbonButton705.Caption, "Brazil", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton706_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton706.OnClick
        HistoricalDataConstructor(AdxRibbonButton706.Caption, "Brazil", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton707_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton707.OnClick
        HistoricalDataConstructor(AdxRibbonButton707.Caption, "Brazil", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton708_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton708.OnClick
        HistoricalDataConstructor(AdxRibbonButton708.Caption, "Brazil", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub
    Private Sub AdxRibbonButton709_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton709.OnClick
        ' This is the last Brazil handler. Canada starts at the next number, 710.
        HistoricalDataConstructor(AdxRibbonButton709.Caption, "Brazil", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton710_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton710.OnClick
        ' The Canada group runs from 710 to 721 without gaps, each handler passing its own caption
        ' with the country Canada.
        HistoricalDataConstructor(AdxRibbonButton710.Caption, "Canada", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton711_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton711.OnClick
        HistoricalDataConstructor(AdxRibbonButton711.Caption, "Canada", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton712_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton712.OnClick
        HistoricalDataConstructor(AdxRibbonButton712.Caption, "Canada", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton713_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton713.OnClick
        HistoricalDataConstructor(AdxRibbonButton713.Caption, "Canada", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton714_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton714.OnClick
        HistoricalDataConstructor(AdxRibbonButton714.Caption, "Canada", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton715_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton715.OnClick
        HistoricalDataConstructor(AdxRibbonButton715.Caption, "Canada", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton716_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton716.OnClick
        ' Moving a button from one country to another means changing only the country literal in
        ' its handler; the caption and the other arguments stay as they are.
        HistoricalDataConstructor(AdxRibbonButton716.Caption, "Canada", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton717_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton717.OnClick
        HistoricalDataConstructor(AdxRibbonButton717.Caption, "Canada", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton718_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton718.OnClick
        HistoricalDataConstructor(AdxRibbonButton718.Caption, "Canada", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton719_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton719.OnClick
        HistoricalDataConstructor(AdxRibbonButton719.Caption, "Canada", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton720_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton720.OnClick
        HistoricalDataConstructor(AdxRibbonButton720.Caption, "Canada", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton721_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton721.OnClick
        ' This is the last handler in the class. A new country group would follow the same
        ' pattern: a Handles clause naming its button, that button's Caption, and its own country
        ' literal.
        HistoricalDataConstructor(AdxRibbonButton721.Caption, "Canada", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub


End Class
