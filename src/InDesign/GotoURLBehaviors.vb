' Declares the late-bound COM contract for a server-side collection of GotoURLBehavior objects,
' covering counting, adding, indexed and id lookup, ranges, neighbour stepping and For Each
' enumeration. Calls are routed by DispId through IDispatch, and the server owns both the items
' and their order. Add returns a typed GotoURLBehavior, while the lookups return Object, which
' must be cast explicitly under Option Strict On.
Option Explicit On
Option Strict On

Namespace InDesign
''' <summary>
''' The order of the attributes has no effect. The Guid is the interface id requested when a
''' reference is cast to this type, and InterfaceIsIDispatch sends every call through IDispatch by
''' DispId, so changing a DispId points a member at a different server member.
''' </summary>
<System.Runtime.InteropServices.ComImport(), System.Runtime.InteropServices.Guid("594D6EB9-A175-4681-BEC3-DBF561A83D92"), System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)> _
Public Interface GotoURLBehaviors
    Inherits System.Collections.IEnumerable
    ''' <summary>
    ''' DispId -4 is the COM enumeration slot, and Shadows hides the inherited
    ''' IEnumerable.GetEnumerator in favour of this one. The custom marshaler adapts the server's
    ''' IEnumVARIANT, so For Each hands back Object values that must be cast to GotoURLBehavior.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig Or System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted Or System.Runtime.InteropServices.TypeLibFuncFlags.FHidden), System.Runtime.InteropServices.DispId(-4)> Shadows Function GetEnumerator() As <System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, System.Runtime.InteropServices.UnmanagedType), MarshalType:="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")> IEnumerator
    ''' <summary>
    ''' Not cached: each read asks the server, so read it again after Add instead of reusing an
    ''' earlier value.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1668183141)> ReadOnly Property Count() As Integer
    ''' <summary>
    ''' Add returns a GotoURLBehavior interface, so its URL, EnableBehavior and labels can be set
    ''' right away without a cast.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig Or System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1668441452)> Function Add() As <System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.Interface, System.Runtime.InteropServices.UnmanagedType))> GotoURLBehavior
    ''' <summary>
    ''' DispId 0 and Default make coll(i) work from VB and from late-bound callers. Index is a
    ''' VARIANT whose meaning the server decides, and the IDispatch result must be cast to
    ''' GotoURLBehavior explicitly.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(0)> Default ReadOnly Property Item(<System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.Struct, System.Runtime.InteropServices.UnmanagedType))> ByVal Index As Object) As <System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.IDispatch, System.Runtime.InteropServices.UnmanagedType))> Object
    ''' <summary>
    ''' Pass a GotoURLBehavior.Id value here. The parameter is a plain Integer, not a VARIANT, so a
    ''' name cannot be used.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig Or System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1115244868)> Function ItemByID(<System.Runtime.InteropServices.In()> ByVal Id As Integer) As <System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.IDispatch, System.Runtime.InteropServices.UnmanagedType))> Object
    ''' <summary>
    ''' From and To are VARIANTs like Item's Index, and the result is an Objects interface rather
    ''' than an untyped IDispatch.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig Or System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1918987879)> Function ItemByRange(<System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.Struct, System.Runtime.InteropServices.UnmanagedType))> ByVal From As Object, <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.Struct, System.Runtime.InteropServices.UnmanagedType))> ByVal [To] As Object) As <System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.Interface, System.Runtime.InteropServices.UnmanagedType))> Objects
    ''' <summary>
    ''' No argument is taken, so the server decides what FirstItem, LastItem and MiddleItem return,
    ''' and each result needs a cast.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig Or System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1718186611)> Function FirstItem() As <System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.IDispatch, System.Runtime.InteropServices.UnmanagedType))> Object
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig Or System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1818325876)> Function LastItem() As <System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.IDispatch, System.Runtime.InteropServices.UnmanagedType))> Object
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig Or System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1835623524)> Function MiddleItem() As <System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.IDispatch, System.Runtime.InteropServices.UnmanagedType))> Object
    ''' <summary>
    ''' The reference object goes as an IDispatch pointer, so pass a member object, not an index;
    ''' NextItem behaves the same.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig Or System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1886545270)> Function PreviousItem(<System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.IDispatch, System.Runtime.InteropServices.UnmanagedType))> ByVal Obj As Object) As <System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.IDispatch, System.Runtime.InteropServices.UnmanagedType))> Object
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig Or System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1852143732)> Function NextItem(<System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.IDispatch, System.Runtime.InteropServices.UnmanagedType))> ByVal Obj As Object) As <System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.IDispatch, System.Runtime.InteropServices.UnmanagedType))> Object
    ''' <summary>
    ''' Takes no argument and returns an untyped IDispatch Object, like FirstItem.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig Or System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1634629920)> Function AnyItem() As <System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.IDispatch, System.Runtime.InteropServices.UnmanagedType))> Object
End Interface
End Namespace
