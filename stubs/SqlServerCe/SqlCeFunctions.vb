' A stand-in for System.Data.SqlServerCe over SQLite (Mono.Data.Sqlite) for this program under Mono.
' SQL CE functions that the program's SQL uses and SQLite lacks, registered by SqlCeConnection:
' DATEPART("m" | "yy", date) and GetDate(). SQLite takes the double-quoted "m" as the string 'm'.
Imports System.Globalization
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    ''' <summary>DATEPART(part, date): the month (m, mm, month) or year (yy, yyyy, year) of a date, NULL otherwise.</summary>
    <SqliteFunction(Name:="DATEPART", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class DatePartFunction
        Inherits SqliteFunction

        Public Overrides Function Invoke(args As Object()) As Object
            ' An exception must not escape into SQLite's native callback, so bad input gives NULL.
            Dim moment As Date
            If Not TryGetDate(args(1), moment) Then Return DBNull.Value
            Select Case Convert.ToString(args(0), CultureInfo.InvariantCulture).Trim().ToLowerInvariant()
                Case "m", "mm", "month"
                    Return moment.Month
                Case "yy", "yyyy", "year"
                    Return moment.Year
                Case Else
                    Return DBNull.Value
            End Select
        End Function

        ''' <summary>Dates arrive as text (as Mono.Data.Sqlite stores DateTime values) or as a DateTime.</summary>
        Private Shared Function TryGetDate(value As Object, ByRef result As Date) As Boolean
            If TypeOf value Is Date Then
                result = CDate(value)
                Return True
            End If
            Dim text As String = TryCast(value, String)
            Return text IsNot Nothing AndAlso
                Date.TryParse(text, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces, result)
        End Function

    End Class

    ''' <summary>GetDate(): the local date and time, returned as a DateTime so that Mono.Data.Sqlite writes it in
    ''' the text form it uses for DateTime parameters, and compares as text with stored dates.</summary>
    <SqliteFunction(Name:="GETDATE", Arguments:=0, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class GetDateFunction
        Inherits SqliteFunction

        Public Overrides Function Invoke(args As Object()) As Object
            Return Date.Now
        End Function

    End Class

End Namespace
