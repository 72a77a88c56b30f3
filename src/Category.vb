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

    Private Sub CategoryBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles CategoryBindingSource.ListChanged
        ' The navigator's Add new makes the new row current on .NET; Mono's BindingSource.AddNew leaves
        ' the position where it was, so what is typed next would go into another row.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then Me.CategoryBindingSource.Position = e.NewIndex
    End Sub

    Private Sub Category_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CategoryTableAdapter.Fill(Me.AccountsDataSet.Category)

    End Sub
End Class
