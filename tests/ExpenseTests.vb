Imports System.Reflection
Imports Accounts

''' <summary>The expense jobs as a user meets them: add an expense (AddExpense), find and edit one (FindExpense, ExpenseDetails).</summary>
Public Class ExpenseTests
    Inherits AppTest

    ''' <summary>Double-clicks the grid as the mouse does: the control's DoubleClick event.</summary>
    Private Shared Sub DoubleClick(ByVal grid As DataGridView)
        ' OnDoubleClick is protected on Control, so it is found by reflection and invoked on the
        ' grid. This raises the same DoubleClick event a mouse would.
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(grid, New Object() {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub AnExpenseTypedInAddExpenseIsSavedAsANewRow()
        ' Two VAT rates give the two combo items checked below. The older expense checks that the
        ' new one is added after it, not in its place.
        Query("INSERT INTO VATRates ([VAT Rate]) VALUES (0), (20)")
        Query("INSERT INTO Expenses ([Date], Description, Amount, Vat) VALUES (@p0, 'Older', 5, '0')", New Date(2026, 1, 2))
        Ui(Sub()
               Forms.StartPage.Show()
               Pump()
               Forms.StartPage.Button3.PerformClick()
               Pump()
               Dim screen As AddExpense = OpenForm(Of AddExpense)()
               Assert.False(screen.Panel1.Visible)
               screen.BindingNavigatorAddNewItem.PerformClick()
               Pump()
               Assert.True(screen.Panel1.Visible)
               Assert.Equal(2, screen.VatComboBox.Items.Count)
               ' The picker gets a long date string. Only the date part of the stored value is
               ' compared later, so any time of day is ignored.
               Type(screen.DateDateTimePicker, New Date(2026, 3, 14).ToLongDateString())
               Type(screen.DescriptionTextBox, "Printer paper")
               Type(screen.AmountTextBox, "40")
               Type(screen.VatComboBox, "20")
               Type(screen.TypeComboBox, "Business")
               Type(screen.Cheque_Number_or_IDTextBox, "CHQ-101")
               Type(screen.Payment_MethodComboBox, "Cheque")
               screen.Button1.PerformClick()
               Pump()
               Assert.Null(OpenForm(Of AddExpense)())
           End Sub)
        ' Assert.Single both checks that there is one message and returns it for the comparison.
        Assert.Equal("Expense Item Saved", Assert.Single(Shown))
        Dim rows As DataTable = Query("SELECT [Date], Description, Amount, Vat, Type, [Cheque Number or ID], [Payment Method] FROM Expenses ORDER BY ExpenseID")
        Assert.Equal({"Older", "Printer paper"}, rows.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Description"))).ToArray())
        Dim saved As DataRow = rows.Rows(1)
        Assert.Equal(New Date(2026, 3, 14), CDate(saved("Date")).Date)
        ' CDbl lets the stored Amount be any numeric type that equals 40.
        Assert.Equal(40.0, CDbl(saved("Amount")))
        ' The chosen VAT rate is stored as the text "20".
        Assert.Equal("20", saved("Vat"))
        Assert.Equal("Business", saved("Type"))
        Assert.Equal("CHQ-101", saved("Cheque Number or ID"))
        Assert.Equal("Cheque", saved("Payment Method"))
    End Sub

    <Fact>
    Public Sub AnExpenseFoundIsEditedInTheGridAndInItsDetails()
        Query("INSERT INTO Expenses ([Date], Description, Amount, Vat, Type) VALUES (@p0, 'Paper', 40, '20', 'Business'), (@p1, 'Train', 10, '0', 'Personal')",
              New Date(2026, 1, 5), New Date(2026, 2, 9))
        Ui(Sub()
               Forms.StartPage.Show()
               Pump()
               Forms.StartPage.FindExpenseToolStripMenuItem.PerformClick()
               Pump()
               Dim screen As FindExpense = OpenForm(Of FindExpense)()
               Dim grid As DataGridView = screen.ExpensesDataGridView
               ' DataGridViewTextBoxColumn3 is the Description column, as the Paper, Train values
               ' show.
               Assert.Equal({"Paper", "Train"}, grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(screen.DataGridViewTextBoxColumn3.Index).Value)).ToArray())
               ' An edit in the grid, stored by the navigator's save.
               grid.CurrentCell = grid.Rows(0).Cells(screen.DataGridViewTextBoxColumn3.Index)
               ' Setting CurrentCell makes row 0 current in the binding source, and the new
               ' description goes into that DataRowView, not into the cell.
               CType(screen.ExpensesBindingSource.Current, DataRowView)("Description") = "A4 paper"
               screen.ExpensesBindingNavigatorSaveItem.PerformClick()
               ' The details of the double-clicked row, edited and saved.
               grid.CurrentCell = grid.Rows(1).Cells(0)
               ' Row 1 is the Train expense.
               DoubleClick(grid)
               Pump()
               Dim details As ExpenseDetails = OpenForm(Of ExpenseDetails)()
               Assert.Equal("Train", details.DescriptionTextBox.Text)
               Type(details.AmountTextBox, "12.5")
               Type(details.Invoice_NumberTextBox, "INV-77")
               details.Button1.PerformClick()
               Pump()
               Assert.Null(OpenForm(Of ExpenseDetails)())
           End Sub)
        ' Neither the navigator's save nor the details save shows a message, unlike AddExpense's
        ' "Expense Item Saved".
        Assert.Empty(Shown)
        Dim rows As DataTable = Query("SELECT Description, Amount, [Invoice Number] FROM Expenses ORDER BY ExpenseID")
        Assert.Equal("A4 paper", rows.Rows(0)("Description"))
        ' Paper's amount stays 40, because only its description was edited.
        Assert.Equal(40.0, CDbl(rows.Rows(0)("Amount")))
        Assert.Equal("Train", rows.Rows(1)("Description"))
        Assert.Equal(12.5, CDbl(rows.Rows(1)("Amount")))
        Assert.Equal("INV-77", rows.Rows(1)("Invoice Number"))
    End Sub

    <Fact>
    Public Sub ADoubleClickOnAnEmptyExpenseListOpensNothing()
        Ui(Sub()
               Forms.StartPage.Show()
               Pump()
               Forms.StartPage.FindExpenseToolStripMenuItem.PerformClick()
               Pump()
               Dim screen As FindExpense = OpenForm(Of FindExpense)()
               ' The list is empty before the double-click, so the handler has no current row to
               ' open.
               Assert.Equal(0, screen.ExpensesBindingSource.Count)
               DoubleClick(screen.ExpensesDataGridView)
               Pump()
               Assert.Null(OpenForm(Of ExpenseDetails)())
           End Sub)
        Assert.Empty(Shown)
    End Sub
End Class
