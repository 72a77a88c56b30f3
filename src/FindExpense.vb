Public Class FindExpense

    Private Sub ExpensesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExpensesBindingNavigatorSaveItem.Click
        ' Commit the cell still being edited first, or UpdateAll misses it.
        Me.Validate()
        Me.ExpensesBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.AccountsDataSet)

    End Sub

    Private Sub FindExpense_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is set, so Fill replaces rows rather than appending them.
        ' The grid is bound again after the fill: Mono's grid, bound while the list was empty, misses
        ' the rows a fill brings and adds an empty new row instead.
        Me.ExpensesDataGridView.DataSource = Nothing
        Me.ExpensesTableAdapter.Fill(Me.AccountsDataSet.Expenses)
        Me.ExpensesDataGridView.DataSource = Me.ExpensesBindingSource

    End Sub

    Private Sub ExpensesDataGridView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExpensesDataGridView.DoubleClick

        Dim myExpenseRowView As DataRowView = Me.ExpensesBindingSource.Current
        ' Current is Nothing when the grid has no rows.
        If myExpenseRowView Is Nothing Then Exit Sub
        Dim myExpenseRow As AccountsDataSet.ExpensesRow = myExpenseRowView.Row
        Dim ExpenseRecordWindow As New ExpenseDetails

        ExpenseRecordWindow.LoadExpense(CStr(myExpenseRow.ExpenseID))
        ExpenseRecordWindow.Show()
    End Sub
End Class
