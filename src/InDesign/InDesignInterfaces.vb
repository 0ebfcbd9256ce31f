' Declares COM interfaces through which .NET code drives an automation object model by late
' binding, with every call dispatched through IDispatch using the DispId on each member. The two
' collection interfaces share one shape: enumeration for For Each, a count, a default indexer,
' lookup by id or by range, and navigation to first, last, middle, previous, next or any item.
' ShowHideFieldsBehaviors.Add yields a ShowHideFieldsBehavior, and that item's Id is the value
' ItemByID looks up. Option Strict Off allows the Object results to be used late-bound without
' explicit casts.
Option Strict Off
Option Explicit On

Imports System
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

Namespace InDesign
	
	''' <summary>
	''' Because the interface is IDispatch-only, members are called by DispId rather than by vtable
	''' slot, so each DispId must match the server's type library even if members are reordered.
	''' </summary>
	<ComImport(), Guid("EE964070-06C6-11D2-AAC9-00C04FA349C7"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)> Public Interface Sections
		Inherits System.Collections.IEnumerable
		''' <summary>
		''' DispId -4 is the standard new-enumerator id; the custom marshaler wraps the returned
		''' IEnumVARIANT as an IEnumerator, which is what lets For Each walk the collection. The
		''' restricted and hidden flags keep it out of object browsers.
		''' </summary>
		<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted Or TypeLibFuncFlags.FHidden), DispId(-4)> Function GetEnumerator() As <MarshalAs(UnmanagedType.CustomMarshaler, MarshalType:="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")> System.Collections.IEnumerator
		<DispId(1668183141)> ReadOnly Property Count() As Integer
		''' <summary>
		''' Reference travels as a VARIANT, so leaving it as Nothing sends an empty variant and the
		''' server decides the default placement. The result is typed as the Section interface, so
		''' no cast is needed.
		''' </summary>
		<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1668441452)> Function Add(<[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal Reference As Object = Nothing) As <MarshalAs(UnmanagedType.Interface)> Section
		''' <summary>
		''' DispId 0 is the default-value id, so this indexer is what col(x) calls; Index is a
		''' VARIANT and may carry whatever key kind the server accepts, and the result is an untyped
		''' dispatch object.
		''' </summary>
		<DispId(0)> Default Readonly Property Item(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
		<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1115244868)> Function ItemByID(<[In]()> ByVal Id As Integer) As <MarshalAs(UnmanagedType.IDispatch)> Object
		''' <summary>
		''' Both endpoints are VARIANTs, and the result comes back as the Objects interface rather
		''' than a single item.
		''' </summary>
		<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1918987879)> Function ItemByRange(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal From As Object, <[In](), MarshalAs(UnmanagedType.Struct)> ByVal [To] As Object) As <MarshalAs(UnmanagedType.Interface)> Objects
		<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1718186611)> Function FirstItem() As <MarshalAs(UnmanagedType.IDispatch)> Object
		<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1818325876)> Function LastItem() As <MarshalAs(UnmanagedType.IDispatch)> Object
		<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1835623524)> Function MiddleItem() As <MarshalAs(UnmanagedType.IDispatch)> Object
		''' <summary>
		''' The navigation methods take an existing member as Obj and return its neighbour.
		''' </summary>
		<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1886545270)> Function PreviousItem(<[In](), MarshalAs(UnmanagedType.IDispatch)> ByVal Obj As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
		<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1852143732)> Function [NextItem](<[In](), MarshalAs(UnmanagedType.IDispatch)> ByVal Obj As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
		<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1634629920)> Function AnyItem() As <MarshalAs(UnmanagedType.IDispatch)> Object
	End Interface
	
	''' <summary>
	''' DefaultMember("Name") agrees with Name carrying DispId 0, so the object's default value is
	''' its name.
	''' </summary>
	<ComImport(), Guid("50C93BCE-0C1D-43EB-8954-893679828E75"), System.Reflection.DefaultMember("Name"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)> Public Interface ShowHideFieldsBehavior
		<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1684368495)> Sub Delete()
		''' <summary>
		''' InsertLabel and ExtractLabel store and read a string under a string key, both passed as
		''' BSTR.
		''' </summary>
		<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1768836194)> Sub InsertLabel(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal Key As String, <[In](), MarshalAs(UnmanagedType.BStr)> ByVal Value As String)
		<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1702382690)> Function ExtractLabel(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal Key As String) As <MarshalAs(UnmanagedType.BStr)> String
		<DispId(0)> ReadOnly Property Name() As <MarshalAs(UnmanagedType.BStr)> String
		''' <summary>
		''' Event and EnableBehavior are read-write, so assigning them changes the behavior's
		''' trigger and whether it runs.
		''' </summary>
		<DispId(1702260340)> Property [Event]() As idBehaviorEvents
		<DispId(1701732968)> Property EnableBehavior() As Boolean
		''' <summary>
		''' The hidden and shown field lists are both exchanged as the Objects interface.
		''' </summary>
		<DispId(1718906728)> Property FieldsToHide() As <MarshalAs(UnmanagedType.Interface)> Objects
		<DispId(1718906739)> Property FieldsToShow() As <MarshalAs(UnmanagedType.Interface)> Objects
		''' <summary>
		''' Id is the value ItemByID on the owning collection accepts; Index is the item's position
		''' in that collection.
		''' </summary>
		<DispId(1229201440)> ReadOnly Property Id() As Integer
		<DispId(1886675303)> Property Label() As <MarshalAs(UnmanagedType.BStr)> String
		''' <summary>
		''' Parent is a VARIANT, so its concrete type is known only at run time.
		''' </summary>
		<DispId(1885434469)> ReadOnly Property Parent() As <MarshalAs(UnmanagedType.Struct)> Object
		<DispId(1885955192)> ReadOnly Property Index() As Integer
		
	End Interface
	
	''' <summary>
	''' This collection uses the same DispIds as Sections member for member, so code written against
	''' one pattern applies to both.
	''' </summary>
	<ComImport(), Guid("CF6CC59D-25E6-442F-81AB-455141DA1BB9"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)> Public Interface ShowHideFieldsBehaviors
		Inherits System.Collections.IEnumerable
		<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted Or TypeLibFuncFlags.FHidden), DispId(-4)> Function GetEnumerator() As <MarshalAs(UnmanagedType.CustomMarshaler, MarshalType:="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")> System.Collections.IEnumerator
		<DispId(1668183141)> ReadOnly Property Count() As Integer
		''' <summary>
		''' Unlike Sections.Add, this Add takes no reference argument and returns the new behavior
		''' typed directly.
		''' </summary>
		<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1668441452)> Function Add() As <MarshalAs(UnmanagedType.Interface)> ShowHideFieldsBehavior
		''' <summary>
		''' Items come back as Object and must be cast to ShowHideFieldsBehavior for early-bound
		''' access.
		''' </summary>
		<DispId(0)> Default Readonly Property Item(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
		<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1115244868)> Function ItemByID(<[In]()> ByVal Id As Integer) As <MarshalAs(UnmanagedType.IDispatch)> Object
		<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1918987879)> Function ItemByRange(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal From As Object, <[In](), MarshalAs(UnmanagedType.Struct)> ByVal [To] As Object) As <MarshalAs(UnmanagedType.Interface)> Objects
		<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1718186611)> Function FirstItem() As <MarshalAs(UnmanagedType.IDispatch)> Object
		<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1818325876)> Function LastItem() As <MarshalAs(UnmanagedType.IDispatch)> Object
		<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1835623524)> Function MiddleItem() As <MarshalAs(UnmanagedType.IDispatch)> Object
		<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1886545270)> Function PreviousItem(<[In](), MarshalAs(UnmanagedType.IDispatch)> ByVal Obj As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
		<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1852143732)> Function [NextItem](<[In](), MarshalAs(UnmanagedType.IDispatch)> ByVal Obj As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
		''' <summary>
		''' AnyItem returns one member chosen by the server, not a fixed position.
		''' </summary>
		<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1634629920)> Function AnyItem() As <MarshalAs(UnmanagedType.IDispatch)> Object
	End Interface
	
End Namespace
