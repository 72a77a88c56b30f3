<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrintInvoice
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.CreateInvoiceDataset = New Accounts.CreateInvoiceDataset()
        Me.InvoicesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvoicesTableAdapter = New Accounts.CreateInvoiceDatasetTableAdapters.InvoicesTableAdapter()
        Me.FillToolStrip = New System.Windows.Forms.ToolStrip()
        Me.InvoiceIDToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.InvoiceIDToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillToolStripButton = New System.Windows.Forms.ToolStripButton()
        CType(Me.CreateInvoiceDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoicesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "CreateInvoiceDataset_Invoices"
        ReportDataSource1.Value = Me.InvoicesBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Accounts.Invoice.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 25)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(984, 639)
        Me.ReportViewer1.TabIndex = 0
        '
        'CreateInvoiceDataset
        '
        Me.CreateInvoiceDataset.DataSetName = "CreateInvoiceDataset"
        Me.CreateInvoiceDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InvoicesBindingSource
        '
        Me.InvoicesBindingSource.DataMember = "Invoices"
        Me.InvoicesBindingSource.DataSource = Me.CreateInvoiceDataset
        '
        'InvoicesTableAdapter
        '
        Me.InvoicesTableAdapter.ClearBeforeFill = True
        '
        'FillToolStrip
        '
        Me.FillToolStrip.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FillToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InvoiceIDToolStripLabel, Me.InvoiceIDToolStripTextBox, Me.FillToolStripButton})
        Me.FillToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillToolStrip.Name = "FillToolStrip"
        Me.FillToolStrip.Size = New System.Drawing.Size(984, 25)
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
        'FillToolStripButton
        '
        Me.FillToolStripButton.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.FillToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillToolStripButton.Name = "FillToolStripButton"
        Me.FillToolStripButton.Size = New System.Drawing.Size(150, 22)
        Me.FillToolStripButton.Text = "Then Click Here To Show It"
        '
        'PrintInvoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 664)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.FillToolStrip)
        Me.Name = "PrintInvoice"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Print Invoice"
        CType(Me.CreateInvoiceDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoicesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillToolStrip.ResumeLayout(False)
        Me.FillToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents InvoicesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CreateInvoiceDataset As Accounts.CreateInvoiceDataset
    Friend WithEvents InvoicesTableAdapter As Accounts.CreateInvoiceDatasetTableAdapters.InvoicesTableAdapter
    Friend WithEvents FillToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents InvoiceIDToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents InvoiceIDToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillToolStripButton As System.Windows.Forms.ToolStripButton
End Class
