''' <summary>
''' Reads all invoices and expenses on load and shows the summed VATTotal of each as charged and
''' paid, with their difference as due, each formatted to two decimals.
''' </summary>
Public Class VAT

    Private Sub VAT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.InvoicesTableAdapter.Fill(Me.InvoiceVATDataSet.Invoices)
        Me.ExpensesTableAdapter.Fill(Me.AccountsDataSet.Expenses)

        Dim charged As Decimal = SumOf(Me.InvoiceVATDataSet.Invoices, "VATTotal")
        Dim paid As Decimal = SumOf(Me.AccountsDataSet.Expenses, "VATTotal")
        VATChargedLabel.Text = charged.ToString("0.00")
        VATPaidLabel.Text = paid.ToString("0.00")
        ' Due goes negative when more was paid: charged 120.00 and paid 150.00 show -30.00.
        VATDueLabel.Text = (charged - paid).ToString("0.00")
    End Sub

    Private Shared Function SumOf(ByVal table As DataTable, ByVal column As String) As Decimal
        ' Compute gives DBNull for an empty table.
        Dim total As Object = table.Compute("Sum(" & column & ")", "")
        If IsDBNull(total) Then Return 0
        Return CDec(total)
    End Function
End Class
