' A small working replacement of ADOX (the catalog of a Jet database) over SQLite, with the members
' that CrossReference.Module01's Create_mdb calls: `New ADOX.Catalog` and `New ADOX.Table` make the
' Catalog and Table below (the CoClasses of ADOX.Catalog and ADOX.Table). Catalog.Create makes an
' empty SQLite file at the connection string's Data Source; Tables.Append creates a table there from
' its columns: adVarWChar(n) as NVARCHAR(n) COLLATE NOCASE (Jet compares text case-insensitively),
' adBoolean as BOOLEAN, adInteger as INTEGER. Tables is handed out through DispatchProxy, as the
' large ADOX.Tables interface.
Imports Microsoft.Data.Sqlite

Namespace JetReplacement

Public Class Catalog
    Implements Global.ADOX.Catalog

    Private ConnectString As String

    Public Sub Create(ByVal ConnectString As String) Implements Global.ADOX.Catalog.Create
        Me.ConnectString = ConnectString
        Using Connection = Database.Open(ConnectString, SqliteOpenMode.ReadWriteCreate)
        End Using
    End Sub

    Public ReadOnly Property Tables() As Global.ADOX.Tables Implements Global.ADOX.Catalog.Tables
        Get
            Return DispatchProxy.Wrap(Of Global.ADOX.Tables)(New Tables(ConnectString))
        End Get
    End Property
End Class

Public Class Tables
    Private ReadOnly ConnectString As String

    Public Sub New(ByVal ConnectString As String)
        Me.ConnectString = ConnectString
    End Sub

    Public Sub Append(ByVal Item As Object)
        Dim NewTable = CType(Item, Table)
        Using Connection = Database.Open(ConnectString, SqliteOpenMode.ReadWrite)
            Dim Command = Connection.CreateCommand()
            Command.CommandText = "CREATE TABLE [" & NewTable.Name & "] (" & String.Join(", ", NewTable.ColumnsOfTable.Definitions) & ")"
            Command.ExecuteNonQuery()
        End Using
    End Sub
End Class

Public Class Table
    Implements Global.ADOX.Table

    Friend ReadOnly ColumnsOfTable As New Columns

    Public Property Name() As String Implements Global.ADOX._Table.Name

    Public ReadOnly Property Columns() As Global.ADOX.Columns Implements Global.ADOX._Table.Columns
        Get
            Return ColumnsOfTable
        End Get
    End Property

    ' The rest of ADOX.Table: the program does not call it.
    Private ReadOnly Property Type() As String Implements Global.ADOX._Table.Type
        Get
            Throw New NotSupportedException()
        End Get
    End Property

    Private ReadOnly Property Indexes() As Global.ADOX.Indexes Implements Global.ADOX._Table.Indexes
        Get
            Throw New NotSupportedException()
        End Get
    End Property

    Private ReadOnly Property Keys() As Global.ADOX.Keys Implements Global.ADOX._Table.Keys
        Get
            Throw New NotSupportedException()
        End Get
    End Property

    Private ReadOnly Property Properties() As Global.ADOX.Properties Implements Global.ADOX._Table.Properties
        Get
            Throw New NotSupportedException()
        End Get
    End Property

    Private ReadOnly Property DateCreated() As Object Implements Global.ADOX._Table.DateCreated
        Get
            Throw New NotSupportedException()
        End Get
    End Property

    Private ReadOnly Property DateModified() As Object Implements Global.ADOX._Table.DateModified
        Get
            Throw New NotSupportedException()
        End Get
    End Property

    Private Sub let_ParentCatalog(ByVal ppvObject As Global.ADOX.Catalog) Implements Global.ADOX._Table.let_ParentCatalog
        Throw New NotSupportedException()
    End Sub
End Class

Public Class Columns
    Implements Global.ADOX.Columns

    ' Column definitions of CREATE TABLE, in the order appended.
    Friend ReadOnly Definitions As New List(Of String)

    Public Sub Append(ByVal Item As Object, ByVal Type As Global.ADOX.DataTypeEnum, Optional ByVal DefinedSize As Integer = 0) Implements Global.ADOX.Columns.Append
        Select Case Type
            Case Global.ADOX.DataTypeEnum.adVarWChar
                Definitions.Add("[" & CStr(Item) & "] NVARCHAR(" & DefinedSize & ") COLLATE NOCASE")
            Case Global.ADOX.DataTypeEnum.adBoolean
                Definitions.Add("[" & CStr(Item) & "] BOOLEAN")
            Case Global.ADOX.DataTypeEnum.adInteger
                Definitions.Add("[" & CStr(Item) & "] INTEGER")
        End Select
    End Sub
End Class

End Namespace
