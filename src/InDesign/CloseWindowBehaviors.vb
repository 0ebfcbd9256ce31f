' Declares the dispatch-only COM collection of close-window behaviors. Add creates a member, and
' the item functions fetch members by index, ID, range, or position relative to another member.
' The interface also inherits IEnumerable so For Each can walk it.
Imports System.Runtime.InteropServices

Namespace InDesign
    <ComImport()> _
    <InterfaceType(ComInterfaceType.InterfaceIsIDispatch), Guid("B4653E3B-C78E-4ADA-AC12-3224D296E487")> _
    Public Interface CloseWindowBehaviors
        Inherits System.Collections.IEnumerable

        ''' <summary>
        ''' DispId -4 is the standard COM new-enumerator slot. The custom marshaler wraps the
        ''' returned IEnumVARIANT as a .NET IEnumerator, and Shadows replaces the inherited
        ''' IEnumerable member.
        ''' </summary>
        <TypeLibFunc(TypeLibFuncFlags.FRestricted Or TypeLibFuncFlags.FHidden)> _
        <DispId(-4)> _
        Shadows Function GetEnumerator() As <MarshalAs(UnmanagedType.CustomMarshaler, MarshalType:="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")> System.Collections.IEnumerator

        <DispId(1668183141)> _
        ReadOnly Property Count() As Integer

        <DispId(1668441452)> _
        Function Add() As <MarshalAs(UnmanagedType.Interface)> CloseWindowBehavior

        ''' <summary>
        ''' DispId 0 makes Item the COM default value. Index is passed as a VARIANT, and the result
        ''' is an untyped IDispatch Object that callers must cast.
        ''' </summary>
        <DispId(0)> _
        Default ReadOnly Property Item(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object

        <DispId(1115244868)> _
        Function ItemByID(<[In]()> ByVal Id As Integer) As <MarshalAs(UnmanagedType.IDispatch)> Object

        <DispId(1918987879)> _
        Function ItemByRange(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal From As Object, <[In](), MarshalAs(UnmanagedType.Struct)> ByVal [To] As Object) As <MarshalAs(UnmanagedType.Interface)> Objects

        <DispId(1718186611)> _
        Function FirstItem() As <MarshalAs(UnmanagedType.IDispatch)> Object

        <DispId(1818325876)> _
        Function LastItem() As <MarshalAs(UnmanagedType.IDispatch)> Object

        <DispId(1835623524)> _
        Function MiddleItem() As <MarshalAs(UnmanagedType.IDispatch)> Object

        ''' <summary>
        ''' PreviousItem and NextItem take an existing member as an IDispatch reference and return
        ''' its neighbour.
        ''' </summary>
        <DispId(1886545270)> _
        Function PreviousItem(<[In](), MarshalAs(UnmanagedType.IDispatch)> ByVal Obj As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object

        <DispId(1852143732)> _
        Function NextItem(<[In](), MarshalAs(UnmanagedType.IDispatch)> ByVal Obj As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object

        <DispId(1634629920)> _
        Function AnyItem() As <MarshalAs(UnmanagedType.IDispatch)> Object
    End Interface
End Namespace
