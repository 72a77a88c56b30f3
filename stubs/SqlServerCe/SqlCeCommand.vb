' A stand-in for System.Data.SqlServerCe over SQLite (Mono.Data.Sqlite) for this program under Mono.
' SqlCeCommand: SQL text run on a SqlCeConnection as a SQLite command made for each execution, with the
' parameters passed by name (@p1 stays @p1).
Imports System.Data
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public NotInheritable Class SqlCeCommand
        Inherits DbCommand

        Private ReadOnly _parameters As New SqlCeParameterCollection()
        Private _commandType As CommandType = CommandType.Text

        Public Sub New()
            CommandText = ""
        End Sub

        Public Sub New(commandText As String, connection As SqlCeConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        Public Overrides Property CommandText As String
        Public Overrides Property CommandTimeout As Integer
        Public Overrides Property DesignTimeVisible As Boolean
        ''' <summary>None: nothing is read back into a row after DbDataAdapter.Update runs the command.</summary>
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None
        Public Shadows Property Connection As SqlCeConnection
        Public Shadows Property Transaction As SqlCeTransaction

        Public Overrides Property CommandType As CommandType
            Get
                Return _commandType
            End Get
            Set(value As CommandType)
                ' Only Text is accepted here; the real SqlCeCommand also accepts TableDirect,
                ' which this stub rejects with NotSupportedException.
                If value <> CommandType.Text Then Throw New NotSupportedException("Only CommandType.Text is supported.")
                _commandType = value
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As SqlCeParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return Connection
            End Get
            Set(value As DbConnection)
                Connection = CType(value, SqlCeConnection)
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return Transaction
            End Get
            Set(value As DbTransaction)
                Transaction = CType(value, SqlCeTransaction)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Public Overrides Function ExecuteNonQuery() As Integer
            Using command As SqliteCommand = ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using reader As DbDataReader = ExecuteReader()
                Return If(reader.Read(), reader.GetValue(0), Nothing)
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return New SqlCeDataReader(ToSqlite(), behavior)
        End Function

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New SqlCeParameter()
        End Function

        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' Prepare does nothing here, while the real SqlCeCommand prepares the statement; each
        ''' execution builds a new SQLite command anyway.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Private Function ToSqlite() As SqliteCommand
            If Connection Is Nothing OrElse Connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("The command's connection is not open.")
            End If
            Dim command As New SqliteCommand(CommandText, Connection.Inner)
            If Transaction IsNot Nothing Then command.Transaction = Transaction.Inner
            For Each parameter As SqlCeParameter In _parameters
                command.Parameters.Add(parameter.ToSqlite())
            Next
            Return command
        End Function

    End Class

End Namespace
