''' <summary>
''' Loads one invoice by the ID typed in the tool strip, shows the edit panel, saves edits through
''' the table adapter, or opens the unpaid invoice list; the panel is hidden on load.
''' </summary>
Public Class PayAnInvoice

    Private Sub FillToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillToolStripButton.Click
        Panel1.Visible = True
        Try
            ' CLng fails on empty or non-numeric text; the catch shows its message while the panel
            ' stays visible.
            Me.InvoicesTableAdapter1.Fill(Me.PayUnpaidInvoiceDataSet.Invoices, CLng(InvoiceIDToolStripTextBox.Text))
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Validate and EndEdit push the pending edit into the dataset row first, so Update writes
        ' it to the database.
        Me.Validate()
        Me.InvoicesBindingSource1.EndEdit()
        Me.InvoicesTableAdapter1.Update(Me.PayUnpaidInvoiceDataSet.Invoices)
        MsgBox("Invoice Saved")
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        My.Forms.UnpaidInvoices.Show()
    End Sub

    Private Sub Date_PaidFormat(ByVal sender As Object, ByVal e As ConvertEventArgs)
        ' An unpaid invoice has no Date Paid: .NET leaves the picker's date as it is, Mono throws on DBNull.
        If e.Value Is DBNull.Value Then e.Value = Date_PaidDateTimePicker.Value
    End Sub

    Private Sub PayAnInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Panel1.Visible = False
    End Sub
End Class
