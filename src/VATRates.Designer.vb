<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VATRates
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VATRates))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.CRMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddAProspectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindACustomerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteACustomerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InvoicesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddANewCustomerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindAnInvoiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExpensesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddExpenseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindExpenseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdminToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YourDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IncomeTaxBandingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VATRatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountsDataSet = New Accounts.AccountsDataSet()
        Me.VATRatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VATRatesTableAdapter = New Accounts.AccountsDataSetTableAdapters.VATRatesTableAdapter()
        Me.TableAdapterManager = New Accounts.AccountsDataSetTableAdapters.TableAdapterManager()
        Me.VATRatesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.VATRatesBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.VATRatesDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.AccountsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VATRatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VATRatesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VATRatesBindingNavigator.SuspendLayout()
        CType(Me.VATRatesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CRMToolStripMenuItem, Me.InvoicesToolStripMenuItem, Me.ExpensesToolStripMenuItem, Me.AdminToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(353, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'CRMToolStripMenuItem
        '
        Me.CRMToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddAProspectToolStripMenuItem, Me.FindACustomerToolStripMenuItem, Me.DiaryToolStripMenuItem, Me.DeleteACustomerToolStripMenuItem})
        Me.CRMToolStripMenuItem.Name = "CRMToolStripMenuItem"
        Me.CRMToolStripMenuItem.Size = New System.Drawing.Size(45, 20)
        Me.CRMToolStripMenuItem.Text = "CRM"
        '
        'AddAProspectToolStripMenuItem
        '
        Me.AddAProspectToolStripMenuItem.Name = "AddAProspectToolStripMenuItem"
        Me.AddAProspectToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.AddAProspectToolStripMenuItem.Text = "Add a Customer"
        '
        'FindACustomerToolStripMenuItem
        '
        Me.FindACustomerToolStripMenuItem.Name = "FindACustomerToolStripMenuItem"
        Me.FindACustomerToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.FindACustomerToolStripMenuItem.Text = "Find a customer"
        '
        'DiaryToolStripMenuItem
        '
        Me.DiaryToolStripMenuItem.Name = "DiaryToolStripMenuItem"
        Me.DiaryToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.DiaryToolStripMenuItem.Text = "Diary"
        '
        'DeleteACustomerToolStripMenuItem
        '
        Me.DeleteACustomerToolStripMenuItem.Name = "DeleteACustomerToolStripMenuItem"
        Me.DeleteACustomerToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.DeleteACustomerToolStripMenuItem.Text = "Delete a Customer"
        '
        'InvoicesToolStripMenuItem
        '
        Me.InvoicesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddANewCustomerToolStripMenuItem, Me.FindAnInvoiceToolStripMenuItem, Me.ReportsToolStripMenuItem1})
        Me.InvoicesToolStripMenuItem.Name = "InvoicesToolStripMenuItem"
        Me.InvoicesToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.InvoicesToolStripMenuItem.Text = "Invoices"
        '
        'AddANewCustomerToolStripMenuItem
        '
        Me.AddANewCustomerToolStripMenuItem.Name = "AddANewCustomerToolStripMenuItem"
        Me.AddANewCustomerToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.AddANewCustomerToolStripMenuItem.Text = "Create an Invoice"
        '
        'FindAnInvoiceToolStripMenuItem
        '
        Me.FindAnInvoiceToolStripMenuItem.Name = "FindAnInvoiceToolStripMenuItem"
        Me.FindAnInvoiceToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.FindAnInvoiceToolStripMenuItem.Text = "Find an Invoice"
        '
        'ReportsToolStripMenuItem1
        '
        Me.ReportsToolStripMenuItem1.Name = "ReportsToolStripMenuItem1"
        Me.ReportsToolStripMenuItem1.Size = New System.Drawing.Size(165, 22)
        Me.ReportsToolStripMenuItem1.Text = "Reports"
        '
        'ExpensesToolStripMenuItem
        '
        Me.ExpensesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddExpenseToolStripMenuItem, Me.FindExpenseToolStripMenuItem, Me.ReportsToolStripMenuItem})
        Me.ExpensesToolStripMenuItem.Name = "ExpensesToolStripMenuItem"
        Me.ExpensesToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.ExpensesToolStripMenuItem.Text = "Expenses"
        '
        'AddExpenseToolStripMenuItem
        '
        Me.AddExpenseToolStripMenuItem.Name = "AddExpenseToolStripMenuItem"
        Me.AddExpenseToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.AddExpenseToolStripMenuItem.Text = "Add expense"
        '
        'FindExpenseToolStripMenuItem
        '
        Me.FindExpenseToolStripMenuItem.Name = "FindExpenseToolStripMenuItem"
        Me.FindExpenseToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.FindExpenseToolStripMenuItem.Text = "Find Expense"
        '
        'ReportsToolStripMenuItem
        '
        Me.ReportsToolStripMenuItem.Name = "ReportsToolStripMenuItem"
        Me.ReportsToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.ReportsToolStripMenuItem.Text = "Reports"
        '
        'AdminToolStripMenuItem
        '
        Me.AdminToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.YourDetailsToolStripMenuItem, Me.IncomeTaxBandingsToolStripMenuItem, Me.VATRatesToolStripMenuItem})
        Me.AdminToolStripMenuItem.Name = "AdminToolStripMenuItem"
        Me.AdminToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.AdminToolStripMenuItem.Text = "Admin"
        '
        'YourDetailsToolStripMenuItem
        '
        Me.YourDetailsToolStripMenuItem.Name = "YourDetailsToolStripMenuItem"
        Me.YourDetailsToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.YourDetailsToolStripMenuItem.Text = "Your Details"
        '
        'IncomeTaxBandingsToolStripMenuItem
        '
        Me.IncomeTaxBandingsToolStripMenuItem.Name = "IncomeTaxBandingsToolStripMenuItem"
        Me.IncomeTaxBandingsToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.IncomeTaxBandingsToolStripMenuItem.Text = "Income Tax Bandings"
        '
        'VATRatesToolStripMenuItem
        '
        Me.VATRatesToolStripMenuItem.Name = "VATRatesToolStripMenuItem"
        Me.VATRatesToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.VATRatesToolStripMenuItem.Text = "VAT Rates"
        '
        'AccountsDataSet
        '
        Me.AccountsDataSet.DataSetName = "AccountsDataSet"
        Me.AccountsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VATRatesBindingSource
        '
        Me.VATRatesBindingSource.DataMember = "VATRates"
        Me.VATRatesBindingSource.DataSource = Me.AccountsDataSet
        '
        'VATRatesTableAdapter
        '
        Me.VATRatesTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CategoryTableAdapter = Nothing
        Me.TableAdapterManager.CompanyTableAdapter = Nothing
        Me.TableAdapterManager.CustomersTableAdapter = Nothing
        Me.TableAdapterManager.ExpenseDescriptionsTableAdapter = Nothing
        Me.TableAdapterManager.ExpensesTableAdapter = Nothing
        Me.TableAdapterManager.InvoiceDescriptionsTableAdapter = Nothing
        Me.TableAdapterManager.Tax_BandingsTableAdapter = Nothing
        Me.TableAdapterManager.TitlesTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Accounts.AccountsDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VATRatesTableAdapter = Me.VATRatesTableAdapter
        '
        'VATRatesBindingNavigator
        '
        Me.VATRatesBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.VATRatesBindingNavigator.BindingSource = Me.VATRatesBindingSource
        Me.VATRatesBindingNavigator.CountItem = Nothing
        Me.VATRatesBindingNavigator.DeleteItem = Nothing
        Me.VATRatesBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.VATRatesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.VATRatesBindingNavigatorSaveItem})
        Me.VATRatesBindingNavigator.Location = New System.Drawing.Point(0, 327)
        Me.VATRatesBindingNavigator.MoveFirstItem = Nothing
        Me.VATRatesBindingNavigator.MoveLastItem = Nothing
        Me.VATRatesBindingNavigator.MoveNextItem = Nothing
        Me.VATRatesBindingNavigator.MovePreviousItem = Nothing
        Me.VATRatesBindingNavigator.Name = "VATRatesBindingNavigator"
        Me.VATRatesBindingNavigator.PositionItem = Nothing
        Me.VATRatesBindingNavigator.Size = New System.Drawing.Size(353, 25)
        Me.VATRatesBindingNavigator.TabIndex = 2
        Me.VATRatesBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'VATRatesBindingNavigatorSaveItem
        '
        Me.VATRatesBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.VATRatesBindingNavigatorSaveItem.Image = CType(resources.GetObject("VATRatesBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.VATRatesBindingNavigatorSaveItem.Name = "VATRatesBindingNavigatorSaveItem"
        Me.VATRatesBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.VATRatesBindingNavigatorSaveItem.Text = "Save Data"
        '
        'VATRatesDataGridView
        '
        ' Rates are added with the navigator's Add new. With the grid's own new row, Mono's grid throws
        ' (NullReferenceException in CancelEdit) when Add new puts the first row into an empty list.
        Me.VATRatesDataGridView.AllowUserToAddRows = False
        Me.VATRatesDataGridView.AllowUserToDeleteRows = False
        Me.VATRatesDataGridView.AutoGenerateColumns = False
        Me.VATRatesDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.VATRatesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VATRatesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.VATRatesDataGridView.DataSource = Me.VATRatesBindingSource
        Me.VATRatesDataGridView.Location = New System.Drawing.Point(59, 90)
        Me.VATRatesDataGridView.Name = "VATRatesDataGridView"
        Me.VATRatesDataGridView.Size = New System.Drawing.Size(215, 104)
        Me.VATRatesDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "VAT Rate"
        Me.DataGridViewTextBoxColumn2.HeaderText = "VAT Rate Percentages"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(56, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(212, 14)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "You can add new VAT rates here"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(41, 242)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(267, 48)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Click the Yellow Cross to add a new rate, then click the Blue Disk to save it"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VATRates
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(353, 352)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.VATRatesDataGridView)
        Me.Controls.Add(Me.VATRatesBindingNavigator)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Name = "VATRates"
        Me.Text = "VATRates"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.AccountsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VATRatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VATRatesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VATRatesBindingNavigator.ResumeLayout(False)
        Me.VATRatesBindingNavigator.PerformLayout()
        CType(Me.VATRatesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents CRMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddAProspectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindACustomerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiaryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteACustomerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InvoicesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddANewCustomerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindAnInvoiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExpensesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddExpenseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindExpenseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdminToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YourDetailsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IncomeTaxBandingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VATRatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AccountsDataSet As Accounts.AccountsDataSet
    Friend WithEvents VATRatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VATRatesTableAdapter As Accounts.AccountsDataSetTableAdapters.VATRatesTableAdapter
    Friend WithEvents TableAdapterManager As Accounts.AccountsDataSetTableAdapters.TableAdapterManager
    Friend WithEvents VATRatesBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents VATRatesBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents VATRatesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
