' Declares a COM-imported class whose members have no managed bodies. Every accessor and method is
' marked InternalCall, so the runtime forwards each call to the underlying COM object. Creating an
' instance with New asks COM to create that object from the Guid attribute's class ID, and the
' class declares no fields, so all chart state stays on the COM side. Arguments go through the
' interop marshaler: Object parameters marked Struct travel as VARIANTs, Strings as BSTRs, and
' typed results as interface pointers, while results marked IDispatch come back as plain Object
' for late binding. LCIDConversion marks the position where the runtime inserts the calling
' thread's locale ID into the unmanaged argument list.
Option Strict Off
Option Explicit On

Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

Namespace Excel

    ''' <summary>
    ''' ComImport together with the Guid makes New ChartClass() create the COM object, and
    ''' ClassInterfaceType.None means no class interface is generated, so COM clients see only the
    ''' listed interfaces. The ComSourceInterfaces string lists event source interface names, each
    ''' ended by Chr(0), so any added name needs its own terminator.
    ''' </summary>
    <ComImport(), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("00020821-0000-0000-C000-000000000046"), ComSourceInterfaces("Excel.ChartEvents" & Chr(0))>
    Public Class ChartClass
        Implements _Chart, Chart, ChartEvents_Event

        ''' <summary>
        ''' The Get body is empty because InternalCall hands the call to the runtime, which
        ''' dispatches it to the COM object; the returned pointer is wrapped as the typed
        ''' Application interface, so calls on it bind early.
        ''' </summary>
        <DispId(148)>
        Public Overridable ReadOnly Property Application() As <MarshalAs(UnmanagedType.Interface)> Application Implements _Chart.Application
            <MethodImpl(MethodImplOptions.InternalCall), DispId(148)>
            Get
            End Get
        End Property

        ''' <summary>
        ''' Returned as the XlCreator enum and marshaled from its underlying integer; with no
        ''' LCIDConversion the unmanaged getter has only its result slot.
        ''' </summary>
        <DispId(149)>
        Public Overridable ReadOnly Property Creator() As XlCreator Implements _Chart.Creator
            <MethodImpl(MethodImplOptions.InternalCall), DispId(149)>
            Get
            End Get
        End Property

        ''' <summary>
        ''' Typed as Object over IDispatch, so the concrete container type is unknown at compile
        ''' time; callers cast it or use late binding, which needs Option Strict Off in the calling
        ''' file.
        ''' </summary>
        <DispId(150)>
        Public Overridable ReadOnly Property Parent() As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Chart.Parent
            <MethodImpl(MethodImplOptions.InternalCall), DispId(150)>
            Get
            End Get
        End Property

        ''' <summary>
        ''' LCIDConversion(0) makes the locale ID the only unmanaged argument, since the managed Sub
        ''' takes none; the runtime fills it from the calling thread's culture.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), DispId(304), LCIDConversion(0)>
        Public Overridable Sub Activate() Implements _Chart.Activate
        End Sub

        ''' <summary>
        ''' Both positions are optional VARIANTs, and a Type.Missing argument is marshaled as a
        ''' missing-parameter VARIANT rather than a null. LCIDConversion(2) puts the locale ID after
        ''' them, so Copy(x, Type.Missing) becomes the unmanaged call (x, missing, lcid).
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(2), DispId(551)>
        Public Overridable Sub Copy(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Before As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal After As Object) Implements _Chart.Copy
        End Sub

        ''' <summary>
        ''' No managed arguments, so the unmanaged call carries just the locale ID at index 0.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), DispId(117), LCIDConversion(0)>
        Public Overridable Sub Delete() Implements _Chart.Delete
        End Sub

        ''' <summary>
        ''' Read-only in this class; the only writable member with a matching name is _CodeName
        ''' below, which uses its own dispatch ID and carries no locale argument.
        ''' </summary>
        <DispId(1373)>
        Public Overridable ReadOnly Property CodeName() As <MarshalAs(UnmanagedType.BStr)> String Implements _Chart.CodeName
            <MethodImpl(MethodImplOptions.InternalCall), DispId(1373)>
            Get
            End Get
        End Property

        ''' <summary>
        ''' Read/write BSTR property whose accessors are flagged FNonBrowsable, so type-library
        ''' browsers do not list it. Neither accessor has LCIDConversion, so get and set pass only
        ''' the string.
        ''' </summary>
        <DispId(-2147418112)>
        Public Overridable Property _CodeName() As <MarshalAs(UnmanagedType.BStr)> String Implements _Chart._CodeName
            <MethodImpl(MethodImplOptions.InternalCall), DispId(-2147418112), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)>
            Get
            End Get
            <MethodImpl(MethodImplOptions.InternalCall), DispId(-2147418112), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)>
            Set(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal value As String)
            End Set
        End Property

        ''' <summary>
        ''' The getter places the locale ID before the result slot. No managed field caches the
        ''' value, so each read goes to the COM object.
        ''' </summary>
        <DispId(486)>
        Public Overridable ReadOnly Property Index() As Integer Implements _Chart.Index
            <MethodImpl(MethodImplOptions.InternalCall), DispId(486), LCIDConversion(0)>
            Get
            End Get
        End Property

        ''' <summary>
        ''' Same argument shape as Copy: two optional VARIANT positions followed by the locale ID at
        ''' index 2, so both methods build a three-slot unmanaged list.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), DispId(637), LCIDConversion(2)>
        Public Overridable Sub Move(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Before As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal After As Object) Implements _Chart.Move
        End Sub

        ''' <summary>
        ''' BSTR in both directions, with the setter's value converted to a BSTR for the call.
        ''' Neither accessor has LCIDConversion, so no locale argument is added.
        ''' </summary>
        <DispId(110)>
        Public Overridable Property Name() As <MarshalAs(UnmanagedType.BStr)> String Implements _Chart.Name
            <MethodImpl(MethodImplOptions.InternalCall), DispId(110)>
            Get
            End Get
            <MethodImpl(MethodImplOptions.InternalCall), DispId(110)>
            Set(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal value As String)
            End Set
        End Property

        ''' <summary>
        ''' Returned as Object over IDispatch, so the COM object decides the concrete type and code
        ''' must check or cast it before any early-bound use.
        ''' </summary>
        <DispId(502)>
        Public Overridable ReadOnly Property [Next]() As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Chart.[Next]
            <MethodImpl(MethodImplOptions.InternalCall), DispId(502)>
            Get
            End Get
        End Property

        ''' <summary>
        ''' Hidden String property. Both accessors put the locale ID first, so a set sends (lcid,
        ''' value) and a get sends (lcid, result slot).
        ''' </summary>
        <DispId(628)>
        Public Overridable Property OnDoubleClick() As <MarshalAs(UnmanagedType.BStr)> String Implements _Chart.OnDoubleClick
            <MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(628), LCIDConversion(0)>
            Get
            End Get
            <MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(0), TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(628)>
            Set(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal value As String)
            End Set
        End Property

        ''' <summary>
        ''' Marshaled the same way as OnDoubleClick: hidden, a BSTR value, and the locale ID at
        ''' position 0 on both get and set.
        ''' </summary>
        <DispId(1031)>
        Public Overridable Property OnSheetActivate() As <MarshalAs(UnmanagedType.BStr)> String Implements _Chart.OnSheetActivate
            <MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FHidden), LCIDConversion(0), DispId(1031)>
            Get
            End Get
            <MethodImpl(MethodImplOptions.InternalCall), DispId(1031), LCIDConversion(0), TypeLibFunc(TypeLibFuncFlags.FHidden)>
            Set(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal value As String)
            End Set
        End Property

        ''' <summary>
        ''' Same shape as OnSheetActivate, with its own dispatch ID. Changing the value type here
        ''' would break the BSTR marshaling that the set accessor declares.
        ''' </summary>
        <DispId(1081)>
        Public Overridable Property OnSheetDeactivate() As <MarshalAs(UnmanagedType.BStr)> String Implements _Chart.OnSheetDeactivate
            <MethodImpl(MethodImplOptions.InternalCall), DispId(1081), LCIDConversion(0), TypeLibFunc(TypeLibFuncFlags.FHidden)>
            Get
            End Get
            <MethodImpl(MethodImplOptions.InternalCall), DispId(1081), LCIDConversion(0), TypeLibFunc(TypeLibFuncFlags.FHidden)>
            Set(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal value As String)
            End Set
        End Property

        ''' <summary>
        ''' Typed interface result, so members of the returned page setup bind early; no locale ID
        ''' is passed.
        ''' </summary>
        <DispId(998)>
        Public Overridable ReadOnly Property PageSetup() As <MarshalAs(UnmanagedType.Interface)> PageSetup Implements _Chart.PageSetup
            <MethodImpl(MethodImplOptions.InternalCall), DispId(998)>
            Get
            End Get
        End Property

        ''' <summary>
        ''' Counterpart of Next, with the same Object-over-IDispatch result and no locale argument.
        ''' </summary>
        <DispId(503)>
        Public Overridable ReadOnly Property Previous() As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Chart.Previous
            <MethodImpl(MethodImplOptions.InternalCall), DispId(503)>
            Get
            End Get
        End Property

        ''' <summary>
        ''' Hidden, non-browsable seven-argument print call. LCIDConversion(7) appends the locale ID
        ''' after Collate, giving eight unmanaged arguments; PrintOut at the end of the class adds
        ''' PrToFileName and moves the locale ID to index 8.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(7), TypeLibFunc(TypeLibFuncFlags.FHidden Or TypeLibFuncFlags.FNonBrowsable), DispId(905)>
        Public Overridable Sub _PrintOut(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal From As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal [To] As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Copies As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Preview As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ActivePrinter As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal PrintToFile As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Collate As Object) Implements _Chart._PrintOut
        End Sub

        ''' <summary>
        ''' One optional VARIANT, then the locale ID at index 1.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(1), DispId(281)>
        Public Overridable Sub PrintPreview(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal EnableChanges As Object) Implements _Chart.PrintPreview
        End Sub

        ''' <summary>
        ''' Five optional VARIANTs, with the password also a VARIANT rather than a String, followed
        ''' by the locale ID at index 5 for six unmanaged arguments.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(5), DispId(282)>
        Public Overridable Sub Protect(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Password As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal DrawingObjects As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Contents As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Scenarios As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal UserInterfaceOnly As Object) Implements _Chart.Protect
        End Sub

        ''' <summary>
        ''' The Boolean result uses the default COM marshaling from VARIANT_BOOL; the getter passes
        ''' the locale ID first.
        ''' </summary>
        <DispId(292)>
        Public Overridable ReadOnly Property ProtectContents() As Boolean Implements _Chart.ProtectContents
            <MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(0), DispId(292)>
            Get
            End Get
        End Property

        ''' <summary>
        ''' Read-only Boolean with the same locale placement as ProtectContents. No setter is
        ''' declared, so these flags are read here and not written.
        ''' </summary>
        <DispId(293)>
        Public Overridable ReadOnly Property ProtectDrawingObjects() As Boolean Implements _Chart.ProtectDrawingObjects
            <MethodImpl(MethodImplOptions.InternalCall), DispId(293), LCIDConversion(0)>
            Get
            End Get
        End Property

        ''' <summary>
        ''' Read-only Boolean; unlike the writable Protect* properties further down, it carries a
        ''' locale argument at index 0.
        ''' </summary>
        <DispId(1159)>
        Public Overridable ReadOnly Property ProtectionMode() As Boolean Implements _Chart.ProtectionMode
            <MethodImpl(MethodImplOptions.InternalCall), DispId(1159), LCIDConversion(0)>
            Get
            End Get
        End Property

        ''' <summary>
        ''' PreserveSig means the runtime does not turn a failing HRESULT into an exception for this
        ''' call. FRestricted, FHidden and FNonBrowsable mark it in the type library as hidden from
        ''' listings. It takes no arguments and returns nothing.
        ''' </summary>
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted Or TypeLibFuncFlags.FHidden Or TypeLibFuncFlags.FNonBrowsable), DispId(65559)>
        Public Overridable Sub _Dummy23() Implements _Chart._Dummy23
        End Sub

        ''' <summary>
        ''' Filename is the one required argument, sent as a BSTR. The eight optional VARIANTs
        ''' follow, and LCIDConversion(9) puts the locale ID after TextVisualLayout, for ten
        ''' unmanaged arguments.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), DispId(284), LCIDConversion(9)>
        Public Overridable Sub SaveAs(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal Filename As String, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal FileFormat As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Password As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal WriteResPassword As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ReadOnlyRecommended As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal CreateBackup As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal AddToMru As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal TextCodepage As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal TextVisualLayout As Object) Implements _Chart.SaveAs
        End Sub

        ''' <summary>
        ''' Square brackets let the VB keyword Select be used as the member name. Replace is one
        ''' optional VARIANT, and the locale ID follows at index 1.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(1), DispId(235)>
        Public Overridable Sub [Select](<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Replace As Object) Implements _Chart.[Select]
        End Sub

        ''' <summary>
        ''' The password is an optional VARIANT, not a String, so Type.Missing can be passed; the
        ''' locale ID sits at index 1.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), DispId(285), LCIDConversion(1)>
        Public Overridable Sub Unprotect(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Password As Object) Implements _Chart.Unprotect
        End Sub

        ''' <summary>
        ''' Enum-typed, so the setter passes the XlSheetVisibility member's underlying integer, and
        ''' both accessors put the locale ID first.
        ''' </summary>
        <DispId(558)>
        Public Overridable Property Visible() As XlSheetVisibility Implements _Chart.Visible
            <MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(0), DispId(558)>
            Get
            End Get
            <MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(0), DispId(558)>
            Set(<[In]()> ByVal value As XlSheetVisibility)
            End Set
        End Property

        ''' <summary>
        ''' Typed Shapes interface result with no locale argument, so calls on the collection bind
        ''' early.
        ''' </summary>
        <DispId(1377)>
        Public Overridable ReadOnly Property Shapes() As <MarshalAs(UnmanagedType.Interface)> Shapes Implements _Chart.Shapes
            <MethodImpl(MethodImplOptions.InternalCall), DispId(1377)>
            Get
            End Get
        End Property

        ''' <summary>
        ''' Type is a typed enum rather than a VARIANT, so it cannot carry a missing marker;
        ''' DefaultParameterValue records xlDataLabelsShowValue as the value compilers that honor
        ''' the attribute use when it is omitted. The other three options are VARIANTs, and the
        ''' locale ID goes at index 4.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), DispId(151), LCIDConversion(4)>
        Public Overridable Sub ApplyDataLabels(<[In](), [Optional](), DefaultParameterValue(XlDataLabelsType.xlDataLabelsShowValue)> ByVal Type As XlDataLabelsType, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal LegendKey As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal AutoText As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal HasLeaderLines As Object) Implements _Chart.ApplyDataLabels
        End Sub

        ''' <summary>
        ''' Hidden collection accessor. Index is a VARIANT, so its type is not checked at compile
        ''' time; the locale ID follows at index 1, and the result is an untyped IDispatch.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(760), LCIDConversion(1)>
        Public Overridable Function Arcs(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Chart.Arcs
        End Function

        ''' <summary>
        ''' A single group returned through the typed ChartGroup interface, unlike the plural
        ''' ...Groups functions, which return untyped Object.
        ''' </summary>
        <DispId(17)>
        Public Overridable ReadOnly Property Area3DGroup() As <MarshalAs(UnmanagedType.Interface)> ChartGroup Implements _Chart.Area3DGroup
            <MethodImpl(MethodImplOptions.InternalCall), DispId(17), LCIDConversion(0)>
            Get
            End Get
        End Property

        ''' <summary>
        ''' Plural accessor: the optional VARIANT Index comes before the locale ID at index 1, and
        ''' the result is Object, so callers cast it to use typed members.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), DispId(9), LCIDConversion(1)>
        Public Overridable Function AreaGroups(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Chart.AreaGroups
        End Function

        ''' <summary>
        ''' Gallery is a required Integer and Format an optional VARIANT. With no LCIDConversion,
        ''' the unmanaged call has exactly these two arguments.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(114)>
        Public Overridable Sub AutoFormat(<[In]()> ByVal Gallery As Integer, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Format As Object) Implements _Chart.AutoFormat
        End Sub

        ''' <summary>
        ''' Boolean with the locale ID at position 0 on both get and set, so a set sends (lcid,
        ''' value).
        ''' </summary>
        <DispId(107)>
        Public Overridable Property AutoScaling() As Boolean Implements _Chart.AutoScaling
            <MethodImpl(MethodImplOptions.InternalCall), DispId(107), LCIDConversion(0)>
            Get
            End Get
            <MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(0), DispId(107)>
            Set(<[In]()> ByVal value As Boolean)
            End Set
        End Property

        ''' <summary>
        ''' Type is an optional VARIANT, while AxisGroup is a typed enum with a VB default of
        ''' xlPrimary. Passing only Type.Missing therefore sends (missing, xlPrimary, lcid), with
        ''' the locale ID at index 2.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), DispId(23), LCIDConversion(2)>
        Public Overridable Function Axes(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Type As Object, <[In]()> Optional ByVal AxisGroup As XlAxisGroup = XlAxisGroup.xlPrimary) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Chart.Axes
        End Function

        ''' <summary>
        ''' Filename is required and marshaled as a BSTR; no locale ID is added, so the unmanaged
        ''' call has one argument.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), DispId(1188)>
        Public Overridable Sub SetBackgroundPicture(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal Filename As String) Implements _Chart.SetBackgroundPicture
        End Sub

        ''' <summary>
        ''' Same typed single-group pattern as Area3DGroup, with the locale ID before the result
        ''' slot.
        ''' </summary>
        <DispId(18)>
        Public Overridable ReadOnly Property Bar3DGroup() As <MarshalAs(UnmanagedType.Interface)> ChartGroup Implements _Chart.Bar3DGroup
            <MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(0), DispId(18)>
            Get
            End Get
        End Property

        ''' <summary>
        ''' Untyped plural accessor, like AreaGroups; the optional Index precedes the locale ID.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), DispId(10), LCIDConversion(1)>
        Public Overridable Function BarGroups(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Chart.BarGroups
        End Function

        ''' <summary>
        ''' Hidden collection accessor with the same Index-then-locale layout as Arcs.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(557), LCIDConversion(1)>
        Public Overridable Function Buttons(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Chart.Buttons
        End Function

        ''' <summary>
        ''' Typed ChartArea result; the getter still passes the locale ID at index 0.
        ''' </summary>
        <DispId(80)>
        Public Overridable ReadOnly Property ChartArea() As <MarshalAs(UnmanagedType.Interface)> ChartArea Implements _Chart.ChartArea
            <MethodImpl(MethodImplOptions.InternalCall), DispId(80), LCIDConversion(0)>
            Get
            End Get
        End Property

        ''' <summary>
        ''' Returns Object over IDispatch. Whatever the VARIANT Index holds is forwarded as is,
        ''' followed by the locale ID.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), DispId(8), LCIDConversion(1)>
        Public Overridable Function ChartGroups(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Chart.ChartGroups
        End Function

        ''' <summary>
        ''' Same layout as ChartGroups, but not marked hidden.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(1), DispId(1060)>
        Public Overridable Function ChartObjects(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Chart.ChartObjects
        End Function

        ''' <summary>
        ''' Typed ChartTitle result with the locale ID first. HasTitle below is a separate Boolean
        ''' property, and reading this one does not change it in managed code.
        ''' </summary>
        <DispId(81)>
        Public Overridable ReadOnly Property ChartTitle() As <MarshalAs(UnmanagedType.Interface)> ChartTitle Implements _Chart.ChartTitle
            <MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(0), DispId(81)>
            Get
            End Get
        End Property

        ''' <summary>
        ''' Eleven optional VARIANTs from Source to ExtraTitle, then the locale ID at index 11, for
        ''' twelve unmanaged arguments. Because every argument is optional, a caller can set only
        ''' Source and Gallery by using named arguments or passing Type.Missing for the rest.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), DispId(196), LCIDConversion(11)>
        Public Overridable Sub ChartWizard(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Source As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Gallery As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Format As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal PlotBy As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal CategoryLabels As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal SeriesLabels As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal HasLegend As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Title As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal CategoryTitle As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ValueTitle As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ExtraTitle As Object) Implements _Chart.ChartWizard
        End Sub

        ''' <summary>
        ''' Hidden collection accessor; optional VARIANT Index, locale ID at index 1, untyped
        ''' result.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(824), LCIDConversion(1)>
        Public Overridable Function CheckBoxes(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Chart.CheckBoxes
        End Function

        ''' <summary>
        ''' Four optional VARIANTs from CustomDictionary to SpellLang, with the locale ID appended
        ''' at index 4.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(4), DispId(505)>
        Public Overridable Sub CheckSpelling(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal CustomDictionary As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal IgnoreUppercase As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal AlwaysSuggest As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal SpellLang As Object) Implements _Chart.CheckSpelling
        End Sub

        ''' <summary>
        ''' Typed single-group getter with the same locale placement as the other ...3DGroup
        ''' properties.
        ''' </summary>
        <DispId(19)>
        Public Overridable ReadOnly Property Column3DGroup() As <MarshalAs(UnmanagedType.Interface)> ChartGroup Implements _Chart.Column3DGroup
            <MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(0), DispId(19)>
            Get
            End Get
        End Property

        ''' <summary>
        ''' Untyped plural accessor with Index at index 0 and the locale ID at index 1.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), DispId(11), LCIDConversion(1)>
        Public Overridable Function ColumnGroups(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Chart.ColumnGroups
        End Function

        ''' <summary>
        ''' All three parameters are typed enums with VB defaults, so CopyPicture() sends xlScreen,
        ''' xlPicture and xlPrinter, followed by the locale ID at index 3. Size is declared with the
        ''' same XlPictureAppearance enum as Appearance.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(3), DispId(213)>
        Public Overridable Sub CopyPicture(<[In]()> Optional ByVal Appearance As XlPictureAppearance = XlPictureAppearance.xlScreen, <[In]()> Optional ByVal Format As XlCopyPictureFormat = XlCopyPictureFormat.xlPicture, <[In]()> Optional ByVal Size As XlPictureAppearance = XlPictureAppearance.xlPrinter) Implements _Chart.CopyPicture
        End Sub

        ''' <summary>
        ''' Typed Corners result; the getter passes the locale ID at index 0.
        ''' </summary>
        <DispId(79)>
        Public Overridable ReadOnly Property Corners() As <MarshalAs(UnmanagedType.Interface)> Corners Implements _Chart.Corners
            <MethodImpl(MethodImplOptions.InternalCall), DispId(79), LCIDConversion(0)>
            Get
            End Get
        End Property

        ''' <summary>
        ''' Appearance and Size are typed enums whose DefaultParameterValue is xlScreen, and the
        ''' other five options are VARIANTs. The locale ID goes after ContainsVALU at index 7, for
        ''' eight unmanaged arguments.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), DispId(458), LCIDConversion(7)>
        Public Overridable Sub CreatePublisher(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Edition As Object, <[In](), [Optional](), DefaultParameterValue(XlPictureAppearance.xlScreen)> ByVal Appearance As XlPictureAppearance, <[In](), [Optional](), DefaultParameterValue(XlPictureAppearance.xlScreen)> ByVal Size As XlPictureAppearance, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ContainsPICT As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ContainsBIFF As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ContainsRTF As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ContainsVALU As Object) Implements _Chart.CreatePublisher
        End Sub

        ''' <summary>
        ''' Typed result with no LCIDConversion. HasDataTable below is a separate flag, so this
        ''' getter and that setter are separate COM calls.
        ''' </summary>
        <DispId(1395)>
        Public Overridable ReadOnly Property DataTable() As <MarshalAs(UnmanagedType.Interface)> DataTable Implements _Chart.DataTable
            <MethodImpl(MethodImplOptions.InternalCall), DispId(1395)>
            Get
            End Get
        End Property

        ''' <summary>
        ''' Integer property with the locale ID first on both accessors; the managed side applies no
        ''' range checks, so any integer reaches the COM object.
        ''' </summary>
        <DispId(48)>
        Public Overridable Property DepthPercent() As Integer Implements _Chart.DepthPercent
            <MethodImpl(MethodImplOptions.InternalCall), DispId(48), LCIDConversion(0)>
            Get
            End Get
            <MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(0), DispId(48)>
            Set(<[In]()> ByVal value As Integer)
            End Set
        End Property

        ''' <summary>
        ''' No arguments beyond the locale ID at index 0.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), DispId(1120), LCIDConversion(0)>
        Public Overridable Sub Deselect() Implements _Chart.Deselect
        End Sub

        ''' <summary>
        ''' Enum property that marshals the XlDisplayBlanksAs member's integer value, with the
        ''' locale ID at position 0.
        ''' </summary>
        <DispId(93)>
        Public Overridable Property DisplayBlanksAs() As XlDisplayBlanksAs Implements _Chart.DisplayBlanksAs
            <MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(0), DispId(93)>
            Get
            End Get
            <MethodImpl(MethodImplOptions.InternalCall), DispId(93), LCIDConversion(0)>
            Set(<[In]()> ByVal value As XlDisplayBlanksAs)
            End Set
        End Property

        ''' <summary>
        ''' Untyped plural accessor; the optional Index and then the locale ID make two unmanaged
        ''' arguments.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(1), DispId(14)>
        Public Overridable Function DoughnutGroups(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Chart.DoughnutGroups
        End Function

        ''' <summary>
        ''' Hidden accessor with the same Index-then-locale layout and an untyped result.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FHidden), LCIDConversion(1), DispId(772)>
        Public Overridable Function Drawings(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Chart.Drawings
        End Function

        ''' <summary>
        ''' Hidden, with the same layout as Drawings.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(1), TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(88)>
        Public Overridable Function DrawingObjects(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Chart.DrawingObjects
        End Function

        ''' <summary>
        ''' Hidden collection accessor; the result needs a cast or late binding to use.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), DispId(836), LCIDConversion(1), TypeLibFunc(TypeLibFuncFlags.FHidden)>
        Public Overridable Function DropDowns(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Chart.DropDowns
        End Function

        ''' <summary>
        ''' Integer passed straight through with the locale ID first; the managed code does not
        ''' clamp or validate it.
        ''' </summary>
        <DispId(49)>
        Public Overridable Property Elevation() As Integer Implements _Chart.Elevation
            <MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(0), DispId(49)>
            Get
            End Get
            <MethodImpl(MethodImplOptions.InternalCall), DispId(49), LCIDConversion(0)>
            Set(<[In]()> ByVal value As Integer)
            End Set
        End Property

        ''' <summary>
        ''' Name is a required VARIANT, and the result is a VARIANT converted to whatever managed
        ''' type it holds, so callers must test the returned Object's type. The locale ID follows
        ''' Name at index 1.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), DispId(1), LCIDConversion(1)>
        Public Overridable Function Evaluate(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal Name As Object) As <MarshalAs(UnmanagedType.Struct)> Object Implements _Chart.Evaluate
        End Function

        ''' <summary>
        ''' Same signature and locale placement as Evaluate, but marked non-browsable and bound to a
        ''' different dispatch ID.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(1), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(-5)>
        Public Overridable Function _Evaluate(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal Name As Object) As <MarshalAs(UnmanagedType.Struct)> Object Implements _Chart._Evaluate
        End Function

        ''' <summary>
        ''' Typed Floor result with the locale ID before the result slot.
        ''' </summary>
        <DispId(83)>
        Public Overridable ReadOnly Property Floor() As <MarshalAs(UnmanagedType.Interface)> Floor Implements _Chart.Floor
            <MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(0), DispId(83)>
            Get
            End Get
        End Property

        ''' <summary>
        ''' Integer property with no managed validation and the locale ID at position 0 on both
        ''' accessors.
        ''' </summary>
        <DispId(50)>
        Public Overridable Property GapDepth() As Integer Implements _Chart.GapDepth
            <MethodImpl(MethodImplOptions.InternalCall), DispId(50), LCIDConversion(0)>
            Get
            End Get
            <MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(0), DispId(50)>
            Set(<[In]()> ByVal value As Integer)
            End Set
        End Property

        ''' <summary>
        ''' Hidden collection accessor: Index, then the locale ID, with an untyped result.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), DispId(834), TypeLibFunc(TypeLibFuncFlags.FHidden), LCIDConversion(1)>
        Public Overridable Function GroupBoxes(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Chart.GroupBoxes
        End Function

        ''' <summary>
        ''' Hidden collection accessor following the GroupBoxes layout.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(1113), LCIDConversion(1)>
        Public Overridable Function GroupObjects(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Chart.GroupObjects
        End Function

        ''' <summary>
        ''' Neither accessor has LCIDConversion, so unlike HasLegend and HasTitle no locale argument
        ''' is sent.
        ''' </summary>
        <DispId(1396)>
        Public Overridable Property HasDataTable() As Boolean Implements _Chart.HasDataTable
            <MethodImpl(MethodImplOptions.InternalCall), DispId(1396)>
            Get
            End Get
            <MethodImpl(MethodImplOptions.InternalCall), DispId(1396)>
            Set(<[In]()> ByVal value As Boolean)
            End Set
        End Property

        ''' <summary>
        ''' Boolean flag with the locale ID first on get and set.
        ''' </summary>
        <DispId(53)>
        Public Overridable Property HasLegend() As Boolean Implements _Chart.HasLegend
            <MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(0), DispId(53)>
            Get
            End Get
            <MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(0), DispId(53)>
            Set(<[In]()> ByVal value As Boolean)
            End Set
        End Property

        ''' <summary>
        ''' Same marshaling as HasLegend; turning it on and then reading ChartTitle are separate COM
        ''' calls.
        ''' </summary>
        <DispId(54)>
        Public Overridable Property HasTitle() As Boolean Implements _Chart.HasTitle
            <MethodImpl(MethodImplOptions.InternalCall), DispId(54), LCIDConversion(0)>
            Get
            End Get
            <MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(0), DispId(54)>
            Set(<[In]()> ByVal value As Boolean)
            End Set
        End Property

        ''' <summary>
        ''' Integer property with the same locale placement and lack of managed range checks as
        ''' DepthPercent.
        ''' </summary>
        <DispId(55)>
        Public Overridable Property HeightPercent() As Integer Implements _Chart.HeightPercent
            <MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(0), DispId(55)>
            Get
            End Get
            <MethodImpl(MethodImplOptions.InternalCall), DispId(55), LCIDConversion(0)>
            Set(<[In]()> ByVal value As Integer)
            End Set
        End Property

        ''' <summary>
        ''' Typed Hyperlinks result with no locale ID.
        ''' </summary>
        <DispId(1393)>
        Public Overridable ReadOnly Property Hyperlinks() As <MarshalAs(UnmanagedType.Interface)> Hyperlinks Implements _Chart.Hyperlinks
            <MethodImpl(MethodImplOptions.InternalCall), DispId(1393)>
            Get
            End Get
        End Property

        ''' <summary>
        ''' Hidden collection accessor returning untyped Object.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(841), LCIDConversion(1)>
        Public Overridable Function Labels(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Chart.Labels
        End Function

        ''' <summary>
        ''' Typed Legend result with the locale ID first.
        ''' </summary>
        <DispId(84)>
        Public Overridable ReadOnly Property Legend() As <MarshalAs(UnmanagedType.Interface)> Legend Implements _Chart.Legend
            <MethodImpl(MethodImplOptions.InternalCall), DispId(84), LCIDConversion(0)>
            Get
            End Get
        End Property

        ''' <summary>
        ''' Typed single-group getter with the locale ID first.
        ''' </summary>
        <DispId(20)>
        Public Overridable ReadOnly Property Line3DGroup() As <MarshalAs(UnmanagedType.Interface)> ChartGroup Implements _Chart.Line3DGroup
            <MethodImpl(MethodImplOptions.InternalCall), DispId(20), LCIDConversion(0)>
            Get
            End Get
        End Property

        ''' <summary>
        ''' Untyped plural accessor with the locale ID at index 1.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(1), DispId(12)>
        Public Overridable Function LineGroups(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Chart.LineGroups
        End Function

        ''' <summary>
        ''' Hidden collection accessor with the standard Index-then-locale layout.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(767), LCIDConversion(1)>
        Public Overridable Function Lines(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Chart.Lines
        End Function

        ''' <summary>
        ''' Hidden collection accessor returning untyped Object.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), DispId(832), TypeLibFunc(TypeLibFuncFlags.FHidden), LCIDConversion(1)>
        Public Overridable Function ListBoxes(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Chart.ListBoxes
        End Function

        ''' <summary>
        ''' Where is a required enum and Name an optional VARIANT. The result comes back typed as
        ''' the Chart interface, so callers can keep working with the returned reference through
        ''' early binding. No locale ID is passed.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), DispId(1397)>
        Public Overridable Function Location(<[In]()> ByVal Where As XlChartLocation, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Name As Object) As <MarshalAs(UnmanagedType.Interface)> Chart Implements _Chart.Location
        End Function

        ''' <summary>
        ''' Not hidden, unlike most drawing-object accessors here; the optional Index precedes the
        ''' locale ID.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(1), DispId(799)>
        Public Overridable Function OLEObjects(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Chart.OLEObjects
        End Function

        ''' <summary>
        ''' Hidden collection accessor with the same layout as OLEObjects.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(1), DispId(826), TypeLibFunc(TypeLibFuncFlags.FHidden)>
        Public Overridable Function OptionButtons(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Chart.OptionButtons
        End Function

        ''' <summary>
        ''' Hidden collection accessor returning untyped Object.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), DispId(801), LCIDConversion(1), TypeLibFunc(TypeLibFuncFlags.FHidden)>
        Public Overridable Function Ovals(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Chart.Ovals
        End Function

        ''' <summary>
        ''' Type is an optional VARIANT rather than an enum, so the managed code forwards any
        ''' supplied value without checking it; the locale ID is at index 1.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), DispId(211), LCIDConversion(1)>
        Public Overridable Sub Paste(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Type As Object) Implements _Chart.Paste
        End Sub

        ''' <summary>
        ''' Integer property; the value is forwarded as given, with the locale ID first.
        ''' </summary>
        <DispId(57)>
        Public Overridable Property Perspective() As Integer Implements _Chart.Perspective
            <MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(0), DispId(57)>
            Get
            End Get
            <MethodImpl(MethodImplOptions.InternalCall), DispId(57), LCIDConversion(0)>
            Set(<[In]()> ByVal value As Integer)
            End Set
        End Property

        ''' <summary>
        ''' Hidden collection accessor with Index and then the locale ID.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(1), DispId(771), TypeLibFunc(TypeLibFuncFlags.FHidden)>
        Public Overridable Function Pictures(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Chart.Pictures
        End Function

        ''' <summary>
        ''' Typed single-group getter with the locale ID first.
        ''' </summary>
        <DispId(21)>
        Public Overridable ReadOnly Property Pie3DGroup() As <MarshalAs(UnmanagedType.Interface)> ChartGroup Implements _Chart.Pie3DGroup
            <MethodImpl(MethodImplOptions.InternalCall), DispId(21), LCIDConversion(0)>
            Get
            End Get
        End Property

        ''' <summary>
        ''' Untyped plural accessor with the locale ID at index 1.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), DispId(13), LCIDConversion(1)>
        Public Overridable Function PieGroups(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Chart.PieGroups
        End Function

        ''' <summary>
        ''' Typed PlotArea result with the locale ID before the result slot.
        ''' </summary>
        <DispId(85)>
        Public Overridable ReadOnly Property PlotArea() As <MarshalAs(UnmanagedType.Interface)> PlotArea Implements _Chart.PlotArea
            <MethodImpl(MethodImplOptions.InternalCall), DispId(85), LCIDConversion(0)>
            Get
            End Get
        End Property

        ''' <summary>
        ''' Boolean flag with the locale ID first on both accessors.
        ''' </summary>
        <DispId(92)>
        Public Overridable Property PlotVisibleOnly() As Boolean Implements _Chart.PlotVisibleOnly
            <MethodImpl(MethodImplOptions.InternalCall), DispId(92), LCIDConversion(0)>
            Get
            End Get
            <MethodImpl(MethodImplOptions.InternalCall), DispId(92), LCIDConversion(0)>
            Set(<[In]()> ByVal value As Boolean)
            End Set
        End Property

        ''' <summary>
        ''' Untyped plural accessor with Index at index 0 and the locale ID at index 1.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), DispId(15), LCIDConversion(1)>
        Public Overridable Function RadarGroups(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Chart.RadarGroups
        End Function

        ''' <summary>
        ''' Hidden collection accessor returning untyped Object.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(1), DispId(774), TypeLibFunc(TypeLibFuncFlags.FHidden)>
        Public Overridable Function Rectangles(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Chart.Rectangles
        End Function

        ''' <summary>
        ''' Declared as a VARIANT Object rather than Boolean, so reads return a boxed value whose
        ''' type must be checked, and writes accept any type for the COM object to convert or
        ''' reject.
        ''' </summary>
        <DispId(58)>
        Public Overridable Property RightAngleAxes() As <MarshalAs(UnmanagedType.Struct)> Object Implements _Chart.RightAngleAxes
            <MethodImpl(MethodImplOptions.InternalCall), DispId(58), LCIDConversion(0)>
            Get
            End Get
            <MethodImpl(MethodImplOptions.InternalCall), DispId(58), LCIDConversion(0)>
            Set(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal value As Object)
            End Set
        End Property

        ''' <summary>
        ''' VARIANT-typed like RightAngleAxes, so integer and other numeric values are all boxed
        ''' into the VARIANT unchanged; the locale ID comes first.
        ''' </summary>
        <DispId(59)>
        Public Overridable Property Rotation() As <MarshalAs(UnmanagedType.Struct)> Object Implements _Chart.Rotation
            <MethodImpl(MethodImplOptions.InternalCall), DispId(59), LCIDConversion(0)>
            Get
            End Get
            <MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(0), DispId(59)>
            Set(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal value As Object)
            End Set
        End Property

        ''' <summary>
        ''' Hidden collection accessor with the standard layout.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), DispId(830), LCIDConversion(1), TypeLibFunc(TypeLibFuncFlags.FHidden)>
        Public Overridable Function ScrollBars(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Chart.ScrollBars
        End Function

        ''' <summary>
        ''' Not hidden, unlike the control accessors. The result is untyped Object over IDispatch,
        ''' and the optional Index goes before the locale ID.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), DispId(68), LCIDConversion(1)>
        Public Overridable Function SeriesCollection(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Chart.SeriesCollection
        End Function

        ''' <summary>
        ''' Boolean with the locale ID at position 0 on get and set.
        ''' </summary>
        <DispId(94)>
        Public Overridable Property SizeWithWindow() As Boolean Implements _Chart.SizeWithWindow
            <MethodImpl(MethodImplOptions.InternalCall), DispId(94), LCIDConversion(0)>
            Get
            End Get
            <MethodImpl(MethodImplOptions.InternalCall), DispId(94), LCIDConversion(0)>
            Set(<[In]()> ByVal value As Boolean)
            End Set
        End Property

        ''' <summary>
        ''' No LCIDConversion, so get and set carry only the Boolean.
        ''' </summary>
        <DispId(1399)>
        Public Overridable Property ShowWindow() As Boolean Implements _Chart.ShowWindow
            <MethodImpl(MethodImplOptions.InternalCall), DispId(1399)>
            Get
            End Get
            <MethodImpl(MethodImplOptions.InternalCall), DispId(1399)>
            Set(<[In]()> ByVal value As Boolean)
            End Set
        End Property

        ''' <summary>
        ''' Hidden collection accessor returning untyped Object.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(838), LCIDConversion(1)>
        Public Overridable Function Spinners(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Chart.Spinners
        End Function

        ''' <summary>
        ''' Hidden Integer property with the locale ID first on both accessors.
        ''' </summary>
        <DispId(109)>
        Public Overridable Property SubType() As Integer Implements _Chart.SubType
            <MethodImpl(MethodImplOptions.InternalCall), DispId(109), TypeLibFunc(TypeLibFuncFlags.FHidden), LCIDConversion(0)>
            Get
            End Get
            <MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(109), LCIDConversion(0)>
            Set(<[In]()> ByVal value As Integer)
            End Set
        End Property

        ''' <summary>
        ''' Typed single-group getter with the locale ID first.
        ''' </summary>
        <DispId(22)>
        Public Overridable ReadOnly Property SurfaceGroup() As <MarshalAs(UnmanagedType.Interface)> ChartGroup Implements _Chart.SurfaceGroup
            <MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(0), DispId(22)>
            Get
            End Get
        End Property

        ''' <summary>
        ''' Hidden collection accessor with Index and then the locale ID.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(1), DispId(777), TypeLibFunc(TypeLibFuncFlags.FHidden)>
        Public Overridable Function TextBoxes(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Chart.TextBoxes
        End Function

        ''' <summary>
        ''' Hidden Integer form with the locale ID first; ChartType below is the enum-typed property
        ''' with its own dispatch ID and no locale argument.
        ''' </summary>
        <DispId(108)>
        Public Overridable Property Type() As Integer Implements _Chart.Type
            <MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(0), DispId(108), TypeLibFunc(TypeLibFuncFlags.FHidden)>
            Get
            End Get
            <MethodImpl(MethodImplOptions.InternalCall), DispId(108), LCIDConversion(0), TypeLibFunc(TypeLibFuncFlags.FHidden)>
            Set(<[In]()> ByVal value As Integer)
            End Set
        End Property

        ''' <summary>
        ''' Enum-typed and without LCIDConversion, so a set sends only the XlChartType integer
        ''' value.
        ''' </summary>
        <DispId(1400)>
        Public Overridable Property ChartType() As XlChartType Implements _Chart.ChartType
            <MethodImpl(MethodImplOptions.InternalCall), DispId(1400)>
            Get
            End Get
            <MethodImpl(MethodImplOptions.InternalCall), DispId(1400)>
            Set(<[In]()> ByVal value As XlChartType)
            End Set
        End Property

        ''' <summary>
        ''' ChartType is a required typed enum and TypeName an optional VARIANT; with no locale
        ''' argument the unmanaged call takes exactly two arguments.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), DispId(1401)>
        Public Overridable Sub ApplyCustomType(<[In]()> ByVal ChartType As XlChartType, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal TypeName As Object) Implements _Chart.ApplyCustomType
        End Sub

        ''' <summary>
        ''' Typed Walls result with the locale ID first.
        ''' </summary>
        <DispId(86)>
        Public Overridable ReadOnly Property Walls() As <MarshalAs(UnmanagedType.Interface)> Walls Implements _Chart.Walls
            <MethodImpl(MethodImplOptions.InternalCall), DispId(86), LCIDConversion(0)>
            Get
            End Get
        End Property

        ''' <summary>
        ''' Boolean with the locale ID at position 0 on both accessors.
        ''' </summary>
        <DispId(210)>
        Public Overridable Property WallsAndGridlines2D() As Boolean Implements _Chart.WallsAndGridlines2D
            <MethodImpl(MethodImplOptions.InternalCall), DispId(210), LCIDConversion(0)>
            Get
            End Get
            <MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(0), DispId(210)>
            Set(<[In]()> ByVal value As Boolean)
            End Set
        End Property

        ''' <summary>
        ''' Untyped plural accessor with the locale ID at index 1.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), DispId(16), LCIDConversion(1)>
        Public Overridable Function XYGroups(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Chart.XYGroups
        End Function

        ''' <summary>
        ''' Enum property with no LCIDConversion, so it passes only the XlBarShape value.
        ''' </summary>
        <DispId(1403)>
        Public Overridable Property BarShape() As XlBarShape Implements _Chart.BarShape
            <MethodImpl(MethodImplOptions.InternalCall), DispId(1403)>
            Get
            End Get
            <MethodImpl(MethodImplOptions.InternalCall), DispId(1403)>
            Set(<[In]()> ByVal value As XlBarShape)
            End Set
        End Property

        ''' <summary>
        ''' Typed as XlRowCol here, while SetSourceData's PlotBy argument is an untyped VARIANT; no
        ''' locale argument on either accessor.
        ''' </summary>
        <DispId(202)>
        Public Overridable Property PlotBy() As XlRowCol Implements _Chart.PlotBy
            <MethodImpl(MethodImplOptions.InternalCall), DispId(202)>
            Get
            End Get
            <MethodImpl(MethodImplOptions.InternalCall), DispId(202)>
            Set(<[In]()> ByVal value As XlRowCol)
            End Set
        End Property

        ''' <summary>
        ''' Hidden, with no arguments and no locale ID, so the unmanaged call is empty apart from
        ''' the object itself.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), DispId(1404), TypeLibFunc(TypeLibFuncFlags.FHidden)>
        Public Overridable Sub CopyChartBuild() Implements _Chart.CopyChartBuild
        End Sub

        ''' <summary>
        ''' Writable Boolean with no locale argument, unlike the read-only ProtectContents and
        ''' ProtectDrawingObjects above.
        ''' </summary>
        <DispId(1405)>
        Public Overridable Property ProtectFormatting() As Boolean Implements _Chart.ProtectFormatting
            <MethodImpl(MethodImplOptions.InternalCall), DispId(1405)>
            Get
            End Get
            <MethodImpl(MethodImplOptions.InternalCall), DispId(1405)>
            Set(<[In]()> ByVal value As Boolean)
            End Set
        End Property

        ''' <summary>
        ''' Same marshaling as ProtectFormatting: a plain Boolean both ways.
        ''' </summary>
        <DispId(1406)>
        Public Overridable Property ProtectData() As Boolean Implements _Chart.ProtectData
            <MethodImpl(MethodImplOptions.InternalCall), DispId(1406)>
            Get
            End Get
            <MethodImpl(MethodImplOptions.InternalCall), DispId(1406)>
            Set(<[In]()> ByVal value As Boolean)
            End Set
        End Property

        ''' <summary>
        ''' Writable Boolean with no locale argument.
        ''' </summary>
        <DispId(1407)>
        Public Overridable Property ProtectGoalSeek() As Boolean Implements _Chart.ProtectGoalSeek
            <MethodImpl(MethodImplOptions.InternalCall), DispId(1407)>
            Get
            End Get
            <MethodImpl(MethodImplOptions.InternalCall), DispId(1407)>
            Set(<[In]()> ByVal value As Boolean)
            End Set
        End Property

        ''' <summary>
        ''' Writable Boolean with no locale argument, completing the set of four writable Protect*
        ''' flags.
        ''' </summary>
        <DispId(1408)>
        Public Overridable Property ProtectSelection() As Boolean Implements _Chart.ProtectSelection
            <MethodImpl(MethodImplOptions.InternalCall), DispId(1408)>
            Get
            End Get
            <MethodImpl(MethodImplOptions.InternalCall), DispId(1408)>
            Set(<[In]()> ByVal value As Boolean)
            End Set
        End Property

        ''' <summary>
        ''' x and y are passed by value, and the last three Integers are ByRef, so callers must pass
        ''' assignable variables rather than literals; there is no locale argument.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), DispId(1409)>
        Public Overridable Sub GetChartElement(<[In]()> ByVal x As Integer, <[In]()> ByVal y As Integer, <[In]()> ByRef ElementID As Integer, <[In]()> ByRef Arg1 As Integer, <[In]()> ByRef Arg2 As Integer) Implements _Chart.GetChartElement
        End Sub

        ''' <summary>
        ''' Source is typed as the Range interface, so it must be a Range object rather than an
        ''' address string. PlotBy is an optional VARIANT, unlike the enum-typed PlotBy property
        ''' above.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), DispId(1413)>
        Public Overridable Sub SetSourceData(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal Source As Range, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal PlotBy As Object) Implements _Chart.SetSourceData
        End Sub

        ''' <summary>
        ''' Filename is a required BSTR followed by two optional VARIANTs. The Boolean result is the
        ''' COM return value converted from its COM form, and no locale ID is passed.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), DispId(1414)>
        Public Overridable Function Export(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal Filename As String, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal FilterName As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Interactive As Object) As Boolean Implements _Chart.Export
        End Function

        ''' <summary>
        ''' No arguments and no locale ID.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), DispId(1417)>
        Public Overridable Sub Refresh() Implements _Chart.Refresh
        End Sub

        ''' <summary>
        ''' Typed PivotLayout result without a locale argument.
        ''' </summary>
        <DispId(1814)>
        Public Overridable ReadOnly Property PivotLayout() As <MarshalAs(UnmanagedType.Interface)> PivotLayout Implements _Chart.PivotLayout
            <MethodImpl(MethodImplOptions.InternalCall), DispId(1814)>
            Get
            End Get
        End Property

        ''' <summary>
        ''' Boolean property without a locale argument on either accessor.
        ''' </summary>
        <DispId(1815)>
        Public Overridable Property HasPivotFields() As Boolean Implements _Chart.HasPivotFields
            <MethodImpl(MethodImplOptions.InternalCall), DispId(1815)>
            Get
            End Get
            <MethodImpl(MethodImplOptions.InternalCall), DispId(1815)>
            Set(<[In]()> ByVal value As Boolean)
            End Set
        End Property

        ''' <summary>
        ''' The result type comes from the Office namespace rather than this one, so that
        ''' namespace's types must be available to compile this file.
        ''' </summary>
        <DispId(1816)>
        Public Overridable ReadOnly Property Scripts() As <MarshalAs(UnmanagedType.Interface)> Office.Scripts Implements _Chart.Scripts
            <MethodImpl(MethodImplOptions.InternalCall), DispId(1816)>
            Get
            End Get
        End Property

        ''' <summary>
        ''' Eight optional VARIANTs ending with PrToFileName, and the locale ID at index 8, so the
        ''' unmanaged call carries nine arguments against _PrintOut's eight.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), DispId(1772), LCIDConversion(8)>
        Public Overridable Sub PrintOut(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal From As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal [To] As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Copies As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Preview As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ActivePrinter As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal PrintToFile As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Collate As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal PrToFileName As Object) Implements _Chart.PrintOut
        End Sub

    End Class

End Namespace
