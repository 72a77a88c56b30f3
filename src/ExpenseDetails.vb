Public Class ExpenseDetails

    ' Called by FindExpense before Show, with the double-clicked row's ExpenseID.
    Friend Sub LoadExpense(ByVal ExpenseID As String)

        ExpensesTableAdapter.FillByExpenseID(Me.AccountsDataSet.Expenses, ExpenseID)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        'Saves the edited expense and closes the screen

        Me.Validate()
        ' Commits the pending edit to the row first, otherwise Update would not see the latest
        ' changes.
        ExpensesBindingSource.EndEdit()
        ExpensesTableAdapter.Update(Me.AccountsDataSet.Expenses)

        Me.Close()

    End Sub
End Class
