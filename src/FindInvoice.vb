''' <summary>
''' Lists the invoices in a grid. A double-click opens a new InvoiceDetails window, loaded with the
''' current row's invoice, so each double-click opens another window.
''' </summary>
Public Class FindInvoice

    Private Sub FindInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' InvoiceDetails' save closes and reshows this form, so each Load reads the invoices afresh.
        Me.InvoicesTableAdapter.Fill(Me.AccountsDataSet.Invoices)

    End Sub

    Private Sub InvoicesDataGridView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles InvoicesDataGridView.DoubleClick

        Dim myInvoiceRowView As DataRowView = Me.InvoicesBindingSource.Current
        ' Current is Nothing when the grid has no rows, so a double-click on an empty grid opens
        ' no window.
        If myInvoiceRowView Is Nothing Then Exit Sub
        Dim myInvoiceRow As AccountsDataSet.InvoicesRow = myInvoiceRowView.Row
        Dim InvoiceRecordWindow As New InvoiceDetails

        InvoiceRecordWindow.LoadInvoice(CStr(myInvoiceRow.InvoiceID))
        InvoiceRecordWindow.Show()
    End Sub
End Class
