<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustSuppMatch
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
        Me.PartyLabel = New System.Windows.Forms.Label()
        Me.Party = New System.Windows.Forms.ComboBox()
        Me.DebitLabel = New System.Windows.Forms.Label()
        Me.DebitDocs = New System.Windows.Forms.DataGridView()
        Me.CreditLabel = New System.Windows.Forms.Label()
        Me.CreditDocs = New System.Windows.Forms.DataGridView()
        Me.AmountLabel = New System.Windows.Forms.Label()
        Me.Amount = New System.Windows.Forms.TextBox()
        Me.MatchButton = New System.Windows.Forms.Button()
        Me.CloseButton = New System.Windows.Forms.Button()
        CType(Me.DebitDocs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CreditDocs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PartyLabel
        '
        Me.PartyLabel.AutoSize = True
        Me.PartyLabel.Location = New System.Drawing.Point(12, 15)
        Me.PartyLabel.Name = "PartyLabel"
        Me.PartyLabel.Size = New System.Drawing.Size(51, 13)
        Me.PartyLabel.TabIndex = 0
        Me.PartyLabel.Text = "Customer"
        '
        'Party
        '
        Me.Party.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Party.FormattingEnabled = True
        Me.Party.Location = New System.Drawing.Point(80, 12)
        Me.Party.Name = "Party"
        Me.Party.Size = New System.Drawing.Size(400, 21)
        Me.Party.TabIndex = 1
        '
        'DebitLabel
        '
        Me.DebitLabel.AutoSize = True
        Me.DebitLabel.Location = New System.Drawing.Point(12, 45)
        Me.DebitLabel.Name = "DebitLabel"
        Me.DebitLabel.Size = New System.Drawing.Size(127, 13)
        Me.DebitLabel.TabIndex = 2
        Me.DebitLabel.Text = "Invoices and Debit Notes"
        '
        'DebitDocs
        '
        Me.DebitDocs.AllowUserToAddRows = False
        Me.DebitDocs.AllowUserToDeleteRows = False
        Me.DebitDocs.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DebitDocs.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DebitDocs.Location = New System.Drawing.Point(12, 62)
        Me.DebitDocs.MultiSelect = False
        Me.DebitDocs.Name = "DebitDocs"
        Me.DebitDocs.ReadOnly = True
        Me.DebitDocs.RowHeadersVisible = False
        Me.DebitDocs.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DebitDocs.Size = New System.Drawing.Size(300, 280)
        Me.DebitDocs.TabIndex = 3
        '
        'CreditLabel
        '
        Me.CreditLabel.AutoSize = True
        Me.CreditLabel.Location = New System.Drawing.Point(328, 45)
        Me.CreditLabel.Name = "CreditLabel"
        Me.CreditLabel.Size = New System.Drawing.Size(137, 13)
        Me.CreditLabel.TabIndex = 4
        Me.CreditLabel.Text = "Receipts and Credit Notes"
        '
        'CreditDocs
        '
        Me.CreditDocs.AllowUserToAddRows = False
        Me.CreditDocs.AllowUserToDeleteRows = False
        Me.CreditDocs.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.CreditDocs.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CreditDocs.Location = New System.Drawing.Point(328, 62)
        Me.CreditDocs.MultiSelect = False
        Me.CreditDocs.Name = "CreditDocs"
        Me.CreditDocs.ReadOnly = True
        Me.CreditDocs.RowHeadersVisible = False
        Me.CreditDocs.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CreditDocs.Size = New System.Drawing.Size(300, 280)
        Me.CreditDocs.TabIndex = 5
        '
        'AmountLabel
        '
        Me.AmountLabel.AutoSize = True
        Me.AmountLabel.Location = New System.Drawing.Point(12, 357)
        Me.AmountLabel.Name = "AmountLabel"
        Me.AmountLabel.Size = New System.Drawing.Size(43, 13)
        Me.AmountLabel.TabIndex = 6
        Me.AmountLabel.Text = "Amount"
        '
        'Amount
        '
        Me.Amount.Location = New System.Drawing.Point(80, 354)
        Me.Amount.Name = "Amount"
        Me.Amount.Size = New System.Drawing.Size(120, 20)
        Me.Amount.TabIndex = 7
        '
        'MatchButton
        '
        Me.MatchButton.Enabled = False
        Me.MatchButton.Location = New System.Drawing.Point(216, 352)
        Me.MatchButton.Name = "MatchButton"
        Me.MatchButton.Size = New System.Drawing.Size(75, 23)
        Me.MatchButton.TabIndex = 8
        Me.MatchButton.Text = "Match"
        Me.MatchButton.UseVisualStyleBackColor = True
        '
        'CloseButton
        '
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseButton.Location = New System.Drawing.Point(553, 352)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(75, 23)
        Me.CloseButton.TabIndex = 9
        Me.CloseButton.Text = "Close"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'CustSuppMatch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CloseButton
        Me.ClientSize = New System.Drawing.Size(640, 387)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.MatchButton)
        Me.Controls.Add(Me.Amount)
        Me.Controls.Add(Me.AmountLabel)
        Me.Controls.Add(Me.CreditDocs)
        Me.Controls.Add(Me.CreditLabel)
        Me.Controls.Add(Me.DebitDocs)
        Me.Controls.Add(Me.DebitLabel)
        Me.Controls.Add(Me.Party)
        Me.Controls.Add(Me.PartyLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CustSuppMatch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Matching"
        CType(Me.DebitDocs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CreditDocs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PartyLabel As System.Windows.Forms.Label
    Friend WithEvents Party As System.Windows.Forms.ComboBox
    Friend WithEvents DebitLabel As System.Windows.Forms.Label
    Friend WithEvents DebitDocs As System.Windows.Forms.DataGridView
    Friend WithEvents CreditLabel As System.Windows.Forms.Label
    Friend WithEvents CreditDocs As System.Windows.Forms.DataGridView
    Friend WithEvents AmountLabel As System.Windows.Forms.Label
    Friend WithEvents Amount As System.Windows.Forms.TextBox
    Friend WithEvents MatchButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
End Class
