Imports System.Reflection
Imports Accounts

''' <summary>The customer jobs as a user meets them: add a customer, find and edit one, delete one.</summary>
Public Class CustomerTests
    Inherits AppTest

    ''' <summary>
    ''' Stores two categories and three customers whose CustomerID order is Acme, Beta, Gamma. The
    ''' edit and delete tests below pick grid rows 0 to 2 and compare Column results by that order.
    ''' Beta is the only customer with title Mrs and category Trade, so the details test can tell
    ''' its values from the others'.
    ''' </summary>
    Private Sub SeedCustomers()
        Query("INSERT INTO Category ([Category Name]) VALUES ('Trade'), ('Retail')")
        Query("INSERT INTO Customers (Title, [First Name], Surname, [Company Name], Phone, Category) VALUES " &
              "('Dr', 'Ann', 'Smith', 'Acme', '111', 'Retail'), ('Mrs', 'Beth', 'Jones', 'Beta', '222', 'Trade'), " &
              "('Mr', 'Carl', 'Brown', 'Gamma', '333', 'Retail')")
    End Sub

    ''' <summary>One column of every customer, in the order they were stored.</summary>
    Private Function Column(ByVal name As String) As String()
        ' The name goes inside square brackets, so column names with spaces such as "Company Name"
        ' work. Ordering by CustomerID makes the array follow insertion order. CStr runs on every
        ' cell, so the column must be filled in every row, because CStr of a DBNull value throws.
        Return Query("SELECT [" & name & "] FROM Customers ORDER BY CustomerID").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).ToArray()
    End Function

    ''' <summary>A user's double-click on the grid.</summary>
    Private Shared Sub DoubleClick(ByVal grid As DataGridView)
        ' OnDoubleClick is protected on Control, so reflection looks it up on the Control type and
        ' calls it on the grid. This raises the grid's DoubleClick event without a mouse. The
        ' handler works on whatever CurrentCell the test set before the call.
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(grid, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub AddingACustomerStoresTheTypedFieldsAndTheChosenTitleAndCategory()
        Query("INSERT INTO Category ([Category Name]) VALUES ('Trade'), ('Retail')")
        Query("INSERT INTO Customers ([Company Name], Surname) VALUES ('Acme', 'Smith'), ('Beta', 'Jones')")
        Ui(Sub()
               Forms.StartPage.Show()
               Pump()
               Forms.StartPage.Button1.PerformClick()
               Pump()
               Dim add As AddCustomer = OpenForm(Of AddCustomer)()
               ' The entry panel stays hidden until the navigator's add-new button starts a row,
               ' and the test checks both states.
               Assert.False(add.Panel1.Visible)
               add.BindingNavigatorAddNewItem.PerformClick()
               Pump()
               Assert.True(add.Panel1.Visible)
               Assert.Equal({"Mr", "Mrs", "Miss", "Ms", "Dr"}, add.TitleComboBox.Items.Cast(Of DataRowView)().Select(Function(v) CStr(v("Title"))).ToArray())
               ' Categories were inserted as Trade, then Retail, so the expected Retail, Trade
               ' order means the combo box lists them by name, not by insertion.
               Assert.Equal({"Retail", "Trade"}, add.CategoryComboBox.Items.Cast(Of DataRowView)().Select(Function(v) CStr(v("Category Name"))).ToArray())
               ' Typing sets each combo box's text. The row read back later holds "Dr" and
               ' "Trade", so typed text reaches Title and Category as well as the text boxes.
               Type(add.TitleComboBox, "Dr")
               Type(add.First_NameTextBox, "Cara")
               Type(add.SurnameTextBox, "Doyle")
               Type(add.Company_NameTextBox, "Delta Ltd")
               Type(add.Address_1TextBox, "1 High St")
               Type(add.Post_CodeTextBox, "AB1 2CD")
               Type(add.PhoneTextBox, "0123")
               Type(add.EmailTextBox, "cara@delta.test")
               Type(add.CategoryComboBox, "Trade")
               add.Button1.PerformClick()
               Pump()
               ' After Button1 the test expects no AddCustomer form to be open any more.
               Assert.Null(OpenForm(Of AddCustomer)())
           End Sub)
        ' Exactly one message, "Customer Saved", is expected over the whole run.
        Assert.Equal({"Customer Saved"}, Shown.ToArray())
        ' Single fails if the save wrote no "Delta Ltd" row or more than one.
        Dim row As DataRow = Query("SELECT * FROM Customers WHERE [Company Name] = 'Delta Ltd'").Rows.Cast(Of DataRow)().Single()
        Assert.Equal({"Dr", "Cara", "Doyle", "1 High St", "AB1 2CD", "0123", "cara@delta.test", "Trade"},
                     {row("Title"), row("First Name"), row("Surname"), row("Address 1"), row("Post Code"), row("Phone"), row("Email"), row("Category")})
        ' The two seeded customers are untouched, and the new one comes last in CustomerID order.
        Assert.Equal({"Acme", "Beta", "Delta Ltd"}, Column("Company Name"))
    End Sub

    ''' <summary>
    ''' The first new row, typed as "Dropped", must not be stored. Clicking add-new again before
    ''' saving must leave only "Delta Ltd" added, so three company names are expected, not four.
    ''' </summary>
    <Fact>
    Public Sub AddNewTwiceBeforeSavingAddsOneCustomer()
        Query("INSERT INTO Customers ([Company Name]) VALUES ('Acme'), ('Beta')")
        Ui(Sub()
               Forms.StartPage.Show()
               Pump()
               ' Here AddCustomer is reached from a menu item instead of Button1, and no
               ' categories are seeded.
               Forms.StartPage.AddAProspectToolStripMenuItem.PerformClick()
               Pump()
               Dim add As AddCustomer = OpenForm(Of AddCustomer)()
               add.BindingNavigatorAddNewItem.PerformClick()
               Type(add.Company_NameTextBox, "Dropped")
               add.BindingNavigatorAddNewItem.PerformClick()
               Type(add.Company_NameTextBox, "Delta Ltd")
               add.Button1.PerformClick()
               Pump()
           End Sub)
        Assert.Equal({"Customer Saved"}, Shown.ToArray())
        Assert.Equal({"Acme", "Beta", "Delta Ltd"}, Column("Company Name"))
    End Sub

    <Fact>
    Public Sub ADoubleClickedCustomerIsEditedInItsDetailsAndSaved()
        SeedCustomers()
        Ui(Sub()
               Forms.StartPage.Show()
               Pump()
               Forms.StartPage.Button5.PerformClick()
               Pump()
               Dim find As FindCustomer = OpenForm(Of FindCustomer)()
               Dim grid As DataGridView = find.CustomersDataGridView
               ' Cell 0 holds the company name. IsNewRow drops the grid's blank entry row, if it
               ' has one, so only stored customers are compared.
               Assert.Equal({"Acme", "Beta", "Gamma"}, grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray())
               ' Row 1 is Beta, and setting CurrentCell chooses the row the double-click opens.
               grid.CurrentCell = grid.Rows(1).Cells(0)
               DoubleClick(grid)
               Pump()
               Dim details As CustomerDetails = OpenForm(Of CustomerDetails)()
               Assert.Equal("Beta", details.Company_NameTextBox.Text)
               ' Beta's title and category must show in the combo boxes, not just in its text
               ' fields.
               Assert.Equal("Mrs", details.TitleComboBox.Text)
               Assert.Equal("Trade", details.CategoryComboBox.Text)
               Type(details.PhoneTextBox, "999")
               details.Button1.PerformClick()
               Pump()
               Assert.Null(OpenForm(Of CustomerDetails)())
           End Sub)
        Assert.Equal({"Customer Saved"}, Shown.ToArray())
        ' Only Beta's phone changes, from 222 to 999. The unchanged Title and Category columns
        ' show that opening and saving the details kept the bound combo values.
        Assert.Equal({"111", "999", "333"}, Column("Phone"))
        Assert.Equal({"Dr", "Mrs", "Mr"}, Column("Title"))
        Assert.Equal({"Retail", "Trade", "Retail"}, Column("Category"))
    End Sub

    <Fact>
    Public Sub GridEditsAreSavedByTheSaveButtonAndWhenTheFormCloses()
        SeedCustomers()
        Ui(Sub()
               Forms.StartPage.Show()
               Pump()
               Forms.StartPage.FindACustomerToolStripMenuItem.PerformClick()
               Pump()
               Dim find As FindCustomer = OpenForm(Of FindCustomer)()
               Dim grid As DataGridView = find.CustomersDataGridView
               ' Cell 3 of row 0 is Acme's Phone, as the check on Acme's phone shows.
               grid.CurrentCell = grid.Rows(0).Cells(3)
               grid.CurrentCell.Value = "444"
               find.CustomersBindingNavigatorSaveItem.PerformClick()
               Pump()
               ' This is checked before the form closes, so the navigator's save button alone must
               ' have written the edit.
               Assert.Equal("444", Scalar("SELECT Phone FROM Customers WHERE [Company Name] = 'Acme'"))
               ' Cell 1 of row 2 is Gamma's first name. This edit is never saved by a button, so
               ' the new name reaching the database shows that closing FindCustomer writes pending
               ' edits.
               grid.CurrentCell = grid.Rows(2).Cells(1)
               grid.CurrentCell.Value = "Cyril"
               find.Close()
               Pump()
           End Sub)
        Assert.Equal({"444", "222", "333"}, Column("Phone"))
        Assert.Equal({"Ann", "Beth", "Cyril"}, Column("First Name"))
    End Sub

    ''' <summary>
    ''' With no customers at all, the double-click must open no details. Closing the form must not
    ''' store a blank row either.
    ''' </summary>
    <Fact>
    Public Sub ADoubleClickOnAnEmptyGridOpensNoDetails()
        Ui(Sub()
               Forms.StartPage.Show()
               Pump()
               Forms.StartPage.Button5.PerformClick()
               Pump()
               Dim find As FindCustomer = OpenForm(Of FindCustomer)()
               DoubleClick(find.CustomersDataGridView)
               Pump()
               Assert.Null(OpenForm(Of CustomerDetails)())
               find.Close()
               Pump()
           End Sub)
        ' The expected value is a Long, so the count must come back as a 64-bit integer for the
        ' assertion to pass.
        Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM Customers"))
    End Sub

    <Fact>
    Public Sub ACustomerDeletedInTheGridLeavesTheDatabaseWhenTheFormCloses()
        SeedCustomers()
        Ui(Sub()
               Forms.StartPage.Show()
               Pump()
               Forms.StartPage.DeleteACustomerToolStripMenuItem.PerformClick()
               Pump()
               Dim delete As DeleteCustomer = OpenForm(Of DeleteCustomer)()
               ' Row 1 is Beta.
               delete.CustomersDataGridView.CurrentCell = delete.CustomersDataGridView.Rows(1).Cells(1)
               delete.BindingNavigatorDeleteItem.PerformClick()
               Pump()
               ' The delete button only removes the row from the grid's data, so all three
               ' customers are still stored while the form is open.
               Assert.Equal({"Acme", "Beta", "Gamma"}, Column("Company Name"))
               delete.Close()
               Pump()
           End Sub)
        ' Closing DeleteCustomer writes the deletion, so Beta is gone and the other two keep their
        ' order.
        Assert.Equal({"Acme", "Gamma"}, Column("Company Name"))
    End Sub
End Class
