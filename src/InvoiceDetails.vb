Public Class InvoiceDetails

    Friend Sub LoadOrders(ByVal InvoiceID As String)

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

    Private Sub InvoiceDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.VATRatesTableAdapter.Fill(Me.AccountsDataSet2.VATRates)
        Me.YesNoTableAdapter.Fill(Me.YesNoDataSet.YesNo)


    End Sub
End Class
