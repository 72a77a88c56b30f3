Public Class InvoiceDetails

    Friend Sub LoadInvoice(ByVal InvoiceID As String)

        InvoicesTableAdapter.FillByInvoiceID(AccountsDataSet.Invoices, InvoiceID)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        'Saves the Invoice details whether new or edited

        Me.Validate()
        ' Commits the pending edit to the row first, otherwise Update would not see the latest
        ' changes.
        InvoicesBindingSource.EndEdit()
        InvoicesTableAdapter.Update(AccountsDataSet.Invoices)

        'Closes the Invoice screen and reopens the FindInvoice screen

        Me.Close()
        ' Closing then showing the default instance opens a new FindInvoice screen.
        FindInvoice.Close()
        FindInvoice.Show()

    End Sub

    Private Sub Date_PaidFormat(ByVal sender As Object, ByVal e As ConvertEventArgs)
        ' An unpaid invoice has no Date Paid: .NET leaves the picker's date as it is, Mono throws on DBNull.
        If e.Value Is DBNull.Value Then e.Value = Date_PaidDateTimePicker.Value
    End Sub

    Private Sub InvoiceDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.VATRatesTableAdapter.Fill(Me.AccountsDataSet2.VATRates)
        Me.YesNoTableAdapter.Fill(Me.YesNoDataSet.YesNo)


    End Sub
End Class
