' Declares the COM interface for a host collection of PDF objects, reached late-bound through
' IDispatch by dispatch ID. Unlike the export-preset collection it has no Add but offers ItemByID.
' It can be enumerated, counted, indexed and walked by position or by the neighbour of a given
' item.
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

Namespace InDesign
''' <summary>
''' Casting a COM object to PDFs queries the host for this GUID, so it must match the host's
''' interface ID.
''' </summary>
<System.Runtime.InteropServices.ComImport(), _
System.Runtime.InteropServices.Guid("77617587-D3DE-11D1-AAA6-00C04FA349C7"), _
System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)> _
    Public Interface PDFs
      Inherits System.Collections.IEnumerable

      ''' <summary>
      ''' DispId -4 marks the enumerator; the custom marshaler adapts the host's IEnumVARIANT to
      ''' IEnumerator for For Each.
      ''' </summary>
      <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(-4), TypeLibFunc(TypeLibFuncFlags.FRestricted Or TypeLibFuncFlags.FHidden)> _
      Function GetEnumerator() As <MarshalAs(UnmanagedType.CustomMarshaler, MarshalType:="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")> System.Collections.IEnumerator
      <DispId(1668183141)> _
      ReadOnly Property Count() As Integer
      ''' <summary>
      ''' DispId 0 makes Item the default member; its index is passed as a VARIANT and the result
      ''' must be cast by the caller.
      ''' </summary>
      <DispId(0)> _
      Default ReadOnly Property Item(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
      ''' <summary>
      ''' ItemByID takes a plain Integer ID, whereas Item and ItemByRange take VARIANT arguments.
      ''' </summary>
      <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1115244868)> _
      Function ItemByID(<[In]()> ByVal Id As Integer) As <MarshalAs(UnmanagedType.IDispatch)> Object
      ''' <summary>
      ''' Both bounds cross as VARIANTs, and the result is typed as the Objects interface rather
      ''' than raw IDispatch.
      ''' </summary>
      <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1918987879)> _
      Function ItemByRange(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal From As Object, <[In](), MarshalAs(UnmanagedType.Struct)> ByVal [To] As Object) As <MarshalAs(UnmanagedType.Interface)> Objects

      <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1718186611)> _
      Function FirstItem() As <MarshalAs(UnmanagedType.IDispatch)> Object
      <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1818325876)> _
      Function LastItem() As <MarshalAs(UnmanagedType.IDispatch)> Object
      <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1835623524)> _
      Function MiddleItem() As <MarshalAs(UnmanagedType.IDispatch)> Object
      ''' <summary>
      ''' PreviousItem and NextItem take an existing member as an IDispatch reference and return its
      ''' neighbour as another dispatch object.
      ''' </summary>
      <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1886545270)> _
      Function PreviousItem(<[In](), MarshalAs(UnmanagedType.IDispatch)> ByVal Obj As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
      <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1852143732)> _
      Function NextItem(<[In](), MarshalAs(UnmanagedType.IDispatch)> ByVal Obj As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
      <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1634629920)> _
      Function AnyItem() As <MarshalAs(UnmanagedType.IDispatch)> Object

    End Interface
End Namespace
