Imports Accounts

''' <summary>The rules the jobs rest on, through the program's own adapters and the database stand-in.</summary>
Public Class DataLayerTests
    Inherits AppTest

    ''' <summary>
    ''' Builds one typed Invoices row and writes it through the program's
    ''' InvoicesTableAdapter.Update. The invoice date is 30 days before the due date, and the order
    ''' number is "PO-" joined to the amount, so 100D gives "PO-100". It returns the highest
    ''' InvoiceID, which is the new row's number as long as IDs grow with each insert.
    ''' </summary>
    Private Function AddInvoice(ByVal amount As Decimal, ByVal vat As Decimal, ByVal due As Date, ByVal paid As String) As Long
        Dim ds As New AccountsDataSet()
        Dim row As AccountsDataSet.InvoicesRow = ds.Invoices.NewInvoicesRow()
        row.CustomerID = "1"
        row.Invoice_Date = due.AddDays(-30)
        row.Invoice_Amount = amount
        row.VAT = vat
        row.Due_Date = due
        row.Paid = paid
        row.Order_Number = "PO-" & amount
        ds.Invoices.AddInvoicesRow(row)
        ' Call New is how Visual Basic calls a method on a new object without keeping it.
        Call New AccountsDataSetTableAdapters.InvoicesTableAdapter().Update(ds.Invoices)
        Return CLng(Scalar("SELECT MAX(InvoiceID) FROM Invoices"))
    End Function

    <Fact>
    Public Sub AnInvoiceIsSavedAndReadBackByItsNumberWithItsTotals()
        Dim id As Long = AddInvoice(100D, 20D, Date.Today.AddDays(30), "No")
        AddInvoice(50D, 10D, Date.Today.AddDays(30), "No")
        Dim ds As New AccountsDataSet()
        ' Two invoices are stored, so FillByInvoiceID with the first number must filter to exactly
        ' that one row.
        Call New AccountsDataSetTableAdapters.InvoicesTableAdapter().FillByInvoiceID(ds.Invoices, id)
        Assert.Equal(1, ds.Invoices.Count)
        Assert.Equal("PO-100", ds.Invoices(0).Order_Number)
        ' SumTotal 120 is the amount 100 plus 20% of it. VATTotal 20 is that 20%.
        Assert.Equal(120D, ds.Invoices(0).SumTotal)
        Assert.Equal(20D, ds.Invoices(0).VATTotal)
        Assert.Equal(Date.Today.AddDays(30), ds.Invoices(0).Due_Date)
    End Sub

    <Fact>
    Public Sub ACustomerIsReadBackByItsId()
        Query("INSERT INTO Customers ([Company Name], Surname) VALUES ('Acme', 'Smith'), ('Beta', 'Jones')")
        Dim ds As New AccountsDataSet()
        ' Beta was inserted second, so asking for CustomerID 2 expects a table whose IDs start at
        ' 1 in this test.
        Call New AccountsDataSetTableAdapters.CustomersTableAdapter().FillByCustomerID(ds.Customers, 2)
        Assert.Equal(1, ds.Customers.Count)
        Assert.Equal("Beta", ds.Customers(0).Company_Name)
        Assert.Equal("Jones", ds.Customers(0).Surname)
    End Sub

    <Fact>
    Public Sub UnpaidAndOverdueInvoicesMatchAStoredNoAndCompareDueDatesWithToday()
        ' Three invoices are stored: unpaid and due 3 days ago, unpaid and due in 3 days, and paid
        ' and due 3 days ago.
        Dim overdue As Long = AddInvoice(100D, 20D, Date.Today.AddDays(-3), "No")
        Dim notYetDue As Long = AddInvoice(200D, 20D, Date.Today.AddDays(3), "No")
        AddInvoice(300D, 20D, Date.Today.AddDays(-3), "Yes")
        Dim unpaid As New UnpaidInvoicesDataSet()
        Call New UnpaidInvoicesDataSetTableAdapters.InvoicesTableAdapter().Fill(unpaid.Invoices)
        ' The unpaid list keeps the two rows whose Paid is "No", in ID order, whatever their due
        ' date.
        Assert.Equal({overdue, notYetDue}, unpaid.Invoices.Select(Function(r) r.InvoiceID).ToArray())
        Dim overage As New OverageInvoicesDataSet()
        Call New OverageInvoicesDataSetTableAdapters.InvoicesTableAdapter().Fill(overage.Invoices)
        ' The overdue list also needs a due date before today, which leaves only the first
        ' invoice.
        Assert.Equal({overdue}, overage.Invoices.Select(Function(r) r.InvoiceID).ToArray())
    End Sub

    <Fact>
    Public Sub ExpensesByMonthGivesEachExpensesMonthAndYearAndByTypeOnlyThatType()
        ' @p0 and @p1 take the two dates in order. Vat is stored as text.
        Query("INSERT INTO Expenses ([Date], Description, Amount, Vat, Type) VALUES (@p0, 'Paper', 40, '20', 'Office'), (@p1, 'Train', 10, '0', 'Travel')",
              New Date(2025, 11, 5), New Date(2026, 2, 1))
        Dim byMonth As New ExpensesByMonth()
        Call New ExpensesByMonthTableAdapters.ExpensesTableAdapter().Fill(byMonth.Expenses)
        ' Month and Year come from each expense's Date: November 2025 gives 11 and 2025, and
        ' February 2026 gives 2 and 2026.
        Assert.Equal({11, 2}, byMonth.Expenses.Select(Function(r) r.Month).ToArray())
        Assert.Equal({2025, 2026}, byMonth.Expenses.Select(Function(r) r.Year).ToArray())
        ' 48 is 40 plus 20% of 40, so SumTotal reads the text Vat '20' as a percentage.
        Assert.Equal(48D, byMonth.Expenses(0).SumTotal)
        Dim byType As New ExpensesByTypeDataSet()
        ' The type "Travel" returns only the Train expense, not the Office one.
        Call New ExpensesByTypeDataSetTableAdapters.ExpensesTableAdapter().Fill(byType.Expenses, "Travel")
        Assert.Equal({"Train"}, byType.Expenses.Select(Function(r) r.Description).ToArray())
    End Sub

    <Fact>
    Public Sub UpdateAllWritesAnAddedAChangedAndADeletedRow()
        Query("INSERT INTO Category ([Category Name]) VALUES ('Retail'), ('Trade')")
        Dim ds As New AccountsDataSet()
        Dim adapter As New AccountsDataSetTableAdapters.CategoryTableAdapter()
        adapter.Fill(ds.Category)
        ' Row 0 is Retail, renamed to Shops. Row 1 is Trade, deleted, and the new Online row makes
        ' three changes.
        ds.Category(0).Category_Name = "Shops"
        ds.Category(1).Delete()
        Dim added As AccountsDataSet.CategoryRow = ds.Category.NewCategoryRow()
        added.Category_Name = "Online"
        ds.Category.AddCategoryRow(added)
        Dim manager As New AccountsDataSetTableAdapters.TableAdapterManager() With {
            .CategoryTableAdapter = adapter,
            .UpdateOrder = AccountsDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete}
        ' UpdateAll returns the number of rows it wrote, one insert, one update and one delete, so
        ' 3. Only the Category adapter is set because only that table changed.
        Assert.Equal(3, manager.UpdateAll(ds))
        ' The renamed row keeps its ID and the added row gets a higher one, so Shops comes before
        ' Online, and Trade is gone.
        Assert.Equal({"Shops", "Online"}, Query("SELECT [Category Name] FROM Category ORDER BY CategoryID").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).ToArray())
    End Sub
End Class
