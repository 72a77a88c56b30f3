' Defines part of the AccountsDataSet container: an invoices table, a one-column yes/no lookup
' table, and typed rows for categories and company details. Each table creates its columns once in
' InitClass and rebinds its cached column fields by name in InitVars, which must run on any path
' that produces columns without InitClass, such as cloning or deserialization. Tables hand out
' their own row class through NewRowFromBuilder, and each row reads and writes its values through
' the column fields its owning table caches. Event overrides turn each base row notification into
' a typed event carrying the typed row. GetTypedTableSchema supplies the XML schema type for
' serialization and adds the dataset schema to the caller's set unless a byte-identical copy is
' already registered.
Imports System.Xml.Schema

Partial Class AccountsDataSet
  Inherits DataSet

  Partial Public Class InvoicesDataTable
    Inherits TypedTableBase(Of InvoicesRow)

    ''' <summary>
    ''' Looks up each column field again by its exact column name, including the names that contain
    ''' spaces. A name that does not match leaves its field Nothing, and the typed accessors that
    ''' use it then fail. Needed wherever the columns already exist but InitClass did not run.
    ''' </summary>
    <DebuggerNonUserCodeAttribute()> _
    Friend Sub InitVars()
      Me.columnInvoiceID = MyBase.Columns("InvoiceID")
      Me.columnCustomerID = MyBase.Columns("CustomerID")
      Me.columnInvoice_Date = MyBase.Columns("Invoice Date")
      Me.columnInvoice_Amount = MyBase.Columns("Invoice Amount")
      Me.columnVAT = MyBase.Columns("VAT")
      Me.columnDue_Date = MyBase.Columns("Due Date")
      Me.columnDate_Paid = MyBase.Columns("Date Paid")
      Me.columnPaid = MyBase.Columns("Paid")
      Me.columnOrder_Number = MyBase.Columns("Order Number")
      Me.columnInvoice_Description = MyBase.Columns("Invoice Description")
      Me.columnSumTotal = MyBase.Columns("SumTotal")
      Me.columnVATTotal = MyBase.Columns("VATTotal")
    End Sub

    ''' <summary>
    ''' Creates twelve columns in this order, so ItemArray positions follow it: InvoiceID is index 0
    ''' and VATTotal is index 11. Reordering these Add calls shifts every positional value.
    ''' </summary>
    <DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
      Me.columnInvoiceID = New DataColumn("InvoiceID", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnInvoiceID)
      Me.columnCustomerID = New DataColumn("CustomerID", GetType(String), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnCustomerID)
      Me.columnInvoice_Date = New DataColumn("Invoice Date", GetType(Date), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnInvoice_Date)
      Me.columnInvoice_Amount = New DataColumn("Invoice Amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnInvoice_Amount)
      Me.columnVAT = New DataColumn("VAT", GetType(Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnVAT)
      Me.columnDue_Date = New DataColumn("Due Date", GetType(Date), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnDue_Date)
      Me.columnDate_Paid = New DataColumn("Date Paid", GetType(Date), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnDate_Paid)
      Me.columnPaid = New DataColumn("Paid", GetType(String), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnPaid)
      Me.columnOrder_Number = New DataColumn("Order Number", GetType(String), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnOrder_Number)
      Me.columnInvoice_Description = New DataColumn("Invoice Description", GetType(String), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnInvoice_Description)
      Me.columnSumTotal = New DataColumn("SumTotal", GetType(Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnSumTotal)
      Me.columnVATTotal = New DataColumn("VATTotal", GetType(Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnVATTotal)
      ' Unique constraint on InvoiceID, and the True argument makes it the primary key. Adding a
      ' row whose InvoiceID is already present throws ConstraintException.
      Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnInvoiceID}, True))
      ' With seed -1 and step -1, rows created locally get IDs -1, -2, -3 and so on. This keeps
      ' them apart from any positive key values already in the table.
      Me.columnInvoiceID.AutoIncrement = True
      Me.columnInvoiceID.AutoIncrementSeed = -1
      Me.columnInvoiceID.AutoIncrementStep = -1
      Me.columnInvoiceID.AllowDBNull = False
      ' ReadOnly stops code from changing the ID once the row is in the table. The value comes
      ' from the auto-increment counter.
      Me.columnInvoiceID.ReadOnly = True
      Me.columnInvoiceID.Unique = True
      ' MaxLength limits for the string columns. Assigning a longer string throws
      ' ArgumentException at assignment time.
      Me.columnCustomerID.MaxLength = 50
      ' Three characters is the same limit as the YesNo lookup column, enough for values such as
      ' Yes or No.
      Me.columnPaid.MaxLength = 3
      Me.columnOrder_Number.MaxLength = 100
      Me.columnInvoice_Description.MaxLength = 100
      ' The two total columns are read-only, so code cannot assign them once a row belongs to the
      ' table.
      Me.columnSumTotal.ReadOnly = True
      Me.columnVATTotal.ReadOnly = True
    End Sub

    ''' <summary>
    ''' Returns a detached row with column defaults, and InvoiceID already holds the next negative
    ''' value. The row joins the table only when it is added to Rows. The cast holds because
    ''' NewRowFromBuilder builds InvoicesRow.
    ''' </summary>
    <DebuggerNonUserCodeAttribute()> _
    Public Function NewInvoicesRow() As InvoicesRow
      Return CType(Me.NewRow, InvoicesRow)
    End Function

    ''' <summary>
    ''' The base NewRow calls this. Returning the typed row here is what makes the casts in
    ''' NewInvoicesRow and in the event overrides succeed.
    ''' </summary>
    <DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New InvoicesRow(builder)
    End Function

    ''' <summary>
    ''' Tells the base table which row class to expect, so row arrays it creates internally are
    ''' typed as InvoicesRow.
    ''' </summary>
    <DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(InvoicesRow)
    End Function

    ''' <summary>
    ''' The base notification runs first. The typed event fires only when InvoicesRowChangedEvent,
    ''' the event's handler field, is not Nothing, meaning at least one handler is attached.
    ''' </summary>
    <DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
      MyBase.OnRowChanged(e)
      If (Not (Me.InvoicesRowChangedEvent) Is Nothing) Then
        RaiseEvent InvoicesRowChanged(Me, New InvoicesRowChangeEvent(CType(e.Row, InvoicesRow), e.Action))
      End If
    End Sub

    ''' <summary>
    ''' Raised before the change is applied, so an exception thrown by a handler propagates and the
    ''' edit does not take place.
    ''' </summary>
    <DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
      MyBase.OnRowChanging(e)
      If (Not (Me.InvoicesRowChangingEvent) Is Nothing) Then
        RaiseEvent InvoicesRowChanging(Me, New InvoicesRowChangeEvent(CType(e.Row, InvoicesRow), e.Action))
      End If
    End Sub

    ''' <summary>
    ''' Fires after a row is marked deleted. Only RowState can be read safely on such a row, because
    ''' its current values are no longer available.
    ''' </summary>
    <DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
      MyBase.OnRowDeleted(e)
      If (Not (Me.InvoicesRowDeletedEvent) Is Nothing) Then
        RaiseEvent InvoicesRowDeleted(Me, New InvoicesRowChangeEvent(CType(e.Row, InvoicesRow), e.Action))
      End If
    End Sub

    ''' <summary>
    ''' Fires before the delete completes, so a handler can still read the row's current values
    ''' here.
    ''' </summary>
    <DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
      MyBase.OnRowDeleting(e)
      If (Not (Me.InvoicesRowDeletingEvent) Is Nothing) Then
        RaiseEvent InvoicesRowDeleting(Me, New InvoicesRowChangeEvent(CType(e.Row, InvoicesRow), e.Action))
      End If
    End Sub

    ''' <summary>
    ''' Rows.Remove detaches the row entirely rather than leaving it in the Deleted state, so no
    ''' pending delete stays recorded in the table.
    ''' </summary>
    <DebuggerNonUserCodeAttribute()> _
    Public Sub RemoveInvoicesRow(ByVal row As InvoicesRow)
      Me.Rows.Remove(row)
    End Sub

    ''' <summary>
    ''' Builds the complex type used when this table is serialized on its own. It is a sequence of
    ''' any number of XML Schema elements followed by one diffgram element, plus fixed attributes
    ''' giving the dataset namespace and the table class name.
    ''' </summary>
    <DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
      Dim type As XmlSchemaComplexType = New XmlSchemaComplexType
      Dim sequence As XmlSchemaSequence = New XmlSchemaSequence
      ' A new dataset instance is created only to read its Namespace and its serializable schema.
      Dim ds As AccountsDataSet = New AccountsDataSet
      Dim any1 As XmlSchemaAny = New XmlSchemaAny
      any1.Namespace = "http://www.w3.org/2001/XMLSchema"
      ' MinOccurs 0 with MaxOccurs Decimal.MaxValue means zero or more elements, with no upper
      ' bound.
      any1.MinOccurs = New Decimal(0)
      any1.MaxOccurs = Decimal.MaxValue
      any1.ProcessContents = XmlSchemaContentProcessing.Lax
      sequence.Items.Add(any1)
      Dim any2 As XmlSchemaAny = New XmlSchemaAny
      any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
      ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram element.
      any2.MinOccurs = New Decimal(1)
      any2.ProcessContents = XmlSchemaContentProcessing.Lax
      sequence.Items.Add(any2)
      Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute
      attribute1.Name = "namespace"
      attribute1.FixedValue = ds.Namespace
      type.Attributes.Add(attribute1)
      Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute
      attribute2.Name = "tableTypeName"
      attribute2.FixedValue = "InvoicesDataTable"
      type.Attributes.Add(attribute2)
      type.Particle = sequence
      ' The dataset schema is added to the set at the end unless an identical one is already
      ' registered under the same target namespace.
      Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
      ' The byte comparison is needed only when the set already holds schemas for this namespace.
      ' Otherwise the code skips straight to adding.
      If xs.Contains(dsSchema.TargetNamespace) Then
        Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
        Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
        Try
          Dim schema As XmlSchema = Nothing
          ' The dataset schema is serialized once into s1. Each candidate from the set is written
          ' into s2 and compared with it.
          dsSchema.Write(s1)
          Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
          Do While schemas.MoveNext
            schema = CType(schemas.Current, XmlSchema)
            ' Truncating s2 before each write makes every candidate start from an empty stream
            ' instead of being appended to the previous one.
            s2.SetLength(0)
            schema.Write(s2)
            ' Streams of different length cannot match, so the byte loop runs only when the
            ' lengths are equal.
            If (s1.Length = s2.Length) Then
              s1.Position = 0
              s2.Position = 0

              ' Reads both streams in step and stops at the first differing byte or at the end of
              ' s1. Example: two 500-byte schemas that differ at zero-based index 120 stop with
              ' s1.Position at 121, not 500.
              Do While ((s1.Position <> s1.Length) _
                          AndAlso (s1.ReadByte = s2.ReadByte))


              Loop
              ' Reaching the end of s1 means every byte matched. An identical schema is already
              ' present, so the type is returned without adding a duplicate.
              If (s1.Position = s1.Length) Then
                Return type
              End If
            End If

          Loop
        Finally
          ' The Finally block closes both streams on every exit, including the early Return inside
          ' the loop.
          If (Not (s1) Is Nothing) Then
            s1.Close()
          End If
          If (Not (s2) Is Nothing) Then
            s2.Close()
          End If
        End Try
      End If
      ' Reached when the namespace is absent or no candidate matched byte for byte.
      xs.Add(dsSchema)
      Return type
    End Function

    Private Sub InvoicesDataTable_InvoicesRowChanging(ByVal sender As System.Object, ByVal e As InvoicesRowChangeEvent) Handles Me.InvoicesRowChanging

    End Sub

  End Class

  '''<summary>
  '''Represents the strongly named DataTable class.
  '''</summary>
  <Global.System.Serializable(), _
   Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"), _
   Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
  Public Class YesNoDataTable
    Inherits Global.System.Data.TypedTableBase(Of YesNoRow)

    ''' <summary>
    ''' Cached reference to the table's only column. InitClass sets it on construction and InitVars
    ''' sets it after cloning or deserialization.
    ''' </summary>
    Private columnYesNo As Global.System.Data.DataColumn

    ''' <summary>
    ''' BeginInit and EndInit put the table in initialization mode while InitClass adds and
    ''' configures the column.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
      MyBase.New()
      Me.TableName = "YesNo"
      Me.BeginInit()
      Me.InitClass()
      Me.EndInit()
    End Sub

    ''' <summary>
    ''' Copies table-level settings from an existing table without creating any columns.
    ''' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
    ''' dataset's values, so otherwise this table keeps following its dataset. table.DataSet must
    ''' not be Nothing, or these comparisons throw NullReferenceException.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Sub New(ByVal table As Global.System.Data.DataTable)
      MyBase.New()
      Me.TableName = table.TableName
      If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
        Me.CaseSensitive = table.CaseSensitive
      End If
      ' Locales are compared by their culture names through ToString, not by object reference.
      If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
        Me.Locale = table.Locale
      End If
      If (table.Namespace <> table.DataSet.Namespace) Then
        Me.Namespace = table.Namespace
      End If
      Me.Prefix = table.Prefix
      Me.MinimumCapacity = table.MinimumCapacity
    End Sub

    ''' <summary>
    ''' Deserialization constructor. The base restores the columns from the serialized data, so only
    ''' the cached field needs to be rebound.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
      MyBase.New(info, context)
      Me.InitVars()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property YesNoColumn() As Global.System.Data.DataColumn
      Get
        Return Me.columnYesNo
      End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Count() As Integer
      Get
        Return Me.Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' The index must be between 0 and Count - 1. Rows throws for any other value, and the cast
    ''' holds because NewRowFromBuilder creates YesNoRow.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Default ReadOnly Property Item(ByVal index As Integer) As YesNoRow
      Get
        Return CType(Me.Rows(index), YesNoRow)
      End Get
    End Property

    Public Event YesNoRowChanging As YesNoRowChangeEventHandler

    Public Event YesNoRowChanged As YesNoRowChangeEventHandler

    Public Event YesNoRowDeleting As YesNoRowChangeEventHandler

    Public Event YesNoRowDeleted As YesNoRowChangeEventHandler

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overloads Sub AddYesNoRow(ByVal row As YesNoRow)
      Me.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' ItemArray fills columns by position, so this one-element array sets YesNo. A string longer
    ''' than 3 characters fails the MaxLength check before the row is added.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overloads Function AddYesNoRow(ByVal YesNo As String) As YesNoRow
      Dim rowYesNoRow As YesNoRow = CType(Me.NewRow, YesNoRow)
      Dim columnValuesArray() As Object = New Object() {YesNo}
      rowYesNoRow.ItemArray = columnValuesArray
      Me.Rows.Add(rowYesNoRow)
      Return rowYesNoRow
    End Function

    ''' <summary>
    ''' The base Clone builds the copy through CreateInstance. InitVars then rebinds the clone's
    ''' field to its own YesNo column so it does not refer to this table's column.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataTable
      Dim cln As YesNoDataTable = CType(MyBase.Clone, YesNoDataTable)
      cln.InitVars()
      Return cln
    End Function

    ''' <summary>
    ''' Makes the base Clone produce a YesNoDataTable rather than a plain DataTable, which the cast
    ''' in Clone relies on.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
      Return New YesNoDataTable()
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Sub InitVars()
      Me.columnYesNo = MyBase.Columns("YesNo")
    End Sub

    ''' <summary>
    ''' One string column limited to 3 characters. It has no key or uniqueness constraint, so
    ''' duplicate values are allowed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
      Me.columnYesNo = New Global.System.Data.DataColumn("YesNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnYesNo)
      Me.columnYesNo.MaxLength = 3
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Function NewYesNoRow() As YesNoRow
      Return CType(Me.NewRow, YesNoRow)
    End Function

    ''' <summary>
    ''' Every row that NewRow creates for this table is a YesNoRow, which the casts in Item,
    ''' AddYesNoRow and the event overrides depend on.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
      Return New YesNoRow(builder)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetRowType() As Global.System.Type
      Return GetType(YesNoRow)
    End Function

    ''' <summary>
    ''' The four event overrides follow the same pattern: the base notification runs first, then the
    ''' typed event is raised only when handlers are attached.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
      MyBase.OnRowChanged(e)
      If (Not (Me.YesNoRowChangedEvent) Is Nothing) Then
        RaiseEvent YesNoRowChanged(Me, New YesNoRowChangeEvent(CType(e.Row, YesNoRow), e.Action))
      End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
      MyBase.OnRowChanging(e)
      If (Not (Me.YesNoRowChangingEvent) Is Nothing) Then
        RaiseEvent YesNoRowChanging(Me, New YesNoRowChangeEvent(CType(e.Row, YesNoRow), e.Action))
      End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
      MyBase.OnRowDeleted(e)
      If (Not (Me.YesNoRowDeletedEvent) Is Nothing) Then
        RaiseEvent YesNoRowDeleted(Me, New YesNoRowChangeEvent(CType(e.Row, YesNoRow), e.Action))
      End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
      MyBase.OnRowDeleting(e)
      If (Not (Me.YesNoRowDeletingEvent) Is Nothing) Then
        RaiseEvent YesNoRowDeleting(Me, New YesNoRowChangeEvent(CType(e.Row, YesNoRow), e.Action))
      End If
    End Sub

    ''' <summary>
    ''' Detaches the row outright, so it leaves no Deleted entry behind.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub RemoveYesNoRow(ByVal row As YesNoRow)
      Me.Rows.Remove(row)
    End Sub

    ''' <summary>
    ''' Same construction and duplicate-schema check as the invoices table. The only difference is
    ''' the fixed tableTypeName value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
      attribute2.FixedValue = "YesNoDataTable"
      type.Attributes.Add(attribute2)
      type.Particle = sequence
      Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
      If xs.Contains(dsSchema.TargetNamespace) Then
        Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Try
          Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
          dsSchema.Write(s1)
          Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
          Do While schemas.MoveNext
            schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
            ' Cleared for each candidate so earlier bytes cannot affect the next comparison.
            s2.SetLength(0)
            schema.Write(s2)
            If (s1.Length = s2.Length) Then
              s1.Position = 0
              s2.Position = 0

              Do While ((s1.Position <> s1.Length) _
                          AndAlso (s1.ReadByte = s2.ReadByte))


              Loop
              ' All bytes matched, so the set already holds this exact schema.
              If (s1.Position = s1.Length) Then
                Return type
              End If
            End If

          Loop
        Finally
          If (Not (s1) Is Nothing) Then
            s1.Close()
          End If
          If (Not (s2) Is Nothing) Then
            s2.Close()
          End If
        End Try
      End If
      xs.Add(dsSchema)
      Return type
    End Function
  End Class

  '''<summary>
  '''Represents strongly named DataRow class.
  '''</summary>
  <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
  Public Class CategoryRow
    Inherits Global.System.Data.DataRow

    ''' <summary>
    ''' The owning table, captured at construction so every property reaches its column objects
    ''' without a lookup by name.
    ''' </summary>
    Private tableCategory As CategoryDataTable

    ''' <summary>
    ''' The cast assumes the builder comes from a CategoryDataTable. A builder from any other table
    ''' type makes it throw InvalidCastException.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
      MyBase.New(rb)
      Me.tableCategory = CType(Me.Table, CategoryDataTable)
    End Sub

    ''' <summary>
    ''' Reading a DBNull CategoryID makes CType throw InvalidCastException, because this getter has
    ''' no null check.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property CategoryID() As Long
      Get
        Return CType(Me(Me.tableCategory.CategoryIDColumn), Long)
      End Get
      Set(ByVal value As Long)
        Me(Me.tableCategory.CategoryIDColumn) = value
      End Set
    End Property

    ''' <summary>
    ''' DBNull cannot be cast to String, so the InvalidCastException is rethrown as
    ''' StrongTypingException naming the column. Call IsCategory_NameNull first to avoid it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Category_Name() As String
      Get
        Try
          Return CType(Me(Me.tableCategory.Category_NameColumn), String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'Category Name' in table 'Category' is DBNull.", e)
        End Try
      End Get
      Set(ByVal value As String)
        Me(Me.tableCategory.Category_NameColumn) = value
      End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Function IsCategory_NameNull() As Boolean
      Return Me.IsNull(Me.tableCategory.Category_NameColumn)
    End Function

    ''' <summary>
    ''' Stores DBNull, which is the value IsCategory_NameNull tests for.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub SetCategory_NameNull()
      Me(Me.tableCategory.Category_NameColumn) = Global.System.Convert.DBNull
    End Sub
  End Class

  '''<summary>
  '''Represents strongly named DataRow class.
  '''</summary>
  <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
  Partial Public Class CompanyRow
    Inherits Global.System.Data.DataRow

    ''' <summary>
    ''' Captures the owning table so the properties below read their columns through tableCompany.
    ''' The cast throws InvalidCastException if the builder comes from a different table type.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
      MyBase.New(rb)
      Me.tableCompany = CType(Me.Table, CompanyDataTable)
    End Sub

    ''' <summary>
    ''' This getter has no DBNull guard, so a null Company Name reaches the caller as a plain
    ''' InvalidCastException.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Company_Name() As String
      Get
        Return CType(Me(Me.tableCompany.Company_NameColumn), String)
      End Get
      Set(ByVal value As String)
        Me(Me.tableCompany.Company_NameColumn) = value
      End Set
    End Property

    ''' <summary>
    ''' Address 1 through Mobile share one pattern: reading DBNull raises StrongTypingException
    ''' naming the column and the table, with the cast error as the inner exception.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Address_1() As String
      Get
        Try
          Return CType(Me(Me.tableCompany.Address_1Column), String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'Address 1' in table 'Company' is DBNull.", e)
        End Try
      End Get
      Set(ByVal value As String)
        Me(Me.tableCompany.Address_1Column) = value
      End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Address_2() As String
      Get
        Try
          Return CType(Me(Me.tableCompany.Address_2Column), String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'Address 2' in table 'Company' is DBNull.", e)
        End Try
      End Get
      Set(ByVal value As String)
        Me(Me.tableCompany.Address_2Column) = value
      End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Address_3() As String
      Get
        Try
          Return CType(Me(Me.tableCompany.Address_3Column), String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'Address 3' in table 'Company' is DBNull.", e)
        End Try
      End Get
      Set(ByVal value As String)
        Me(Me.tableCompany.Address_3Column) = value
      End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Address_4() As String
      Get
        Try
          Return CType(Me(Me.tableCompany.Address_4Column), String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'Address 4' in table 'Company' is DBNull.", e)
        End Try
      End Get
      Set(ByVal value As String)
        Me(Me.tableCompany.Address_4Column) = value
      End Set
    End Property

    ''' <summary>
    ''' Post Code is held as a string, so leading zeros and spaces are kept exactly as stored.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Post_Code() As String
      Get
        Try
          Return CType(Me(Me.tableCompany.Post_CodeColumn), String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'Post Code' in table 'Company' is DBNull.", e)
        End Try
      End Get
      Set(ByVal value As String)
        Me(Me.tableCompany.Post_CodeColumn) = value
      End Set
    End Property

    ''' <summary>
    ''' Phone, Fax and Mobile are plain strings. No format is checked on read or write.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Phone() As String
      Get
        Try
          Return CType(Me(Me.tableCompany.PhoneColumn), String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'Phone' in table 'Company' is DBNull.", e)
        End Try
      End Get
      Set(ByVal value As String)
        Me(Me.tableCompany.PhoneColumn) = value
      End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Fax() As String
      Get
        Try
          Return CType(Me(Me.tableCompany.FaxColumn), String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'Fax' in table 'Company' is DBNull.", e)
        End Try
      End Get
      Set(ByVal value As String)
        Me(Me.tableCompany.FaxColumn) = value
      End Set
    End Property

    ''' <summary>
    ''' Setters assign the value directly, so any column constraints defined on the table apply when
    ''' the value is set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property Mobile() As String
      Get
        Try
          Return CType(Me(Me.tableCompany.MobileColumn), String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'Mobile' in table 'Company' is DBNull.", e)
        End Try
      End Get
      Set(ByVal value As String)
        Me(Me.tableCompany.MobileColumn) = value
      End Set
    End Property
  End Class

End Class
