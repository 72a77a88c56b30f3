''' <summary>
''' Lists customers in a grid bound through CustomersBindingSource to the Customers table of
''' AccountsDataSet, and opens the program's other forms from its menu. On load it fills Titles and
''' then Customers. Edits are written back when the navigator's save item is clicked, which saves
''' every table the TableAdapterManager handles. They are also written when the form closes, which
''' saves the Customers table only. Double-clicking the grid opens a separate details window for the
''' customer under the binding source's current position.
''' </summary>
Public Class FindCustomer

    ''' <summary>
    ''' Each menu handler calls Show on the form's default instance, so repeated clicks reuse that
    ''' single window rather than building a new one.
    ''' </summary>
    Private Sub AddAProspectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddAProspectToolStripMenuItem.Click
        AddCustomer.Show()
    End Sub

    Private Sub DiaryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiaryToolStripMenuItem.Click
        Diary.Show()
    End Sub

    Private Sub DeleteACustomerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteACustomerToolStripMenuItem.Click
        DeleteCustomer.Show()
    End Sub

    Private Sub AddANewCustomerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddANewCustomerToolStripMenuItem.Click
        CreateInvoice.Show()
    End Sub

    Private Sub FindAnInvoiceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindAnInvoiceToolStripMenuItem.Click
        FindInvoice.Show()
    End Sub

    Private Sub ReportsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportsToolStripMenuItem1.Click
        InvoiceReports.Show()
    End Sub

    Private Sub AddExpenseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddExpenseToolStripMenuItem.Click
        AddExpense.Show()
    End Sub

    Private Sub FindExpenseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindExpenseToolStripMenuItem.Click
        FindExpense.Show()
    End Sub

    Private Sub ReportsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportsToolStripMenuItem.Click
        ExpenseReports.Show()
    End Sub

    Private Sub YourDetailsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YourDetailsToolStripMenuItem.Click
        CompanyDetails.Show()
    End Sub

    Private Sub IncomeTaxBandingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IncomeTaxBandingsToolStripMenuItem.Click
        IncomeTaxBandings.Show()
    End Sub

    Private Sub VATRatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VATRatesToolStripMenuItem.Click
        VATRates.Show()
    End Sub

    Private Sub CustomersBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomersBindingNavigatorSaveItem.Click
        ' Validate commits the grid's pending cell edit and EndEdit pushes the current row into
        ' the dataset; without both, in this order, the last edit would not reach UpdateAll.
        Me.Validate()
        Me.CustomersBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.AccountsDataSet)

    End Sub

    Private Sub FindCustomer_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' The same commit steps as the save button, but only the Customers adapter runs here, so
        ' other tables' changes are not written on close.
        Me.Validate()
        Me.CustomersBindingSource.EndEdit()
        Me.CustomersTableAdapter.Update(Me.AccountsDataSet.Customers)

    End Sub

    Private Sub FindCustomer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TitlesTableAdapter.Fill(Me.AccountsDataSet.Titles)
        ' Mono's grid, bound to the still empty table, takes the fill's first row for its new row and
        ' adds a blank customer, listing none; so the grid is bound again after the fill.
        Me.CustomersDataGridView.DataSource = Nothing
        Me.CustomersTableAdapter.Fill(Me.AccountsDataSet.Customers)
        Me.CustomersDataGridView.DataSource = Me.CustomersBindingSource

    End Sub

    Private Sub CustomersDataGridView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles CustomersDataGridView.DoubleClick
        ' Current is the binding source's row, not necessarily the cell clicked; it is Nothing
        ' when the list is empty, so nothing opens.
        Dim dr As DataRowView = CType(CustomersBindingSource.Current, DataRowView)
        If dr Is Nothing Then Exit Sub
        Dim customer As AccountsDataSet.CustomersRow = DirectCast(dr.Row, AccountsDataSet.CustomersRow)

        Dim CustomerRecordWindow As CustomerDetails
        ' A new CustomerDetails is made on every double-click, so several customers can be open at
        ' once. It receives the customer ID as a string before being shown.
        CustomerRecordWindow = New CustomerDetails
        CustomerRecordWindow.LoadCustomer(CStr(customer.CustomerID))
        CustomerRecordWindow.Show()

    End Sub

End Class
