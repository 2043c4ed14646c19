''' <summary>
''' Builds a spreadsheet formula for either a real-time or a historical data request, shows it in
''' previewLabel as the user changes controls, and on Button1 passes the same inputs to
''' AddinModule.CurrentInstance. Option fragments live in three fields (checklistArgs, findArgs,
''' rtOpts). The preview routines and the list handler rebuild them, and Button1_Click reads them,
''' so the insert uses whatever the last preview produced. RadioButton1 selects the real-time path
''' and RadioButton2 the historical one, and toggling them enables the matching controls and
''' refreshes the preview.
''' </summary>
Public Class FunctionGenerator
    ''' <summary>
    ''' Each fragment starts with a comma so it can be appended directly after the interval
    ''' argument, and the string is empty when nothing is checked.
    ''' </summary>
    Dim checklistArgs As String = ""
    Dim findArgs As String = ""
    ''' <summary>
    ''' Either empty or the Freeze flag, and it is set only by realtimePreview.
    ''' </summary>
    Dim rtOpts As String = ""

    Private Sub FunctionGenerator_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The default range runs from fifteen months ago to today, and the text boxes mirror
            ' the pickers as short date strings.
            DateTimePicker1.Value = DateTime.Now.AddMonths(-15)
            DateTimePicker2.Value = DateTime.Now
            TextBox3.Text = DateTimePicker1.Value.ToShortDateString()
            TextBox4.Text = DateTimePicker2.Value.ToShortDateString()
            NoneButton.Checked = True
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            If RadioButton1.Checked Then
                ' rtOpts is used exactly as realtimePreview last left it.
                AddinModule.CurrentInstance.CopyRealtime(TextBox2.Text, TextBox1.Text, False, rtOpts)
                AddinModule.CurrentInstance.moveAway(0, 1)
            ElseIf RadioButton2.Checked Then
                ' The dates come from the pickers rather than the text boxes, and the options are
                ' joined as checklist then find, in the same order the preview uses.
                AddinModule.CurrentInstance.HistoricalDataConstructor(TextBox1.Text, TextBox2.Text, DateTimePicker1.Value.ToShortDateString, DateTimePicker2.Value.ToShortDateString, ListBox1.SelectedItem.ToString(), checklistArgs & findArgs)
            End If
        Catch ex As Exception
            ' On any failure the form stays open, so the user can correct the input and retry.
            MsgBox(ex.Message)
            Exit Sub
        End Try

        ' Only reached when the insert did not throw.
        Me.Close()
        Exit Sub

    End Sub

    Public Sub realtimePreview()
        rtOpts = ""
        If FreezeBox.Checked = True Then
            ' Doubled quotes emit literal quotes, so with FreezeBox checked, TextBox1 "A" and
            ' TextBox2 "B" the label reads =RealtimeData("A","B","Freeze=True").
            rtOpts = ",""Freeze=True"""
        End If
        previewLabel.Text = "=RealtimeData(""" & TextBox1.Text & """,""" & TextBox2.Text & """" & rtOpts & ")"
    End Sub

    Public Sub historicPreview()

        findArgs = ""

        ' The ElseIf chain yields at most one fragment, and NoneButton or no selection leaves
        ' findArgs empty.
        If FindAverageButton.Checked = True Then
            findArgs = ",""Transformation=Average"""
        ElseIf FindHighButton.Checked = True Then
            findArgs = ",""Find=High"""
        ElseIf FindLowButton.Checked = True Then
            findArgs = ",""Find=Low"""
        ElseIf FindStdDevButton.Checked = True Then
            findArgs = ",""Transformation=StdDev"""
        End If

        Try
            ' SelectedItem is Nothing when ListBox1 has no selection, and the resulting exception
            ' is swallowed, leaving the previous label text in place.
            previewLabel.Text = "=HistoricalData(""" & TextBox1.Text & """,""" & TextBox2.Text & """,""" & TextBox3.Text & """,""" & TextBox4.Text & """,""" & ListBox1.SelectedItem.ToString() & """" & checklistArgs + findArgs & ")"
        Catch ex As Exception

        End Try

    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        Try
            If RadioButton2.Checked = True Then
                DateTimePicker1.Enabled = True
                DateTimePicker2.Enabled = True
                ListBox1.Enabled = True
                ' Selecting the first entry gives SelectedItem a value before the preview is
                ' built.
                ListBox1.SetSelected(0, True)
                TextBox3.Enabled = True
                TextBox4.Enabled = True
                Button1.Enabled = True
                CheckedListBox1.Enabled = True
                FindAverageButton.Enabled = True
                FindHighButton.Enabled = True
                FindLowButton.Enabled = True
                FindStdDevButton.Enabled = True
                NoneButton.Enabled = True
                ' Freeze applies only to real-time formulas.
                FreezeBox.Enabled = False
                historicPreview()
            Else
                FreezeBox.Enabled = True
                CheckedListBox1.Enabled = False
                DateTimePicker1.Enabled = False
                DateTimePicker2.Enabled = False
                TextBox3.Enabled = False
                TextBox4.Enabled = False
                ListBox1.Enabled = False
                CheckedListBox1.Enabled = False
                FindAverageButton.Enabled = False
                FindHighButton.Enabled = False
                FindLowButton.Enabled = False
                FindStdDevButton.Enabled = False
                NoneButton.Enabled = False
                realtimePreview()

            End If
        Catch ex As Exception

        End Try


    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            FreezeBox.Enabled = True
            Button1.Enabled = True
            realtimePreview()
        End If

    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged
        ' The text boxes follow the pickers only in historical mode, and the preview reads the
        ' text boxes.
        If RadioButton2.Checked = True Then
            TextBox3.Text = DateTimePicker1.Value.ToShortDateString()
            historicPreview()
        End If

    End Sub

    Private Sub DateTimePicker2_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker2.ValueChanged
        If RadioButton2.Checked = True Then
            TextBox4.Text = DateTimePicker2.Value.ToShortDateString()
            historicPreview()
        End If

    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        historicPreview()
    End Sub

    Private Sub CheckedListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CheckedListBox1.SelectedIndexChanged
        ' The list is rebuilt from scratch on each change, and unrecognised item texts add
        ' nothing. For example, checking "Transpose" and "Reverse Order" yields
        ' ,"Transpose=TRUE","Reverse=TRUE" in list order.
        checklistArgs = ""
        Dim i As Object
        For Each i In CheckedListBox1.CheckedItems
            If i = "Remove Date Column" Then
                checklistArgs += ",""RemoveDates=TRUE"""
            End If
            If i = "Remove Column Headers" Then
                checklistArgs += ",""RemoveHeaders=TRUE"""
            End If
            If i = "Transpose" Then
                checklistArgs += ",""Transpose=TRUE"""
            End If
            If i = "Reverse Order" Then
                checklistArgs += ",""Reverse=TRUE"""
            End If
        Next i
        historicPreview()

    End Sub

    ''' <summary>
    ''' CheckedChanged fires for both the button being cleared and the one being set, and each call
    ''' re-reads every button, so the result matches the final state.
    ''' </summary>
    Private Sub FindHighButton_CheckedChanged(sender As Object, e As EventArgs) Handles FindHighButton.CheckedChanged
        historicPreview()
    End Sub

    Private Sub NoneButton_CheckedChanged(sender As Object, e As EventArgs) Handles NoneButton.CheckedChanged
        historicPreview()
    End Sub

    Private Sub FindStdDevButton_CheckedChanged(sender As Object, e As EventArgs) Handles FindStdDevButton.CheckedChanged
        historicPreview()
    End Sub

    Private Sub FindAverageButton_CheckedChanged(sender As Object, e As EventArgs) Handles FindAverageButton.CheckedChanged
        historicPreview()
    End Sub

    Private Sub FindLowButton_CheckedChanged(sender As Object, e As EventArgs) Handles FindLowButton.CheckedChanged
        historicPreview()
    End Sub

    Private Sub FreezeBox_CheckedChanged(sender As Object, e As EventArgs) Handles FreezeBox.CheckedChanged
        ' Only the real-time preview includes rtOpts, so this handler does not touch the
        ' historical preview.
        realtimePreview()
    End Sub
End Class
