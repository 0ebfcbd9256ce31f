' Declares the late-bound COM contract for a server-side collection whose Add yields
' GotoPreviousViewBehavior objects, letting .NET code count, add, look up, step through and
' enumerate them. Every member is dispatched through IDispatch by its DispId, so the server does
' all the work and holds all the state. Add and ItemByRange return typed interfaces, while the
' other lookups return plain Object, and Option Strict On requires an explicit cast for those. For
' Each over an instance runs through GetEnumerator and its custom marshaler.
Option Explicit On
Option Strict On

Namespace InDesign
''' <summary>
''' ComImport means no .NET body exists, and calls reach the COM object through a runtime callable
''' wrapper. The Guid is the interface id requested when a reference is cast to this type, so
''' changing it makes such casts fail. With InterfaceIsIDispatch, each call goes through
''' IDispatch::Invoke, so the DispId selects the server member, not the member's position here.
''' </summary>
<System.Runtime.InteropServices.ComImport(), System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch), System.Runtime.InteropServices.Guid("F0ABB309-C106-4D9A-8728-8E8CBCD86D1B")> _
Public Interface GotoPreviousViewBehaviors
    Inherits System.Collections.IEnumerable
    ''' <summary>
    ''' Shadows replaces IEnumerable.GetEnumerator with the COM enumeration slot, DispId -4. The
    ''' custom marshaler turns the server's IEnumVARIANT into a .NET IEnumerator, so For Each yields
    ''' each item as Object, and each item needs a cast before typed use.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig Or System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(-4), System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted Or System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)> Shadows Function GetEnumerator() As <System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, System.Runtime.InteropServices.UnmanagedType), MarshalType:="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")> IEnumerator
    ''' <summary>
    ''' Each read is a new call to the server, so a count kept in a local no longer matches after a
    ''' later Add.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1668183141)> ReadOnly Property Count() As Integer
    ''' <summary>
    ''' Add takes no arguments and returns the new member already typed through its interface
    ''' pointer, so unlike Item it needs no cast.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig Or System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1668441452)> Function Add() As <System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.Interface, System.Runtime.InteropServices.UnmanagedType))> GotoPreviousViewBehavior
    ''' <summary>
    ''' DispId 0 makes Item the default value for late binding, and Default lets VB write coll(i).
    ''' Index travels as a VARIANT, so any type can be passed and the server decides how to read it.
    ''' The IDispatch result needs CType or DirectCast under Option Strict On.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(0)> Default ReadOnly Property Item(<System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.Struct, System.Runtime.InteropServices.UnmanagedType))> ByVal Index As Object) As <System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.IDispatch, System.Runtime.InteropServices.UnmanagedType))> Object
    ''' <summary>
    ''' Unlike Item, the key is a plain 32-bit Integer, so only a numeric id can be passed, and the
    ''' result is again an untyped Object.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig Or System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1115244868)> Function ItemByID(<System.Runtime.InteropServices.In()> ByVal Id As Integer) As <System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.IDispatch, System.Runtime.InteropServices.UnmanagedType))> Object
    ''' <summary>
    ''' Both bounds go as VARIANTs, like Item's index, and the result is typed Objects through an
    ''' interface pointer rather than IDispatch.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig Or System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1918987879)> Function ItemByRange(<System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.Struct, System.Runtime.InteropServices.UnmanagedType))> ByVal From As Object, <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.Struct, System.Runtime.InteropServices.UnmanagedType))> ByVal [To] As Object) As <System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.Interface, System.Runtime.InteropServices.UnmanagedType))> Objects
    ''' <summary>
    ''' FirstItem, LastItem and MiddleItem take no argument, so the server alone chooses what to
    ''' return, and each result arrives as IDispatch in an Object.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig Or System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1718186611)> Function FirstItem() As <System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.IDispatch, System.Runtime.InteropServices.UnmanagedType))> Object
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig Or System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1818325876)> Function LastItem() As <System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.IDispatch, System.Runtime.InteropServices.UnmanagedType))> Object
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig Or System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1835623524)> Function MiddleItem() As <System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.IDispatch, System.Runtime.InteropServices.UnmanagedType))> Object
    ''' <summary>
    ''' Obj is passed as an IDispatch pointer rather than a VARIANT, so the reference point is an
    ''' object, not an index or a name; NextItem takes its argument the same way.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig Or System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1886545270)> Function PreviousItem(<System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.IDispatch, System.Runtime.InteropServices.UnmanagedType))> ByVal Obj As Object) As <System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.IDispatch, System.Runtime.InteropServices.UnmanagedType))> Object
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig Or System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1852143732)> Function NextItem(<System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.IDispatch, System.Runtime.InteropServices.UnmanagedType))> ByVal Obj As Object) As <System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.IDispatch, System.Runtime.InteropServices.UnmanagedType))> Object
    ''' <summary>
    ''' Also takes no argument and gives the same untyped IDispatch result as FirstItem.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig Or System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1634629920)> Function AnyItem() As <System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.IDispatch, System.Runtime.InteropServices.UnmanagedType))> Object
End Interface
End Namespace
