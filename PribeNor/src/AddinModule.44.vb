' Ribbon click handlers that pass each control's caption, plus argument text built from the shared
' fields, to shared routines. Most buttons call HistoricalDataConstructor with the range
' oneYearAgo to todaysDate and "Quarterly". Three of them add a Transpose/RemoveArrayHeaders
' fragment as the last argument. Other buttons call calendarsPrint or CopyRealtime. A check box
' sets adjustmentFactor, unpresses four sibling check boxes and then calls AdjustmentHeaderChange.
' The date fields are read at click time, so they must hold their text before any handler runs.
Imports AddinExpress.MSO

Partial Public Class AddinModule
    Inherits ADXAddinModule

    ''' <summary>
    ''' This holds either an empty string or a fragment that starts with a comma. The adjustment
    ''' check boxes set it.
    ''' </summary>
    Private adjustmentFactor As String
    ''' <summary>
    ''' Read as raw text by the handlers below, both as a range end and inside quoted argument
    ''' fragments, so its format flows unchanged into every request.
    ''' </summary>
    Public todaysDate As String
    ''' <summary>
    ''' Start of the range in every HistoricalDataConstructor call here; it is paired with
    ''' todaysDate and is never computed in this file.
    ''' </summary>
    Public oneYearAgo As String

    ''' <summary>
    ''' WithEvents is required for the Handles clauses below to bind OnClick; without it those
    ''' handlers would not compile.
    ''' </summary>
    Friend WithEvents AdxRibbonButton1074 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1075 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1076 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1077 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1078 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1080 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1081 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1082 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonCheckBox19 As AddinExpress.MSO.ADXRibbonCheckBox
    Friend WithEvents AdxRibbonButton1083 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1079 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1084 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1085 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1086 As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents AdxRibbonButton1087 As AddinExpress.MSO.ADXRibbonButton

    '-------------------GET DATA----------------------------
    'INDEXES

    Private Sub AdxRibbonButton993_OnClick(sender As Object, control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton993.OnClick

        ' The button's caption is the only thing that differs between these index handlers, so
        ' editing a caption changes what is requested. The first and last arguments are empty, and
        ' the period is fixed at "Quarterly".
        HistoricalDataConstructor("", AdxRibbonButton993.Caption, oneYearAgo, todaysDate, "Quarterly", "")

    End Sub

    Private Sub AdxRibbonButton1061_OnClick(sender As Object, control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1061.OnClick

        HistoricalDataConstructor("", AdxRibbonButton1061.Caption, oneYearAgo, todaysDate, "Quarterly", "")

    End Sub

    Private Sub AdxRibbonButton1062_OnClick(sender As Object, control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1062.OnClick

        HistoricalDataConstructor("", AdxRibbonButton1062.Caption, oneYearAgo, todaysDate, "Quarterly", "")

    End Sub

    Private Sub AdxRibbonButton1063_OnClick(sender As Object, control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1063.OnClick

        HistoricalDataConstructor("", AdxRibbonButton1063.Caption, oneYearAgo, todaysDate, "Quarterly", "")

    End Sub

    Private Sub AdxRibbonButton1066_OnClick(sender As Object, control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1066.OnClick

        HistoricalDataConstructor("", AdxRibbonButton1066.Caption, oneYearAgo, todaysDate, "Quarterly", "")

    End Sub

    Private Sub AdxRibbonButton1067_OnClick(sender As Object, control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1067.OnClick

        HistoricalDataConstructor("", AdxRibbonButton1067.Caption, oneYearAgo, todaysDate, "Quarterly", "")

    End Sub

    Private Sub AdxRibbonButton1068_OnClick(sender As Object, control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1068.OnClick

        HistoricalDataConstructor("", AdxRibbonButton1068.Caption, oneYearAgo, todaysDate, "Quarterly", "")

    End Sub

    Private Sub AdxRibbonButton1069_OnClick(sender As Object, control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1069.OnClick

        HistoricalDataConstructor("", AdxRibbonButton1069.Caption, oneYearAgo, todaysDate, "Quarterly", "")

    End Sub

    Private Sub AdxRibbonButton1070_OnClick(sender As Object, control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1070.OnClick

        HistoricalDataConstructor("", AdxRibbonButton1070.Caption, oneYearAgo, todaysDate, "Quarterly", "")

    End Sub

    Private Sub AdxRibbonButton1071_OnClick(sender As Object, control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1071.OnClick

        HistoricalDataConstructor("", AdxRibbonButton1071.Caption, oneYearAgo, todaysDate, "Quarterly", "")

    End Sub

    Private Sub AdxRibbonButton1072_OnClick(sender As Object, control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1072.OnClick

        HistoricalDataConstructor("", AdxRibbonButton1072.Caption, oneYearAgo, todaysDate, "Quarterly", "")

    End Sub

    Private Sub AdxRibbonButton1073_OnClick(sender As Object, control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1073.OnClick

        HistoricalDataConstructor("", AdxRibbonButton1073.Caption, oneYearAgo, todaysDate, "Quarterly", "")

    End Sub

    Private Sub AdxRibbonButton1074_OnClick(sender As Object, control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1074.OnClick

        HistoricalDataConstructor("", AdxRibbonButton1074.Caption, oneYearAgo, todaysDate, "Quarterly", "")

    End Sub

    Private Sub AdxRibbonButton1075_OnClick(sender As Object, control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1075.OnClick

        HistoricalDataConstructor("", AdxRibbonButton1075.Caption, oneYearAgo, todaysDate, "Quarterly", "")

    End Sub

    Private Sub AdxRibbonButton1076_OnClick(sender As Object, control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1076.OnClick

        HistoricalDataConstructor("", AdxRibbonButton1076.Caption, oneYearAgo, todaysDate, "Quarterly", "")

    End Sub

    Private Sub AdxRibbonButton1077_OnClick(sender As Object, control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1077.OnClick

        HistoricalDataConstructor("", AdxRibbonButton1077.Caption, oneYearAgo, todaysDate, "Quarterly", "")

    End Sub

    Private Sub AdxRibbonButton1078_OnClick(sender As Object, control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1078.OnClick

        HistoricalDataConstructor("", AdxRibbonButton1078.Caption, oneYearAgo, todaysDate, "Quarterly", "")

    End Sub

    Private Sub AdxRibbonButton1080_OnClick(sender As Object, control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1080.OnClick

        ' The last argument is the text , "Transpose=True","RemoveArrayHeaders=True" with its
        ' leading comma, so it can be appended after other arguments. Buttons 1080 to 1082 share
        ' this fragment, while the index buttons above pass an empty one.
        HistoricalDataConstructor("", AdxRibbonButton1080.Caption, oneYearAgo, todaysDate, "Quarterly", ", ""Transpose=True"",""RemoveArrayHeaders=True""")

    End Sub

    Private Sub AdxRibbonButton1081_OnClick(sender As Object, control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1081.OnClick

        HistoricalDataConstructor("", AdxRibbonButton1081.Caption, oneYearAgo, todaysDate, "Quarterly", ", ""Transpose=True"",""RemoveArrayHeaders=True""")

    End Sub

    Private Sub AdxRibbonButton1082_OnClick(sender As Object, control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1082.OnClick

        HistoricalDataConstructor("", AdxRibbonButton1082.Caption, oneYearAgo, todaysDate, "Quarterly", ", ""Transpose=True"",""RemoveArrayHeaders=True""")

    End Sub

    Private Sub AdxRibbonCheckBox19_OnClick(sender As Object, control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonCheckBox19.OnClick
        ' Pressed is read after the click, so this branch runs when the box has just been checked.
        If AdxRibbonCheckBox19.Pressed Then
            ' Checking this box forces check boxes 14 to 17 off, so only one adjustment option
            ' stays pressed. Unchecking it later does not press any of them again.
            AdxRibbonCheckBox15.Pressed = False
            AdxRibbonCheckBox16.Pressed = False
            AdxRibbonCheckBox17.Pressed = False
            AdxRibbonCheckBox14.Pressed = False
            ' The stored text is ,"AdjustmentFactor=None", with a leading comma so it can be
            ' appended straight after another argument.
            adjustmentFactor = ",""AdjustmentFactor=None"""
        Else
            ' Clearing to an empty string instead of Nothing keeps later concatenation to plain
            ' text with nothing appended.
            adjustmentFactor = ""
        End If
        ' This is called on both branches, so the header update runs after adjustmentFactor has
        ' its new value, whether the box was checked or unchecked.
        Call AdjustmentHeaderChange()
    End Sub

    Private Sub AdxRibbonButton1083_OnClick(sender As Object, control As IRibbonControl, ByVal pressed As Boolean) Handles AdxRibbonButton1083.OnClick

        ' The fragment quotes todaysDate and adds a flag. If todaysDate holds D, the text passed
        ' is ,"D","ReturnDatesAsDateTime=True".
        calendarsPrint(AdxRibbonButton1083.Caption, ",""" + todaysDate + """,""ReturnDatesAsDateTime=True""")

    End Sub

    Private Sub AdxRibbonButton1079_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1079.OnClick

        ' Buttons 1079 and 1084 pass the same arguments, two empty strings and False, so only
        ' their captions make the calls differ.
        Call CopyRealtime(AdxRibbonButton1079.Caption, "", False, "")

    End Sub

    Private Sub AdxRibbonButton1084_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1084.OnClick

        Call CopyRealtime(AdxRibbonButton1084.Caption, "", False, "")

    End Sub

    Private Sub AdxRibbonButton1085_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1085.OnClick

        ' This calendar call passes an empty fragment, unlike 1086 and 1087, which append the
        ' quoted todaysDate.
        calendarsPrint(AdxRibbonButton1085.Caption, "")

    End Sub

    Private Sub AdxRibbonButton1086_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1086.OnClick

        ' If todaysDate holds D, the fragment is ,"D", the same text as in 1087 but without the
        ' ReturnDatesAsDateTime flag that 1083 adds.
        calendarsPrint(AdxRibbonButton1086.Caption, ",""" + todaysDate + """")

    End Sub

    Private Sub AdxRibbonButton1087_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles AdxRibbonButton1087.OnClick

        ' This sends the same date-only fragment as 1086, so only the caption decides what
        ' calendarsPrint receives.
        calendarsPrint(AdxRibbonButton1087.Caption, ",""" + todaysDate + """")

    End Sub
End Class
