<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CompanyDetails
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
        Me.components = New System.ComponentModel.Container
        Dim Company_NameLabel As System.Windows.Forms.Label
        Dim Address_1Label As System.Windows.Forms.Label
        Dim Address_2Label As System.Windows.Forms.Label
        Dim Address_3Label As System.Windows.Forms.Label
        Dim Address_4Label As System.Windows.Forms.Label
        Dim Post_CodeLabel As System.Windows.Forms.Label
        Dim PhoneLabel As System.Windows.Forms.Label
        Dim FaxLabel As System.Windows.Forms.Label
        Dim MobileLabel As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim WebsiteLabel As System.Windows.Forms.Label
        Dim Terms_and_ConditionsLabel As System.Windows.Forms.Label
        Dim Contact_NameLabel As System.Windows.Forms.Label
        Dim VAT_NumberLabel As System.Windows.Forms.Label
        Dim Company_Registration_NumberLabel As System.Windows.Forms.Label
        Dim LogoLabel As System.Windows.Forms.Label
        Dim LogoLabel1 As System.Windows.Forms.Label
        Me.CompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AccountsDataSet = New Accounts.AccountsDataSet
        Me.CompanyTableAdapter = New Accounts.AccountsDataSetTableAdapters.CompanyTableAdapter
        Me.TableAdapterManager = New Accounts.AccountsDataSetTableAdapters.TableAdapterManager
        Me.Company_NameTextBox = New System.Windows.Forms.TextBox
        Me.Address_1TextBox = New System.Windows.Forms.TextBox
        Me.Address_2TextBox = New System.Windows.Forms.TextBox
        Me.Address_3TextBox = New System.Windows.Forms.TextBox
        Me.Address_4TextBox = New System.Windows.Forms.TextBox
        Me.Post_CodeTextBox = New System.Windows.Forms.TextBox
        Me.PhoneTextBox = New System.Windows.Forms.TextBox
        Me.FaxTextBox = New System.Windows.Forms.TextBox
        Me.MobileTextBox = New System.Windows.Forms.TextBox
        Me.EmailTextBox = New System.Windows.Forms.TextBox
        Me.WebsiteTextBox = New System.Windows.Forms.TextBox
        Me.Terms_and_ConditionsTextBox = New System.Windows.Forms.TextBox
        Me.Contact_NameTextBox = New System.Windows.Forms.TextBox
        Me.VAT_NumberTextBox = New System.Windows.Forms.TextBox
        Me.Company_Registration_NumberTextBox = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.LogoTextBox = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Company_NameLabel = New System.Windows.Forms.Label
        Address_1Label = New System.Windows.Forms.Label
        Address_2Label = New System.Windows.Forms.Label
        Address_3Label = New System.Windows.Forms.Label
        Address_4Label = New System.Windows.Forms.Label
        Post_CodeLabel = New System.Windows.Forms.Label
        PhoneLabel = New System.Windows.Forms.Label
        FaxLabel = New System.Windows.Forms.Label
        MobileLabel = New System.Windows.Forms.Label
        EmailLabel = New System.Windows.Forms.Label
        WebsiteLabel = New System.Windows.Forms.Label
        Terms_and_ConditionsLabel = New System.Windows.Forms.Label
        Contact_NameLabel = New System.Windows.Forms.Label
        VAT_NumberLabel = New System.Windows.Forms.Label
        Company_Registration_NumberLabel = New System.Windows.Forms.Label
        LogoLabel = New System.Windows.Forms.Label
        LogoLabel1 = New System.Windows.Forms.Label
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Company_NameLabel
        '
        Company_NameLabel.AutoSize = True
        Company_NameLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Company_NameLabel.Location = New System.Drawing.Point(55, 25)
        Company_NameLabel.Name = "Company_NameLabel"
        Company_NameLabel.Size = New System.Drawing.Size(104, 13)
        Company_NameLabel.TabIndex = 1
        Company_NameLabel.Text = "Company Name:"
        '
        'Address_1Label
        '
        Address_1Label.AutoSize = True
        Address_1Label.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Address_1Label.Location = New System.Drawing.Point(55, 51)
        Address_1Label.Name = "Address_1Label"
        Address_1Label.Size = New System.Drawing.Size(69, 13)
        Address_1Label.TabIndex = 3
        Address_1Label.Text = "Address 1:"
        '
        'Address_2Label
        '
        Address_2Label.AutoSize = True
        Address_2Label.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Address_2Label.Location = New System.Drawing.Point(55, 77)
        Address_2Label.Name = "Address_2Label"
        Address_2Label.Size = New System.Drawing.Size(69, 13)
        Address_2Label.TabIndex = 5
        Address_2Label.Text = "Address 2:"
        '
        'Address_3Label
        '
        Address_3Label.AutoSize = True
        Address_3Label.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Address_3Label.Location = New System.Drawing.Point(55, 103)
        Address_3Label.Name = "Address_3Label"
        Address_3Label.Size = New System.Drawing.Size(69, 13)
        Address_3Label.TabIndex = 7
        Address_3Label.Text = "Address 3:"
        '
        'Address_4Label
        '
        Address_4Label.AutoSize = True
        Address_4Label.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Address_4Label.Location = New System.Drawing.Point(55, 129)
        Address_4Label.Name = "Address_4Label"
        Address_4Label.Size = New System.Drawing.Size(69, 13)
        Address_4Label.TabIndex = 9
        Address_4Label.Text = "Address 4:"
        '
        'Post_CodeLabel
        '
        Post_CodeLabel.AutoSize = True
        Post_CodeLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Post_CodeLabel.Location = New System.Drawing.Point(55, 155)
        Post_CodeLabel.Name = "Post_CodeLabel"
        Post_CodeLabel.Size = New System.Drawing.Size(70, 13)
        Post_CodeLabel.TabIndex = 11
        Post_CodeLabel.Text = "Post Code:"
        '
        'PhoneLabel
        '
        PhoneLabel.AutoSize = True
        PhoneLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PhoneLabel.Location = New System.Drawing.Point(55, 181)
        PhoneLabel.Name = "PhoneLabel"
        PhoneLabel.Size = New System.Drawing.Size(47, 13)
        PhoneLabel.TabIndex = 13
        PhoneLabel.Text = "Phone:"
        '
        'FaxLabel
        '
        FaxLabel.AutoSize = True
        FaxLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FaxLabel.Location = New System.Drawing.Point(55, 207)
        FaxLabel.Name = "FaxLabel"
        FaxLabel.Size = New System.Drawing.Size(32, 13)
        FaxLabel.TabIndex = 15
        FaxLabel.Text = "Fax:"
        '
        'MobileLabel
        '
        MobileLabel.AutoSize = True
        MobileLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MobileLabel.Location = New System.Drawing.Point(55, 233)
        MobileLabel.Name = "MobileLabel"
        MobileLabel.Size = New System.Drawing.Size(48, 13)
        MobileLabel.TabIndex = 17
        MobileLabel.Text = "Mobile:"
        '
        'EmailLabel
        '
        EmailLabel.AutoSize = True
        EmailLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EmailLabel.Location = New System.Drawing.Point(55, 259)
        EmailLabel.Name = "EmailLabel"
        EmailLabel.Size = New System.Drawing.Size(43, 13)
        EmailLabel.TabIndex = 19
        EmailLabel.Text = "Email:"
        '
        'WebsiteLabel
        '
        WebsiteLabel.AutoSize = True
        WebsiteLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        WebsiteLabel.Location = New System.Drawing.Point(55, 285)
        WebsiteLabel.Name = "WebsiteLabel"
        WebsiteLabel.Size = New System.Drawing.Size(57, 13)
        WebsiteLabel.TabIndex = 21
        WebsiteLabel.Text = "Website:"
        '
        'Terms_and_ConditionsLabel
        '
        Terms_and_ConditionsLabel.AutoSize = True
        Terms_and_ConditionsLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Terms_and_ConditionsLabel.Location = New System.Drawing.Point(55, 311)
        Terms_and_ConditionsLabel.Name = "Terms_and_ConditionsLabel"
        Terms_and_ConditionsLabel.Size = New System.Drawing.Size(137, 13)
        Terms_and_ConditionsLabel.TabIndex = 23
        Terms_and_ConditionsLabel.Text = "Terms and Conditions:"
        '
        'Contact_NameLabel
        '
        Contact_NameLabel.AutoSize = True
        Contact_NameLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Contact_NameLabel.Location = New System.Drawing.Point(55, 393)
        Contact_NameLabel.Name = "Contact_NameLabel"
        Contact_NameLabel.Size = New System.Drawing.Size(93, 13)
        Contact_NameLabel.TabIndex = 25
        Contact_NameLabel.Text = "Contact Name:"
        '
        'VAT_NumberLabel
        '
        VAT_NumberLabel.AutoSize = True
        VAT_NumberLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VAT_NumberLabel.Location = New System.Drawing.Point(55, 419)
        VAT_NumberLabel.Name = "VAT_NumberLabel"
        VAT_NumberLabel.Size = New System.Drawing.Size(84, 13)
        VAT_NumberLabel.TabIndex = 27
        VAT_NumberLabel.Text = "VAT Number:"
        '
        'CompanyBindingSource
        '
        Me.CompanyBindingSource.DataMember = "Company"
        Me.CompanyBindingSource.DataSource = Me.AccountsDataSet
        '
        'AccountsDataSet
        '
        Me.AccountsDataSet.DataSetName = "AccountsDataSet"
        Me.AccountsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Company_Registration_NumberLabel
        '
        Company_Registration_NumberLabel.AutoSize = True
        Company_Registration_NumberLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Company_Registration_NumberLabel.Location = New System.Drawing.Point(55, 445)
        Company_Registration_NumberLabel.Name = "Company_Registration_NumberLabel"
        Company_Registration_NumberLabel.Size = New System.Drawing.Size(188, 13)
        Company_Registration_NumberLabel.TabIndex = 29
        Company_Registration_NumberLabel.Text = "Company Registration Number:"
        '
        'LogoLabel
        '
        LogoLabel.AutoSize = True
        LogoLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "Logo", True))
        LogoLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LogoLabel.Location = New System.Drawing.Point(55, 468)
        LogoLabel.Name = "LogoLabel"
        LogoLabel.Size = New System.Drawing.Size(0, 13)
        LogoLabel.TabIndex = 31
        '
        'LogoLabel1
        '
        LogoLabel1.AutoSize = True
        LogoLabel1.Location = New System.Drawing.Point(55, 484)
        LogoLabel1.Name = "LogoLabel1"
        LogoLabel1.Size = New System.Drawing.Size(34, 13)
        LogoLabel1.TabIndex = 33
        LogoLabel1.Text = "Logo:"
        '
        'CompanyTableAdapter
        '
        Me.CompanyTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CategoryTableAdapter = Nothing
        Me.TableAdapterManager.CompanyTableAdapter = Me.CompanyTableAdapter
        Me.TableAdapterManager.CustomersTableAdapter = Nothing
        Me.TableAdapterManager.ExpenseDescriptionsTableAdapter = Nothing
        Me.TableAdapterManager.ExpensesTableAdapter = Nothing
        Me.TableAdapterManager.InvoiceDescriptionsTableAdapter = Nothing
        Me.TableAdapterManager.InvoicesTableAdapter = Nothing
        Me.TableAdapterManager.Tax_BandingsTableAdapter = Nothing
        Me.TableAdapterManager.TitlesTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Accounts.AccountsDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VATRatesTableAdapter = Nothing
        Me.TableAdapterManager.YesNoTableAdapter = Nothing
        '
        'Company_NameTextBox
        '
        Me.Company_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "Company Name", True))
        Me.Company_NameTextBox.Location = New System.Drawing.Point(254, 22)
        Me.Company_NameTextBox.Name = "Company_NameTextBox"
        Me.Company_NameTextBox.Size = New System.Drawing.Size(237, 20)
        Me.Company_NameTextBox.TabIndex = 2
        '
        'Address_1TextBox
        '
        Me.Address_1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "Address 1", True))
        Me.Address_1TextBox.Location = New System.Drawing.Point(254, 48)
        Me.Address_1TextBox.Name = "Address_1TextBox"
        Me.Address_1TextBox.Size = New System.Drawing.Size(237, 20)
        Me.Address_1TextBox.TabIndex = 4
        '
        'Address_2TextBox
        '
        Me.Address_2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "Address 2", True))
        Me.Address_2TextBox.Location = New System.Drawing.Point(254, 74)
        Me.Address_2TextBox.Name = "Address_2TextBox"
        Me.Address_2TextBox.Size = New System.Drawing.Size(237, 20)
        Me.Address_2TextBox.TabIndex = 6
        '
        'Address_3TextBox
        '
        Me.Address_3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "Address 3", True))
        Me.Address_3TextBox.Location = New System.Drawing.Point(254, 100)
        Me.Address_3TextBox.Name = "Address_3TextBox"
        Me.Address_3TextBox.Size = New System.Drawing.Size(237, 20)
        Me.Address_3TextBox.TabIndex = 8
        '
        'Address_4TextBox
        '
        Me.Address_4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "Address 4", True))
        Me.Address_4TextBox.Location = New System.Drawing.Point(254, 126)
        Me.Address_4TextBox.Name = "Address_4TextBox"
        Me.Address_4TextBox.Size = New System.Drawing.Size(237, 20)
        Me.Address_4TextBox.TabIndex = 10
        '
        'Post_CodeTextBox
        '
        Me.Post_CodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "Post Code", True))
        Me.Post_CodeTextBox.Location = New System.Drawing.Point(254, 152)
        Me.Post_CodeTextBox.Name = "Post_CodeTextBox"
        Me.Post_CodeTextBox.Size = New System.Drawing.Size(237, 20)
        Me.Post_CodeTextBox.TabIndex = 12
        '
        'PhoneTextBox
        '
        Me.PhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "Phone", True))
        Me.PhoneTextBox.Location = New System.Drawing.Point(254, 178)
        Me.PhoneTextBox.Name = "PhoneTextBox"
        Me.PhoneTextBox.Size = New System.Drawing.Size(237, 20)
        Me.PhoneTextBox.TabIndex = 14
        '
        'FaxTextBox
        '
        Me.FaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "Fax", True))
        Me.FaxTextBox.Location = New System.Drawing.Point(254, 204)
        Me.FaxTextBox.Name = "FaxTextBox"
        Me.FaxTextBox.Size = New System.Drawing.Size(237, 20)
        Me.FaxTextBox.TabIndex = 16
        '
        'MobileTextBox
        '
        Me.MobileTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "Mobile", True))
        Me.MobileTextBox.Location = New System.Drawing.Point(254, 230)
        Me.MobileTextBox.Name = "MobileTextBox"
        Me.MobileTextBox.Size = New System.Drawing.Size(237, 20)
        Me.MobileTextBox.TabIndex = 18
        '
        'EmailTextBox
        '
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "Email", True))
        Me.EmailTextBox.Location = New System.Drawing.Point(254, 256)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(237, 20)
        Me.EmailTextBox.TabIndex = 20
        '
        'WebsiteTextBox
        '
        Me.WebsiteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "Website", True))
        Me.WebsiteTextBox.Location = New System.Drawing.Point(254, 282)
        Me.WebsiteTextBox.Name = "WebsiteTextBox"
        Me.WebsiteTextBox.Size = New System.Drawing.Size(237, 20)
        Me.WebsiteTextBox.TabIndex = 22
        '
        'Terms_and_ConditionsTextBox
        '
        Me.Terms_and_ConditionsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "Terms and Conditions", True))
        Me.Terms_and_ConditionsTextBox.Location = New System.Drawing.Point(254, 308)
        Me.Terms_and_ConditionsTextBox.Multiline = True
        Me.Terms_and_ConditionsTextBox.Name = "Terms_and_ConditionsTextBox"
        Me.Terms_and_ConditionsTextBox.Size = New System.Drawing.Size(338, 76)
        Me.Terms_and_ConditionsTextBox.TabIndex = 24
        '
        'Contact_NameTextBox
        '
        Me.Contact_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "Contact Name", True))
        Me.Contact_NameTextBox.Location = New System.Drawing.Point(254, 390)
        Me.Contact_NameTextBox.Name = "Contact_NameTextBox"
        Me.Contact_NameTextBox.Size = New System.Drawing.Size(237, 20)
        Me.Contact_NameTextBox.TabIndex = 26
        '
        'VAT_NumberTextBox
        '
        Me.VAT_NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "VAT Number", True))
        Me.VAT_NumberTextBox.Location = New System.Drawing.Point(254, 416)
        Me.VAT_NumberTextBox.Name = "VAT_NumberTextBox"
        Me.VAT_NumberTextBox.Size = New System.Drawing.Size(237, 20)
        Me.VAT_NumberTextBox.TabIndex = 28
        '
        'Company_Registration_NumberTextBox
        '
        Me.Company_Registration_NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "Company Registration Number", True))
        Me.Company_Registration_NumberTextBox.Location = New System.Drawing.Point(254, 442)
        Me.Company_Registration_NumberTextBox.Name = "Company_Registration_NumberTextBox"
        Me.Company_Registration_NumberTextBox.Size = New System.Drawing.Size(237, 20)
        Me.Company_Registration_NumberTextBox.TabIndex = 30
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(298, 559)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 33
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'LogoTextBox
        '
        Me.LogoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "Logo", True))
        ' The box shows a stored logo as "Byte[] Array", which cannot be read back into the Logo column.
        ' Mono validates every control when a form closes (.NET only the active one), so that failed
        ' read cancelled the Close in Load that refuses a second create; Mono skips this box now.
        Me.LogoTextBox.CausesValidation = False
        Me.LogoTextBox.Location = New System.Drawing.Point(254, 477)
        Me.LogoTextBox.Name = "LogoTextBox"
        Me.LogoTextBox.Size = New System.Drawing.Size(237, 20)
        Me.LogoTextBox.TabIndex = 34
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(498, 473)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 35
        Me.Button2.Text = "Search"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'CompanyDetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(612, 602)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(LogoLabel1)
        Me.Controls.Add(Me.LogoTextBox)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Company_NameLabel)
        Me.Controls.Add(Me.Company_NameTextBox)
        Me.Controls.Add(Address_1Label)
        Me.Controls.Add(Me.Address_1TextBox)
        Me.Controls.Add(Address_2Label)
        Me.Controls.Add(Me.Address_2TextBox)
        Me.Controls.Add(Address_3Label)
        Me.Controls.Add(Me.Address_3TextBox)
        Me.Controls.Add(Address_4Label)
        Me.Controls.Add(Me.Address_4TextBox)
        Me.Controls.Add(Post_CodeLabel)
        Me.Controls.Add(Me.Post_CodeTextBox)
        Me.Controls.Add(PhoneLabel)
        Me.Controls.Add(Me.PhoneTextBox)
        Me.Controls.Add(FaxLabel)
        Me.Controls.Add(Me.FaxTextBox)
        Me.Controls.Add(MobileLabel)
        Me.Controls.Add(Me.MobileTextBox)
        Me.Controls.Add(EmailLabel)
        Me.Controls.Add(Me.EmailTextBox)
        Me.Controls.Add(WebsiteLabel)
        Me.Controls.Add(Me.WebsiteTextBox)
        Me.Controls.Add(Terms_and_ConditionsLabel)
        Me.Controls.Add(Me.Terms_and_ConditionsTextBox)
        Me.Controls.Add(Contact_NameLabel)
        Me.Controls.Add(Me.Contact_NameTextBox)
        Me.Controls.Add(VAT_NumberLabel)
        Me.Controls.Add(Me.VAT_NumberTextBox)
        Me.Controls.Add(Company_Registration_NumberLabel)
        Me.Controls.Add(Me.Company_Registration_NumberTextBox)
        Me.Controls.Add(LogoLabel)
        Me.Name = "CompanyDetails"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Company Details"
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AccountsDataSet As Accounts.AccountsDataSet
    Friend WithEvents CompanyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CompanyTableAdapter As Accounts.AccountsDataSetTableAdapters.CompanyTableAdapter
    Friend WithEvents TableAdapterManager As Accounts.AccountsDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Company_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Address_1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Address_2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Address_3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Address_4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Post_CodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MobileTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WebsiteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Terms_and_ConditionsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Contact_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VAT_NumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Company_Registration_NumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents LogoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
