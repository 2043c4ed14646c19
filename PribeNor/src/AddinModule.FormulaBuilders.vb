Imports AddinExpress.MSO

Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    ' Dates set in the Ribbon Options dialog. Empty means the caller's dates are used.
    Public uiInputStart As String = ""
    Public uiInputEnd As String = ""
    ' Portfolio name asked for by "Import Your Portfolio".
    Public portName As String = ""
    Public inputName As String = ""
    Public industry As String = ""
    Public currentAssetClass As String = ""

    ''Constructor Functions''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public Sub HistoricalDataConstructor(ByVal tick As String, ByVal field As String, ByVal startDate As String, ByVal endDate As String, ByVal frequency As String, ByVal optionalArgs As String)
        ''Gather Inputs'''''''''''''''''''''''''''''''''''''''''''''
        If Not String.IsNullOrEmpty(uiInputStart) Then
            ' Each override applies on its own, so a start date set in the dialog with no end date
            ' still keeps the caller's end date.
            startDate = uiInputStart
        End If

        If Not String.IsNullOrEmpty(uiInputEnd) Then
            endDate = uiInputEnd
        End If

        ' Option fragments start empty so unpressed boxes add nothing; pressed ones begin with a
        ' comma because they follow the frequency argument directly.
        Dim constructor As String = ""
        Dim removeDates As String = ""
        Dim reverse As String = ""
        Dim transpose As String = ""
        Dim removeHeaders As String = ""
        Dim formulaStart As String = ""
        Dim formulaEnd As String = ""

        ''Create constructor string'''''''''''''''''''''''''''''''
        Try
            ' For a merged active cell the formula stays empty; Clipboard.SetText rejects empty
            ' text, so the catch below is reached and nothing is pasted.
            If Not ExcelApp.ActiveCell.MergeCells Then
                ' Excel won't let part of an array formula be overwritten, so the whole array
                ' containing the active cell is cleared first.
                If ExcelApp.ActiveCell.HasArray Then
                    ExcelApp.ActiveCell.CurrentArray.Clear()
                End If

                ' Each pressed box adds one quoted Name=TRUE argument, always in the order dates,
                ' reverse, transpose, headers, whatever order the boxes were pressed in.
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

                ' Box 11 reassigns the same two fragments, so pressing it together with box 1 or 4
                ' still yields one copy of each, and it wraps the call in VALUE; with boxes 11 and
                ' 2 pressed the formula ends in
                ' "Yearly","RemoveDates=TRUE","Reverse=TRUE","RemoveHeaders=TRUE")).
                If AdxRibbonCheckBox11.Pressed = True Then
                    removeDates = ",""RemoveDates=TRUE"""
                    removeHeaders = ",""RemoveHeaders=TRUE"""
                    formulaStart = "VALUE("
                    formulaEnd = ")"
                End If

                ' optionalArgs is appended raw: it starts with a comma and carries its own quotes.
                constructor = "=" & formulaStart & "HistoricalData(""" & tickOrDefault(tick) & """,""" & field & """,""" & startDate & """,""" & endDate & """,""" & frequency & """" & optionalArgs & removeDates & reverse & transpose & removeHeaders & ")" & formulaEnd
            End If
            ' The formula text is put on the clipboard and pasted into the active cell, replacing
            ' whatever the user had copied before.
            My.Computer.Clipboard.SetText(constructor)
            ExcelApp.ActiveCell.PasteSpecial(XlPasteType.xlPasteAll, XlPasteSpecialOperation.xlPasteSpecialOperationNone)
            ' Clearing runs only after a successful paste; if PasteSpecial throws, the formula
            ' text stays on the clipboard.
            My.Computer.Clipboard.Clear()
        Catch ex As Exception
        End Try
    End Sub

    ''Real Time Functions''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public Sub CopyRealtime(ByVal field As String, ByVal tick As String, ByVal flag As Boolean, ByVal optionalArgs As String)
        ' Unlike HistoricalDataConstructor, field comes before tick in the parameters while the
        ' formula still puts the tick first, and no date override applies here.
        Dim constructor As String = ""
        Dim reportType As String = ""
        Dim unit As String = ""

        Try
            If Not ExcelApp.ActiveCell.MergeCells Then
                If ExcelApp.ActiveCell.HasArray Then
                    ExcelApp.ActiveCell.CurrentArray.Clear()
                End If

                ' Boxes 9 and 13 mirror 10 and 12, so only 10 and 12 are read.
                If AdxRibbonCheckBox10.Pressed = True Then
                    reportType = ",""ReturnReportType=TRUE"""
                End If

                If AdxRibbonCheckBox12.Pressed = True Then
                    unit = ",""ReturnUnit=TRUE"""
                End If

                ' With an empty tick and edit box, field Last and box 12 pressed, this builds
                ' =RealtimeData("AAPL","Last","ReturnUnit=TRUE").
                constructor = "=RealtimeData(""" & tickOrDefault(tick) & """,""" & field & """" & optionalArgs & reportType & unit & ")"
            End If
            ' Same clipboard path and merged-cell behaviour as HistoricalDataConstructor.
            My.Computer.Clipboard.SetText(constructor)
            ExcelApp.ActiveCell.PasteSpecial(XlPasteType.xlPasteAll, XlPasteSpecialOperation.xlPasteSpecialOperationNone)
            My.Computer.Clipboard.Clear()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>The tick given, else the edit box's symbol upper-cased, else AAPL.</summary>
    Private Function tickOrDefault(ByVal tick As String) As String
        ' A caller's tick is used as given, even in lower case, and wins over anything typed in
        ' the edit box; only the edit box text is upper-cased, so msft becomes MSFT.
        If Not String.IsNullOrEmpty(tick) Then Return tick
        If String.IsNullOrEmpty(AdxRibbonEditBox1.Text) Then Return "AAPL"
        Return AdxRibbonEditBox1.Text.ToUpper
    End Function

    ''List Functions'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public Sub createFunctionAndInputs(ByVal functionName As String, ByVal inputs As String)
        ' Empty inputs still yield one empty quoted argument, e.g. =MNChains("").
        Dim constructor As String = ""
        Try
            If Not ExcelApp.ActiveCell.MergeCells Then
                If ExcelApp.ActiveCell.HasArray Then
                    ExcelApp.ActiveCell.CurrentArray.Clear()
                End If
                ' inputs holds its arguments joined by "," with no quote at either end, so one
                ' pair of quotes around it makes every argument quoted.
                constructor = "=" & functionName & "(""" & inputs & """)"
            End If
            ' Shares the clipboard path, merged-cell behaviour and swallowed errors of the other
            ' builders.
            My.Computer.Clipboard.SetText(constructor)
            ExcelApp.ActiveCell.PasteSpecial(XlPasteType.xlPasteAll, XlPasteSpecialOperation.xlPasteSpecialOperationNone)
            My.Computer.Clipboard.Clear()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub screener(ByVal caption As String)
        ' The screen named by the caption, e.g. =MNChains("RSI Oversold","ListType=Stock Screener").
        createFunctionAndInputs("MNChains", caption & """,""ListType=Stock Screener")
    End Sub

    ''Ribbon State''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Sub CheckMark()
        ' Each options menu shows ImageList4 while any of its boxes is pressed, ImageList3 otherwise.
        SetOptionsIcon(AdxRibbonMenu64, AdxRibbonCheckBox1.Pressed Or AdxRibbonCheckBox2.Pressed Or AdxRibbonCheckBox3.Pressed _
            Or AdxRibbonCheckBox4.Pressed Or AdxRibbonCheckBox11.Pressed)
        SetOptionsIcon(AdxRibbonMenu89, AdxRibbonCheckBox5.Pressed Or AdxRibbonCheckBox6.Pressed Or AdxRibbonCheckBox7.Pressed _
            Or AdxRibbonCheckBox8.Pressed)
        SetOptionsIcon(AdxRibbonMenu88, AdxRibbonCheckBox9.Pressed Or AdxRibbonCheckBox13.Pressed)
        SetOptionsIcon(AdxRibbonMenu90, AdxRibbonCheckBox10.Pressed Or AdxRibbonCheckBox12.Pressed)
    End Sub

    ''' <summary>
    ''' Image is set to 0 after each list swap so the menu always shows the first image of the
    ''' chosen list.
    ''' </summary>
    Private Sub SetOptionsIcon(ByVal menu As ADXRibbonMenu, ByVal anyPressed As Boolean)
        If anyPressed Then
            menu.ImageList = ImageList4
            menu.Image = 0
            menu.ImageTransparentColor = Color.White
        Else : menu.ImageList = ImageList3
            menu.Image = 0
            menu.ImageTransparentColor = Color.LightGray
        End If
    End Sub

    ''' <summary>
    ''' Moves the selection relative to the active cell, e.g. (1, 0) selects the cell one row below;
    ''' negative offsets move up or left.
    ''' </summary>
    Public Sub moveAway(ByVal rowOffset As Integer, ByVal columnOffset As Integer)
        Try
            ' An offset past the sheet edge throws, which is swallowed, leaving the selection
            ' where it was.
            ExcelApp.ActiveCell.Offset(rowOffset, columnOffset).Select()
        Catch ex As Exception
        End Try
    End Sub

End Class
