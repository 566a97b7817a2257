<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Voucher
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
        Me.DateLabel = New System.Windows.Forms.Label()
        Me.DocDate = New System.Windows.Forms.DateTimePicker()
        Me.BranchLabel = New System.Windows.Forms.Label()
        Me.Branch = New System.Windows.Forms.ComboBox()
        Me.DeptLabel = New System.Windows.Forms.Label()
        Me.Dept = New System.Windows.Forms.ComboBox()
        Me.PartyLabel = New System.Windows.Forms.Label()
        Me.Party = New System.Windows.Forms.ComboBox()
        Me.NarrationLabel = New System.Windows.Forms.Label()
        Me.Narration = New System.Windows.Forms.TextBox()
        Me.Lines = New System.Windows.Forms.DataGridView()
        Me.LineAccount = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.LineDesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LineDebit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LineCredit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LineBranch = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.LineDept = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.CloseButton = New System.Windows.Forms.Button()
        CType(Me.Lines, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DateLabel
        '
        Me.DateLabel.AutoSize = True
        Me.DateLabel.Location = New System.Drawing.Point(12, 15)
        Me.DateLabel.Name = "DateLabel"
        Me.DateLabel.Size = New System.Drawing.Size(30, 13)
        Me.DateLabel.TabIndex = 0
        Me.DateLabel.Text = "Date"
        '
        'DocDate
        '
        Me.DocDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DocDate.Location = New System.Drawing.Point(80, 12)
        Me.DocDate.Name = "DocDate"
        Me.DocDate.Size = New System.Drawing.Size(100, 20)
        Me.DocDate.TabIndex = 1
        '
        'BranchLabel
        '
        Me.BranchLabel.AutoSize = True
        Me.BranchLabel.Location = New System.Drawing.Point(200, 15)
        Me.BranchLabel.Name = "BranchLabel"
        Me.BranchLabel.Size = New System.Drawing.Size(41, 13)
        Me.BranchLabel.TabIndex = 2
        Me.BranchLabel.Text = "Branch"
        '
        'Branch
        '
        Me.Branch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Branch.Location = New System.Drawing.Point(250, 12)
        Me.Branch.Name = "Branch"
        Me.Branch.Size = New System.Drawing.Size(140, 21)
        Me.Branch.TabIndex = 3
        '
        'DeptLabel
        '
        Me.DeptLabel.AutoSize = True
        Me.DeptLabel.Location = New System.Drawing.Point(410, 15)
        Me.DeptLabel.Name = "DeptLabel"
        Me.DeptLabel.Size = New System.Drawing.Size(30, 13)
        Me.DeptLabel.TabIndex = 4
        Me.DeptLabel.Text = "Dept"
        '
        'Dept
        '
        Me.Dept.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Dept.Location = New System.Drawing.Point(448, 12)
        Me.Dept.Name = "Dept"
        Me.Dept.Size = New System.Drawing.Size(140, 21)
        Me.Dept.TabIndex = 5
        '
        'PartyLabel
        '
        Me.PartyLabel.AutoSize = True
        Me.PartyLabel.Location = New System.Drawing.Point(12, 43)
        Me.PartyLabel.Name = "PartyLabel"
        Me.PartyLabel.Size = New System.Drawing.Size(47, 13)
        Me.PartyLabel.TabIndex = 6
        Me.PartyLabel.Text = "Account"
        '
        'Party
        '
        Me.Party.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Party.Location = New System.Drawing.Point(80, 40)
        Me.Party.Name = "Party"
        Me.Party.Size = New System.Drawing.Size(508, 21)
        Me.Party.TabIndex = 7
        '
        'NarrationLabel
        '
        Me.NarrationLabel.AutoSize = True
        Me.NarrationLabel.Location = New System.Drawing.Point(12, 71)
        Me.NarrationLabel.Name = "NarrationLabel"
        Me.NarrationLabel.Size = New System.Drawing.Size(50, 13)
        Me.NarrationLabel.TabIndex = 8
        Me.NarrationLabel.Text = "Narration"
        '
        'Narration
        '
        Me.Narration.Location = New System.Drawing.Point(80, 68)
        Me.Narration.MaxLength = 255
        Me.Narration.Name = "Narration"
        Me.Narration.Size = New System.Drawing.Size(508, 20)
        Me.Narration.TabIndex = 9
        '
        'Lines
        '
        Me.Lines.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Lines.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LineAccount, Me.LineDesc, Me.LineDebit, Me.LineCredit, Me.LineBranch, Me.LineDept})
        Me.Lines.Location = New System.Drawing.Point(12, 98)
        Me.Lines.Name = "Lines"
        Me.Lines.Size = New System.Drawing.Size(576, 260)
        Me.Lines.TabIndex = 10
        '
        'LineAccount
        '
        Me.LineAccount.HeaderText = "Account"
        Me.LineAccount.Name = "LineAccount"
        Me.LineAccount.Width = 110
        '
        'LineDesc
        '
        Me.LineDesc.HeaderText = "Description"
        Me.LineDesc.MaxInputLength = 255
        Me.LineDesc.Name = "LineDesc"
        Me.LineDesc.Width = 170
        '
        'LineDebit
        '
        Me.LineDebit.HeaderText = "Debit"
        Me.LineDebit.Name = "LineDebit"
        Me.LineDebit.Width = 80
        '
        'LineCredit
        '
        Me.LineCredit.HeaderText = "Credit"
        Me.LineCredit.Name = "LineCredit"
        Me.LineCredit.Width = 80
        '
        'LineBranch
        '
        Me.LineBranch.HeaderText = "Branch"
        Me.LineBranch.Name = "LineBranch"
        Me.LineBranch.Width = 45
        '
        'LineDept
        '
        Me.LineDept.HeaderText = "Dept"
        Me.LineDept.Name = "LineDept"
        Me.LineDept.Width = 45
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(432, 368)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(75, 23)
        Me.SaveButton.TabIndex = 11
        Me.SaveButton.Text = "Save"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'CloseButton
        '
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseButton.Location = New System.Drawing.Point(513, 368)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(75, 23)
        Me.CloseButton.TabIndex = 12
        Me.CloseButton.Text = "Close"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'Voucher
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CloseButton
        Me.ClientSize = New System.Drawing.Size(600, 403)
        Me.Controls.Add(Me.DateLabel)
        Me.Controls.Add(Me.DocDate)
        Me.Controls.Add(Me.BranchLabel)
        Me.Controls.Add(Me.Branch)
        Me.Controls.Add(Me.DeptLabel)
        Me.Controls.Add(Me.Dept)
        Me.Controls.Add(Me.PartyLabel)
        Me.Controls.Add(Me.Party)
        Me.Controls.Add(Me.NarrationLabel)
        Me.Controls.Add(Me.Narration)
        Me.Controls.Add(Me.Lines)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.CloseButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Voucher"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Voucher"
        CType(Me.Lines, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents DocDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents BranchLabel As System.Windows.Forms.Label
    Friend WithEvents Branch As System.Windows.Forms.ComboBox
    Friend WithEvents DeptLabel As System.Windows.Forms.Label
    Friend WithEvents Dept As System.Windows.Forms.ComboBox
    Friend WithEvents PartyLabel As System.Windows.Forms.Label
    Friend WithEvents Party As System.Windows.Forms.ComboBox
    Friend WithEvents NarrationLabel As System.Windows.Forms.Label
    Friend WithEvents Narration As System.Windows.Forms.TextBox
    Friend WithEvents Lines As System.Windows.Forms.DataGridView
    Friend WithEvents LineAccount As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents LineDesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LineDebit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LineCredit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LineBranch As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents LineDept As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button

End Class
