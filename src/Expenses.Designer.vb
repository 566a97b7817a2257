<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Expenses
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
        Me.FromLabel = New System.Windows.Forms.Label()
        Me.FromDate = New System.Windows.Forms.DateTimePicker()
        Me.ToLabel = New System.Windows.Forms.Label()
        Me.ToDate = New System.Windows.Forms.DateTimePicker()
        Me.ShowReport = New System.Windows.Forms.Button()
        Me.Report = New System.Windows.Forms.DataGridView()
        Me.BranchColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DepartmentColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccountColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmountColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReportDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MyDatabaseDataSet = New NORLEVO.MyDatabaseDataSet()
        Me.ReportDetailsTableAdapter = New NORLEVO.MyDatabaseDataSetTableAdapters.ReportDetailsTableAdapter()
        CType(Me.Report, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyDatabaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FromLabel
        '
        Me.FromLabel.AutoSize = True
        Me.FromLabel.Location = New System.Drawing.Point(12, 15)
        Me.FromLabel.Name = "FromLabel"
        Me.FromLabel.Size = New System.Drawing.Size(30, 13)
        Me.FromLabel.TabIndex = 0
        Me.FromLabel.Text = "From"
        '
        'FromDate
        '
        Me.FromDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FromDate.Location = New System.Drawing.Point(48, 12)
        Me.FromDate.Name = "FromDate"
        Me.FromDate.Size = New System.Drawing.Size(100, 20)
        Me.FromDate.TabIndex = 1
        '
        'ToLabel
        '
        Me.ToLabel.AutoSize = True
        Me.ToLabel.Location = New System.Drawing.Point(162, 15)
        Me.ToLabel.Name = "ToLabel"
        Me.ToLabel.Size = New System.Drawing.Size(20, 13)
        Me.ToLabel.TabIndex = 2
        Me.ToLabel.Text = "To"
        '
        'ToDate
        '
        Me.ToDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.ToDate.Location = New System.Drawing.Point(188, 12)
        Me.ToDate.Name = "ToDate"
        Me.ToDate.Size = New System.Drawing.Size(100, 20)
        Me.ToDate.TabIndex = 3
        '
        'ShowReport
        '
        Me.ShowReport.Location = New System.Drawing.Point(302, 10)
        Me.ShowReport.Name = "ShowReport"
        Me.ShowReport.Size = New System.Drawing.Size(75, 23)
        Me.ShowReport.TabIndex = 4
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
        Me.Report.AutoGenerateColumns = False
        Me.Report.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BranchColumn, Me.DepartmentColumn, Me.CodeColumn, Me.AccountColumn, Me.AmountColumn})
        Me.Report.DataSource = Me.ReportDetailsBindingSource
        Me.Report.Location = New System.Drawing.Point(12, 45)
        Me.Report.Name = "Report"
        Me.Report.ReadOnly = True
        Me.Report.Size = New System.Drawing.Size(860, 400)
        Me.Report.TabIndex = 5
        '
        'BranchColumn
        '
        Me.BranchColumn.DataPropertyName = "Col1"
        Me.BranchColumn.HeaderText = "Branch"
        Me.BranchColumn.Name = "BranchColumn"
        Me.BranchColumn.ReadOnly = True
        '
        'DepartmentColumn
        '
        Me.DepartmentColumn.DataPropertyName = "Col2"
        Me.DepartmentColumn.HeaderText = "Department"
        Me.DepartmentColumn.Name = "DepartmentColumn"
        Me.DepartmentColumn.ReadOnly = True
        '
        'CodeColumn
        '
        Me.CodeColumn.DataPropertyName = "Col3"
        Me.CodeColumn.HeaderText = "Code"
        Me.CodeColumn.Name = "CodeColumn"
        Me.CodeColumn.ReadOnly = True
        '
        'AccountColumn
        '
        Me.AccountColumn.DataPropertyName = "Col4"
        Me.AccountColumn.HeaderText = "Account"
        Me.AccountColumn.Name = "AccountColumn"
        Me.AccountColumn.ReadOnly = True
        '
        'AmountColumn
        '
        Me.AmountColumn.DataPropertyName = "Col5"
        Me.AmountColumn.HeaderText = "Amount"
        Me.AmountColumn.Name = "AmountColumn"
        Me.AmountColumn.ReadOnly = True
        '
        'ReportDetailsBindingSource
        '
        Me.ReportDetailsBindingSource.DataMember = "ReportDetails"
        Me.ReportDetailsBindingSource.DataSource = Me.MyDatabaseDataSet
        '
        'MyDatabaseDataSet
        '
        Me.MyDatabaseDataSet.DataSetName = "MyDatabaseDataSet"
        Me.MyDatabaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportDetailsTableAdapter
        '
        Me.ReportDetailsTableAdapter.ClearBeforeFill = True
        '
        'Expenses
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
        Me.Name = "Expenses"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Expenses"
        CType(Me.Report, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyDatabaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FromLabel As System.Windows.Forms.Label
    Friend WithEvents FromDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents ToLabel As System.Windows.Forms.Label
    Friend WithEvents ToDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents ShowReport As System.Windows.Forms.Button
    Friend WithEvents Report As System.Windows.Forms.DataGridView
    Friend WithEvents BranchColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DepartmentColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccountColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReportDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MyDatabaseDataSet As NORLEVO.MyDatabaseDataSet
    Friend WithEvents ReportDetailsTableAdapter As NORLEVO.MyDatabaseDataSetTableAdapters.ReportDetailsTableAdapter
End Class
