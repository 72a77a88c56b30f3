''' <summary>
''' On load, fills the dataset's Invoices table through the table adapter, then refreshes the report
''' viewer.
''' </summary>
Public Class UnpaidInvoices

    Private Sub UnpaidInvoices_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.InvoicesTableAdapter.Fill(Me.UnpaidInvoicesDataSet.Invoices)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
