' Stand-in for Excel (a host program reached through COM), with the members that
' CrossReference.Module01's ExportExcelFile calls: `New Excel.Application` makes this Application
' (the CoClass of Excel.Application). Workbooks.Add gives a workbook with one worksheet; its cells are
' set and read by A1 address, and SaveAs writes them to the file as tab-separated text, a line a row.
' Workbook and Worksheet are handed out through DispatchProxy, as the large Excel.Workbook and
' Excel.Worksheet interfaces.
Imports System.IO
Imports System.Text.RegularExpressions

Namespace ExcelStandIn

Public Class Application
    Implements Global.Excel.Application

    Private ReadOnly BooksOfApplication As New Workbooks

    Public Property Visible() As Boolean Implements Global.Excel.Application.Visible

    Public ReadOnly Property Workbooks() As Global.Excel.Workbooks Implements Global.Excel.Application.Workbooks
        Get
            Return BooksOfApplication
        End Get
    End Property

    ' Nothing is left open outside the objects handed out, so quitting has nothing to close.
    Public Sub Quit() Implements Global.Excel.Application.Quit
    End Sub
End Class

Public Class Workbooks
    Implements Global.Excel.Workbooks

    Public Function Add() As Global.Excel.Workbook Implements Global.Excel.Workbooks.Add
        Return DispatchProxy.Wrap(Of Global.Excel.Workbook)(New Workbook)
    End Function
End Class

Public Class Workbook
    Private ReadOnly SheetsOfBook As New Sheets

    Public ReadOnly Property Worksheets() As Global.Excel.Sheets
        Get
            Return SheetsOfBook
        End Get
    End Property

    ' Excel's own file format is not written: the first sheet's cells go to Filename as text. The
    ' caller's further arguments (format, passwords, access mode and the like) are not used.
    Public Sub SaveAs(ByVal Filename As Object, ByVal ParamArray Unused() As Object)
        File.WriteAllText(CStr(Filename), SheetsOfBook.First.Text())
    End Sub
End Class

Public Class Sheets
    Implements Global.Excel.Sheets

    Public ReadOnly First As New Worksheet

    ' The workbook has one worksheet: Item(1).
    Default Public ReadOnly Property Item(ByVal Index As Object) As Object Implements Global.Excel.Sheets.Item
        Get
            If CInt(Index) <> 1 Then Throw New ArgumentOutOfRangeException("Index")
            Return DispatchProxy.Wrap(Of Global.Excel.Worksheet)(First)
        End Get
    End Property
End Class

Public Class Worksheet
    ' Cell values by (row, column), both from 1.
    Private ReadOnly Cells As New Dictionary(Of Tuple(Of Integer, Integer), Object)

    Public ReadOnly Property Range(ByVal Address As Object) As Global.Excel.Range
        Get
            Dim A1 = Regex.Match(CStr(Address), "^\$?([A-Za-z]+)\$?([0-9]+)$")
            If Not A1.Success Then Throw New ArgumentException("Not a cell address: " & CStr(Address))
            Dim Column = 0
            For Each Letter In A1.Groups(1).Value.ToUpperInvariant()
                Column = Column * 26 + (AscW(Letter) - AscW("A"c) + 1)
            Next
            Return New Range(Cells, Tuple.Create(CInt(A1.Groups(2).Value), Column))
        End Get
    End Property

    ' The cells as tab-separated text, a line a row, from row 1 and column 1 to the last used ones.
    Public Function Text() As String
        Dim LastRow = 0, LastColumn = 0
        For Each Key In Cells.Keys
            LastRow = Math.Max(LastRow, Key.Item1)
            LastColumn = Math.Max(LastColumn, Key.Item2)
        Next
        Dim Lines As New System.Text.StringBuilder
        For Row = 1 To LastRow
            Dim Fields(LastColumn - 1) As String
            For Column = 1 To LastColumn
                Dim Value As Object = Nothing
                Cells.TryGetValue(Tuple.Create(Row, Column), Value)
                Fields(Column - 1) = Convert.ToString(Value)
            Next
            Lines.Append(String.Join(vbTab, Fields)).Append(vbCrLf)
        Next
        Return Lines.ToString()
    End Function
End Class

Public Class Range
    Implements Global.Excel.Range

    Private ReadOnly Cells As Dictionary(Of Tuple(Of Integer, Integer), Object)
    Private ReadOnly Cell As Tuple(Of Integer, Integer)

    Public Sub New(ByVal Cells As Dictionary(Of Tuple(Of Integer, Integer), Object), ByVal Cell As Tuple(Of Integer, Integer))
        Me.Cells = Cells
        Me.Cell = Cell
    End Sub

    Public Property Value() As Object Implements Global.Excel.Range.Value
        Get
            Dim Result As Object = Nothing
            Cells.TryGetValue(Cell, Result)
            Return Result
        End Get
        Set(ByVal NewValue As Object)
            Cells(Cell) = NewValue
        End Set
    End Property
End Class

End Namespace
