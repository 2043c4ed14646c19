''' <summary>
''' Ribbon Options: a start and an end date that take the place of the dates the ribbon's
''' HistoricalData and Estimates buttons pass (uiInputStart and uiInputEnd of the module). An empty
''' box clears its override. OK applies both, Cancel leaves them as they were.
''' </summary>
Public Class OptionalArgs

    Private Sub OptionalArgs_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        StartDateTextBox.Text = AddinModule.CurrentInstance.uiInputStart
        EndDateTextBox.Text = AddinModule.CurrentInstance.uiInputEnd
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        AddinModule.CurrentInstance.uiInputStart = StartDateTextBox.Text.Trim()
        AddinModule.CurrentInstance.uiInputEnd = EndDateTextBox.Text.Trim()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
