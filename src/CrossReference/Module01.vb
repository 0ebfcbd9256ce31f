' Automates InDesign through COM to repair hyperlinks and refresh page-number cross-references in
' the documents of every open book, and logs each hyperlink it handles as a row in DataViewForm's
' grid. Set_HyperLinks builds a per-day Jet database, fills it from each book's hyperlinks, labels
' and text destinations, and matches sources to destinations by name and by the first four
' characters of document names. It then reattaches each link through Set_HyperLink and lowers
' usage counters that decide when destination documents may be closed. Update_CrossReference
' rewrites page numbers in source text with Reg_Search, using the page that holds each
' destination. The parameterised OleDb helpers share one command object, so they clear CommandText
' and parameters after every call. ExportExcelFile copies the first five grid columns into a
' workbook on the desktop.
Imports System
Imports System.IO
Imports System.Data.OleDb
Imports System.Runtime.InteropServices
Imports System.text
Imports System.Text.RegularExpressions

Namespace CrossReference
Module Module01
    ''' <summary>
    ''' Relinks every hyperlink whose name does not start with "." in each open book. Each one gets
    ''' a grid row flagged "-1", and the flag is cleared to "" once a destination is attached. The
    ''' path from the database is tried first; the book-wide search in Get_DestinationFile runs only
    ''' inside the loop over query rows. A hyperlink with no refflag row in tbl_crossref therefore
    ''' keeps "-1".
    ''' </summary>
    Public Sub Set_HyperLinks()
        Dim InddApp As InDesign.Application
        ' Attaches to InDesign through its COM ProgID; Update_HyperLinkSet creates its own
        ' Application object the same way.
        InddApp = CreateObject("InDesign.Application.CS2_J")

        Dim DBconnection As New OleDbConnection
        Dim DBcommand As New OleDbCommand
        Dim DBcommand2 As New OleDbCommand
        Dim oSourceDoc As InDesign.Document
        Dim NewDoc As InDesign.Document
        Dim HyperLinkObj As InDesign.Hyperlink
        Dim DestObj As InDesign.Hyperlink
        Dim DestObj2 As InDesign.HyperlinkTextDestination

        Dim sdoc As String
        Dim sname As String
        Dim ddoc As String
        Dim dname As String
        Dim DestinationName As String
        Dim DestFile As String


        ' DateString gives one database file per day; Create_mdb deletes a same-day file before
        ' rebuilding it. The name ends in ".mdb", as DeleteMDB deletes it.
        Dim dbpath = System.IO.Path.GetTempPath & "\_hldb" & DateString & ".mdb"

        ' Shows the database path on the form so the file built for this run can be found.
        DataViewForm.dbpath.Text = dbpath

        ' Create_mdb swallows its own exceptions and returns False, which ends the run before any
        ' document is opened.
        If Create_mdb(dbpath) = False Then
            Exit Sub
        End If

        DBconnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" + dbpath
        ' Two commands share the connection because DBcommand2 keeps a reader open while DBcommand
        ' runs updates and counter lookups inside that loop.
        DBcommand.Connection = DBconnection
        DBcommand2.Connection = DBconnection

        DBconnection.Open()


        Dim DG As System.Windows.Forms.DataGridView
        DG = DataViewForm.DataGridView1

        ' Mode 1 builds six columns; column 5 holds the "-1" flag.
        DataGridView_Header_Set(DG, 1)
        ' Cnt runs across all books and documents, so Cnt - 1 is always the index of the row just
        ' added.
        Dim Cnt = 0
        Dim oBook As Object
        Dim oDoc As InDesign.Document
        Dim objectHyper As InDesign.Hyperlink
        Dim s_hyper As String

        ' ExportExcelFile checks this title to pick the HyperLink_Log file name.
        DataViewForm.Text = "リンク復元"
        DataViewForm.Show()

        For Each oBook In InddApp.Books
            ' Collection must come before alignment, because Aliggnment_table reads the rows
            ' inserted here; the tables are not emptied between books, so later books also see
            ' earlier rows.
            Get_Hyperlink_LinkDestination_from_Book(InddApp, oBook, DBcommand)
            Aliggnment_table(DBcommand, DBcommand2)
            oBook.AutomaticDocumentConversion = True
            oBook.AutomaticPagination = True

            For Each bookdoc In oBook.bookcontents
                sdoc = System.IO.Path.GetFileNameWithoutExtension(bookdoc.fullname)
                oDoc = InddApp.Open(bookdoc.fullname, False)
                ' InDesign collections are 1-based, hence 1 To Count.
                For cnt1 = 1 To oDoc.Hyperlinks.Count
                    If oDoc.Hyperlinks.Item(cnt1).Name.StartsWith(".") = False Then
                        objectHyper = oDoc.Hyperlinks.Item(cnt1)
                        Cnt = Cnt + 1
                        DG.Rows.Add()
                        With DG.Rows(Cnt - 1)
                            .Cells(0).Value = Cnt
                            .Cells(1).Value = sdoc
                            .Cells(2).Value = objectHyper.Name
                            .Cells(5).Value = "-1"
                            ' Only rows that Aliggnment_table matched against tbl_ref (refflag =
                            ' true) are read, with ddoc and dname filled from tbl_destination.
                            DBcommand2.CommandText = "SELECT sdoc, sname, ddoc, dname FROM tbl_crossref WHERE sdoc = ? AND sname = ? AND refflag = true"
                            ' OleDb placeholders are positional, so the values go in the order
                            ' sdoc, then sname.
                            SetParameters(DBcommand2, System.IO.Path.GetFileNameWithoutExtension(oDoc.Name), objectHyper.Name)
                            Dim DBreader2 As OleDbDataReader = DBcommand2.ExecuteReader()
                            While DBreader2.Read
                                ' Skips rows for which alignment found no destination document or
                                ' name.
                                If Trim(DBreader2.Item("ddoc")) <> "" And Trim(DBreader2.Item("dname")) <> "" Then
                                    ' The destination path swaps the source base name inside the
                                    ' full path for ddoc, e.g. "C:\bk\ch01.indd" with ddoc "ch02"
                                    ' becomes "C:\bk\ch02.indd".
                                    If Set_HyperLink(InddApp, oDoc, objectHyper, Replace(oDoc.FullName, System.IO.Path.GetFileNameWithoutExtension(oDoc.Name), DBreader2.Item("ddoc")), DBreader2.Item("dname"), DBcommand) = True Then
                                        .Cells(3).Value = DBreader2.Item("ddoc")
                                        .Cells(4).Value = DBreader2.Item("dname")
                                        .Cells(5).Value = ""
                                        ' Marks the row as done and lowers the counters that
                                        ' Set_HyperLink and the close check below read.
                                        Aliggnment_table_after_setHyperLink(DBreader2.Item("sdoc"), DBreader2.Item("sname"), DBreader2.Item("ddoc"), DBreader2.Item("dname"), DBcommand)
                                    End If
                                End If
                                ' A row still flagged "-1" falls back to searching the book for a
                                ' destination with the hyperlink's current destination name.
                                If .Cells(5).Value = "-1" Then
                                    ' From here on, a runtime error in this Sub moves on to the
                                    ' next statement instead of stopping the run; for example, it
                                    ' does not stop when a hyperlink has no text destination.
                                    On Error Resume Next
                                    ' Passes the base name of the current destination's document;
                                    ' Get_DestinationFile compares only its first four characters
                                    ' with those of each book document.
                                    DestFile = Get_DestinationFile(oBook, objectHyper.Destination.Name, System.IO.Path.GetFileNameWithoutExtension(objectHyper.Destination.parent.name), InddApp, oDoc)
                                    ' Get_DestinationFile signals "not found" with the string
                                    ' "False", not a Boolean.
                                    If DestFile <> "False" Then
                                        'see if it finds the hyperlink
                                        DestinationName = objectHyper.Destination.Name

                                        If Set_HyperLink(InddApp, oDoc, objectHyper, DestFile, DestinationName, DBcommand) = True Then
                                            .Cells(3).Value = System.IO.Path.GetFileNameWithoutExtension(DestFile)
                                            .Cells(4).Value = DestinationName
                                            .Cells(5).Value = ""
                                        End If
                                    End If
                                End If
                                sname = Nothing
                                ddoc = Nothing
                                dname = Nothing
                                s_hyper = Nothing
                            End While
                            DBreader2.Close()
                            ' Clearing here lets DBcommand2 take fresh parameters for the next
                            ' hyperlink.
                            DBcommand2.Parameters.Clear()
                        End With
                    End If
                Next
                ' The document is saved whether or not any link changed.
                oDoc.Save()

                ' Closes the document only when the first tbl_destination_buf row for it reads 0,
                ' which also happens when no row exists. Otherwise it stays open until the loop
                ' below.
                If OleCmdSelectIntParam(DBcommand, "SELECT cnt FROM tbl_destination_buf WHERE ddoc = ?", System.IO.Path.GetFileNameWithoutExtension(oDoc.Name)) = 0 Then
                    oDoc.Close(InDesign.idSaveOptions.idYes)
                End If

            Next
            ' Saves and closes every document still open in InDesign, including ones opened by
            ' Set_HyperLink or Get_DestinationFile, before the next book.
            For Each oDoc In InddApp.Documents
                oDoc.Close(InDesign.idSaveOptions.idYes)
            Next

        Next

        DBconnection.Close()
        ' As narrow as allowed: .NET Framework takes a width below MinimumWidth as MinimumWidth, where
        ' Mono throws.
        DG.Columns(5).Width = DG.Columns(5).MinimumWidth
        ' Columns 0 to 4 are fitted to their content; the flag column keeps its minimum width.
        For icnt = 0 To 4
            DG.AutoResizeColumn(icnt)
        Next icnt

        MessageBox.Show("リンクを復元しました", "処理終了")

    End Sub
    ''' <summary>
    ''' For every open book, first closes, without saving, each document that has neither hyperlinks
    ''' nor text destinations. Then, for every document still open, it rewrites the page reference
    ''' in each hyperlink's source text to the page that holds its text destination. It does this
    ''' only when that destination's document belongs to the same book, and it stores
    ''' DestDoc/DestName labels that a later Set_HyperLinks run reads back into tbl_ref.
    ''' </summary>
    Public Sub Update_CrossReference()
        Dim InddApp As InDesign.Application
        InddApp = CreateObject("InDesign.Application.CS2_J")

        Dim DG As System.Windows.Forms.DataGridView
        DG = DataViewForm.DataGridView1
        ' Mode 0 builds the five-column before/after layout.
        DataGridView_Header_Set(DataViewForm.DataGridView1, 0)

        Dim cnt = 0
        Dim oBook As InDesign.Book
        Dim oDoc As InDesign.Document
        Dim objectHyper As InDesign.Hyperlink
        Dim s_hyper As String
        Dim restulst As String
        Dim DestinationName As String
        Dim PgNo As String
        Dim oDest As InDesign.Document

        DataViewForm.Text = "相互参照"

        DataViewForm.Show()

        For Each oBook In InddApp.Books

            For Each bookdoc As InDesign.BookContent In oBook.BookContents
                oDoc = InddApp.Open(bookdoc.FullName, False)
                If (oDoc.Hyperlinks.Count + oDoc.HyperlinkTextDestinations.Count) = 0 Then
                    oDoc.Close(InDesign.idSaveOptions.idNo)
                End If
            Next

            ' InddApp.Documents holds every open document, not only the ones this book just
            ' opened.
            For Each oDoc In InddApp.Documents
                s_hyper = System.IO.Path.GetFileNameWithoutExtension(oDoc.Name)
                For cnt1 = 1 To oDoc.Hyperlinks.Count
                    If oDoc.Hyperlinks.Item(cnt1).Name.StartsWith(".") = False Then
                        objectHyper = oDoc.Hyperlinks.Item(cnt1)
                        DestinationName = objectHyper.Source.SourceText.Contents
                        cnt = cnt + 1
                        DG.Rows.Add()
                        DG.Rows(cnt - 1).Cells(0).Value = cnt
                        DG.Rows(cnt - 1).Cells(1).Value = s_hyper
                        DG.Rows(cnt - 1).Cells(2).Value = objectHyper.Name
                        DG.Rows(cnt - 1).Cells(3).Value = objectHyper.Source.SourceText.Contents
                        ' Only text destinations have DestinationText; hyperlinks to URLs or pages
                        ' get a row with an empty "after" cell.
                        If TypeName(objectHyper.Destination) = "HyperlinkTextDestination" Then
                            ' The first text frame holding the destination text decides the page;
                            ' GetPageNo returns the page's Name, such as "12", or "False" when no
                            ' page encloses the frame.
                            PgNo = GetPageNo(objectHyper.Destination.DestinationText.ParentTextFrames(1))
                            oDest = GetDocument(objectHyper.Destination.DestinationText.ParentTextFrames(1))
                            If PgNo <> "False" And Not oDest Is Nothing Then
                                ' A destination whose document lies outside this book is left
                                ' untouched.
                                If CheckDocInBook(oDest, oBook) = True Then
                                    ' E.g. the text "詳しくは5ページ" with PgNo "12" becomes "詳しくは12ページ".
                                    restulst = Reg_Search(objectHyper.Source.SourceText.Contents, PgNo)
                                    ' The text is written back only when Reg_Search changed it.
                                    If objectHyper.Source.SourceText.Contents <> restulst Then
                                        objectHyper.Source.SourceText.Contents = restulst
                                    End If
                                    ' These label keys match the ones Set_HyperLink writes and
                                    ' that Get_Hyperlink_LinkDestination_from_Book extracts.
                                    objectHyper.InsertLabel("DestDoc", System.IO.Path.GetFileNameWithoutExtension(oDest.Name))
                                    objectHyper.InsertLabel("DestName", objectHyper.Destination.name)
                                    DG.Rows(cnt - 1).Cells(4).Value = objectHyper.Source.SourceText.Contents
                                    DG.AutoResizeColumn(4)
                                End If
                            End If
                        End If
                    End If
                Next
            Next
            ' Every open document is saved and closed after each book.
            For Each oDoc In InddApp.Documents
                oDoc.Close(InDesign.idSaveOptions.idYes)
            Next
        Next

        For iCnt = 0 To 4
            DG.AutoResizeColumn(iCnt)
        Next iCnt


        MessageBox.Show("相互参照作成しました", "処理終了")
        DG = Nothing

    End Sub
    ''' <summary>
    ''' Returns True once HyperLinkObj points at a text destination named DestinationName in
    ''' LinkPath, with DestDoc/DestName labels updated. When LinkPath is the hyperlink's own
    ''' document, names must match exactly. Otherwise the target is opened and names are compared
    ''' with all line breaks and whitespace removed. The target is then saved and closed when its
    ''' tbl_destination_buf counter is 1 or less, or when the lookup fails and returns -1.
    ''' </summary>
    Public Function Set_HyperLink(ByVal AppID As InDesign.Application, ByVal DocumentObj As InDesign.Document, ByVal HyperLinkObj As InDesign.Hyperlink, ByVal LinkPath As String, ByVal DestinationName As String, ByVal Cmd As OleDbCommand) As Boolean
        Dim NewDoc As InDesign.Document
        Dim Destlink As InDesign.HyperlinkTextDestination

        ' The comparison is an exact, case-sensitive string match of full paths.
        If DocumentObj.FullName = LinkPath Then
            For Each Destlink In DocumentObj.HyperlinkTextDestinations
                If Destlink.Name = DestinationName Then
                    HyperLinkObj.Destination = Destlink
                    HyperLinkObj.InsertLabel("DestDoc", System.IO.Path.GetFileNameWithoutExtension(DocumentObj.FullName))
                    HyperLinkObj.InsertLabel("DestName", Destlink.Name)
                    ' Saves the source document at once, because this branch opens no other
                    ' document.
                    DocumentObj.Save()
                    Return True
                End If
            Next
            'FIND THE DESTINATION VIA DESTINATION NAME
        Else
            NewDoc = AppID.Open(LinkPath, False)
            For x As Integer = 1 To NewDoc.HyperlinkTextDestinations.Count
                Destlink = NewDoc.HyperlinkTextDestinations.Item(x)
                ' E.g. a destination named "第1章 概要\r" matches a requested name "第1章概要".
                If Regex.Replace(Destlink.Name, "\n|\r|\s", "") = Regex.Replace(Trim(DestinationName), "\n|\r|\s", "") Then
                    ' A new URL destination in NewDoc is assigned first and then replaced by the
                    ' text destination. The loop below deletes every URL destination in NewDoc.
                    HyperLinkObj.Destination = NewDoc.HyperlinkURLDestinations.Add
                    HyperLinkObj.Destination = Destlink
                    For Each Obj In NewDoc.HyperlinkURLDestinations
                        Obj.Delete()
                    Next
                    HyperLinkObj.InsertLabel("DestDoc", System.IO.Path.GetFileNameWithoutExtension(NewDoc.FullName))
                    HyperLinkObj.InsertLabel("DestName", Destlink.Name)
                    ' The counter query reads the first tbl_destination_buf row for the target
                    ' document.
                    If OleCmdSelectIntParam(Cmd, "SELECT cnt FROM tbl_destination_buf WHERE ddoc = ?", System.IO.Path.GetFileNameWithoutExtension(LinkPath)) <= 1 Then
                        NewDoc.Close(InDesign.idSaveOptions.idYes)
                    End If
                    NewDoc = Nothing
                    Return True
                End If
            Next
        End If
        ' On a failed search, a target opened in the other-document branch follows the same close
        ' rule; in the same-document branch NewDoc stays Nothing.
        If Not NewDoc Is Nothing AndAlso OleCmdSelectIntParam(Cmd, "SELECT cnt FROM tbl_destination_buf WHERE ddoc = ?", System.IO.Path.GetFileNameWithoutExtension(LinkPath)) <= 1 Then
            NewDoc.Close(InDesign.idSaveOptions.idYes)
        End If
        Return False

    End Function
    ''' <summary>
    ''' When flag is False, closes every open document without saving; when True, spares documents
    ''' whose FullName equals Document's. Callers pass 1, which converts to True. Errors from a
    ''' single close are skipped so the loop continues.
    ''' </summary>
    Public Sub Close_AllDocuments(ByVal AppID As InDesign.Application, ByVal Document As InDesign.Document, ByVal flag As Boolean)
        Dim obj As InDesign.Document

        For Each obj In AppID.Documents
            On Error Resume Next
            If flag = False Then
                obj.Close(InDesign.idSaveOptions.idNo)
            Else
                If obj.FullName <> Document.FullName Then
                    obj.Close(InDesign.idSaveOptions.idNo)
                End If
            End If
        Next
    End Sub
    Public Function Check_HyperLinkLName(ByVal StrLink As String, ByVal flag As Integer)

        If flag = 1 Then
            Check_HyperLinkLName = Regex.Replace(StrLink, "(\n|\r)", "")
        Else
            Check_HyperLinkLName = Regex.Replace(StrLink, "(\s|　)+P", " P")

        End If


    End Function
    ''' <summary>
    ''' Returns the full path of the first book document that shares its first four characters with
    ''' DocName and holds a text destination matching DestinationName, ignoring whitespace. If none
    ''' matches, closes all documents except documentObj without saving and returns "False". Both
    ''' names need at least four characters, or Substring throws.
    ''' </summary>
    Public Function Get_DestinationFile(ByVal BookObj As InDesign.Book, ByVal DestinationName As String, ByVal DocName As String, ByVal AppID As InDesign.Application, ByVal documentObj As InDesign.Document) As String
        Dim objectDoc As InDesign.Document
        Dim objectBookContent As InDesign.BookContent
        Dim objectDestLink As InDesign.HyperlinkTextDestination
        Dim objectDestLinkName As String

        For Each objectBookContent In BookObj.BookContents
            If System.IO.Path.GetFileNameWithoutExtension(objectBookContent.FullName).Substring(0, 4) = DocName.Substring(0, 4) Then

                objectDoc = AppID.Open(objectBookContent.FullName, False)

                ' The 0-based counter is shifted by one because InDesign items are 1-based.
                For i = 0 To objectDoc.HyperlinkTextDestinations.Count - 1
                    objectDestLinkName = Check_HyperLinkLName(objectDoc.HyperlinkTextDestinations.Item(i + 1).Name, 1)
                    If Regex.Replace(objectDestLinkName, "\n|\r|\s", "") = Regex.Replace(DestinationName, "\n|\r|\s", "") Then
                        Return objectBookContent.FullName
                    End If
                Next i
            End If

        Next

        Close_AllDocuments(AppID, documentObj, 1)
        Return "False"
    End Function
    ''' <summary>
    ''' Compares full paths without regard to case; returns False for a document that is not part of
    ''' the book.
    ''' </summary>
    Public Function CheckDocInBook(ByVal ChkDoc As InDesign.Document, ByVal BookObj As InDesign.Book) As Boolean
        Dim objectBookContent As InDesign.BookContent
        For Each objectBookContent In BookObj.BookContents
            If UCase(ChkDoc.FullName) = UCase(objectBookContent.FullName) Then
                Return True
            End If
        Next

        Return False
    End Function
    Public Function Reg_Search(ByVal InputTxt As String, ByVal Page As String) As String
        Dim Chk As Boolean
        Dim pgTxt1_reg As String
        Dim pgTxt1 As String

        For i = 1 To 3
            Select Case i
                Case 1
                    pgTxt1_reg = "[0-9０１２３４５６７８９]{1,3}ページ"
                    pgTxt1 = Page & "ページ"
                Case 2
                    pgTxt1_reg = "(P|p)(A|a)(G|g)(E|e)( |　){0,}[0-9０１２３４５６７８９]{1,3}"
                    pgTxt1 = "page " & Page
                Case 3
                    pgTxt1_reg = "( |　){0,}P\.[0-9０１２３４５６７８９]{1,3}"
                    pgTxt1 = " P." & Page
                Case Else
                    pgTxt1_reg = ""
                    pgTxt1 = ""
            End Select

            Chk = Regex.IsMatch(InputTxt, pgTxt1_reg)

            If Chk = True Then
                Return Regex.Replace(InputTxt, pgTxt1_reg, pgTxt1)
            End If

        Next

        Return InputTxt


    End Function
    ''' <summary>
    ''' Looks for the book document whose base name equals DocName and relinks each hyperlink whose
    ''' trimmed name equals HyperLinkName to DestLinkName in DestDocName.indd in the same folder. It
    ''' returns "ddoc$?$dname" when a relink succeeds and "" otherwise; if several hyperlinks match,
    ''' the last success sets the result. Afterwards, other open documents are closed without saving
    ''' and the source document is saved.
    ''' </summary>
    Public Function Update_HyperLinkSet(ByVal DocName As String, ByVal HyperLinkName As String, ByVal DestDocName As String, ByVal DestLinkName As String, ByVal cmd As OleDbCommand) As String
        Dim oBook As InDesign.Book
        Dim oDoc As InDesign.Document
        Dim objectHyper As InDesign.Hyperlink
        Dim SourcePath As String
        Dim SourcePath2 As String
        Dim SourceText As String
        Dim reslts As Boolean
        Dim InddApp As InDesign.Application

        InddApp = CreateObject("InDesign.Application.CS2_J")

        Update_HyperLinkSet = ""
        For Each oBook In InddApp.Books
            SourcePath = System.IO.Path.GetFileNameWithoutExtension(oBook.Name).Replace("ブック_", "")
            For Each bookdoc As InDesign.BookContent In oBook.BookContents
                If (System.IO.Path.GetFileNameWithoutExtension(bookdoc.FullName) = DocName) Then
                    oDoc = InddApp.Open(bookdoc.FullName, False)

                    For cnt1 = 1 To oDoc.Hyperlinks.Count
                        If Trim(oDoc.Hyperlinks.Item(cnt1).Name) = Trim(HyperLinkName) Then
                            objectHyper = oDoc.Hyperlinks.Item(cnt1)
                            SourceText = objectHyper.Source.SourceText.Contents

                            ' E.g. "D:\bk\ch01.indd" with DestDocName "ch03" gives
                            ' "D:\bk\ch03.indd".
                            reslts = Set_HyperLink(InddApp, oDoc, objectHyper, System.IO.Path.GetDirectoryName(bookdoc.FullName) & "\" & DestDocName & ".indd", Trim(DestLinkName), cmd)
                            If reslts = True Then
                                Update_HyperLinkSet = DestDocName & "$?$" & Trim(DestLinkName)
                            End If
                        End If
                    Next cnt1
                    Close_AllDocuments(InddApp, oDoc, 1)
                    oDoc.Close(InDesign.idSaveOptions.idYes)
                End If
            Next
        Next
    End Function

    ''' <summary>
    ''' Walks the Parent chain from the frame upward until the Application is reached and returns
    ''' the Name of the first Page on the way. It returns "False" when no Page lies between the
    ''' frame and the Application, such as for a frame on the pasteboard.
    ''' </summary>
    Public Function GetPageNo(ByVal TxFrameObj As InDesign.TextFrame) As String
        Dim ChkObj As Object
        ChkObj = TxFrameObj
        On Error Resume Next
        Do Until TypeName(ChkObj) = "Application"
            If TypeName(ChkObj) = "Page" Then
                GetPageNo = ChkObj.Name
                Exit Function
            End If
            ChkObj = ChkObj.Parent
        Loop
        Return "False"
    End Function
    ''' <summary>
    ''' Walks up the same Parent chain and returns the first Document found, or Nothing if the
    ''' Application is reached first.
    ''' </summary>
    Public Function GetDocument(ByVal TxFrameObj As InDesign.TextFrame) As InDesign.Document
        Dim ChkObj As Object
        ChkObj = TxFrameObj
        On Error Resume Next
        Do Until TypeName(ChkObj) = "Application"
            If TypeName(ChkObj) = "Document" Then
                Return ChkObj
            End If
            ChkObj = ChkObj.Parent
        Loop
        Return Nothing
    End Function

