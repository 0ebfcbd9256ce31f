' Declares the IDispatch contract of one behaviour object that carries a URL string, an enable
' flag, an idBehaviorEvents setting, key/value labels and read-only identity fields, with Delete
' to remove it on the server side.
Option Explicit On
Option Strict On

Namespace InDesign
''' <summary>
''' DefaultMember("Name") together with Name's DispId 0 makes the read-only Name the object's
''' default value for late-bound callers.
''' </summary>
<System.Runtime.InteropServices.ComImport(), System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch), System.Reflection.DefaultMember("Name"), System.Runtime.InteropServices.Guid("1E558207-AD2D-45AC-A25D-5DBD6C5DF6CD")> _
Public Interface GotoURLBehavior
    ''' <summary>
    ''' Delete takes no arguments, unlike Gradient.Delete, which accepts an optional replacement.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig Or System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1684368495)> Sub Delete()
    ''' <summary>
    ''' Key and Value cross as BSTRs; ExtractLabel takes the same kind of Key and returns a BSTR
    ''' string.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig Or System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1768836194)> Sub InsertLabel(<System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.BStr, System.Runtime.InteropServices.UnmanagedType))> ByVal Key As String, <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.BStr, System.Runtime.InteropServices.UnmanagedType))> ByVal Value As String)
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig Or System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1702382690)> Function ExtractLabel(<System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.BStr, System.Runtime.InteropServices.UnmanagedType))> ByVal Key As String) As <System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.BStr, System.Runtime.InteropServices.UnmanagedType))> String
    <System.Runtime.InteropServices.DispId(0)> ReadOnly Property Name() As <System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.BStr, System.Runtime.InteropServices.UnmanagedType))> String
    ''' <summary>
    ''' Event is bracketed because it is a VB keyword, and each get or set of its idBehaviorEvents
    ''' value is a call to the server.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1702260340)> Property [Event]() As idBehaviorEvents
    <System.Runtime.InteropServices.DispId(1701732968)> Property EnableBehavior() As Boolean
    <System.Runtime.InteropServices.DispId(1735750252)> Property URL() As <System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.BStr, System.Runtime.InteropServices.UnmanagedType))> String
    ''' <summary>
    ''' This read-only Integer is the type GotoURLBehaviors.ItemByID expects as its key.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1229201440)> ReadOnly Property Id() As Integer
    <System.Runtime.InteropServices.DispId(1886675303)> Property Label() As <System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.BStr, System.Runtime.InteropServices.UnmanagedType))> String
    ''' <summary>
    ''' Parent comes back as a VARIANT in an Object, so its concrete type is whatever the server
    ''' returns, and it needs a cast before typed use.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1885434469)> ReadOnly Property Parent() As <System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.Struct, System.Runtime.InteropServices.UnmanagedType))> Object
    <System.Runtime.InteropServices.DispId(1885955192)> ReadOnly Property Index() As Integer
End Interface
End Namespace
