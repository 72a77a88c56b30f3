Imports System.Reflection
Imports Accounts
Imports Microsoft.Reporting.WinForms

''' <summary>The invoice jobs as a user does them from StartPage: create, find and edit, pay, the unpaid list and print.</summary>
Public Class InvoiceTests
    Inherits AppTest

    ''' <summary>
    ''' Both customers get addresses and post codes, and the VAT rates are stored as 20, then 5.
    ''' Invoices store the company name in CustomerID, and the print tests expect the report to find
    ''' each customer's address from it.
    ''' </summary>
    Private Sub SeedCustomersAndRates()
        Query("INSERT INTO Customers ([Company Name], [Address 1], [Address 2], [Post Code]) VALUES " &
              "('Acme', '1 High St', 'Leeds', 'LS1 1AA'), ('Beta', '2 Low Rd', 'York', 'YO1 2BB')")
        Query("INSERT INTO VATRates ([VAT Rate]) VALUES (20), (5)")
    End Sub

    ''' <summary>Stores an invoice at 20% VAT, as CreateInvoice and PayAnInvoice leave it, and returns its number.</summary>
    Private Function SeedInvoice(ByVal customer As String, ByVal amount As Decimal, ByVal due As Date, ByVal paid As String,
                                 ByVal datePaid As Object, ByVal order As String) As Long
        ' The arguments after the SQL bind in order to @p0 through @p6. VAT is always 20 here.
        ' datePaid is an Object so DBNull.Value can stand for an unpaid invoice.
        Query("INSERT INTO Invoices (CustomerID, [Invoice Date], [Invoice Amount], VAT, [Due Date], [Date Paid], Paid, [Order Number]) " &
              "VALUES (@p0, @p1, @p2, 20, @p3, @p4, @p5, @p6)", customer, due.AddDays(-30), amount, due, datePaid, paid, order)
        ' The highest InvoiceID is the new invoice's number only while IDs keep rising.
        Return CLng(Scalar("SELECT MAX(InvoiceID) FROM Invoices"))
    End Function

    ''' <summary>Hands a picked list item or date on to its bindings, as the focus leaving the control does.</summary>
    Private Shared Sub Leave(ByVal control As Control)
        ' Each binding on the control writes its current value. A SelectedValue or picker Value
        ' set in code then reaches the data row, just as a typed value does.
        For Each b As Binding In control.DataBindings
            b.WriteValue()
        Next
    End Sub

    Private Shared Sub DoubleClick(ByVal control As Control)
        ' Reflection reaches the protected OnDoubleClick and raises the control's DoubleClick
        ' event.
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
    End Sub

    Private Shared Function ItemTexts(ByVal list As ListControl, ByVal items As IEnumerable) As String()
        ' GetItemText applies the control's display member, so data-bound rows compare as their
        ' shown text, for example "20" and "5".
        Return items.Cast(Of Object)().Select(Function(i) list.GetItemText(i)).ToArray()
    End Function

    Private Shared Function ReportColumn(ByVal viewer As ReportViewer, ByVal field As String) As Object()
        ' Reads one named field from every row of the viewer's Grid. The values stay Objects, so
        ' callers convert them or compare them boxed.
        Return viewer.Grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(field).Value).ToArray()
    End Function

    ''' <summary>
    ''' Starts a new invoice and fills it for customer Beta at 5% VAT: amount 200, due in 30 days,
    ''' order PO-7. Paid and the invoice date are left alone, so the tests can check what the form
    ''' itself stores for them.
    ''' </summary>
    Private Sub FillInANewInvoice(ByVal form As CreateInvoice)
        form.BindingNavigatorAddNewItem.PerformClick()
        Pump()
        Assert.True(form.Panel1.Visible)
        ' The customer list's value is the company name, which is why the stored CustomerID
        ' becomes "Beta".
        form.CustomerIDComboBox.SelectedValue = "Beta"
        Leave(form.CustomerIDComboBox)
        ' 5D is a Decimal, the same type as the VAT rates the list holds.
        form.VATListBox.SelectedValue = 5D
        Leave(form.VATListBox)
        Type(form.Invoice_AmountTextBox, "200")
        form.Due_DateDateTimePicker.Value = Date.Today.AddDays(30)
        Leave(form.Due_DateDateTimePicker)
        Type(form.Order_NumberTextBox, "PO-7")
        Type(form.Invoice_DescriptionTextBox, "Widgets")
    End Sub

    ''' <summary>
    ''' Opens StartPage and then FindInvoice from its menu. Every caller runs this inside Ui.
    ''' </summary>
    Private Function OpenFindInvoice() As FindInvoice
        Forms.StartPage.Show()
        Pump()
        Forms.StartPage.FindAnInvoiceToolStripMenuItem.PerformClick()
        Pump()
        Return OpenForm(Of FindInvoice)()
    End Function

    <Fact>
    Public Sub CreateInvoiceSaveAndExitStoresTheInvoiceAsUnpaidToday()
        SeedCustomersAndRates()
        Ui(Sub()
               Forms.StartPage.Show()
               Pump()
               Forms.StartPage.Button2.PerformClick()
               Pump()
               Dim form As CreateInvoice = OpenForm(Of CreateInvoice)()
               Assert.Equal({"Acme", "Beta"}, ItemTexts(form.CustomerIDComboBox, form.CustomerIDComboBox.Items))
               Assert.Equal({"20", "5"}, ItemTexts(form.VATListBox, form.VATListBox.Items))
               ' The Paid list offers "Yes" before "No", and the VAT list keeps the seeded order
               ' 20, then 5.
               Assert.Equal({"Yes", "No"}, ItemTexts(form.PaidListBox, form.PaidListBox.Items))
               Assert.False(form.Panel1.Visible)
               FillInANewInvoice(form)
               form.Button1.PerformClick()
               Pump()
               Assert.Null(OpenForm(Of CreateInvoice)())
           End Sub)
        Assert.Equal({"Invoice Saved"}, Shown.ToArray())
        Dim saved As DataRow = Query("SELECT * FROM Invoices").Rows.Cast(Of DataRow)().Single()
        Assert.Equal("Beta", saved("CustomerID"))
        ' No invoice date was entered, so the form must stamp today's date on save. Paid likewise
        ' comes out as "No".
        Assert.Equal(Date.Today, CDate(saved("Invoice Date")).Date)
        Assert.Equal(200D, CDec(saved("Invoice Amount")))
        Assert.Equal(5D, CDec(saved("VAT")))
        Assert.Equal(Date.Today.AddDays(30), CDate(saved("Due Date")).Date)
        Assert.Equal("No", saved("Paid"))
        Assert.Equal("PO-7", saved("Order Number"))
        Assert.Equal("Widgets", saved("Invoice Description"))
    End Sub

    <Fact>
    Public Sub CreateInvoiceSaveAndPrintStoresTheInvoiceAndShowsItInPrintInvoice()
        SeedCustomersAndRates()
        ' A paid PO-1 invoice already exists, so the report must show the new PO-7 invoice, not
        ' just any stored one.
        SeedInvoice("Acme", 100D, Date.Today, "Yes", Date.Today, "PO-1")
        Ui(Sub()
               Forms.StartPage.Show()
               Pump()
               ' This menu item opens CreateInvoice, as the next line requires.
               Forms.StartPage.AddANewCustomerToolStripMenuItem.PerformClick()
               Pump()
               Dim form As CreateInvoice = OpenForm(Of CreateInvoice)()
               FillInANewInvoice(form)
               ' Button2 saves, closes CreateInvoice and opens PrintInvoice on the invoice just
               ' stored. "2 Low Rd" is Beta's address.
               form.Button2.PerformClick()
               Pump()
               Assert.Null(OpenForm(Of CreateInvoice)())
               Dim viewer As ReportViewer = OpenForm(Of PrintInvoice)().ReportViewer1
               Assert.Equal({"PO-7"}, ReportColumn(viewer, "Order_Number"))
               Assert.Equal({"2 Low Rd"}, ReportColumn(viewer, "Address_1"))
               Assert.Equal({"No"}, ReportColumn(viewer, "Paid"))
           End Sub)
        Assert.Equal({"Invoice Saved"}, Shown.ToArray())
        Assert.Equal(Date.Today, CDate(Scalar("SELECT [Invoice Date] FROM Invoices WHERE [Order Number] = 'PO-7'")).Date)
    End Sub

    <Fact>
    Public Sub FindInvoiceOpensTheDoubleClickedInvoiceAndItsSaveShowsTheChangeInANewList()
        Dim paid As Long = SeedInvoice("Acme", 100D, Date.Today.AddDays(-10), "Yes", Date.Today.AddDays(-12), "PO-1")
        Dim unpaid As Long = SeedInvoice("Beta", 200D, Date.Today.AddDays(20), "No", DBNull.Value, "PO-2")
        Ui(Sub()
               Dim find As FindInvoice = OpenFindInvoice()
               ' Two invoices give exactly two grid rows, so no blank entry row is counted here.
               Assert.Equal(2, find.InvoicesDataGridView.Rows.Count)
               ' Row 1 is the unpaid Beta invoice, whose number the details label must show.
               find.InvoicesDataGridView.CurrentCell = find.InvoicesDataGridView.Rows(1).Cells(0)
               DoubleClick(find.InvoicesDataGridView)
               Pump()
               Dim details As InvoiceDetails = OpenForm(Of InvoiceDetails)()
               Assert.Equal(CStr(unpaid), details.InvoiceIDLabel1.Text)
               Assert.Equal("Beta", details.CustomerIDLabel1.Text)
               Type(details.Order_NumberTextBox, "PO-99")
               details.Button1.PerformClick()
               Pump()
               Assert.Null(OpenForm(Of InvoiceDetails)())
               Dim again As FindInvoice = OpenForm(Of FindInvoice)()
               ' After saving, a new FindInvoice instance must be open, not the old one. Its data
               ' must already hold the new order number.
               Assert.NotSame(find, again)
               Assert.Equal("PO-99", again.AccountsDataSet.Invoices.FindByInvoiceID(unpaid).Order_Number)
           End Sub)
        Assert.Empty(Shown)
        Assert.Equal("PO-99", Scalar("SELECT [Order Number] FROM Invoices WHERE InvoiceID = @p0", unpaid))
        ' The other invoice keeps PO-1, so only the opened invoice was written.
        Assert.Equal("PO-1", Scalar("SELECT [Order Number] FROM Invoices WHERE InvoiceID = @p0", paid))
    End Sub

    <Fact>
    Public Sub InvoiceDetailsShowsThePaidDateOfAPaidInvoice()
        SeedInvoice("Acme", 100D, Date.Today.AddDays(-10), "Yes", New Date(2024, 3, 9), "PO-1")
        Ui(Sub()
               ' With one invoice, the double-click opens it without setting CurrentCell first.
               DoubleClick(OpenFindInvoice().InvoicesDataGridView)
               Pump()
               Dim details As InvoiceDetails = OpenForm(Of InvoiceDetails)()
               ' The picker must show the stored paid date, which is years in the past, not its
               ' default of today.
               Assert.Equal(New Date(2024, 3, 9), details.Date_PaidDateTimePicker.Value.Date)
               Assert.Equal("Yes", details.PaidTextBox.Text)
           End Sub)
    End Sub

    <Fact>
    Public Sub DoubleClickOnAnEmptyInvoiceListOpensNothing()
        Ui(Sub()
               ' With no invoices, the double-click must open no details and show no message.
               DoubleClick(OpenFindInvoice().InvoicesDataGridView)
               Pump()
               Assert.Null(OpenForm(Of InvoiceDetails)())
           End Sub)
        Assert.Empty(Shown)
    End Sub

    <Fact>
    Public Sub PayAnInvoiceShowsTheInvoiceByNumberAndStoresItsPayment()
        SeedInvoice("Acme", 100D, Date.Today.AddDays(-10), "No", DBNull.Value, "PO-1")
        Dim id As Long = SeedInvoice("Beta", 200D, Date.Today.AddDays(20), "No", DBNull.Value, "PO-2")
        Ui(Sub()
               Forms.StartPage.Show()
               Pump()
               Forms.StartPage.Button6.PerformClick()
               Pump()
               Dim pay As PayAnInvoice = OpenForm(Of PayAnInvoice)()
               ' The second invoice's number is typed, and the fill fetches just that invoice.
               pay.InvoiceIDToolStripTextBox.Text = CStr(id)
               pay.FillToolStripButton.PerformClick()
               Pump()
               Assert.True(pay.Panel1.Visible)
               Assert.Equal("PO-2", pay.Order_NumberLabel1.Text)
               ' 200D.ToString() formats with the current culture, so the expected text matches
               ' the label on any locale.
               Assert.Equal(200D.ToString(), pay.Invoice_AmountLabel1.Text)
               Assert.Equal(Date.Today.AddDays(20), CDate(pay.Due_DateLabel1.Text))
               ' The Paid list shows the invoice's stored "No" before the user changes it.
               Assert.Equal("No", pay.PaidListBox.SelectedItem)
               pay.PaidListBox.SelectedItem = "Yes"
               Leave(pay.PaidListBox)
               pay.Date_PaidDateTimePicker.Value = Date.Today.AddDays(-1)
               Leave(pay.Date_PaidDateTimePicker)
               pay.Button1.PerformClick()
               Pump()
           End Sub)
        Assert.Equal({"Invoice Saved"}, Shown.ToArray())
        Dim row As DataRow = Query("SELECT Paid, [Date Paid] FROM Invoices WHERE InvoiceID = @p0", id).Rows(0)
        Assert.Equal("Yes", row("Paid"))
        Assert.Equal(Date.Today.AddDays(-1), CDate(row("Date Paid")).Date)
        ' The other unpaid invoice stays "No", so the payment touched one row only.
        Assert.Equal("No", Scalar("SELECT Paid FROM Invoices WHERE [Order Number] = 'PO-1'"))
    End Sub

    <Fact>
    Public Sub PayAnInvoiceWithANumberThatIsNotNumericShowsTheConversionErrorAndFillsNothing()
        SeedInvoice("Acme", 100D, Date.Today, "No", DBNull.Value, "PO-1")
        Ui(Sub()
               Forms.StartPage.Show()
               Pump()
               Forms.StartPage.PayAnInvoiceToolStripMenuItem.PerformClick()
               Pump()
               Dim pay As PayAnInvoice = OpenForm(Of PayAnInvoice)()
               ' Both a word and an empty box fail, and each fill shows one message, in the order
               ' tried.
               For Each text As String In {"abc", ""}
                   pay.InvoiceIDToolStripTextBox.Text = text
                   pay.FillToolStripButton.PerformClick()
                   Pump()
               Next
               Assert.Equal(0, pay.PayUnpaidInvoiceDataSet.Invoices.Count)
           End Sub)
        ' These are Visual Basic's messages for a failed string-to-Long conversion, so the form
        ' shows the error's own text. No rows are filled.
        Assert.Equal({"Conversion from string ""abc"" to type 'Long' is not valid.",
                      "Conversion from string """" to type 'Long' is not valid."}, Shown.ToArray())
    End Sub

    <Fact>
    Public Sub UnpaidInvoicesFromPayAnInvoiceListsOnlyTheUnpaidByDueDate()
        Dim later As Long = SeedInvoice("Acme", 100D, Date.Today.AddDays(40), "No", DBNull.Value, "PO-1")
        SeedInvoice("Beta", 200D, Date.Today.AddDays(-5), "Yes", Date.Today, "PO-2")
        ' The earliest-due invoice has the highest number, so the expected order can only come
        ' from sorting by due date.
        Dim sooner As Long = SeedInvoice("Beta", 300D, Date.Today.AddDays(-20), "No", DBNull.Value, "PO-3")
        Ui(Sub()
               Forms.StartPage.Show()
               Pump()
               Forms.StartPage.Button6.PerformClick()
               Pump()
               OpenForm(Of PayAnInvoice)().Button2.PerformClick()
               Pump()
               Dim viewer As ReportViewer = OpenForm(Of UnpaidInvoices)().ReportViewer1
               ' CObj boxes the Longs, so the values compare as Objects. This passes only if the
               ' report's InvoiceID values are Longs too. The paid PO-2 is left out.
               Assert.Equal({CObj(sooner), CObj(later)}, ReportColumn(viewer, "InvoiceID"))
               Assert.Equal({"No", "No"}, ReportColumn(viewer, "Paid"))
           End Sub)
        Assert.Empty(Shown)
    End Sub

    <Fact>
    Public Sub PrintInvoiceShowsTheNewestInvoiceWithItsCustomerAndTotalsAndAnotherByNumber()
        SeedCustomersAndRates()
        Dim first As Long = SeedInvoice("Acme", 100D, Date.Today, "Yes", Date.Today, "PO-1")
        SeedInvoice("Beta", 200D, Date.Today.AddDays(30), "No", DBNull.Value, "PO-2")
        Ui(Sub()
               Forms.StartPage.Show()
               Pump()
               Forms.StartPage.PrintAnInvoiceToolStripMenuItem.PerformClick()
               Pump()
               Dim print As PrintInvoice = OpenForm(Of PrintInvoice)()
               Dim viewer As ReportViewer = print.ReportViewer1
               ' With no number entered, PrintInvoice shows the newest invoice, PO-2, with Beta's
               ' address.
               Assert.Equal({"PO-2"}, ReportColumn(viewer, "Order_Number"))
               Assert.Equal({"2 Low Rd"}, ReportColumn(viewer, "Address_1"))
               Assert.Equal({"YO1 2BB"}, ReportColumn(viewer, "Post_Code"))
               Assert.Equal(200D, CDec(ReportColumn(viewer, "Invoice_Amount")(0)))
               ' VATTotal 40 is 20% of 200, and SumTotal 240 is 200 plus 40.
               Assert.Equal(40D, CDec(ReportColumn(viewer, "VATTotal")(0)))
               Assert.Equal(240D, CDec(ReportColumn(viewer, "SumTotal")(0)))
               print.InvoiceIDToolStripTextBox.Text = CStr(first)
               print.FillToolStripButton.PerformClick()
               Pump()
               Assert.Equal({"PO-1"}, ReportColumn(viewer, "Order_Number"))
               Assert.Equal({"1 High St"}, ReportColumn(viewer, "Address_1"))
               ' Filling by the first number switches the report to PO-1 with Acme's address, and
               ' 100 plus 20% gives 120.
               Assert.Equal(120D, CDec(ReportColumn(viewer, "SumTotal")(0)))
           End Sub)
        Assert.Empty(Shown)
    End Sub

    <Fact>
    Public Sub PrintInvoiceWithANumberThatIsNotNumericShowsTheErrorAndKeepsTheInvoiceShown()
        SeedInvoice("Acme", 100D, Date.Today, "No", DBNull.Value, "PO-1")
        Ui(Sub()
               Forms.StartPage.Show()
               Pump()
               Forms.StartPage.PrintAnInvoiceToolStripMenuItem.PerformClick()
               Pump()
               Dim print As PrintInvoice = OpenForm(Of PrintInvoice)()
               print.InvoiceIDToolStripTextBox.Text = "first"
               print.FillToolStripButton.PerformClick()
               Pump()
               ' After the failed fill, the viewer still shows the only invoice it opened with.
               Assert.Equal({"PO-1"}, ReportColumn(print.ReportViewer1, "Order_Number"))
           End Sub)
        Assert.Equal({"Conversion from string ""first"" to type 'Long' is not valid."}, Shown.ToArray())
    End Sub
End Class