#Region "mdb作成"
    ''' <summary>
    ''' Deletes any file at mdbPath, then creates a new Jet database through ADOX with the five
    ''' tables this module uses. Document-name columns hold 30 characters and link-name columns 255,
    ''' so longer values fail on insert, and OleSQLCmd reports that only by returning False. Any
    ''' exception leaves the result False.
    ''' </summary>
    Public Function Create_mdb(ByVal mdbPath As String) As Boolean
        Dim result As Boolean = False

        Dim cat As ADOX.Catalog

        Const connStr = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
            "Data Source="

        Try
            If System.IO.File.Exists(mdbPath) Then
                System.IO.File.Delete(mdbPath)
            End If

            cat = New ADOX.Catalog
            cat.Create(connStr & mdbPath)

            ' tbl_ref holds one row per hyperlink with the DestDoc/DestName labels it last
            ' carried; bookcode is always inserted empty.
            Dim tbl_ref As ADOX.Table = New ADOX.Table
            With tbl_ref
                .Name = "tbl_ref"
                .Columns.Append("bookcode", ADOX.DataTypeEnum.adVarWChar, 25)
                .Columns.Append("sdoc", ADOX.DataTypeEnum.adVarWChar, 30)
                .Columns.Append("sname", ADOX.DataTypeEnum.adVarWChar, 255)
                .Columns.Append("ddoc", ADOX.DataTypeEnum.adVarWChar, 30)
                .Columns.Append("dname", ADOX.DataTypeEnum.adVarWChar, 255)
                .Columns.Append("flag", ADOX.DataTypeEnum.adBoolean, 0)
            End With

            'tbl_refテーブルを追加する
            cat.Tables.Append(tbl_ref)

            'tbl_crossrefテーブルを作成する
            tbl_ref = New ADOX.Table
            ' tbl_crossref holds one row per hyperlink; refflag marks a match in tbl_ref, and flag
            ' marks a completed relink.
            With tbl_ref
                .Name = "tbl_crossref"
                .Columns.Append("sdoc", ADOX.DataTypeEnum.adVarWChar, 30)
                .Columns.Append("sname", ADOX.DataTypeEnum.adVarWChar, 255)
                .Columns.Append("ddoc", ADOX.DataTypeEnum.adVarWChar, 30)
                .Columns.Append("dname", ADOX.DataTypeEnum.adVarWChar, 255)
                .Columns.Append("flag", ADOX.DataTypeEnum.adBoolean, 0)
                .Columns.Append("refflag", ADOX.DataTypeEnum.adBoolean, 0)
            End With

            'tbl_crossrefテーブルを追加する
            cat.Tables.Append(tbl_ref)

            'tbl_sourceテーブルを作成する
            tbl_ref = New ADOX.Table
            With tbl_ref
                .Name = "tbl_source"
                .Columns.Append("sdoc", ADOX.DataTypeEnum.adVarWChar, 30)
                .Columns.Append("sname", ADOX.DataTypeEnum.adVarWChar, 255)
                .Columns.Append("flag", ADOX.DataTypeEnum.adBoolean, 0)
            End With

            'tbl_sourceテーブルを追加する
            cat.Tables.Append(tbl_ref)

            'tbl_destinationテーブルを作成する
            tbl_ref = New ADOX.Table
            ' tbl_destination holds, per text destination, how many tbl_ref rows point at it, as
            ' computed by Aliggnment_table.
            With tbl_ref
                .Name = "tbl_destination"
                .Columns.Append("ddoc", ADOX.DataTypeEnum.adVarWChar, 30)
                .Columns.Append("dname", ADOX.DataTypeEnum.adVarWChar, 255)
                .Columns.Append("cnt", ADOX.DataTypeEnum.adInteger)
                .Columns.Append("refflag", ADOX.DataTypeEnum.adBoolean, 0)
            End With

            'tbl_destinationテーブルを追加する
            cat.Tables.Append(tbl_ref)

            'tbl_destination_bufテーブルを作成する
            tbl_ref = New ADOX.Table
            ' tbl_destination_buf holds one row per text destination found in the documents; its
            ' cnt starts at 0 and is lowered per relink into that document.
            With tbl_ref
                .Name = "tbl_destination_buf"
                .Columns.Append("ddoc", ADOX.DataTypeEnum.adVarWChar, 30)
                .Columns.Append("dname", ADOX.DataTypeEnum.adVarWChar, 255)
                .Columns.Append("cnt", ADOX.DataTypeEnum.adInteger)
            End With

            'tbl_destination_bufテーブルを追加する
            cat.Tables.Append(tbl_ref)


            result = True
        Catch ex As Exception
        End Try

        ' Releases the ADOX catalog reference whether or not creation succeeded.
        cat = Nothing

        Return result
    End Function

    ''' <summary>
    ''' Runs a non-query on the shared command and returns False on any exception; CommandText is
    ''' reset on both paths.
    ''' </summary>
    Public Function OleSQLCmd(ByVal cmd As OleDbCommand, ByVal sqlStr As String) As Boolean
        Try
            cmd.CommandText = sqlStr
            cmd.ExecuteNonQuery()
            cmd.CommandText = Nothing '@2014.12追加

            Return True
        Catch ex As Exception
            cmd.CommandText = Nothing '@2014.12追加
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns the first column of the first row, or 0 when there are no rows. It returns -1 when
    ''' reading or converting throws, e.g. a NULL value. Exceptions from ExecuteReader itself reach
    ''' the caller.
    ''' </summary>
    Public Function OleCmdSelectInt(ByVal OLESQLcommand As OleDbCommand, ByVal sqlStr As String) As Integer
        Dim results As Integer = 0
        Dim OLEDBreader As OleDbDataReader

        OLESQLcommand.CommandText = sqlStr
        OLEDBreader = OLESQLcommand.ExecuteReader
        Try
            While OLEDBreader.Read
                results = OLEDBreader.Item(0)
                Exit While
            End While

            OLESQLcommand.CommandText = Nothing
            OLEDBreader.Close()
            OLEDBreader = Nothing
            Return results
        Catch ex As Exception
            OLEDBreader.Close()
            OLEDBreader = Nothing
        End Try
        Return -1
    End Function

    ''' <summary>
    ''' Values bind by position to "?" placeholders, so their order must follow the SQL; every value
    ''' is converted to a string first.
    ''' </summary>
    Private Sub SetParameters(ByVal cmd As OleDbCommand, ByVal ParamArray values() As Object)
        cmd.Parameters.Clear()
        For Each value As Object In values
            cmd.Parameters.AddWithValue("?", Convert.ToString(value))
        Next
    End Sub

    ''' <summary>
    ''' Parameters are cleared afterwards so a later plain OleSQLCmd on the shared command does not
    ''' carry them.
    ''' </summary>
    Private Function OleSQLCmdParam(ByVal cmd As OleDbCommand, ByVal sqlStr As String, ByVal ParamArray values() As Object) As Boolean
        SetParameters(cmd, values)
        OleSQLCmdParam = OleSQLCmd(cmd, sqlStr)
        cmd.Parameters.Clear()
    End Function

    ''' <summary>
    ''' Finally clears the parameters even when ExecuteReader throws.
    ''' </summary>
    Private Function OleCmdSelectIntParam(ByVal cmd As OleDbCommand, ByVal sqlStr As String, ByVal ParamArray values() As Object) As Integer
        SetParameters(cmd, values)
        Try
            Return OleCmdSelectInt(cmd, sqlStr)
        Finally
            cmd.Parameters.Clear()
        End Try
    End Function
