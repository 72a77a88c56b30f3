Imports System.Data.SqlServerCe
Public Class AddExpense

    Private Sub AddExpense_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Panel1.Visible = False 'hide the editing panel until needed


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Validate and EndEdit commit the focused field and pending row; otherwise Update misses
        ' the last edit.
        Me.Validate()
        Me.ExpensesBindingSource.EndEdit()
        Me.ExpensesTableAdapter.Update(Me.AccountsDataSet.Expenses)
        MsgBox("Expense Item Saved")
        Me.Close()
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        'fill vat combo
        Me.VATRatesTableAdapter.Fill(Me.AccountsDataSet.VATRates)
        ' ClearBeforeFill is True, so this discards unsaved Expenses rows.
        Me.ExpensesTableAdapter.Fill(Me.AccountsDataSet.Expenses)


        Panel1.Visible = True 'show the editing panel
    End Sub

    Private Sub ExpensesBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles ExpensesBindingSource.ListChanged
        ' The navigator's Add new makes the new row current on .NET; Mono's BindingSource.AddNew leaves
        ' the position on the first row, so the typed fields would overwrite that expense.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then Me.ExpensesBindingSource.Position = e.NewIndex
    End Sub
End Class
