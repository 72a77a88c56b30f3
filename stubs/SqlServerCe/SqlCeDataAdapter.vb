' A stand-in for System.Data.SqlServerCe over SQLite (Mono.Data.Sqlite) for this program under Mono.
' SqlCeDataAdapter: DbDataAdapter's Fill and Update with the four commands typed as SqlCeCommand.
Imports System.Data.Common

Namespace System.Data.SqlServerCe

    Public NotInheritable Class SqlCeDataAdapter
        Inherits DbDataAdapter

        ''' <summary>
        ''' Only the parameterless constructor exists here; the real SqlCeDataAdapter can also be
        ''' built from a select command or its text.
        ''' </summary>
        Public Sub New()
        End Sub

        Public Shadows Property SelectCommand As SqlCeCommand
            Get
                Return CType(MyBase.SelectCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As SqlCeCommand
            Get
                Return CType(MyBase.InsertCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As SqlCeCommand
            Get
                Return CType(MyBase.UpdateCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As SqlCeCommand
            Get
                Return CType(MyBase.DeleteCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property

    End Class

End Namespace
