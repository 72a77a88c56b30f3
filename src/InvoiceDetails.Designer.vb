<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InvoiceDetails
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
        Dim Invoice_DescriptionLabel As System.Windows.Forms.Label
        Dim Order_NumberLabel As System.Windows.Forms.Label
        Dim PaidLabel As System.Windows.Forms.Label
        Dim Date_PaidLabel As System.Windows.Forms.Label
        Dim Due_DateLabel As System.Windows.Forms.Label
        Dim VATLabel As System.Windows.Forms.Label
        Dim Invoice_AmountLabel As System.Windows.Forms.Label
        Dim Invoice_DateLabel As System.Windows.Forms.Label
        Dim CustomerIDLabel As System.Windows.Forms.Label
        Dim InvoiceIDLabel As System.Windows.Forms.Label
        Me.AccountsDataSet = New Accounts.AccountsDataSet
        Me.InvoicesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvoicesTableAdapter = New Accounts.AccountsDataSetTableAdapters.InvoicesTableAdapter
        Me.TableAdapterManager = New Accounts.AccountsDataSetTableAdapters.TableAdapterManager
        Me.Button1 = New System.Windows.Forms.Button
        Me.InvoiceIDLabel1 = New System.Windows.Forms.Label
        Me.Invoice_DescriptionTextBox = New System.Windows.Forms.TextBox
        Me.Order_NumberTextBox = New System.Windows.Forms.TextBox
        Me.Date_PaidDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.Due_DateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.Invoice_AmountTextBox = New System.Windows.Forms.TextBox
        Me.Invoice_DateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.CustomerIDLabel1 = New System.Windows.Forms.Label
        Me.VATRatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AccountsDataSet2 = New Accounts.AccountsDataSet2
        Me.YesNoDataSet = New Accounts.YesNoDataSet
        Me.YesNoDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.YesNoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.YesNoTableAdapter = New Accounts.YesNoDataSetTableAdapters.YesNoTableAdapter
        Me.VATRatesTableAdapter = New Accounts.AccountsDataSet2TableAdapters.VATRatesTableAdapter
        Me.VATTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.PaidTextBox = New System.Windows.Forms.TextBox
        Invoice_DescriptionLabel = New System.Windows.Forms.Label
        Order_NumberLabel = New System.Windows.Forms.Label
        PaidLabel = New System.Windows.Forms.Label
        Date_PaidLabel = New System.Windows.Forms.Label
        Due_DateLabel = New System.Windows.Forms.Label
        VATLabel = New System.Windows.Forms.Label
        Invoice_AmountLabel = New System.Windows.Forms.Label
        Invoice_DateLabel = New System.Windows.Forms.Label
        CustomerIDLabel = New System.Windows.Forms.Label
        InvoiceIDLabel = New System.Windows.Forms.Label
        CType(Me.AccountsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoicesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VATRatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountsDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YesNoDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YesNoDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YesNoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Invoice_DescriptionLabel
        '
        Invoice_DescriptionLabel.AutoSize = True
        Invoice_DescriptionLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Invoice_DescriptionLabel.Location = New System.Drawing.Point(158, 287)
        Invoice_DescriptionLabel.Name = "Invoice_DescriptionLabel"
        Invoice_DescriptionLabel.Size = New System.Drawing.Size(122, 13)
        Invoice_DescriptionLabel.TabIndex = 43
        Invoice_DescriptionLabel.Text = "Invoice Description:"
        '
        'Order_NumberLabel
        '
        Order_NumberLabel.AutoSize = True
        Order_NumberLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Order_NumberLabel.Location = New System.Drawing.Point(158, 265)
        Order_NumberLabel.Name = "Order_NumberLabel"
        Order_NumberLabel.Size = New System.Drawing.Size(94, 13)
        Order_NumberLabel.TabIndex = 41
        Order_NumberLabel.Text = "Order Number:"
        '
        'PaidLabel
        '
        PaidLabel.AutoSize = True
        PaidLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PaidLabel.Location = New System.Drawing.Point(158, 232)
        PaidLabel.Name = "PaidLabel"
        PaidLabel.Size = New System.Drawing.Size(36, 13)
        PaidLabel.TabIndex = 39
        PaidLabel.Text = "Paid:"
        '
        'Date_PaidLabel
        '
        Date_PaidLabel.AutoSize = True
        Date_PaidLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Date_PaidLabel.Location = New System.Drawing.Point(158, 207)
        Date_PaidLabel.Name = "Date_PaidLabel"
        Date_PaidLabel.Size = New System.Drawing.Size(67, 13)
        Date_PaidLabel.TabIndex = 37
        Date_PaidLabel.Text = "Date Paid:"
        '
        'Due_DateLabel
        '
        Due_DateLabel.AutoSize = True
        Due_DateLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Due_DateLabel.Location = New System.Drawing.Point(158, 181)
        Due_DateLabel.Name = "Due_DateLabel"
        Due_DateLabel.Size = New System.Drawing.Size(66, 13)
        Due_DateLabel.TabIndex = 35
        Due_DateLabel.Text = "Due Date:"
        '
        'VATLabel
        '
        VATLabel.AutoSize = True
        VATLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VATLabel.Location = New System.Drawing.Point(158, 151)
        VATLabel.Name = "VATLabel"
        VATLabel.Size = New System.Drawing.Size(35, 13)
        VATLabel.TabIndex = 33
        VATLabel.Text = "VAT:"
        '
        'Invoice_AmountLabel
        '
        Invoice_AmountLabel.AutoSize = True
        Invoice_AmountLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Invoice_AmountLabel.Location = New System.Drawing.Point(158, 125)
        Invoice_AmountLabel.Name = "Invoice_AmountLabel"
        Invoice_AmountLabel.Size = New System.Drawing.Size(102, 13)
        Invoice_AmountLabel.TabIndex = 31
        Invoice_AmountLabel.Text = "Invoice Amount:"
        '
        'Invoice_DateLabel
        '
        Invoice_DateLabel.AutoSize = True
        Invoice_DateLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Invoice_DateLabel.Location = New System.Drawing.Point(158, 100)
        Invoice_DateLabel.Name = "Invoice_DateLabel"
        Invoice_DateLabel.Size = New System.Drawing.Size(85, 13)
        Invoice_DateLabel.TabIndex = 29
        Invoice_DateLabel.Text = "Invoice Date:"
        '
        'CustomerIDLabel
        '
        CustomerIDLabel.AutoSize = True
        CustomerIDLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CustomerIDLabel.Location = New System.Drawing.Point(158, 70)
        CustomerIDLabel.Name = "CustomerIDLabel"
        CustomerIDLabel.Size = New System.Drawing.Size(86, 13)
        CustomerIDLabel.TabIndex = 27
        CustomerIDLabel.Text = "Customer ID:"
        '
        'InvoiceIDLabel
        '
        InvoiceIDLabel.AutoSize = True
        InvoiceIDLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        InvoiceIDLabel.Location = New System.Drawing.Point(158, 47)
        InvoiceIDLabel.Name = "InvoiceIDLabel"
        InvoiceIDLabel.Size = New System.Drawing.Size(72, 13)
        InvoiceIDLabel.TabIndex = 25
        InvoiceIDLabel.Text = "Invoice ID:"
        '
        'AccountsDataSet
        '
        Me.AccountsDataSet.DataSetName = "AccountsDataSet"
        Me.AccountsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InvoicesBindingSource
        '
        Me.InvoicesBindingSource.DataMember = "Invoices"
        Me.InvoicesBindingSource.DataSource = Me.AccountsDataSet
        '
        'InvoicesTableAdapter
        '
        Me.InvoicesTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.InvoicesTableAdapter = Me.InvoicesTableAdapter
        Me.TableAdapterManager.Tax_BandingsTableAdapter = Nothing
        Me.TableAdapterManager.TitlesTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Accounts.AccountsDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VATRatesTableAdapter = Nothing
        Me.TableAdapterManager.YesNoTableAdapter = Nothing
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(236, 386)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 25
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'InvoiceIDLabel1
        '
        Me.InvoiceIDLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoicesBindingSource, "InvoiceID", True))
        Me.InvoiceIDLabel1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceIDLabel1.Location = New System.Drawing.Point(283, 47)
        Me.InvoiceIDLabel1.Name = "InvoiceIDLabel1"
        Me.InvoiceIDLabel1.Size = New System.Drawing.Size(200, 23)
        Me.InvoiceIDLabel1.TabIndex = 26
        Me.InvoiceIDLabel1.Text = "Label1"
        '
        'Invoice_DescriptionTextBox
        '
        Me.Invoice_DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoicesBindingSource, "Invoice Description", True))
        Me.Invoice_DescriptionTextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Invoice_DescriptionTextBox.Location = New System.Drawing.Point(283, 284)
        Me.Invoice_DescriptionTextBox.Multiline = True
        Me.Invoice_DescriptionTextBox.Name = "Invoice_DescriptionTextBox"
        Me.Invoice_DescriptionTextBox.Size = New System.Drawing.Size(200, 46)
        Me.Invoice_DescriptionTextBox.TabIndex = 44
        '
        'Order_NumberTextBox
        '
        Me.Order_NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoicesBindingSource, "Order Number", True))
        Me.Order_NumberTextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Order_NumberTextBox.Location = New System.Drawing.Point(283, 258)
        Me.Order_NumberTextBox.Name = "Order_NumberTextBox"
        Me.Order_NumberTextBox.Size = New System.Drawing.Size(200, 21)
        Me.Order_NumberTextBox.TabIndex = 42
        '
        'Date_PaidDateTimePicker
        '
        Me.Date_PaidDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoicesBindingSource, "Date Paid", True))
        AddHandler Me.Date_PaidDateTimePicker.DataBindings("Value").Format, AddressOf Me.Date_PaidFormat
        Me.Date_PaidDateTimePicker.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Date_PaidDateTimePicker.Location = New System.Drawing.Point(283, 203)
        Me.Date_PaidDateTimePicker.Name = "Date_PaidDateTimePicker"
        Me.Date_PaidDateTimePicker.Size = New System.Drawing.Size(200, 21)
        Me.Date_PaidDateTimePicker.TabIndex = 38
        '
        'Due_DateDateTimePicker
        '
        Me.Due_DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoicesBindingSource, "Due Date", True))
        Me.Due_DateDateTimePicker.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Due_DateDateTimePicker.Location = New System.Drawing.Point(283, 177)
        Me.Due_DateDateTimePicker.Name = "Due_DateDateTimePicker"
        Me.Due_DateDateTimePicker.Size = New System.Drawing.Size(200, 21)
        Me.Due_DateDateTimePicker.TabIndex = 36
        '
        'Invoice_AmountTextBox
        '
        Me.Invoice_AmountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoicesBindingSource, "Invoice Amount", True))
        Me.Invoice_AmountTextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Invoice_AmountTextBox.Location = New System.Drawing.Point(283, 122)
        Me.Invoice_AmountTextBox.Name = "Invoice_AmountTextBox"
        Me.Invoice_AmountTextBox.Size = New System.Drawing.Size(100, 21)
        Me.Invoice_AmountTextBox.TabIndex = 32
        '
        'Invoice_DateDateTimePicker
        '
        Me.Invoice_DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoicesBindingSource, "Invoice Date", True))
        Me.Invoice_DateDateTimePicker.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Invoice_DateDateTimePicker.Location = New System.Drawing.Point(283, 96)
        Me.Invoice_DateDateTimePicker.Name = "Invoice_DateDateTimePicker"
        Me.Invoice_DateDateTimePicker.Size = New System.Drawing.Size(200, 21)
        Me.Invoice_DateDateTimePicker.TabIndex = 30
        '
        'CustomerIDLabel1
        '
        Me.CustomerIDLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoicesBindingSource, "CustomerID", True))
        Me.CustomerIDLabel1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerIDLabel1.Location = New System.Drawing.Point(283, 70)
        Me.CustomerIDLabel1.Name = "CustomerIDLabel1"
        Me.CustomerIDLabel1.Size = New System.Drawing.Size(200, 23)
        Me.CustomerIDLabel1.TabIndex = 28
        Me.CustomerIDLabel1.Text = "Label1"
        '
        'VATRatesBindingSource
        '
        Me.VATRatesBindingSource.DataMember = "VATRates"
        Me.VATRatesBindingSource.DataSource = Me.AccountsDataSet2
        '
        'AccountsDataSet2
        '
        Me.AccountsDataSet2.DataSetName = "AccountsDataSet2"
        Me.AccountsDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'YesNoDataSet
        '
        Me.YesNoDataSet.DataSetName = "YesNoDataSet"
        Me.YesNoDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'YesNoDataSetBindingSource
        '
        Me.YesNoDataSetBindingSource.DataSource = Me.YesNoDataSet
        Me.YesNoDataSetBindingSource.Position = 0
        '
        'YesNoBindingSource
        '
        Me.YesNoBindingSource.DataMember = "YesNo"
        Me.YesNoBindingSource.DataSource = Me.YesNoDataSetBindingSource
        '
        'YesNoTableAdapter
        '
        Me.YesNoTableAdapter.ClearBeforeFill = True
        '
        'VATRatesTableAdapter
        '
        Me.VATRatesTableAdapter.ClearBeforeFill = True
        '
        'VATTextBox
        '
        Me.VATTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoicesBindingSource, "VAT", True))
        Me.VATTextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VATTextBox.Location = New System.Drawing.Point(283, 151)
        Me.VATTextBox.Name = "VATTextBox"
        Me.VATTextBox.Size = New System.Drawing.Size(100, 21)
        Me.VATTextBox.TabIndex = 45
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(389, 154)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 13)
        Me.Label1.TabIndex = 47
        Me.Label1.Text = "You can type in the VAT rate"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(392, 235)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(141, 13)
        Me.Label2.TabIndex = 48
        Me.Label2.Text = "Please use ONLY Yes or No"
        '
        'PaidTextBox
        '
        Me.PaidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoicesBindingSource, "Paid", True))
        Me.PaidTextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaidTextBox.Location = New System.Drawing.Point(283, 232)
        Me.PaidTextBox.Name = "PaidTextBox"
        Me.PaidTextBox.Size = New System.Drawing.Size(100, 21)
        Me.PaidTextBox.TabIndex = 46
        '
        'InvoiceDetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(594, 458)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PaidTextBox)
        Me.Controls.Add(Me.VATTextBox)
        Me.Controls.Add(InvoiceIDLabel)
        Me.Controls.Add(Me.InvoiceIDLabel1)
        Me.Controls.Add(CustomerIDLabel)
        Me.Controls.Add(Me.CustomerIDLabel1)
        Me.Controls.Add(Invoice_DateLabel)
        Me.Controls.Add(Me.Invoice_DateDateTimePicker)
        Me.Controls.Add(Invoice_AmountLabel)
        Me.Controls.Add(Me.Invoice_AmountTextBox)
        Me.Controls.Add(VATLabel)
        Me.Controls.Add(Due_DateLabel)
        Me.Controls.Add(Me.Due_DateDateTimePicker)
        Me.Controls.Add(Date_PaidLabel)
        Me.Controls.Add(Me.Date_PaidDateTimePicker)
        Me.Controls.Add(PaidLabel)
        Me.Controls.Add(Order_NumberLabel)
        Me.Controls.Add(Me.Order_NumberTextBox)
        Me.Controls.Add(Invoice_DescriptionLabel)
        Me.Controls.Add(Me.Invoice_DescriptionTextBox)
        Me.Controls.Add(Me.Button1)
        Me.Name = "InvoiceDetails"
        Me.Text = "InvoiceDetails"
        CType(Me.AccountsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoicesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VATRatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountsDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YesNoDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YesNoDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YesNoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AccountsDataSet As Accounts.AccountsDataSet
    Friend WithEvents InvoicesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvoicesTableAdapter As Accounts.AccountsDataSetTableAdapters.InvoicesTableAdapter
    Friend WithEvents TableAdapterManager As Accounts.AccountsDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents InvoiceIDLabel1 As System.Windows.Forms.Label
    Friend WithEvents Invoice_DescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Order_NumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Date_PaidDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Due_DateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Invoice_AmountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Invoice_DateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents CustomerIDLabel1 As System.Windows.Forms.Label
    Friend WithEvents YesNoDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents YesNoDataSet As Accounts.YesNoDataSet
    Friend WithEvents YesNoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents YesNoTableAdapter As Accounts.YesNoDataSetTableAdapters.YesNoTableAdapter
    Friend WithEvents AccountsDataSet2 As Accounts.AccountsDataSet2
    Friend WithEvents VATRatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VATRatesTableAdapter As Accounts.AccountsDataSet2TableAdapters.VATRatesTableAdapter
    Friend WithEvents VATTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PaidTextBox As System.Windows.Forms.TextBox
End Class
