''' <summary>
''' Lists the customer categories (the Category list of AddCustomer). Rows cannot be deleted here:
''' the grid blocks row deletion and the navigator has no delete button.
''' </summary>
Public Class Category

    Private Sub CategoryBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CategoryBindingNavigatorSaveItem.Click
        ' Validate commits the cell being edited and EndEdit the current row, so UpdateAll sees them.
        Me.Validate()
        Me.CategoryBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.AccountsDataSet)

    End Sub

    Private Sub Category_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CategoryTableAdapter.Fill(Me.AccountsDataSet.Category)

    End Sub
End Class
