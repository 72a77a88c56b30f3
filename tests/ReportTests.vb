Imports Accounts

''' <summary>
''' The report jobs as a user meets them: invoice reports, expense reports, the VAT report, the self assessment and the
''' diary, each checked against the figures of the invoices and expenses the test stored.
''' </summary>
Public Class ReportTests
    Inherits AppTest

    Private Sub StoreInvoice(ByVal invoiceDate As Date, ByVal amount As Decimal, ByVal vat As Decimal, ByVal due As Date, ByVal paid As String)
        Query("INSERT INTO Invoices (CustomerID, [Invoice Date], [Invoice Amount], VAT, [Due Date], Paid) VALUES ('1', @p0, @p1, @p2, @p3, @p4)",
              invoiceDate, amount, vat, due, paid)
    End Sub

    ''' <summary>
    ''' Vat is stored as text holding a percentage. Type is free text that the by-type report later
    ''' matches, such as "Business".
    ''' </summary>
    Private Sub StoreExpense(ByVal expenseDate As Date, ByVal description As String, ByVal amount As Decimal, ByVal vat As String, ByVal type As String)
        Query("INSERT INTO Expenses ([Date], Description, Amount, Vat, Type) VALUES (@p0, @p1, @p2, @p3, @p4)",
              expenseDate, description, amount, vat, type)
    End Sub

    ''' <summary>The grid's rows as shown: the formatted cells of the given columns, joined by spaces.</summary>
    Private Shared Function Rows(ByVal grid As DataGridView, ParamArray columns() As DataGridViewColumn) As String()
        ' FormattedValue gives the text as the grid displays it, so decimals compare as "80.00".
        ' An empty grid yields an empty array, which Assert.Empty then accepts.
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join(" ", columns.Select(Function(c) CStr(r.Cells(c.Index).FormattedValue)))).ToArray()
    End Function

    ''' <summary>
    ''' Shows the StartPage that Forms holds, then runs Pump. As with every click below, Pump runs
    ''' before any screen is looked up.
    ''' </summary>
    Private Sub OpenStartPage()
        Forms.StartPage.Show()
        Pump()
    End Sub

    <Fact>
    Public Sub InvoiceReportsListTheInvoicesByMonthInDateOrderAndOnlyTheUnpaidOverdueOnes()
        ' Due dates are set relative to today, so whenever the test runs, invoices 1 and 4 stay
        ' overdue, invoice 2 is not yet due, and invoice 3 is overdue but paid. The test expects
        ' invoice IDs to follow the storing order.
        StoreInvoice(New Date(2026, 1, 20), 100D, 20D, Date.Today.AddDays(-10), "No")
        StoreInvoice(New Date(2026, 2, 10), 200D, 20D, Date.Today.AddDays(10), "No")
        StoreInvoice(New Date(2026, 1, 5), 50D, 10D, Date.Today.AddDays(-5), "Yes")
        StoreInvoice(New Date(2025, 12, 15), 80D, 0D, Date.Today.AddDays(-30), "No")
        Ui(Sub()
               OpenStartPage()
               Forms.StartPage.Button8.PerformClick()
               Pump()
               Dim screen As InvoiceReports = OpenForm(Of InvoiceReports)()
               ' Each invoice is its own row, sorted by invoice date, so January has two rows. 50
               ' at 10 percent gives 55.00 and 5.00, and 100 at 20 percent gives 120.00 and 20.00.
               ' December 2025 comes first.
               Assert.Equal({"12 2025 80.00 0.00", "1 2026 55.00 5.00", "1 2026 120.00 20.00", "2 2026 240.00 40.00"},
                            Rows(screen.InvoicesByMonthDataGridView, screen.MonthColumn, screen.YearColumn, screen.SumTotalColumn, screen.VATTotalColumn))
               ' Only unpaid invoices past their due date are listed, with the amount before VAT.
               ' Invoice 4, thirty days overdue, comes before invoice 1, ten days overdue.
               Assert.Equal({"4 80.00 No", "1 100.00 No"},
                            Rows(screen.OverageInvoicesDataGridView, screen.OverageInvoiceIDColumn, screen.OverageInvoiceAmountColumn, screen.OveragePaidColumn))
           End Sub)
        ' Shown collects the message texts the screens raise, and these report screens must open
        ' without any.
        Assert.Empty(Shown)
    End Sub

    <Fact>
    Public Sub ExpenseReportsListTheExpensesByMonthAndThoseOfTheTypedType()
        StoreExpense(New Date(2026, 1, 5), "Paper", 40D, "20", "Business")
        StoreExpense(New Date(2025, 12, 20), "Train", 10D, "0", "Personal")
        StoreExpense(New Date(2026, 2, 3), "Laptop", 500D, "20", "Business")
        Ui(Sub()
               OpenStartPage()
               Forms.StartPage.Button7.PerformClick()
               Pump()
               Dim screen As ExpenseReports = OpenForm(Of ExpenseReports)()
               ' There is one row per expense in date order, and the sum is the amount plus VAT at
               ' the stored rate. Paper at 40 and 20 percent gives 48.00 and 8.00, while the train
               ' fare at 0 percent stays 10.00.
               Assert.Equal({"12 2025 Train 10.00 0.00", "1 2026 Paper 48.00 8.00", "2 2026 Laptop 600.00 100.00"},
                            Rows(screen.ExpensesByMonthDataGridView, screen.MonthColumn, screen.YearColumn, screen.DescriptionColumn, screen.SumTotalColumn, screen.VATTotalColumn))
               ' The by-type grid stays empty until a type is typed and Fill is clicked.
               Assert.Empty(Rows(screen.ExpensesByTypeDataGridView, screen.TypeDescriptionColumn))
               screen.TypeToolStripTextBox.Text = "Business"
               screen.FillToolStripButton.PerformClick()
               Pump()
               ' Only the two Business expenses come back, in date order, so the Personal train
               ' fare is left out. The Amount column keeps the figure before VAT.
               Assert.Equal({"Paper Business 40.00 48.00 8.00", "Laptop Business 500.00 600.00 100.00"},
                            Rows(screen.ExpensesByTypeDataGridView, screen.TypeDescriptionColumn, screen.TypeColumn, screen.TypeAmountColumn, screen.TypeSumTotalColumn, screen.TypeVATTotalColumn))
           End Sub)
        Assert.Empty(Shown)
    End Sub

    <Fact>
    Public Sub TheVATReportShowsTheVATChargedThePaidAndTheDueFromStartPageAndFromVATReports()
        StoreInvoice(New Date(2026, 1, 10), 100D, 20D, New Date(2026, 2, 10), "No")
        StoreInvoice(New Date(2026, 2, 10), 50D, 10D, New Date(2026, 3, 10), "Yes")
        StoreExpense(New Date(2026, 1, 15), "Paper", 40D, "20", "Business")
        Dim figures As New List(Of String())
        Ui(Sub()
               OpenStartPage()
               Forms.StartPage.Button4.PerformClick()
               Pump()
               Dim screen As Accounts.VAT = OpenForm(Of Accounts.VAT)()
               figures.Add({screen.VATChargedLabel.Text, screen.VATPaidLabel.Text, screen.VATDueLabel.Text})
               ' Closing the first VAT screen means the one read next is the screen that Button1
               ' of VATReports opens.
               screen.Close()
               Pump()
               Dim reports As New VATReports()
               reports.Show()
               reports.Button1.PerformClick()
               Pump()
               screen = OpenForm(Of Accounts.VAT)()
               figures.Add({screen.VATChargedLabel.Text, screen.VATPaidLabel.Text, screen.VATDueLabel.Text})
           End Sub)
        ' VAT charged counts paid and unpaid invoices alike: 20 percent of 100 plus 10 percent of
        ' 50 gives 25.00. The expense pays 20 percent of 40, which is 8.00, so 17.00 is due.
        Assert.Equal({"25.00", "8.00", "17.00"}, figures(0))
        Assert.Equal({"25.00", "8.00", "17.00"}, figures(1))
    End Sub

    <Fact>
    Public Sub SelfAssessmentShowsIncomeByMonthTheProfitBeforeVATAndItsTaxByTheStoredBands()
        StoreInvoice(New Date(2026, 1, 10), 5000D, 20D, New Date(2026, 2, 10), "Yes")
        StoreInvoice(New Date(2026, 2, 14), 2000D, 0D, New Date(2026, 3, 14), "No")
        StoreInvoice(New Date(2026, 1, 25), 3000D, 20D, New Date(2026, 2, 25), "No")
        StoreExpense(New Date(2026, 1, 5), "Laptop", 2000D, "20", "Business")
        StoreExpense(New Date(2026, 2, 3), "Train", 1000D, "0", "Business")
        ' The bands are stored out of order. Sorted by Up to, they tax 0 to 1000 at 0, 1000 to
        ' 5000 at 20, and above that at 40, so the 7000 profit pays 0 + 800 + 800 = 1600.
        Query("INSERT INTO [Tax Bandings] ([Up to], [Tax Rate]) VALUES (5000, 20), (100000, 40), (1000, 0)")
        Ui(Sub()
               OpenStartPage()
               Forms.StartPage.SelfAssesmentToolStripMenuItem.PerformClick()
               Pump()
               Dim screen As sa = OpenForm(Of sa)()
               ' Income is summed by month of the invoice date, from amounts before VAT, paid or
               ' not: January is 5000 + 3000 = 8000 and February is 2000. The expected month text
               ' uses ToString("MMMM yyyy"), so it follows the current culture.
               Assert.Equal({New Date(2026, 1, 1).ToString("MMMM yyyy") & " 8000.00", New Date(2026, 2, 1).ToString("MMMM yyyy") & " 2000.00"},
                            Rows(screen.IncomeDataGridView, screen.MonthColumn, screen.SumTotalColumn))
               ' Expenses also count their amounts before VAT, 2000 + 1000 = 3000, so the profit
               ' is 10000 − 3000 = 7000.
               Assert.Equal({"10000.00", "3000.00", "7000.00", "1600.00"},
                            {screen.IncomeLabel.Text, screen.ExpensesLabel.Text, screen.ProfitLabel.Text, screen.TaxLabel.Text})
           End Sub)
        Assert.Empty(Shown)
    End Sub

    <Fact>
    Public Sub IncomeTaxIsTheFirstRateWithinTheFirstBandTheLastRateAboveTheLastBandAndNoneWithoutBandsOrProfit()
        Ui(Sub()
               Dim bands As New AccountsDataSet.Tax_BandingsDataTable()
               bands.AddTax_BandingsRow(5000D, 20)
               bands.AddTax_BandingsRow(1000D, 10)
               Using screen As New sa()
                   ' Bands apply in ascending Up to order, not the order they were added. So 500
                   ' falls wholly in the 1000 band at 10 percent, giving 50.
                   Assert.Equal(50D, screen.IncomeTax(500D, bands))
                   ' 1000 at 10, 4000 at 20, and the 2000 above the last band at its 20.
                   Assert.Equal(1300D, screen.IncomeTax(7000D, bands))
                   ' Having no bands, or a loss such as -300, gives a tax of 0.
                   Assert.Equal(0D, screen.IncomeTax(7000D, New AccountsDataSet.Tax_BandingsDataTable()))
                   Assert.Equal(0D, screen.IncomeTax(-300D, bands))
               End Using
           End Sub)
    End Sub

    <Fact>
    Public Sub WithNothingStoredTheVATAndSelfAssessmentFiguresAreNoughts()
        Ui(Sub()
               OpenStartPage()
               ' Both menu items are clicked before a single Pump, and each screen must show
               ' noughts over empty tables.
               Forms.StartPage.VATReportsToolStripMenuItem.PerformClick()
               Forms.StartPage.SelfAssesmentToolStripMenuItem.PerformClick()
               Pump()
               Dim vat As Accounts.VAT = OpenForm(Of Accounts.VAT)()
               Assert.Equal({"0.00", "0.00", "0.00"}, {vat.VATChargedLabel.Text, vat.VATPaidLabel.Text, vat.VATDueLabel.Text})
               Dim screen As sa = OpenForm(Of sa)()
               Assert.Empty(Rows(screen.IncomeDataGridView, screen.MonthColumn))
               Assert.Equal({"0.00", "0.00", "0.00", "0.00"}, {screen.IncomeLabel.Text, screen.ExpensesLabel.Text, screen.ProfitLabel.Text, screen.TaxLabel.Text})
           End Sub)
        Assert.Empty(Shown)
    End Sub

    <Fact>
    Public Sub TheDiaryOpensWithItsCalendarFromAddCustomerAndFindCustomer()
        Ui(Sub()
               OpenStartPage()
               ' Button1 opens AddCustomer and Button5 opens FindCustomer. The diary is closed
               ' between the two so that the second check reads the Diary opened from
               ' FindCustomer.
               Forms.StartPage.Button1.PerformClick()
               Pump()
               OpenForm(Of AddCustomer)().DiaryToolStripMenuItem.PerformClick()
               Pump()
               Dim diary As Diary = OpenForm(Of Diary)()
               Assert.True(diary.MonthCalendar1.Visible)
               diary.Close()
               Pump()
               Forms.StartPage.Button5.PerformClick()
               Pump()
               OpenForm(Of FindCustomer)().DiaryToolStripMenuItem.PerformClick()
               Pump()
               Assert.True(OpenForm(Of Diary)().MonthCalendar1.Visible)
           End Sub)
        Assert.Empty(Shown)
    End Sub
End Class
