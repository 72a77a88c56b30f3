''' <summary>
''' Fills the InvoicesByMonth and OverageInvoices data sets once when the form loads; nothing else
''' in the class refreshes them.
''' </summary>
Public Class InvoiceReports

    Private Sub InvoiceReports_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.InvoicesByMonthTableAdapter.Fill(Me.InvoicesByMonthDataSet.Invoices)
        Me.OverageInvoicesTableAdapter.Fill(Me.OverageInvoicesDataSet.Invoices)
    End Sub
End Class
