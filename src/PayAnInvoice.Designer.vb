<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PayAnInvoice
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
        Dim InvoiceIDLabel As System.Windows.Forms.Label
        Dim CustomerIDLabel As System.Windows.Forms.Label
        Dim Invoice_DateLabel As System.Windows.Forms.Label
        Dim Invoice_AmountLabel As System.Windows.Forms.Label
        Dim Due_DateLabel As System.Windows.Forms.Label
        Dim Date_PaidLabel As System.Windows.Forms.Label
        Dim PaidLabel As System.Windows.Forms.Label
        Dim Order_NumberLabel As System.Windows.Forms.Label
        Dim Invoice_DescriptionLabel As System.Windows.Forms.Label
        Me.components = New System.ComponentModel.Container
        Me.InvoicesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FillToolStrip = New System.Windows.Forms.ToolStrip
        Me.InvoiceIDToolStripLabel = New System.Windows.Forms.ToolStripLabel
        Me.InvoiceIDToolStripTextBox = New System.Windows.Forms.ToolStripTextBox
        Me.InvoiceIDLabel1 = New System.Windows.Forms.Label
        Me.InvoicesBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.PayUnpaidInvoiceDataSet = New Accounts.PayUnpaidInvoiceDataSet
        Me.CustomerIDLabel1 = New System.Windows.Forms.Label
        Me.Invoice_DateLabel1 = New System.Windows.Forms.Label
        Me.Invoice_AmountLabel1 = New System.Windows.Forms.Label
        Me.Due_DateLabel1 = New System.Windows.Forms.Label
        Me.Date_PaidDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.PaidListBox = New System.Windows.Forms.ListBox
        Me.Order_NumberLabel1 = New System.Windows.Forms.Label
        Me.Invoice_DescriptionLabel1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.InvoicesTableAdapter1 = New Accounts.PayUnpaidInvoiceDataSetTableAdapters.InvoicesTableAdapter
        Me.TableAdapterManager = New Accounts.PayUnpaidInvoiceDataSetTableAdapters.TableAdapterManager
        Me.Button2 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.FillToolStripButton = New System.Windows.Forms.ToolStripButton
        InvoiceIDLabel = New System.Windows.Forms.Label
        CustomerIDLabel = New System.Windows.Forms.Label
        Invoice_DateLabel = New System.Windows.Forms.Label
        Invoice_AmountLabel = New System.Windows.Forms.Label
        Due_DateLabel = New System.Windows.Forms.Label
        Date_PaidLabel = New System.Windows.Forms.Label
        PaidLabel = New System.Windows.Forms.Label
        Order_NumberLabel = New System.Windows.Forms.Label
        Invoice_DescriptionLabel = New System.Windows.Forms.Label
        CType(Me.InvoicesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillToolStrip.SuspendLayout()
        CType(Me.InvoicesBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PayUnpaidInvoiceDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'InvoiceIDLabel
        '
        InvoiceIDLabel.AutoSize = True
        InvoiceIDLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        InvoiceIDLabel.Location = New System.Drawing.Point(14, 34)
        InvoiceIDLabel.Name = "InvoiceIDLabel"
        InvoiceIDLabel.Size = New System.Drawing.Size(72, 13)
        InvoiceIDLabel.TabIndex = 2
        InvoiceIDLabel.Text = "Invoice ID:"
        '
        'CustomerIDLabel
        '
        CustomerIDLabel.AutoSize = True
        CustomerIDLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CustomerIDLabel.Location = New System.Drawing.Point(14, 57)
        CustomerIDLabel.Name = "CustomerIDLabel"
        CustomerIDLabel.Size = New System.Drawing.Size(86, 13)
        CustomerIDLabel.TabIndex = 4
        CustomerIDLabel.Text = "Customer ID:"
        '
        'Invoice_DateLabel
        '
        Invoice_DateLabel.AutoSize = True
        Invoice_DateLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Invoice_DateLabel.Location = New System.Drawing.Point(14, 80)
        Invoice_DateLabel.Name = "Invoice_DateLabel"
        Invoice_DateLabel.Size = New System.Drawing.Size(85, 13)
        Invoice_DateLabel.TabIndex = 6
        Invoice_DateLabel.Text = "Invoice Date:"
        '
        'Invoice_AmountLabel
        '
        Invoice_AmountLabel.AutoSize = True
        Invoice_AmountLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Invoice_AmountLabel.Location = New System.Drawing.Point(14, 103)
        Invoice_AmountLabel.Name = "Invoice_AmountLabel"
        Invoice_AmountLabel.Size = New System.Drawing.Size(102, 13)
        Invoice_AmountLabel.TabIndex = 8
        Invoice_AmountLabel.Text = "Invoice Amount:"
        '
        'Due_DateLabel
        '
        Due_DateLabel.AutoSize = True
        Due_DateLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Due_DateLabel.Location = New System.Drawing.Point(14, 126)
        Due_DateLabel.Name = "Due_DateLabel"
        Due_DateLabel.Size = New System.Drawing.Size(66, 13)
        Due_DateLabel.TabIndex = 10
        Due_DateLabel.Text = "Due Date:"
        '
        'Date_PaidLabel
        '
        Date_PaidLabel.AutoSize = True
        Date_PaidLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Date_PaidLabel.Location = New System.Drawing.Point(14, 202)
        Date_PaidLabel.Name = "Date_PaidLabel"
        Date_PaidLabel.Size = New System.Drawing.Size(67, 13)
        Date_PaidLabel.TabIndex = 12
        Date_PaidLabel.Text = "Date Paid:"
        '
        'PaidLabel
        '
        PaidLabel.AutoSize = True
        PaidLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PaidLabel.Location = New System.Drawing.Point(14, 224)
        PaidLabel.Name = "PaidLabel"
        PaidLabel.Size = New System.Drawing.Size(36, 13)
        PaidLabel.TabIndex = 14
        PaidLabel.Text = "Paid:"
        '
        'Order_NumberLabel
        '
        Order_NumberLabel.AutoSize = True
        Order_NumberLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Order_NumberLabel.Location = New System.Drawing.Point(14, 149)
        Order_NumberLabel.Name = "Order_NumberLabel"
        Order_NumberLabel.Size = New System.Drawing.Size(94, 13)
        Order_NumberLabel.TabIndex = 16
        Order_NumberLabel.Text = "Order Number:"
        '
        'Invoice_DescriptionLabel
        '
        Invoice_DescriptionLabel.AutoSize = True
        Invoice_DescriptionLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Invoice_DescriptionLabel.Location = New System.Drawing.Point(14, 172)
        Invoice_DescriptionLabel.Name = "Invoice_DescriptionLabel"
        Invoice_DescriptionLabel.Size = New System.Drawing.Size(122, 13)
        Invoice_DescriptionLabel.TabIndex = 18
        Invoice_DescriptionLabel.Text = "Invoice Description:"
        '
        'FillToolStrip
        '
        Me.FillToolStrip.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FillToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InvoiceIDToolStripLabel, Me.InvoiceIDToolStripTextBox, Me.FillToolStripButton})
        Me.FillToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillToolStrip.Name = "FillToolStrip"
        Me.FillToolStrip.Size = New System.Drawing.Size(706, 25)
        Me.FillToolStrip.TabIndex = 1
        Me.FillToolStrip.Text = "FillToolStrip"
        '
        'InvoiceIDToolStripLabel
        '
        Me.InvoiceIDToolStripLabel.ForeColor = System.Drawing.Color.Red
        Me.InvoiceIDToolStripLabel.Name = "InvoiceIDToolStripLabel"
        Me.InvoiceIDToolStripLabel.Size = New System.Drawing.Size(203, 22)
        Me.InvoiceIDToolStripLabel.Text = "Please type in the Invoice number"
        '
        'InvoiceIDToolStripTextBox
        '
        Me.InvoiceIDToolStripTextBox.BackColor = System.Drawing.SystemColors.Info
        Me.InvoiceIDToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InvoiceIDToolStripTextBox.Name = "InvoiceIDToolStripTextBox"
        Me.InvoiceIDToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'InvoiceIDLabel1
        '
        Me.InvoiceIDLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoicesBindingSource1, "InvoiceID", True))
        Me.InvoiceIDLabel1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceIDLabel1.Location = New System.Drawing.Point(147, 34)
        Me.InvoiceIDLabel1.Name = "InvoiceIDLabel1"
        Me.InvoiceIDLabel1.Size = New System.Drawing.Size(200, 23)
        Me.InvoiceIDLabel1.TabIndex = 3
        Me.InvoiceIDLabel1.Text = "Label1"
        '
        'InvoicesBindingSource1
        '
        Me.InvoicesBindingSource1.DataMember = "Invoices"
        Me.InvoicesBindingSource1.DataSource = Me.PayUnpaidInvoiceDataSet
        '
        'PayUnpaidInvoiceDataSet
        '
        Me.PayUnpaidInvoiceDataSet.DataSetName = "PayUnpaidInvoiceDataSet"
        Me.PayUnpaidInvoiceDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CustomerIDLabel1
        '
        Me.CustomerIDLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoicesBindingSource1, "CustomerID", True))
        Me.CustomerIDLabel1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerIDLabel1.Location = New System.Drawing.Point(147, 57)
        Me.CustomerIDLabel1.Name = "CustomerIDLabel1"
        Me.CustomerIDLabel1.Size = New System.Drawing.Size(200, 23)
        Me.CustomerIDLabel1.TabIndex = 5
        Me.CustomerIDLabel1.Text = "Label1"
        '
        'Invoice_DateLabel1
        '
        Me.Invoice_DateLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoicesBindingSource1, "Invoice Date", True))
        Me.Invoice_DateLabel1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Invoice_DateLabel1.Location = New System.Drawing.Point(147, 80)
        Me.Invoice_DateLabel1.Name = "Invoice_DateLabel1"
        Me.Invoice_DateLabel1.Size = New System.Drawing.Size(200, 23)
        Me.Invoice_DateLabel1.TabIndex = 7
        Me.Invoice_DateLabel1.Text = "Label1"
        '
        'Invoice_AmountLabel1
        '
        Me.Invoice_AmountLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoicesBindingSource1, "Invoice Amount", True))
        Me.Invoice_AmountLabel1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Invoice_AmountLabel1.Location = New System.Drawing.Point(147, 103)
        Me.Invoice_AmountLabel1.Name = "Invoice_AmountLabel1"
        Me.Invoice_AmountLabel1.Size = New System.Drawing.Size(200, 23)
        Me.Invoice_AmountLabel1.TabIndex = 9
        Me.Invoice_AmountLabel1.Text = "Label1"
        '
        'Due_DateLabel1
        '
        Me.Due_DateLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoicesBindingSource1, "Due Date", True))
        Me.Due_DateLabel1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Due_DateLabel1.Location = New System.Drawing.Point(147, 126)
        Me.Due_DateLabel1.Name = "Due_DateLabel1"
        Me.Due_DateLabel1.Size = New System.Drawing.Size(200, 23)
        Me.Due_DateLabel1.TabIndex = 11
        Me.Due_DateLabel1.Text = "Label1"
        '
        'Date_PaidDateTimePicker
        '
        Me.Date_PaidDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InvoicesBindingSource1, "Date Paid", True))
        AddHandler Me.Date_PaidDateTimePicker.DataBindings("Value").Format, AddressOf Me.Date_PaidFormat
        Me.Date_PaidDateTimePicker.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Date_PaidDateTimePicker.Location = New System.Drawing.Point(147, 198)
        Me.Date_PaidDateTimePicker.Name = "Date_PaidDateTimePicker"
        Me.Date_PaidDateTimePicker.Size = New System.Drawing.Size(200, 21)
        Me.Date_PaidDateTimePicker.TabIndex = 13
        '
        'PaidListBox
        '
        Me.PaidListBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.InvoicesBindingSource1, "Paid", True))
        Me.PaidListBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.InvoicesBindingSource1, "Paid", True))
        Me.PaidListBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaidListBox.FormattingEnabled = True
        Me.PaidListBox.Items.AddRange(New Object() {"Yes", "No"})
        Me.PaidListBox.Location = New System.Drawing.Point(147, 224)
        Me.PaidListBox.Name = "PaidListBox"
        Me.PaidListBox.Size = New System.Drawing.Size(63, 30)
        Me.PaidListBox.TabIndex = 15
        '
        'Order_NumberLabel1
        '
        Me.Order_NumberLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoicesBindingSource1, "Order Number", True))
        Me.Order_NumberLabel1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Order_NumberLabel1.Location = New System.Drawing.Point(147, 149)
        Me.Order_NumberLabel1.Name = "Order_NumberLabel1"
        Me.Order_NumberLabel1.Size = New System.Drawing.Size(200, 23)
        Me.Order_NumberLabel1.TabIndex = 17
        Me.Order_NumberLabel1.Text = "Label1"
        '
        'Invoice_DescriptionLabel1
        '
        Me.Invoice_DescriptionLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoicesBindingSource1, "Invoice Description", True))
        Me.Invoice_DescriptionLabel1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Invoice_DescriptionLabel1.Location = New System.Drawing.Point(147, 172)
        Me.Invoice_DescriptionLabel1.Name = "Invoice_DescriptionLabel1"
        Me.Invoice_DescriptionLabel1.Size = New System.Drawing.Size(200, 23)
        Me.Invoice_DescriptionLabel1.TabIndex = 19
        Me.Invoice_DescriptionLabel1.Text = "Label1"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(147, 287)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 20
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'InvoicesTableAdapter1
        '
        Me.InvoicesTableAdapter1.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.InvoicesTableAdapter = Me.InvoicesTableAdapter1
        Me.TableAdapterManager.UpdateOrder = Accounts.PayUnpaidInvoiceDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(517, 0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(189, 38)
        Me.Button2.TabIndex = 21
        Me.Button2.Text = "Click here to view unpaid invoices"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(InvoiceIDLabel)
        Me.Panel1.Controls.Add(Me.Invoice_DescriptionLabel1)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Invoice_DescriptionLabel)
        Me.Panel1.Controls.Add(Me.Order_NumberLabel1)
        Me.Panel1.Controls.Add(Me.InvoiceIDLabel1)
        Me.Panel1.Controls.Add(Order_NumberLabel)
        Me.Panel1.Controls.Add(CustomerIDLabel)
        Me.Panel1.Controls.Add(Me.PaidListBox)
        Me.Panel1.Controls.Add(Me.CustomerIDLabel1)
        Me.Panel1.Controls.Add(PaidLabel)
        Me.Panel1.Controls.Add(Invoice_DateLabel)
        Me.Panel1.Controls.Add(Me.Date_PaidDateTimePicker)
        Me.Panel1.Controls.Add(Me.Invoice_DateLabel1)
        Me.Panel1.Controls.Add(Date_PaidLabel)
        Me.Panel1.Controls.Add(Invoice_AmountLabel)
        Me.Panel1.Controls.Add(Me.Due_DateLabel1)
        Me.Panel1.Controls.Add(Me.Invoice_AmountLabel1)
        Me.Panel1.Controls.Add(Due_DateLabel)
        Me.Panel1.Location = New System.Drawing.Point(154, 96)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(417, 387)
        Me.Panel1.TabIndex = 22
        '
        'FillToolStripButton
        '
        Me.FillToolStripButton.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.FillToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FillToolStripButton.Name = "FillToolStripButton"
        Me.FillToolStripButton.Size = New System.Drawing.Size(187, 22)
        Me.FillToolStripButton.Text = "Then Click Here To Get Details"
        '
        'PayAnInvoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(706, 554)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.FillToolStrip)
        Me.Name = "PayAnInvoice"
        Me.Text = "PayAnInvoice"
        CType(Me.InvoicesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillToolStrip.ResumeLayout(False)
        Me.FillToolStrip.PerformLayout()
        CType(Me.InvoicesBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PayUnpaidInvoiceDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents InvoicesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PayUnpaidInvoiceDataSet As Accounts.PayUnpaidInvoiceDataSet
    Friend WithEvents InvoicesBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents InvoicesTableAdapter1 As Accounts.PayUnpaidInvoiceDataSetTableAdapters.InvoicesTableAdapter
    Friend WithEvents TableAdapterManager As Accounts.PayUnpaidInvoiceDataSetTableAdapters.TableAdapterManager
    Friend WithEvents FillToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents InvoiceIDToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents InvoiceIDToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents InvoiceIDLabel1 As System.Windows.Forms.Label
    Friend WithEvents CustomerIDLabel1 As System.Windows.Forms.Label
    Friend WithEvents Invoice_DateLabel1 As System.Windows.Forms.Label
    Friend WithEvents Invoice_AmountLabel1 As System.Windows.Forms.Label
    Friend WithEvents Due_DateLabel1 As System.Windows.Forms.Label
    Friend WithEvents Date_PaidDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents PaidListBox As System.Windows.Forms.ListBox
    Friend WithEvents Order_NumberLabel1 As System.Windows.Forms.Label
    Friend WithEvents Invoice_DescriptionLabel1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents FillToolStripButton As System.Windows.Forms.ToolStripButton
End Class
