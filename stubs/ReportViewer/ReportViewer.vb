' A plain stand-in for Microsoft.Reporting.WinForms under Mono that shows a report's data in a read-only grid.
' ReportViewer: a control holding a LocalReport; RefreshReport reads the embedded .rdlc, takes the fields of the
' data set named as each data source, and lists that source's rows in those columns in a read-only DataGridView.
Imports System.ComponentModel
Imports System.Data
Imports System.Windows.Forms

Namespace Microsoft.Reporting.WinForms

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly _localReport As New LocalReport()
        Private ReadOnly _grid As DataGridView

        Public Sub New()
            _grid = New DataGridView()
            _grid.Name = "ReportGrid"
            _grid.Dock = DockStyle.Fill
            _grid.ReadOnly = True
            _grid.AllowUserToAddRows = False
            _grid.AllowUserToDeleteRows = False
            _grid.AllowUserToResizeRows = False
            _grid.RowHeadersVisible = False
            _grid.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            _grid.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            Me.Controls.Add(_grid)
        End Sub

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property LocalReport As LocalReport
            Get
                Return _localReport
            End Get
        End Property

        ''' <summary>The read-only grid that shows the report's rows (also in Controls, named "ReportGrid").</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property Grid As DataGridView
            Get
                Return _grid
            End Get
        End Property

        ''' <summary>Reads the report and shows the current rows of its data sources (again on each call).</summary>
        Public Sub RefreshReport()
            Dim definition = _localReport.LoadDefinition()
            _grid.SuspendLayout()
            Try
                _grid.Rows.Clear()
                _grid.Columns.Clear()
                ' The grid is filled directly, not bound, so it works without a form or a BindingContext.
                For Each source As ReportDataSource In _localReport.DataSources
                    If source Is Nothing OrElse String.IsNullOrEmpty(source.Name) Then Continue For
                    Dim fields = LocalReport.ReadFields(definition, source.Name)
                    If fields Is Nothing Then Continue For
                    For Each field In fields
                        If Not _grid.Columns.Contains(field.Key) Then
                            Dim column As New DataGridViewTextBoxColumn()
                            column.Name = field.Key
                            column.HeaderText = field.Key
                            column.ReadOnly = True
                            column.SortMode = DataGridViewColumnSortMode.NotSortable
                            _grid.Columns.Add(column)
                        End If
                    Next
                    For Each record As Object In Records(source.Value)
                        If TypeOf record Is DataRow AndAlso
                           (CType(record, DataRow).RowState = DataRowState.Deleted OrElse
                            CType(record, DataRow).RowState = DataRowState.Detached) Then Continue For
                        Dim values(_grid.Columns.Count - 1) As Object
                        For Each field In fields
                            values(_grid.Columns(field.Key).Index) = ValueOf(record, field.Value)
                        Next
                        _grid.Rows.Add(values)
                    Next
                Next
            Finally
                _grid.ResumeLayout()
            End Try
        End Sub

        ' The rows of a BindingSource, DataTable, DataView, DataSet (its first table) or other list.
        Private Shared Function Records(ByVal value As Object) As IEnumerable
            If value Is Nothing Then Return New Object() {}
            If TypeOf value Is BindingSource Then Return DirectCast(value, BindingSource).List
            If TypeOf value Is DataTable Then Return DirectCast(value, DataTable).DefaultView
            If TypeOf value Is DataSet Then
                Dim ds As DataSet = DirectCast(value, DataSet)
                If ds.Tables.Count = 0 Then Return New Object() {}
                Return ds.Tables(0).DefaultView
            End If
            If TypeOf value Is IListSource Then Return DirectCast(value, IListSource).GetList()
            If TypeOf value Is IEnumerable Then Return DirectCast(value, IEnumerable)
            Return New Object() {value}
        End Function

        ' The value of one column (DataField) of one record, or DBNull when it has none.
        Private Shared Function ValueOf(ByVal record As Object, ByVal dataField As String) As Object
            If record Is Nothing OrElse String.IsNullOrEmpty(dataField) Then Return DBNull.Value
            If TypeOf record Is DataRowView Then
                Dim view As DataRowView = DirectCast(record, DataRowView)
                If view.DataView.Table.Columns.Contains(dataField) Then Return view(dataField)
                Return DBNull.Value
            End If
            If TypeOf record Is DataRow Then
                Dim row As DataRow = DirectCast(record, DataRow)
                If row.Table.Columns.Contains(dataField) Then Return row(dataField)
                Return DBNull.Value
            End If
            Dim prop As PropertyDescriptor = TypeDescriptor.GetProperties(record).Find(dataField, True)
            If prop Is Nothing Then Return DBNull.Value
            Dim result As Object = prop.GetValue(record)
            If result Is Nothing Then Return DBNull.Value
            Return result
        End Function

    End Class

End Namespace
