' A stand-in for an InDesign document and what is in it: pages holding text frames holding text
' destinations, URL destinations, and hyperlinks with their source text, destination and labels.
' The document file is XML in its plainest form, read on opening and written back by Save:
'   <Document>
'     <Page Name="12">
'       <TextFrame><HyperlinkTextDestination Name="Fig1">Figure 1</HyperlinkTextDestination></TextFrame>
'     </Page>
'     <HyperlinkURLDestination Name="http://example.com/" />
'     <Hyperlink Name="Link1" DestinationDocument="B.indd" Destination="Fig1">
'       <HyperlinkTextSource>5ページ参照</HyperlinkTextSource>
'       <Label Key="DestDoc">B</Label>
'     </Hyperlink>
'   </Document>
' A hyperlink records its destination as the file name of the destination's document (in the same
' folder) and the destination's name.
Namespace InDesignStandIn

Public Class Document
    Implements InDesign.Document

    Friend ReadOnly Xml As XDocument

    ''' <summary>
    ''' Reads the document file; only Application.Open adds the document to Documents.
    ''' </summary>
    Public Sub New(ByVal Path As String)
        FullName = Application.FullPath(Path)
        Xml = XDocument.Parse(IO.File.ReadAllText(FullName))
    End Sub

    Public ReadOnly Property FullName() As String Implements InDesign.Document.FullName

    Public ReadOnly Property Name() As String Implements InDesign.Document.Name
        Get
            Return IO.Path.GetFileName(FullName)
        End Get
    End Property

    Public ReadOnly Property Parent() As Object
        Get
            Return New Application
        End Get
    End Property

    Public ReadOnly Property Hyperlinks() As InDesign.Hyperlinks Implements InDesign.Document.Hyperlinks
        Get
            Return New Items(Xml.Root.Elements("Hyperlink").Select(Function(El) New Hyperlink(El, Me)))
        End Get
    End Property

    Public ReadOnly Property HyperlinkTextDestinations() As InDesign.HyperlinkTextDestinations Implements InDesign.Document.HyperlinkTextDestinations
        Get
            Return New Items(Xml.Root.Descendants("HyperlinkTextDestination").Select(Function(El) New HyperlinkTextDestination(El, Me)))
        End Get
    End Property

    Public ReadOnly Property HyperlinkURLDestinations() As InDesign.HyperlinkURLDestinations Implements InDesign.Document.HyperlinkURLDestinations
        Get
            Return New URLDestinations(Me, Xml.Root.Elements("HyperlinkURLDestination").Select(Function(El) New HyperlinkURLDestination(El, Me)))
        End Get
    End Property

    ''' <summary>
    ''' The text or URL destination of that name, or Nothing.
    ''' </summary>
    Friend Function FindDestination(ByVal DestName As String) As Object
        For Each Dest In HyperlinkTextDestinations
            If Dest.Name = DestName Then Return Dest
        Next
        For Each Dest In HyperlinkURLDestinations
            If Dest.Name = DestName Then Return Dest
        Next
        Return Nothing
    End Function

    Public Sub Save() Implements InDesign.Document.Save
        Xml.Save(FullName)
    End Sub

    ''' <summary>
    ''' idYes saves and closes; idNo closes without saving.
    ''' </summary>
    Public Sub Close(Optional ByVal Saving As InDesign.idSaveOptions = InDesign.idSaveOptions.idAsk) Implements InDesign.Document.Close
        If Saving = InDesign.idSaveOptions.idYes Then
            Save()
        End If
        Application.OpenDocuments.Remove(Me)
    End Sub
End Class

Public Class Hyperlink
    Implements InDesign.Hyperlink

    Private ReadOnly El As XElement
    Private ReadOnly Doc As Document

    Public Sub New(ByVal El As XElement, ByVal Doc As Document)
        Me.El = El
        Me.Doc = Doc
    End Sub

    Public ReadOnly Property Name() As String Implements InDesign.Hyperlink.Name
        Get
            Return El.@Name
        End Get
    End Property

    Public ReadOnly Property Source() As Object Implements InDesign.Hyperlink.Source
        Get
            Return New HyperlinkTextSource(El.Element("HyperlinkTextSource"), Doc)
        End Get
    End Property

    ''' <summary>
    ''' The destination in its document: the open one, else the file read without opening it. Where
    ''' the file or the destination is gone, a record answering Name and Parent.Name.
    ''' </summary>
    Public Property Destination() As Object Implements InDesign.Hyperlink.Destination
        Get
            Dim DestFile = IO.Path.Combine(IO.Path.GetDirectoryName(Doc.FullName), El.@DestinationDocument)
            Dim DestDoc = Application.Find(DestFile)
            If DestDoc Is Nothing AndAlso IO.File.Exists(DestFile) Then
                DestDoc = New Document(DestFile)
            End If
            Dim Dest = If(DestDoc Is Nothing, Nothing, DestDoc.FindDestination(El.@Destination))
            If Dest IsNot Nothing Then
                Return Dest
            End If
            Return New DestinationRecord(El.@Destination, New DestinationRecord(El.@DestinationDocument, Nothing))
        End Get
        Set(ByVal Value As Object)
            El.SetAttributeValue("DestinationDocument", Value.Parent.Name)
            El.SetAttributeValue("Destination", Value.Name)
        End Set
    End Property

    Public Sub InsertLabel(ByVal Key As String, ByVal Value As String) Implements InDesign.Hyperlink.InsertLabel
        Dim Label = LabelOf(Key)
        If Label Is Nothing Then
            Label = New XElement("Label", New XAttribute("Key", Key))
            El.Add(Label)
        End If
        Label.Value = Value
    End Sub

    Public Function ExtractLabel(ByVal Key As String) As String Implements InDesign.Hyperlink.ExtractLabel
        Dim Label = LabelOf(Key)
        Return If(Label Is Nothing, "", Label.Value)
    End Function

    ''' <summary>
    ''' The link's label of that key, or Nothing.
    ''' </summary>
    Private Function LabelOf(ByVal Key As String) As XElement
        Return El.Elements("Label").FirstOrDefault(Function(L) L.@Key = Key)
    End Function
End Class

Public Class HyperlinkTextSource
    Private ReadOnly El As XElement
    Private ReadOnly Doc As Document

    Public Sub New(ByVal El As XElement, ByVal Doc As Document)
        Me.El = El
        Me.Doc = Doc
    End Sub

    Public ReadOnly Property SourceText() As Text
        Get
            Return New Text(El, Doc)
        End Get
    End Property
End Class

''' <summary>
''' The text of a hyperlink source or of a text destination.
''' </summary>
Public Class Text
    Private ReadOnly El As XElement
    Private ReadOnly Doc As Document

    Public Sub New(ByVal El As XElement, ByVal Doc As Document)
        Me.El = El
        Me.Doc = Doc
    End Sub

    Public Property Contents() As String
        Get
            Return El.Value
        End Get
        Set(ByVal Value As String)
            El.Value = Value
        End Set
    End Property

    ''' <summary>
    ''' The text frames holding the text, from 1, handed out as InDesign.TextFrame.
    ''' </summary>
    Public ReadOnly Property ParentTextFrames(ByVal Index As Integer) As InDesign.TextFrame
        Get
            Return DispatchProxy.Wrap(Of InDesign.TextFrame)(New TextFrame(El.Ancestors("TextFrame").ElementAt(Index - 1), Doc))
        End Get
    End Property
End Class

Public Class HyperlinkTextDestination
    Implements InDesign.HyperlinkTextDestination

    Private ReadOnly El As XElement

    Public Sub New(ByVal El As XElement, ByVal Doc As Document)
        Me.El = El
        Parent = Doc
    End Sub

    Public ReadOnly Property Name() As String Implements InDesign.HyperlinkTextDestination.Name
        Get
            Return El.@Name
        End Get
    End Property

    Public ReadOnly Property Parent() As Document

    Public ReadOnly Property DestinationText() As Text
        Get
            Return New Text(El, Parent)
        End Get
    End Property
End Class

Public Class HyperlinkURLDestination
    Private ReadOnly El As XElement

    Public Sub New(ByVal El As XElement, ByVal Doc As Document)
        Me.El = El
        Parent = Doc
    End Sub

    Public ReadOnly Property Name() As String
        Get
            Return El.@Name
        End Get
    End Property

    Public ReadOnly Property Parent() As Document

    Public Sub Delete()
        El.Remove()
    End Sub
End Class

''' <summary>
''' A text frame on a page; handed out through DispatchProxy as InDesign.TextFrame.
''' </summary>
Public Class TextFrame
    Private ReadOnly El As XElement
    Private ReadOnly Doc As Document

    Public Sub New(ByVal El As XElement, ByVal Doc As Document)
        Me.El = El
        Me.Doc = Doc
    End Sub

    Public ReadOnly Property Parent() As Object
        Get
            Return New Page(El.Parent, Doc)
        End Get
    End Property
End Class

Public Class Page
    Private ReadOnly El As XElement
    Private ReadOnly Doc As Document

    Public Sub New(ByVal El As XElement, ByVal Doc As Document)
        Me.El = El
        Me.Doc = Doc
    End Sub

    Public ReadOnly Property Name() As String
        Get
            Return El.@Name
        End Get
    End Property

    Public ReadOnly Property Parent() As Object
        Get
            Return Doc
        End Get
    End Property
End Class

''' <summary>
''' A hyperlink's record of a destination, or of its document, that is gone: Name, and Parent (the
''' document's record).
''' </summary>
Public Class DestinationRecord
    Public Sub New(ByVal Name As String, ByVal Parent As DestinationRecord)
        Me.Name = Name
        Me.Parent = Parent
    End Sub

    Public ReadOnly Property Name() As String
    Public ReadOnly Property Parent() As DestinationRecord
End Class

End Namespace
