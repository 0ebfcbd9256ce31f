' Declares the COM interface through which .NET code reaches the host's collection of PDF export
' presets. Every member is bound to the host object by dispatch ID and invoked late-bound through
' IDispatch at run time. Callers can walk the collection with For Each, count it, index it, append
' a preset with Add, or fetch members by position or by neighbour.
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

Namespace InDesign
''' <summary>
''' The GUID must match the host's interface ID exactly, because the runtime uses it when a COM
''' object is cast to this type; InterfaceIsIDispatch sends each call through Invoke using the
''' DispId attributes.
''' </summary>
<System.Runtime.InteropServices.ComImport(), _
System.Runtime.InteropServices.Guid("A373654A-4F5C-11D2-AB07-00C04FA349C7"), _
System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)> _
  Public Interface PDFExportPresets
    Inherits System.Collections.IEnumerable
    ''' <summary>
    ''' DispId -4 is the standard enumerator ID; the custom marshaler wraps the returned
    ''' IEnumVARIANT as an IEnumerator so For Each works.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(-4), TypeLibFunc(TypeLibFuncFlags.FRestricted Or TypeLibFuncFlags.FHidden)> _
    Function GetEnumerator() As <MarshalAs(UnmanagedType.CustomMarshaler, MarshalType:="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")> System.Collections.IEnumerator
    <DispId(1668183141)> _
    ReadOnly Property Count() As System.Int32
    ''' <summary>
    ''' Add hands back the new preset typed as the PDFExportPreset interface rather than as a bare
    ''' dispatch object.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1668441452)> _
    Function Add() As <MarshalAs(UnmanagedType.Interface)> PDFExportPreset
    ''' <summary>
    ''' DispId 0 makes this the default member, so presets(x) resolves here; the index travels as a
    ''' VARIANT and the result is an untyped IDispatch object that callers must cast.
    ''' </summary>
    <DispId(0)> _
    Default ReadOnly Property Item(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1918987879)> _
    Function ItemByRange( _
       <[In](), MarshalAs(UnmanagedType.Struct)> ByVal From As Object, _
       <[In](), MarshalAs(UnmanagedType.Struct)> ByVal [To] As Object _
    ) As <MarshalAs(UnmanagedType.Interface)> Objects
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1718186611)> _
    Function FirstItem() As <MarshalAs(UnmanagedType.IDispatch)> Object
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1818325876)> _
    Function LastItem() As <MarshalAs(UnmanagedType.IDispatch)> Object
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1835623524)> _
    Function MiddleItem() As <MarshalAs(UnmanagedType.IDispatch)> Object
    ''' <summary>
    ''' PreviousItem and NextItem take an existing member as an IDispatch reference and return its
    ''' neighbour the same way.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1886545270)> _
    Function PreviousItem( _
       <[In](), MarshalAs(UnmanagedType.IDispatch)> ByVal Obj As Object _
    ) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1852143732)> _
    Function NextItem( _
       <[In](), MarshalAs(UnmanagedType.IDispatch)> ByVal Obj As Object _
    ) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1634629920)> _
    Function AnyItem() As <MarshalAs(UnmanagedType.IDispatch)> Object
  End Interface
End Namespace
