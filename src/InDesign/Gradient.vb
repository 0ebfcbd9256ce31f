' Declares the IDispatch contract for a named gradient object on the server that can be deleted,
' duplicated, merged, labelled and renamed, and that exposes its idGradientType and its
' GradientStops collection. Duplicate hands back another Gradient through the same interface, so a
' copy can be edited with the same members. Merge returns a Swatch rather than a Gradient.
Option Explicit On
Option Strict On

Namespace InDesign
''' <summary>
''' Name has DispId 0 and is named by DefaultMember, which makes it the default value for late
''' binding. Here it is writable, unlike the read-only Name in GotoURLBehavior.
''' </summary>
<System.Runtime.InteropServices.ComImport(), System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch), System.Runtime.InteropServices.Guid("A3736551-4F5C-11D2-AB07-00C04FA349C7"), System.Reflection.DefaultMember("Name")> _
Public Interface Gradient
    ''' <summary>
    ''' ReplacingWith is marked optional and travels as a VARIANT, so it can be left out or given
    ''' any type, and the server decides what a supplied value means.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig Or System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1684368495)> Sub Delete(<System.Runtime.InteropServices.In(), System.Runtime.InteropServices.[Optional](), System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.Struct, System.Runtime.InteropServices.UnmanagedType))> ByVal ReplacingWith As Object)
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig Or System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1685418085)> Function Duplicate() As <System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.Interface, System.Runtime.InteropServices.UnmanagedType))> Gradient
    ''' <summary>
    ''' With is bracketed because it is a VB keyword, and it is sent as a VARIANT; the result is
    ''' typed Swatch, not Gradient.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig Or System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1835364967)> Function Merge(<System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.Struct, System.Runtime.InteropServices.UnmanagedType))> ByVal [With] As Object) As <System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.Interface, System.Runtime.InteropServices.UnmanagedType))> Swatch
    ''' <summary>
    ''' Key and Value go as BSTRs, matching the single BSTR Key argument and string result of
    ''' ExtractLabel.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig Or System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1768836194)> Sub InsertLabel(<System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.BStr, System.Runtime.InteropServices.UnmanagedType))> ByVal Key As String, <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.BStr, System.Runtime.InteropServices.UnmanagedType))> ByVal Value As String)
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig Or System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1702382690)> Function ExtractLabel(<System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.BStr, System.Runtime.InteropServices.UnmanagedType))> ByVal Key As String) As <System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.BStr, System.Runtime.InteropServices.UnmanagedType))> String
    ''' <summary>
    ''' Each get or set of this idGradientType value is a separate call to the server.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1735550068)> Property Type() As idGradientType
    <System.Runtime.InteropServices.DispId(0)> Property Name() As <System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.BStr, System.Runtime.InteropServices.UnmanagedType))> String
    <System.Runtime.InteropServices.DispId(1229201440)> ReadOnly Property Id() As Integer
    <System.Runtime.InteropServices.DispId(1886675303)> Property Label() As <System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.BStr, System.Runtime.InteropServices.UnmanagedType))> String
    ''' <summary>
    ''' Parent is a VARIANT Object, so its runtime type comes from the server, and it must be cast
    ''' before typed use.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1885434469)> ReadOnly Property Parent() As <System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.Struct, System.Runtime.InteropServices.UnmanagedType))> Object
    <System.Runtime.InteropServices.DispId(1885955192)> ReadOnly Property Index() As Integer
    ''' <summary>
    ''' GradientStops is returned as a typed interface pointer, so its members can be used without a
    ''' cast, and each read asks the server again.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1735619699)> ReadOnly Property GradientStops() As <System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.Interface, System.Runtime.InteropServices.UnmanagedType))> GradientStops
End Interface
End Namespace
