<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CompanyInfo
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
        Me.CompanyLabel = New System.Windows.Forms.Label()
        Me.Company = New System.Windows.Forms.TextBox()
        Me.RegKeyLabel = New System.Windows.Forms.Label()
        Me.RegKey = New System.Windows.Forms.TextBox()
        Me.Save = New System.Windows.Forms.Button()
        Me.CloseForm = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'CompanyLabel
        '
        Me.CompanyLabel.AutoSize = True
        Me.CompanyLabel.Location = New System.Drawing.Point(12, 15)
        Me.CompanyLabel.Name = "CompanyLabel"
        Me.CompanyLabel.Size = New System.Drawing.Size(51, 13)
        Me.CompanyLabel.TabIndex = 0
        Me.CompanyLabel.Text = "Company"
        '
        'Company
        '
        Me.Company.Location = New System.Drawing.Point(118, 12)
        Me.Company.MaxLength = 255
        Me.Company.Name = "Company"
        Me.Company.Size = New System.Drawing.Size(270, 20)
        Me.Company.TabIndex = 1
        '
        'RegKeyLabel
        '
        Me.RegKeyLabel.AutoSize = True
        Me.RegKeyLabel.Location = New System.Drawing.Point(12, 41)
        Me.RegKeyLabel.Name = "RegKeyLabel"
        Me.RegKeyLabel.Size = New System.Drawing.Size(90, 13)
        Me.RegKeyLabel.TabIndex = 2
        Me.RegKeyLabel.Text = "Registration Key"
        '
        'RegKey
        '
        Me.RegKey.Location = New System.Drawing.Point(118, 38)
        Me.RegKey.MaxLength = 255
        Me.RegKey.Name = "RegKey"
        Me.RegKey.Size = New System.Drawing.Size(270, 20)
        Me.RegKey.TabIndex = 3
        '
        'Save
        '
        Me.Save.Location = New System.Drawing.Point(232, 70)
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(75, 23)
        Me.Save.TabIndex = 4
        Me.Save.Text = "&Save"
        '
        'CloseForm
        '
        Me.CloseForm.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseForm.Location = New System.Drawing.Point(313, 70)
        Me.CloseForm.Name = "CloseForm"
        Me.CloseForm.Size = New System.Drawing.Size(75, 23)
        Me.CloseForm.TabIndex = 5
        Me.CloseForm.Text = "&Close"
        '
        'CompanyInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CloseForm
        Me.ClientSize = New System.Drawing.Size(400, 105)
        Me.Controls.Add(Me.CompanyLabel)
        Me.Controls.Add(Me.Company)
        Me.Controls.Add(Me.RegKeyLabel)
        Me.Controls.Add(Me.RegKey)
        Me.Controls.Add(Me.Save)
        Me.Controls.Add(Me.CloseForm)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CompanyInfo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Company and License Information"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CompanyLabel As System.Windows.Forms.Label
    Friend WithEvents Company As System.Windows.Forms.TextBox
    Friend WithEvents RegKeyLabel As System.Windows.Forms.Label
    Friend WithEvents RegKey As System.Windows.Forms.TextBox
    Friend WithEvents Save As System.Windows.Forms.Button
    Friend WithEvents CloseForm As System.Windows.Forms.Button

End Class
