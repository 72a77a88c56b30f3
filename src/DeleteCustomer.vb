Public Class DeleteCustomer

    Private Sub DeleteCustomer_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Validate()
        ' Commit the row still being edited first, or UpdateAll will not save it.
        Me.CustomersBindingSource.EndEdit()
        ' Deletes made in the grid reach the database only here, when the form closes.
        Me.TableAdapterManager.UpdateAll(Me.AccountsDataSet)
    End Sub

    Private Sub DeleteCustomer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono's grid, bound to the still empty table, takes the fill's first row for its new row and
        ' adds a blank customer, listing none; so the grid is bound again after the fill.
        Me.CustomersDataGridView.DataSource = Nothing
        Me.CustomersTableAdapter.Fill(Me.AccountsDataSet.Customers)
        Me.CustomersDataGridView.DataSource = Me.CustomersBindingSource

    End Sub
End Class
