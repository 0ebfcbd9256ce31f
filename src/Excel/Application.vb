Imports System.Runtime.InteropServices

Namespace Excel

''' <summary>
''' The application, its workbooks, sheets and ranges, with the members that
''' CrossReference.Module01 calls. Workbooks has the DispId of _Global.Workbooks; no file of this
''' folder declares the others. No file holds the application's GUID either, so Application has only
''' the CoClass attribute, which makes `New Application` create the stand-in, ExcelStandIn.Application.
''' </summary>
<CoClass(GetType(ExcelStandIn.Application))>
Public Interface Application
    Property Visible() As Boolean
    <DispId(572)> ReadOnly Property Workbooks() As Workbooks
    Sub Quit()
End Interface

Public Interface Workbooks
    Function Add() As Workbook
End Interface

Public Interface Sheets
    Default ReadOnly Property Item(ByVal Index As Object) As Object
End Interface

Public Interface Range
    Property Value() As Object
End Interface

End Namespace
