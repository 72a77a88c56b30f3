''' <summary>
''' Entry form for a new invoice that loads the yes/no, VAT rate and customer lookup tables and
''' keeps the entry fields hidden until the navigator's add-new button shows them. Both buttons set
''' the date to now and Paid to "No", commit the row, save Invoices through its adapter and close;
''' the second one then opens PrintInvoice.
''' </summary>
Public Class CreateInvoice
   

    Private Sub CreateInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.YesNoTableAdapter.Fill(Me.YesNoDataSet.YesNo)
        Me.VATRatesTableAdapter.Fill(Me.AccountsDataSet.VATRates)
        Me.CustomersTableAdapter.Fill(Me.AccountsDataSet.Customers)
        Me.Panel1.Visible = False
        Me.Invoice_DateDateTimePicker.Visible = False
    End Sub
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        Me.Panel1.Visible = True
        Me.Invoice_DateDateTimePicker.Visible = True
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim today As DateTime = DateTime.Now
        Invoice_DateDateTimePicker.Value = today

        PaidListBox.SelectedValue = "No"
        ' Mono's EndEdit does not pull values set in code into their bindings (and its Validate is not
        ' implemented), so they are handed on here; on .NET EndEdit would pull the same values.
        Invoice_DateDateTimePicker.DataBindings("Value").WriteValue()
        PaidListBox.DataBindings("SelectedValue").WriteValue()

        ' EndEdit must follow the WriteValue calls so the row holds the date and paid values, and
        ' must come before Update, which only sends rows already committed to the table.
        Me.Validate()
        Me.InvoicesBindingSource.EndEdit()
        Me.InvoicesTableAdapter.Update(Me.AccountsDataSet.Invoices)
        MsgBox("Invoice Saved")
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim today As DateTime = DateTime.Now
        Invoice_DateDateTimePicker.Value = today

        PaidListBox.SelectedValue = "No"
        Invoice_DateDateTimePicker.DataBindings("Value").WriteValue()
        PaidListBox.DataBindings("SelectedValue").WriteValue()
        Me.Validate()
        Me.InvoicesBindingSource.EndEdit()
        Me.InvoicesTableAdapter.Update(Me.AccountsDataSet.Invoices)
        MsgBox("Invoice Saved")
        Me.Close()
        ' Runs after Close, so PrintInvoice opens once this form is gone.
        My.Forms.PrintInvoice.Show()
    End Sub
End Class
