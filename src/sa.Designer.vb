<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sa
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
        Me.crystalprofitmonth = New Accounts.crystalprofitmonth()
        Me.InvoicesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvoicesTableAdapter = New Accounts.crystalprofitmonthTableAdapters.InvoicesTableAdapter()
        Me.AccountsDataSet = New Accounts.AccountsDataSet()
        Me.ExpensesTableAdapter = New Accounts.AccountsDataSetTableAdapters.ExpensesTableAdapter()
        Me.Tax_BandingsTableAdapter = New Accounts.AccountsDataSetTableAdapters.Tax_BandingsTableAdapter()
        Me.IncomeDataGridView = New System.Windows.Forms.DataGridView()
        Me.MonthColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SumTotalColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IncomeByMonthCaptionLabel = New System.Windows.Forms.Label()
        Me.IncomeCaptionLabel = New System.Windows.Forms.Label()
        Me.IncomeLabel = New System.Windows.Forms.Label()
        Me.ExpensesCaptionLabel = New System.Windows.Forms.Label()
        Me.ExpensesLabel = New System.Windows.Forms.Label()
        Me.ProfitCaptionLabel = New System.Windows.Forms.Label()
        Me.ProfitLabel = New System.Windows.Forms.Label()
        Me.TaxCaptionLabel = New System.Windows.Forms.Label()
        Me.TaxLabel = New System.Windows.Forms.Label()
        CType(Me.crystalprofitmonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoicesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IncomeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'crystalprofitmonth
        '
        Me.crystalprofitmonth.DataSetName = "crystalprofitmonth"
        Me.crystalprofitmonth.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InvoicesBindingSource
        '
        Me.InvoicesBindingSource.DataMember = "Invoices"
        Me.InvoicesBindingSource.DataSource = Me.crystalprofitmonth
        '
        'InvoicesTableAdapter
        '
        Me.InvoicesTableAdapter.ClearBeforeFill = True
        '
        'AccountsDataSet
        '
        Me.AccountsDataSet.DataSetName = "AccountsDataSet"
        Me.AccountsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ExpensesTableAdapter
        '
        Me.ExpensesTableAdapter.ClearBeforeFill = True
        '
        'Tax_BandingsTableAdapter
        '
        Me.Tax_BandingsTableAdapter.ClearBeforeFill = True
        '
        'IncomeDataGridView
        '
        Me.IncomeDataGridView.AllowUserToAddRows = False
        Me.IncomeDataGridView.AllowUserToDeleteRows = False
        Me.IncomeDataGridView.AutoGenerateColumns = False
        Me.IncomeDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.IncomeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.IncomeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MonthColumn, Me.SumTotalColumn})
        Me.IncomeDataGridView.DataSource = Me.InvoicesBindingSource
        Me.IncomeDataGridView.Location = New System.Drawing.Point(12, 30)
        Me.IncomeDataGridView.Name = "IncomeDataGridView"
        Me.IncomeDataGridView.ReadOnly = True
        Me.IncomeDataGridView.Size = New System.Drawing.Size(300, 300)
        Me.IncomeDataGridView.TabIndex = 1
        '
        'MonthColumn
        '
        Me.MonthColumn.DataPropertyName = "month"
        DataGridViewCellStyle1.Format = "MMMM yyyy"
        Me.MonthColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.MonthColumn.HeaderText = "Month"
        Me.MonthColumn.Name = "MonthColumn"
        Me.MonthColumn.ReadOnly = True
        '
        'SumTotalColumn
        '
        Me.SumTotalColumn.DataPropertyName = "SumTotal"
        DataGridViewCellStyle2.Format = "0.00"
        Me.SumTotalColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.SumTotalColumn.HeaderText = "Income"
        Me.SumTotalColumn.Name = "SumTotalColumn"
        Me.SumTotalColumn.ReadOnly = True
        '
        'IncomeByMonthCaptionLabel
        '
        Me.IncomeByMonthCaptionLabel.AutoSize = True
        Me.IncomeByMonthCaptionLabel.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IncomeByMonthCaptionLabel.Location = New System.Drawing.Point(12, 9)
        Me.IncomeByMonthCaptionLabel.Name = "IncomeByMonthCaptionLabel"
        Me.IncomeByMonthCaptionLabel.Size = New System.Drawing.Size(120, 14)
        Me.IncomeByMonthCaptionLabel.TabIndex = 0
        Me.IncomeByMonthCaptionLabel.Text = "Income by month"
        '
        'IncomeCaptionLabel
        '
        Me.IncomeCaptionLabel.AutoSize = True
        Me.IncomeCaptionLabel.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IncomeCaptionLabel.Location = New System.Drawing.Point(340, 40)
        Me.IncomeCaptionLabel.Name = "IncomeCaptionLabel"
        Me.IncomeCaptionLabel.Size = New System.Drawing.Size(160, 14)
        Me.IncomeCaptionLabel.TabIndex = 2
        Me.IncomeCaptionLabel.Text = "Income (before VAT):"
        '
        'IncomeLabel
        '
        Me.IncomeLabel.AutoSize = True
        Me.IncomeLabel.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IncomeLabel.Location = New System.Drawing.Point(550, 40)
        Me.IncomeLabel.Name = "IncomeLabel"
        Me.IncomeLabel.Size = New System.Drawing.Size(32, 14)
        Me.IncomeLabel.TabIndex = 3
        Me.IncomeLabel.Text = "0.00"
        '
        'ExpensesCaptionLabel
        '
        Me.ExpensesCaptionLabel.AutoSize = True
        Me.ExpensesCaptionLabel.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpensesCaptionLabel.Location = New System.Drawing.Point(340, 70)
        Me.ExpensesCaptionLabel.Name = "ExpensesCaptionLabel"
        Me.ExpensesCaptionLabel.Size = New System.Drawing.Size(176, 14)
        Me.ExpensesCaptionLabel.TabIndex = 4
        Me.ExpensesCaptionLabel.Text = "Expenses (before VAT):"
        '
        'ExpensesLabel
        '
        Me.ExpensesLabel.AutoSize = True
        Me.ExpensesLabel.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpensesLabel.Location = New System.Drawing.Point(550, 70)
        Me.ExpensesLabel.Name = "ExpensesLabel"
        Me.ExpensesLabel.Size = New System.Drawing.Size(32, 14)
        Me.ExpensesLabel.TabIndex = 5
        Me.ExpensesLabel.Text = "0.00"
        '
        'ProfitCaptionLabel
        '
        Me.ProfitCaptionLabel.AutoSize = True
        Me.ProfitCaptionLabel.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProfitCaptionLabel.Location = New System.Drawing.Point(340, 100)
        Me.ProfitCaptionLabel.Name = "ProfitCaptionLabel"
        Me.ProfitCaptionLabel.Size = New System.Drawing.Size(56, 14)
        Me.ProfitCaptionLabel.TabIndex = 6
        Me.ProfitCaptionLabel.Text = "Profit:"
        '
        'ProfitLabel
        '
        Me.ProfitLabel.AutoSize = True
        Me.ProfitLabel.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProfitLabel.Location = New System.Drawing.Point(550, 100)
        Me.ProfitLabel.Name = "ProfitLabel"
        Me.ProfitLabel.Size = New System.Drawing.Size(32, 14)
        Me.ProfitLabel.TabIndex = 7
        Me.ProfitLabel.Text = "0.00"
        '
        'TaxCaptionLabel
        '
        Me.TaxCaptionLabel.AutoSize = True
        Me.TaxCaptionLabel.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxCaptionLabel.Location = New System.Drawing.Point(340, 130)
        Me.TaxCaptionLabel.Name = "TaxCaptionLabel"
        Me.TaxCaptionLabel.Size = New System.Drawing.Size(200, 14)
        Me.TaxCaptionLabel.TabIndex = 8
        Me.TaxCaptionLabel.Text = "Income tax on the profit:"
        '
        'TaxLabel
        '
        Me.TaxLabel.AutoSize = True
        Me.TaxLabel.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxLabel.Location = New System.Drawing.Point(550, 130)
        Me.TaxLabel.Name = "TaxLabel"
        Me.TaxLabel.Size = New System.Drawing.Size(32, 14)
        Me.TaxLabel.TabIndex = 9
        Me.TaxLabel.Text = "0.00"
        '
        'sa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 345)
        Me.Controls.Add(Me.TaxLabel)
        Me.Controls.Add(Me.TaxCaptionLabel)
        Me.Controls.Add(Me.ProfitLabel)
        Me.Controls.Add(Me.ProfitCaptionLabel)
        Me.Controls.Add(Me.ExpensesLabel)
        Me.Controls.Add(Me.ExpensesCaptionLabel)
        Me.Controls.Add(Me.IncomeLabel)
        Me.Controls.Add(Me.IncomeCaptionLabel)
        Me.Controls.Add(Me.IncomeDataGridView)
        Me.Controls.Add(Me.IncomeByMonthCaptionLabel)
        Me.Name = "sa"
        Me.Text = "Self Assessment"
        CType(Me.crystalprofitmonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoicesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IncomeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents crystalprofitmonth As Accounts.crystalprofitmonth
    Friend WithEvents InvoicesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvoicesTableAdapter As Accounts.crystalprofitmonthTableAdapters.InvoicesTableAdapter
    Friend WithEvents AccountsDataSet As Accounts.AccountsDataSet
    Friend WithEvents ExpensesTableAdapter As Accounts.AccountsDataSetTableAdapters.ExpensesTableAdapter
    Friend WithEvents Tax_BandingsTableAdapter As Accounts.AccountsDataSetTableAdapters.Tax_BandingsTableAdapter
    Friend WithEvents IncomeDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents MonthColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SumTotalColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IncomeByMonthCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents IncomeCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents IncomeLabel As System.Windows.Forms.Label
    Friend WithEvents ExpensesCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ExpensesLabel As System.Windows.Forms.Label
    Friend WithEvents ProfitCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ProfitLabel As System.Windows.Forms.Label
    Friend WithEvents TaxCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents TaxLabel As System.Windows.Forms.Label
End Class
