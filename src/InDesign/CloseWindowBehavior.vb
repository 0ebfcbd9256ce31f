' Declares a dispatch-only COM interface for one close-window behavior, covering its event,
' enabled flag, label, key-value labels and read-only identity and position. DefaultMember
' together with DispId 0 makes Name the default property in both VB and COM.
Imports System.Reflection
Imports System.Runtime.InteropServices

Namespace InDesign
    <ComImport()> _
    <DefaultMember("Name")> _
    <Guid("970840DB-1CB7-4219-9341-FAFD5A9D5019"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)> _
    Public Interface CloseWindowBehavior

        <DispId(1684368495)> _
        Sub Delete()

        ''' <summary>
        ''' InsertLabel stores a string under Key and ExtractLabel reads it back by the same key;
        ''' both key and value cross as BSTRs.
        ''' </summary>
        <DispId(1768836194)> _
        Sub InsertLabel(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal Key As String, <[In](), MarshalAs(UnmanagedType.BStr)> ByVal Value As String)

        <DispId(1702382690)> _
        Function ExtractLabel(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal Key As String) As <MarshalAs(UnmanagedType.BStr)> String

        <DispId(0)> _
        ReadOnly Property Name() As <MarshalAs(UnmanagedType.BStr)> String

        <DispId(1702260340)> _
        Property [Event]() As idBehaviorEvents

        <DispId(1701732968)> _
        Property EnableBehavior() As Boolean

        <DispId(1229201440)> _
        ReadOnly Property Id() As Integer

        <DispId(1886675303)> _
        Property Label() As <MarshalAs(UnmanagedType.BStr)> String

        <DispId(1885434469)> _
        ReadOnly Property Parent() As <MarshalAs(UnmanagedType.Struct)> Object

        <DispId(1885955192)> _
        ReadOnly Property Index() As Integer
    End Interface
End Namespace
