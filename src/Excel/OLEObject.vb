Imports System.Runtime.InteropServices

Namespace Excel

''' <summary>
''' The members that OLEObjectClass implements, with the DispIds and interop attributes it gives them.
''' </summary>
Public Interface _OLEObject
    ''' <summary>
    ''' Each DispId here is the dispatch identifier the COM server resolves for a late-bound call,
    ''' so changing a number sends the call to another member or makes it fail. _QueryTable,
    ''' _Workbook and _Worksheet give Application, Creator and Parent the DispIds 148 to 150, but
    ''' this interface uses its own negative values for them.
    ''' </summary>
    <DispId(-2147417964)> ReadOnly Property Application() As <MarshalAs(UnmanagedType.Interface)> Application
    <DispId(-2147417963)> ReadOnly Property Creator() As XlCreator
    ''' <summary>
    ''' Parent comes back as a bare IDispatch pointer typed Object, so callers cast it to a concrete
    ''' sheet interface or call it late-bound.
    ''' </summary>
    <DispId(-2147417962)> ReadOnly Property Parent() As <MarshalAs(UnmanagedType.IDispatch)> Object
    <DispId(-2147417497)> ReadOnly Property BottomRightCell() As <MarshalAs(UnmanagedType.Interface)> Range
    ''' <summary>
    ''' BringToFront, Copy, Cut, Delete, SendToBack, Activate and Update are Functions returning a
    ''' VARIANT marshalled as Object rather than Subs, so a caller may read or ignore whatever value
    ''' the server puts there.
    ''' </summary>
    <DispId(-2147417510)> Function BringToFront() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(-2147417561)> Function Copy() As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' VB compiles Optional defaults into each call site, so a call with no arguments sends
    ''' xlPrinter and xlPicture, and changing a default here needs callers to be recompiled to see
    ''' it.
    ''' </summary>
    <DispId(-2147417899)> Function CopyPicture(<[In]()> Optional ByVal Appearance As XlPictureAppearance = XlPictureAppearance.xlPrinter, <[In]()> Optional ByVal Format As XlCopyPictureFormat = XlCopyPictureFormat.xlPicture) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(-2147417547)> Function Cut() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(-2147417995)> Function Delete() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(-2147417073)> Function Duplicate() As <MarshalAs(UnmanagedType.IDispatch)> Object
    <DispId(-2147417512)> Property Enabled() As Boolean
    <DispId(-2147417989)> Property Height() As Double
    <DispId(-2147417626)> ReadOnly Property Index() As Integer
    <DispId(-2147417985)> Property Left() As Double
    <DispId(-2147417843)> Property Locked() As Boolean
    <DispId(-2147418002)> Property Name() As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(-2147417516)> Property OnAction() As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(-2147417495)> Property Placement() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(-2147417494)> Property PrintObject() As Boolean
    ''' <summary>
    ''' Replace is marked with OptionalAttribute rather than VB's Optional keyword, so it carries no
    ''' default value in this declaration and travels as a VARIANT.
    ''' </summary>
    <DispId(-2147417877)> Function [Select](<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Replace As Object) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(-2147417507)> Function SendToBack() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(-2147417986)> Property Top() As Double
    <DispId(-2147417492)> ReadOnly Property TopLeftCell() As <MarshalAs(UnmanagedType.Interface)> Range
    <DispId(-2147417554)> Property Visible() As Boolean
    <DispId(-2147417990)> Property Width() As Double
    <DispId(-2147417490)> ReadOnly Property ZOrder() As Integer
    <DispId(-2147416584)> ReadOnly Property ShapeRange() As <MarshalAs(UnmanagedType.Interface)> ShapeRange
    <DispId(-2147417984)> ReadOnly Property Border() As <MarshalAs(UnmanagedType.Interface)> Border
    <DispId(-2147417983)> ReadOnly Property Interior() As <MarshalAs(UnmanagedType.Interface)> Interior
    <DispId(-2147418009)> Property Shadow() As Boolean
    <DispId(-2147417808)> Function Activate() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(-2147416926)> Property AutoLoad() As Boolean
    <DispId(-2147417064)> Property AutoUpdate() As Boolean
    ''' <summary>
    ''' [Object] is bracketed because Object is a VB keyword; its value comes back as raw IDispatch,
    ''' so it is used late-bound or cast by the caller.
    ''' </summary>
    <DispId(-2147417063)> ReadOnly Property [Object]() As <MarshalAs(UnmanagedType.IDispatch)> Object
    <DispId(-2147417058)> ReadOnly Property OLEType() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(-2147417391)> Property SourceName() As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(-2147417432)> Function Update() As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' When OleVerb is omitted, the call site supplies xlVerbPrimary.
    ''' </summary>
    <DispId(-2147417506)> Function Verb(<[In]()> Optional ByVal OleVerb As XlOLEVerb = XlOLEVerb.xlVerbPrimary) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(-2147417054)> Property LinkedCell() As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(-2147417265)> Property ListFillRange() As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(-2147416589)> ReadOnly Property ProgId() As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(-2147416259)> Property AltHTML() As <MarshalAs(UnmanagedType.BStr)> String
End Interface

''' <summary>
''' OLEObject declares nothing of its own, so every call made through it resolves to the inherited
''' _OLEObject declarations and their DispIds.
''' </summary>
Public Interface OLEObject
    Inherits _OLEObject
End Interface

End Namespace
