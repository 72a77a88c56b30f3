<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CreateInvoice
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
        Dim CustomerIDLabel As System.Windows.Forms.Label
        Dim Invoice_AmountLabel As System.Windows.Forms.Label
        Dim VATLabel As System.Windows.Forms.Label
        Dim Due_DateLabel As System.Windows.Forms.Label
        Dim Order_NumberLabel As System.Windows.Forms.Label
        Dim Invoice_DescriptionLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CreateInvoice))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.VATListBox = New System.Windows.Forms.ListBox
        Me.InvoicesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AccountsDataSet = New Accounts.AccountsDataSet
        Me.VATRatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PaidListBox = New System.Windows.Forms.ListBox
        Me.YesNoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.YesNoDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.YesNoDataSet = New Accounts.YesNoDataSet
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.CustomerIDComboBox = New System.Windows.Forms.ComboBox
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Invoice_AmountTextBox = New System.Windows.Forms.TextBox
        Me.Due_DateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.Order_NumberTextBox = New System.Windows.Forms.TextBox
        Me.Invoice_DescriptionTextBox = New System.Windows.Forms.TextBox
        Me.InvoicesTableAdapter = New Accounts.AccountsDataSetTableAdapters.InvoicesTableAdapter
        Me.TableAdapterManager = New Accounts.AccountsDataSetTableAdapters.TableAdapterManager
        Me.CustomersTableAdapter = New Accounts.AccountsDataSetTableAdapters.CustomersTableAdapter
        Me.VATRatesTableAdapter = New Accounts.AccountsDataSetTableAdapters.VATRatesTableAdapter
        Me.InvoicesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.YesNoTableAdapter = New Accounts.YesNoDataSetTableAdapters.YesNoTableAdapter
        Me.Invoice_DateDateTimePicker = New System.Windows.Forms.DateTimePicker
        CustomerIDLabel = New System.Windows.Forms.Label
        Invoice_AmountLabel = New System.Windows.Forms.Label
        VATLabel = New System.Windows.Forms.Label
        Due_DateLabel = New System.Windows.Forms.Label
        Order_NumberLabel = New System.Windows.Forms.Label
        Invoice_DescriptionLabel = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        CType(Me.InvoicesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VATRatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YesNoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YesNoDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YesNoDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoicesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InvoicesBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'CustomerIDLabel
        '
        CustomerIDLabel.AutoSize = True
        CustomerIDLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CustomerIDLabel.Location = New System.Drawing.Point(26, 25)
        CustomerIDLabel.Name = "CustomerIDLabel"
        CustomerIDLabel.Size = New System.Drawing.Size(86, 13)
        CustomerIDLabel.TabIndex = 0
        CustomerIDLabel.Text = "Customer ID:"
        '
        'Invoice_AmountLabel
        '
        Invoice_AmountLabel.AutoSize = True
        Invoice_AmountLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Invoice_AmountLabel.Location = New System.Drawing.Point(26, 52)
        Invoice_AmountLabel.Name = "Invoice_AmountLabel"
        Invoice_AmountLabel.Size = New System.Drawing.Size(103, 13)
        Invoice_AmountLabel.TabIndex = 4
        Invoice_AmountLabel.Text = "Price before VAT"
        '
        'VATLabel
        '
        VATLabel.AutoSize = True
        VATLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VATLabel.Location = New System.Drawing.Point(26, 86)
        VATLabel.Name = "VATLabel"
        VATLabel.Size = New System.Drawing.Size(72, 13)
        VATLabel.TabIndex = 6
        VATLabel.Text = "VAT %age:"
        '
        'Due_DateLabel
        '
        Due_DateLabel.AutoSize = True
        Due_DateLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Due_DateLabel.Location = New System.Drawing.Point(26, 120)
        Due_DateLabel.Name = "Due_DateLabel"
        Due_DateLabel.Size = New System.Drawing.Size(66, 13)
        Due_DateLabel.TabIndex = 8
        Due_DateLabel.Text = "Due Date:"
        '
        'Order_NumberLabel
        '
        Order_NumberLabel.AutoSize = True
        Order_NumberLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Order_NumberLabel.Location = New System.Drawing.Point(26, 146)
        Order_NumberLabel.Name = "Order_NumberLabel"
        Order_NumberLabel.Size = New System.Drawing.Size(94, 13)
        Order_NumberLabel.TabIndex = 10
        Order_NumberLabel.Text = "Order Number:"
        '
        'Invoice_DescriptionLabel
        '
        Invoice_DescriptionLabel.AutoSize = True
        Invoice_DescriptionLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Invoice_DescriptionLabel.Location = New System.Drawing.Point(26, 172)
        Invoice_DescriptionLabel.Name = "Invoice_DescriptionLabel"
        Invoice_DescriptionLabel.Size = New System.Drawing.Size(122, 13)
        Invoice_DescriptionLabel.TabIndex = 12
        Invoice_DescriptionLabel.Text = "Invoice Description:"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.VATListBox)
        Me.Panel1.Controls.Add(Me.PaidListBox)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(CustomerIDLabel)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.CustomerIDComboBox)
        Me.Panel1.Controls.Add(Invoice_AmountLabel)
        Me.Panel1.Controls.Add(Me.Invoice_AmountTextBox)
        Me.Panel1.Controls.Add(VATLabel)
        Me.Panel1.Controls.Add(Due_DateLabel)
        Me.Panel1.Controls.Add(Me.Due_DateDateTimePicker)
        Me.Panel1.Controls.Add(Order_NumberLabel)
        Me.Panel1.Controls.Add(Me.Order_NumberTextBox)
        Me.Panel1.Controls.Add(Invoice_DescriptionLabel)
        Me.Panel1.Controls.Add(Me.Invoice_DescriptionTextBox)
        Me.Panel1.Location = New System.Drawing.Point(94, 70)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(406, 390)
        Me.Panel1.TabIndex = 15
        '
        'VATListBox
        '
        Me.VATListBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.InvoicesBindingSource, "VAT", True))
        Me.VATListBox.DataSource = Me.VATRatesBindingSource
        Me.VATListBox.DisplayMember = "VAT Rate"
        Me.VATListBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VATListBox.FormattingEnabled = True
        Me.VATListBox.Location = New System.Drawing.Point(162, 83)
        Me.VATListBox.Name = "VATListBox"
        Me.VATListBox.Size = New System.Drawing.Size(92, 30)
        Me.VATListBox.TabIndex = 22
        Me.VATListBox.ValueMember = "VAT Rate"
        '
        'InvoicesBindingSource
        '
        Me.InvoicesBindingSource.DataMember = "Invoices"
        Me.InvoicesBindingSource.DataSource = Me.AccountsDataSet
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
        'PaidListBox
        '
        Me.PaidListBox.BackColor = System.Drawing.SystemColors.Control
        Me.PaidListBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PaidListBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.InvoicesBindingSource, "Paid", True))
        Me.PaidListBox.DataSource = Me.YesNoBindingSource
        Me.PaidListBox.DisplayMember = "YesNo"
        Me.PaidListBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaidListBox.ForeColor = System.Drawing.SystemColors.Control
        Me.PaidListBox.FormattingEnabled = True
        Me.PaidListBox.Location = New System.Drawing.Point(162, 343)
        Me.PaidListBox.Name = "PaidListBox"
        Me.PaidListBox.Size = New System.Drawing.Size(92, 26)
        Me.PaidListBox.TabIndex = 21
        Me.PaidListBox.ValueMember = "YesNo"
        '
        'YesNoBindingSource
        '
        Me.YesNoBindingSource.DataMember = "YesNo"
        Me.YesNoBindingSource.DataSource = Me.YesNoDataSet
        '
        'YesNoDataSetBindingSource
        '
        Me.YesNoDataSetBindingSource.DataSource = Me.YesNoDataSet
        Me.YesNoDataSetBindingSource.Position = 0
        '
        'YesNoDataSet
        '
        Me.YesNoDataSet.DataSetName = "YesNoDataSet"
        Me.YesNoDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(127, 274)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(165, 23)
        Me.Button2.TabIndex = 18
        Me.Button2.Text = "Save and Print"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(127, 219)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(165, 23)
        Me.Button1.TabIndex = 17
        Me.Button1.Text = "Save and Exit"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CustomerIDComboBox
        '
        Me.CustomerIDComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoicesBindingSource, "CustomerID", True))
        Me.CustomerIDComboBox.DataSource = Me.CustomersBindingSource
        Me.CustomerIDComboBox.DisplayMember = "Company Name"
        Me.CustomerIDComboBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerIDComboBox.FormattingEnabled = True
        Me.CustomerIDComboBox.Location = New System.Drawing.Point(162, 25)
        Me.CustomerIDComboBox.Name = "CustomerIDComboBox"
        Me.CustomerIDComboBox.Size = New System.Drawing.Size(200, 21)
        Me.CustomerIDComboBox.TabIndex = 1
        Me.CustomerIDComboBox.ValueMember = "Company Name"
        '
        'CustomersBindingSource
        '
        Me.CustomersBindingSource.DataMember = "Customers"
        Me.CustomersBindingSource.DataSource = Me.AccountsDataSet
        '
        'Invoice_AmountTextBox
        '
        Me.Invoice_AmountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoicesBindingSource, "Invoice Amount", True))
        Me.Invoice_AmountTextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Invoice_AmountTextBox.Location = New System.Drawing.Point(162, 52)
        Me.Invoice_AmountTextBox.Name = "Invoice_AmountTextBox"
        Me.Invoice_AmountTextBox.Size = New System.Drawing.Size(92, 21)
        Me.Invoice_AmountTextBox.TabIndex = 5
        '
        'Due_DateDateTimePicker
        '
        Me.Due_DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoicesBindingSource, "Due Date", True))
        Me.Due_DateDateTimePicker.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Due_DateDateTimePicker.Location = New System.Drawing.Point(162, 120)
        Me.Due_DateDateTimePicker.Name = "Due_DateDateTimePicker"
        Me.Due_DateDateTimePicker.Size = New System.Drawing.Size(200, 21)
        Me.Due_DateDateTimePicker.TabIndex = 9
        '
        'Order_NumberTextBox
        '
        Me.Order_NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoicesBindingSource, "Order Number", True))
        Me.Order_NumberTextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Order_NumberTextBox.Location = New System.Drawing.Point(162, 146)
        Me.Order_NumberTextBox.Name = "Order_NumberTextBox"
        Me.Order_NumberTextBox.Size = New System.Drawing.Size(200, 21)
        Me.Order_NumberTextBox.TabIndex = 11
        '
        'Invoice_DescriptionTextBox
        '
        Me.Invoice_DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoicesBindingSource, "Invoice Description", True))
        Me.Invoice_DescriptionTextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Invoice_DescriptionTextBox.Location = New System.Drawing.Point(162, 172)
        Me.Invoice_DescriptionTextBox.Multiline = True
        Me.Invoice_DescriptionTextBox.Name = "Invoice_DescriptionTextBox"
        Me.Invoice_DescriptionTextBox.Size = New System.Drawing.Size(200, 41)
        Me.Invoice_DescriptionTextBox.TabIndex = 13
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
        Me.TableAdapterManager.CustomersTableAdapter = Me.CustomersTableAdapter
        Me.TableAdapterManager.ExpenseDescriptionsTableAdapter = Nothing
        Me.TableAdapterManager.ExpensesTableAdapter = Nothing
        Me.TableAdapterManager.InvoiceDescriptionsTableAdapter = Nothing
        Me.TableAdapterManager.InvoicesTableAdapter = Me.InvoicesTableAdapter
        Me.TableAdapterManager.Tax_BandingsTableAdapter = Nothing
        Me.TableAdapterManager.TitlesTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Accounts.AccountsDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VATRatesTableAdapter = Me.VATRatesTableAdapter
        Me.TableAdapterManager.YesNoTableAdapter = Nothing
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'VATRatesTableAdapter
        '
        Me.VATRatesTableAdapter.ClearBeforeFill = True
        '
        'InvoicesBindingNavigator
        '
        Me.InvoicesBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.InvoicesBindingNavigator.BindingSource = Me.InvoicesBindingSource
        Me.InvoicesBindingNavigator.CountItem = Nothing
        Me.InvoicesBindingNavigator.DeleteItem = Nothing
        Me.InvoicesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.BindingNavigatorAddNewItem})
        Me.InvoicesBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.InvoicesBindingNavigator.MoveFirstItem = Nothing
        Me.InvoicesBindingNavigator.MoveLastItem = Nothing
        Me.InvoicesBindingNavigator.MoveNextItem = Nothing
        Me.InvoicesBindingNavigator.MovePreviousItem = Nothing
        Me.InvoicesBindingNavigator.Name = "InvoicesBindingNavigator"
        Me.InvoicesBindingNavigator.PositionItem = Nothing
        Me.InvoicesBindingNavigator.Size = New System.Drawing.Size(584, 25)
        Me.InvoicesBindingNavigator.TabIndex = 16
        Me.InvoicesBindingNavigator.Text = "BindingNavigator1"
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
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(226, 22)
        Me.ToolStripLabel1.Text = "Click the yellow cross to create an invoice"
        '
        'YesNoTableAdapter
        '
        Me.YesNoTableAdapter.ClearBeforeFill = True
        '
        'Invoice_DateDateTimePicker
        '
        Me.Invoice_DateDateTimePicker.CalendarForeColor = System.Drawing.SystemColors.Control
        Me.Invoice_DateDateTimePicker.CalendarMonthBackground = System.Drawing.SystemColors.Control
        Me.Invoice_DateDateTimePicker.CalendarTitleBackColor = System.Drawing.SystemColors.Control
        Me.Invoice_DateDateTimePicker.CalendarTitleForeColor = System.Drawing.SystemColors.Control
        Me.Invoice_DateDateTimePicker.CalendarTrailingForeColor = System.Drawing.SystemColors.Control
        Me.Invoice_DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoicesBindingSource, "Invoice Date", True))
        Me.Invoice_DateDateTimePicker.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Invoice_DateDateTimePicker.Location = New System.Drawing.Point(195, 70)
        Me.Invoice_DateDateTimePicker.Name = "Invoice_DateDateTimePicker"
        Me.Invoice_DateDateTimePicker.Size = New System.Drawing.Size(200, 21)
        Me.Invoice_DateDateTimePicker.TabIndex = 3
        '
        'CreateInvoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 549)
        Me.Controls.Add(Me.InvoicesBindingNavigator)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Invoice_DateDateTimePicker)
        Me.Name = "CreateInvoice"
        Me.Text = "CreateInvoice"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.InvoicesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VATRatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YesNoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YesNoDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YesNoDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoicesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InvoicesBindingNavigator.ResumeLayout(False)
        Me.InvoicesBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents AccountsDataSet As Accounts.AccountsDataSet
    Friend WithEvents InvoicesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvoicesTableAdapter As Accounts.AccountsDataSetTableAdapters.InvoicesTableAdapter
    Friend WithEvents TableAdapterManager As Accounts.AccountsDataSetTableAdapters.TableAdapterManager
    Friend WithEvents InvoicesBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents CustomerIDComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Invoice_AmountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Due_DateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Order_NumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Invoice_DescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents CustomersTableAdapter As Accounts.AccountsDataSetTableAdapters.CustomersTableAdapter
    Friend WithEvents CustomersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VATRatesTableAdapter As Accounts.AccountsDataSetTableAdapters.VATRatesTableAdapter
    Friend WithEvents VATRatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents VATListBox As System.Windows.Forms.ListBox
    Friend WithEvents YesNoDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents YesNoDataSet As Accounts.YesNoDataSet
    Friend WithEvents YesNoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents YesNoTableAdapter As Accounts.YesNoDataSetTableAdapters.YesNoTableAdapter
    Friend WithEvents PaidListBox As System.Windows.Forms.ListBox
    Friend WithEvents Invoice_DateDateTimePicker As System.Windows.Forms.DateTimePicker
End Class
