Public Class PrintInvoice

    Private Sub PrintInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fill brings the newest invoice, the one CreateInvoice has just saved.
        Me.InvoicesTableAdapter.Fill(Me.CreateInvoiceDataset.Invoices)
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub FillToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillToolStripButton.Click
        Try
            ' CLng throws on empty or non-numeric text; the message is shown.
            Me.InvoicesTableAdapter.FillByInvoiceID(Me.CreateInvoiceDataset.Invoices, CLng(InvoiceIDToolStripTextBox.Text))
            Me.ReportViewer1.RefreshReport()
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
