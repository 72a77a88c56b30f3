' A plain stand-in for Microsoft.Reporting.WinForms under Mono that shows a report's data in a read-only grid.
' LocalReport: which embedded .rdlc to show and its data sources; reads the report's data sets and fields.
Imports System.IO
Imports System.Reflection
Imports System.Xml.Linq

Namespace Microsoft.Reporting.WinForms

    Public Class LocalReport

        Private ReadOnly _dataSources As New ReportDataSourceCollection()

        Public ReadOnly Property DataSources As ReportDataSourceCollection
            Get
                Return _dataSources
            End Get
        End Property

        ''' <summary>The manifest resource name of the .rdlc, e.g. "Accounts.Report2.rdlc".</summary>
        Public Property ReportEmbeddedResource As String

        ''' <summary>The report's XML: from the entry assembly's resources, else from any loaded assembly that has it.</summary>
        Friend Function LoadDefinition() As XDocument
            Dim name As String = ReportEmbeddedResource
            If String.IsNullOrEmpty(name) Then Throw New InvalidOperationException("LocalReport.ReportEmbeddedResource is not set.")

            Dim candidates As New List(Of Assembly)()
            Dim entry As Assembly = Assembly.GetEntryAssembly()
            If entry IsNot Nothing Then candidates.Add(entry)
            For Each loaded As Assembly In AppDomain.CurrentDomain.GetAssemblies()
                If Not candidates.Contains(loaded) Then candidates.Add(loaded)
            Next

            For Each candidate As Assembly In candidates
                If candidate.IsDynamic Then Continue For
                Dim stream As Stream = Nothing
                Try
                    stream = candidate.GetManifestResourceStream(name)
                Catch ex As NotSupportedException
                    stream = Nothing
                End Try
                If stream IsNot Nothing Then
                    Using stream
                        Return XDocument.Load(stream)
                    End Using
                End If
            Next
            Throw New InvalidOperationException("No embedded resource named """ & name & """ was found in the loaded assemblies.")
        End Function

        ''' <summary>The fields (Name, DataField) of the RDL DataSet named dataSetName, in order; Nothing when there is no such data set.</summary>
        Friend Shared Function ReadFields(ByVal definition As XDocument, ByVal dataSetName As String) As List(Of KeyValuePair(Of String, String))
            For Each dataSet As XElement In definition.Descendants()
                If dataSet.Name.LocalName <> "DataSet" Then Continue For
                If Not String.Equals(CStr(dataSet.Attribute("Name")), dataSetName, StringComparison.OrdinalIgnoreCase) Then Continue For
                Dim fields As New List(Of KeyValuePair(Of String, String))()
                For Each field As XElement In dataSet.Descendants()
                    If field.Name.LocalName <> "Field" Then Continue For
                    Dim fieldName As String = CStr(field.Attribute("Name"))
                    Dim dataField As String = fieldName
                    For Each child As XElement In field.Elements()
                        If child.Name.LocalName = "DataField" Then dataField = child.Value.Trim()
                    Next
                    fields.Add(New KeyValuePair(Of String, String)(fieldName, dataField))
                Next
                Return fields
            Next
            Return Nothing
        End Function

    End Class

End Namespace
