' A stand-in for System.Data.SqlServerCe over SQLite (Mono.Data.Sqlite) for this program under Mono.
' SqlCeConnection: opens the SQLite file named by "Data Source" (|DataDirectory| resolved as SQL CE does),
' refusing to create a missing one, with the SQL CE functions of SqlCeFunctions registered.
Imports System.Data
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public NotInheritable Class SqlCeConnection
        Inherits DbConnection

        Private Const DataDirectoryMacro As String = "|DataDirectory|"
        Private _connectionString As String = ""
        Private _inner As SqliteConnection

        Shared Sub New()
            ' Functions registered here are bound to every SQLite connection opened afterwards.
            SqliteFunction.RegisterFunction(GetType(DatePartFunction))
            SqliteFunction.RegisterFunction(GetType(GetDateFunction))
        End Sub

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                _connectionString = If(value, "")
            End Set
        End Property

        ''' <summary>The SQLite file the connection string names, as a path on this platform.</summary>
        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim builder As New DbConnectionStringBuilder() With {.ConnectionString = _connectionString}
                Dim source As Object = Nothing
                If Not builder.TryGetValue("Data Source", source) Then Return ""
                Dim path As String = CStr(source).Replace("\"c, IO.Path.DirectorySeparatorChar)
                If path.StartsWith(DataDirectoryMacro, StringComparison.OrdinalIgnoreCase) Then
                    Dim folder As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                    If String.IsNullOrEmpty(folder) Then folder = AppDomain.CurrentDomain.BaseDirectory
                    path = IO.Path.Combine(folder, path.Substring(DataDirectoryMacro.Length).TrimStart(IO.Path.DirectorySeparatorChar))
                End If
                Return path
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        ''' <summary>
        ''' Returns the SQLite library's version string, not a SQL Server Compact version as the
        ''' real SqlCeConnection does.
        ''' </summary>
        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return SqliteConnection.SQLiteVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                ' A reader opened with CommandBehavior.CloseConnection closes the inner connection itself.
                Return If(_inner Is Nothing, ConnectionState.Closed, _inner.State)
            End Get
        End Property

        Friend ReadOnly Property Inner As SqliteConnection
            Get
                Return _inner
            End Get
        End Property

        Public Overrides Sub Open()
            If State = ConnectionState.Open Then Throw New InvalidOperationException("The connection is already open.")
            Dim path As String = DataSource
            If path = "" Then Throw New ArgumentException("The connection string has no Data Source.")
            Dim target As New DbConnectionStringBuilder()
            target("Data Source") = path
            target("FailIfMissing") = "True"
            Dim opening As New SqliteConnection(target.ConnectionString)
            Try
                opening.Open()
            Catch
                opening.Dispose()
                Throw
            End Try
            If _inner IsNot Nothing Then _inner.Dispose()
            _inner = opening
        End Sub

        Public Overrides Sub Close()
            If _inner Is Nothing Then Return
            _inner.Dispose()
            _inner = Nothing
        End Sub

        Public Shadows Function BeginTransaction() As SqlCeTransaction
            Return CType(BeginDbTransaction(IsolationLevel.Unspecified), SqlCeTransaction)
        End Function

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            If State <> ConnectionState.Open Then Throw New InvalidOperationException("The connection is not open.")
            Dim transaction As SqliteTransaction = If(isolationLevel = IsolationLevel.Unspecified,
                                                      _inner.BeginTransaction(),
                                                      _inner.BeginTransaction(isolationLevel))
            Return New SqlCeTransaction(Me, transaction)
        End Function

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException("SQL CE has one database per file.")
        End Sub

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New SqlCeCommand() With {.Connection = Me}
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

    End Class

End Namespace
