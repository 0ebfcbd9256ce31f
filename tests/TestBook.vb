Imports System.Reflection

''' <summary>
''' A book for the InDesign stand-in: the documents, written into a temp folder of their own, listed
''' in order in Book.indb, which INDESIGN_BOOKS names; the stand-in's open books and documents are
''' forgotten, so that they are read afresh. Dispose deletes the folder.
''' </summary>
Public Class TestBook
    Implements IDisposable

    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New(ByVal ParamArray Documents() As (Name As String, Xml As XElement))
        Directory.CreateDirectory(Folder)
        File.WriteAllLines(PathOf("Book.indb"), Documents.Select(Function(Doc) Doc.Name))
        For Each Doc In Documents
            Doc.Xml.Save(PathOf(Doc.Name))
        Next
        Environment.SetEnvironmentVariable("INDESIGN_BOOKS", PathOf("Book.indb"))
        InDesignStandIn.Application.Reset()
    End Sub

    ''' <summary>
    ''' The full path of a file in the book's folder.
    ''' </summary>
    Public Function PathOf(ByVal Name As String) As String
        Return Path.Combine(Folder, Name)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(Folder, True)
    End Sub

End Class

Friend Module Jobs

    ''' <summary>
    ''' Runs a job that ends in a modal closing message, closing the message as a user would once it
    ''' shows; gives the message's caption.
    ''' </summary>
    Public Function CaptionOfClosingMessage(ByVal Job As Action) As String
        Dim Caption As String = Nothing
        Dim CloseMessage As New Timer With {.Interval = 100}
        AddHandler CloseMessage.Tick, Sub()
                                          For Each Shown As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                              If Shown.Modal Then
                                                  Caption = Shown.Text
                                                  Shown.Close()
                                              End If
                                          Next
                                      End Sub
        CloseMessage.Start()
        Job()
        CloseMessage.Stop()
        Return Caption
    End Function

    ''' <summary>
    ''' The program's default instance of the form (My.Forms.DataViewForm), which Module01 works on.
    ''' </summary>
    Public Function DefaultDataViewForm() As DataViewForm
        Dim Forms = GetType(DataViewForm).Assembly.GetType("My.MyProject").GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing, Nothing)
        Return CType(Forms.GetType().GetProperty("DataViewForm").GetValue(Forms, Nothing), DataViewForm)
    End Function

    ''' <summary>
    ''' The log file of that name on the desktop, where ExportExcelFile saves it.
    ''' </summary>
    Public Function DesktopLog(ByVal FileName As String) As String
        Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Desktop), FileName)
    End Function

    ''' <summary>
    ''' Each row of the grid as its cells' values joined by "|".
    ''' </summary>
    Public Function RowsOf(ByVal Grid As DataGridView) As IEnumerable(Of String)
        Return Grid.Rows.Cast(Of DataGridViewRow).Select(Function(Row) String.Join("|", Row.Cells.Cast(Of DataGridViewCell).Select(Function(Cell) Convert.ToString(Cell.Value))))
    End Function

End Module