#End Region
    ''' <summary>
    ''' Clears all rows and columns, then builds six columns for mode 1 (link restore, with flag) or
    ''' five for any other id (cross-reference before/after). ExportExcelFile reads only columns 0
    ''' to 4.
    ''' </summary>
    Public Sub DataGridView_Header_Set(ByVal Dgrid As System.Windows.Forms.DataGridView, ByVal id As Integer)

        With Dgrid

            .Rows.Clear()
            .Columns.Clear()
            .RowHeadersVisible = False

            If id = 1 Then
                .Columns.Add("No", "No")
                .Columns.Add("ドキュメント", "ドキュメント")
                .Columns.Add("リンク名", "リンク名")
                .Columns.Add("リンク先ドキュメント", "リンク先ドキュメント")
                .Columns.Add("リンク先名", "リンク先名")
                .Columns.Add("フラグ", "フラグ")
            Else
                .Columns.Add("No", "No")
                .Columns.Add("ドキュメント", "ドキュメント")
                .Columns.Add("リンク名", "リンク名")
                .Columns.Add("更新前", "更新前")
                .Columns.Add("更新後", "更新後")
            End If

        End With

    End Sub
    ''' <summary>
    ''' Opens every document of the book. For each hyperlink whose name does not start with ".", it
    ''' inserts a tbl_crossref row with empty destination and a tbl_ref row with the
    ''' DestDoc/DestName labels. For each text destination, it inserts a tbl_destination_buf row
    ''' with cnt 0.
    ''' </summary>
    Public Sub Get_Hyperlink_LinkDestination_from_Book(ByVal AppID As InDesign.Application, ByVal BookObj As InDesign.Book, ByVal Cmd As OleDbCommand)

        ' rowDone is set once per book and turned False by any inserted row, so a document is
        ' closed here only while no earlier document of the book added a row.
        Dim rowDone As Boolean = True

        For Each objectBookContent In BookObj.BookContents      'Hyperlink objectを取り出す　
            Dim source_doc As String
            source_doc = System.IO.Path.GetFileNameWithoutExtension(objectBookContent.fullname)

            Dim objectDoc As InDesign.Document = AppID.Open(objectBookContent.fullname, False)
            For cnt1 = 1 To objectDoc.Hyperlinks.Count
                If objectDoc.Hyperlinks.Item(cnt1).Name.StartsWith(".") = False Then

                    ' Insert failures are ignored; the return value of OleSQLCmdParam is not
                    ' checked.
                    OleSQLCmdParam(Cmd, "INSERT INTO tbl_crossref (sdoc, sname, ddoc, dname, flag, refflag) VALUES (?, ?, '', '', false, false)", source_doc, objectDoc.Hyperlinks.Item(cnt1).Name)

                    OleSQLCmdParam(Cmd, "INSERT INTO tbl_ref (bookcode, sdoc, sname, ddoc, dname, flag) VALUES ('', ?, ?, ?, ?, false)", source_doc, objectDoc.Hyperlinks.Item(cnt1).Name, RTrim(objectDoc.Hyperlinks.Item(cnt1).ExtractLabel("DestDoc")), RTrim(objectDoc.Hyperlinks.Item(cnt1).ExtractLabel("DestName")))

                    rowDone = False
                End If
            Next

            For cnt1 = 1 To objectDoc.HyperlinkTextDestinations.Count
                OleSQLCmdParam(Cmd, "INSERT INTO tbl_destination_buf (ddoc, dname, cnt) VALUES (?, ?, 0)", source_doc, objectDoc.HyperlinkTextDestinations.Item(cnt1).Name)
                rowDone = False
            Next
            If rowDone = True Then '@2014.12追加
                objectDoc.Close(InDesign.idSaveOptions.idYes)
            End If

        Next

    End Sub

    ''' <summary>
    ''' Matches each hyperlink with its stored labels by name and by the first four characters of
    ''' the source document, e.g. "ch01_v2" matches "ch01". It then counts, per buffered
    ''' destination, the tbl_ref rows pointing at it and copies each matched destination's ddoc and
    ''' dname into tbl_crossref.
    ''' </summary>
    Public Sub Aliggnment_table(ByVal Cmd As OleDbCommand, ByVal Cmd2 As OleDbCommand)

        Dim reader As OleDbDataReader


        '   リンク元のテーブル情報を補正する。
        OleSQLCmd(Cmd, "UPDATE tbl_ref, tbl_crossref SET tbl_ref.flag = true, tbl_crossref.refflag = true " & _
                "WHERE tbl_crossref.sname = tbl_ref.sname And LEFT(tbl_crossref.sdoc,4) = LEFT(tbl_ref.sdoc,4)")


        OleSQLCmd(Cmd, "INSERT INTO tbl_destination (ddoc, dname, cnt, refflag) " & _
                    "SELECT tbl_destination_buf.ddoc, tbl_destination_buf.dname, Count(tbl_ref.dname) AS CUNT, true FROM tbl_ref, tbl_destination_buf, tbl_crossref " & _
                    "WHERE tbl_ref.dname = tbl_destination_buf.dname And Left(tbl_ref.ddoc, 4) = Left(tbl_destination_buf.ddoc, 4) AND tbl_ref.sname = tbl_crossref.sname And Left(tbl_ref.sdoc, 4) = Left(tbl_crossref.sdoc, 4) " & _
                    "GROUP BY tbl_destination_buf.ddoc, tbl_destination_buf.dname")
        Cmd2.CommandText = "SELECT tbl_crossref.sdoc, tbl_crossref.sname, tbl_destination.ddoc, tbl_destination.dname FROM tbl_crossref, tbl_destination, tbl_ref " & _
                           "WHERE LEFT(tbl_crossref.sdoc, 4) = LEFT(tbl_ref.sdoc, 4) AND tbl_crossref.sname = tbl_ref.sname AND LEFT(tbl_ref.ddoc, 4) = LEFT(tbl_destination.ddoc, 4) AND tbl_ref.dname = tbl_destination.dname AND tbl_crossref.refflag = True AND tbl_destination.refflag = true"
        ' This reader stays open while Cmd runs the updates, which is why a second command object
        ' is passed in.
        reader = Cmd2.ExecuteReader

        While reader.Read
            ' The update is keyed on the full sdoc and sname, although the join matched only the
            ' first four characters of sdoc.
            OleSQLCmdParam(Cmd, "UPDATE tbl_crossref SET ddoc = ?, " & _
                      "dname = ? " & _
                      "WHERE sdoc = ? AND sname = ?", reader("ddoc"), reader("dname"), reader("sdoc"), reader("sname"))
        End While

        reader.Close()
        reader = Nothing
        ' Cmd is passed ByVal, so this clears only the local reference; the caller's command stays
        ' usable.
        Cmd = Nothing

    End Sub


    ''' <summary>
    ''' Marks one tbl_crossref row as relinked, lowers the count of that exact destination, and
    ''' lowers cnt on every tbl_destination_buf row of the destination document.
    ''' </summary>
    Public Sub Aliggnment_table_after_setHyperLink(ByVal isdoc As String, ByVal isname As String, ByVal iddoc As String, ByVal idname As String, ByVal Cmd As OleDbCommand)

        OleSQLCmdParam(Cmd, "UPDATE tbl_crossref SET flag = true WHERE sdoc = ? AND sname = ? AND ddoc = ? AND dname = ?", isdoc, isname, iddoc, idname)
        OleSQLCmdParam(Cmd, "UPDATE tbl_destination SET cnt = cnt - 1 WHERE ddoc = ? AND dname = ?", iddoc, idname)
        OleSQLCmdParam(Cmd, "UPDATE tbl_destination_buf SET cnt = cnt - 1 WHERE ddoc = ?", iddoc)

    End Sub

    ''' <summary>
    ''' Builds the same path as Set_HyperLinks, so it finds the file only on the day that file was
    ''' created.
    ''' </summary>
    Public Sub DeleteMDB()
        Dim dbpath = System.IO.Path.GetTempPath & "\_hldb" & DateString & ".mdb"

        If System.IO.File.Exists(dbpath) Then
            System.IO.File.Delete(dbpath)
        End If
    End Sub
    ''' <summary>
    ''' Writes the headers and the first five columns of DataViewForm.DataGridView1 into a new
    ''' workbook, saves it as an .xls on the desktop, and quits Excel; exceptions reach the caller.
    ''' </summary>
    Public Function ExportExcelFile(ByVal Grid As System.Windows.Forms.DataGridView) As Boolean
        Dim xlApp As Excel.Application
        Dim xlBooks As Excel.Workbooks
        Dim xlBook As Excel.Workbook
        Dim xlSheets As Excel.Sheets
        Dim xlSheet As Excel.Worksheet
        Dim DG As System.Windows.Forms.DataGridView
        Dim Fname As String
        Dim i As Integer
        Dim Filenamekind As String
        DG = DataViewForm.DataGridView1
        'Excelアプリケーションを開く()
        xlApp = New Excel.Application()

        'DataViewFormのtextで通常処理とハイパーリンク処理に入ったか分ける
        If DataViewForm.Text = "ハイパーリンク修正結果" Or DataViewForm.Text = "リンク復元" Then
            ' Set_HyperLinks sets the title "リンク復元", while Update_CrossReference sets "相互参照" and
            ' so takes the other branch.
            Filenamekind = "HyperLink_Log"
        Else
            Filenamekind = "相互参照_Log"

        End If


        'Excel.Applicationオブジェクトの表示する      '←貼り付けが支障をきたすので，明示的に表示する必要があります．
        xlApp.Visible = True

        'ブックを追加する
        xlBook = xlApp.Workbooks.Add

        ' Excel's Worksheets collection is 1-based.
        xlSheet = xlBook.Worksheets(1)
        'ヘッダ
        xlSheet.Range("$A$1").Value = DG.Columns.Item(0).HeaderCell.Value
        xlSheet.Range("$B$1").Value = DG.Columns.Item(1).HeaderCell.Value
        xlSheet.Range("$C$1").Value = DG.Columns.Item(2).HeaderCell.Value
        xlSheet.Range("$D$1").Value = DG.Columns.Item(3).HeaderCell.Value
        xlSheet.Range("$E$1").Value = DG.Columns.Item(4).HeaderCell.Value

        'セルに書き込む
        For i = 1 To DG.RowCount Step 1
            ' Row 1 holds headers, so grid row i - 1 goes to Excel row i + 1; column A gets the
            ' running number i rather than the cell value.
            xlSheet.Range("$A$" & i + 1).Value = i
            xlSheet.Range("$B$" & i + 1).Value = Convert.ToString(DG(1, i - 1).Value)
            xlSheet.Range("$C$" & i + 1).Value = Convert.ToString(DG(2, i - 1).Value)
            xlSheet.Range("$D$" & i + 1).Value = Convert.ToString(DG(3, i - 1).Value)
            xlSheet.Range("$E$" & i + 1).Value = Convert.ToString(DG(4, i - 1).Value)
        Next i
        ' The file goes to the current user's desktop under a fixed name per kind.
        Fname = System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop).ToString()

        'ファイル名を付けて保存
        xlBook.SaveAs(Fname & "\" & Filenamekind & ".xls")

        'Excelアプリケーションを終了する
        xlApp.Quit()

        'オブジェクトを解放.
        xlSheet = Nothing
        xlBook = Nothing
        xlApp = Nothing

        ' The function returns True whenever it reaches the end.
        ExportExcelFile = True
    End Function

End Module
End Namespace
