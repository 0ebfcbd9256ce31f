' Test classes run one at a time: under Mono, windows driven from two threads at once crash the test
' host (fontconfig), and INDESIGN_BOOKS belongs to the whole process.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' 相互参照 and the page and book checks it relies on, over a book of two documents that each test
''' writes into its own temp folder for the InDesign stand-in (INDESIGN_BOOKS).
''' </summary>
Public Class InDesignTests
    Implements IDisposable

    Private ReadOnly BookFiles As TestBook

    Public Sub New()
        ' A's first three links point at destinations in B and carry page references in three
        ' forms; the fourth goes to a URL destination and has no page to take.
        Dim A = <Document>
                    <HyperlinkURLDestination Name="http://example.com/"/>
                    <Hyperlink Name="Link1" DestinationDocument="B.indd" Destination="Fig1">
                        <HyperlinkTextSource>5ページ参照</HyperlinkTextSource>
                    </Hyperlink>
                    <Hyperlink Name="Link2" DestinationDocument="B.indd" Destination="Table1">
                        <HyperlinkTextSource>see Page 9</HyperlinkTextSource>
                    </Hyperlink>
                    <Hyperlink Name="Link3" DestinationDocument="B.indd" Destination="Fig1">
                        <HyperlinkTextSource>図1 P.7</HyperlinkTextSource>
                    </Hyperlink>
                    <Hyperlink Name="Web" DestinationDocument="A.indd" Destination="http://example.com/">
                        <HyperlinkTextSource>Webサイト</HyperlinkTextSource>
                    </Hyperlink>
                </Document>
        ' Fig1 sits on page "12" and Table1 on page "3", so the expected texts become 12ページ参照, see
        ' page 3 and 図1 P.12.
        Dim B = <Document>
                    <Page Name="3">
                        <TextFrame><HyperlinkTextDestination Name="Table1">表1</HyperlinkTextDestination></TextFrame>
                    </Page>
                    <Page Name="12">
                        <TextFrame><HyperlinkTextDestination Name="Fig1">図1</HyperlinkTextDestination></TextFrame>
                    </Page>
                </Document>
        BookFiles = New TestBook(("A.indd", A), ("B.indd", B))
        ' Written beside the book's files but not made part of the book, so CheckDocInBook has a
        ' document outside it.
        File.WriteAllText(BookFiles.PathOf("Other.indd"), "<Document />")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        BookFiles.Dispose()
    End Sub

    <Fact>
    Public Sub Update_CrossReference_RewritesEachPageReferenceToItsDestinationsPageAndSaves()
        Assert.Equal("処理終了", CaptionOfClosingMessage(AddressOf Update_CrossReference))
        ' Rows read No|document|link|before|after; the URL link keeps its text and gets an empty
        ' after value.
        Assert.Equal({"1|A|Link1|5ページ参照|12ページ参照",
                      "2|A|Link2|see Page 9|see page 3",
                      "3|A|Link3|図1 P.7|図1 P.12",
                      "4|A|Web|Webサイト|"}, RowsOf(DefaultDataViewForm().DataGridView1))

        ' Each hyperlink's child elements are joined with their Key attribute in front, so a label
        ' reads as DestDocB, key and value run together, and the text source shows only its text.
        Dim Links = XDocument.Load(BookFiles.PathOf("A.indd")).Root.Elements("Hyperlink").Select(Function(Link) String.Join("|", Link.Elements().Select(Function(El) If(El.@Key, "") & El.Value)))
        Assert.Equal({"12ページ参照|DestDocB|DestNameFig1",
                      "see page 3|DestDocB|DestNameTable1",
                      "図1 P.12|DestDocB|DestNameFig1",
                      "Webサイト"}, Links)
        ' The run is expected to leave no document open.
        Assert.Empty(New InDesignStandIn.Application().Documents)
    End Sub

    <Fact>
    Public Sub GetPageNoAndGetDocument_FindThePageAndDocumentOfAFrame_OrFalseAndNothing()
        Dim InddApp As InDesign.Application = CreateObject("InDesign.Application.CS2_J")
        Dim B As InDesign.Document = InddApp.Open(BookFiles.PathOf("B.indd"))
        ' Collection items count from 1; B's second text destination in document order is Fig1, on
        ' page 12.
        Dim Fig1 As Object = B.HyperlinkTextDestinations.Item(2)
        Assert.Equal("12", GetPageNo(Fig1.DestinationText.ParentTextFrames(1)))
        Assert.Same(B, GetDocument(Fig1.DestinationText.ParentTextFrames(1)))

        ' The frame's parent is the application itself, so walking up its parents meets neither a
        ' page nor a document.
        Dim Loose = DispatchProxy.Wrap(Of InDesign.TextFrame)(New LooseFrame With {.Parent = InddApp})
        Assert.Equal("False", GetPageNo(Loose))
        Assert.Null(GetDocument(Loose))
    End Sub

    ''' <summary>
    ''' A text frame whose parent chain holds no page and no document.
    ''' </summary>
    Public Class LooseFrame
        Public Property Parent As Object
    End Class

    <Fact>
    Public Sub CheckDocInBook_ComparesPathsWithoutRegardToCase()
        Dim InddApp As InDesign.Application = CreateObject("InDesign.Application.CS2_J")
        Dim Book = InddApp.Books.Cast(Of InDesign.Book).Single()
        ' b.INDD differs from B.indd only in case and still counts as a document of the book.
        Assert.True(CheckDocInBook(InddApp.Open(BookFiles.PathOf("b.INDD")), Book))
        Assert.False(CheckDocInBook(InddApp.Open(BookFiles.PathOf("Other.indd")), Book))
    End Sub

End Class
