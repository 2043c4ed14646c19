Imports MelmeTor.RtdServer

''' <summary>
''' Search for Available Fields: lists the field names the data servers take for the chosen asset
''' class, from the C# part's own field tables, and inserts =RealtimeData(symbol, field) for the
''' picked one into the active cell through CopyRealtime.
''' </summary>
Public Class SearchFundamentals

    Private Sub SearchFundamentals_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ListFields()
    End Sub

    Private Sub AssetClass_CheckedChanged(sender As Object, e As EventArgs) Handles USEquityButton.CheckedChanged, USEquityOptionsButton.CheckedChanged, internationalEquityButton.CheckedChanged, FXButton.CheckedChanged, CorporateBondButton.CheckedChanged, FuturesButton.CheckedChanged, GovernmentBondButton.CheckedChanged, internationalIndexesButton.CheckedChanged, USindexButton.CheckedChanged
        If CType(sender, System.Windows.Forms.RadioButton).Checked Then ListFields()
    End Sub

    ''' <summary>
    ''' Futures take the futures table; every other class takes the quote table, and equities the
    ''' fundamentals table as well.
    ''' </summary>
    Private Sub ListFields()
        Dim names As New List(Of String)
        If FuturesButton.Checked Then
            names.AddRange(QuoteFutures.Keys.Keys)
        Else
            names.AddRange(Quote.Keys.Keys)
            If USEquityButton.Checked OrElse internationalEquityButton.Checked Then names.AddRange(QuoteFundamentals.Keys.Keys)
        End If
        FieldsListBox.Items.Clear()
        FieldsListBox.Items.AddRange(names.Distinct().OrderBy(Function(n) n).ToArray())
    End Sub

    Private Sub InsertButton_Click(sender As Object, e As EventArgs) Handles InsertButton.Click, FieldsListBox.DoubleClick
        If FieldsListBox.SelectedItem Is Nothing Then Exit Sub
        AddinModule.CurrentInstance.CopyRealtime(FieldsListBox.SelectedItem.ToString(), SymbolTextBox.Text.Trim(), False, "")
        Me.Close()
    End Sub
End Class
