''' <summary>
''' Shows one customer in bound controls, with category and title lookup lists, and saves edits
''' back. LoadCustomer fills the customer row and Load fills the lookups; saving validates, commits
''' the current edit, then writes all dataset changes.
''' </summary>
Public Class CustomerDetails
    Private Sub CustomersBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.Validate()
        Me.CustomersBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.AccountsDataSet)

    End Sub

    Friend Sub LoadCustomer(ByVal CustomerID As String)
        ' CLng turns text such as "42" into 42 and raises an error for non-numeric text.
        Me.CustomersTableAdapter.FillByCustomerID(Me.AccountsDataSet.Customers, CLng(CustomerID))
    End Sub
    Private Sub CustomerDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CategoryTableAdapter.Fill(Me.AccountsDataSet.Category)
        Me.TitlesTableAdapter.Fill(Me.AccountsDataSet.Titles)
        ' Filling the lists moves both combo boxes to their first item; show the customer's own again.
        Me.CustomersBindingSource.ResetCurrentItem()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Validate()
        ' EndEdit moves pending control values into the row so UpdateAll sees them.
        Me.CustomersBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.AccountsDataSet)
        MsgBox("Customer Saved")
        Me.Close()
    End Sub


End Class
