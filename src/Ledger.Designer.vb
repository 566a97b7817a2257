<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ledger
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
        Me.components = New System.ComponentModel.Container()
        Me.AccountLabel = New System.Windows.Forms.Label()
        Me.Account = New System.Windows.Forms.ComboBox()
        Me.COABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MyDatabaseDataSet = New NORLEVO.MyDatabaseDataSet()
        Me.FromLabel = New System.Windows.Forms.Label()
        Me.FromDate = New System.Windows.Forms.DateTimePicker()
        Me.ToLabel = New System.Windows.Forms.Label()
        Me.ToDate = New System.Windows.Forms.DateTimePicker()
        Me.ShowReport = New System.Windows.Forms.Button()
        Me.Report = New System.Windows.Forms.DataGridView()
        Me.GL_REPBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.COATableAdapter = New NORLEVO.MyDatabaseDataSetTableAdapters.COATableAdapter()
        Me.GL_REPTableAdapter = New NORLEVO.MyDatabaseDataSetTableAdapters.GL_REPTableAdapter()
        CType(Me.COABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyDatabaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Report, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GL_REPBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AccountLabel
        '
        Me.AccountLabel.AutoSize = True
        Me.AccountLabel.Location = New System.Drawing.Point(12, 15)
        Me.AccountLabel.Name = "AccountLabel"
        Me.AccountLabel.Size = New System.Drawing.Size(47, 13)
        Me.AccountLabel.TabIndex = 0
        Me.AccountLabel.Text = "Account"
        '
        'Account
        '
        Me.Account.DataSource = Me.COABindingSource
        Me.Account.DisplayMember = "ACC_NAME"
        Me.Account.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Account.Location = New System.Drawing.Point(65, 12)
        Me.Account.Name = "Account"
        Me.Account.Size = New System.Drawing.Size(200, 21)
        Me.Account.TabIndex = 1
        Me.Account.ValueMember = "ACC_CODE"
        '
        'COABindingSource
        '
        Me.COABindingSource.DataMember = "COA"
        Me.COABindingSource.DataSource = Me.MyDatabaseDataSet
        '
        'MyDatabaseDataSet
        '
        Me.MyDatabaseDataSet.DataSetName = "MyDatabaseDataSet"
        Me.MyDatabaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FromLabel
        '
        Me.FromLabel.AutoSize = True
        Me.FromLabel.Location = New System.Drawing.Point(280, 15)
        Me.FromLabel.Name = "FromLabel"
        Me.FromLabel.Size = New System.Drawing.Size(30, 13)
        Me.FromLabel.TabIndex = 2
        Me.FromLabel.Text = "From"
        '
        'FromDate
        '
        Me.FromDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FromDate.Location = New System.Drawing.Point(316, 12)
        Me.FromDate.Name = "FromDate"
        Me.FromDate.Size = New System.Drawing.Size(100, 20)
        Me.FromDate.TabIndex = 3
        '
        'ToLabel
        '
        Me.ToLabel.AutoSize = True
        Me.ToLabel.Location = New System.Drawing.Point(430, 15)
        Me.ToLabel.Name = "ToLabel"
        Me.ToLabel.Size = New System.Drawing.Size(20, 13)
        Me.ToLabel.TabIndex = 4
        Me.ToLabel.Text = "To"
        '
        'ToDate
        '
        Me.ToDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.ToDate.Location = New System.Drawing.Point(456, 12)
        Me.ToDate.Name = "ToDate"
        Me.ToDate.Size = New System.Drawing.Size(100, 20)
        Me.ToDate.TabIndex = 5
        '
        'ShowReport
        '
        Me.ShowReport.Location = New System.Drawing.Point(570, 10)
        Me.ShowReport.Name = "ShowReport"
        Me.ShowReport.Size = New System.Drawing.Size(75, 23)
        Me.ShowReport.TabIndex = 6
        Me.ShowReport.Text = "Show"
        Me.ShowReport.UseVisualStyleBackColor = True
        '
        'Report
        '
        Me.Report.AllowUserToAddRows = False
        Me.Report.AllowUserToDeleteRows = False
        Me.Report.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Report.DataSource = Me.GL_REPBindingSource
        Me.Report.Location = New System.Drawing.Point(12, 45)
        Me.Report.Name = "Report"
        Me.Report.ReadOnly = True
        Me.Report.Size = New System.Drawing.Size(860, 400)
        Me.Report.TabIndex = 7
        '
        'GL_REPBindingSource
        '
        Me.GL_REPBindingSource.DataMember = "GL_REP"
        Me.GL_REPBindingSource.DataSource = Me.MyDatabaseDataSet
        '
        'COATableAdapter
        '
        Me.COATableAdapter.ClearBeforeFill = True
        '
        'GL_REPTableAdapter
        '
        Me.GL_REPTableAdapter.ClearBeforeFill = True
        '
        'Ledger
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 457)
        Me.Controls.Add(Me.Report)
        Me.Controls.Add(Me.ShowReport)
        Me.Controls.Add(Me.ToDate)
        Me.Controls.Add(Me.ToLabel)
        Me.Controls.Add(Me.FromDate)
        Me.Controls.Add(Me.FromLabel)
        Me.Controls.Add(Me.Account)
        Me.Controls.Add(Me.AccountLabel)
        Me.Name = "Ledger"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "General Ledger Reports"
        CType(Me.COABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyDatabaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Report, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GL_REPBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AccountLabel As System.Windows.Forms.Label
    Friend WithEvents Account As System.Windows.Forms.ComboBox
    Friend WithEvents FromLabel As System.Windows.Forms.Label
    Friend WithEvents FromDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents ToLabel As System.Windows.Forms.Label
    Friend WithEvents ToDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents ShowReport As System.Windows.Forms.Button
    Friend WithEvents Report As System.Windows.Forms.DataGridView
    Friend WithEvents MyDatabaseDataSet As NORLEVO.MyDatabaseDataSet
    Friend WithEvents COABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents COATableAdapter As NORLEVO.MyDatabaseDataSetTableAdapters.COATableAdapter
    Friend WithEvents GL_REPBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GL_REPTableAdapter As NORLEVO.MyDatabaseDataSetTableAdapters.GL_REPTableAdapter
End Class
