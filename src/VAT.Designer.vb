<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VAT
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
        Me.InvoiceVATDataSet = New Accounts.InvoiceVATDataSet()
        Me.InvoicesTableAdapter = New Accounts.InvoiceVATDataSetTableAdapters.InvoicesTableAdapter()
        Me.AccountsDataSet = New Accounts.AccountsDataSet()
        Me.ExpensesTableAdapter = New Accounts.AccountsDataSetTableAdapters.ExpensesTableAdapter()
        Me.VATChargedCaptionLabel = New System.Windows.Forms.Label()
        Me.VATChargedLabel = New System.Windows.Forms.Label()
        Me.VATPaidCaptionLabel = New System.Windows.Forms.Label()
        Me.VATPaidLabel = New System.Windows.Forms.Label()
        Me.VATDueCaptionLabel = New System.Windows.Forms.Label()
        Me.VATDueLabel = New System.Windows.Forms.Label()
        CType(Me.InvoiceVATDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'InvoiceVATDataSet
        '
        Me.InvoiceVATDataSet.DataSetName = "InvoiceVATDataSet"
        Me.InvoiceVATDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InvoicesTableAdapter
        '
        Me.InvoicesTableAdapter.ClearBeforeFill = True
        '
        'AccountsDataSet
        '
        Me.AccountsDataSet.DataSetName = "AccountsDataSet"
        Me.AccountsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ExpensesTableAdapter
        '
        Me.ExpensesTableAdapter.ClearBeforeFill = True
        '
        'VATChargedCaptionLabel
        '
        Me.VATChargedCaptionLabel.AutoSize = True
        Me.VATChargedCaptionLabel.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VATChargedCaptionLabel.Location = New System.Drawing.Point(30, 30)
        Me.VATChargedCaptionLabel.Name = "VATChargedCaptionLabel"
        Me.VATChargedCaptionLabel.Size = New System.Drawing.Size(170, 14)
        Me.VATChargedCaptionLabel.TabIndex = 0
        Me.VATChargedCaptionLabel.Text = "VAT charged on invoices:"
        '
        'VATChargedLabel
        '
        Me.VATChargedLabel.AutoSize = True
        Me.VATChargedLabel.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VATChargedLabel.Location = New System.Drawing.Point(230, 30)
        Me.VATChargedLabel.Name = "VATChargedLabel"
        Me.VATChargedLabel.Size = New System.Drawing.Size(35, 14)
        Me.VATChargedLabel.TabIndex = 1
        Me.VATChargedLabel.Text = "0.00"
        '
        'VATPaidCaptionLabel
        '
        Me.VATPaidCaptionLabel.AutoSize = True
        Me.VATPaidCaptionLabel.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VATPaidCaptionLabel.Location = New System.Drawing.Point(30, 60)
        Me.VATPaidCaptionLabel.Name = "VATPaidCaptionLabel"
        Me.VATPaidCaptionLabel.Size = New System.Drawing.Size(160, 14)
        Me.VATPaidCaptionLabel.TabIndex = 2
        Me.VATPaidCaptionLabel.Text = "VAT paid on expenses:"
        '
        'VATPaidLabel
        '
        Me.VATPaidLabel.AutoSize = True
        Me.VATPaidLabel.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VATPaidLabel.Location = New System.Drawing.Point(230, 60)
        Me.VATPaidLabel.Name = "VATPaidLabel"
        Me.VATPaidLabel.Size = New System.Drawing.Size(35, 14)
        Me.VATPaidLabel.TabIndex = 3
        Me.VATPaidLabel.Text = "0.00"
        '
        'VATDueCaptionLabel
        '
        Me.VATDueCaptionLabel.AutoSize = True
        Me.VATDueCaptionLabel.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VATDueCaptionLabel.Location = New System.Drawing.Point(30, 90)
        Me.VATDueCaptionLabel.Name = "VATDueCaptionLabel"
        Me.VATDueCaptionLabel.Size = New System.Drawing.Size(70, 14)
        Me.VATDueCaptionLabel.TabIndex = 4
        Me.VATDueCaptionLabel.Text = "VAT due:"
        '
        'VATDueLabel
        '
        Me.VATDueLabel.AutoSize = True
        Me.VATDueLabel.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VATDueLabel.Location = New System.Drawing.Point(230, 90)
        Me.VATDueLabel.Name = "VATDueLabel"
        Me.VATDueLabel.Size = New System.Drawing.Size(35, 14)
        Me.VATDueLabel.TabIndex = 5
        Me.VATDueLabel.Text = "0.00"
        '
        'VAT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 141)
        Me.Controls.Add(Me.VATDueLabel)
        Me.Controls.Add(Me.VATDueCaptionLabel)
        Me.Controls.Add(Me.VATPaidLabel)
        Me.Controls.Add(Me.VATPaidCaptionLabel)
        Me.Controls.Add(Me.VATChargedLabel)
        Me.Controls.Add(Me.VATChargedCaptionLabel)
        Me.Name = "VAT"
        Me.Text = "VAT"
        CType(Me.InvoiceVATDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents InvoiceVATDataSet As Accounts.InvoiceVATDataSet
    Friend WithEvents InvoicesTableAdapter As Accounts.InvoiceVATDataSetTableAdapters.InvoicesTableAdapter
    Friend WithEvents AccountsDataSet As Accounts.AccountsDataSet
    Friend WithEvents ExpensesTableAdapter As Accounts.AccountsDataSetTableAdapters.ExpensesTableAdapter
    Friend WithEvents VATChargedCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents VATChargedLabel As System.Windows.Forms.Label
    Friend WithEvents VATPaidCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents VATPaidLabel As System.Windows.Forms.Label
    Friend WithEvents VATDueCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents VATDueLabel As System.Windows.Forms.Label
End Class
