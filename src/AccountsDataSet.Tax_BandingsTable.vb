' Defines typed in-memory tables for AccountsDataSet: invoice descriptions, tax bandings (a
' Decimal "Up to" amount and an Integer rate per band) and titles, each keyed by a read-only,
' auto-numbered Long ID. A table built with its parameterless constructor creates its columns and
' primary key in InitClass. After deserialization or Clone, the Tax_Bandings and Titles tables
' instead look their columns up by name in InitVars, so the names used in both places must stay
' identical. NewRow calls back into NewRowFromBuilder, so every row is of the table's own row
' type, and the typed Add, Find, Remove and change-event members depend on that cast.
' GetTypedTableSchema describes each table for XML schema export and adds the dataset's schema to
' the caller's set unless a matching copy is already there.
Option Strict Off
Option Explicit On

Partial Public Class AccountsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class InvoiceDescriptionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of InvoiceDescriptionsRow)
        
        ''' <summary>
        ''' Builds the invoice-description schema: the column order here (ID first, then
        ''' description) is the order any ItemArray written to these rows must follow. The
        ''' UniqueConstraint's final True argument makes the ID column the primary key, which
        ''' Rows.Find depends on. The ID column's seed and step of -1 number rows added in memory
        ''' -1, -2, -3 and so on, so they stay apart from any non-negative IDs placed in the column.
        ''' Descriptions longer than 100 characters are rejected when assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Private Sub InitClass()
            Me.columnInvoiceDescriptionID = New Global.System.Data.DataColumn("InvoiceDescriptionID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceDescriptionID)
            Me.columnInvoice_Description = New Global.System.Data.DataColumn("Invoice Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoice_Description)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnInvoiceDescriptionID}, true))
            Me.columnInvoiceDescriptionID.AutoIncrement = true
            Me.columnInvoiceDescriptionID.AutoIncrementSeed = -1
            Me.columnInvoiceDescriptionID.AutoIncrementStep = -1
            Me.columnInvoiceDescriptionID.AllowDBNull = false
            Me.columnInvoiceDescriptionID.ReadOnly = true
            Me.columnInvoiceDescriptionID.Unique = true
            Me.columnInvoice_Description.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function NewInvoiceDescriptionsRow() As InvoiceDescriptionsRow
            ' NewRow returns a detached row with the table's schema but does not add it; the
            ' caller must still pass it to Rows.Add. The cast always succeeds because NewRow
            ' builds rows through NewRowFromBuilder.
            Return CType(Me.NewRow,InvoiceDescriptionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base table calls this whenever it creates a row, including during loads. That is
            ' why every row in this table can be cast to InvoiceDescriptionsRow.
            Return New InvoiceDescriptionsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the row type to the base table so that it produces typed rows, for example
            ' when rows are loaded or copied in.
            Return GetType(InvoiceDescriptionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call runs first and raises the untyped RowChanged event, so untyped
            ' handlers always run before the typed event below.
            MyBase.OnRowChanged(e)
            RaiseEvent InvoiceDescriptionsRowChanged(Me, New InvoiceDescriptionsRowChangeEvent(CType(e.Row,InvoiceDescriptionsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' An exception thrown by a handler of either event propagates out of the change call
            ' that triggered it.
            MyBase.OnRowChanging(e)
            RaiseEvent InvoiceDescriptionsRowChanging(Me, New InvoiceDescriptionsRowChangeEvent(CType(e.Row,InvoiceDescriptionsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' e.Row is still the row that was just deleted. Its current values may no longer be
            ' readable, so handlers should read its original version.
            RaiseEvent InvoiceDescriptionsRowDeleted(Me, New InvoiceDescriptionsRowChangeEvent(CType(e.Row,InvoiceDescriptionsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent InvoiceDescriptionsRowDeleting(Me, New InvoiceDescriptionsRowChangeEvent(CType(e.Row,InvoiceDescriptionsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub RemoveInvoiceDescriptionsRow(ByVal row As InvoiceDescriptionsRow)
            ' Rows.Remove takes the row out of the table immediately, unlike Delete, which only
            ' marks it. A removed row leaves no deleted-row record behind for later change
            ' processing.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Returns an XML schema type that describes this table as any XSD-namespace content,
        ''' repeated zero or more times, followed by one required diffgram element. Both parts are
        ''' validated laxly. Two fixed attributes carry the dataset's namespace and the table's type
        ''' name. As a side effect, it adds the whole dataset schema to xs, unless a copy that
        ''' compares equal is already registered under the same target namespace.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset instance is built only to read its namespace and serializable
            ' schema; no data from it is used.
            Dim ds As AccountsDataSet = New AccountsDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "InvoiceDescriptionsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema, not the table type, is what ends up in xs. Every table in the
            ' dataset therefore checks for the same schema.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The candidate schema is serialized once into s1. The stream is then rewound
                    ' for each comparison below.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate is written into it, so an earlier,
                        ' longer schema cannot leave trailing bytes behind.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Serialized lengths are compared first as a cheap filter. Only candidates
                        ' with the same length are compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop body is empty on purpose: the condition itself advances
                            ' both streams one byte at a time and stops at the first pair of bytes
                            ' that differs, or when s1 runs out.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match. The method then returns
                            ' without adding anything, so repeated calls do not register the
                            ' schema again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This line is reached when xs has no schema for the target namespace, or when no
            ' registered schema compared equal. Either way, the same type object is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class Tax_BandingsDataTable
        Inherits Global.System.Data.TypedTableBase(Of Tax_BandingsRow)
        
        ''' <summary>
        ''' Cached reference to the ID column. It is filled by InitClass for a new table and by
        ''' InitVars after deserialization or cloning; until one of those runs it is Nothing.
        ''' </summary>
        Private columnTaxBandingID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Cached reference to the "Up to" column, a Decimal per band. Nothing in the table's
        ''' schema restricts it or makes it required.
        ''' </summary>
        Private columnUp_to As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Cached reference to the "Tax Rate" column, stored as Integer. Fractional rates cannot be
        ''' held here.
        ''' </summary>
        Private columnTax_Rate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' InitClass runs between BeginInit and EndInit, so the table is in initialization mode
        ''' while its columns and key are built. The table name is set first and matches the name
        ''' the dataset uses for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Tax Bandings"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table that belongs to a dataset.
        ''' table.DataSet must not be Nothing, because it is dereferenced here. CaseSensitive,
        ''' Locale and Namespace are copied only when they differ from the dataset's values, so
        ''' settings inherited from the dataset stay inherited. No columns or rows are copied, and
        ''' neither InitClass nor InitVars runs, so the column fields stay Nothing until InitVars is
        ''' called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names rather than as objects.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from the serialized data. InitVars then
            ' points the cached fields at those restored columns by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property TaxBandingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxBandingID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property Up_toColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUp_to
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property Tax_RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax_Rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows that are marked Deleted but whose deletion has not yet
                ' been accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Tax_BandingsRow
            Get
                ' An index outside 0 to Count - 1 throws from the Rows indexer.
                Return CType(Me.Rows(index),Tax_BandingsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event Tax_BandingsRowChanging As Tax_BandingsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event Tax_BandingsRowChanged As Tax_BandingsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event Tax_BandingsRowDeleting As Tax_BandingsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event Tax_BandingsRowDeleted As Tax_BandingsRowChangeEventHandler
        
        ''' <summary>
        ''' Only rows from this table's NewTax_BandingsRow should be passed here. Adding a row that
        ''' already belongs to a table throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overloads Sub AddTax_BandingsRow(ByVal row As Tax_BandingsRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row in one call. Example on an empty table: AddTax_BandingsRow(1000D,
        ''' 20) stores Up to = 1000 and Tax Rate = 20, and leaves the ID to auto-numbering, so the
        ''' row's TaxBandingID is -1; the next call gets -2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overloads Function AddTax_BandingsRow(ByVal Up_to As Decimal, ByVal Tax_Rate As Integer) As Tax_BandingsRow
            Dim rowTax_BandingsRow As Tax_BandingsRow = CType(Me.NewRow,Tax_BandingsRow)
            ' Nothing in the ID slot leaves that column unassigned, so its auto-increment value is
            ' kept and the read-only rule is not hit. Slots follow the column order set in
            ' InitClass.
            Dim columnValuesArray() As Object = New Object() {Nothing, Up_to, Tax_Rate}
            rowTax_BandingsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTax_BandingsRow)
            Return rowTax_BandingsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function FindByTaxBandingID(ByVal TaxBandingID As Long) As Tax_BandingsRow
            ' Rows.Find uses the primary key set in InitClass and returns Nothing when no row has
            ' that ID. For example, FindByTaxBandingID(-1) returns the first row added in memory.
            Return CType(Me.Rows.Find(New Object() {TaxBandingID}),Tax_BandingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone obtains a typed instance from CreateInstance and copies the schema
            ' into it. InitVars then points the clone's fields at the columns the clone actually
            ' holds, so they do not refer to the original table's columns.
            Dim cln As Tax_BandingsDataTable = CType(MyBase.Clone,Tax_BandingsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base table calls this whenever it needs a blank instance of the same type, for
            ' example during Clone.
            Return New Tax_BandingsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Friend Sub InitVars()
            ' Lookups are by exact column name, including the spaces in "Up to" and "Tax Rate". A
            ' name that does not match InitClass leaves its field Nothing.
            Me.columnTaxBandingID = MyBase.Columns("TaxBandingID")
            Me.columnUp_to = MyBase.Columns("Up to")
            Me.columnTax_Rate = MyBase.Columns("Tax Rate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in the order ID, "Up to", "Tax Rate", the same order
            ' AddTax_BandingsRow fills its value array in.
            Me.columnTaxBandingID = New Global.System.Data.DataColumn("TaxBandingID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxBandingID)
            Me.columnUp_to = New Global.System.Data.DataColumn("Up to", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUp_to)
            Me.columnTax_Rate = New Global.System.Data.DataColumn("Tax Rate", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax_Rate)
            ' The final True argument makes TaxBandingID the primary key, which FindByTaxBandingID
            ' relies on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTaxBandingID}, true))
            Me.columnTaxBandingID.AutoIncrement = true
            ' With a seed of -1 and a step of -1, IDs assigned in memory run -1, -2, -3, and so
            ' on.
            Me.columnTaxBandingID.AutoIncrementSeed = -1
            Me.columnTaxBandingID.AutoIncrementStep = -1
            Me.columnTaxBandingID.AllowDBNull = false
            ' Once a row is added, its ID cannot be changed through normal assignment.
            Me.columnTaxBandingID.ReadOnly = true
            Me.columnTaxBandingID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function NewTax_BandingsRow() As Tax_BandingsRow
            ' Returns a detached typed row; it joins the table only through AddTax_BandingsRow or
            ' Rows.Add.
            Return CType(Me.NewRow,Tax_BandingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates, whether through NewRow or during a load, comes from
            ' here, so the casts in the typed members are valid.
            Return New Tax_BandingsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Tax_BandingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base event fires first, then the typed event with the same row and action.
            MyBase.OnRowChanged(e)
            RaiseEvent Tax_BandingsRowChanged(Me, New Tax_BandingsRowChangeEvent(CType(e.Row,Tax_BandingsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Runs before the change is applied. A handler exception stops the operation and
            ' reaches the caller.
            RaiseEvent Tax_BandingsRowChanging(Me, New Tax_BandingsRowChangeEvent(CType(e.Row,Tax_BandingsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' Handlers receive the deleted row, whose current values may not be readable; its
            ' original version still holds the values.
            RaiseEvent Tax_BandingsRowDeleted(Me, New Tax_BandingsRowChangeEvent(CType(e.Row,Tax_BandingsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Tax_BandingsRowDeleting(Me, New Tax_BandingsRowChangeEvent(CType(e.Row,Tax_BandingsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub RemoveTax_BandingsRow(ByVal row As Tax_BandingsRow)
            ' Removes the row at once, rather than marking it Deleted, so no record of the removal
            ' is kept for change tracking.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same schema export as the invoice-description table, except that tableTypeName is fixed
        ''' to this class's name. The XmlSchemaProviderAttribute on this class names this method.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As AccountsDataSet = New AccountsDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Tax_BandingsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The comparison below runs only when xs already holds schemas for the dataset's
            ' target namespace; otherwise the schema is added straight away.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The empty loop advances both streams while their bytes agree, and
                            ' stops at the first difference or when s1 is exhausted.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is taken as a match, so the existing schema
                            ' is kept and nothing is added.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both memory streams are closed however the Try block exits.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' No matching schema was found, so the dataset schema is registered before the type is
            ' returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TitlesDataTable
        Inherits Global.System.Data.TypedTableBase(Of TitlesRow)
        
        ''' <summary>
        ''' Cached reference to the TitleID key column, filled by InitClass or InitVars.
        ''' </summary>
        Private columnTitleID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Cached reference to the Title text column, which is limited to 30 characters in
        ''' InitClass.
        ''' </summary>
        Private columnTitle As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub New()
            ' Same build sequence as the tax-bandings table: the name is set, then InitClass runs
            ' inside the BeginInit/EndInit bracket.
            MyBase.New
            Me.TableName = "Titles"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The columns come back from the serialized data. InitVars rebinds the fields to them
            ' by the names "TitleID" and "Title".
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property TitleIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitleID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Includes rows marked Deleted until their deletion is accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TitlesRow
            Get
                ' Throws for an index outside the row range; the cast relies on NewRowFromBuilder.
                Return CType(Me.Rows(index),TitlesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event TitlesRowChanging As TitlesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event TitlesRowChanged As TitlesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event TitlesRowDeleting As TitlesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event TitlesRowDeleted As TitlesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overloads Sub AddTitlesRow(ByVal row As TitlesRow)
            ' The row must be detached and must come from this table's NewTitlesRow.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Example: AddTitlesRow("Dr") on an empty table adds a row with TitleID -1 and Title "Dr".
        ''' A title over 30 characters is rejected when the value array is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overloads Function AddTitlesRow(ByVal Title As String) As TitlesRow
            Dim rowTitlesRow As TitlesRow = CType(Me.NewRow,TitlesRow)
            ' The Nothing slot keeps the auto-increment ID; the slot order matches InitClass.
            Dim columnValuesArray() As Object = New Object() {Nothing, Title}
            rowTitlesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTitlesRow)
            Return rowTitlesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function FindByTitleID(ByVal TitleID As Long) As TitlesRow
            ' Returns Nothing when no row carries the ID. It works only because InitClass made
            ' TitleID the primary key.
            Return CType(Me.Rows.Find(New Object() {TitleID}),TitlesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' After the base Clone fills the new instance, InitVars points the clone's fields at
            ' its own columns.
            Dim cln As TitlesDataTable = CType(MyBase.Clone,TitlesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Used by the base table to create blank typed instances, such as during Clone.
            Return New TitlesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Friend Sub InitVars()
            ' A name that does not match exactly leaves its field Nothing; these strings must
            ' equal the ones used in InitClass.
            Me.columnTitleID = MyBase.Columns("TitleID")
            Me.columnTitle = MyBase.Columns("Title")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Private Sub InitClass()
            ' Column order here (TitleID, then Title) defines the ItemArray layout used by
            ' AddTitlesRow.
            Me.columnTitleID = New Global.System.Data.DataColumn("TitleID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitleID)
            Me.columnTitle = New Global.System.Data.DataColumn("Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle)
            ' The final True argument marks TitleID as the primary key, so FindByTitleID can use
            ' Rows.Find.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTitleID}, true))
            Me.columnTitleID.AutoIncrement = true
            ' IDs given out in memory are negative, starting at -1 and stepping down by one for
            ' each added row.
            Me.columnTitleID.AutoIncrementSeed = -1
            Me.columnTitleID.AutoIncrementStep = -1
            Me.columnTitleID.AllowDBNull = false
            ' The read-only setting stops a row's key from being changed once the row is in the
            ' table.
            Me.columnTitleID.ReadOnly = true
            Me.columnTitleID.Unique = true
            ' Assigning a Title longer than 30 characters throws instead of truncating the value.
            Me.columnTitle.MaxLength = 30
        End Sub
        
    End Class
    
End Class
