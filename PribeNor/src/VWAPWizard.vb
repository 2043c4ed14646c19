''' <summary>
''' VWAP wizard of button 838: ticker, start and end date and time, and a count with its
''' periodicity. The caller reads the controls after ShowDialog returns DialogResult.OK; OK stays
''' disabled while the ticker or the count is empty.
''' </summary>
Public Class VWAPWizard

    Private Sub VWAPWizard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Hours without a leading zero and two-digit minutes, e.g. 9:30 and 16:00.
        For h As Integer = 0 To 23
            ComboBox1.Items.Add(h.ToString())
            ComboBox2.Items.Add(h.ToString())
        Next
        For m As Integer = 0 To 59
            ComboBox3.Items.Add(m.ToString("00"))
            ComboBox4.Items.Add(m.ToString("00"))
        Next
        ComboBox1.SelectedIndex = 9
        ComboBox3.SelectedIndex = 30
        ComboBox2.SelectedIndex = 16
        ComboBox4.SelectedIndex = 0
        ComboBox5.SelectedIndex = 0
    End Sub

    Private Sub Inputs_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged, TextBox2.TextChanged
        OK_Button.Enabled = TextBox1.Text.Trim() <> "" AndAlso TextBox2.Text.Trim() <> ""
    End Sub
End Class
