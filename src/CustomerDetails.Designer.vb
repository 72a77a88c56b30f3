<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustomerDetails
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
        Me.AccountsDataSet = New Accounts.AccountsDataSet()
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomersTableAdapter = New Accounts.AccountsDataSetTableAdapters.CustomersTableAdapter()
        Me.TableAdapterManager = New Accounts.AccountsDataSetTableAdapters.TableAdapterManager()
        Me.CategoryTableAdapter = New Accounts.AccountsDataSetTableAdapters.CategoryTableAdapter()
        Me.TitlesTableAdapter = New Accounts.AccountsDataSetTableAdapters.TitlesTableAdapter()
        Me.TitleComboBox = New System.Windows.Forms.ComboBox()
        Me.TitlesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.CategoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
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
        CType(Me.AccountsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TitlesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TitleLabel
        '
        TitleLabel.AutoSize = True
        TitleLabel.Location = New System.Drawing.Point(122, 45)
        TitleLabel.Name = "TitleLabel"
        TitleLabel.Size = New System.Drawing.Size(30, 13)
        TitleLabel.TabIndex = 1
        TitleLabel.Text = "Title:"
        '
        'First_NameLabel
        '
        First_NameLabel.AutoSize = True
        First_NameLabel.Location = New System.Drawing.Point(122, 72)
        First_NameLabel.Name = "First_NameLabel"
        First_NameLabel.Size = New System.Drawing.Size(60, 13)
        First_NameLabel.TabIndex = 3
        First_NameLabel.Text = "First Name:"
        '
        'SurnameLabel
        '
        SurnameLabel.AutoSize = True
        SurnameLabel.Location = New System.Drawing.Point(122, 98)
        SurnameLabel.Name = "SurnameLabel"
        SurnameLabel.Size = New System.Drawing.Size(52, 13)
        SurnameLabel.TabIndex = 5
        SurnameLabel.Text = "Surname:"
        '
        'Company_NameLabel
        '
        Company_NameLabel.AutoSize = True
        Company_NameLabel.Location = New System.Drawing.Point(122, 124)
        Company_NameLabel.Name = "Company_NameLabel"
        Company_NameLabel.Size = New System.Drawing.Size(85, 13)
        Company_NameLabel.TabIndex = 7
        Company_NameLabel.Text = "Company Name:"
        '
        'Address_1Label
        '
        Address_1Label.AutoSize = True
        Address_1Label.Location = New System.Drawing.Point(122, 150)
        Address_1Label.Name = "Address_1Label"
        Address_1Label.Size = New System.Drawing.Size(57, 13)
        Address_1Label.TabIndex = 9
        Address_1Label.Text = "Address 1:"
        '
        'Address_2Label
        '
        Address_2Label.AutoSize = True
        Address_2Label.Location = New System.Drawing.Point(122, 176)
        Address_2Label.Name = "Address_2Label"
        Address_2Label.Size = New System.Drawing.Size(57, 13)
        Address_2Label.TabIndex = 11
        Address_2Label.Text = "Address 2:"
        '
        'Address_3Label
        '
        Address_3Label.AutoSize = True
        Address_3Label.Location = New System.Drawing.Point(122, 202)
        Address_3Label.Name = "Address_3Label"
        Address_3Label.Size = New System.Drawing.Size(57, 13)
        Address_3Label.TabIndex = 13
        Address_3Label.Text = "Address 3:"
        '
        'Post_CodeLabel
        '
        Post_CodeLabel.AutoSize = True
        Post_CodeLabel.Location = New System.Drawing.Point(122, 228)
        Post_CodeLabel.Name = "Post_CodeLabel"
        Post_CodeLabel.Size = New System.Drawing.Size(59, 13)
        Post_CodeLabel.TabIndex = 15
        Post_CodeLabel.Text = "Post Code:"
        '
        'PhoneLabel
        '
        PhoneLabel.AutoSize = True
        PhoneLabel.Location = New System.Drawing.Point(122, 254)
        PhoneLabel.Name = "PhoneLabel"
        PhoneLabel.Size = New System.Drawing.Size(41, 13)
        PhoneLabel.TabIndex = 17
        PhoneLabel.Text = "Phone:"
        '
        'FaxLabel
        '
        FaxLabel.AutoSize = True
        FaxLabel.Location = New System.Drawing.Point(122, 280)
        FaxLabel.Name = "FaxLabel"
        FaxLabel.Size = New System.Drawing.Size(27, 13)
        FaxLabel.TabIndex = 19
        FaxLabel.Text = "Fax:"
        '
        'EmailLabel
        '
        EmailLabel.AutoSize = True
        EmailLabel.Location = New System.Drawing.Point(122, 306)
        EmailLabel.Name = "EmailLabel"
        EmailLabel.Size = New System.Drawing.Size(35, 13)
        EmailLabel.TabIndex = 21
        EmailLabel.Text = "Email:"
        '
        'MobileLabel
        '
        MobileLabel.AutoSize = True
        MobileLabel.Location = New System.Drawing.Point(122, 332)
        MobileLabel.Name = "MobileLabel"
        MobileLabel.Size = New System.Drawing.Size(41, 13)
        MobileLabel.TabIndex = 23
        MobileLabel.Text = "Mobile:"
        '
        'CategoryLabel
        '
        CategoryLabel.AutoSize = True
        CategoryLabel.Location = New System.Drawing.Point(122, 358)
        CategoryLabel.Name = "CategoryLabel"
        CategoryLabel.Size = New System.Drawing.Size(52, 13)
        CategoryLabel.TabIndex = 25
        CategoryLabel.Text = "Category:"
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
        Me.TableAdapterManager.Tax_BandingsTableAdapter = Nothing
        Me.TableAdapterManager.TitlesTableAdapter = Me.TitlesTableAdapter
        Me.TableAdapterManager.UpdateOrder = Accounts.AccountsDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VATRatesTableAdapter = Nothing
        '
        'CategoryTableAdapter
        '
        Me.CategoryTableAdapter.ClearBeforeFill = True
        '
        'TitlesTableAdapter
        '
        Me.TitlesTableAdapter.ClearBeforeFill = True
        '
        'TitleComboBox
        '
        Me.TitleComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Title", True))
        Me.TitleComboBox.DataSource = Me.TitlesBindingSource
        Me.TitleComboBox.DisplayMember = "Title"
        Me.TitleComboBox.FormattingEnabled = True
        Me.TitleComboBox.Location = New System.Drawing.Point(213, 42)
        Me.TitleComboBox.Name = "TitleComboBox"
        Me.TitleComboBox.Size = New System.Drawing.Size(121, 21)
        Me.TitleComboBox.TabIndex = 2
        Me.TitleComboBox.ValueMember = "Title"
        '
        'TitlesBindingSource
        '
        Me.TitlesBindingSource.DataMember = "Titles"
        Me.TitlesBindingSource.DataSource = Me.AccountsDataSet
        '
        'First_NameTextBox
        '
        Me.First_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "First Name", True))
        Me.First_NameTextBox.Location = New System.Drawing.Point(213, 69)
        Me.First_NameTextBox.Name = "First_NameTextBox"
        Me.First_NameTextBox.Size = New System.Drawing.Size(121, 20)
        Me.First_NameTextBox.TabIndex = 4
        '
        'SurnameTextBox
        '
        Me.SurnameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Surname", True))
        Me.SurnameTextBox.Location = New System.Drawing.Point(213, 95)
        Me.SurnameTextBox.Name = "SurnameTextBox"
        Me.SurnameTextBox.Size = New System.Drawing.Size(121, 20)
        Me.SurnameTextBox.TabIndex = 6
        '
        'Company_NameTextBox
        '
        Me.Company_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Company Name", True))
        Me.Company_NameTextBox.Location = New System.Drawing.Point(213, 121)
        Me.Company_NameTextBox.Name = "Company_NameTextBox"
        Me.Company_NameTextBox.Size = New System.Drawing.Size(121, 20)
        Me.Company_NameTextBox.TabIndex = 8
        '
        'Address_1TextBox
        '
        Me.Address_1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Address 1", True))
        Me.Address_1TextBox.Location = New System.Drawing.Point(213, 147)
        Me.Address_1TextBox.Name = "Address_1TextBox"
        Me.Address_1TextBox.Size = New System.Drawing.Size(121, 20)
        Me.Address_1TextBox.TabIndex = 10
        '
        'Address_2TextBox
        '
        Me.Address_2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Address 2", True))
        Me.Address_2TextBox.Location = New System.Drawing.Point(213, 173)
        Me.Address_2TextBox.Name = "Address_2TextBox"
        Me.Address_2TextBox.Size = New System.Drawing.Size(121, 20)
        Me.Address_2TextBox.TabIndex = 12
        '
        'Address_3TextBox
        '
        Me.Address_3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Address 3", True))
        Me.Address_3TextBox.Location = New System.Drawing.Point(213, 199)
        Me.Address_3TextBox.Name = "Address_3TextBox"
        Me.Address_3TextBox.Size = New System.Drawing.Size(121, 20)
        Me.Address_3TextBox.TabIndex = 14
        '
        'Post_CodeTextBox
        '
        Me.Post_CodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Post Code", True))
        Me.Post_CodeTextBox.Location = New System.Drawing.Point(213, 225)
        Me.Post_CodeTextBox.Name = "Post_CodeTextBox"
        Me.Post_CodeTextBox.Size = New System.Drawing.Size(121, 20)
        Me.Post_CodeTextBox.TabIndex = 16
        '
        'PhoneTextBox
        '
        Me.PhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Phone", True))
        Me.PhoneTextBox.Location = New System.Drawing.Point(213, 251)
        Me.PhoneTextBox.Name = "PhoneTextBox"
        Me.PhoneTextBox.Size = New System.Drawing.Size(121, 20)
        Me.PhoneTextBox.TabIndex = 18
        '
        'FaxTextBox
        '
        Me.FaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Fax", True))
        Me.FaxTextBox.Location = New System.Drawing.Point(213, 277)
        Me.FaxTextBox.Name = "FaxTextBox"
        Me.FaxTextBox.Size = New System.Drawing.Size(121, 20)
        Me.FaxTextBox.TabIndex = 20
        '
        'EmailTextBox
        '
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Email", True))
        Me.EmailTextBox.Location = New System.Drawing.Point(213, 303)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(121, 20)
        Me.EmailTextBox.TabIndex = 22
        '
        'MobileTextBox
        '
        Me.MobileTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Mobile", True))
        Me.MobileTextBox.Location = New System.Drawing.Point(213, 329)
        Me.MobileTextBox.Name = "MobileTextBox"
        Me.MobileTextBox.Size = New System.Drawing.Size(121, 20)
        Me.MobileTextBox.TabIndex = 24
        '
        'CategoryComboBox
        '
        Me.CategoryComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Category", True))
        Me.CategoryComboBox.DataSource = Me.CategoryBindingSource
        Me.CategoryComboBox.DisplayMember = "Category Name"
        Me.CategoryComboBox.FormattingEnabled = True
        Me.CategoryComboBox.Location = New System.Drawing.Point(213, 355)
        Me.CategoryComboBox.Name = "CategoryComboBox"
        Me.CategoryComboBox.Size = New System.Drawing.Size(121, 21)
        Me.CategoryComboBox.TabIndex = 26
        Me.CategoryComboBox.ValueMember = "Category Name"
        '
        'CategoryBindingSource
        '
        Me.CategoryBindingSource.DataMember = "Category"
        Me.CategoryBindingSource.DataSource = Me.AccountsDataSet
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(213, 418)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(121, 23)
        Me.Button1.TabIndex = 27
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(213, 448)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(121, 23)
        Me.Button2.TabIndex = 28
        Me.Button2.Text = "Show Orders"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'CustomerDetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(574, 496)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(TitleLabel)
        Me.Controls.Add(Me.TitleComboBox)
        Me.Controls.Add(First_NameLabel)
        Me.Controls.Add(Me.First_NameTextBox)
        Me.Controls.Add(SurnameLabel)
        Me.Controls.Add(Me.SurnameTextBox)
        Me.Controls.Add(Company_NameLabel)
        Me.Controls.Add(Me.Company_NameTextBox)
        Me.Controls.Add(Address_1Label)
        Me.Controls.Add(Me.Address_1TextBox)
        Me.Controls.Add(Address_2Label)
        Me.Controls.Add(Me.Address_2TextBox)
        Me.Controls.Add(Address_3Label)
        Me.Controls.Add(Me.Address_3TextBox)
        Me.Controls.Add(Post_CodeLabel)
        Me.Controls.Add(Me.Post_CodeTextBox)
        Me.Controls.Add(PhoneLabel)
        Me.Controls.Add(Me.PhoneTextBox)
        Me.Controls.Add(FaxLabel)
        Me.Controls.Add(Me.FaxTextBox)
        Me.Controls.Add(EmailLabel)
        Me.Controls.Add(Me.EmailTextBox)
        Me.Controls.Add(MobileLabel)
        Me.Controls.Add(Me.MobileTextBox)
        Me.Controls.Add(CategoryLabel)
        Me.Controls.Add(Me.CategoryComboBox)
        Me.Name = "CustomerDetails"
        Me.Text = "CustomerDetails"
        CType(Me.AccountsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TitlesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AccountsDataSet As Accounts.AccountsDataSet
    Friend WithEvents CustomersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomersTableAdapter As Accounts.AccountsDataSetTableAdapters.CustomersTableAdapter
    Friend WithEvents TableAdapterManager As Accounts.AccountsDataSetTableAdapters.TableAdapterManager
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
    Friend WithEvents TitlesTableAdapter As Accounts.AccountsDataSetTableAdapters.TitlesTableAdapter
    Friend WithEvents TitlesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CategoryTableAdapter As Accounts.AccountsDataSetTableAdapters.CategoryTableAdapter
    Friend WithEvents CategoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
