' A stand-in for InDesign CS2 J's application (ProgID InDesign.Application.CS2_J), which
' CreateObject makes: the open books, read from the book files named in INDESIGN_BOOKS, and the open
' documents, with the collections that hand them out. Every instance shares one state, as attaching
' to the running application does. A book file is a text file with one document path a line,
' relative to the book's folder.
Imports System.Runtime.InteropServices

Namespace InDesignStandIn

<ProgId("InDesign.Application.CS2_J")>
Public Class Application
    Implements InDesign.Application

    Private Shared OpenBooks As List(Of Book)
    Friend Shared ReadOnly OpenDocuments As New List(Of Document)

    ''' <summary>
    ''' Forgets the open books and documents, so that the books are read again when next needed.
    ''' </summary>
    Public Shared Sub Reset()
        OpenBooks = Nothing
        OpenDocuments.Clear()
    End Sub

    Public ReadOnly Property Books() As InDesign.Books Implements InDesign.Application.Books
        Get
            If OpenBooks Is Nothing Then
                OpenBooks = New List(Of Book)
                For Each BookFile In Split(Environment.GetEnvironmentVariable("INDESIGN_BOOKS"), IO.Path.PathSeparator)
                    If BookFile <> "" Then
                        OpenBooks.Add(New Book(BookFile))
                    End If
                Next
            End If
            Return New Items(OpenBooks)
        End Get
    End Property

    Public ReadOnly Property Documents() As InDesign.Documents Implements InDesign.Application.Documents
        Get
            Return New Items(OpenDocuments)
        End Get
    End Property

    ''' <summary>
    ''' The document already open for that file, else the file read and added to Documents.
    ''' </summary>
    Public Function Open(ByVal From As Object, Optional ByVal ShowingWindow As Boolean = True) As Object Implements InDesign.Application.Open
        Dim Doc = Find(From)
        If Doc Is Nothing Then
            Doc = New Document(From)
            OpenDocuments.Add(Doc)
        End If
        Return Doc
    End Function

    ''' <summary>
    ''' The open document of that file, or Nothing. Paths compare as on Windows, without regard to case.
    ''' </summary>
    Friend Shared Function Find(ByVal Path As String) As Document
        Return OpenDocuments.Find(Function(Doc) String.Equals(Doc.FullName, FullPath(Path), StringComparison.OrdinalIgnoreCase))
    End Function

    ''' <summary>
    ''' A file's full path, a backslash read as the separator as on Windows.
    ''' </summary>
    Friend Shared Function FullPath(ByVal Path As String) As String
        Return IO.Path.GetFullPath(Path.Replace("\"c, IO.Path.DirectorySeparatorChar))
    End Function
End Class

Public Class Book
    Implements InDesign.Book

    Private ReadOnly File As String
    Private ReadOnly Contents As New List(Of BookContent)

    Public Sub New(ByVal File As String)
        Me.File = Application.FullPath(File)
        For Each Line In IO.File.ReadAllLines(Me.File)
            If Trim(Line) <> "" Then
                Contents.Add(New BookContent(Application.FullPath(IO.Path.Combine(IO.Path.GetDirectoryName(Me.File), Trim(Line)))))
            End If
        Next
    End Sub

    Public ReadOnly Property Name() As String Implements InDesign.Book.Name
        Get
            Return IO.Path.GetFileName(File)
        End Get
    End Property

    Public ReadOnly Property BookContents() As InDesign.BookContents Implements InDesign.Book.BookContents
        Get
            Return New Items(Contents)
        End Get
    End Property

    Public Property AutomaticDocumentConversion() As Boolean Implements InDesign.Book.AutomaticDocumentConversion
    Public Property AutomaticPagination() As Boolean Implements InDesign.Book.AutomaticPagination
End Class

Public Class BookContent
    Implements InDesign.BookContent

    Public Sub New(ByVal FullName As String)
        Me.FullName = FullName
    End Sub

    Public ReadOnly Property FullName() As String Implements InDesign.BookContent.FullName
End Class

''' <summary>
''' A collection: a snapshot taken when it is asked for, so that a caller may close documents while
''' it walks Documents. Count, Item(i) from 1, For Each.
''' </summary>
Public Class Items
    Implements InDesign.Books, InDesign.BookContents, InDesign.Documents, InDesign.Hyperlinks, InDesign.HyperlinkTextDestinations

    Private ReadOnly List As Object()

    Public Sub New(ByVal List As IEnumerable)
        Me.List = List.Cast(Of Object)().ToArray()
    End Sub

    Public ReadOnly Property Count() As Integer Implements InDesign.Hyperlinks.Count, InDesign.HyperlinkTextDestinations.Count
        Get
            Return List.Length
        End Get
    End Property

    Private ReadOnly Property Hyperlink(ByVal Index As Object) As InDesign.Hyperlink Implements InDesign.Hyperlinks.Item
        Get
            Return List(Index - 1)
        End Get
    End Property

    Private ReadOnly Property TextDestination(ByVal Index As Object) As InDesign.HyperlinkTextDestination Implements InDesign.HyperlinkTextDestinations.Item
        Get
            Return List(Index - 1)
        End Get
    End Property

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return List.GetEnumerator()
    End Function
End Class

''' <summary>
''' A document's URL destinations; Add makes a new one in the document.
''' </summary>
Public Class URLDestinations
    Inherits Items
    Implements InDesign.HyperlinkURLDestinations

    Private ReadOnly Doc As Document

    Public Sub New(ByVal Doc As Document, ByVal List As IEnumerable)
        MyBase.New(List)
        Me.Doc = Doc
    End Sub

    Public Function Add() As Object Implements InDesign.HyperlinkURLDestinations.Add
        Dim El = New XElement("HyperlinkURLDestination")
        Doc.Xml.Root.Add(El)
        Return New HyperlinkURLDestination(El, Doc)
    End Function
End Class

End Namespace
