' Declares COM interfaces bound through IDispatch, so each property and method call is routed by
' its DispId rather than by slot order. Those numbers and the Guid attributes must match the
' server's type library, or calls fail at run time. AnchoredObjectDefault and
' AnchoredObjectSetting are property bags for anchoring options. AngleCombobox is a numeric edit
' control. AngleComboboxes is the collection that creates, counts, indexes and walks those
' controls. Most collection members return a plain Object marshalled as IDispatch, so callers must
' cast the result to AngleCombobox themselves.
Imports System.Runtime.InteropServices

Namespace InDesign
''' <summary>
''' ComImport makes the runtime wrap an existing COM object rather than construct one in .NET. The
''' DispIds on these members are fixed identifiers and must not be renumbered.
''' </summary>
<ComImport(), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), Guid("EFDEBF5B-01F7-4BDE-A228-94D128D984D6")> Public Interface AnchoredObjectDefault
    <DispId(1095721844)> Property AnchorContent() As idContentType
    <DispId(1095723124)> Property InitialAnchorHeight() As Double
    <DispId(1095726948)> Property InitialAnchorWidth() As Double
    ''' <summary>
    ''' The style is marshalled as a COM interface pointer of the declared type rather than as a
    ''' Variant.
    ''' </summary>
    <DispId(1095725171)> Property AnchoredParagraphStyle() As <MarshalAs(UnmanagedType.Interface)> ParagraphStyle
    <DispId(1095724915)> Property AnchoredObjectStyle() As <MarshalAs(UnmanagedType.Interface)> ObjectStyle
    ''' <summary>
    ''' Parent is marshalled as a Variant and returned as Object, so callers must test or cast it
    ''' before use. Every interface here declares Parent with the same DispId.
    ''' </summary>
    <DispId(1885434469)> ReadOnly Property Parent() As <MarshalAs(UnmanagedType.Struct)> Object
End Interface

<ComImport(), Guid("B472528A-6948-4644-B7D9-BD09C1C82375"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)> Public Interface AnchoredObjectSetting
    <DispId(1095725172)> Property AnchoredPosition() As idAnchorPosition
    <DispId(1095725938)> Property SpineRelative() As Boolean
    <DispId(1095724144)> Property LockPosition() As Boolean
    <DispId(1095725168)> Property PinPosition() As Boolean
    <DispId(1095726960)> Property AnchorPoint() As idAnchorPoint
    <DispId(1095714913)> Property HorizontalAlignment() As idHorizontalAlignment
    <DispId(1095266924)> Property HorizontalReferencePoint() As idAnchoredRelativeTo
    <DispId(1095718497)> Property VerticalAlignment() As idVerticalAlignment
    <DispId(1095718514)> Property VerticalReferencePoint() As idVerticallyRelativeTo
    <DispId(1095727215)> Property AnchorXoffset() As Double
    <DispId(1095727471)> Property AnchorYoffset() As Double
    <DispId(1095727457)> Property AnchorSpaceAbove() As Double
    <DispId(1885434469)> ReadOnly Property Parent() As <MarshalAs(UnmanagedType.Struct)> Object
End Interface

<ComImport(), Guid("4A194CA6-5570-4DE1-BC10-70C855CBB8CD"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)> Public Interface AngleCombobox
    ''' <summary>
    ''' StringList travels as a Variant, so whatever the server returns arrives as an untyped
    ''' Object.
    ''' </summary>
    <DispId(1969833075)> Property StringList() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1700941166)> Property MinimumValue() As Double
    <DispId(1700941176)> Property MaximumValue() As Double
    <DispId(1699958369)> Property SmallNudge() As Double
    <DispId(1699499617)> Property LargeNudge() As Double
    <DispId(1969833283)> Property EditContents() As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(1967481942)> Property EditValue() As Double
    <DispId(1968008791)> Property MinWidth() As Double
    <DispId(1229201440)> ReadOnly Property Id() As Integer
    <DispId(1885434469)> ReadOnly Property Parent() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1885955192)> ReadOnly Property Index() As Integer
End Interface

<ComImport(), Guid("4A1021F6-51AE-41DE-BACB-102174820161"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)> Public Interface AngleComboboxes
    Inherits System.Collections.IEnumerable

    ''' <summary>
    ''' DispId -4 is the standard IDispatch enumeration id. The custom marshaler converts the
    ''' server's COM enumerator into a .NET IEnumerator, and the restricted and hidden flags keep
    ''' this member out of ordinary member lists.
    ''' </summary>
    <DispId(-4), TypeLibFunc(TypeLibFuncFlags.FRestricted Or TypeLibFuncFlags.FHidden)> Shadows Function GetEnumerator() As <MarshalAs(UnmanagedType.CustomMarshaler, MarshalType:="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")> System.Collections.IEnumerator
    <DispId(1668441452)> Function Add() As <MarshalAs(UnmanagedType.Interface)> AngleCombobox
    <DispId(1668183141)> ReadOnly Property Count() As Integer
    ''' <summary>
    ''' DispId 0 marks the default member, so indexing the collection directly calls Item. The index
    ''' is passed as a Variant, so its accepted types are decided by the server.
    ''' </summary>
    <DispId(0)> Default ReadOnly Property Item(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <DispId(1115244868)> Function ItemByID(<[In]()> ByVal Id As Integer) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <DispId(1918987879)> Function ItemByRange(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal From As Object, <[In](), MarshalAs(UnmanagedType.Struct)> ByVal [To] As Object) As <MarshalAs(UnmanagedType.Interface)> Objects
    <DispId(1718186611)> Function FirstItem() As <MarshalAs(UnmanagedType.IDispatch)> Object
    <DispId(1818325876)> Function LastItem() As <MarshalAs(UnmanagedType.IDispatch)> Object
    <DispId(1835623524)> Function MiddleItem() As <MarshalAs(UnmanagedType.IDispatch)> Object
    ''' <summary>
    ''' PreviousItem and NextItem take an existing item as an IDispatch pointer and return another
    ''' item as Object, which lets a caller step through the collection without indexes.
    ''' </summary>
    <DispId(1886545270)> Function PreviousItem(<[In](), MarshalAs(UnmanagedType.IDispatch)> ByVal Obj As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <DispId(1852143732)> Function NextItem(<[In](), MarshalAs(UnmanagedType.IDispatch)> ByVal Obj As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <DispId(1634629920)> Function AnyItem() As <MarshalAs(UnmanagedType.IDispatch)> Object
End Interface
End Namespace
