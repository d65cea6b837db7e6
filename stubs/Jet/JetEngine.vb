' Stands in for the Access (Jet) engine that opens mdb.mdb on Windows: hands the work on to
' SQLite and adds what the program's Jet SQL uses and SQLite lacks.
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Public NotInheritable Class JetEngine

    Shared Sub New()
        SqliteFunction.RegisterFunction(GetType(DateValueFunction))
        SqliteFunction.RegisterFunction(GetType(IntFunction))
    End Sub

    ''' <summary>Opens the database file; a Jet statement becomes SQLite through ToSqlite.</summary>
    Public Shared Function Open(ByVal path As String) As SqliteConnection
        Dim connection As New SqliteConnection("Data Source=" & path)
        connection.Open()
        Return connection
    End Function

    ''' <summary>Rewrites Jet's UPDATE A INNER JOIN B ON cond SET B.x = A.x as SQLite's UPDATE ... FROM.</summary>
    Public Shared Function ToSqlite(ByVal sql As String) As String
        Dim m As Match = Regex.Match(sql, "^\s*UPDATE\s+(\w+)\s+INNER\s+JOIN\s+(\w+)\s+ON\s+(.+?)\s+SET\s+(.+?);?\s*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        If Not m.Success Then Return sql
        Dim target As String = m.Groups(2).Value
        Dim assignments As String = Regex.Replace(m.Groups(4).Value, "\b" & target & "\.(\w+)\s*=", "$1 =")
        Return "UPDATE " & target & " SET " & assignments & " FROM " & m.Groups(1).Value & " WHERE " & m.Groups(3).Value
    End Function

End Class

''' <summary>Jet's DATEVALUE: the date part of a text, read with the machine's culture, as yyyy-MM-dd.</summary>
<SqliteFunction(Name:="DATEVALUE", Arguments:=1, FuncType:=FunctionType.Scalar)>
Public Class DateValueFunction
    Inherits SqliteFunction

    Public Overrides Function Invoke(ByVal args() As Object) As Object
        Return Date.Parse(CStr(args(0)), CultureInfo.CurrentCulture).ToString("yyyy-MM-dd")
    End Function
End Class

''' <summary>Jet's INT: the number rounded down.</summary>
<SqliteFunction(Name:="INT", Arguments:=1, FuncType:=FunctionType.Scalar)>
Public Class IntFunction
    Inherits SqliteFunction

    Public Overrides Function Invoke(ByVal args() As Object) As Object
        Return Math.Floor(Convert.ToDouble(args(0), CultureInfo.InvariantCulture))
    End Function
End Class
