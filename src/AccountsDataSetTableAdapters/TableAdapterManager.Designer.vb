Namespace AccountsDataSetTableAdapters

    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Private _updateOrder As UpdateOrderOption

        Private _backupDataSetBeforeUpdate As Boolean

        Private _categoryTableAdapter As CategoryTableAdapter

        Private _companyTableAdapter As CompanyTableAdapter

        Private _customersTableAdapter As CustomersTableAdapter

        Private _expenseDescriptionsTableAdapter As ExpenseDescriptionsTableAdapter

        Private _expensesTableAdapter As ExpensesTableAdapter

        Private _invoiceDescriptionsTableAdapter As InvoiceDescriptionsTableAdapter

        Private _invoicesTableAdapter As InvoicesTableAdapter

        Private _tax_BandingsTableAdapter As Tax_BandingsTableAdapter

        Private _titlesTableAdapter As TitlesTableAdapter

        Private _vATRatesTableAdapter As VATRatesTableAdapter

        Private _yesNoTableAdapter As YesNoTableAdapter

        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property

        Public Property CategoryTableAdapter() As CategoryTableAdapter
            Get
                Return Me._categoryTableAdapter
            End Get
            Set
                Me._categoryTableAdapter = value
            End Set
        End Property

        Public Property CompanyTableAdapter() As CompanyTableAdapter
            Get
                Return Me._companyTableAdapter
            End Get
            Set
                Me._companyTableAdapter = value
            End Set
        End Property

        Public Property CustomersTableAdapter() As CustomersTableAdapter
            Get
                Return Me._customersTableAdapter
            End Get
            Set
                Me._customersTableAdapter = value
            End Set
        End Property

        Public Property ExpenseDescriptionsTableAdapter() As ExpenseDescriptionsTableAdapter
            Get
                Return Me._expenseDescriptionsTableAdapter
            End Get
            Set
                Me._expenseDescriptionsTableAdapter = value
            End Set
        End Property

        Public Property ExpensesTableAdapter() As ExpensesTableAdapter
            Get
                Return Me._expensesTableAdapter
            End Get
            Set
                Me._expensesTableAdapter = value
            End Set
        End Property

        Public Property InvoiceDescriptionsTableAdapter() As InvoiceDescriptionsTableAdapter
            Get
                Return Me._invoiceDescriptionsTableAdapter
            End Get
            Set
                Me._invoiceDescriptionsTableAdapter = value
            End Set
        End Property

        Public Property InvoicesTableAdapter() As InvoicesTableAdapter
            Get
                Return Me._invoicesTableAdapter
            End Get
            Set
                Me._invoicesTableAdapter = value
            End Set
        End Property

        Public Property Tax_BandingsTableAdapter() As Tax_BandingsTableAdapter
            Get
                Return Me._tax_BandingsTableAdapter
            End Get
            Set
                Me._tax_BandingsTableAdapter = value
            End Set
        End Property

        Public Property TitlesTableAdapter() As TitlesTableAdapter
            Get
                Return Me._titlesTableAdapter
            End Get
            Set
                Me._titlesTableAdapter = value
            End Set
        End Property

        Public Property VATRatesTableAdapter() As VATRatesTableAdapter
            Get
                Return Me._vATRatesTableAdapter
            End Get
            Set
                Me._vATRatesTableAdapter = value
            End Set
        End Property

        Public Property YesNoTableAdapter() As YesNoTableAdapter
            Get
                Return Me._yesNoTableAdapter
            End Get
            Set
                Me._yesNoTableAdapter = value
            End Set
        End Property

        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property

        '''<summary>
        '''Update all changes to the dataset: inserts, then updates, then deletes, as UpdateOrder says.
        '''</summary>
        Public Overridable Function UpdateAll(ByVal dataSet As AccountsDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            Dim states() As Global.System.Data.DataViewRowState
            If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                states = New Global.System.Data.DataViewRowState() {Global.System.Data.DataViewRowState.ModifiedCurrent, Global.System.Data.DataViewRowState.Added, Global.System.Data.DataViewRowState.Deleted}
            Else
                states = New Global.System.Data.DataViewRowState() {Global.System.Data.DataViewRowState.Added, Global.System.Data.DataViewRowState.ModifiedCurrent, Global.System.Data.DataViewRowState.Deleted}
            End If
            Dim result As Integer = 0
            For Each state As Global.System.Data.DataViewRowState In states
                If (Not (Me._categoryTableAdapter) Is Nothing) Then
                    Dim rows() As Global.System.Data.DataRow = dataSet.Category.Select(Nothing, Nothing, state)
                    If (rows.Length > 0) Then
                        result = (result + Me._categoryTableAdapter.Update(rows))
                    End If
                End If
                If (Not (Me._companyTableAdapter) Is Nothing) Then
                    Dim rows() As Global.System.Data.DataRow = dataSet.Company.Select(Nothing, Nothing, state)
                    If (rows.Length > 0) Then
                        result = (result + Me._companyTableAdapter.Update(rows))
                    End If
                End If
                If (Not (Me._customersTableAdapter) Is Nothing) Then
                    Dim rows() As Global.System.Data.DataRow = dataSet.Customers.Select(Nothing, Nothing, state)
                    If (rows.Length > 0) Then
                        result = (result + Me._customersTableAdapter.Update(rows))
                    End If
                End If
                If (Not (Me._expenseDescriptionsTableAdapter) Is Nothing) Then
                    Dim rows() As Global.System.Data.DataRow = dataSet.ExpenseDescriptions.Select(Nothing, Nothing, state)
                    If (rows.Length > 0) Then
                        result = (result + Me._expenseDescriptionsTableAdapter.Update(rows))
                    End If
                End If
                If (Not (Me._expensesTableAdapter) Is Nothing) Then
                    Dim rows() As Global.System.Data.DataRow = dataSet.Expenses.Select(Nothing, Nothing, state)
                    If (rows.Length > 0) Then
                        result = (result + Me._expensesTableAdapter.Update(rows))
                    End If
                End If
                If (Not (Me._invoiceDescriptionsTableAdapter) Is Nothing) Then
                    Dim rows() As Global.System.Data.DataRow = dataSet.InvoiceDescriptions.Select(Nothing, Nothing, state)
                    If (rows.Length > 0) Then
                        result = (result + Me._invoiceDescriptionsTableAdapter.Update(rows))
                    End If
                End If
                If (Not (Me._invoicesTableAdapter) Is Nothing) Then
                    Dim rows() As Global.System.Data.DataRow = dataSet.Invoices.Select(Nothing, Nothing, state)
                    If (rows.Length > 0) Then
                        result = (result + Me._invoicesTableAdapter.Update(rows))
                    End If
                End If
                If (Not (Me._tax_BandingsTableAdapter) Is Nothing) Then
                    Dim rows() As Global.System.Data.DataRow = dataSet.Tax_Bandings.Select(Nothing, Nothing, state)
                    If (rows.Length > 0) Then
                        result = (result + Me._tax_BandingsTableAdapter.Update(rows))
                    End If
                End If
                If (Not (Me._titlesTableAdapter) Is Nothing) Then
                    Dim rows() As Global.System.Data.DataRow = dataSet.Titles.Select(Nothing, Nothing, state)
                    If (rows.Length > 0) Then
                        result = (result + Me._titlesTableAdapter.Update(rows))
                    End If
                End If
                If (Not (Me._vATRatesTableAdapter) Is Nothing) Then
                    Dim rows() As Global.System.Data.DataRow = dataSet.VATRates.Select(Nothing, Nothing, state)
                    If (rows.Length > 0) Then
                        result = (result + Me._vATRatesTableAdapter.Update(rows))
                    End If
                End If
                If (Not (Me._yesNoTableAdapter) Is Nothing) Then
                    Dim rows() As Global.System.Data.DataRow = dataSet.YesNo.Select(Nothing, Nothing, state)
                    If (rows.Length > 0) Then
                        result = (result + Me._yesNoTableAdapter.Update(rows))
                    End If
                End If
            Next
            Return result
        End Function

        '''<summary>
        '''Update Order Option
        '''</summary>
        Public Enum UpdateOrderOption

            InsertUpdateDelete = 0

            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
