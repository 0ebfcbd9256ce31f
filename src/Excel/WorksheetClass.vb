' Declares a worksheet class that holds no data and runs no managed logic of its own. It is marked
' ComImport, so the runtime creates the COM class named by the Guid and routes every member
' through the implemented interfaces to that object, and the empty bodies are never executed.
' Arguments cross the boundary as VARIANTs, BSTRs, interface pointers or plain values, as each
' MarshalAs or parameter type directs. Members with LCIDConversion also receive the calling
' thread's locale at the position the attribute gives. With no fields on the managed side, the
' only call-order rules are those the COM object enforces.
Imports System.Runtime.InteropServices

Namespace Excel

    ''' <summary>
    ''' ComImport plus the Guid tie this type to a COM class, so New creates the COM object rather
    ''' than a managed one. ComSourceInterfaces takes a list of names, each ended by a null
    ''' character, which is why vbNullChar follows the single event interface name. ClassInterface
    ''' None stops the runtime from generating a class interface, so clients bind through
    ''' _Worksheet, Worksheet and DocEvents_Event. FCanCreate marks the class as creatable in the
    ''' type library.
    ''' </summary>
    <ComImport(),
     Guid("00020820-0000-0000-C000-000000000046"),
     ComSourceInterfaces("Excel.DocEvents" & vbNullChar),
     TypeLibType(TypeLibTypeFlags.FCanCreate),
     ClassInterface(ClassInterfaceType.None)>
    Public Class WorksheetClass
        Implements _Worksheet, Worksheet, DocEvents_Event

        ''' <summary>
        ''' The result is marshaled as a typed interface rather than IDispatch, so callers get an
        ''' Application reference directly without casting. No LCIDConversion appears here, so no
        ''' locale is added to the call.
        ''' </summary>
        <DispId(148)>
        Public Overridable ReadOnly Property Application() As <MarshalAs(UnmanagedType.Interface)> Application Implements _Worksheet.Application
            <DispId(148)> Get
            End Get
        End Property

        ''' <summary>
        ''' An enum return needs no MarshalAs: its underlying integer value crosses the boundary
        ''' unchanged and is read back as XlCreator.
        ''' </summary>
        <DispId(149)>
        Public Overridable ReadOnly Property Creator() As XlCreator Implements _Worksheet.Creator
            <DispId(149)> Get
            End Get
        End Property

        ''' <summary>
        ''' IDispatch marshaling hands back a plain Object, so callers must cast it or use late
        ''' binding to reach its members.
        ''' </summary>
        <DispId(150)>
        Public Overridable ReadOnly Property Parent() As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Worksheet.Parent
            <DispId(150)> Get
            End Get
        End Property

        ''' <summary>
        ''' LCIDConversion(0) on a parameterless method means the managed call has no arguments,
        ''' while the unmanaged method receives one: the thread's locale in slot 0.
        ''' </summary>
        <DispId(304), LCIDConversion(0)>
        Public Overridable Sub Activate() Implements _Worksheet.Activate
        End Sub

        ''' <summary>
        ''' LCIDConversion(2) places the locale after both managed arguments, so the unmanaged list
        ''' is Before, After, lcid. An omitted Optional Object arrives as Missing.Value and is
        ''' marshaled as the missing-argument VARIANT, so the COM side can tell "not supplied" apart
        ''' from Nothing.
        ''' </summary>
        <LCIDConversion(2), DispId(551)>
        Public Overridable Sub Copy(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Before As Object,
                                   <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal After As Object) Implements _Worksheet.Copy
        End Sub

        ''' <summary>
        ''' Has the same shape as Activate: no managed arguments, with only the locale passed in
        ''' slot 0.
        ''' </summary>
        <LCIDConversion(0), DispId(117)>
        Public Overridable Sub Delete() Implements _Worksheet.Delete
        End Sub

        ''' <summary>
        ''' Read-only BSTR, marshaled into a managed String on return; the settable counterpart is
        ''' _CodeName below.
        ''' </summary>
        <DispId(1373)>
        Public Overridable ReadOnly Property CodeName() As <MarshalAs(UnmanagedType.BStr)> String Implements _Worksheet.CodeName
            <DispId(1373)> Get
            End Get
        End Property

        ''' <summary>
        ''' Both accessors carry FNonBrowsable, so the property is hidden from type-library browsers
        ''' while staying callable. The setter's arg is [In] only, so the marshaler copies the
        ''' string to COM and never back.
        ''' </summary>
        <DispId(-2147418112)>
        Public Overridable Property _CodeName() As <MarshalAs(UnmanagedType.BStr)> String Implements _Worksheet._CodeName
            <DispId(-2147418112), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)> Get
            End Get
            <TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(-2147418112)> Set(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal arg As String)
            End Set
        End Property

        ''' <summary>
        ''' The locale attribute sits on the getter rather than the property, because the accessor
        ''' is the method the runtime actually calls; the unmanaged getter takes only the locale.
        ''' </summary>
        <DispId(486)>
        Public Overridable ReadOnly Property Index() As Integer Implements _Worksheet.Index
            <LCIDConversion(0), DispId(486)> Get
            End Get
        End Property

        ''' <summary>
        ''' Has the same argument and locale layout as Copy: Before, After, then lcid in slot 2.
        ''' </summary>
        <LCIDConversion(2), DispId(637)>
        Public Overridable Sub Move(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Before As Object,
                                   <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal After As Object) Implements _Worksheet.Move
        End Sub

        ''' <summary>
        ''' Both directions use BSTR. Neither accessor has LCIDConversion, so the setter's unmanaged
        ''' call carries only the new name.
        ''' </summary>
        <DispId(110)>
        Public Overridable Property Name() As <MarshalAs(UnmanagedType.BStr)> String Implements _Worksheet.Name
            <DispId(110)> Get
            End Get
            <DispId(110)> Set(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal arg As String)
            End Set
        End Property

        ''' <summary>
        ''' The brackets escape the VB keyword Next; the same escaping is needed in the Implements
        ''' clause so it names the interface member correctly.
        ''' </summary>
        <DispId(502)>
        Public Overridable ReadOnly Property [Next]() As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Worksheet.[Next]
            <DispId(502)> Get
            End Get
        End Property

        ''' <summary>
        ''' LCIDConversion(0) on a setter that takes one argument puts the locale first: managed
        ''' (arg) becomes unmanaged (lcid, arg), the reverse of the methods above, where the locale
        ''' follows every managed argument. FHidden on both accessors keeps the property out of
        ''' browsers.
        ''' </summary>
        <DispId(628)>
        Public Overridable Property OnDoubleClick() As <MarshalAs(UnmanagedType.BStr)> String Implements _Worksheet.OnDoubleClick
            <DispId(628), LCIDConversion(0), TypeLibFunc(TypeLibFuncFlags.FHidden)> Get
            End Get
            <TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(628), LCIDConversion(0)> Set(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal arg As String)
            End Set
        End Property

        ''' <summary>
        ''' Uses the same hidden BSTR get/set shape and locale-first setter as OnDoubleClick, under
        ''' its own DispId.
        ''' </summary>
        <DispId(1031)>
        Public Overridable Property OnSheetActivate() As <MarshalAs(UnmanagedType.BStr)> String Implements _Worksheet.OnSheetActivate
            <LCIDConversion(0), DispId(1031), TypeLibFunc(TypeLibFuncFlags.FHidden)> Get
            End Get
            <TypeLibFunc(TypeLibFuncFlags.FHidden), LCIDConversion(0), DispId(1031)> Set(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal arg As String)
            End Set
        End Property

        ''' <summary>
        ''' The attribute order on each accessor differs from its neighbours, but order has no
        ''' effect; DispId, locale and hiding behave as in OnSheetActivate.
        ''' </summary>
        <DispId(1081)>
        Public Overridable Property OnSheetDeactivate() As <MarshalAs(UnmanagedType.BStr)> String Implements _Worksheet.OnSheetDeactivate
            <TypeLibFunc(TypeLibFuncFlags.FHidden), LCIDConversion(0), DispId(1081)> Get
            End Get
            <DispId(1081), LCIDConversion(0), TypeLibFunc(TypeLibFuncFlags.FHidden)> Set(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal arg As String)
            End Set
        End Property

        ''' <summary>
        ''' Typed interface return, with no locale and no arguments.
        ''' </summary>
        <DispId(998)>
        Public Overridable ReadOnly Property PageSetup() As <MarshalAs(UnmanagedType.Interface)> PageSetup Implements _Worksheet.PageSetup
            <DispId(998)> Get
            End Get
        End Property

        ''' <summary>
        ''' Like Next, this returns IDispatch as Object, so callers cast it before use.
        ''' </summary>
        <DispId(503)>
        Public Overridable ReadOnly Property Previous() As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Worksheet.Previous
            <DispId(503)> Get
            End Get
        End Property

        ''' <summary>
        ''' FHidden and FNonBrowsable are combined with Or because TypeLibFuncFlags is a flags enum.
        ''' LCIDConversion(7) equals the argument count, so the locale follows Collate as the eighth
        ''' unmanaged argument. PrintOut below takes one more argument and uses LCIDConversion(8).
        ''' </summary>
        <LCIDConversion(7), TypeLibFunc(TypeLibFuncFlags.FHidden Or TypeLibFuncFlags.FNonBrowsable), DispId(905)>
        Public Overridable Sub _PrintOut(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal From As Object,
                                         <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal [To] As Object,
                                         <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Copies As Object,
                                         <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Preview As Object,
                                         <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ActivePrinter As Object,
                                         <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal PrintToFile As Object,
                                         <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Collate As Object) Implements _Worksheet._PrintOut
        End Sub

        ''' <summary>
        ''' One optional VARIANT with the locale in slot 1, after EnableChanges.
        ''' </summary>
        <DispId(281), LCIDConversion(1)>
        Public Overridable Sub PrintPreview(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal EnableChanges As Object) Implements _Worksheet.PrintPreview
        End Sub

        ''' <summary>
        ''' Password is an Object marshaled as a VARIANT rather than a BSTR, so it can be left out
        ''' entirely. The five optional arguments are followed by the locale in slot 5, making six
        ''' unmanaged arguments.
        ''' </summary>
        <DispId(282), LCIDConversion(5)>
        Public Overridable Sub Protect(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Password As Object,
                                       <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal DrawingObjects As Object,
                                       <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Contents As Object,
                                       <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Scenarios As Object,
                                       <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal UserInterfaceOnly As Object) Implements _Worksheet.Protect
        End Sub

        ''' <summary>
        ''' A Boolean on a COM interface marshals by default as VARIANT_BOOL, where True is -1 and
        ''' False is 0; the runtime converts this into a managed Boolean.
        ''' </summary>
        <DispId(292)>
        Public Overridable ReadOnly Property ProtectContents() As Boolean Implements _Worksheet.ProtectContents
            <LCIDConversion(0), DispId(292)> Get
            End Get
        End Property

        ''' <summary>
        ''' Read-only Boolean with a locale-only getter, the same marshaling as ProtectContents.
        ''' </summary>
        <DispId(293)>
        Public Overridable ReadOnly Property ProtectDrawingObjects() As Boolean Implements _Worksheet.ProtectDrawingObjects
            <LCIDConversion(0), DispId(293)> Get
            End Get
        End Property

        ''' <summary>
        ''' Read-only Boolean, same marshaling as ProtectContents; the getter differs only in DispId
        ''' and attribute order.
        ''' </summary>
        <DispId(1159)>
        Public Overridable ReadOnly Property ProtectionMode() As Boolean Implements _Worksheet.ProtectionMode
            <DispId(1159), LCIDConversion(0)> Get
            End Get
        End Property

        ''' <summary>
        ''' This is the last of the read-only protection flags, with the same locale-only getter.
        ''' </summary>
        <DispId(294)>
        Public Overridable ReadOnly Property ProtectScenarios() As Boolean Implements _Worksheet.ProtectScenarios
            <LCIDConversion(0), DispId(294)> Get
            End Get
        End Property

        ''' <summary>
        ''' Filename is the only required argument and the only one typed String; Nothing marshals
        ''' as a null BSTR. The eight optional VARIANTs follow, and LCIDConversion(9) makes the
        ''' locale the tenth unmanaged argument.
        ''' </summary>
        <LCIDConversion(9), DispId(284)>
        Public Overridable Sub SaveAs(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal Filename As String,
                                      <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal FileFormat As Object,
                                      <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Password As Object,
                                      <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal WriteResPassword As Object,
                                      <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ReadOnlyRecommended As Object,
                                      <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal CreateBackup As Object,
                                      <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal AddToMru As Object,
                                      <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal TextCodepage As Object,
                                      <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal TextVisualLayout As Object) Implements _Worksheet.SaveAs
        End Sub

        ''' <summary>
        ''' Brackets escape the keyword Select. Replace is optional, and the locale follows it in
        ''' slot 1.
        ''' </summary>
        <DispId(235), LCIDConversion(1)>
        Public Overridable Sub [Select](<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Replace As Object) Implements _Worksheet.[Select]
        End Sub

        ''' <summary>
        ''' Password is again an optional VARIANT, with the locale in slot 1.
        ''' </summary>
        <LCIDConversion(1), DispId(285)>
        Public Overridable Sub Unprotect(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Password As Object) Implements _Worksheet.Unprotect
        End Sub

        ''' <summary>
        ''' The enum setter takes [In] without MarshalAs, because the value travels as its integer.
        ''' The setter's LCIDConversion(0) sends the locale ahead of the value.
        ''' </summary>
        <DispId(558)>
        Public Overridable Property Visible() As XlSheetVisibility Implements _Worksheet.Visible
            <DispId(558), LCIDConversion(0)> Get
            End Get
            <LCIDConversion(0), DispId(558)> Set(<[In]()> ByVal arg As XlSheetVisibility)
            End Set
        End Property

        ''' <summary>
        ''' Typed Shapes interface return; no locale.
        ''' </summary>
        <DispId(1377)>
        Public Overridable ReadOnly Property Shapes() As <MarshalAs(UnmanagedType.Interface)> Shapes Implements _Worksheet.Shapes
            <DispId(1377)> Get
            End Get
        End Property

        ''' <summary>
        ''' FNonBrowsable hides both accessors. Each has LCIDConversion(0), so a set sends (lcid,
        ''' value).
        ''' </summary>
        <DispId(401)>
        Public Overridable Property TransitionExpEval() As Boolean Implements _Worksheet.TransitionExpEval
            <LCIDConversion(0), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(401)> Get
            End Get
            <TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(401), LCIDConversion(0)> Set(<[In]()> ByVal arg As Boolean)
            End Set
        End Property

        ''' <summary>
        ''' Collection accessor: Index is an optional VARIANT, so whatever the caller passes is
        ''' wrapped as a VARIANT, and leaving it out sends the missing-argument marker instead. The
        ''' result is IDispatch as Object, so the caller decides what to cast it to. The locale
        ''' follows Index in slot 1.
        ''' </summary>
        <LCIDConversion(1), TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(760)>
        Public Overridable Function Arcs(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Worksheet.Arcs
        End Function

        ''' <summary>
        ''' Non-browsable Boolean in both directions, with the locale first on set.
        ''' </summary>
        <DispId(792)>
        Public Overridable Property AutoFilterMode() As Boolean Implements _Worksheet.AutoFilterMode
            <TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(792), LCIDConversion(0)> Get
            End Get
            <TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(792), LCIDConversion(0)> Set(<[In]()> ByVal arg As Boolean)
            End Set
        End Property

        ''' <summary>
        ''' The BSTR Filename is required, and no locale is passed, so the unmanaged call has
        ''' exactly one argument.
        ''' </summary>
        <DispId(1188)>
        Public Overridable Sub SetBackgroundPicture(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal Filename As String) Implements _Worksheet.SetBackgroundPicture
        End Sub

        ''' <summary>
        ''' Same shape as Arcs: hidden, optional VARIANT Index, IDispatch result, locale in slot 1.
        ''' </summary>
        <TypeLibFunc(TypeLibFuncFlags.FHidden), LCIDConversion(1), DispId(557)>
        Public Overridable Function Buttons(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Worksheet.Buttons
        End Function

        ''' <summary>
        ''' Parameterless, with the locale as its only unmanaged argument.
        ''' </summary>
        <DispId(279), LCIDConversion(0)>
        Public Overridable Sub Calculate() Implements _Worksheet.Calculate
        End Sub

        ''' <summary>
        ''' Unlike the other Enable properties, neither accessor has LCIDConversion, so the setter
        ''' passes only the Boolean.
        ''' </summary>
        <DispId(1424)>
        Public Overridable Property EnableCalculation() As Boolean Implements _Worksheet.EnableCalculation
            <DispId(1424)> Get
            End Get
            <DispId(1424)> Set(<[In]()> ByVal arg As Boolean)
            End Set
        End Property

        ''' <summary>
        ''' Typed Range return with no arguments and no locale.
        ''' </summary>
        <DispId(238)>
        Public Overridable ReadOnly Property Cells() As <MarshalAs(UnmanagedType.Interface)> Range Implements _Worksheet.Cells
            <DispId(238)> Get
            End Get
        End Property

        ''' <summary>
        ''' Same Index-and-locale layout as Arcs, but without FHidden, so it remains visible in
        ''' browsers.
        ''' </summary>
        <LCIDConversion(1), DispId(1060)>
        Public Overridable Function ChartObjects(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Worksheet.ChartObjects
        End Function

        ''' <summary>
        ''' Hidden collection accessor with the Arcs layout.
        ''' </summary>
        <LCIDConversion(1), TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(824)>
        Public Overridable Function CheckBoxes(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Worksheet.CheckBoxes
        End Function

        ''' <summary>
        ''' Four optional VARIANTs are followed by the locale in slot 4. _CheckSpelling below takes
        ''' two more arguments and moves the locale to slot 6.
        ''' </summary>
        <LCIDConversion(4), DispId(505)>
        Public Overridable Sub CheckSpelling(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal CustomDictionary As Object,
                                             <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal IgnoreUppercase As Object,
                                             <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal AlwaysSuggest As Object,
                                             <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal SpellLang As Object) Implements _Worksheet.CheckSpelling
        End Sub

        ''' <summary>
        ''' Typed Range returned from a locale-only getter.
        ''' </summary>
        <DispId(1069)>
        Public Overridable ReadOnly Property CircularReference() As <MarshalAs(UnmanagedType.Interface)> Range Implements _Worksheet.CircularReference
            <LCIDConversion(0), DispId(1069)> Get
            End Get
        End Property

        ''' <summary>
        ''' Parameterless, locale only.
        ''' </summary>
        <LCIDConversion(0), DispId(970)>
        Public Overridable Sub ClearArrows() Implements _Worksheet.ClearArrows
        End Sub

        ''' <summary>
        ''' Only the getter carries FNonBrowsable, so the property itself stays listed while its
        ''' accessor is hidden.
        ''' </summary>
        <DispId(241)>
        Public Overridable ReadOnly Property Columns() As <MarshalAs(UnmanagedType.Interface)> Range Implements _Worksheet.Columns
            <TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(241)> Get
            End Get
        End Property

        ''' <summary>
        ''' Enum result read as its integer value through a locale-only getter.
        ''' </summary>
        <DispId(789)>
        Public Overridable ReadOnly Property ConsolidationFunction() As XlConsolidationFunction Implements _Worksheet.ConsolidationFunction
            <DispId(789), LCIDConversion(0)> Get
            End Get
        End Property

        ''' <summary>
        ''' The return is marshaled as a VARIANT into Object, so whatever the VARIANT holds, an
        ''' array included, arrives as the matching managed type; callers must test the runtime type
        ''' before casting.
        ''' </summary>
        <DispId(790)>
        Public Overridable ReadOnly Property ConsolidationOptions() As <MarshalAs(UnmanagedType.Struct)> Object Implements _Worksheet.ConsolidationOptions
            <LCIDConversion(0), DispId(790)> Get
            End Get
        End Property

        ''' <summary>
        ''' VARIANT result like ConsolidationOptions, so callers inspect the returned Object's type
        ''' first.
        ''' </summary>
        <DispId(791)>
        Public Overridable ReadOnly Property ConsolidationSources() As <MarshalAs(UnmanagedType.Struct)> Object Implements _Worksheet.ConsolidationSources
            <DispId(791), LCIDConversion(0)> Get
            End Get
        End Property

        ''' <summary>
        ''' Hidden Boolean whose setter sends (lcid, value).
        ''' </summary>
        <DispId(643)>
        Public Overridable Property DisplayAutomaticPageBreaks() As Boolean Implements _Worksheet.DisplayAutomaticPageBreaks
            <TypeLibFunc(TypeLibFuncFlags.FHidden), LCIDConversion(0), DispId(643)> Get
            End Get
            <LCIDConversion(0), DispId(643), TypeLibFunc(TypeLibFuncFlags.FHidden)> Set(<[In]()> ByVal arg As Boolean)
            End Set
        End Property

        ''' <summary>
        ''' Hidden collection accessor with the Arcs layout.
        ''' </summary>
        <LCIDConversion(1), DispId(772), TypeLibFunc(TypeLibFuncFlags.FHidden)>
        Public Overridable Function Drawings(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Worksheet.Drawings
        End Function

        ''' <summary>
        ''' Same layout as Drawings under a different DispId.
        ''' </summary>
        <TypeLibFunc(TypeLibFuncFlags.FHidden), LCIDConversion(1), DispId(88)>
        Public Overridable Function DrawingObjects(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Worksheet.DrawingObjects
        End Function

        ''' <summary>
        ''' Hidden collection accessor with the Arcs layout.
        ''' </summary>
        <TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(836), LCIDConversion(1)>
        Public Overridable Function DropDowns(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Worksheet.DropDowns
        End Function

        ''' <summary>
        ''' Boolean whose setter sends the locale before the value.
        ''' </summary>
        <DispId(1156)>
        Public Overridable Property EnableAutoFilter() As Boolean Implements _Worksheet.EnableAutoFilter
            <LCIDConversion(0), DispId(1156)> Get
            End Get
            <DispId(1156), LCIDConversion(0)> Set(<[In]()> ByVal arg As Boolean)
            End Set
        End Property

        ''' <summary>
        ''' Enum property with no locale on either accessor, so the setter passes just the integer
        ''' value.
        ''' </summary>
        <DispId(1425)>
        Public Overridable Property EnableSelection() As XlEnableSelection Implements _Worksheet.EnableSelection
            <DispId(1425)> Get
            End Get
            <DispId(1425)> Set(<[In]()> ByVal arg As XlEnableSelection)
            End Set
        End Property

        ''' <summary>
        ''' Boolean whose setter sends (lcid, value).
        ''' </summary>
        <DispId(1157)>
        Public Overridable Property EnableOutlining() As Boolean Implements _Worksheet.EnableOutlining
            <DispId(1157), LCIDConversion(0)> Get
            End Get
            <LCIDConversion(0), DispId(1157)> Set(<[In]()> ByVal arg As Boolean)
            End Set
        End Property

        ''' <summary>
        ''' Same locale-first Boolean setter as EnableOutlining.
        ''' </summary>
        <DispId(1158)>
        Public Overridable Property EnablePivotTable() As Boolean Implements _Worksheet.EnablePivotTable
            <LCIDConversion(0), DispId(1158)> Get
            End Get
            <LCIDConversion(0), DispId(1158)> Set(<[In]()> ByVal arg As Boolean)
            End Set
        End Property

        ''' <summary>
        ''' Name is a required VARIANT, so it has no Optional marker, and the result is a VARIANT
        ''' returned as Object. The locale follows Name in slot 1.
        ''' </summary>
        <DispId(1), LCIDConversion(1)>
        Public Overridable Function Evaluate(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal Name As Object) As <MarshalAs(UnmanagedType.Struct)> Object Implements _Worksheet.Evaluate
        End Function

        ''' <summary>
        ''' Same signature and locale position as Evaluate, but under its own DispId and marked
        ''' FNonBrowsable.
        ''' </summary>
        <TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(-5), LCIDConversion(1)>
        Public Overridable Function _Evaluate(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal Name As Object) As <MarshalAs(UnmanagedType.Struct)> Object Implements _Worksheet._Evaluate
        End Function

        ''' <summary>
        ''' Read-only Boolean through a locale-only getter.
        ''' </summary>
        <DispId(800)>
        Public Overridable ReadOnly Property FilterMode() As Boolean Implements _Worksheet.FilterMode
            <DispId(800), LCIDConversion(0)> Get
            End Get
        End Property

        ''' <summary>
        ''' No arguments and no locale, so the unmanaged call is empty.
        ''' </summary>
        <DispId(1426)>
        Public Overridable Sub ResetAllPageBreaks() Implements _Worksheet.ResetAllPageBreaks
        End Sub

        ''' <summary>
        ''' Hidden collection accessor with the Arcs layout.
        ''' </summary>
        <LCIDConversion(1), DispId(834), TypeLibFunc(TypeLibFuncFlags.FHidden)>
        Public Overridable Function GroupBoxes(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Worksheet.GroupBoxes
        End Function

        ''' <summary>
        ''' Hidden collection accessor with the Arcs layout.
        ''' </summary>
        <TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(1113), LCIDConversion(1)>
        Public Overridable Function GroupObjects(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Worksheet.GroupObjects
        End Function

        ''' <summary>
        ''' Hidden collection accessor with the Arcs layout.
        ''' </summary>
        <TypeLibFunc(TypeLibFuncFlags.FHidden), LCIDConversion(1), DispId(841)>
        Public Overridable Function Labels(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Worksheet.Labels
        End Function

        ''' <summary>
        ''' Hidden collection accessor with the Arcs layout.
        ''' </summary>
        <TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(767), LCIDConversion(1)>
        Public Overridable Function Lines(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Worksheet.Lines
        End Function

        ''' <summary>
        ''' Hidden collection accessor with the Arcs layout.
        ''' </summary>
        <TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(832), LCIDConversion(1)>
        Public Overridable Function ListBoxes(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Worksheet.ListBoxes
        End Function

        ''' <summary>
        ''' Typed Names interface return, with no locale.
        ''' </summary>
        <DispId(442)>
        Public Overridable ReadOnly Property Names() As <MarshalAs(UnmanagedType.Interface)> Names Implements _Worksheet.Names
            <DispId(442)> Get
            End Get
        End Property

        ''' <summary>
        ''' Visible collection accessor with the same Index and locale layout as ChartObjects.
        ''' </summary>
        <LCIDConversion(1), DispId(799)>
        Public Overridable Function OLEObjects(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Worksheet.OLEObjects
        End Function

        ''' <summary>
        ''' Hidden BSTR property whose setter sends (lcid, arg).
        ''' </summary>
        <DispId(625)>
        Public Overridable Property OnCalculate() As <MarshalAs(UnmanagedType.BStr)> String Implements _Worksheet.OnCalculate
            <LCIDConversion(0), DispId(625), TypeLibFunc(TypeLibFuncFlags.FHidden)> Get
            End Get
            <TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(625), LCIDConversion(0)> Set(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal arg As String)
            End Set
        End Property

        ''' <summary>
        ''' Same hidden BSTR shape as OnCalculate.
        ''' </summary>
        <DispId(629)>
        Public Overridable Property OnData() As <MarshalAs(UnmanagedType.BStr)> String Implements _Worksheet.OnData
            <DispId(629), TypeLibFunc(TypeLibFuncFlags.FHidden), LCIDConversion(0)> Get
            End Get
            <DispId(629), TypeLibFunc(TypeLibFuncFlags.FHidden), LCIDConversion(0)> Set(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal arg As String)
            End Set
        End Property

        ''' <summary>
        ''' Same hidden BSTR shape as OnCalculate.
        ''' </summary>
        <DispId(627)>
        Public Overridable Property OnEntry() As <MarshalAs(UnmanagedType.BStr)> String Implements _Worksheet.OnEntry
            <TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(627), LCIDConversion(0)> Get
            End Get
            <DispId(627), TypeLibFunc(TypeLibFuncFlags.FHidden), LCIDConversion(0)> Set(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal arg As String)
            End Set
        End Property

        ''' <summary>
        ''' Hidden collection accessor with the Arcs layout.
        ''' </summary>
        <LCIDConversion(1), TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(826)>
        Public Overridable Function OptionButtons(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Worksheet.OptionButtons
        End Function

        ''' <summary>
        ''' Typed Outline interface return, with no locale.
        ''' </summary>
        <DispId(102)>
        Public Overridable ReadOnly Property Outline() As <MarshalAs(UnmanagedType.Interface)> Outline Implements _Worksheet.Outline
            <DispId(102)> Get
            End Get
        End Property

        ''' <summary>
        ''' Hidden collection accessor with the Arcs layout.
        ''' </summary>
        <DispId(801), LCIDConversion(1), TypeLibFunc(TypeLibFuncFlags.FHidden)>
        Public Overridable Function Ovals(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Worksheet.Ovals
        End Function

        ''' <summary>
        ''' Both arguments are optional VARIANTs, and the locale is the third unmanaged argument.
        ''' </summary>
        <DispId(211), LCIDConversion(2)>
        Public Overridable Sub Paste(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Destination As Object,
                                     <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Link As Object) Implements _Worksheet.Paste
        End Sub

        ''' <summary>
        ''' Six optional VARIANTs, with LCIDConversion(6) making the locale the seventh unmanaged
        ''' argument.
        ''' </summary>
        <LCIDConversion(6), DispId(1027)>
        Public Overridable Sub PasteSpecial(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Format As Object,
                                            <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Link As Object,
                                            <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal DisplayAsIcon As Object,
                                            <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal IconFileName As Object,
                                            <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal IconIndex As Object,
                                            <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal IconLabel As Object) Implements _Worksheet.PasteSpecial
        End Sub

        ''' <summary>
        ''' Hidden collection accessor with the Arcs layout.
        ''' </summary>
        <DispId(771), TypeLibFunc(TypeLibFuncFlags.FHidden), LCIDConversion(1)>
        Public Overridable Function Pictures(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Worksheet.Pictures
        End Function

        ''' <summary>
        ''' Visible collection accessor; compare PivotTableWizard, which returns a typed PivotTable
        ''' instead of Object.
        ''' </summary>
        <DispId(690), LCIDConversion(1)>
        Public Overridable Function PivotTables(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Worksheet.PivotTables
        End Function

        ''' <summary>
        ''' All sixteen arguments are optional VARIANTs, and LCIDConversion(16) makes the locale the
        ''' seventeenth unmanaged argument. A VB caller using named arguments can skip any of them,
        ''' and each skipped one is sent as the missing-argument marker. The result is a typed
        ''' PivotTable interface rather than IDispatch.
        ''' </summary>
        <DispId(684), LCIDConversion(16)>
        Public Overridable Function PivotTableWizard(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal SourceType As Object,
                                                     <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal SourceData As Object,
                                                     <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal TableDestination As Object,
                                                     <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal TableName As Object,
                                                     <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal RowGrand As Object,
                                                     <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ColumnGrand As Object,
                                                     <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal SaveData As Object,
                                                     <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal HasAutoFormat As Object,
                                                     <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal AutoPage As Object,
                                                     <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Reserved As Object,
                                                     <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal BackgroundQuery As Object,
                                                     <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal OptimizeCache As Object,
                                                     <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal PageFieldOrder As Object,
                                                     <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal PageFieldWrapCount As Object,
                                                     <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ReadData As Object,
                                                     <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Connection As Object) As <MarshalAs(UnmanagedType.Interface)> PivotTable Implements _Worksheet.PivotTableWizard
        End Function

        ''' <summary>
        ''' Hidden collection accessor with the Arcs layout.
        ''' </summary>
        <TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(774), LCIDConversion(1)>
        Public Overridable Function Rectangles(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Worksheet.Rectangles
        End Function

        ''' <summary>
        ''' Like Columns, only the getter is FNonBrowsable.
        ''' </summary>
        <DispId(258)>
        Public Overridable ReadOnly Property Rows() As <MarshalAs(UnmanagedType.Interface)> Range Implements _Worksheet.Rows
            <TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(258)> Get
            End Get
        End Property

        ''' <summary>
        ''' Visible collection accessor with the locale in slot 1.
        ''' </summary>
        <LCIDConversion(1), DispId(908)>
        Public Overridable Function Scenarios(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Worksheet.Scenarios
        End Function

        ''' <summary>
        ''' BSTR in both directions with no locale, so the setter passes only the string.
        ''' </summary>
        <DispId(1433)>
        Public Overridable Property ScrollArea() As <MarshalAs(UnmanagedType.BStr)> String Implements _Worksheet.ScrollArea
            <DispId(1433)> Get
            End Get
            <DispId(1433)> Set(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal arg As String)
            End Set
        End Property

        ''' <summary>
        ''' Hidden collection accessor with the Arcs layout.
        ''' </summary>
        <DispId(830), LCIDConversion(1), TypeLibFunc(TypeLibFuncFlags.FHidden)>
        Public Overridable Function ScrollBars(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Worksheet.ScrollBars
        End Function

        ''' <summary>
        ''' Parameterless, locale only.
        ''' </summary>
        <LCIDConversion(0), DispId(794)>
        Public Overridable Sub ShowAllData() Implements _Worksheet.ShowAllData
        End Sub

        ''' <summary>
        ''' Parameterless, locale only.
        ''' </summary>
        <DispId(409), LCIDConversion(0)>
        Public Overridable Sub ShowDataForm() Implements _Worksheet.ShowDataForm
        End Sub

        ''' <summary>
        ''' Hidden collection accessor with the Arcs layout.
        ''' </summary>
        <DispId(838), LCIDConversion(1), TypeLibFunc(TypeLibFuncFlags.FHidden)>
        Public Overridable Function Spinners(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Worksheet.Spinners
        End Function

        ''' <summary>
        ''' Read-only Double through a locale-only getter; StandardWidth below is also settable.
        ''' </summary>
        <DispId(407)>
        Public Overridable ReadOnly Property StandardHeight() As Double Implements _Worksheet.StandardHeight
            <LCIDConversion(0), DispId(407)> Get
            End Get
        End Property

        ''' <summary>
        ''' Double setter whose unmanaged call is (lcid, value).
        ''' </summary>
        <DispId(408)>
        Public Overridable Property StandardWidth() As Double Implements _Worksheet.StandardWidth
            <LCIDConversion(0), DispId(408)> Get
            End Get
            <DispId(408), LCIDConversion(0)> Set(<[In]()> ByVal arg As Double)
            End Set
        End Property

        ''' <summary>
        ''' Hidden collection accessor with the Arcs layout.
        ''' </summary>
        <TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(777), LCIDConversion(1)>
        Public Overridable Function TextBoxes(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Worksheet.TextBoxes
        End Function

        ''' <summary>
        ''' Non-browsable Boolean, with the locale first on set.
        ''' </summary>
        <DispId(402)>
        Public Overridable Property TransitionFormEntry() As Boolean Implements _Worksheet.TransitionFormEntry
            <LCIDConversion(0), DispId(402), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)> Get
            End Get
            <TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(402), LCIDConversion(0)> Set(<[In]()> ByVal arg As Boolean)
            End Set
        End Property

        ''' <summary>
        ''' Brackets escape the keyword Type; the enum comes back as its integer value.
        ''' </summary>
        <DispId(108)>
        Public Overridable ReadOnly Property [Type]() As XlSheetType Implements _Worksheet.[Type]
            <DispId(108), LCIDConversion(0)> Get
            End Get
        End Property

        ''' <summary>
        ''' Typed Range returned from a locale-only getter.
        ''' </summary>
        <DispId(412)>
        Public Overridable ReadOnly Property UsedRange() As <MarshalAs(UnmanagedType.Interface)> Range Implements _Worksheet.UsedRange
            <DispId(412), LCIDConversion(0)> Get
            End Get
        End Property

        ''' <summary>
        ''' Typed interface return with no locale.
        ''' </summary>
        <DispId(1418)>
        Public Overridable ReadOnly Property HPageBreaks() As <MarshalAs(UnmanagedType.Interface)> HPageBreaks Implements _Worksheet.HPageBreaks
            <DispId(1418)> Get
            End Get
        End Property

        ''' <summary>
        ''' Typed interface return with no locale.
        ''' </summary>
        <DispId(1419)>
        Public Overridable ReadOnly Property VPageBreaks() As <MarshalAs(UnmanagedType.Interface)> VPageBreaks Implements _Worksheet.VPageBreaks
            <DispId(1419)> Get
            End Get
        End Property

        ''' <summary>
        ''' Typed interface return with no locale.
        ''' </summary>
        <DispId(1434)>
        Public Overridable ReadOnly Property QueryTables() As <MarshalAs(UnmanagedType.Interface)> QueryTables Implements _Worksheet.QueryTables
            <DispId(1434)> Get
            End Get
        End Property

        ''' <summary>
        ''' Visible Boolean with no locale on either accessor; compare the hidden, locale-taking
        ''' DisplayAutomaticPageBreaks above.
        ''' </summary>
        <DispId(1435)>
        Public Overridable Property DisplayPageBreaks() As Boolean Implements _Worksheet.DisplayPageBreaks
            <DispId(1435)> Get
            End Get
            <DispId(1435)> Set(<[In]()> ByVal arg As Boolean)
            End Set
        End Property

        ''' <summary>
        ''' Typed interface return with no locale.
        ''' </summary>
        <DispId(575)>
        Public Overridable ReadOnly Property Comments() As <MarshalAs(UnmanagedType.Interface)> Comments Implements _Worksheet.Comments
            <DispId(575)> Get
            End Get
        End Property

        ''' <summary>
        ''' Typed interface return with no locale.
        ''' </summary>
        <DispId(1393)>
        Public Overridable ReadOnly Property Hyperlinks() As <MarshalAs(UnmanagedType.Interface)> Hyperlinks Implements _Worksheet.Hyperlinks
            <DispId(1393)> Get
            End Get
        End Property

        ''' <summary>
        ''' No arguments and no locale.
        ''' </summary>
        <DispId(1436)>
        Public Overridable Sub ClearCircles() Implements _Worksheet.ClearCircles
        End Sub

        ''' <summary>
        ''' No arguments and no locale.
        ''' </summary>
        <DispId(1437)>
        Public Overridable Sub CircleInvalid() Implements _Worksheet.CircleInvalid
        End Sub

        ''' <summary>
        ''' Hidden, non-browsable Integer, with the locale ahead of the value on set.
        ''' </summary>
        <DispId(648)>
        Public Overridable Property _DisplayRightToLeft() As Integer Implements _Worksheet._DisplayRightToLeft
            <TypeLibFunc(TypeLibFuncFlags.FHidden Or TypeLibFuncFlags.FNonBrowsable), LCIDConversion(0), DispId(648)> Get
            End Get
            <TypeLibFunc(TypeLibFuncFlags.FHidden Or TypeLibFuncFlags.FNonBrowsable), DispId(648), LCIDConversion(0)> Set(<[In]()> ByVal arg As Integer)
            End Set
        End Property

        ''' <summary>
        ''' Typed interface return with no locale.
        ''' </summary>
        <DispId(793)>
        Public Overridable ReadOnly Property AutoFilter() As <MarshalAs(UnmanagedType.Interface)> AutoFilter Implements _Worksheet.AutoFilter
            <DispId(793)> Get
            End Get
        End Property

        ''' <summary>
        ''' Visible Boolean whose setter sends (lcid, value).
        ''' </summary>
        <DispId(1774)>
        Public Overridable Property DisplayRightToLeft() As Boolean Implements _Worksheet.DisplayRightToLeft
            <LCIDConversion(0), DispId(1774)> Get
            End Get
            <DispId(1774), LCIDConversion(0)> Set(<[In]()> ByVal arg As Boolean)
            End Set
        End Property

        ''' <summary>
        ''' The return type is qualified as Office.Scripts, so it resolves from a namespace other
        ''' than Excel.
        ''' </summary>
        <DispId(1816)>
        Public Overridable ReadOnly Property Scripts() As <MarshalAs(UnmanagedType.Interface)> Office.Scripts Implements _Worksheet.Scripts
            <DispId(1816)> Get
            End Get
        End Property

        ''' <summary>
        ''' Takes the seven arguments of _PrintOut plus PrToFileName, and LCIDConversion(8) moves
        ''' the locale to ninth place. It has its own DispId, so the two methods are distinct
        ''' members.
        ''' </summary>
        <DispId(1772), LCIDConversion(8)>
        Public Overridable Sub PrintOut(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal From As Object,
                                        <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal [To] As Object,
                                        <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Copies As Object,
                                        <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Preview As Object,
                                        <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ActivePrinter As Object,
                                        <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal PrintToFile As Object,
                                        <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Collate As Object,
                                        <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal PrToFileName As Object) Implements _Worksheet.PrintOut
        End Sub

        ''' <summary>
        ''' Takes the four CheckSpelling arguments plus IgnoreFinalYaa and SpellScript, with the
        ''' locale in slot 6. It is hidden and non-browsable.
        ''' </summary>
        <TypeLibFunc(TypeLibFuncFlags.FHidden Or TypeLibFuncFlags.FNonBrowsable), LCIDConversion(6), DispId(1817)>
        Public Overridable Sub _CheckSpelling(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal CustomDictionary As Object,
                                              <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal IgnoreUppercase As Object,
                                              <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal AlwaysSuggest As Object,
                                              <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal SpellLang As Object,
                                              <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal IgnoreFinalYaa As Object,
                                              <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal SpellScript As Object) Implements _Worksheet._CheckSpelling
        End Sub
    End Class

End Namespace
