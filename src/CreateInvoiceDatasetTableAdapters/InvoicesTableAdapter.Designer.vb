Namespace CreateInvoiceDatasetTableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Public Class InvoicesTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlServerCe.SqlCeDataAdapter

        Private _connection As Global.System.Data.SqlServerCe.SqlCeConnection

        Private _commandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlServerCe.SqlCeDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend ReadOnly Property Connection() As Global.System.Data.SqlServerCe.SqlCeConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlServerCe.SqlCeDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Invoices"
            tableMapping.ColumnMappings.Add("InvoiceID", "InvoiceID")
            tableMapping.ColumnMappings.Add("CustomerID", "CustomerID")
            tableMapping.ColumnMappings.Add("Invoice Date", "Invoice Date")
            tableMapping.ColumnMappings.Add("Invoice Amount", "Invoice Amount")
            tableMapping.ColumnMappings.Add("VAT", "VAT")
            tableMapping.ColumnMappings.Add("Due Date", "Due Date")
            tableMapping.ColumnMappings.Add("Date Paid", "Date Paid")
            tableMapping.ColumnMappings.Add("Paid", "Paid")
            tableMapping.ColumnMappings.Add("Order Number", "Order Number")
            tableMapping.ColumnMappings.Add("Invoice Description", "Invoice Description")
            tableMapping.ColumnMappings.Add("Address 1", "Address 1")
            tableMapping.ColumnMappings.Add("Address 2", "Address 2")
            tableMapping.ColumnMappings.Add("Address 3", "Address 3")
            tableMapping.ColumnMappings.Add("Post Code", "Post Code")
            tableMapping.ColumnMappings.Add("SumTotal", "SumTotal")
            tableMapping.ColumnMappings.Add("VATTotal", "VATTotal")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = Global.Accounts.My.MySettings.Default.AccountsConnectionString
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Invoices.[InvoiceID], Invoices.[CustomerID], Invoices.[Invoice Date], Invoices.[Invoice Amount], Invoices.[VAT], Invoices.[Due Date], Invoices.[Date Paid], Invoices.[Paid], Invoices.[Order Number], Invoices.[Invoice Description], Customers.[Address 1], Customers.[Address 2], Customers.[Address 3], Customers.[Post Code], [Invoice Amount] + [Invoice Amount] * VAT / 100 AS SumTotal, [Invoice Amount] * VAT / 100 AS VATTotal FROM Invoices LEFT OUTER JOIN Customers ON Invoices.CustomerID = Customers.[Company Name] WHERE (Invoices.InvoiceID = (SELECT MAX(InvoiceID) FROM Invoices))"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT Invoices.[InvoiceID], Invoices.[CustomerID], Invoices.[Invoice Date], Invoices.[Invoice Amount], Invoices.[VAT], Invoices.[Due Date], Invoices.[Date Paid], Invoices.[Paid], Invoices.[Order Number], Invoices.[Invoice Description], Customers.[Address 1], Customers.[Address 2], Customers.[Address 3], Customers.[Post Code], [Invoice Amount] + [Invoice Amount] * VAT / 100 AS SumTotal, [Invoice Amount] * VAT / 100 AS VATTotal FROM Invoices LEFT OUTER JOIN Customers ON Invoices.CustomerID = Customers.[Company Name] WHERE (Invoices.InvoiceID = @InvoiceID)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@InvoiceID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "InvoiceID", Global.System.Data.DataRowVersion.Current, Nothing))
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As CreateInvoiceDataset.InvoicesDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        Public Overloads Overridable Function FillByInvoiceID(ByVal dataTable As CreateInvoiceDataset.InvoicesDataTable, ByVal InvoiceID As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(InvoiceID,Long)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

    End Class

End Namespace
