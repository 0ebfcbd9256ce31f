' Declares late-bound COM interfaces through which .NET code drives InDesign's scripting object
' model by IDispatch dispatch IDs rather than vtable slots. Three are collections (printer
' presets, quit behaviors, radio-button controls) that share one navigation shape: count, add,
' indexed lookup, range and neighbour queries, and a COM enumerator. The other two are single
' items, a quit behavior and a radio-button control. Collection lookups return plain Object
' through IDispatch, so callers cast the result or rely on the late binding that Option Strict Off
' allows.
Option Strict Off
Option Explicit On
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices
Namespace InDesign
''' <summary>
''' InterfaceType(2S) is ComInterfaceType.InterfaceIsIDispatch, so every member is reached through
''' IDispatch.Invoke using its DispId. The member order here therefore does not have to match any
''' vtable layout.
''' </summary>
<ComImport(), InterfaceType(2S), Guid("6F0CB944-3A1D-4010-BE3A-CCDFF77728AB")> _
Public Interface PrinterPresets
	Inherits System.Collections.IEnumerable
	''' <summary>
	''' DispId -4 is the standard DISPID_NEWENUM, and TypeLibFunc 65 combines the restricted and
	''' hidden flags. The custom marshaler wraps the returned IEnumVARIANT as an IEnumerator, and
	''' Shadows replaces IEnumerable.GetEnumerator so that For Each over this interface walks the
	''' COM enumeration.
	''' </summary>
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(-4), TypeLibFunc(65S)> _
	Shadows Function GetEnumerator() As <MarshalAs(UnmanagedType.CustomMarshaler, MarshalType:="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")> System.Collections.IEnumerator
	<DispId(1668183141)> _
	ReadOnly Property Count() As Integer
	''' <summary>
	''' Returns the newly created item typed as PrinterPreset, unlike the lookup members below,
	''' which return untyped IDispatch objects.
	''' </summary>
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1668441452)> _
	Function Add() As <MarshalAs(UnmanagedType.Interface)> PrinterPreset
	''' <summary>
	''' DispId 0 is DISPID_VALUE, which makes this the default member, so presets(x) works in VB.
	''' The index is passed as a VARIANT, so the host interprets whatever value is given, whether a
	''' number or a name.
	''' </summary>
	<DispId(0)> _
	Default ReadOnly Property Item(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
	''' <summary>
	''' Both bounds are passed as VARIANTs, and the result comes back as an Objects interface rather
	''' than as a single item.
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
	''' PreviousItem and NextItem take an existing item from this collection as their reference
	''' point and return its neighbour, passing it as IDispatch.
	''' </summary>
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1886545270)> _
	Function PreviousItem(<[In](), MarshalAs(UnmanagedType.IDispatch)> ByVal Obj As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1852143732)> _
	Function NextItem(<[In](), MarshalAs(UnmanagedType.IDispatch)> ByVal Obj As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1634629920)> _
	Function AnyItem() As <MarshalAs(UnmanagedType.IDispatch)> Object
End Interface
''' <summary>
''' DefaultMember("Name") matches the DispId 0 Name property, so the default-member access Visual
''' Basic uses on this interface reads the behavior's name.
''' </summary>
<ComImport(), Guid("BAA2F35F-E0F9-4909-B9E6-13761026C8BB"), System.Reflection.DefaultMember("Name"), InterfaceType(2S)> _
Public Interface QuitBehavior
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1684368495)> _
	Sub Delete()
	''' <summary>
	''' InsertLabel and ExtractLabel store and read string values under a caller-chosen key. The
	''' Label property below holds a single string of its own.
	''' </summary>
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1768836194)> _
	Sub InsertLabel(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal Key As String, <[In](), MarshalAs(UnmanagedType.BStr)> ByVal Value As String)
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1702382690)> _
	Function ExtractLabel(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal Key As String) As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(0)> _
	ReadOnly Property Name() As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Typed with the idBehaviorEvents enumeration, so assigned values must be members of that
	''' type.
	''' </summary>
	<DispId(1702260340)> _
	Property [Event]() As idBehaviorEvents
	<DispId(1701732968)> _
	Property EnableBehavior() As Boolean
	<DispId(1229201440)> _
	ReadOnly Property Id() As Integer
	<DispId(1886675303)> _
	Property Label() As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Marshalled as a VARIANT rather than a typed interface, so the owner may arrive as different
	''' object types and must be cast by the caller.
	''' </summary>
	<DispId(1885434469)> _
	ReadOnly Property Parent() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1885955192)> _
	ReadOnly Property Index() As Integer
