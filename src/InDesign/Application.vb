Imports System.Runtime.InteropServices

Namespace InDesign

''' <summary>
''' The application, its books and documents, and their hyperlinks, with the members that
''' CrossReference.Module01 calls. DispIds are those of the same members declared elsewhere in this
''' folder. Source and Destination of a hyperlink are VARIANTs: a text source or destination, or a
''' URL destination.
''' </summary>
Public Interface Application
    ''' <summary>
    ''' Books exposes only enumeration, with no Count or Item, so callers reach each book through
    ''' For Each.
    ''' </summary>
    <DispId(1114598259)> ReadOnly Property Books() As Books
    <DispId(1685021555)> ReadOnly Property Documents() As Documents
    ''' <summary>
    ''' Open returns a plain Object rather than a Document, so callers must cast the result
    ''' themselves; ShowingWindow is True when omitted.
    ''' </summary>
    <DispId(1868853091)> Function Open(ByVal From As Object, Optional ByVal ShowingWindow As Boolean = True) As Object
End Interface

Public Interface Books
    Inherits System.Collections.IEnumerable
End Interface

Public Interface Book
    ''' <summary>
    ''' DispId 0 makes Name the default member, so a late-bound read of the object's value yields
    ''' Name.
    ''' </summary>
    <DispId(0)> ReadOnly Property Name() As String
    ReadOnly Property BookContents() As BookContents
    Property AutomaticDocumentConversion() As Boolean
    Property AutomaticPagination() As Boolean
End Interface

Public Interface BookContents
    Inherits System.Collections.IEnumerable
End Interface

Public Interface BookContent
    ''' <summary>
    ''' FullName carries the same DispId here as in Document, so both interfaces dispatch to the
    ''' same member id.
    ''' </summary>
    <DispId(1718509933)> ReadOnly Property FullName() As String
End Interface

Public Interface Documents
    Inherits System.Collections.IEnumerable
End Interface

Public Interface Document
    <DispId(0)> ReadOnly Property Name() As String
    <DispId(1718509933)> ReadOnly Property FullName() As String
    ReadOnly Property Hyperlinks() As Hyperlinks
    ReadOnly Property HyperlinkTextDestinations() As HyperlinkTextDestinations
    ReadOnly Property HyperlinkURLDestinations() As HyperlinkURLDestinations
    Sub Save()
    ''' <summary>
    ''' Calling Close with no argument passes idAsk.
    ''' </summary>
    Sub Close(Optional ByVal Saving As idSaveOptions = idSaveOptions.idAsk)
End Interface

''' <summary>
''' Unlike HyperlinkTextDestinations, this collection does not inherit IEnumerable, so iteration
''' must go through Count and Item.
''' </summary>
Public Interface Hyperlinks
    <DispId(1668183141)> ReadOnly Property Count() As Integer
    <DispId(0)> Default ReadOnly Property Item(ByVal Index As Object) As Hyperlink
End Interface

Public Interface Hyperlink
    <DispId(0)> ReadOnly Property Name() As String
    ReadOnly Property Source() As Object
    ''' <summary>
    ''' Destination is the only settable property of Hyperlink, because Source is read-only.
    ''' </summary>
    Property Destination() As Object
    <DispId(1768836194)> Sub InsertLabel(ByVal Key As String, ByVal Value As String)
    <DispId(1702382690)> Function ExtractLabel(ByVal Key As String) As String
End Interface

Public Interface HyperlinkTextDestinations
    Inherits System.Collections.IEnumerable
    ''' <summary>
    ''' Count uses the same DispId as Hyperlinks.Count.
    ''' </summary>
    <DispId(1668183141)> ReadOnly Property Count() As Integer
    <DispId(0)> Default ReadOnly Property Item(ByVal Index As Object) As HyperlinkTextDestination
End Interface

Public Interface HyperlinkTextDestination
    <DispId(0)> ReadOnly Property Name() As String
End Interface

Public Interface HyperlinkURLDestinations
    Inherits System.Collections.IEnumerable
    ''' <summary>
    ''' Add takes no arguments and returns Object, so the new destination must be cast before any of
    ''' its members are used.
    ''' </summary>
    <DispId(1668441452)> Function Add() As Object
End Interface

End Namespace
