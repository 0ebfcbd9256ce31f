' A small working replacement of the Jet OLE DB provider over SQLite, declared as the System.Data.OleDb
' classes (a type of the program's own source wins over Mono's, whose OleDb is not implemented), with
' the members that CrossReference.Module01 and DataViewForm call. A connection opens the SQLite file at
' its connection string's Data Source, as made by JetReplacement.Catalog. A command runs its Jet SQL as
' written, translated by Database.Translate: bare `?` parameters are bound in order, and Jet's
' LEFT(x, n) and two-table UPDATE become SQLite's.
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite

Namespace System.Data.OleDb

Public Class OleDbConnection
    Public Property ConnectionString() As String
    Friend Connection As SqliteConnection

    Public Sub Open()
        Connection = JetReplacement.Database.Open(ConnectionString, SqliteOpenMode.ReadWrite)
    End Sub

    Public Sub Close()
        Connection.Close()
    End Sub
End Class

Public Class OleDbCommand
    Public Property Connection() As OleDbConnection
    Public Property CommandText() As String
    Public ReadOnly Property Parameters() As New OleDbParameterCollection

    Public Function ExecuteNonQuery() As Integer
        Return SqliteCommand().ExecuteNonQuery()
    End Function

    Public Function ExecuteReader() As OleDbDataReader
        Return New OleDbDataReader(SqliteCommand().ExecuteReader())
    End Function

    ' The command as SQLite runs it: the translated text, with the values bound to ?1, ?2, ... in
    ' the order they were added.
    Private Function SqliteCommand() As SqliteCommand
        Dim Command = Connection.Connection.CreateCommand()
        Command.CommandText = JetReplacement.Database.Translate(CommandText)
        For i = 0 To Parameters.Values.Count - 1
            Command.Parameters.AddWithValue("?" & (i + 1), Parameters.Values(i))
        Next
        Return Command
    End Function
End Class

Public Class OleDbParameterCollection
    ' OLE DB binds parameters by position: the names given are not used.
    Friend ReadOnly Values As New List(Of Object)

    Public Sub AddWithValue(ByVal ParameterName As String, ByVal Value As Object)
        Values.Add(Value)
    End Sub

    Public Sub Clear()
        Values.Clear()
    End Sub
End Class

Public Class OleDbDataReader
    Private ReadOnly Reader As SqliteDataReader

    Friend Sub New(ByVal Reader As SqliteDataReader)
        Me.Reader = Reader
    End Sub

    Public Function Read() As Boolean
        Return Reader.Read()
    End Function

    Default Public ReadOnly Property Item(ByVal Name As String) As Object
        Get
            Return Reader(Name)
        End Get
    End Property

    Default Public ReadOnly Property Item(ByVal Index As Integer) As Object
        Get
            Return Reader(Index)
        End Get
    End Property

    Public Sub Close()
        Reader.Close()
    End Sub
End Class

End Namespace

Namespace JetReplacement

Friend Module Database

    ' Opens the SQLite file at the Data Source of a Jet connection string. The native library takes
    ' the path with '/' (MONO_IOMAP maps backslashes for managed IO only). Connections are not pooled,
    ' so a database file deleted and made again is opened afresh.
    Public Function Open(ByVal ConnectString As String, ByVal Mode As SqliteOpenMode) As SqliteConnection
        Dim Jet As New DbConnectionStringBuilder With {.ConnectionString = ConnectString}
        Dim Sqlite As New SqliteConnectionStringBuilder With {.DataSource = CStr(Jet("Data Source")).Replace("\"c, "/"c), .Mode = Mode, .Pooling = False}
        Dim Connection As New SqliteConnection(Sqlite.ToString())
        Connection.Open()
        Return Connection
    End Function

    ' Jet SQL to SQLite's: each bare ? outside string literals becomes ?1, ?2, ... in order;
    ' LEFT(x, n) becomes substr(x, 1, n); and UPDATE t1, t2 SET t1.a = .., t2.b = .. WHERE cond
    ' becomes one UPDATE per table of the assignments to it, restricted to the rows for which a row
    ' of the other table meets cond. The assigned values may name only the updated table's columns.
    Public Function Translate(ByVal Sql As String) As String
        Dim Number = 0
        Sql = Regex.Replace(Sql, "'[^']*'|\?", Function(m)
                                                 If m.Value <> "?" Then Return m.Value
                                                 Number += 1
                                                 Return "?" & Number
                                             End Function)
        Sql = Regex.Replace(Sql, "\bLEFT\s*\(([^(),]+),([^(),]+)\)", "substr($1, 1,$2)", RegexOptions.IgnoreCase)
        Dim Update = Regex.Match(Sql, "^\s*UPDATE\s+(\w+)\s*,\s*(\w+)\s+SET\s+(.+?)\s+WHERE\s+(.+)$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        If Not Update.Success Then Return Sql
        Dim Tables = {Update.Groups(1).Value, Update.Groups(2).Value}
        Dim Statements As New List(Of String)
        For t = 0 To 1
            Dim Assignments As New List(Of String)
            For Each Assignment In Regex.Split(Update.Groups(3).Value, ",\s*(?=\w+\.\w+\s*=)")
                Dim Target = Regex.Match(Assignment, "^\s*(\w+)\.(.+)$", RegexOptions.Singleline)
                If String.Equals(Target.Groups(1).Value, Tables(t), StringComparison.OrdinalIgnoreCase) Then Assignments.Add(Target.Groups(2).Value)
            Next
            If Assignments.Count > 0 Then
                Statements.Add("UPDATE " & Tables(t) & " SET " & String.Join(", ", Assignments) & " WHERE EXISTS (SELECT 1 FROM " & Tables(1 - t) & " WHERE " & Update.Groups(4).Value & ")")
            End If
        Next
        Return String.Join("; ", Statements)
    End Function

End Module

End Namespace
