<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExpenseDetails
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
        Dim ExpenseIDLabel As System.Windows.Forms.Label
        Dim DateLabel As System.Windows.Forms.Label
        Dim DescriptionLabel As System.Windows.Forms.Label
        Dim AmountLabel As System.Windows.Forms.Label
        Dim VatLabel As System.Windows.Forms.Label
        Dim TypeLabel As System.Windows.Forms.Label
        Dim Cheque_Number_or_IDLabel As System.Windows.Forms.Label
        Dim Payment_MethodLabel As System.Windows.Forms.Label
        Dim Invoice_NumberLabel As System.Windows.Forms.Label
        Me.AccountsDataSet = New Accounts.AccountsDataSet()
        Me.ExpensesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ExpensesTableAdapter = New Accounts.AccountsDataSetTableAdapters.ExpensesTableAdapter()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ExpenseIDLabel1 = New System.Windows.Forms.Label()
        Me.DateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox()
        Me.AmountTextBox = New System.Windows.Forms.TextBox()
        Me.VatTextBox = New System.Windows.Forms.TextBox()
        Me.TypeTextBox = New System.Windows.Forms.TextBox()
        Me.Cheque_Number_or_IDTextBox = New System.Windows.Forms.TextBox()
        Me.Payment_MethodTextBox = New System.Windows.Forms.TextBox()
        Me.Invoice_NumberTextBox = New System.Windows.Forms.TextBox()
        ExpenseIDLabel = New System.Windows.Forms.Label()
        DateLabel = New System.Windows.Forms.Label()
        DescriptionLabel = New System.Windows.Forms.Label()
        AmountLabel = New System.Windows.Forms.Label()
        VatLabel = New System.Windows.Forms.Label()
        TypeLabel = New System.Windows.Forms.Label()
        Cheque_Number_or_IDLabel = New System.Windows.Forms.Label()
        Payment_MethodLabel = New System.Windows.Forms.Label()
        Invoice_NumberLabel = New System.Windows.Forms.Label()
        CType(Me.AccountsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpensesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ExpenseIDLabel
        '
        ExpenseIDLabel.AutoSize = True
        ExpenseIDLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ExpenseIDLabel.Location = New System.Drawing.Point(60, 47)
        ExpenseIDLabel.Name = "ExpenseIDLabel"
        ExpenseIDLabel.Size = New System.Drawing.Size(77, 13)
        ExpenseIDLabel.TabIndex = 0
        ExpenseIDLabel.Text = "Expense ID:"
        '
        'DateLabel
        '
        DateLabel.AutoSize = True
        DateLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DateLabel.Location = New System.Drawing.Point(60, 73)
        DateLabel.Name = "DateLabel"
        DateLabel.Size = New System.Drawing.Size(35, 13)
        DateLabel.TabIndex = 2
        DateLabel.Text = "Date:"
        '
        'DescriptionLabel
        '
        DescriptionLabel.AutoSize = True
        DescriptionLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DescriptionLabel.Location = New System.Drawing.Point(60, 99)
        DescriptionLabel.Name = "DescriptionLabel"
        DescriptionLabel.Size = New System.Drawing.Size(84, 13)
        DescriptionLabel.TabIndex = 4
        DescriptionLabel.Text = "Description:"
        '
        'AmountLabel
        '
        AmountLabel.AutoSize = True
        AmountLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AmountLabel.Location = New System.Drawing.Point(60, 125)
        AmountLabel.Name = "AmountLabel"
        AmountLabel.Size = New System.Drawing.Size(49, 13)
        AmountLabel.TabIndex = 6
        AmountLabel.Text = "Amount:"
        '
        'VatLabel
        '
        VatLabel.AutoSize = True
        VatLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VatLabel.Location = New System.Drawing.Point(60, 151)
        VatLabel.Name = "VatLabel"
        VatLabel.Size = New System.Drawing.Size(28, 13)
        VatLabel.TabIndex = 8
        VatLabel.Text = "Vat:"
        '
        'TypeLabel
        '
        TypeLabel.AutoSize = True
        TypeLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TypeLabel.Location = New System.Drawing.Point(60, 177)
        TypeLabel.Name = "TypeLabel"
        TypeLabel.Size = New System.Drawing.Size(35, 13)
        TypeLabel.TabIndex = 10
        TypeLabel.Text = "Type:"
        '
        'Cheque_Number_or_IDLabel
        '
        Cheque_Number_or_IDLabel.AutoSize = True
        Cheque_Number_or_IDLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Cheque_Number_or_IDLabel.Location = New System.Drawing.Point(60, 203)
        Cheque_Number_or_IDLabel.Name = "Cheque_Number_or_IDLabel"
        Cheque_Number_or_IDLabel.Size = New System.Drawing.Size(140, 13)
        Cheque_Number_or_IDLabel.TabIndex = 12
        Cheque_Number_or_IDLabel.Text = "Cheque Number or ID:"
        '
        'Payment_MethodLabel
        '
        Payment_MethodLabel.AutoSize = True
        Payment_MethodLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Payment_MethodLabel.Location = New System.Drawing.Point(60, 229)
        Payment_MethodLabel.Name = "Payment_MethodLabel"
        Payment_MethodLabel.Size = New System.Drawing.Size(105, 13)
        Payment_MethodLabel.TabIndex = 14
        Payment_MethodLabel.Text = "Payment Method:"
        '
        'Invoice_NumberLabel
        '
        Invoice_NumberLabel.AutoSize = True
        Invoice_NumberLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Invoice_NumberLabel.Location = New System.Drawing.Point(60, 255)
        Invoice_NumberLabel.Name = "Invoice_NumberLabel"
        Invoice_NumberLabel.Size = New System.Drawing.Size(105, 13)
        Invoice_NumberLabel.TabIndex = 16
        Invoice_NumberLabel.Text = "Invoice Number:"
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
        'ExpenseIDLabel1
        '
        Me.ExpenseIDLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ExpensesBindingSource, "ExpenseID", True))
        Me.ExpenseIDLabel1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpenseIDLabel1.Location = New System.Drawing.Point(210, 47)
        Me.ExpenseIDLabel1.Name = "ExpenseIDLabel1"
        Me.ExpenseIDLabel1.Size = New System.Drawing.Size(200, 21)
        Me.ExpenseIDLabel1.TabIndex = 1
        '
        'DateDateTimePicker
        '
        Me.DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ExpensesBindingSource, "Date", True))
        Me.DateDateTimePicker.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateDateTimePicker.Location = New System.Drawing.Point(210, 70)
        Me.DateDateTimePicker.Name = "DateDateTimePicker"
        Me.DateDateTimePicker.Size = New System.Drawing.Size(200, 21)
        Me.DateDateTimePicker.TabIndex = 3
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ExpensesBindingSource, "Description", True))
        Me.DescriptionTextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionTextBox.Location = New System.Drawing.Point(210, 96)
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.DescriptionTextBox.Size = New System.Drawing.Size(200, 21)
        Me.DescriptionTextBox.TabIndex = 5
        '
        'AmountTextBox
        '
        Me.AmountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ExpensesBindingSource, "Amount", True))
        Me.AmountTextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountTextBox.Location = New System.Drawing.Point(210, 122)
        Me.AmountTextBox.Name = "AmountTextBox"
        Me.AmountTextBox.Size = New System.Drawing.Size(100, 21)
        Me.AmountTextBox.TabIndex = 7
        '
        'VatTextBox
        '
        Me.VatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ExpensesBindingSource, "Vat", True))
        Me.VatTextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VatTextBox.Location = New System.Drawing.Point(210, 148)
        Me.VatTextBox.Name = "VatTextBox"
        Me.VatTextBox.Size = New System.Drawing.Size(100, 21)
        Me.VatTextBox.TabIndex = 9
        '
        'TypeTextBox
        '
        Me.TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ExpensesBindingSource, "Type", True))
        Me.TypeTextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeTextBox.Location = New System.Drawing.Point(210, 174)
        Me.TypeTextBox.Name = "TypeTextBox"
        Me.TypeTextBox.Size = New System.Drawing.Size(200, 21)
        Me.TypeTextBox.TabIndex = 11
        '
        'Cheque_Number_or_IDTextBox
        '
        Me.Cheque_Number_or_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ExpensesBindingSource, "Cheque Number or ID", True))
        Me.Cheque_Number_or_IDTextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cheque_Number_or_IDTextBox.Location = New System.Drawing.Point(210, 200)
        Me.Cheque_Number_or_IDTextBox.Name = "Cheque_Number_or_IDTextBox"
        Me.Cheque_Number_or_IDTextBox.Size = New System.Drawing.Size(200, 21)
        Me.Cheque_Number_or_IDTextBox.TabIndex = 13
        '
        'Payment_MethodTextBox
        '
        Me.Payment_MethodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ExpensesBindingSource, "Payment Method", True))
        Me.Payment_MethodTextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Payment_MethodTextBox.Location = New System.Drawing.Point(210, 226)
        Me.Payment_MethodTextBox.Name = "Payment_MethodTextBox"
        Me.Payment_MethodTextBox.Size = New System.Drawing.Size(200, 21)
        Me.Payment_MethodTextBox.TabIndex = 15
        '
        'Invoice_NumberTextBox
        '
        Me.Invoice_NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ExpensesBindingSource, "Invoice Number", True))
        Me.Invoice_NumberTextBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Invoice_NumberTextBox.Location = New System.Drawing.Point(210, 252)
        Me.Invoice_NumberTextBox.Name = "Invoice_NumberTextBox"
        Me.Invoice_NumberTextBox.Size = New System.Drawing.Size(200, 21)
        Me.Invoice_NumberTextBox.TabIndex = 17
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(210, 301)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 18
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ExpenseDetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(480, 361)
        Me.Controls.Add(ExpenseIDLabel)
        Me.Controls.Add(Me.ExpenseIDLabel1)
        Me.Controls.Add(DateLabel)
        Me.Controls.Add(Me.DateDateTimePicker)
        Me.Controls.Add(DescriptionLabel)
        Me.Controls.Add(Me.DescriptionTextBox)
        Me.Controls.Add(AmountLabel)
        Me.Controls.Add(Me.AmountTextBox)
        Me.Controls.Add(VatLabel)
        Me.Controls.Add(Me.VatTextBox)
        Me.Controls.Add(TypeLabel)
        Me.Controls.Add(Me.TypeTextBox)
        Me.Controls.Add(Cheque_Number_or_IDLabel)
        Me.Controls.Add(Me.Cheque_Number_or_IDTextBox)
        Me.Controls.Add(Payment_MethodLabel)
        Me.Controls.Add(Me.Payment_MethodTextBox)
        Me.Controls.Add(Invoice_NumberLabel)
        Me.Controls.Add(Me.Invoice_NumberTextBox)
        Me.Controls.Add(Me.Button1)
        Me.Name = "ExpenseDetails"
        Me.Text = "ExpenseDetails"
        CType(Me.AccountsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpensesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AccountsDataSet As Accounts.AccountsDataSet
    Friend WithEvents ExpensesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ExpensesTableAdapter As Accounts.AccountsDataSetTableAdapters.ExpensesTableAdapter
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ExpenseIDLabel1 As System.Windows.Forms.Label
    Friend WithEvents DateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents DescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AmountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cheque_Number_or_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Payment_MethodTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Invoice_NumberTextBox As System.Windows.Forms.TextBox
End Class
