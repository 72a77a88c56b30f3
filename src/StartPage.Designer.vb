Imports System.Windows.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StartPage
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.CRMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddAProspectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FindACustomerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteACustomerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CustomerCategoriesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InvoicesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddANewCustomerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FindAnInvoiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReportsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintAnInvoiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PayAnInvoiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExpensesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddExpenseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FindExpenseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AdminToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.YourDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CreateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VATRatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VATToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VATReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SelfAssesmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.MenuStrip1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CRMToolStripMenuItem, Me.InvoicesToolStripMenuItem, Me.ExpensesToolStripMenuItem, Me.AdminToolStripMenuItem, Me.VATToolStripMenuItem, Me.SelfAssesmentToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(984, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'CRMToolStripMenuItem
        '
        Me.CRMToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddAProspectToolStripMenuItem, Me.FindACustomerToolStripMenuItem, Me.DeleteACustomerToolStripMenuItem, Me.CustomerCategoriesToolStripMenuItem})
        Me.CRMToolStripMenuItem.Name = "CRMToolStripMenuItem"
        Me.CRMToolStripMenuItem.Size = New System.Drawing.Size(87, 20)
        Me.CRMToolStripMenuItem.Text = "Customers"
        '
        'AddAProspectToolStripMenuItem
        '
        Me.AddAProspectToolStripMenuItem.Name = "AddAProspectToolStripMenuItem"
        Me.AddAProspectToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.AddAProspectToolStripMenuItem.Text = "Add a Customer"
        '
        'FindACustomerToolStripMenuItem
        '
        Me.FindACustomerToolStripMenuItem.Name = "FindACustomerToolStripMenuItem"
        Me.FindACustomerToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.FindACustomerToolStripMenuItem.Text = "Find a Customer"
        '
        'DeleteACustomerToolStripMenuItem
        '
        Me.DeleteACustomerToolStripMenuItem.Name = "DeleteACustomerToolStripMenuItem"
        Me.DeleteACustomerToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.DeleteACustomerToolStripMenuItem.Text = "Delete a Customer"
        '
        'CustomerCategoriesToolStripMenuItem
        '
        Me.CustomerCategoriesToolStripMenuItem.Name = "CustomerCategoriesToolStripMenuItem"
        Me.CustomerCategoriesToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.CustomerCategoriesToolStripMenuItem.Text = "Customer Categories"
        '
        'InvoicesToolStripMenuItem
        '
        Me.InvoicesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddANewCustomerToolStripMenuItem, Me.FindAnInvoiceToolStripMenuItem, Me.ReportsToolStripMenuItem1, Me.PrintAnInvoiceToolStripMenuItem, Me.PayAnInvoiceToolStripMenuItem})
        Me.InvoicesToolStripMenuItem.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoicesToolStripMenuItem.Name = "InvoicesToolStripMenuItem"
        Me.InvoicesToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.InvoicesToolStripMenuItem.Text = "Income"
        '
        'AddANewCustomerToolStripMenuItem
        '
        Me.AddANewCustomerToolStripMenuItem.Name = "AddANewCustomerToolStripMenuItem"
        Me.AddANewCustomerToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.AddANewCustomerToolStripMenuItem.Text = "Create an Invoice"
        '
        'FindAnInvoiceToolStripMenuItem
        '
        Me.FindAnInvoiceToolStripMenuItem.Name = "FindAnInvoiceToolStripMenuItem"
        Me.FindAnInvoiceToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.FindAnInvoiceToolStripMenuItem.Text = "Find an Invoice"
        '
        'ReportsToolStripMenuItem1
        '
        Me.ReportsToolStripMenuItem1.Name = "ReportsToolStripMenuItem1"
        Me.ReportsToolStripMenuItem1.Size = New System.Drawing.Size(186, 22)
        Me.ReportsToolStripMenuItem1.Text = "Reports"
        '
        'PrintAnInvoiceToolStripMenuItem
        '
        Me.PrintAnInvoiceToolStripMenuItem.Name = "PrintAnInvoiceToolStripMenuItem"
        Me.PrintAnInvoiceToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.PrintAnInvoiceToolStripMenuItem.Text = "Print an Invoice"
        '
        'PayAnInvoiceToolStripMenuItem
        '
        Me.PayAnInvoiceToolStripMenuItem.Name = "PayAnInvoiceToolStripMenuItem"
        Me.PayAnInvoiceToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.PayAnInvoiceToolStripMenuItem.Text = "Pay an Invoice"
        '
        'ExpensesToolStripMenuItem
        '
        Me.ExpensesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddExpenseToolStripMenuItem, Me.FindExpenseToolStripMenuItem, Me.ReportsToolStripMenuItem})
        Me.ExpensesToolStripMenuItem.Name = "ExpensesToolStripMenuItem"
        Me.ExpensesToolStripMenuItem.Size = New System.Drawing.Size(80, 20)
        Me.ExpensesToolStripMenuItem.Text = "Expenses"
        '
        'AddExpenseToolStripMenuItem
        '
        Me.AddExpenseToolStripMenuItem.Name = "AddExpenseToolStripMenuItem"
        Me.AddExpenseToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.AddExpenseToolStripMenuItem.Text = "Add expense"
        '
        'FindExpenseToolStripMenuItem
        '
        Me.FindExpenseToolStripMenuItem.Name = "FindExpenseToolStripMenuItem"
        Me.FindExpenseToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.FindExpenseToolStripMenuItem.Text = "Find Expense"
        '
        'ReportsToolStripMenuItem
        '
        Me.ReportsToolStripMenuItem.Name = "ReportsToolStripMenuItem"
        Me.ReportsToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.ReportsToolStripMenuItem.Text = "Reports"
        '
        'AdminToolStripMenuItem
        '
        Me.AdminToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.YourDetailsToolStripMenuItem, Me.VATRatesToolStripMenuItem})
        Me.AdminToolStripMenuItem.Name = "AdminToolStripMenuItem"
        Me.AdminToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.AdminToolStripMenuItem.Text = "Admin"
        '
        'YourDetailsToolStripMenuItem
        '
        Me.YourDetailsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CreateToolStripMenuItem, Me.UpdateToolStripMenuItem})
        Me.YourDetailsToolStripMenuItem.Name = "YourDetailsToolStripMenuItem"
        Me.YourDetailsToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.YourDetailsToolStripMenuItem.Text = "Your Company Details"
        '
        'CreateToolStripMenuItem
        '
        Me.CreateToolStripMenuItem.Name = "CreateToolStripMenuItem"
        Me.CreateToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.CreateToolStripMenuItem.Text = "Create"
        '
        'UpdateToolStripMenuItem
        '
        Me.UpdateToolStripMenuItem.Name = "UpdateToolStripMenuItem"
        Me.UpdateToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.UpdateToolStripMenuItem.Text = "Update"
        '
        'VATRatesToolStripMenuItem
        '
        Me.VATRatesToolStripMenuItem.Name = "VATRatesToolStripMenuItem"
        Me.VATRatesToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.VATRatesToolStripMenuItem.Text = "VAT Rates"
        '
        'VATToolStripMenuItem
        '
        Me.VATToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VATReportsToolStripMenuItem})
        Me.VATToolStripMenuItem.Name = "VATToolStripMenuItem"
        Me.VATToolStripMenuItem.Size = New System.Drawing.Size(42, 20)
        Me.VATToolStripMenuItem.Text = "VAT"
        '
        'VATReportsToolStripMenuItem
        '
        Me.VATReportsToolStripMenuItem.Name = "VATReportsToolStripMenuItem"
        Me.VATReportsToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.VATReportsToolStripMenuItem.Text = "VAT Returns"
        '
        'SelfAssesmentToolStripMenuItem
        '
        Me.SelfAssesmentToolStripMenuItem.Name = "SelfAssesmentToolStripMenuItem"
        Me.SelfAssesmentToolStripMenuItem.Size = New System.Drawing.Size(115, 20)
        Me.SelfAssesmentToolStripMenuItem.Text = "Self Assesment"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(52, 205)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(166, 108)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Add A Customer"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(283, 205)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(166, 108)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Create an Invoice"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(510, 205)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(166, 108)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "Add An Expense"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(739, 205)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(166, 108)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "VAT Payable"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(52, 354)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(166, 108)
        Me.Button5.TabIndex = 5
        Me.Button5.Text = "Find A Customer"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(283, 354)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(166, 108)
        Me.Button6.TabIndex = 6
        Me.Button6.Text = "Pay An Invoice"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(510, 354)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(166, 108)
        Me.Button7.TabIndex = 7
        Me.Button7.Text = "Expense Reports"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(739, 354)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(166, 108)
        Me.Button8.TabIndex = 8
        Me.Button8.Text = "Income Reports"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(216, 79)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(526, 86)
        Me.Button9.TabIndex = 9
        Me.Button9.Text = "First Run? Click Here to set up your accounts information"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'StartPage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(984, 664)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximumSize = New System.Drawing.Size(1000, 700)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1000, 700)
        Me.Name = "StartPage"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Accounts from Contoso Vehicles | www.northvendor.example"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents CRMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddAProspectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindACustomerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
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
    Friend WithEvents VATRatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VATToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VATReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintAnInvoiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PayAnInvoiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelfAssesmentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents CustomerCategoriesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
