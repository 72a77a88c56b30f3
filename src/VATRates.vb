''' <summary>
''' Edits the VAT rates table and serves as a menu hub, with each menu handler showing another form
''' through its default instance. On load the table adapter fills the VATRates table of the shared
''' dataset, and the bound controls edit it through the binding source. Save validates, commits the
''' pending edit and then writes all dataset changes back through the table adapter manager. The
''' ListChanged handler makes a newly added row current so typed values go into it.
''' </summary>
Public Class VATRates

    ''' <summary>
    ''' Each menu handler shows its form modelessly, so this form stays open, and none of them saves
    ''' pending edits here first.
    ''' </summary>
    Private Sub AddAProspectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddAProspectToolStripMenuItem.Click
        AddCustomer.Show()
    End Sub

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

    Private Sub VATRatesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VATRatesBindingNavigatorSaveItem.Click
        ' Validate pushes the focused control's value into the binding source, and EndEdit commits
        ' the current row's edit to the dataset; without both, the last typed value would miss the
        ' update.
        Me.Validate()
        Me.VATRatesBindingSource.EndEdit()
        ' UpdateAll sends inserts, updates and deletes for every dataset table with a registered
        ' adapter, not only VATRates.
        Me.TableAdapterManager.UpdateAll(Me.AccountsDataSet)

    End Sub

    ''' <summary>
    ''' With three rates and row 0 current, Add new raises ItemAdded with NewIndex 3 and the
    ''' position moves to 3; other change types leave the position alone.
    ''' </summary>
    Private Sub VATRatesBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles VATRatesBindingSource.ListChanged
        ' The navigator's Add new makes the new row current on .NET; Mono's BindingSource.AddNew leaves
        ' the position where it was, so what is typed next would go into another row.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then Me.VATRatesBindingSource.Position = e.NewIndex
    End Sub

    Private Sub VATRates_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The binding source reads from this table, so the form shows no rates until Fill has run.
        Me.VATRatesTableAdapter.Fill(Me.AccountsDataSet.VATRates)

    End Sub
End Class
