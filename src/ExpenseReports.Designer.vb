<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExpenseReports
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ExpensesByMonth = New Accounts.ExpensesByMonth()
        Me.ExpensesByMonthBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ExpensesByMonthTableAdapter = New Accounts.ExpensesByMonthTableAdapters.ExpensesTableAdapter()
        Me.ExpensesByTypeDataSet = New Accounts.ExpensesByTypeDataSet()
        Me.ExpensesByTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ExpensesByTypeTableAdapter = New Accounts.ExpensesByTypeDataSetTableAdapters.ExpensesTableAdapter()
        Me.ExpensesByMonthLabel = New System.Windows.Forms.Label()
        Me.ExpensesByMonthDataGridView = New System.Windows.Forms.DataGridView()
        Me.MonthColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YearColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SumTotalColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VATTotalColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExpensesByTypeLabel = New System.Windows.Forms.Label()
        Me.FillToolStrip = New System.Windows.Forms.ToolStrip()
        Me.TypeToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.TypeToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ExpensesByTypeDataGridView = New System.Windows.Forms.DataGridView()
        Me.TypeDateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeDescriptionColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeAmountColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeSumTotalColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeVATTotalColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.ExpensesByMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpensesByMonthBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpensesByTypeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpensesByTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpensesByMonthDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillToolStrip.SuspendLayout()
        CType(Me.ExpensesByTypeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ExpensesByMonth
        '
        Me.ExpensesByMonth.DataSetName = "ExpensesByMonth"
        Me.ExpensesByMonth.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ExpensesByMonthBindingSource
        '
        Me.ExpensesByMonthBindingSource.DataMember = "Expenses"
        Me.ExpensesByMonthBindingSource.DataSource = Me.ExpensesByMonth
        '
        'ExpensesByMonthTableAdapter
        '
        Me.ExpensesByMonthTableAdapter.ClearBeforeFill = True
        '
        'ExpensesByTypeDataSet
        '
        Me.ExpensesByTypeDataSet.DataSetName = "ExpensesByTypeDataSet"
        Me.ExpensesByTypeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ExpensesByTypeBindingSource
        '
        Me.ExpensesByTypeBindingSource.DataMember = "Expenses"
        Me.ExpensesByTypeBindingSource.DataSource = Me.ExpensesByTypeDataSet
        '
        'ExpensesByTypeTableAdapter
        '
        Me.ExpensesByTypeTableAdapter.ClearBeforeFill = True
        '
        'ExpensesByMonthLabel
        '
        Me.ExpensesByMonthLabel.AutoSize = True
        Me.ExpensesByMonthLabel.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpensesByMonthLabel.Location = New System.Drawing.Point(12, 9)
        Me.ExpensesByMonthLabel.Name = "ExpensesByMonthLabel"
        Me.ExpensesByMonthLabel.Size = New System.Drawing.Size(135, 14)
        Me.ExpensesByMonthLabel.TabIndex = 0
        Me.ExpensesByMonthLabel.Text = "Expenses by month"
        '
        'ExpensesByMonthDataGridView
        '
        Me.ExpensesByMonthDataGridView.AllowUserToAddRows = False
        Me.ExpensesByMonthDataGridView.AllowUserToDeleteRows = False
        Me.ExpensesByMonthDataGridView.AutoGenerateColumns = False
        Me.ExpensesByMonthDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ExpensesByMonthDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ExpensesByMonthDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MonthColumn, Me.YearColumn, Me.DateColumn, Me.DescriptionColumn, Me.SumTotalColumn, Me.VATTotalColumn})
        Me.ExpensesByMonthDataGridView.DataSource = Me.ExpensesByMonthBindingSource
        Me.ExpensesByMonthDataGridView.Location = New System.Drawing.Point(12, 30)
        Me.ExpensesByMonthDataGridView.Name = "ExpensesByMonthDataGridView"
        Me.ExpensesByMonthDataGridView.ReadOnly = True
        Me.ExpensesByMonthDataGridView.Size = New System.Drawing.Size(760, 230)
        Me.ExpensesByMonthDataGridView.TabIndex = 1
        '
        'MonthColumn
        '
        Me.MonthColumn.DataPropertyName = "Month"
        Me.MonthColumn.HeaderText = "Month"
        Me.MonthColumn.Name = "MonthColumn"
        Me.MonthColumn.ReadOnly = True
        '
        'YearColumn
        '
        Me.YearColumn.DataPropertyName = "Year"
        Me.YearColumn.HeaderText = "Year"
        Me.YearColumn.Name = "YearColumn"
        Me.YearColumn.ReadOnly = True
        '
        'DateColumn
        '
        Me.DateColumn.DataPropertyName = "Date"
        DataGridViewCellStyle1.Format = "dd MMM yy"
        Me.DateColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.DateColumn.HeaderText = "Date"
        Me.DateColumn.Name = "DateColumn"
        Me.DateColumn.ReadOnly = True
        '
        'DescriptionColumn
        '
        Me.DescriptionColumn.DataPropertyName = "Description"
        Me.DescriptionColumn.HeaderText = "Description"
        Me.DescriptionColumn.Name = "DescriptionColumn"
        Me.DescriptionColumn.ReadOnly = True
        '
        'SumTotalColumn
        '
        Me.SumTotalColumn.DataPropertyName = "SumTotal"
        DataGridViewCellStyle2.Format = "0.00"
        Me.SumTotalColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.SumTotalColumn.HeaderText = "Total"
        Me.SumTotalColumn.Name = "SumTotalColumn"
        Me.SumTotalColumn.ReadOnly = True
        '
        'VATTotalColumn
        '
        Me.VATTotalColumn.DataPropertyName = "VATTotal"
        DataGridViewCellStyle3.Format = "0.00"
        Me.VATTotalColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.VATTotalColumn.HeaderText = "VAT"
        Me.VATTotalColumn.Name = "VATTotalColumn"
        Me.VATTotalColumn.ReadOnly = True
        '
        'ExpensesByTypeLabel
        '
        Me.ExpensesByTypeLabel.AutoSize = True
        Me.ExpensesByTypeLabel.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpensesByTypeLabel.Location = New System.Drawing.Point(12, 272)
        Me.ExpensesByTypeLabel.Name = "ExpensesByTypeLabel"
        Me.ExpensesByTypeLabel.Size = New System.Drawing.Size(125, 14)
        Me.ExpensesByTypeLabel.TabIndex = 2
        Me.ExpensesByTypeLabel.Text = "Expenses by type"
        '
        'FillToolStrip
        '
        Me.FillToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.FillToolStrip.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FillToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TypeToolStripLabel, Me.TypeToolStripTextBox, Me.FillToolStripButton})
        Me.FillToolStrip.Location = New System.Drawing.Point(12, 292)
        Me.FillToolStrip.Name = "FillToolStrip"
        Me.FillToolStrip.Size = New System.Drawing.Size(420, 25)
        Me.FillToolStrip.TabIndex = 3
        Me.FillToolStrip.Text = "FillToolStrip"
        '
        'TypeToolStripLabel
        '
        Me.TypeToolStripLabel.ForeColor = System.Drawing.Color.Red
        Me.TypeToolStripLabel.Name = "TypeToolStripLabel"
        Me.TypeToolStripLabel.Size = New System.Drawing.Size(150, 22)
        Me.TypeToolStripLabel.Text = "Please type in the type"
        '
        'TypeToolStripTextBox
        '
        Me.TypeToolStripTextBox.BackColor = System.Drawing.SystemColors.Info
        Me.TypeToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TypeToolStripTextBox.Name = "TypeToolStripTextBox"
        Me.TypeToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillToolStripButton
        '
        Me.FillToolStripButton.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.FillToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillToolStripButton.Name = "FillToolStripButton"
        Me.FillToolStripButton.Size = New System.Drawing.Size(150, 22)
        Me.FillToolStripButton.Text = "Then Click Here To Show Them"
        '
        'ExpensesByTypeDataGridView
        '
        Me.ExpensesByTypeDataGridView.AllowUserToAddRows = False
        Me.ExpensesByTypeDataGridView.AllowUserToDeleteRows = False
        Me.ExpensesByTypeDataGridView.AutoGenerateColumns = False
        Me.ExpensesByTypeDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ExpensesByTypeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ExpensesByTypeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TypeDateColumn, Me.TypeDescriptionColumn, Me.TypeColumn, Me.TypeAmountColumn, Me.TypeSumTotalColumn, Me.TypeVATTotalColumn})
        Me.ExpensesByTypeDataGridView.DataSource = Me.ExpensesByTypeBindingSource
        Me.ExpensesByTypeDataGridView.Location = New System.Drawing.Point(12, 320)
        Me.ExpensesByTypeDataGridView.Name = "ExpensesByTypeDataGridView"
        Me.ExpensesByTypeDataGridView.ReadOnly = True
        Me.ExpensesByTypeDataGridView.Size = New System.Drawing.Size(760, 230)
        Me.ExpensesByTypeDataGridView.TabIndex = 4
        '
        'TypeDateColumn
        '
        Me.TypeDateColumn.DataPropertyName = "Date"
        DataGridViewCellStyle4.Format = "dd MMM yy"
        Me.TypeDateColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.TypeDateColumn.HeaderText = "Date"
        Me.TypeDateColumn.Name = "TypeDateColumn"
        Me.TypeDateColumn.ReadOnly = True
        '
        'TypeDescriptionColumn
        '
        Me.TypeDescriptionColumn.DataPropertyName = "Description"
        Me.TypeDescriptionColumn.HeaderText = "Description"
        Me.TypeDescriptionColumn.Name = "TypeDescriptionColumn"
        Me.TypeDescriptionColumn.ReadOnly = True
        '
        'TypeColumn
        '
        Me.TypeColumn.DataPropertyName = "Type"
        Me.TypeColumn.HeaderText = "Type"
        Me.TypeColumn.Name = "TypeColumn"
        Me.TypeColumn.ReadOnly = True
        '
        'TypeAmountColumn
        '
        Me.TypeAmountColumn.DataPropertyName = "Amount"
        DataGridViewCellStyle5.Format = "0.00"
        Me.TypeAmountColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.TypeAmountColumn.HeaderText = "Amount"
        Me.TypeAmountColumn.Name = "TypeAmountColumn"
        Me.TypeAmountColumn.ReadOnly = True
        '
        'TypeSumTotalColumn
        '
        Me.TypeSumTotalColumn.DataPropertyName = "SumTotal"
        DataGridViewCellStyle6.Format = "0.00"
        Me.TypeSumTotalColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.TypeSumTotalColumn.HeaderText = "Total"
        Me.TypeSumTotalColumn.Name = "TypeSumTotalColumn"
        Me.TypeSumTotalColumn.ReadOnly = True
        '
        'TypeVATTotalColumn
        '
        Me.TypeVATTotalColumn.DataPropertyName = "VATTotal"
        DataGridViewCellStyle7.Format = "0.00"
        Me.TypeVATTotalColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.TypeVATTotalColumn.HeaderText = "VAT"
        Me.TypeVATTotalColumn.Name = "TypeVATTotalColumn"
        Me.TypeVATTotalColumn.ReadOnly = True
        '
        'ExpenseReports
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.ExpensesByTypeDataGridView)
        Me.Controls.Add(Me.FillToolStrip)
        Me.Controls.Add(Me.ExpensesByTypeLabel)
        Me.Controls.Add(Me.ExpensesByMonthDataGridView)
        Me.Controls.Add(Me.ExpensesByMonthLabel)
        Me.Name = "ExpenseReports"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Expense Reports"
        CType(Me.ExpensesByMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpensesByMonthBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpensesByTypeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpensesByTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpensesByMonthDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillToolStrip.ResumeLayout(False)
        Me.FillToolStrip.PerformLayout()
        CType(Me.ExpensesByTypeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ExpensesByMonth As Accounts.ExpensesByMonth
    Friend WithEvents ExpensesByMonthBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ExpensesByMonthTableAdapter As Accounts.ExpensesByMonthTableAdapters.ExpensesTableAdapter
    Friend WithEvents ExpensesByTypeDataSet As Accounts.ExpensesByTypeDataSet
    Friend WithEvents ExpensesByTypeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ExpensesByTypeTableAdapter As Accounts.ExpensesByTypeDataSetTableAdapters.ExpensesTableAdapter
    Friend WithEvents ExpensesByMonthLabel As System.Windows.Forms.Label
    Friend WithEvents ExpensesByMonthDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents MonthColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YearColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SumTotalColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VATTotalColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExpensesByTypeLabel As System.Windows.Forms.Label
    Friend WithEvents FillToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents TypeToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents TypeToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ExpensesByTypeDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TypeDateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeDescriptionColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeAmountColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeSumTotalColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeVATTotalColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