End Interface
''' <summary>
''' Mirrors PrinterPresets but also offers lookup by the numeric Id that each QuitBehavior exposes.
''' </summary>
<ComImport(), Guid("3165726D-0F8E-4F0E-A834-A3323B3D7EEF"), InterfaceType(2S)> _
Public Interface QuitBehaviors
	Inherits System.Collections.IEnumerable
	''' <summary>
	''' Same enumerator pattern as in the other collections, so For Each yields the COM items as
	''' they are marshalled.
	''' </summary>
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(-4), TypeLibFunc(65S)> _
	Shadows Function GetEnumerator() As <MarshalAs(UnmanagedType.CustomMarshaler, MarshalType:="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")> System.Collections.IEnumerator
	<DispId(1668183141)> _
	ReadOnly Property Count() As Integer
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1668441452)> _
	Function Add() As <MarshalAs(UnmanagedType.Interface)> QuitBehavior
	<DispId(0)> _
	Default ReadOnly Property Item(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
	''' <summary>
	''' Looks up by the item's Id value rather than by its position. Compare the Index property,
	''' which gives the item's place in its collection.
	''' </summary>
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1115244868)> _
	Function ItemByID(<[In]()> ByVal Id As Integer) As <MarshalAs(UnmanagedType.IDispatch)> Object
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1918987879)> _
	Function ItemByRange(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal From As Object, <[In](), MarshalAs(UnmanagedType.Struct)> ByVal [To] As Object) As <MarshalAs(UnmanagedType.Interface)> Objects
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1718186611)> _
	Function FirstItem() As <MarshalAs(UnmanagedType.IDispatch)> Object
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1818325876)> _
	Function LastItem() As <MarshalAs(UnmanagedType.IDispatch)> Object
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1835623524)> _
	Function MiddleItem() As <MarshalAs(UnmanagedType.IDispatch)> Object
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1886545270)> _
	Function PreviousItem(<[In](), MarshalAs(UnmanagedType.IDispatch)> ByVal Obj As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1852143732)> _
	Function NextItem(<[In](), MarshalAs(UnmanagedType.IDispatch)> ByVal Obj As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1634629920)> _
	Function AnyItem() As <MarshalAs(UnmanagedType.IDispatch)> Object
End Interface
''' <summary>
''' Attribute order differs from the other collections, but the effect is the same, because
''' attribute order has no meaning in .NET.
''' </summary>
<ComImport(), InterfaceType(2S), Guid("4DE818E5-43D9-4F4B-96A9-387F70528E2E")> _
Public Interface RadiobuttonControls
	Inherits System.Collections.IEnumerable
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), TypeLibFunc(65S), DispId(-4)> _
	Shadows Function GetEnumerator() As <MarshalAs(UnmanagedType.CustomMarshaler, MarshalType:="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")> System.Collections.IEnumerator
	''' <summary>
	''' Add comes before Count here. Under IDispatch binding only the DispIds matter, so this
	''' ordering has no effect.
	''' </summary>
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1668441452)> _
	Function Add() As <MarshalAs(UnmanagedType.Interface)> RadiobuttonControl
	<DispId(1668183141)> _
	ReadOnly Property Count() As Integer
	<DispId(0)> _
	Default ReadOnly Property Item(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1115244868)> _
	Function ItemByID(<[In]()> ByVal Id As Integer) As <MarshalAs(UnmanagedType.IDispatch)> Object
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1918987879)> _
	Function ItemByRange(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal From As Object, <[In](), MarshalAs(UnmanagedType.Struct)> ByVal [To] As Object) As <MarshalAs(UnmanagedType.Interface)> Objects
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1718186611)> _
	Function FirstItem() As <MarshalAs(UnmanagedType.IDispatch)> Object
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1818325876)> _
	Function LastItem() As <MarshalAs(UnmanagedType.IDispatch)> Object
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1835623524)> _
	Function MiddleItem() As <MarshalAs(UnmanagedType.IDispatch)> Object
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1886545270)> _
	Function PreviousItem(<[In](), MarshalAs(UnmanagedType.IDispatch)> ByVal Obj As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1852143732)> _
	Function NextItem(<[In](), MarshalAs(UnmanagedType.IDispatch)> ByVal Obj As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1634629920)> _
	Function AnyItem() As <MarshalAs(UnmanagedType.IDispatch)> Object
End Interface
''' <summary>
''' Has no Delete, Label or Name members, unlike QuitBehavior. Its members are layout settings plus
''' identity.
''' </summary>
<ComImport(), Guid("770F5E5B-4E61-4B00-A230-8D5516FB7D8A"), InterfaceType(2S)> _
Public Interface RadiobuttonControl
	<DispId(1969836876)> _
	Property StaticLabel() As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' A Boolean flag that the host reads or sets directly. Assigning it goes through IDispatch
	''' property-put on its DispId.
	''' </summary>
	<DispId(1969832787)> _
	Property CheckedState() As Boolean
	''' <summary>
	''' A Double that callers can set. Its unit is whatever the host uses for this control.
	''' </summary>
	<DispId(1968008791)> _
	Property MinWidth() As Double
	<DispId(1229201440)> _
	ReadOnly Property Id() As Integer
	''' <summary>
	''' Unlike QuitBehavior.Parent, this is strongly typed, so the owning RadiobuttonGroup arrives
	''' already cast and can be used without conversion.
	''' </summary>
	<DispId(1885434469)> _
	ReadOnly Property Parent() As <MarshalAs(UnmanagedType.Interface)> RadiobuttonGroup
	<DispId(1885955192)> _
	ReadOnly Property Index() As Integer
End Interface
End Namespace
