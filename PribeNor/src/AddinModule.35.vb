Imports AddinExpress.MSO
Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    ''' <summary>
    ''' The button caption is passed as the first argument, so the caption text itself goes into the
    ''' formula. Renaming the button changes what is requested. Every button in this group asks for
    ''' a yearly series from fiveYearsAgo to todaysDate.
    ''' </summary>
    Private Sub AdxRibbonButton964_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton964.OnClick
        ' fiveYearsAgo and todaysDate are read when the button is clicked, so the window depends
        ' on what those shared values hold at that moment. The empty second and sixth arguments
        ' are passed to HistoricalDataConstructor as they stand.
        HistoricalDataConstructor(AdxRibbonButton964.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    ''' <summary>
    ''' Same call shape as button 964. These yearly handlers differ only in the caption they read
    ''' from their own button, so two buttons with equal captions would send identical requests.
    ''' </summary>
    Private Sub AdxRibbonButton965_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton965.OnClick
        HistoricalDataConstructor(AdxRibbonButton965.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton970_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton970.OnClick
        ' Each yearly handler names its own button in the caption reference, not the sender. A
        ' handler copied for a new button needs both its Handles clause and its caption reference
        ' changed, or the new button sends another button's caption.
        HistoricalDataConstructor(AdxRibbonButton970.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton971_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton971.OnClick
        HistoricalDataConstructor(AdxRibbonButton971.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton972_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton972.OnClick
        HistoricalDataConstructor(AdxRibbonButton972.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton973_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton973.OnClick
        HistoricalDataConstructor(AdxRibbonButton973.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton966_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton966.OnClick
        ' Handlers 966 to 969 come after 973 in this file. Their position has no effect, because
        ' each is tied to its button only by its Handles clause.
        HistoricalDataConstructor(AdxRibbonButton966.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton967_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton967.OnClick
        HistoricalDataConstructor(AdxRibbonButton967.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton968_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton968.OnClick
        HistoricalDataConstructor(AdxRibbonButton968.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton969_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton969.OnClick
        HistoricalDataConstructor(AdxRibbonButton969.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton974_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton974.OnClick
        HistoricalDataConstructor(AdxRibbonButton974.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton975_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton975.OnClick
        ' Like its neighbours, this handler reads nothing from the sheet. The request is built
        ' from the caption and the shared date values alone.
        HistoricalDataConstructor(AdxRibbonButton975.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton976_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton976.OnClick
        HistoricalDataConstructor(AdxRibbonButton976.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton977_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton977.OnClick
        HistoricalDataConstructor(AdxRibbonButton977.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton978_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton978.OnClick
        HistoricalDataConstructor(AdxRibbonButton978.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton979_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton979.OnClick
        HistoricalDataConstructor(AdxRibbonButton979.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton980_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton980.OnClick
        HistoricalDataConstructor(AdxRibbonButton980.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    Private Sub AdxRibbonButton981_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton981.OnClick
        ' Last of the yearly group. All eighteen handlers from 964 through 981 pass the same
        ' dates, frequency and empty arguments, and differ only in which caption they read.
        HistoricalDataConstructor(AdxRibbonButton981.Caption, "", fiveYearsAgo, todaysDate, "Yearly", "")
    End Sub

    ''' <summary>
    ''' Start and end are both todaysDate and the frequency is "N/A", so this report is requested
    ''' for the current date only, not for a range.
    ''' </summary>
    Private Sub AdxRibbonButton367_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton367.OnClick
        ' The first argument is a fixed string, not the caption. Renaming this button changes its
        ' label but not what it requests. The empty second and sixth arguments match those of the
        ' yearly buttons.
        HistoricalDataConstructor("CFTC COTR", "", todaysDate, todaysDate, "N/A", "")
    End Sub

    Private Sub AdxRibbonButton369_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton369.OnClick
        ' Differs from button 367 only in its fixed first argument. Both use todaysDate as start
        ' and end with the "N/A" frequency.
        HistoricalDataConstructor("ICE COTR", "", todaysDate, todaysDate, "N/A", "")
    End Sub

    Private Sub AdxRibbonButton358_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton358.OnClick
        ' The inner quote-comma-quote sequences split this text into four arguments. The text
        ' itself has no leading or trailing quote. With portName P it reads
        ' P","ListType=Portfolio","IncludeField=Holdings Base","IncludeField=Holdings Shares.
        portName = InputBox("Portfolio name:", "Import Your Portfolio")
        ' InputBox returns an empty string both when the user cancels and when the box is
        ' confirmed empty, and either case leaves here without building a formula. portName is not
        ' a local, so it keeps that empty value after the exit. A name made only of spaces is not
        ' empty and goes on into the formula.
        If String.IsNullOrEmpty(portName) Then Exit Sub
        ' MNChains is a fixed function name. Only the portfolio name at the start of the second
        ' argument comes from the user, and the three list options after it are always the same.
        createFunctionAndInputs("MNChains", portName + ControlChars.Quote + "," + ControlChars.Quote + "ListType=Portfolio" + ControlChars.Quote + "," + ControlChars.Quote + "IncludeField=Holdings Base" + ControlChars.Quote + "," + ControlChars.Quote + "IncludeField=Holdings Shares")
    End Sub

    ''' <summary>
    ''' As with the other request buttons, the sheet is not read here. The empty first argument and
    ''' the caption in the second position are what set this request apart from the yearly group.
    ''' </summary>
    Private Sub AdxRibbonButton462_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton462.OnClick
        ' Here the caption is the second argument, unlike the yearly buttons above, over a daily
        ' window from fiveDaysAgo to todaysDate.
        HistoricalDataConstructor("", AdxRibbonButton462.Caption, fiveDaysAgo, todaysDate, "Daily", "")
    End Sub

    ''' <summary>
    ''' Toggles a freeze argument on the live formula in the active cell. Merged cells are skipped
    ''' entirely. Array formulas, and cells whose formula lacks the case-sensitive text
    ''' RealtimeData, are left untouched.
    ''' </summary>
    Private Sub AdxRibbonButton366_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean)
        ' This test sits before the Try, so only the steps from reading the formula onward fall
        ' under the empty Catch. Only the active cell is examined, and any other cells in the
        ' selection are never read or changed.
        If Not ExcelApp.ActiveCell.MergeCells Then
            Dim formula As String
            Dim freeze As String
            ' The quotes are part of the search text, so an unquoted FREEZE=TRUE in the formula
            ' does not count as present. For example, =RealtimeData("A","freeze=true") upper-cases
            ' to text that contains "FREEZE=TRUE" with its quotes, so the removal branch is taken.
            freeze = ControlChars.Quote & "FREEZE=TRUE" & ControlChars.Quote
            Try
                ' Formula gives the cell's formula text, or its constant as text, and an empty
                ' string for an empty cell. An exception here, or in the clipboard and paste steps
                ' below, ends in the empty Catch with no message. Steps already done before the
                ' exception are not undone.
                formula = ExcelApp.ActiveCell.Formula.ToString
                ' The freeze check upper-cases the formula and compares it with the quoted
                ' FREEZE=TRUE, so any letter case of an existing freeze argument counts as
                ' present. The Length > 1 test keeps empty cells, which give an empty formula
                ' string, out of both branches.
                If formula.Length > 1 And formula.Contains("RealtimeData") And Not formula.ToUpper.Contains(freeze) And Not ExcelApp.ActiveCell.HasArray Then
                    ' Both conditions repeat the Length, RealtimeData and HasArray tests and
                    ' differ only in the freeze test. At most one branch runs per click.
                    Dim strFunction As String
                    ' Drops the final character, taken to be the closing parenthesis, so the new
                    ' argument goes inside the call. For example, =RealtimeData("A","B") becomes
                    ' =RealtimeData("A","B","Freeze=True").
                    strFunction = formula.Substring(0, formula.Length - 1)
                    ' The new formula reaches the cell through the clipboard and PasteSpecial, not
                    ' by assigning Formula. Whatever the user had on the clipboard is overwritten
                    ' here and cleared after the paste.
                    My.Computer.Clipboard.SetText(strFunction & "," & ControlChars.Quote & "Freeze=True" & ControlChars.Quote & ")")
                    ' The paste goes to the active cell, the same cell whose formula was read
                    ' above, so the built formula replaces the one it was made from.
                    ExcelApp.ActiveCell.PasteSpecial(Excel.XlPasteType.xlPasteAll, Excel.XlPasteSpecialOperation.xlPasteSpecialOperationNone)
                    ' If PasteSpecial throws, control jumps to the Catch and this Clear is
                    ' skipped, so the built formula text stays on the clipboard.
                    My.Computer.Clipboard.Clear()
                ElseIf formula.Length > 1 And formula.Contains("RealtimeData") And formula.ToUpper.Contains(freeze) And Not ExcelApp.ActiveCell.HasArray Then
                    ' This branch runs only when the freeze text is already present. That makes
                    ' the button a toggle: one click adds the argument and the next removes it.
                    Dim strFunction As String
                    ' Removal assumes the formula ends exactly with ,"Freeze=True"). That tail is
                    ' 15 characters: comma, quote, 11 letters, quote, parenthesis. The closing
                    ' parenthesis is added back on the next step. The detection step ignores case,
                    ' but this cut does not check what it removes. If the freeze argument is
                    ' written another way or is not last, other characters of the formula are
                    ' lost.
                    strFunction = formula.Substring(0, formula.Length - 15)
                    ' For example, =RealtimeData("A","B","Freeze=True") loses its last 15
                    ' characters to leave =RealtimeData("A","B". Adding the parenthesis back gives
                    ' =RealtimeData("A","B"), the formula as it stood before the add branch ran.
                    My.Computer.Clipboard.SetText(strFunction & ")")
                    ExcelApp.ActiveCell.PasteSpecial(Excel.XlPasteType.xlPasteAll, Excel.XlPasteSpecialOperation.xlPasteSpecialOperationNone)
                    ' Same clipboard sequence as the add branch: set the text, paste into the
                    ' active cell, then clear. Whatever the user had on the clipboard before is
                    ' gone after either branch completes.
                    My.Computer.Clipboard.Clear()
                End If
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' The caption goes in the second position with an empty first argument, the same layout as
    ''' button 462. Here the frequency is Quarterly and neither date is a shared date value.
    ''' </summary>
    Private Sub AdxRibbonButton997_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton997.OnClick
        ' Both dates are "N/A" for this quarterly request, so no date range is sent with the
        ' caption field.
        HistoricalDataConstructor("", AdxRibbonButton997.Caption, "N/A", "N/A", "Quarterly", "")
    End Sub

    ''' <summary>
    ''' Check boxes 1 and 5 mirror each other: whichever is clicked, the partner is set to the same
    ''' state. The same pairing holds for 2/6, 3/7, 4/8, 9/10 and 12/13. Changing one side of a pair
    ''' means changing both handlers.
    ''' </summary>
    Private Sub AdxRibbonCheckBox1_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonCheckBox1.OnClick
        ' The partner box is written only when the two boxes disagree, so a click that leaves them
        ' equal sets nothing. For example, checking box 1 while 5 is clear sets 5, and clearing 1
        ' while 5 is checked clears 5. The state comes from the Pressed property of box 1, not
        ' from the pressed parameter.
        If AdxRibbonCheckBox5.Pressed = False And AdxRibbonCheckBox1.Pressed = True Then
            AdxRibbonCheckBox5.Pressed = True
        ElseIf AdxRibbonCheckBox5.Pressed = True And AdxRibbonCheckBox1.Pressed = False Then
            AdxRibbonCheckBox5.Pressed = False
        End If

        ' Only the uncheck direction is handled here. Checking box 1 never turns 11 on, even when
        ' 4, 5 and 8 are already on.
        If AdxRibbonCheckBox11.Pressed = True And AdxRibbonCheckBox1.Pressed = False Then
            ' Because 1 and 5 are partners, clearing either one clears box 11, through this test
            ' or the matching test in the box 5 handler.
            AdxRibbonCheckBox11.Pressed = False
        End If

        ' CheckMark runs last in every check box handler, so it sees the paired and master boxes
        ' already brought into line.
        CheckMark()
    End Sub

    ''' <summary>
    ''' Boxes 2 and 6 have no link to master box 11. This handler and the box 6 handler only keep
    ''' the pair equal before CheckMark.
    ''' </summary>
    Private Sub AdxRibbonCheckBox2_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonCheckBox2.OnClick
        If AdxRibbonCheckBox6.Pressed = False And AdxRibbonCheckBox2.Pressed = True Then
            AdxRibbonCheckBox6.Pressed = True
        ElseIf AdxRibbonCheckBox6.Pressed = True And AdxRibbonCheckBox2.Pressed = False Then
            AdxRibbonCheckBox6.Pressed = False
        End If
        ' CheckMark runs whether or not box 6 was changed, so it also runs on a click that leaves
        ' the pair as it was.
        CheckMark()
    End Sub

    ''' <summary>
    ''' Boxes 3 and 7 follow the same rule as 2 and 6, with no master box involved.
    ''' </summary>
    Private Sub AdxRibbonCheckBox3_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonCheckBox3.OnClick
        If AdxRibbonCheckBox7.Pressed = False And AdxRibbonCheckBox3.Pressed = True Then
            AdxRibbonCheckBox7.Pressed = True
        ElseIf AdxRibbonCheckBox7.Pressed = True And AdxRibbonCheckBox3.Pressed = False Then
            AdxRibbonCheckBox7.Pressed = False
        End If
        CheckMark()
    End Sub

    ''' <summary>
    ''' Box 4 pairs with 8, and like 1 and 5 it is one of the four boxes that box 11 switches on.
    ''' </summary>
    Private Sub AdxRibbonCheckBox4_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonCheckBox4.OnClick
        If AdxRibbonCheckBox8.Pressed = False And AdxRibbonCheckBox4.Pressed = True Then
            AdxRibbonCheckBox8.Pressed = True
        ElseIf AdxRibbonCheckBox8.Pressed = True And AdxRibbonCheckBox4.Pressed = False Then
            AdxRibbonCheckBox8.Pressed = False
        End If

        ' Clearing box 4 clears 11 even while 1, 5 and 8 stay checked. Checking box 4 never turns
        ' 11 back on.
        If AdxRibbonCheckBox11.Pressed = True And AdxRibbonCheckBox4.Pressed = False Then
            AdxRibbonCheckBox11.Pressed = False
        End If
        CheckMark()
    End Sub

    ''' <summary>
    ''' Mirror of the box 1 handler with the roles swapped, so the pair ends equal whichever of the
    ''' two is clicked.
    ''' </summary>
    Private Sub AdxRibbonCheckBox5_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonCheckBox5.OnClick
        If AdxRibbonCheckBox1.Pressed = False And AdxRibbonCheckBox5.Pressed = True Then
            AdxRibbonCheckBox1.Pressed = True
        ElseIf AdxRibbonCheckBox1.Pressed = True And AdxRibbonCheckBox5.Pressed = False Then
            AdxRibbonCheckBox1.Pressed = False
        End If

        ' The master rule is repeated here because a click on box 5 runs only this handler, not
        ' the box 1 handler.
        If AdxRibbonCheckBox11.Pressed = True And AdxRibbonCheckBox5.Pressed = False Then
            AdxRibbonCheckBox11.Pressed = False
        End If

        CheckMark()
    End Sub

    ''' <summary>
    ''' Mirror of the box 2 handler. Boxes 2 and 6 end equal after a click on either.
    ''' </summary>
    Private Sub AdxRibbonCheckBox6_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonCheckBox6.OnClick
        If AdxRibbonCheckBox2.Pressed = False And AdxRibbonCheckBox6.Pressed = True Then
            AdxRibbonCheckBox2.Pressed = True
        ElseIf AdxRibbonCheckBox2.Pressed = True And AdxRibbonCheckBox6.Pressed = False Then
            AdxRibbonCheckBox2.Pressed = False
        End If
        CheckMark()

    End Sub

    ''' <summary>
    ''' Mirror of the box 3 handler, with no master rule because box 7 is outside the box 11 group.
    ''' </summary>
    Private Sub AdxRibbonCheckBox7_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonCheckBox7.OnClick
        If AdxRibbonCheckBox3.Pressed = False And AdxRibbonCheckBox7.Pressed = True Then
            AdxRibbonCheckBox3.Pressed = True
        ElseIf AdxRibbonCheckBox3.Pressed = True And AdxRibbonCheckBox7.Pressed = False Then
            AdxRibbonCheckBox3.Pressed = False
        End If
        CheckMark()
    End Sub

    ''' <summary>
    ''' Mirror of the box 4 handler.
    ''' </summary>
    Private Sub AdxRibbonCheckBox8_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonCheckBox8.OnClick
        If AdxRibbonCheckBox4.Pressed = False And AdxRibbonCheckBox8.Pressed = True Then
            AdxRibbonCheckBox4.Pressed = True
        ElseIf AdxRibbonCheckBox4.Pressed = True And AdxRibbonCheckBox8.Pressed = False Then
            AdxRibbonCheckBox4.Pressed = False
        End If

        ' Same master rule as for boxes 1, 4 and 5. Clearing any one of the four clears box 11.
        If AdxRibbonCheckBox11.Pressed = True And AdxRibbonCheckBox8.Pressed = False Then
            AdxRibbonCheckBox11.Pressed = False
        End If
        CheckMark()
    End Sub

    ''' <summary>
    ''' Boxes 9 and 10 form a pair of their own, outside the box 11 group.
    ''' </summary>
    Private Sub AdxRibbonCheckBox9_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonCheckBox9.OnClick
        If AdxRibbonCheckBox10.Pressed = False And AdxRibbonCheckBox9.Pressed = True Then
            AdxRibbonCheckBox10.Pressed = True
        ElseIf AdxRibbonCheckBox10.Pressed = True And AdxRibbonCheckBox9.Pressed = False Then
            AdxRibbonCheckBox10.Pressed = False
        End If
        CheckMark()
    End Sub

    ''' <summary>
    ''' Mirror of the box 9 handler.
    ''' </summary>
    Private Sub AdxRibbonCheckBox10_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonCheckBox10.OnClick
        If AdxRibbonCheckBox9.Pressed = False And AdxRibbonCheckBox10.Pressed = True Then
            AdxRibbonCheckBox9.Pressed = True
        ElseIf AdxRibbonCheckBox9.Pressed = True And AdxRibbonCheckBox10.Pressed = False Then
            AdxRibbonCheckBox9.Pressed = False
        End If
        CheckMark()
    End Sub

    ''' <summary>
    ''' Check box 11 is a master for boxes 1, 4, 5 and 8. Checking it turns all four on. Unchecking
    ''' it changes none of them. Unchecking any of those four turns 11 off again, in the handlers
    ''' for 1, 4, 5 and 8.
    ''' </summary>
    Private Sub AdxRibbonCheckBox11_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonCheckBox11.OnClick
        ' For example, with every box clear, checking 11 sets 1, 4, 5 and 8. Because 1/5 and 4/8
        ' are partner pairs, both pairs stay equal without any pair logic running.
        If AdxRibbonCheckBox11.Pressed = True Then
            ' The four boxes are set directly here, not through their click handlers, so the pair
            ' and master tests in those handlers do not run.
            AdxRibbonCheckBox1.Pressed = True
            AdxRibbonCheckBox4.Pressed = True
            AdxRibbonCheckBox5.Pressed = True
            AdxRibbonCheckBox8.Pressed = True
        End If
        ' CheckMark runs even when 11 is being cleared, though that click changes no other box.
        CheckMark()
    End Sub

    Private Sub AdxRibbonButton1000_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1000.OnClick
        ' Each click creates a new window shown non-modally, so repeated clicks open several
        ' OptionalArgs windows side by side. Button 999 behaves the same way.
        Dim optForm As OptionalArgs = New OptionalArgs
        ' Show returns at once and optForm is a local, so this handler keeps no reference to the
        ' window after it returns.
        optForm.Show()
    End Sub

    Private Sub AdxRibbonButton999_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton999.OnClick
        ' Same as button 1000: each click makes a fresh OptionalArgs instance.
        Dim optForm As OptionalArgs = New OptionalArgs
        optForm.Show()
    End Sub

    Private Sub AdxRibbonButton1001_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1001.OnClick
        ' The extra argument text starts with its own comma and carries its own quotes, so it can
        ' be appended as a further argument as it stands. Dropping the leading comma would join it
        ' onto the previous argument.
        ' The field "Low" pairs with Find=DateOfLow. The High button below uses the same
        ' five-month daily window with the matching field.
        HistoricalDataConstructor("", "Low", fiveMonthsAgo, todaysDate, "Daily", ",""Find=DateOfLow""")
    End Sub

    Private Sub AdxRibbonButton1002_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1002.OnClick
        ' The doubled quotes in the literal each stand for one quote, so the text passed is
        ' ,"Find=DateOfHigh" with its leading comma. The dates are fiveMonthsAgo and todaysDate
        ' with a Daily frequency, as for the Low button.
        HistoricalDataConstructor("", "High", fiveMonthsAgo, todaysDate, "Daily", ",""Find=DateOfHigh""")
    End Sub


    Private Sub AdxRibbonButton1003_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1003.OnClick
        ' The general corporate-action button passes an empty field. Each button after it passes
        ' its own caption, all over one year ending today.
        HistoricalDataConstructor("", "", oneYearAgo, todaysDate, "Corporate Action", "")
    End Sub

    ''' <summary>
    ''' Every handler from 1004 through 1043 makes this same call and differs only in the caption it
    ''' reads, so those forty buttons are set apart by their captions alone.
    ''' </summary>
    Private Sub AdxRibbonButton1004_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1004.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1004.Caption, oneYearAgo, todaysDate, "Corporate Action", "")
    End Sub

    Private Sub AdxRibbonButton1005_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1005.OnClick
        ' The caption is read from this handler's own button. A handler copied for a new button
        ' must have that reference changed as well as its Handles clause.
        HistoricalDataConstructor("", AdxRibbonButton1005.Caption, oneYearAgo, todaysDate, "Corporate Action", "")
    End Sub

    Private Sub AdxRibbonButton1006_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1006.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1006.Caption, oneYearAgo, todaysDate, "Corporate Action", "")
    End Sub

    Private Sub AdxRibbonButton1007_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1007.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1007.Caption, oneYearAgo, todaysDate, "Corporate Action", "")
    End Sub

    Private Sub AdxRibbonButton1008_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1008.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1008.Caption, oneYearAgo, todaysDate, "Corporate Action", "")
    End Sub

    Private Sub AdxRibbonButton1009_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1009.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1009.Caption, oneYearAgo, todaysDate, "Corporate Action", "")
    End Sub

    Private Sub AdxRibbonButton1010_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1010.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1010.Caption, oneYearAgo, todaysDate, "Corporate Action", "")
    End Sub

    Private Sub AdxRibbonButton1011_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1011.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1011.Caption, oneYearAgo, todaysDate, "Corporate Action", "")
    End Sub

    Private Sub AdxRibbonButton1012_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1012.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1012.Caption, oneYearAgo, todaysDate, "Corporate Action", "")
    End Sub

    Private Sub AdxRibbonButton1013_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1013.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1013.Caption, oneYearAgo, todaysDate, "Corporate Action", "")

    End Sub

    Private Sub AdxRibbonButton1014_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1014.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1014.Caption, oneYearAgo, todaysDate, "Corporate Action", "")

    End Sub

    Private Sub AdxRibbonButton1015_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1015.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1015.Caption, oneYearAgo, todaysDate, "Corporate Action", "")

    End Sub

    Private Sub AdxRibbonButton1016_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1016.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1016.Caption, oneYearAgo, todaysDate, "Corporate Action", "")

    End Sub

    Private Sub AdxRibbonButton1017_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1017.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1017.Caption, oneYearAgo, todaysDate, "Corporate Action", "")

    End Sub

    Private Sub AdxRibbonButton1018_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1018.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1018.Caption, oneYearAgo, todaysDate, "Corporate Action", "")

    End Sub

    Private Sub AdxRibbonButton1019_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1019.OnClick
        ' Like every corporate-action handler, the dates are oneYearAgo and todaysDate, read when
        ' the button is clicked.
        HistoricalDataConstructor("", AdxRibbonButton1019.Caption, oneYearAgo, todaysDate, "Corporate Action", "")

    End Sub

    Private Sub AdxRibbonButton1020_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1020.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1020.Caption, oneYearAgo, todaysDate, "Corporate Action", "")

    End Sub

    Private Sub AdxRibbonButton1021_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1021.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1021.Caption, oneYearAgo, todaysDate, "Corporate Action", "")

    End Sub

    Private Sub AdxRibbonButton1022_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1022.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1022.Caption, oneYearAgo, todaysDate, "Corporate Action", "")

    End Sub

    Private Sub AdxRibbonButton1023_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1023.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1023.Caption, oneYearAgo, todaysDate, "Corporate Action", "")

    End Sub

    Private Sub AdxRibbonButton1024_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1024.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1024.Caption, oneYearAgo, todaysDate, "Corporate Action", "")

    End Sub

    Private Sub AdxRibbonButton1025_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1025.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1025.Caption, oneYearAgo, todaysDate, "Corporate Action", "")

    End Sub

    Private Sub AdxRibbonButton1026_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1026.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1026.Caption, oneYearAgo, todaysDate, "Corporate Action", "")

    End Sub

    Private Sub AdxRibbonButton1027_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1027.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1027.Caption, oneYearAgo, todaysDate, "Corporate Action", "")

    End Sub

    Private Sub AdxRibbonButton1028_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1028.OnClick
        ' Renaming this button changes the field it requests, because the caption is sent as the
        ' field argument.
        HistoricalDataConstructor("", AdxRibbonButton1028.Caption, oneYearAgo, todaysDate, "Corporate Action", "")

    End Sub

    Private Sub AdxRibbonButton1029_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1029.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1029.Caption, oneYearAgo, todaysDate, "Corporate Action", "")

    End Sub

    Private Sub AdxRibbonButton1030_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1030.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1030.Caption, oneYearAgo, todaysDate, "Corporate Action", "")

    End Sub

    Private Sub AdxRibbonButton1031_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1031.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1031.Caption, oneYearAgo, todaysDate, "Corporate Action", "")

    End Sub

    Private Sub AdxRibbonButton1032_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1032.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1032.Caption, oneYearAgo, todaysDate, "Corporate Action", "")

    End Sub

    Private Sub AdxRibbonButton1033_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1033.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1033.Caption, oneYearAgo, todaysDate, "Corporate Action", "")

    End Sub

    Private Sub AdxRibbonButton1034_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1034.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1034.Caption, oneYearAgo, todaysDate, "Corporate Action", "")

    End Sub

    Private Sub AdxRibbonButton1035_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1035.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1035.Caption, oneYearAgo, todaysDate, "Corporate Action", "")

    End Sub

    Private Sub AdxRibbonButton1036_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1036.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1036.Caption, oneYearAgo, todaysDate, "Corporate Action", "")

    End Sub

    Private Sub AdxRibbonButton1037_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1037.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1037.Caption, oneYearAgo, todaysDate, "Corporate Action", "")

    End Sub

    Private Sub AdxRibbonButton1038_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1038.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1038.Caption, oneYearAgo, todaysDate, "Corporate Action", "")

    End Sub

    Private Sub AdxRibbonButton1039_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1039.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1039.Caption, oneYearAgo, todaysDate, "Corporate Action", "")

    End Sub

    Private Sub AdxRibbonButton1040_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1040.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1040.Caption, oneYearAgo, todaysDate, "Corporate Action", "")

    End Sub

    Private Sub AdxRibbonButton1041_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1041.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1041.Caption, oneYearAgo, todaysDate, "Corporate Action", "")

    End Sub

    Private Sub AdxRibbonButton1042_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1042.OnClick
        HistoricalDataConstructor("", AdxRibbonButton1042.Caption, oneYearAgo, todaysDate, "Corporate Action", "")

    End Sub

    Private Sub AdxRibbonButton1043_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1043.OnClick
        ' Last of the captioned corporate-action handlers, with the same call shape as button
        ' 1004.
        HistoricalDataConstructor("", AdxRibbonButton1043.Caption, oneYearAgo, todaysDate, "Corporate Action", "")

    End Sub

    Private Sub AdxRibbonButton362_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton362.OnClick
        ' Both valuation buttons use the same fixed option symbol and differ only in the model
        ' name passed to CopyRealtime.
        CopyRealtime("black scholes theoretical value", "O:AAPL\17A20\125 .0", False, "")
    End Sub

    Private Sub AdxRibbonButton1044_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1044.OnClick
        ' Uses the same symbol, the same False flag and the same empty last argument as button
        ' 362. Only the model text in the first argument differs, so a change to the symbol must
        ' be made in both handlers.
        CopyRealtime("binomial tree theoretical value", "O:AAPL\17A20\125 .0", False, "")
    End Sub

    Private Sub AdxRibbonCheckBox12_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonCheckBox12.OnClick
        ' Boxes 12 and 13 form a pair outside the box 11 group. Box 13 is written only when the
        ' two disagree.
        If AdxRibbonCheckBox13.Pressed = False And AdxRibbonCheckBox12.Pressed = True Then
            AdxRibbonCheckBox13.Pressed = True
        ElseIf AdxRibbonCheckBox13.Pressed = True And AdxRibbonCheckBox12.Pressed = False Then
            AdxRibbonCheckBox13.Pressed = False
        End If
        CheckMark()
    End Sub

    Private Sub AdxRibbonCheckBox13_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonCheckBox13.OnClick
        ' Mirror of the box 12 handler, so the pair ends equal whichever box is clicked.
        If AdxRibbonCheckBox12.Pressed = False And AdxRibbonCheckBox13.Pressed = True Then
            AdxRibbonCheckBox12.Pressed = True
        ElseIf AdxRibbonCheckBox12.Pressed = True And AdxRibbonCheckBox13.Pressed = False Then
            AdxRibbonCheckBox12.Pressed = False
        End If
        CheckMark()
    End Sub

    Private Sub AdxRibbonEditBox1_OnChange(sender As Object, Control As AddinExpress.MSO.IRibbonControl, text As String) Handles AdxRibbonEditBox1.OnChange
        ' The text is read from the control rather than from the text parameter. It is stored in
        ' inputName before changeText is called.
        inputName = AdxRibbonEditBox1.Text
        ' The text is kept in inputName, so it outlasts this event and is still available after
        ' the handler returns.
        changeText(inputName)
    End Sub


    Private Sub AdxRibbonButton1050_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1050.OnClick
        ' An empty string is passed here, while the buttons that follow pass their own captions to
        ' MarketCreator.
        MarketCreator("")
    End Sub

    Private Sub AdxRibbonButton1051_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1051.OnClick
        ' A caption is passed here, not a fixed string, so renaming any of buttons 1051 to 1059
        ' changes what MarketCreator receives.
        MarketCreator(AdxRibbonButton1051.Caption)
    End Sub

    Private Sub AdxRibbonButton1052_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1052.OnClick
        MarketCreator(AdxRibbonButton1052.Caption)
    End Sub

    Private Sub AdxRibbonButton1053_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1053.OnClick
        MarketCreator(AdxRibbonButton1053.Caption)
    End Sub

    Private Sub AdxRibbonButton1054_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1054.OnClick
        MarketCreator(AdxRibbonButton1054.Caption)
    End Sub

    Private Sub AdxRibbonButton1055_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1055.OnClick
        MarketCreator(AdxRibbonButton1055.Caption)
    End Sub

    Private Sub AdxRibbonButton1056_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1056.OnClick
        MarketCreator(AdxRibbonButton1056.Caption)
    End Sub

    Private Sub AdxRibbonButton1057_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1057.OnClick
        MarketCreator(AdxRibbonButton1057.Caption)
    End Sub

    Private Sub AdxRibbonButton1058_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1058.OnClick
        MarketCreator(AdxRibbonButton1058.Caption)
    End Sub

    Private Sub AdxRibbonButton1059_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1059.OnClick
        ' Last of the nine captioned MarketCreator buttons. Each passes only its own caption.
        MarketCreator(AdxRibbonButton1059.Caption)
    End Sub


    ''' <summary>
    ''' This handler only reads industry and never sets it.
    ''' </summary>
    Private Sub AdxRibbonButton1060_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1060.OnClick
        ' This button uses the current value of the industry field instead of a caption, so its
        ' result depends on whatever industry holds when clicked.
        MarketCreator(industry)
    End Sub

End Class
