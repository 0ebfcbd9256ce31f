Imports System.Runtime.InteropServices

Namespace Excel

''' <summary>
''' The members that ChartClass implements, with the DispIds and interop attributes it gives them.
''' </summary>
Public Interface _Chart
    ''' <summary>
    ''' DispIds are how late-bound IDispatch callers reach each member. The default dual layout also
    ''' gives each member a vtable slot in declaration order, so inserting, removing or reordering a
    ''' line shifts every later slot, even when the DispIds stay the same.
    ''' </summary>
    <DispId(148)> ReadOnly Property Application() As <MarshalAs(UnmanagedType.Interface)> Application
    ''' <summary>
    ''' XlCreator declares one member, but an enum is not range-checked, so any Integer the host
    ''' returns still converts.
    ''' </summary>
    <DispId(149)> ReadOnly Property Creator() As XlCreator
    ''' <summary>
    ''' MarshalAs IDispatch hands Parent back as a plain late-bound object; callers reach its
    ''' members only by late binding or a cast.
    ''' </summary>
    <DispId(150)> ReadOnly Property Parent() As <MarshalAs(UnmanagedType.IDispatch)> Object
    ''' <summary>
    ''' LCIDConversion(0) makes the runtime insert the current thread's locale ID as argument 0.
    ''' With no other parameters, that locale is the only unmanaged argument, and callers never pass
    ''' it.
    ''' </summary>
    <DispId(304), LCIDConversion(0)> Sub Activate()
    ''' <summary>
    ''' LCIDConversion(2) puts the locale after Before and After, so Copy(before, after) reaches the
    ''' host as (before, after, lcid). In every declaration of this interface the index equals the
    ''' parameter count, so the locale always goes last.
    ''' </summary>
    <LCIDConversion(2), DispId(551)> Sub Copy(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Before As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal After As Object)
    <DispId(117), LCIDConversion(0)> Sub Delete()
    <DispId(1373)> ReadOnly Property CodeName() As <MarshalAs(UnmanagedType.BStr)> String
    ''' <summary>
    ''' CodeName above has no setter, so code that changes the name must use this separate
    ''' read-write property under its own DispId.
    ''' </summary>
    <DispId(-2147418112)> Property _CodeName() As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(486)> ReadOnly Property Index() As Integer
    <DispId(637), LCIDConversion(2)> Sub Move(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Before As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal After As Object)
    <DispId(110)> Property Name() As <MarshalAs(UnmanagedType.BStr)> String
    ''' <summary>
    ''' Next is bracketed only because it is a VB keyword; the name the host resolves stays Next, as
    ''' with Select and To.
    ''' </summary>
    <DispId(502)> ReadOnly Property [Next]() As <MarshalAs(UnmanagedType.IDispatch)> Object
    <DispId(628)> Property OnDoubleClick() As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(1031)> Property OnSheetActivate() As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(1081)> Property OnSheetDeactivate() As <MarshalAs(UnmanagedType.BStr)> String
    ''' <summary>
    ''' MarshalAs Interface returns the typed interface rather than a bare IDispatch, so calls on
    ''' the result bind early.
    ''' </summary>
    <DispId(998)> ReadOnly Property PageSetup() As <MarshalAs(UnmanagedType.Interface)> PageSetup
    <DispId(503)> ReadOnly Property Previous() As <MarshalAs(UnmanagedType.IDispatch)> Object
    ''' <summary>
    ''' FHidden and FNonBrowsable keep _PrintOut out of object browsers. It takes seven arguments
    ''' with the locale eighth (index 7), while PrintOut at DispId 1772 adds PrToFileName and sends
    ''' the locale ninth.
    ''' </summary>
    <LCIDConversion(7), TypeLibFunc(TypeLibFuncFlags.FHidden Or TypeLibFuncFlags.FNonBrowsable), DispId(905)> Sub _PrintOut(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal From As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal [To] As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Copies As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Preview As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ActivePrinter As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal PrintToFile As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Collate As Object)
    <LCIDConversion(1), DispId(281)> Sub PrintPreview(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal EnableChanges As Object)
    <LCIDConversion(5), DispId(282)> Sub Protect(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Password As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal DrawingObjects As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Contents As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Scenarios As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal UserInterfaceOnly As Object)
    <DispId(292)> ReadOnly Property ProtectContents() As Boolean
    <DispId(293)> ReadOnly Property ProtectDrawingObjects() As Boolean
    <DispId(1159)> ReadOnly Property ProtectionMode() As Boolean
    ''' <summary>
    ''' _Dummy23 takes nothing and is restricted, hidden and non-browsable, yet it still holds a
    ''' vtable slot; deleting it would move SaveAs and every member after it onto the wrong slot.
    ''' </summary>
    <TypeLibFunc(TypeLibFuncFlags.FRestricted Or TypeLibFuncFlags.FHidden Or TypeLibFuncFlags.FNonBrowsable), DispId(65559)> Sub _Dummy23()
    ''' <summary>
    ''' Filename is the only required argument and travels as a BSTR. The eight optional VARIANTs
    ''' follow it, and the locale goes tenth, at index 9.
    ''' </summary>
    <DispId(284), LCIDConversion(9)> Sub SaveAs(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal Filename As String, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal FileFormat As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Password As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal WriteResPassword As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ReadOnlyRecommended As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal CreateBackup As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal AddToMru As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal TextCodepage As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal TextVisualLayout As Object)
    <LCIDConversion(1), DispId(235)> Sub [Select](<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Replace As Object)
    <DispId(285), LCIDConversion(1)> Sub Unprotect(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Password As Object)
    ''' <summary>
    ''' XlSheetVisibility declares only xlSheetHidden = 0 here; other values the host uses must be
    ''' cast from Integer.
    ''' </summary>
    <DispId(558)> Property Visible() As XlSheetVisibility
    <DispId(1377)> ReadOnly Property Shapes() As <MarshalAs(UnmanagedType.Interface)> Shapes
    ''' <summary>
    ''' DefaultParameterValue records 2, xlDataLabelsShowValue in Enums.vb, as the value for an
    ''' omitted Type. The three VARIANTs after it have no recorded default.
    ''' </summary>
    <DispId(151), LCIDConversion(4)> Sub ApplyDataLabels(<[In](), [Optional](), DefaultParameterValue(XlDataLabelsType.xlDataLabelsShowValue)> ByVal Type As XlDataLabelsType, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal LegendKey As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal AutoText As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal HasLeaderLines As Object)
    ''' <summary>
    ''' Accessors like this take an optional Index VARIANT and return a late-bound IDispatch object.
    ''' FHidden only hides them from browsers, so they stay callable.
    ''' </summary>
    <TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(760), LCIDConversion(1)> Function Arcs(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    ''' <summary>
    ''' The six 3D group properties share the type ChartGroup and differ only by DispId: Area3DGroup
    ''' 17, Bar3DGroup 18, Column3DGroup 19, Line3DGroup 20, Pie3DGroup 21, SurfaceGroup 22.
    ''' </summary>
    <DispId(17)> ReadOnly Property Area3DGroup() As <MarshalAs(UnmanagedType.Interface)> ChartGroup
    ''' <summary>
    ''' The group accessors run from ChartGroups at 8 through AreaGroups 9, BarGroups 10,
    ''' ColumnGroups 11, LineGroups 12, PieGroups 13, DoughnutGroups 14 and RadarGroups 15 to
    ''' XYGroups at 16. Each takes one optional Index plus the locale.
    ''' </summary>
    <DispId(9), LCIDConversion(1)> Function AreaGroups(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    ''' <summary>
    ''' With no LCIDConversion, AutoFormat sends only Gallery and Format, and Gallery is required.
    ''' </summary>
    <TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(114)> Sub AutoFormat(<[In]()> ByVal Gallery As Integer, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Format As Object)
    <DispId(107)> Property AutoScaling() As Boolean
    ''' <summary>
    ''' Type is an optional VARIANT, while AxisGroup uses VB's Optional with xlPrimary, 1 in
    ''' Enums.vb, so an omitted AxisGroup goes as 1, followed by the locale at index 2.
    ''' </summary>
    <DispId(23), LCIDConversion(2)> Function Axes(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Type As Object, <[In]()> Optional ByVal AxisGroup As XlAxisGroup = XlAxisGroup.xlPrimary) As <MarshalAs(UnmanagedType.IDispatch)> Object
    ''' <summary>
    ''' No locale is inserted here, so the unmanaged call gets exactly the one BSTR.
    ''' </summary>
    <DispId(1188)> Sub SetBackgroundPicture(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal Filename As String)
    <DispId(18)> ReadOnly Property Bar3DGroup() As <MarshalAs(UnmanagedType.Interface)> ChartGroup
    <DispId(10), LCIDConversion(1)> Function BarGroups(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(557), LCIDConversion(1)> Function Buttons(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <DispId(80)> ReadOnly Property ChartArea() As <MarshalAs(UnmanagedType.Interface)> ChartArea
    <DispId(8), LCIDConversion(1)> Function ChartGroups(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <LCIDConversion(1), DispId(1060)> Function ChartObjects(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <DispId(81)> ReadOnly Property ChartTitle() As <MarshalAs(UnmanagedType.Interface)> ChartTitle
    ''' <summary>
    ''' All eleven arguments are optional VARIANTs, and the locale becomes the twelfth, at index 11.
    ''' </summary>
    <DispId(196), LCIDConversion(11)> Sub ChartWizard(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Source As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Gallery As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Format As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal PlotBy As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal CategoryLabels As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal SeriesLabels As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal HasLegend As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Title As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal CategoryTitle As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ValueTitle As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ExtraTitle As Object)
    <TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(824), LCIDConversion(1)> Function CheckBoxes(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <LCIDConversion(4), DispId(505)> Sub CheckSpelling(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal CustomDictionary As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal IgnoreUppercase As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal AlwaysSuggest As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal SpellLang As Object)
    <DispId(19)> ReadOnly Property Column3DGroup() As <MarshalAs(UnmanagedType.Interface)> ChartGroup
    <DispId(11), LCIDConversion(1)> Function ColumnGroups(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    ''' <summary>
    ''' All three enums default through VB's Optional, so CopyPicture() sends (1, -4147, 2, lcid).
    ''' Size is typed XlPictureAppearance, like Appearance.
    ''' </summary>
    <LCIDConversion(3), DispId(213)> Sub CopyPicture(<[In]()> Optional ByVal Appearance As XlPictureAppearance = XlPictureAppearance.xlScreen, <[In]()> Optional ByVal Format As XlCopyPictureFormat = XlCopyPictureFormat.xlPicture, <[In]()> Optional ByVal Size As XlPictureAppearance = XlPictureAppearance.xlPrinter)
    <DispId(79)> ReadOnly Property Corners() As <MarshalAs(UnmanagedType.Interface)> Corners
    ''' <summary>
    ''' Appearance and Size both default to xlScreen, 1 in Enums.vb, through DefaultParameterValue;
    ''' the four Contains VARIANTs have none. The locale goes eighth, at index 7.
    ''' </summary>
    <DispId(458), LCIDConversion(7)> Sub CreatePublisher(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Edition As Object, <[In](), [Optional](), DefaultParameterValue(XlPictureAppearance.xlScreen)> ByVal Appearance As XlPictureAppearance, <[In](), [Optional](), DefaultParameterValue(XlPictureAppearance.xlScreen)> ByVal Size As XlPictureAppearance, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ContainsPICT As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ContainsBIFF As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ContainsRTF As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ContainsVALU As Object)
    <DispId(1395)> ReadOnly Property DataTable() As <MarshalAs(UnmanagedType.Interface)> DataTable
    <DispId(48)> Property DepthPercent() As Integer
    <DispId(1120), LCIDConversion(0)> Sub Deselect()
    <DispId(93)> Property DisplayBlanksAs() As XlDisplayBlanksAs
    <LCIDConversion(1), DispId(14)> Function DoughnutGroups(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <TypeLibFunc(TypeLibFuncFlags.FHidden), LCIDConversion(1), DispId(772)> Function Drawings(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <LCIDConversion(1), TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(88)> Function DrawingObjects(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <DispId(836), LCIDConversion(1), TypeLibFunc(TypeLibFuncFlags.FHidden)> Function DropDowns(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <DispId(49)> Property Elevation() As Integer
    ''' <summary>
    ''' Evaluate and _Evaluate below take the same VARIANT Name and return a VARIANT. _Evaluate sits
    ''' at -5, the dispatch ID that OLE Automation reserves for evaluation, and FNonBrowsable keeps
    ''' it out of property browsers.
    ''' </summary>
    <DispId(1), LCIDConversion(1)> Function Evaluate(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal Name As Object) As <MarshalAs(UnmanagedType.Struct)> Object
    <LCIDConversion(1), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(-5)> Function _Evaluate(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal Name As Object) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(83)> ReadOnly Property Floor() As <MarshalAs(UnmanagedType.Interface)> Floor
    <DispId(50)> Property GapDepth() As Integer
    <DispId(834), TypeLibFunc(TypeLibFuncFlags.FHidden), LCIDConversion(1)> Function GroupBoxes(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(1113), LCIDConversion(1)> Function GroupObjects(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <DispId(1396)> Property HasDataTable() As Boolean
    <DispId(53)> Property HasLegend() As Boolean
    <DispId(54)> Property HasTitle() As Boolean
    <DispId(55)> Property HeightPercent() As Integer
    <DispId(1393)> ReadOnly Property Hyperlinks() As <MarshalAs(UnmanagedType.Interface)> Hyperlinks
    <TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(841), LCIDConversion(1)> Function Labels(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <DispId(84)> ReadOnly Property Legend() As <MarshalAs(UnmanagedType.Interface)> Legend
    <DispId(20)> ReadOnly Property Line3DGroup() As <MarshalAs(UnmanagedType.Interface)> ChartGroup
    <LCIDConversion(1), DispId(12)> Function LineGroups(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(767), LCIDConversion(1)> Function Lines(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <DispId(832), TypeLibFunc(TypeLibFuncFlags.FHidden), LCIDConversion(1)> Function ListBoxes(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    ''' <summary>
    ''' Location gets no locale, and its Where is required. XlChartLocation declares only
    ''' xlLocationAsNewSheet = 1 here. It returns Chart, which adds nothing to _Chart, so the result
    ''' offers these same members.
    ''' </summary>
    <DispId(1397)> Function Location(<[In]()> ByVal Where As XlChartLocation, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Name As Object) As <MarshalAs(UnmanagedType.Interface)> Chart
    <LCIDConversion(1), DispId(799)> Function OLEObjects(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <LCIDConversion(1), DispId(826), TypeLibFunc(TypeLibFuncFlags.FHidden)> Function OptionButtons(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <DispId(801), LCIDConversion(1), TypeLibFunc(TypeLibFuncFlags.FHidden)> Function Ovals(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <DispId(211), LCIDConversion(1)> Sub Paste(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Type As Object)
    <DispId(57)> Property Perspective() As Integer
    <LCIDConversion(1), DispId(771), TypeLibFunc(TypeLibFuncFlags.FHidden)> Function Pictures(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <DispId(21)> ReadOnly Property Pie3DGroup() As <MarshalAs(UnmanagedType.Interface)> ChartGroup
    <DispId(13), LCIDConversion(1)> Function PieGroups(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <DispId(85)> ReadOnly Property PlotArea() As <MarshalAs(UnmanagedType.Interface)> PlotArea
    <DispId(92)> Property PlotVisibleOnly() As Boolean
    <DispId(15), LCIDConversion(1)> Function RadarGroups(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <LCIDConversion(1), DispId(774), TypeLibFunc(TypeLibFuncFlags.FHidden)> Function Rectangles(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    ''' <summary>
    ''' RightAngleAxes and Rotation travel as VARIANTs, unlike the Integer properties Elevation and
    ''' Perspective, so callers must not assume a numeric type when reading them.
    ''' </summary>
    <DispId(58)> Property RightAngleAxes() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(59)> Property Rotation() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(830), LCIDConversion(1), TypeLibFunc(TypeLibFuncFlags.FHidden)> Function ScrollBars(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <DispId(68), LCIDConversion(1)> Function SeriesCollection(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <DispId(94)> Property SizeWithWindow() As Boolean
    <DispId(1399)> Property ShowWindow() As Boolean
    <TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(838), LCIDConversion(1)> Function Spinners(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <DispId(109)> Property SubType() As Integer
    <DispId(22)> ReadOnly Property SurfaceGroup() As <MarshalAs(UnmanagedType.Interface)> ChartGroup
    <LCIDConversion(1), DispId(777), TypeLibFunc(TypeLibFuncFlags.FHidden)> Function TextBoxes(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    ''' <summary>
    ''' Type at 108 is a plain Integer and ChartType at 1400 is XlChartType, two distinct DispIds.
    ''' XlChartType declares only xl3DArea = -4098 here.
    ''' </summary>
    <DispId(108)> Property Type() As Integer
    <DispId(1400)> Property ChartType() As XlChartType
    <DispId(1401)> Sub ApplyCustomType(<[In]()> ByVal ChartType As XlChartType, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal TypeName As Object)
    <DispId(86)> ReadOnly Property Walls() As <MarshalAs(UnmanagedType.Interface)> Walls
    <DispId(210)> Property WallsAndGridlines2D() As Boolean
    <DispId(16), LCIDConversion(1)> Function XYGroups(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <DispId(1403)> Property BarShape() As XlBarShape
    <DispId(202)> Property PlotBy() As XlRowCol
    <DispId(1404), TypeLibFunc(TypeLibFuncFlags.FHidden)> Sub CopyChartBuild()
    <DispId(1405)> Property ProtectFormatting() As Boolean
    <DispId(1406)> Property ProtectData() As Boolean
    <DispId(1407)> Property ProtectGoalSeek() As Boolean
    <DispId(1408)> Property ProtectSelection() As Boolean
    ''' <summary>
    ''' x and y go by value, while ElementID, Arg1 and Arg2 are Integers passed by reference; no
    ''' locale is added.
    ''' </summary>
    <DispId(1409)> Sub GetChartElement(<[In]()> ByVal x As Integer, <[In]()> ByVal y As Integer, <[In]()> ByRef ElementID As Integer, <[In]()> ByRef Arg1 As Integer, <[In]()> ByRef Arg2 As Integer)
    ''' <summary>
    ''' Source is the Range interface from Application.vb, which declares only Value, and it goes as
    ''' an interface pointer. PlotBy is an optional VARIANT, with no locale.
    ''' </summary>
    <DispId(1413)> Sub SetSourceData(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal Source As Range, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal PlotBy As Object)
    <DispId(1414)> Function Export(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal Filename As String, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal FilterName As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Interactive As Object) As Boolean
    <DispId(1417)> Sub Refresh()
    <DispId(1814)> ReadOnly Property PivotLayout() As <MarshalAs(UnmanagedType.Interface)> PivotLayout
    <DispId(1815)> Property HasPivotFields() As Boolean
    <DispId(1816)> ReadOnly Property Scripts() As <MarshalAs(UnmanagedType.Interface)> Office.Scripts
    ''' <summary>
    ''' A late-bound call by the name PrintOut resolves to 1772 and this eight-argument form, not to
    ''' _PrintOut at 905.
    ''' </summary>
    <DispId(1772), LCIDConversion(8)> Sub PrintOut(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal From As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal [To] As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Copies As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Preview As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ActivePrinter As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal PrintToFile As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Collate As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal PrToFileName As Object)
End Interface

''' <summary>
''' Chart declares no members of its own, so anything typed Chart, such as the result of Location,
''' exposes exactly _Chart.
''' </summary>
Public Interface Chart
    Inherits _Chart
End Interface

End Namespace
