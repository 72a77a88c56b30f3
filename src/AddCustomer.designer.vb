<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddCustomer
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
        Dim TitleLabel As System.Windows.Forms.Label
        Dim First_NameLabel As System.Windows.Forms.Label
        Dim SurnameLabel As System.Windows.Forms.Label
        Dim Company_NameLabel As System.Windows.Forms.Label
        Dim Address_1Label As System.Windows.Forms.Label
        Dim Address_2Label As System.Windows.Forms.Label
        Dim Address_3Label As System.Windows.Forms.Label
        Dim Post_CodeLabel As System.Windows.Forms.Label
        Dim PhoneLabel As System.Windows.Forms.Label
        Dim FaxLabel As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim MobileLabel As System.Windows.Forms.Label
        Dim CategoryLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddCustomer))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.CRMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomersTableAdapter = New Accounts.AccountsDataSetTableAdapters.CustomersTableAdapter()
        Me.TableAdapterManager = New Accounts.AccountsDataSetTableAdapters.TableAdapterManager()
        Me.CategoryTableAdapter = New Accounts.AccountsDataSetTableAdapters.CategoryTableAdapter()
        Me.TitlesTableAdapter = New Accounts.AccountsDataSetTableAdapters.TitlesTableAdapter()
        Me.CustomersBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.TitlesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CategoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TitleComboBox = New System.Windows.Forms.ComboBox()
        Me.First_NameTextBox = New System.Windows.Forms.TextBox()
        Me.SurnameTextBox = New System.Windows.Forms.TextBox()
        Me.Company_NameTextBox = New System.Windows.Forms.TextBox()
        Me.Address_1TextBox = New System.Windows.Forms.TextBox()
        Me.Address_2TextBox = New System.Windows.Forms.TextBox()
        Me.Address_3TextBox = New System.Windows.Forms.TextBox()
        Me.Post_CodeTextBox = New System.Windows.Forms.TextBox()
        Me.PhoneTextBox = New System.Windows.Forms.TextBox()
        Me.FaxTextBox = New System.Windows.Forms.TextBox()
        Me.EmailTextBox = New System.Windows.Forms.TextBox()
        Me.MobileTextBox = New System.Windows.Forms.TextBox()
        Me.CategoryComboBox = New System.Windows.Forms.ComboBox()
        TitleLabel = New System.Windows.Forms.Label()
        First_NameLabel = New System.Windows.Forms.Label()
        SurnameLabel = New System.Windows.Forms.Label()
        Company_NameLabel = New System.Windows.Forms.Label()
        Address_1Label = New System.Windows.Forms.Label()
        Address_2Label = New System.Windows.Forms.Label()
        Address_3Label = New System.Windows.Forms.Label()
        Post_CodeLabel = New System.Windows.Forms.Label()
        PhoneLabel = New System.Windows.Forms.Label()
        FaxLabel = New System.Windows.Forms.Label()
        EmailLabel = New System.Windows.Forms.Label()
        MobileLabel = New System.Windows.Forms.Label()
        CategoryLabel = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.AccountsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomersBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomersBindingNavigator.SuspendLayout()
        CType(Me.TitlesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TitleLabel
        '
        TitleLabel.AutoSize = True
        TitleLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TitleLabel.Location = New System.Drawing.Point(46, 12)
        TitleLabel.Name = "TitleLabel"
        TitleLabel.Size = New System.Drawing.Size(36, 13)
        TitleLabel.TabIndex = 29
        TitleLabel.Text = "Title:"
        '
        'First_NameLabel
        '
        First_NameLabel.AutoSize = True
        First_NameLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        First_NameLabel.Location = New System.Drawing.Point(46, 39)
        First_NameLabel.Name = "First_NameLabel"
        First_NameLabel.Size = New System.Drawing.Size(73, 13)
        First_NameLabel.TabIndex = 31
        First_NameLabel.Text = "First Name:"
        '
        'SurnameLabel
        '
        SurnameLabel.AutoSize = True
        SurnameLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SurnameLabel.Location = New System.Drawing.Point(46, 65)
        SurnameLabel.Name = "SurnameLabel"
        SurnameLabel.Size = New System.Drawing.Size(64, 13)
        SurnameLabel.TabIndex = 33
        SurnameLabel.Text = "Surname:"
        '
        'Company_NameLabel
        '
        Company_NameLabel.AutoSize = True
        Company_NameLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Company_NameLabel.Location = New System.Drawing.Point(46, 91)
        Company_NameLabel.Name = "Company_NameLabel"
        Company_NameLabel.Size = New System.Drawing.Size(104, 13)
        Company_NameLabel.TabIndex = 35
        Company_NameLabel.Text = "Company Name:"
        '
        'Address_1Label
        '
        Address_1Label.AutoSize = True
        Address_1Label.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Address_1Label.Location = New System.Drawing.Point(46, 117)
        Address_1Label.Name = "Address_1Label"
        Address_1Label.Size = New System.Drawing.Size(69, 13)
        Address_1Label.TabIndex = 37
        Address_1Label.Text = "Address 1:"
        '
        'Address_2Label
        '
        Address_2Label.AutoSize = True
        Address_2Label.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Address_2Label.Location = New System.Drawing.Point(46, 143)
        Address_2Label.Name = "Address_2Label"
        Address_2Label.Size = New System.Drawing.Size(69, 13)
        Address_2Label.TabIndex = 39
        Address_2Label.Text = "Address 2:"
        '
        'Address_3Label
        '
        Address_3Label.AutoSize = True
        Address_3Label.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Address_3Label.Location = New System.Drawing.Point(46, 169)
        Address_3Label.Name = "Address_3Label"
        Address_3Label.Size = New System.Drawing.Size(69, 13)
        Address_3Label.TabIndex = 41
        Address_3Label.Text = "Address 3:"
        '
        'Post_CodeLabel
        '
        Post_CodeLabel.AutoSize = True
        Post_CodeLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Post_CodeLabel.Location = New System.Drawing.Point(46, 195)
        Post_CodeLabel.Name = "Post_CodeLabel"
        Post_CodeLabel.Size = New System.Drawing.Size(70, 13)
        Post_CodeLabel.TabIndex = 43
        Post_CodeLabel.Text = "Post Code:"
        '
        'PhoneLabel
        '
        PhoneLabel.AutoSize = True
        PhoneLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PhoneLabel.Location = New System.Drawing.Point(46, 221)
        PhoneLabel.Name = "PhoneLabel"
        PhoneLabel.Size = New System.Drawing.Size(47, 13)
        PhoneLabel.TabIndex = 45
        PhoneLabel.Text = "Phone:"
        '
        'FaxLabel
        '
        FaxLabel.AutoSize = True
        FaxLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FaxLabel.Location = New System.Drawing.Point(46, 247)
        FaxLabel.Name = "FaxLabel"
        FaxLabel.Size = New System.Drawing.Size(32, 13)
        FaxLabel.TabIndex = 47
        FaxLabel.Text = "Fax:"
        '
        'EmailLabel
        '
        EmailLabel.AutoSize = True
        EmailLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EmailLabel.Location = New System.Drawing.Point(46, 273)
        EmailLabel.Name = "EmailLabel"
        EmailLabel.Size = New System.Drawing.Size(43, 13)
        EmailLabel.TabIndex = 49
        EmailLabel.Text = "Email:"
        '
        'MobileLabel
        '
        MobileLabel.AutoSize = True
        MobileLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MobileLabel.Location = New System.Drawing.Point(46, 299)
        MobileLabel.Name = "MobileLabel"
        MobileLabel.Size = New System.Drawing.Size(48, 13)
        MobileLabel.TabIndex = 51
        MobileLabel.Text = "Mobile:"
        '
        'CategoryLabel
        '
        CategoryLabel.AutoSize = True
        CategoryLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CategoryLabel.Location = New System.Drawing.Point(46, 325)
        CategoryLabel.Name = "CategoryLabel"
        CategoryLabel.Size = New System.Drawing.Size(65, 13)
        CategoryLabel.TabIndex = 53
        CategoryLabel.Text = "Category:"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CRMToolStripMenuItem, Me.InvoicesToolStripMenuItem, Me.ExpensesToolStripMenuItem, Me.AdminToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(526, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'CRMToolStripMenuItem
        '
        Me.CRMToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FindACustomerToolStripMenuItem, Me.DiaryToolStripMenuItem, Me.DeleteACustomerToolStripMenuItem})
        Me.CRMToolStripMenuItem.Name = "CRMToolStripMenuItem"
        Me.CRMToolStripMenuItem.Size = New System.Drawing.Size(45, 20)
        Me.CRMToolStripMenuItem.Text = "CRM"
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
        'CustomersBindingSource
        '
        Me.CustomersBindingSource.DataMember = "Customers"
        Me.CustomersBindingSource.DataSource = Me.AccountsDataSet
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CategoryTableAdapter = Me.CategoryTableAdapter
        Me.TableAdapterManager.CompanyTableAdapter = Nothing
        Me.TableAdapterManager.CustomersTableAdapter = Me.CustomersTableAdapter
        Me.TableAdapterManager.ExpenseDescriptionsTableAdapter = Nothing
        Me.TableAdapterManager.ExpensesTableAdapter = Nothing
        Me.TableAdapterManager.InvoiceDescriptionsTableAdapter = Nothing
        Me.TableAdapterManager.InvoicesTableAdapter = Nothing
        Me.TableAdapterManager.Tax_BandingsTableAdapter = Nothing
        Me.TableAdapterManager.TitlesTableAdapter = Me.TitlesTableAdapter
        Me.TableAdapterManager.UpdateOrder = Accounts.AccountsDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VATRatesTableAdapter = Nothing
        Me.TableAdapterManager.YesNoTableAdapter = Nothing
        '
        'CategoryTableAdapter
        '
        Me.CategoryTableAdapter.ClearBeforeFill = True
        '
        'TitlesTableAdapter
        '
        Me.TitlesTableAdapter.ClearBeforeFill = True
        '
        'CustomersBindingNavigator
        '
        Me.CustomersBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.CustomersBindingNavigator.BindingSource = Me.CustomersBindingSource
        Me.CustomersBindingNavigator.CountItem = Nothing
        Me.CustomersBindingNavigator.DeleteItem = Nothing
        Me.CustomersBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.CustomersBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.CustomersBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem})
        Me.CustomersBindingNavigator.Location = New System.Drawing.Point(440, 46)
        Me.CustomersBindingNavigator.MoveFirstItem = Nothing
        Me.CustomersBindingNavigator.MoveLastItem = Nothing
        Me.CustomersBindingNavigator.MoveNextItem = Nothing
        Me.CustomersBindingNavigator.MovePreviousItem = Nothing
        Me.CustomersBindingNavigator.Name = "CustomersBindingNavigator"
        Me.CustomersBindingNavigator.PositionItem = Nothing
        Me.CustomersBindingNavigator.Size = New System.Drawing.Size(26, 25)
        Me.CustomersBindingNavigator.TabIndex = 2
        Me.CustomersBindingNavigator.Text = "BindingNavigator1"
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
        'TitlesBindingSource
        '
        Me.TitlesBindingSource.DataMember = "Titles"
        Me.TitlesBindingSource.DataSource = Me.AccountsDataSet
        '
        'CategoryBindingSource
        '
        Me.CategoryBindingSource.DataMember = "Category"
        Me.CategoryBindingSource.DataSource = Me.AccountsDataSet
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(57, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(380, 18)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "Click the yellow cross to add a new customer"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(TitleLabel)
        Me.Panel1.Controls.Add(Me.TitleComboBox)
        Me.Panel1.Controls.Add(First_NameLabel)
        Me.Panel1.Controls.Add(Me.First_NameTextBox)
        Me.Panel1.Controls.Add(SurnameLabel)
        Me.Panel1.Controls.Add(Me.SurnameTextBox)
        Me.Panel1.Controls.Add(Company_NameLabel)
        Me.Panel1.Controls.Add(Me.Company_NameTextBox)
        Me.Panel1.Controls.Add(Address_1Label)
        Me.Panel1.Controls.Add(Me.Address_1TextBox)
        Me.Panel1.Controls.Add(Address_2Label)
        Me.Panel1.Controls.Add(Me.Address_2TextBox)
        Me.Panel1.Controls.Add(Address_3Label)
        Me.Panel1.Controls.Add(Me.Address_3TextBox)
        Me.Panel1.Controls.Add(Post_CodeLabel)
        Me.Panel1.Controls.Add(Me.Post_CodeTextBox)
        Me.Panel1.Controls.Add(PhoneLabel)
        Me.Panel1.Controls.Add(Me.PhoneTextBox)
        Me.Panel1.Controls.Add(FaxLabel)
        Me.Panel1.Controls.Add(Me.FaxTextBox)
        Me.Panel1.Controls.Add(EmailLabel)
        Me.Panel1.Controls.Add(Me.EmailTextBox)
        Me.Panel1.Controls.Add(MobileLabel)
        Me.Panel1.Controls.Add(Me.MobileTextBox)
        Me.Panel1.Controls.Add(CategoryLabel)
        Me.Panel1.Controls.Add(Me.CategoryComboBox)
        Me.Panel1.Location = New System.Drawing.Point(26, 85)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(458, 403)
        Me.Panel1.TabIndex = 30
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(365, 367)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 55
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TitleComboBox
        '
        Me.TitleComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Title", True))
        Me.TitleComboBox.DataSource = Me.TitlesBindingSource
        Me.TitleComboBox.DisplayMember = "Title"
        Me.TitleComboBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleComboBox.FormattingEnabled = True
        Me.TitleComboBox.Location = New System.Drawing.Point(180, 9)
        Me.TitleComboBox.Name = "TitleComboBox"
        Me.TitleComboBox.Size = New System.Drawing.Size(121, 21)
        Me.TitleComboBox.TabIndex = 30
        Me.TitleComboBox.ValueMember = "Title"
        '
        'First_NameTextBox
        '
        Me.First_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "First Name", True))
        Me.First_NameTextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.First_NameTextBox.Location = New System.Drawing.Point(180, 36)
        Me.First_NameTextBox.Name = "First_NameTextBox"
        Me.First_NameTextBox.Size = New System.Drawing.Size(233, 21)
        Me.First_NameTextBox.TabIndex = 32
        '
        'SurnameTextBox
        '
        Me.SurnameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Surname", True))
        Me.SurnameTextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SurnameTextBox.Location = New System.Drawing.Point(180, 62)
        Me.SurnameTextBox.Name = "SurnameTextBox"
        Me.SurnameTextBox.Size = New System.Drawing.Size(233, 21)
        Me.SurnameTextBox.TabIndex = 34
        '
        'Company_NameTextBox
        '
        Me.Company_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Company Name", True))
        Me.Company_NameTextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Company_NameTextBox.Location = New System.Drawing.Point(180, 88)
        Me.Company_NameTextBox.Name = "Company_NameTextBox"
        Me.Company_NameTextBox.Size = New System.Drawing.Size(233, 21)
        Me.Company_NameTextBox.TabIndex = 36
        '
        'Address_1TextBox
        '
        Me.Address_1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Address 1", True))
        Me.Address_1TextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address_1TextBox.Location = New System.Drawing.Point(180, 114)
        Me.Address_1TextBox.Name = "Address_1TextBox"
        Me.Address_1TextBox.Size = New System.Drawing.Size(233, 21)
        Me.Address_1TextBox.TabIndex = 38
        '
        'Address_2TextBox
        '
        Me.Address_2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Address 2", True))
        Me.Address_2TextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address_2TextBox.Location = New System.Drawing.Point(180, 140)
        Me.Address_2TextBox.Name = "Address_2TextBox"
        Me.Address_2TextBox.Size = New System.Drawing.Size(233, 21)
        Me.Address_2TextBox.TabIndex = 40
        '
        'Address_3TextBox
        '
        Me.Address_3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Address 3", True))
        Me.Address_3TextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address_3TextBox.Location = New System.Drawing.Point(180, 166)
        Me.Address_3TextBox.Name = "Address_3TextBox"
        Me.Address_3TextBox.Size = New System.Drawing.Size(233, 21)
        Me.Address_3TextBox.TabIndex = 42
        '
        'Post_CodeTextBox
        '
        Me.Post_CodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Post Code", True))
        Me.Post_CodeTextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Post_CodeTextBox.Location = New System.Drawing.Point(180, 192)
        Me.Post_CodeTextBox.Name = "Post_CodeTextBox"
        Me.Post_CodeTextBox.Size = New System.Drawing.Size(233, 21)
        Me.Post_CodeTextBox.TabIndex = 44
        '
        'PhoneTextBox
        '
        Me.PhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Phone", True))
        Me.PhoneTextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneTextBox.Location = New System.Drawing.Point(180, 218)
        Me.PhoneTextBox.Name = "PhoneTextBox"
        Me.PhoneTextBox.Size = New System.Drawing.Size(233, 21)
        Me.PhoneTextBox.TabIndex = 46
        '
        'FaxTextBox
        '
        Me.FaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Fax", True))
        Me.FaxTextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaxTextBox.Location = New System.Drawing.Point(180, 244)
        Me.FaxTextBox.Name = "FaxTextBox"
        Me.FaxTextBox.Size = New System.Drawing.Size(233, 21)
        Me.FaxTextBox.TabIndex = 48
        '
        'EmailTextBox
        '
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Email", True))
        Me.EmailTextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailTextBox.Location = New System.Drawing.Point(180, 270)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(233, 21)
        Me.EmailTextBox.TabIndex = 50
        '
        'MobileTextBox
        '
        Me.MobileTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Mobile", True))
        Me.MobileTextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MobileTextBox.Location = New System.Drawing.Point(180, 296)
        Me.MobileTextBox.Name = "MobileTextBox"
        Me.MobileTextBox.Size = New System.Drawing.Size(233, 21)
        Me.MobileTextBox.TabIndex = 52
        '
        'CategoryComboBox
        '
        Me.CategoryComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Category", True))
        Me.CategoryComboBox.DataSource = Me.CategoryBindingSource
        Me.CategoryComboBox.DisplayMember = "Category Name"
        Me.CategoryComboBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CategoryComboBox.FormattingEnabled = True
        Me.CategoryComboBox.Location = New System.Drawing.Point(180, 322)
        Me.CategoryComboBox.Name = "CategoryComboBox"
        Me.CategoryComboBox.Size = New System.Drawing.Size(233, 21)
        Me.CategoryComboBox.TabIndex = 54
        Me.CategoryComboBox.ValueMember = "Category Name"
        '
        'AddCustomer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(526, 525)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CustomersBindingNavigator)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Name = "AddCustomer"
        Me.Text = "AddCustomer"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.AccountsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomersBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CustomersBindingNavigator.ResumeLayout(False)
        Me.CustomersBindingNavigator.PerformLayout()
        CType(Me.TitlesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents CRMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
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
    Friend WithEvents CustomersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomersTableAdapter As Accounts.AccountsDataSetTableAdapters.CustomersTableAdapter
    Friend WithEvents TableAdapterManager As Accounts.AccountsDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CustomersBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TitlesTableAdapter As Accounts.AccountsDataSetTableAdapters.TitlesTableAdapter
    Friend WithEvents TitlesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CategoryTableAdapter As Accounts.AccountsDataSetTableAdapters.CategoryTableAdapter
    Friend WithEvents CategoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TitleComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents First_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SurnameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Company_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Address_1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Address_2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Address_3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Post_CodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MobileTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CategoryComboBox As System.Windows.Forms.ComboBox
End Class
