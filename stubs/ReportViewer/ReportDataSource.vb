' A plain stand-in for Microsoft.Reporting.WinForms under Mono that shows a report's data in a read-only grid.
' ReportDataSource: a named source of rows (a BindingSource, DataTable, DataView or list of rows) for a report's data set.
Namespace Microsoft.Reporting.WinForms

    Public Class ReportDataSource

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            Me.Name = name
            Me.Value = value
        End Sub

        ''' <summary>The name of the report's data set (the RDL DataSet Name) this source fills.</summary>
        Public Property Name As String

        ''' <summary>The rows: a BindingSource, DataTable, DataView or an IEnumerable of DataRowView or DataRow.</summary>
        Public Property Value As Object

    End Class

    ''' <summary>The data sources of a LocalReport.</summary>
    Public Class ReportDataSourceCollection
        Inherits System.Collections.ObjectModel.Collection(Of ReportDataSource)
    End Class

End Namespace
