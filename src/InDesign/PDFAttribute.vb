' Declares a COM dispatch interface that exposes read-only page, transparency and crop settings of
' a PDF, plus the PDF object it belongs to.
Imports System.Runtime.InteropServices

Namespace InDesign
  ''' <summary>
  ''' Calls go through IDispatch by each DispId, so those IDs, not the member order or names, must
  ''' match the COM server.
  ''' </summary>
  <ComImport(), Guid("5D94D6F9-13F3-4CF5-A1E7-B67F7102F69D"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)> _
  Public Interface PDFAttribute
    <DispId(1348955746)> ReadOnly Property PageNumber As Integer
    <DispId(1413639015)> ReadOnly Property TransparentBackground As Boolean
    <DispId(1145463666)> ReadOnly Property PDFCrop As idPDFCrop
    <DispId(1885434469)> ReadOnly Property Parent As <MarshalAs(UnmanagedType.Interface)> PDF
  End Interface
End Namespace
