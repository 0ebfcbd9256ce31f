Imports System.Data.OleDb

Public Class JetTests
    Implements IDisposable

    ' A database file named as Set_HyperLinks names the day's one, and a connection to it made as
    ' Set_HyperLinks makes it, through the program's own System.Data.OleDb classes (stubs/Jet).
    Private ReadOnly DbPath As String = Path.GetTempPath & "\_hldbtest" & Guid.NewGuid().ToString("N") & ".mdb"
    ''' <summary>
    ''' Opened only after Create_mdb: the replacement opens its file ReadWrite, without create.
    ''' </summary>
    Private ReadOnly Connection As New OleDbConnection
    Private ReadOnly Cmd As New OleDbCommand
    Private ReadOnly Cmd2 As New OleDbCommand

    Public Sub New()
        ' Database.Open reads the Data Source from this string and turns the backslash in DbPath
        ' into '/' for SQLite.
        Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" + DbPath
        Cmd.Connection = Connection
        Cmd2.Connection = Connection
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(DbPath)
    End Sub

    ' Cmd's parameters: the values, in order.
    Private Sub Bind(ByVal Values() As Object)
        ' Needed because Cmd is reused and values bind by position: after a five-value insert, a
        ' two-value query without this would still get ?1 and ?2 from the old values.
        Cmd.Parameters.Clear()
        For Each Value In Values
            ' The name is ignored; only the order of the values counts.
            Cmd.Parameters.AddWithValue("?", Value)
        Next
    End Sub

    Private Function Execute(ByVal Sql As String, ByVal ParamArray Values() As Object) As Boolean
        Bind(Values)
        Return OleSQLCmd(Cmd, Sql)
    End Function

    Private Function SelectInt(ByVal Sql As String, ByVal ParamArray Values() As Object) As Integer
        Bind(Values)
        ' The test below expects the first column of the first row, or 0 when no row comes back.
        Return OleCmdSelectInt(Cmd, Sql)
    End Function

    <Fact>
    Public Sub Create_mdb_MakesTheFiveTablesAndReplacesASameDayFile()
        Assert.True(Create_mdb(DbPath))
        Connection.Open()
        ' One insert into each of the five tables shows that every table exists with these
        ' columns.
        Assert.True(Execute("INSERT INTO tbl_ref (bookcode, sdoc, sname, ddoc, dname, flag) VALUES (?, ?, ?, ?, ?, false)", "", "ab01", "L1", "cd02", "D1"))
        Assert.True(Execute("INSERT INTO tbl_crossref (sdoc, sname, ddoc, dname, flag, refflag) VALUES (?, ?, ?, ?, false, false)", "ab01", "L1", "", ""))
        Assert.True(Execute("INSERT INTO tbl_source (sdoc, sname, flag) VALUES (?, ?, false)", "ab01", "L1"))
        Assert.True(Execute("INSERT INTO tbl_destination (ddoc, dname, cnt, refflag) VALUES (?, ?, ?, false)", "cd02", "D1", 1))
        Assert.True(Execute("INSERT INTO tbl_destination_buf (ddoc, dname, cnt) VALUES (?, ?, ?)", "cd02", "D1", 1))
        Assert.Equal(1, SelectInt("SELECT COUNT(*) FROM tbl_ref"))
        ' Closed before the second Create_mdb so the file can be replaced; with pooling off, the
        ' reopen below opens the new, empty file.
        Connection.Close()

        Assert.True(Create_mdb(DbPath))
        Connection.Open()
        Assert.Equal(0, SelectInt("SELECT COUNT(*) FROM tbl_ref"))
        Connection.Close()
    End Sub

    <Fact>
    Public Sub Aliggnment_table_MatchesDocumentsOnTheirFirstFourCharacters()
        Assert.True(Create_mdb(DbPath))
        Connection.Open()
        ' As Get_Hyperlink_LinkDestination_from_Book records them: two links of ab01_new, whose labels
        ' name the destinations of an earlier run, and the destinations now in the book.
        For Each Link In {"L1", "L2"}
            ' Each link starts with an empty destination and refflag false; the entries in tbl_ref
            ' name documents that have since been renamed.
            Execute("INSERT INTO tbl_crossref (sdoc, sname, ddoc, dname, flag, refflag) VALUES (?, ?, '', '', false, false)", "ab01_new", Link)
        Next
        Execute("INSERT INTO tbl_ref (bookcode, sdoc, sname, ddoc, dname, flag) VALUES ('', ?, ?, ?, ?, false)", "ab01_new", "L1", "cd02_old", "D1")
        Execute("INSERT INTO tbl_ref (bookcode, sdoc, sname, ddoc, dname, flag) VALUES ('', ?, ?, ?, ?, false)", "ab01_new", "L2", "ef03_old", "D2")
        ' Only cd02_new shares its first four characters, cd02, with a recorded document; gh03_new
        ' matches no entry's ef03.
        Execute("INSERT INTO tbl_destination_buf (ddoc, dname, cnt) VALUES (?, ?, 0)", "cd02_new", "D1")
        Execute("INSERT INTO tbl_destination_buf (ddoc, dname, cnt) VALUES (?, ?, 0)", "gh03_new", "D2")

        Aliggnment_table(Cmd, Cmd2)

        ' L1's destination is rewritten to the renamed cd02_new and flagged, while L2, whose
        ' ef03_old has no counterpart, stays empty.
        Assert.Equal(1, SelectInt("SELECT COUNT(*) FROM tbl_crossref WHERE sname = ? AND ddoc = ? AND dname = ? AND refflag = true", "L1", "cd02_new", "D1"))
        Assert.Equal(1, SelectInt("SELECT COUNT(*) FROM tbl_crossref WHERE sname = ? AND ddoc = ? AND dname = ?", "L2", "", ""))
        ' D1 of cd02_new enters tbl_destination with cnt 1; the unreferenced gh03_new is left out.
        Assert.Equal(1, SelectInt("SELECT cnt FROM tbl_destination WHERE ddoc = ? AND dname = ?", "cd02_new", "D1"))
        Assert.Equal(0, SelectInt("SELECT COUNT(*) FROM tbl_destination WHERE ddoc = ?", "gh03_new"))
        Connection.Close()
    End Sub

    <Fact>
    Public Sub OleCmdSelectInt_GivesTheFirstValueOr0WhenNoRow()
        Assert.True(Create_mdb(DbPath))
        Connection.Open()
        Execute("INSERT INTO tbl_destination_buf (ddoc, dname, cnt) VALUES (?, ?, ?)", "cd02", "D1", 3)
        Execute("INSERT INTO tbl_destination_buf (ddoc, dname, cnt) VALUES (?, ?, ?)", "cd02", "D2", 5)
        ' Two rows match; the first, with cnt 3, is the one returned, not 5.
        Assert.Equal(3, SelectInt("SELECT cnt FROM tbl_destination_buf WHERE ddoc = ?", "cd02"))
        Assert.Equal(0, SelectInt("SELECT cnt FROM tbl_destination_buf WHERE ddoc = ?", "zz99"))
        Connection.Close()
    End Sub

End Class
