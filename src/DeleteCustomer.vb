Public Class DeleteCustomer

    Private Sub DeleteCustomer_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Validate()
        ' Commit the row still being edited first, or UpdateAll will not save it.
        Me.CustomersBindingSource.EndEdit()
        ' Deletes made in the grid reach the database only here, when the form closes.
        Me.TableAdapterManager.UpdateAll(Me.AccountsDataSet)
    End Sub

    Private Sub DeleteCustomer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CustomersTableAdapter.Fill(Me.AccountsDataSet.Customers)

    End Sub
End Class
