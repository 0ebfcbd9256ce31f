Imports System.Data.OleDb

''' <summary>
''' リンク復元 and ハイパーリンク修正, and the relinking and destination search they rest on, over a book
''' whose documents were renamed from ab01_old and ab02_old: link1's labels name its destination as it
''' was (ab02_old / 図1), now in ab02_new; link2 and link3 point at destinations that no document
''' holds, and carry no labels.
''' </summary>
Public Class LinkRestoreTests
    Implements IDisposable

    Private ReadOnly BookFiles As TestBook

    Public Sub New()
        ' Ab01 holds its own destination 表1 on page 1; its three links still name ab02_old.indd,
        ' and only link1 carries DestDoc and DestName labels.
        Dim Ab01 = <Document>
                       <Page Name="1">
                           <TextFrame><HyperlinkTextDestination Name="表1">表1</HyperlinkTextDestination></TextFrame>
                       </Page>
                       <Hyperlink Name="link1" DestinationDocument="ab02_old.indd" Destination="図1">
                           <HyperlinkTextSource>図1参照</HyperlinkTextSource>
                           <Label Key="DestDoc">ab02_old</Label>
                           <Label Key="DestName">図1</Label>
                       </Hyperlink>
                       <Hyperlink Name="link2" DestinationDocument="ab02_old.indd" Destination="図8">
                           <HyperlinkTextSource>図8参照</HyperlinkTextSource>
                       </Hyperlink>
                       <Hyperlink Name="link3" DestinationDocument="ab02_old.indd" Destination="図9">
                           <HyperlinkTextSource>図9参照</HyperlinkTextSource>
                       </Hyperlink>
                   </Document>
        ' Ab02 holds 図1 and 図2; 図7, 図8 and 図9 exist in no document of the book.
        Dim Ab02 = <Document>
                       <Page Name="2">
                           <TextFrame>
                               <HyperlinkTextDestination Name="図1">図1</HyperlinkTextDestination>
                               <HyperlinkTextDestination Name="図2">図2</HyperlinkTextDestination>
                           </TextFrame>
                       </Page>
                   </Document>
        ' The files are named _new while the links still name _old, as after a rename.
        BookFiles = New TestBook(("ab01_new.indd", Ab01), ("ab02_new.indd", Ab02))
    End Sub

    ' The day's database that リンク復元 leaves while its window is open.
    Public Sub Dispose() Implements IDisposable.Dispose
        DeleteMDB()
        BookFiles.Dispose()
    End Sub

    ''' <summary>
    ''' Each hyperlink of the document file: name, destination document and name, labels.
    ''' </summary>
    Private Function LinksIn(ByVal Name As String) As String()
        ' For example, link1 as built reads link1>ab02_old.indd/図1|DestDoc=ab02_old|DestName=図1.
        Return XDocument.Load(BookFiles.PathOf(Name)).Root.Elements("Hyperlink").Select(Function(Link) Link.@Name & ">" & Link.@DestinationDocument & "/" & Link.@Destination & String.Concat(Link.Elements("Label").Select(Function(Label) "|" & Label.@Key & "=" & Label.Value))).ToArray()
    End Function

    <Fact>
    Public Sub Set_HyperLinks_RelinksEachLinkToTheDestinationItsLabelsName_AndFlagsTheRest()
        Assert.Equal("処理終了", CaptionOfClosingMessage(AddressOf Set_HyperLinks))

        Dim Grid = DefaultDataViewForm().DataGridView1
        Assert.Equal({"No", "ドキュメント", "リンク名", "リンク先ドキュメント", "リンク先名", "フラグ"}, Grid.Columns.Cast(Of DataGridViewColumn).Select(Function(Column) Column.HeaderText))
        ' link1's label ab02_old matches ab02_new on its first four characters, ab02, which holds
        ' 図1; link2 and link3 have no labels, so their destinations stay blank and their flag is
        ' -1.
        Assert.Equal({"1|ab01_new|link1|ab02_new|図1|",
                      "2|ab01_new|link2|||-1",
                      "3|ab01_new|link3|||-1"}, RowsOf(Grid))
        ' Only link1 is rewritten on disk, its labels along with its destination; the flagged
        ' links are left as they were.
        Assert.Equal({"link1>ab02_new.indd/図1|DestDoc=ab02_new|DestName=図1",
                      "link2>ab02_old.indd/図8",
                      "link3>ab02_old.indd/図9"}, LinksIn("ab01_new.indd"))
        Assert.Empty(New InDesignStandIn.Application().Documents)
    End Sub

    <Fact>
    Public Sub HyperLinkButton_RelinksEachFlaggedRowToTheDestinationTypedIntoIt()
        CaptionOfClosingMessage(AddressOf Set_HyperLinks)
        Dim Form = DefaultDataViewForm()
        Dim Grid = Form.DataGridView1
        ' Columns 3 and 4 are the destination document and name; link2 is given an existing 図2,
        ' link3 a 図7 that no document holds.
        Grid.Rows(1).Cells(3).Value = "ab02_new"
        Grid.Rows(1).Cells(4).Value = "図2"
        Grid.Rows(2).Cells(3).Value = "ab02_new"
        Grid.Rows(2).Cells(4).Value = "図7"

        Form.HyperLinkButton.PerformClick()

        Assert.Equal("ハイパーリンク修正結果", Form.Text)
        ' Row 2's flag clears once its link is reset, while row 3 keeps -1 along with the values
        ' typed into it.
        Assert.Equal({"1|ab01_new|link1|ab02_new|図1|",
                      "2|ab01_new|link2|ab02_new|図2|",
                      "3|ab01_new|link3|ab02_new|図7|-1"}, RowsOf(Grid))
        ' link3's file entry is unchanged, as its typed destination could not be found.
        Assert.Equal({"link1>ab02_new.indd/図1|DestDoc=ab02_new|DestName=図1",
                      "link2>ab02_new.indd/図2|DestDoc=ab02_new|DestName=図2",
                      "link3>ab02_old.indd/図9"}, LinksIn("ab01_new.indd"))

        Dim LogPath = DesktopLog("HyperLink_Log.xls")
        File.Delete(LogPath)
        Form.ExcelButton.PerformClick()
        Assert.Equal("2" & vbTab & "ab01_new" & vbTab & "link2" & vbTab & "ab02_new" & vbTab & "図2", File.ReadAllLines(LogPath)(2))
        File.Delete(LogPath)

        ' The day's database exists while the form is open and is gone once the form closes.
        Dim DbPath = Form.dbpath.Text
        Assert.True(File.Exists(DbPath))
        Form.Close()
        Assert.False(File.Exists(DbPath))
    End Sub

    <Fact>
    Public Sub Set_HyperLink_InItsOwnDocumentTakesOnlyTheExactNameAndSaves()
        Dim InddApp As InDesign.Application = CreateObject("InDesign.Application.CS2_J")
        Dim Doc As InDesign.Document = InddApp.Open(BookFiles.PathOf("ab01_new.indd"))
        ' Items count from 1, so this is link2.
        Dim Link = Doc.Hyperlinks.Item(2)

        ' In its own document only the exact name matches, so 表 1 with a space fails; no command
        ' is given for this case.
        Assert.False(Set_HyperLink(InddApp, Doc, Link, Doc.FullName, "表 1", Nothing))
        Assert.True(Set_HyperLink(InddApp, Doc, Link, Doc.FullName, "表1", Nothing))
        ' Read from the file with no Save call here, so the own-document path saves by itself.
        Assert.Equal("link2>ab01_new.indd/表1|DestDoc=ab01_new|DestName=表1", LinksIn("ab01_new.indd")(1))
    End Sub

    <Fact>
    Public Sub Set_HyperLink_InAnotherDocumentIgnoresWhitespace_OrGivesFalse()
        Dim DbPath = BookFiles.PathOf("links.mdb")
        Create_mdb(DbPath)
        ' Opened after Create_mdb, since the replacement opens an existing file only.
        Dim Cmd As New OleDbCommand With {.Connection = New OleDbConnection With {.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" + DbPath}}
        Cmd.Connection.Open()
        Dim InddApp As InDesign.Application = CreateObject("InDesign.Application.CS2_J")
        Dim Doc As InDesign.Document = InddApp.Open(BookFiles.PathOf("ab01_new.indd"))
        Dim Link = Doc.Hyperlinks.Item(2)

        Assert.False(Set_HyperLink(InddApp, Doc, Link, BookFiles.PathOf("ab02_new.indd"), "図7", Cmd))
        ' Leading and trailing spaces and the line break inside the name are ignored, so this
        ' finds 図2.
        Assert.True(Set_HyperLink(InddApp, Doc, Link, BookFiles.PathOf("ab02_new.indd"), " 図" & vbCrLf & "2 ", Cmd))
        Cmd.Connection.Close()
        ' Unlike the own-document case, the document is saved here before the file is read.
        Doc.Save()
        Assert.Equal("link2>ab02_new.indd/図2|DestDoc=ab02_new|DestName=図2", LinksIn("ab01_new.indd")(1))
    End Sub

    <Fact>
    Public Sub Get_DestinationFile_FindsTheBookDocumentOfTheSameFirstFourCharactersHoldingTheName_OrFalse()
        Dim InddApp As InDesign.Application = CreateObject("InDesign.Application.CS2_J")
        Dim Book = InddApp.Books.Cast(Of InDesign.Book).Single()
        Dim Doc As InDesign.Document = InddApp.Open(BookFiles.PathOf("ab01_new.indd"))

        ' ab02_old shares ab02 with ab02_new, which holds 図1, so that document's full path is
        ' returned.
        Assert.Equal(BookFiles.PathOf("ab02_new.indd"), Get_DestinationFile(Book, "図1", "ab02_old", InddApp, Doc))
        ' No book document starts with ab03, so the string False comes back, as it does below when
        ' ab02_new lacks 図7.
        Assert.Equal("False", Get_DestinationFile(Book, "図1", "ab03_old", InddApp, Doc))
        Assert.Equal("False", Get_DestinationFile(Book, "図7", "ab02_old", InddApp, Doc))
    End Sub

    <Fact>
    Public Sub DeleteMDB_DeletesTheDaysDatabaseOnly()
        ' DateString gives the date as MM-dd-yyyy, so yesterday's name is built in the same
        ' format.
        Dim Today = Path.Combine(Path.GetTempPath(), "_hldb" & DateString & ".mdb")
        Dim OtherDay = Path.Combine(Path.GetTempPath(), "_hldb" & DateAndTime.Today.AddDays(-1).ToString("MM-dd-yyyy") & ".mdb")
        File.WriteAllText(Today, "")
        File.WriteAllText(OtherDay, "")

        DeleteMDB()

        Assert.False(File.Exists(Today))
        ' DeleteMDB removes only the file named for today.
        Assert.True(File.Exists(OtherDay))
        File.Delete(OtherDay)
    End Sub

End Class
