<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddExpense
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
        Dim DateLabel As System.Windows.Forms.Label
        Dim DescriptionLabel As System.Windows.Forms.Label
        Dim AmountLabel As System.Windows.Forms.Label
        Dim VatLabel As System.Windows.Forms.Label
        Dim TypeLabel As System.Windows.Forms.Label
        Dim Cheque_Number_or_IDLabel As System.Windows.Forms.Label
        Dim Payment_MethodLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddExpense))
        Me.AccountsDataSet = New Accounts.AccountsDataSet
        Me.ExpensesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ExpensesTableAdapter = New Accounts.AccountsDataSetTableAdapters.ExpensesTableAdapter
        Me.TableAdapterManager = New Accounts.AccountsDataSetTableAdapters.TableAdapterManager
        Me.VATRatesTableAdapter = New Accounts.AccountsDataSetTableAdapters.VATRatesTableAdapter
        Me.ExpensesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.VATRatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button1 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.DateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox
        Me.AmountTextBox = New System.Windows.Forms.TextBox
        Me.VatComboBox = New System.Windows.Forms.ComboBox
        Me.TypeComboBox = New System.Windows.Forms.ComboBox
        Me.Cheque_Number_or_IDTextBox = New System.Windows.Forms.TextBox
        Me.Payment_MethodComboBox = New System.Windows.Forms.ComboBox
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        DateLabel = New System.Windows.Forms.Label
        DescriptionLabel = New System.Windows.Forms.Label
        AmountLabel = New System.Windows.Forms.Label
        VatLabel = New System.Windows.Forms.Label
        TypeLabel = New System.Windows.Forms.Label
        Cheque_Number_or_IDLabel = New System.Windows.Forms.Label
        Payment_MethodLabel = New System.Windows.Forms.Label
        CType(Me.AccountsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpensesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpensesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ExpensesBindingNavigator.SuspendLayout()
        CType(Me.VATRatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DateLabel
        '
        DateLabel.AutoSize = True
        DateLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DateLabel.Location = New System.Drawing.Point(3, 90)
        DateLabel.Name = "DateLabel"
        DateLabel.Size = New System.Drawing.Size(39, 13)
        DateLabel.TabIndex = 17
        DateLabel.Text = "Date:"
        '
        'DescriptionLabel
        '
        DescriptionLabel.AutoSize = True
        DescriptionLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DescriptionLabel.Location = New System.Drawing.Point(3, 115)
        DescriptionLabel.Name = "DescriptionLabel"
        DescriptionLabel.Size = New System.Drawing.Size(76, 13)
        DescriptionLabel.TabIndex = 19
        DescriptionLabel.Text = "Description:"
        '
        'AmountLabel
        '
        AmountLabel.AutoSize = True
        AmountLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AmountLabel.Location = New System.Drawing.Point(3, 141)
        AmountLabel.Name = "AmountLabel"
        AmountLabel.Size = New System.Drawing.Size(56, 13)
        AmountLabel.TabIndex = 21
        AmountLabel.Text = "Amount:"
        '
        'VatLabel
        '
        VatLabel.AutoSize = True
        VatLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VatLabel.Location = New System.Drawing.Point(3, 167)
        VatLabel.Name = "VatLabel"
        VatLabel.Size = New System.Drawing.Size(31, 13)
        VatLabel.TabIndex = 23
        VatLabel.Text = "Vat:"
        '
        'TypeLabel
        '
        TypeLabel.AutoSize = True
        TypeLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TypeLabel.Location = New System.Drawing.Point(3, 194)
        TypeLabel.Name = "TypeLabel"
        TypeLabel.Size = New System.Drawing.Size(40, 13)
        TypeLabel.TabIndex = 25
        TypeLabel.Text = "Type:"
        '
        'Cheque_Number_or_IDLabel
        '
        Cheque_Number_or_IDLabel.AutoSize = True
        Cheque_Number_or_IDLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Cheque_Number_or_IDLabel.Location = New System.Drawing.Point(3, 221)
        Cheque_Number_or_IDLabel.Name = "Cheque_Number_or_IDLabel"
        Cheque_Number_or_IDLabel.Size = New System.Drawing.Size(139, 13)
        Cheque_Number_or_IDLabel.TabIndex = 27
        Cheque_Number_or_IDLabel.Text = "Cheque Number or ID:"
        '
        'Payment_MethodLabel
        '
        Payment_MethodLabel.AutoSize = True
        Payment_MethodLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Payment_MethodLabel.Location = New System.Drawing.Point(3, 247)
        Payment_MethodLabel.Name = "Payment_MethodLabel"
        Payment_MethodLabel.Size = New System.Drawing.Size(107, 13)
        Payment_MethodLabel.TabIndex = 29
        Payment_MethodLabel.Text = "Payment Method:"
        '
        'AccountsDataSet
        '
        Me.AccountsDataSet.DataSetName = "AccountsDataSet"
        Me.AccountsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ExpensesBindingSource
        '
        Me.ExpensesBindingSource.DataMember = "Expenses"
        Me.ExpensesBindingSource.DataSource = Me.AccountsDataSet
        '
        'ExpensesTableAdapter
        '
        Me.ExpensesTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CategoryTableAdapter = Nothing
        Me.TableAdapterManager.CompanyTableAdapter = Nothing
        Me.TableAdapterManager.CustomersTableAdapter = Nothing
        Me.TableAdapterManager.ExpenseDescriptionsTableAdapter = Nothing
        Me.TableAdapterManager.ExpensesTableAdapter = Me.ExpensesTableAdapter
        Me.TableAdapterManager.InvoiceDescriptionsTableAdapter = Nothing
        Me.TableAdapterManager.Tax_BandingsTableAdapter = Nothing
        Me.TableAdapterManager.TitlesTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Accounts.AccountsDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VATRatesTableAdapter = Me.VATRatesTableAdapter
        Me.TableAdapterManager.YesNoTableAdapter = Nothing
        '
        'VATRatesTableAdapter
        '
        Me.VATRatesTableAdapter.ClearBeforeFill = True
        '
        'ExpensesBindingNavigator
        '
        Me.ExpensesBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ExpensesBindingNavigator.BindingSource = Me.ExpensesBindingSource
        Me.ExpensesBindingNavigator.CountItem = Nothing
        Me.ExpensesBindingNavigator.DeleteItem = Nothing
        Me.ExpensesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.BindingNavigatorAddNewItem})
        Me.ExpensesBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ExpensesBindingNavigator.MoveFirstItem = Nothing
        Me.ExpensesBindingNavigator.MoveLastItem = Nothing
        Me.ExpensesBindingNavigator.MoveNextItem = Nothing
        Me.ExpensesBindingNavigator.MovePreviousItem = Nothing
        Me.ExpensesBindingNavigator.Name = "ExpensesBindingNavigator"
        Me.ExpensesBindingNavigator.PositionItem = Nothing
        Me.ExpensesBindingNavigator.Size = New System.Drawing.Size(506, 25)
        Me.ExpensesBindingNavigator.TabIndex = 0
        Me.ExpensesBindingNavigator.Text = "BindingNavigator1"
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
        'VATRatesBindingSource
        '
        Me.VATRatesBindingSource.DataMember = "VATRates"
        Me.VATRatesBindingSource.DataSource = Me.AccountsDataSet
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(327, 449)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 17
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(DateLabel)
        Me.Panel1.Controls.Add(Me.DateDateTimePicker)
        Me.Panel1.Controls.Add(DescriptionLabel)
        Me.Panel1.Controls.Add(Me.DescriptionTextBox)
        Me.Panel1.Controls.Add(AmountLabel)
        Me.Panel1.Controls.Add(Me.AmountTextBox)
        Me.Panel1.Controls.Add(VatLabel)
        Me.Panel1.Controls.Add(Me.VatComboBox)
        Me.Panel1.Controls.Add(TypeLabel)
        Me.Panel1.Controls.Add(Me.TypeComboBox)
        Me.Panel1.Controls.Add(Cheque_Number_or_IDLabel)
        Me.Panel1.Controls.Add(Me.Cheque_Number_or_IDTextBox)
        Me.Panel1.Controls.Add(Payment_MethodLabel)
        Me.Panel1.Controls.Add(Me.Payment_MethodComboBox)
        Me.Panel1.Location = New System.Drawing.Point(87, 65)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(378, 372)
        Me.Panel1.TabIndex = 18
        '
        'DateDateTimePicker
        '
        Me.DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ExpensesBindingSource, "Date", True))
        Me.DateDateTimePicker.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateDateTimePicker.Location = New System.Drawing.Point(149, 84)
        Me.DateDateTimePicker.Name = "DateDateTimePicker"
        Me.DateDateTimePicker.Size = New System.Drawing.Size(200, 21)
        Me.DateDateTimePicker.TabIndex = 18
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ExpensesBindingSource, "Description", True))
        Me.DescriptionTextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionTextBox.Location = New System.Drawing.Point(149, 110)
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.DescriptionTextBox.Size = New System.Drawing.Size(200, 21)
        Me.DescriptionTextBox.TabIndex = 20
        '
        'AmountTextBox
        '
        Me.AmountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ExpensesBindingSource, "Amount", True))
        Me.AmountTextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountTextBox.Location = New System.Drawing.Point(149, 136)
        Me.AmountTextBox.Name = "AmountTextBox"
        Me.AmountTextBox.Size = New System.Drawing.Size(97, 21)
        Me.AmountTextBox.TabIndex = 22
        '
        'VatComboBox
        '
        Me.VatComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ExpensesBindingSource, "Vat", True))
        Me.VatComboBox.DataSource = Me.VATRatesBindingSource
        Me.VatComboBox.DisplayMember = "VAT Rate"
        Me.VatComboBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VatComboBox.FormattingEnabled = True
        Me.VatComboBox.Location = New System.Drawing.Point(149, 162)
        Me.VatComboBox.Name = "VatComboBox"
        Me.VatComboBox.Size = New System.Drawing.Size(97, 21)
        Me.VatComboBox.TabIndex = 24
        Me.VatComboBox.ValueMember = "VAT Rate"
        '
        'TypeComboBox
        '
        Me.TypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ExpensesBindingSource, "Type", True))
        Me.TypeComboBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeComboBox.FormattingEnabled = True
        Me.TypeComboBox.Items.AddRange(New Object() {"Business", "Personal"})
        Me.TypeComboBox.Location = New System.Drawing.Point(149, 189)
        Me.TypeComboBox.Name = "TypeComboBox"
        Me.TypeComboBox.Size = New System.Drawing.Size(200, 21)
        Me.TypeComboBox.TabIndex = 26
        '
        'Cheque_Number_or_IDTextBox
        '
        Me.Cheque_Number_or_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ExpensesBindingSource, "Cheque Number or ID", True))
        Me.Cheque_Number_or_IDTextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cheque_Number_or_IDTextBox.Location = New System.Drawing.Point(149, 216)
        Me.Cheque_Number_or_IDTextBox.Name = "Cheque_Number_or_IDTextBox"
        Me.Cheque_Number_or_IDTextBox.Size = New System.Drawing.Size(97, 21)
        Me.Cheque_Number_or_IDTextBox.TabIndex = 28
        '
        'Payment_MethodComboBox
        '
        Me.Payment_MethodComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ExpensesBindingSource, "Payment Method", True))
        Me.Payment_MethodComboBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Payment_MethodComboBox.FormattingEnabled = True
        Me.Payment_MethodComboBox.Items.AddRange(New Object() {"Cash", "Cheque", "Debit Card", "Credit Card", "Direct Debit", "Standing Order"})
        Me.Payment_MethodComboBox.Location = New System.Drawing.Point(149, 242)
        Me.Payment_MethodComboBox.Name = "Payment_MethodComboBox"
        Me.Payment_MethodComboBox.Size = New System.Drawing.Size(158, 21)
        Me.Payment_MethodComboBox.TabIndex = 30
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(332, 22)
        Me.ToolStripLabel1.Text = "Click the yellow cross to add a new expense item"
        '
        'AddExpense
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(506, 500)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ExpensesBindingNavigator)
        Me.Name = "AddExpense"
        Me.Text = "AddExpense"
        CType(Me.AccountsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpensesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpensesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ExpensesBindingNavigator.ResumeLayout(False)
        Me.ExpensesBindingNavigator.PerformLayout()
        CType(Me.VATRatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AccountsDataSet As Accounts.AccountsDataSet
    Friend WithEvents ExpensesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ExpensesTableAdapter As Accounts.AccountsDataSetTableAdapters.ExpensesTableAdapter
    Friend WithEvents TableAdapterManager As Accounts.AccountsDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ExpensesBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents VATRatesTableAdapter As Accounts.AccountsDataSetTableAdapters.VATRatesTableAdapter
    Friend WithEvents VATRatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents DescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AmountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VatComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Cheque_Number_or_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Payment_MethodComboBox As System.Windows.Forms.ComboBox
End Class
