<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ageing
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
        Me.AtLabel = New System.Windows.Forms.Label()
        Me.AtDate = New System.Windows.Forms.DateTimePicker()
        Me.ShowReport = New System.Windows.Forms.Button()
        Me.Report = New System.Windows.Forms.DataGridView()
        Me.CodeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccountColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DocumentColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DocDateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Days30Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Days60Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Days90Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Over90Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReportDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MyDatabaseDataSet = New NORLEVO.MyDatabaseDataSet()
        Me.ReportDetailsTableAdapter = New NORLEVO.MyDatabaseDataSetTableAdapters.ReportDetailsTableAdapter()
        CType(Me.Report, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyDatabaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AtLabel
        '
        Me.AtLabel.AutoSize = True
        Me.AtLabel.Location = New System.Drawing.Point(12, 15)
        Me.AtLabel.Name = "AtLabel"
        Me.AtLabel.Size = New System.Drawing.Size(30, 13)
        Me.AtLabel.TabIndex = 0
        Me.AtLabel.Text = "Date"
        '
        'AtDate
        '
        Me.AtDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.AtDate.Location = New System.Drawing.Point(48, 12)
        Me.AtDate.Name = "AtDate"
        Me.AtDate.Size = New System.Drawing.Size(100, 20)
        Me.AtDate.TabIndex = 1
        '
        'ShowReport
        '
        Me.ShowReport.Location = New System.Drawing.Point(162, 10)
        Me.ShowReport.Name = "ShowReport"
        Me.ShowReport.Size = New System.Drawing.Size(75, 23)
        Me.ShowReport.TabIndex = 2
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
        Me.Report.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodeColumn, Me.AccountColumn, Me.DocumentColumn, Me.DocDateColumn, Me.Days30Column, Me.Days60Column, Me.Days90Column, Me.Over90Column, Me.TotalColumn})
        Me.Report.DataSource = Me.ReportDetailsBindingSource
        Me.Report.Location = New System.Drawing.Point(12, 45)
        Me.Report.Name = "Report"
        Me.Report.ReadOnly = True
        Me.Report.Size = New System.Drawing.Size(860, 400)
        Me.Report.TabIndex = 3
        '
        'CodeColumn
        '
        Me.CodeColumn.DataPropertyName = "Col1"
        Me.CodeColumn.HeaderText = "Code"
        Me.CodeColumn.Name = "CodeColumn"
        Me.CodeColumn.ReadOnly = True
        '
        'AccountColumn
        '
        Me.AccountColumn.DataPropertyName = "Col2"
        Me.AccountColumn.HeaderText = "Account"
        Me.AccountColumn.Name = "AccountColumn"
        Me.AccountColumn.ReadOnly = True
        '
        'DocumentColumn
        '
        Me.DocumentColumn.DataPropertyName = "Col3"
        Me.DocumentColumn.HeaderText = "Document"
        Me.DocumentColumn.Name = "DocumentColumn"
        Me.DocumentColumn.ReadOnly = True
        '
        'DocDateColumn
        '
        Me.DocDateColumn.DataPropertyName = "Col4"
        Me.DocDateColumn.HeaderText = "Date"
        Me.DocDateColumn.Name = "DocDateColumn"
        Me.DocDateColumn.ReadOnly = True
        '
        'Days30Column
        '
        Me.Days30Column.DataPropertyName = "Col5"
        Me.Days30Column.HeaderText = "0-30"
        Me.Days30Column.Name = "Days30Column"
        Me.Days30Column.ReadOnly = True
        '
        'Days60Column
        '
        Me.Days60Column.DataPropertyName = "Col6"
        Me.Days60Column.HeaderText = "31-60"
        Me.Days60Column.Name = "Days60Column"
        Me.Days60Column.ReadOnly = True
        '
        'Days90Column
        '
        Me.Days90Column.DataPropertyName = "Col7"
        Me.Days90Column.HeaderText = "61-90"
        Me.Days90Column.Name = "Days90Column"
        Me.Days90Column.ReadOnly = True
        '
        'Over90Column
        '
        Me.Over90Column.DataPropertyName = "Col8"
        Me.Over90Column.HeaderText = "Over 90"
        Me.Over90Column.Name = "Over90Column"
        Me.Over90Column.ReadOnly = True
        '
        'TotalColumn
        '
        Me.TotalColumn.DataPropertyName = "Col9"
        Me.TotalColumn.HeaderText = "Total"
        Me.TotalColumn.Name = "TotalColumn"
        Me.TotalColumn.ReadOnly = True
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
        'Ageing
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 457)
        Me.Controls.Add(Me.Report)
        Me.Controls.Add(Me.ShowReport)
        Me.Controls.Add(Me.AtDate)
        Me.Controls.Add(Me.AtLabel)
        Me.Name = "Ageing"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Ageing"
        CType(Me.Report, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyDatabaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AtLabel As System.Windows.Forms.Label
    Friend WithEvents AtDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents ShowReport As System.Windows.Forms.Button
    Friend WithEvents Report As System.Windows.Forms.DataGridView
    Friend WithEvents CodeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccountColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DocumentColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DocDateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Days30Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Days60Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Days90Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Over90Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReportDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MyDatabaseDataSet As NORLEVO.MyDatabaseDataSet
    Friend WithEvents ReportDetailsTableAdapter As NORLEVO.MyDatabaseDataSetTableAdapters.ReportDetailsTableAdapter
End Class
