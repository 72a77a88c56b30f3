<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InvoiceReports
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
        Me.InvoicesByMonthDataSet = New Accounts.InvoicesByMonthDataSet()
        Me.InvoicesByMonthBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvoicesByMonthTableAdapter = New Accounts.InvoicesByMonthDataSetTableAdapters.InvoicesTableAdapter()
        Me.OverageInvoicesDataSet = New Accounts.OverageInvoicesDataSet()
        Me.OverageInvoicesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OverageInvoicesTableAdapter = New Accounts.OverageInvoicesDataSetTableAdapters.InvoicesTableAdapter()
        Me.InvoicesByMonthLabel = New System.Windows.Forms.Label()
        Me.InvoicesByMonthDataGridView = New System.Windows.Forms.DataGridView()
        Me.MonthColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YearColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoiceIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoiceDateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SumTotalColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VATTotalColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OverageInvoicesLabel = New System.Windows.Forms.Label()
        Me.OverageInvoicesDataGridView = New System.Windows.Forms.DataGridView()
        Me.OverageInvoiceIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OverageCustomerIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OverageInvoiceDateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OverageInvoiceAmountColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OverageDueDateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OveragePaidColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.InvoicesByMonthDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoicesByMonthBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OverageInvoicesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OverageInvoicesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoicesByMonthDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OverageInvoicesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'InvoicesByMonthDataSet
        '
        Me.InvoicesByMonthDataSet.DataSetName = "InvoicesByMonthDataSet"
        Me.InvoicesByMonthDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InvoicesByMonthBindingSource
        '
        Me.InvoicesByMonthBindingSource.DataMember = "Invoices"
        Me.InvoicesByMonthBindingSource.DataSource = Me.InvoicesByMonthDataSet
        '
        'InvoicesByMonthTableAdapter
        '
        Me.InvoicesByMonthTableAdapter.ClearBeforeFill = True
        '
        'OverageInvoicesDataSet
        '
        Me.OverageInvoicesDataSet.DataSetName = "OverageInvoicesDataSet"
        Me.OverageInvoicesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OverageInvoicesBindingSource
        '
        Me.OverageInvoicesBindingSource.DataMember = "Invoices"
        Me.OverageInvoicesBindingSource.DataSource = Me.OverageInvoicesDataSet
        '
        'OverageInvoicesTableAdapter
        '
        Me.OverageInvoicesTableAdapter.ClearBeforeFill = True
        '
        'InvoicesByMonthLabel
        '
        Me.InvoicesByMonthLabel.AutoSize = True
        Me.InvoicesByMonthLabel.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoicesByMonthLabel.Location = New System.Drawing.Point(12, 9)
        Me.InvoicesByMonthLabel.Name = "InvoicesByMonthLabel"
        Me.InvoicesByMonthLabel.Size = New System.Drawing.Size(130, 14)
        Me.InvoicesByMonthLabel.TabIndex = 0
        Me.InvoicesByMonthLabel.Text = "Invoices by month"
        '
        'InvoicesByMonthDataGridView
        '
        Me.InvoicesByMonthDataGridView.AllowUserToAddRows = False
        Me.InvoicesByMonthDataGridView.AllowUserToDeleteRows = False
        Me.InvoicesByMonthDataGridView.AutoGenerateColumns = False
        Me.InvoicesByMonthDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.InvoicesByMonthDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.InvoicesByMonthDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MonthColumn, Me.YearColumn, Me.InvoiceIDColumn, Me.InvoiceDateColumn, Me.SumTotalColumn, Me.VATTotalColumn})
        Me.InvoicesByMonthDataGridView.DataSource = Me.InvoicesByMonthBindingSource
        Me.InvoicesByMonthDataGridView.Location = New System.Drawing.Point(12, 30)
        Me.InvoicesByMonthDataGridView.Name = "InvoicesByMonthDataGridView"
        Me.InvoicesByMonthDataGridView.ReadOnly = True
        Me.InvoicesByMonthDataGridView.Size = New System.Drawing.Size(760, 240)
        Me.InvoicesByMonthDataGridView.TabIndex = 1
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
        'InvoiceIDColumn
        '
        Me.InvoiceIDColumn.DataPropertyName = "InvoiceID"
        Me.InvoiceIDColumn.HeaderText = "Invoice Number"
        Me.InvoiceIDColumn.Name = "InvoiceIDColumn"
        Me.InvoiceIDColumn.ReadOnly = True
        '
        'InvoiceDateColumn
        '
        Me.InvoiceDateColumn.DataPropertyName = "Invoice Date"
        DataGridViewCellStyle1.Format = "dd MMM yy"
        Me.InvoiceDateColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.InvoiceDateColumn.HeaderText = "Invoice Date"
        Me.InvoiceDateColumn.Name = "InvoiceDateColumn"
        Me.InvoiceDateColumn.ReadOnly = True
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
        'OverageInvoicesLabel
        '
        Me.OverageInvoicesLabel.AutoSize = True
        Me.OverageInvoicesLabel.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OverageInvoicesLabel.Location = New System.Drawing.Point(12, 285)
        Me.OverageInvoicesLabel.Name = "OverageInvoicesLabel"
        Me.OverageInvoicesLabel.Size = New System.Drawing.Size(120, 14)
        Me.OverageInvoicesLabel.TabIndex = 2
        Me.OverageInvoicesLabel.Text = "Overdue invoices"
        '
        'OverageInvoicesDataGridView
        '
        Me.OverageInvoicesDataGridView.AllowUserToAddRows = False
        Me.OverageInvoicesDataGridView.AllowUserToDeleteRows = False
        Me.OverageInvoicesDataGridView.AutoGenerateColumns = False
        Me.OverageInvoicesDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.OverageInvoicesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OverageInvoicesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OverageInvoiceIDColumn, Me.OverageCustomerIDColumn, Me.OverageInvoiceDateColumn, Me.OverageInvoiceAmountColumn, Me.OverageDueDateColumn, Me.OveragePaidColumn})
        Me.OverageInvoicesDataGridView.DataSource = Me.OverageInvoicesBindingSource
        Me.OverageInvoicesDataGridView.Location = New System.Drawing.Point(12, 306)
        Me.OverageInvoicesDataGridView.Name = "OverageInvoicesDataGridView"
        Me.OverageInvoicesDataGridView.ReadOnly = True
        Me.OverageInvoicesDataGridView.Size = New System.Drawing.Size(760, 240)
        Me.OverageInvoicesDataGridView.TabIndex = 3
        '
        'OverageInvoiceIDColumn
        '
        Me.OverageInvoiceIDColumn.DataPropertyName = "InvoiceID"
        Me.OverageInvoiceIDColumn.HeaderText = "Invoice Number"
        Me.OverageInvoiceIDColumn.Name = "OverageInvoiceIDColumn"
        Me.OverageInvoiceIDColumn.ReadOnly = True
        '
        'OverageCustomerIDColumn
        '
        Me.OverageCustomerIDColumn.DataPropertyName = "CustomerID"
        Me.OverageCustomerIDColumn.HeaderText = "Customer"
        Me.OverageCustomerIDColumn.Name = "OverageCustomerIDColumn"
        Me.OverageCustomerIDColumn.ReadOnly = True
        '
        'OverageInvoiceDateColumn
        '
        Me.OverageInvoiceDateColumn.DataPropertyName = "Invoice Date"
        DataGridViewCellStyle4.Format = "dd MMM yy"
        Me.OverageInvoiceDateColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.OverageInvoiceDateColumn.HeaderText = "Invoice Date"
        Me.OverageInvoiceDateColumn.Name = "OverageInvoiceDateColumn"
        Me.OverageInvoiceDateColumn.ReadOnly = True
        '
        'OverageInvoiceAmountColumn
        '
        Me.OverageInvoiceAmountColumn.DataPropertyName = "Invoice Amount"
        DataGridViewCellStyle5.Format = "0.00"
        Me.OverageInvoiceAmountColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.OverageInvoiceAmountColumn.HeaderText = "Invoice Amount"
        Me.OverageInvoiceAmountColumn.Name = "OverageInvoiceAmountColumn"
        Me.OverageInvoiceAmountColumn.ReadOnly = True
        '
        'OverageDueDateColumn
        '
        Me.OverageDueDateColumn.DataPropertyName = "Due Date"
        DataGridViewCellStyle6.Format = "dd MMM yy"
        Me.OverageDueDateColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.OverageDueDateColumn.HeaderText = "Due Date"
        Me.OverageDueDateColumn.Name = "OverageDueDateColumn"
        Me.OverageDueDateColumn.ReadOnly = True
        '
        'OveragePaidColumn
        '
        Me.OveragePaidColumn.DataPropertyName = "Paid"
        Me.OveragePaidColumn.HeaderText = "Paid"
        Me.OveragePaidColumn.Name = "OveragePaidColumn"
        Me.OveragePaidColumn.ReadOnly = True
        '
        'InvoiceReports
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.OverageInvoicesDataGridView)
        Me.Controls.Add(Me.OverageInvoicesLabel)
        Me.Controls.Add(Me.InvoicesByMonthDataGridView)
        Me.Controls.Add(Me.InvoicesByMonthLabel)
        Me.Name = "InvoiceReports"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Invoice Reports"
        CType(Me.InvoicesByMonthDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoicesByMonthBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OverageInvoicesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OverageInvoicesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoicesByMonthDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OverageInvoicesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents InvoicesByMonthDataSet As Accounts.InvoicesByMonthDataSet
    Friend WithEvents InvoicesByMonthBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvoicesByMonthTableAdapter As Accounts.InvoicesByMonthDataSetTableAdapters.InvoicesTableAdapter
    Friend WithEvents OverageInvoicesDataSet As Accounts.OverageInvoicesDataSet
    Friend WithEvents OverageInvoicesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OverageInvoicesTableAdapter As Accounts.OverageInvoicesDataSetTableAdapters.InvoicesTableAdapter
    Friend WithEvents InvoicesByMonthLabel As System.Windows.Forms.Label
    Friend WithEvents InvoicesByMonthDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents MonthColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YearColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvoiceIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvoiceDateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SumTotalColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VATTotalColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OverageInvoicesLabel As System.Windows.Forms.Label
    Friend WithEvents OverageInvoicesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents OverageInvoiceIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OverageCustomerIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OverageInvoiceDateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OverageInvoiceAmountColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OverageDueDateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OveragePaidColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
