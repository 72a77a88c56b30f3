' A stand-in for System.Data.SqlServerCe over SQLite (Mono.Data.Sqlite) for this program under Mono.
' SqlCeParameter: a named value (@p1 ...) with the source column and row version that DbDataAdapter.Update
' reads to fill it from a row. Only its value reaches SQLite; the type serves the callers.
Imports System.Data
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public NotInheritable Class SqlCeParameter
        Inherits DbParameter

        Private _sqlDbType As SqlDbType = SqlDbType.NVarChar
        Private _dbType As DbType = DbType.String

        Public Sub New()
            Direction = ParameterDirection.Input
            SourceVersion = DataRowVersion.Current
            ParameterName = ""
            SourceColumn = ""
        End Sub

        Public Sub New(parameterName As String, dbType As SqlDbType)
            Me.New()
            Me.ParameterName = parameterName
            Me.SqlDbType = dbType
        End Sub

        Public Sub New(parameterName As String, dbType As SqlDbType, size As Integer)
            Me.New(parameterName, dbType)
            Me.Size = size
        End Sub

        ''' <summary>The form the generated TableAdapters use.</summary>
        Public Sub New(parameterName As String, dbType As SqlDbType, size As Integer, direction As ParameterDirection,
                       isNullable As Boolean, precision As Byte, scale As Byte, sourceColumn As String,
                       sourceVersion As DataRowVersion, value As Object)
            Me.New(parameterName, dbType, size)
            Me.Direction = direction
            Me.IsNullable = isNullable
            Me.Precision = precision
            Me.Scale = scale
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.Value = value
        End Sub

        Public Property SqlDbType As SqlDbType
            Get
                Return _sqlDbType
            End Get
            Set(value As SqlDbType)
                _sqlDbType = value
                _dbType = ToDbType(value)
            End Set
        End Property

        Public Overrides Property DbType As DbType
            Get
                Return _dbType
            End Get
            Set(value As DbType)
                ' Setting DbType here leaves SqlDbType as it was, unlike SqlServerCe's
                ' SqlCeParameter, where setting either of the two properties changes the other to
                ' match.
                _dbType = value
            End Set
        End Property

        Public Overrides Property Direction As ParameterDirection
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion
        Public Overrides Property Value As Object
        Public Overrides Property Precision As Byte
        Public Overrides Property Scale As Byte

        Public Overrides Sub ResetDbType()
            SqlDbType = SqlDbType.NVarChar
        End Sub

        ''' <summary>The SQLite parameter for one execution: Nothing becomes NULL; Mono.Data.Sqlite stores the rest
        ''' by the value's own type (a Date as text "yyyy-MM-dd HH:mm:ss.FFFFFFF", a Byte() as a blob).</summary>
        Friend Function ToSqlite() As SqliteParameter
            Return New SqliteParameter(ParameterName, If(Value, DBNull.Value))
        End Function

        Private Shared Function ToDbType(type As SqlDbType) As DbType
            Select Case type
                Case SqlDbType.BigInt : Return DbType.Int64
                Case SqlDbType.Int : Return DbType.Int32
                Case SqlDbType.SmallInt : Return DbType.Int16
                Case SqlDbType.TinyInt : Return DbType.Byte
                Case SqlDbType.Bit : Return DbType.Boolean
                Case SqlDbType.Money, SqlDbType.Decimal : Return DbType.Decimal
                Case SqlDbType.Float : Return DbType.Double
                Case SqlDbType.Real : Return DbType.Single
                Case SqlDbType.DateTime : Return DbType.DateTime
                Case SqlDbType.Image, SqlDbType.VarBinary, SqlDbType.Binary : Return DbType.Binary
                Case SqlDbType.UniqueIdentifier : Return DbType.Guid
                Case Else : Return DbType.String
            End Select
        End Function

    End Class

End Namespace
