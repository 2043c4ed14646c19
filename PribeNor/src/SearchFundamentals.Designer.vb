<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SearchFundamentals
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SymbolTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.USEquityButton = New System.Windows.Forms.RadioButton()
        Me.USEquityOptionsButton = New System.Windows.Forms.RadioButton()
        Me.internationalEquityButton = New System.Windows.Forms.RadioButton()
        Me.FXButton = New System.Windows.Forms.RadioButton()
        Me.CorporateBondButton = New System.Windows.Forms.RadioButton()
        Me.FuturesButton = New System.Windows.Forms.RadioButton()
        Me.GovernmentBondButton = New System.Windows.Forms.RadioButton()
        Me.internationalIndexesButton = New System.Windows.Forms.RadioButton()
        Me.USindexButton = New System.Windows.Forms.RadioButton()
        Me.FieldsListBox = New System.Windows.Forms.ListBox()
        Me.InsertButton = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Symbol"
        '
        'SymbolTextBox
        '
        Me.SymbolTextBox.Location = New System.Drawing.Point(70, 12)
        Me.SymbolTextBox.Name = "SymbolTextBox"
        Me.SymbolTextBox.Size = New System.Drawing.Size(352, 20)
        Me.SymbolTextBox.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.USEquityButton)
        Me.GroupBox1.Controls.Add(Me.USEquityOptionsButton)
        Me.GroupBox1.Controls.Add(Me.internationalEquityButton)
        Me.GroupBox1.Controls.Add(Me.FXButton)
        Me.GroupBox1.Controls.Add(Me.CorporateBondButton)
        Me.GroupBox1.Controls.Add(Me.FuturesButton)
        Me.GroupBox1.Controls.Add(Me.GovernmentBondButton)
        Me.GroupBox1.Controls.Add(Me.internationalIndexesButton)
        Me.GroupBox1.Controls.Add(Me.USindexButton)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 42)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(410, 140)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Asset Class"
        '
        'USEquityButton
        '
        Me.USEquityButton.AutoSize = True
        Me.USEquityButton.Checked = True
        Me.USEquityButton.Location = New System.Drawing.Point(15, 20)
        Me.USEquityButton.Name = "USEquityButton"
        Me.USEquityButton.TabIndex = 0
        Me.USEquityButton.TabStop = True
        Me.USEquityButton.Text = "US Equity"
        Me.USEquityButton.UseVisualStyleBackColor = True
        '
        'USEquityOptionsButton
        '
        Me.USEquityOptionsButton.AutoSize = True
        Me.USEquityOptionsButton.Location = New System.Drawing.Point(15, 43)
        Me.USEquityOptionsButton.Name = "USEquityOptionsButton"
        Me.USEquityOptionsButton.TabIndex = 1
        Me.USEquityOptionsButton.TabStop = True
        Me.USEquityOptionsButton.Text = "US Equity Options"
        Me.USEquityOptionsButton.UseVisualStyleBackColor = True
        '
        'internationalEquityButton
        '
        Me.internationalEquityButton.AutoSize = True
        Me.internationalEquityButton.Location = New System.Drawing.Point(15, 66)
        Me.internationalEquityButton.Name = "internationalEquityButton"
        Me.internationalEquityButton.TabIndex = 2
        Me.internationalEquityButton.TabStop = True
        Me.internationalEquityButton.Text = "International Equity"
        Me.internationalEquityButton.UseVisualStyleBackColor = True
        '
        'FXButton
        '
        Me.FXButton.AutoSize = True
        Me.FXButton.Location = New System.Drawing.Point(15, 89)
        Me.FXButton.Name = "FXButton"
        Me.FXButton.TabIndex = 3
        Me.FXButton.TabStop = True
        Me.FXButton.Text = "FX"
        Me.FXButton.UseVisualStyleBackColor = True
        '
        'CorporateBondButton
        '
        Me.CorporateBondButton.AutoSize = True
        Me.CorporateBondButton.Location = New System.Drawing.Point(15, 112)
        Me.CorporateBondButton.Name = "CorporateBondButton"
        Me.CorporateBondButton.TabIndex = 4
        Me.CorporateBondButton.TabStop = True
        Me.CorporateBondButton.Text = "Corporate Bond"
        Me.CorporateBondButton.UseVisualStyleBackColor = True
        '
        'FuturesButton
        '
        Me.FuturesButton.AutoSize = True
        Me.FuturesButton.Location = New System.Drawing.Point(215, 20)
        Me.FuturesButton.Name = "FuturesButton"
        Me.FuturesButton.TabIndex = 5
        Me.FuturesButton.TabStop = True
        Me.FuturesButton.Text = "Futures"
        Me.FuturesButton.UseVisualStyleBackColor = True
        '
        'GovernmentBondButton
        '
        Me.GovernmentBondButton.AutoSize = True
        Me.GovernmentBondButton.Location = New System.Drawing.Point(215, 43)
        Me.GovernmentBondButton.Name = "GovernmentBondButton"
        Me.GovernmentBondButton.TabIndex = 6
        Me.GovernmentBondButton.TabStop = True
        Me.GovernmentBondButton.Text = "Government Bond"
        Me.GovernmentBondButton.UseVisualStyleBackColor = True
        '
        'internationalIndexesButton
        '
        Me.internationalIndexesButton.AutoSize = True
        Me.internationalIndexesButton.Location = New System.Drawing.Point(215, 66)
        Me.internationalIndexesButton.Name = "internationalIndexesButton"
        Me.internationalIndexesButton.TabIndex = 7
        Me.internationalIndexesButton.TabStop = True
        Me.internationalIndexesButton.Text = "International Indexes"
        Me.internationalIndexesButton.UseVisualStyleBackColor = True
        '
        'USindexButton
        '
        Me.USindexButton.AutoSize = True
        Me.USindexButton.Location = New System.Drawing.Point(215, 89)
        Me.USindexButton.Name = "USindexButton"
        Me.USindexButton.TabIndex = 8
        Me.USindexButton.TabStop = True
        Me.USindexButton.Text = "US Index"
        Me.USindexButton.UseVisualStyleBackColor = True
        '
        'FieldsListBox
        '
        Me.FieldsListBox.FormattingEnabled = True
        Me.FieldsListBox.Location = New System.Drawing.Point(12, 192)
        Me.FieldsListBox.Name = "FieldsListBox"
        Me.FieldsListBox.Size = New System.Drawing.Size(410, 225)
        Me.FieldsListBox.TabIndex = 3
        '
        'InsertButton
        '
        Me.InsertButton.Location = New System.Drawing.Point(347, 427)
        Me.InsertButton.Name = "InsertButton"
        Me.InsertButton.Size = New System.Drawing.Size(75, 23)
        Me.InsertButton.TabIndex = 4
        Me.InsertButton.Text = "Insert"
        '
        'SearchFundamentals
        '
        Me.AcceptButton = Me.InsertButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(434, 462)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.SymbolTextBox)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.FieldsListBox)
        Me.Controls.Add(Me.InsertButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SearchFundamentals"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Search for Available Fields"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SymbolTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents USEquityButton As System.Windows.Forms.RadioButton
    Friend WithEvents USEquityOptionsButton As System.Windows.Forms.RadioButton
    Friend WithEvents internationalEquityButton As System.Windows.Forms.RadioButton
    Friend WithEvents FXButton As System.Windows.Forms.RadioButton
    Friend WithEvents CorporateBondButton As System.Windows.Forms.RadioButton
    Friend WithEvents FuturesButton As System.Windows.Forms.RadioButton
    Friend WithEvents GovernmentBondButton As System.Windows.Forms.RadioButton
    Friend WithEvents internationalIndexesButton As System.Windows.Forms.RadioButton
    Friend WithEvents USindexButton As System.Windows.Forms.RadioButton
    Friend WithEvents FieldsListBox As System.Windows.Forms.ListBox
    Friend WithEvents InsertButton As System.Windows.Forms.Button
End Class
