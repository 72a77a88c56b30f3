Public Class sa

    Private Sub sa_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.InvoicesTableAdapter.Fill(Me.crystalprofitmonth.Invoices)
        Me.ExpensesTableAdapter.Fill(Me.AccountsDataSet.Expenses)
        Me.Tax_BandingsTableAdapter.Fill(Me.AccountsDataSet.Tax_Bandings)

        ' Both sums are before VAT.
        Dim income As Decimal = SumOf(Me.crystalprofitmonth.Invoices, "SumTotal")
        Dim expenses As Decimal = SumOf(Me.AccountsDataSet.Expenses, "Amount")
        Dim profit As Decimal = income - expenses
        IncomeLabel.Text = income.ToString("0.00")
        ExpensesLabel.Text = expenses.ToString("0.00")
        ProfitLabel.Text = profit.ToString("0.00")
        TaxLabel.Text = IncomeTax(profit, Me.AccountsDataSet.Tax_Bandings).ToString("0.00")
    End Sub

    ''' <summary>
    ''' Each band taxes the part of the profit above the previous band's "Up to" and up to its own at its
    ''' "Tax Rate" per cent; the profit above the last band's "Up to" is taxed at the last band's rate.
    ''' </summary>
    Friend Function IncomeTax(ByVal profit As Decimal, ByVal bands As AccountsDataSet.Tax_BandingsDataTable) As Decimal
        Dim tax As Decimal = 0
        Dim lower As Decimal = 0
        Dim lastRate As Integer = 0
        If profit <= 0 Then Return 0
        For Each band As AccountsDataSet.Tax_BandingsRow In bands.Select("[Up to] IS NOT NULL AND [Tax Rate] IS NOT NULL", "[Up to]")
            If profit > lower Then
                Dim part As Decimal = Math.Min(profit, band.Up_to) - lower
                If part > 0 Then tax += part * band.Tax_Rate / 100D
            End If
            lower = Math.Max(lower, band.Up_to)
            lastRate = band.Tax_Rate
        Next
        If profit > lower Then tax += (profit - lower) * lastRate / 100D
        Return tax
    End Function

    Private Shared Function SumOf(ByVal table As DataTable, ByVal column As String) As Decimal
        ' Compute gives DBNull for an empty table.
        Dim total As Object = table.Compute("Sum(" & column & ")", "")
        If IsDBNull(total) Then Return 0
        Return CDec(total)
    End Function
End Class
