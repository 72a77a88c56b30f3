''' <summary>
''' Serves as a menu hub that opens the other accounts forms, and records a new customer. On load
''' the entry panel is hidden. Clicking the navigator's Add new reloads the category, title and
''' customer tables and then shows the panel. When the binding source reports an added item, the
''' ListChanged handler moves the current position to that row. The save button commits the edits,
''' writes the Customers table back through its table adapter, confirms with a message and closes
''' the form.
''' </summary>
Public Class AddCustomer

    Private Sub FindACustomerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindACustomerToolStripMenuItem.Click
        FindCustomer.Show()
    End Sub

    Private Sub DiaryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiaryToolStripMenuItem.Click
        Diary.Show()
    End Sub

    Private Sub DeleteACustomerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteACustomerToolStripMenuItem.Click
        DeleteCustomer.Show()
    End Sub

    Private Sub AddANewCustomerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddANewCustomerToolStripMenuItem.Click
        CreateInvoice.Show()
    End Sub

    Private Sub FindAnInvoiceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindAnInvoiceToolStripMenuItem.Click
        FindInvoice.Show()
    End Sub

    Private Sub ReportsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportsToolStripMenuItem1.Click
        InvoiceReports.Show()
    End Sub

    Private Sub AddExpenseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddExpenseToolStripMenuItem.Click
        AddExpense.Show()
    End Sub

    Private Sub FindExpenseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindExpenseToolStripMenuItem.Click
        FindExpense.Show()
    End Sub

    Private Sub ReportsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportsToolStripMenuItem.Click
        ExpenseReports.Show()
    End Sub

    Private Sub YourDetailsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YourDetailsToolStripMenuItem.Click
        CompanyDetails.Show()
    End Sub

    Private Sub IncomeTaxBandingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IncomeTaxBandingsToolStripMenuItem.Click
        IncomeTaxBandings.Show()
    End Sub

    Private Sub VATRatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VATRatesToolStripMenuItem.Click
        VATRates.Show()
    End Sub

    Private Sub AddCustomer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The entry panel stays hidden until BindingNavigatorAddNewItem_Click has refilled the
        ' tables and shows it.
        Panel1.Visible = False
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' All three tables are refilled from the database on every Add new click, and only then is
        ' the panel revealed.
        Me.CategoryTableAdapter.Fill(Me.AccountsDataSet.Category)
        Me.TitlesTableAdapter.Fill(Me.AccountsDataSet.Titles)
        Me.CustomersTableAdapter.Fill(Me.AccountsDataSet.Customers)

        Panel1.Visible = True
    End Sub

    Private Sub CustomersBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles CustomersBindingSource.ListChanged
        ' The navigator's Add new makes the new row current on .NET; Mono's BindingSource.AddNew
        ' leaves the first row current, so the fields would be typed over that customer.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then CustomersBindingSource.Position = e.NewIndex
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Validate commits the focused control's pending value, and EndEdit then pushes the
        ' current row into the Customers table. Only after both does Update send the added or
        ' changed rows to the database. Skipping either step can leave the last typed value out of
        ' the save.
        Validate()
        CustomersBindingSource.EndEdit()
        CustomersTableAdapter.Update(AccountsDataSet.Customers)


        ' This runs only once Update has returned. If Update throws, the exception propagates, so
        ' no confirmation appears and the form stays open.
        MsgBox("Customer Saved")
        Me.Close()
    End Sub

End Class
