' Declares the dispatch interface for the settings used when placing a PDF: which page, how it is
' cropped, whether the background is transparent and the password for opening it, plus the Parent
' Application; the password crosses as a BSTR.
Imports System.Runtime.InteropServices

Namespace InDesign
<System.Runtime.InteropServices.ComImport(), _
System.Runtime.InteropServices.Guid("A373654B-4F5C-11D2-AB07-00C04FA349C7"), _
System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)> _
  Public Interface PDFPlacePreference
    <DispId(1348955746)> _
    Property PageNumber() As System.Int32
    <DispId(1145463666)> _
    Property PDFCrop() As idPDFCrop
    <DispId(1413639015)> _
    Property TransparentBackground() As System.Boolean
    <DispId(1145466736)> _
    Property OpenDocumentPassword() As <MarshalAs(UnmanagedType.BStr)> System.String
    <DispId(1885434469)> _
    ReadOnly Property Parent() As <MarshalAs(UnmanagedType.Interface)> Application
  End Interface
End Namespace
