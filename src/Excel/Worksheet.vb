Imports System.Runtime.InteropServices

Namespace Excel

''' <summary>
''' The members that WorksheetClass implements, with the DispIds and interop attributes it gives them.
''' </summary>
Public Interface _Worksheet
    ''' <summary>
    ''' In _Worksheet, each Object, String and object-model value carries an explicit MarshalAs.
    ''' Object values use Struct, which is VARIANT; strings use BStr; object-model types use
    ''' Interface; and untyped objects use IDispatch.
    ''' </summary>
    <DispId(148)> ReadOnly Property Application() As <MarshalAs(UnmanagedType.Interface)> Application
    <DispId(149)> ReadOnly Property Creator() As XlCreator
    <DispId(150)> ReadOnly Property Parent() As <MarshalAs(UnmanagedType.IDispatch)> Object
    <DispId(304), LCIDConversion(0)> Sub Activate()
    ''' <summary>
    ''' Before and After are optional VARIANTs with LCIDConversion(2), so the unmanaged call
    ''' receives Before, then After, then the locale identifier. Move at DispId 637 has the same
    ''' shape.
    ''' </summary>
    <LCIDConversion(2), DispId(551)> Sub Copy(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Before As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal After As Object)
    ''' <summary>
    ''' Delete takes no managed arguments but still passes a locale identifier as its only unmanaged
    ''' argument, through LCIDConversion(0).
    ''' </summary>
    <LCIDConversion(0), DispId(117)> Sub Delete()
    ''' <summary>
    ''' CodeName at DispId 1373 and _CodeName at DispId -2147418112 repeat the pair in _Workbook
    ''' with the same DispIds: the first is read-only and the second settable.
    ''' </summary>
    <DispId(1373)> ReadOnly Property CodeName() As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(-2147418112)> Property _CodeName() As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(486)> ReadOnly Property Index() As Integer
    <LCIDConversion(2), DispId(637)> Sub Move(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Before As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal After As Object)
    <DispId(110)> Property Name() As <MarshalAs(UnmanagedType.BStr)> String
    ''' <summary>
    ''' [Next] is bracketed because Next is a VB keyword. Next and Previous return raw IDispatch, so
    ''' callers cast the result or call it late-bound.
    ''' </summary>
    <DispId(502)> ReadOnly Property [Next]() As <MarshalAs(UnmanagedType.IDispatch)> Object
    ''' <summary>
    ''' OnDoubleClick, OnSheetActivate and OnSheetDeactivate are settable BSTR properties.
    ''' OnSheetActivate and OnSheetDeactivate use DispIds 1031 and 1081, the same values _Workbook
    ''' gives its members of those names.
    ''' </summary>
    <DispId(628)> Property OnDoubleClick() As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(1031)> Property OnSheetActivate() As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(1081)> Property OnSheetDeactivate() As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(998)> ReadOnly Property PageSetup() As <MarshalAs(UnmanagedType.Interface)> PageSetup
    <DispId(503)> ReadOnly Property Previous() As <MarshalAs(UnmanagedType.IDispatch)> Object
    ''' <summary>
    ''' _PrintOut shares DispId 905 and its seven arguments with _Workbook._PrintOut, and
    ''' LCIDConversion(7) puts the locale identifier eighth.
    ''' </summary>
    <LCIDConversion(7), TypeLibFunc(TypeLibFuncFlags.FHidden Or TypeLibFuncFlags.FNonBrowsable), DispId(905)> Sub _PrintOut(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal From As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal [To] As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Copies As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Preview As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ActivePrinter As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal PrintToFile As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Collate As Object)
    <DispId(281), LCIDConversion(1)> Sub PrintPreview(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal EnableChanges As Object)
    ''' <summary>
    ''' _Workbook.Protect shares DispId 282 but takes three arguments and no locale identifier. This
    ''' Protect takes five, and LCIDConversion(5) appends the locale identifier as the sixth
    ''' unmanaged argument.
    ''' </summary>
    <DispId(282), LCIDConversion(5)> Sub Protect(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Password As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal DrawingObjects As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Contents As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Scenarios As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal UserInterfaceOnly As Object)
    <DispId(292)> ReadOnly Property ProtectContents() As Boolean
    <DispId(293)> ReadOnly Property ProtectDrawingObjects() As Boolean
    <DispId(1159)> ReadOnly Property ProtectionMode() As Boolean
    <DispId(294)> ReadOnly Property ProtectScenarios() As Boolean
    ''' <summary>
    ''' Filename is the only required parameter and is a BSTR; the eight others are optional
    ''' VARIANTs, and LCIDConversion(9) puts the locale identifier after TextVisualLayout.
    ''' _Workbook.SaveAs shares DispId 284 but makes Filename an optional Object and adds AccessMode
    ''' and ConflictResolution.
    ''' </summary>
    <LCIDConversion(9), DispId(284)> Sub SaveAs(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal Filename As String, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal FileFormat As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Password As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal WriteResPassword As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ReadOnlyRecommended As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal CreateBackup As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal AddToMru As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal TextCodepage As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal TextVisualLayout As Object)
    ''' <summary>
    ''' [Select] is bracketed because Select is a VB keyword; LCIDConversion(1) appends the locale
    ''' identifier after Replace.
    ''' </summary>
    <DispId(235), LCIDConversion(1)> Sub [Select](<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Replace As Object)
    <LCIDConversion(1), DispId(285)> Sub Unprotect(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Password As Object)
    ''' <summary>
    ''' Visible is an XlSheetVisibility enum here, not the Boolean that _OLEObject.Visible uses.
    ''' </summary>
    <DispId(558)> Property Visible() As XlSheetVisibility
    <DispId(1377)> ReadOnly Property Shapes() As <MarshalAs(UnmanagedType.Interface)> Shapes
    <DispId(401)> Property TransitionExpEval() As Boolean
    ''' <summary>
    ''' Arcs, Buttons, CheckBoxes, Drawings, DrawingObjects, DropDowns, GroupBoxes, GroupObjects,
    ''' Labels, Lines, ListBoxes, OptionButtons, Ovals, Pictures, Rectangles, ScrollBars, Spinners
    ''' and TextBoxes share one shape. Each takes an optional Index VARIANT with LCIDConversion(1)
    ''' and returns IDispatch, and FHidden keeps it out of type browsers.
    ''' </summary>
    <LCIDConversion(1), TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(760)> Function Arcs(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <DispId(792)> Property AutoFilterMode() As Boolean
    ''' <summary>
    ''' SetBackgroundPicture takes a required BSTR file name and no locale identifier.
    ''' </summary>
    <DispId(1188)> Sub SetBackgroundPicture(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal Filename As String)
    <TypeLibFunc(TypeLibFuncFlags.FHidden), LCIDConversion(1), DispId(557)> Function Buttons(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    ''' <summary>
    ''' Calculate, ClearArrows, ShowAllData and ShowDataForm take no managed arguments but still
    ''' pass a locale identifier through LCIDConversion(0). ResetAllPageBreaks, ClearCircles and
    ''' CircleInvalid pass none.
    ''' </summary>
    <DispId(279), LCIDConversion(0)> Sub Calculate()
    <DispId(1424)> Property EnableCalculation() As Boolean
    ''' <summary>
    ''' Cells, Columns, Rows, UsedRange and CircularReference return Range interface pointers, so
    ''' their results can be used early-bound without casting.
    ''' </summary>
    <DispId(238)> ReadOnly Property Cells() As <MarshalAs(UnmanagedType.Interface)> Range
    ''' <summary>
    ''' ChartObjects, OLEObjects, PivotTables and Scenarios have the same optional-Index,
    ''' LCIDConversion(1) and IDispatch shape but are not hidden. The result is untyped whether or
    ''' not Index is passed, so callers cast it themselves.
    ''' </summary>
    <LCIDConversion(1), DispId(1060)> Function ChartObjects(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <LCIDConversion(1), TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(824)> Function CheckBoxes(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    ''' <summary>
    ''' CheckSpelling has four VARIANT parameters and LCIDConversion(4). The hidden _CheckSpelling
    ''' adds IgnoreFinalYaa and SpellScript and uses LCIDConversion(6), so in both the locale
    ''' identifier follows the last declared argument.
    ''' </summary>
    <LCIDConversion(4), DispId(505)> Sub CheckSpelling(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal CustomDictionary As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal IgnoreUppercase As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal AlwaysSuggest As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal SpellLang As Object)
    <DispId(1069)> ReadOnly Property CircularReference() As <MarshalAs(UnmanagedType.Interface)> Range
    <LCIDConversion(0), DispId(970)> Sub ClearArrows()
    <DispId(241)> ReadOnly Property Columns() As <MarshalAs(UnmanagedType.Interface)> Range
    ''' <summary>
    ''' ConsolidationFunction is an enum, while ConsolidationOptions and ConsolidationSources are
    ''' read-only VARIANTs, so callers check the returned Object's runtime type before using it.
    ''' </summary>
    <DispId(789)> ReadOnly Property ConsolidationFunction() As XlConsolidationFunction
    <DispId(790)> ReadOnly Property ConsolidationOptions() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(791)> ReadOnly Property ConsolidationSources() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(643)> Property DisplayAutomaticPageBreaks() As Boolean
    <LCIDConversion(1), DispId(772), TypeLibFunc(TypeLibFuncFlags.FHidden)> Function Drawings(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <TypeLibFunc(TypeLibFuncFlags.FHidden), LCIDConversion(1), DispId(88)> Function DrawingObjects(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(836), LCIDConversion(1)> Function DropDowns(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <DispId(1156)> Property EnableAutoFilter() As Boolean
    ''' <summary>
    ''' EnableSelection is an XlEnableSelection enum, while EnableAutoFilter, EnableOutlining and
    ''' EnablePivotTable around it are Booleans.
    ''' </summary>
    <DispId(1425)> Property EnableSelection() As XlEnableSelection
    <DispId(1157)> Property EnableOutlining() As Boolean
    <DispId(1158)> Property EnablePivotTable() As Boolean
    ''' <summary>
    ''' Evaluate and _Evaluate have the same parameter and return shape but different DispIds, 1 and
    ''' -5, and _Evaluate is non-browsable. Name is required and travels as a VARIANT, and the
    ''' result comes back as an untyped VARIANT.
    ''' </summary>
    <DispId(1), LCIDConversion(1)> Function Evaluate(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal Name As Object) As <MarshalAs(UnmanagedType.Struct)> Object
    <TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(-5), LCIDConversion(1)> Function _Evaluate(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal Name As Object) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(800)> ReadOnly Property FilterMode() As Boolean
    <DispId(1426)> Sub ResetAllPageBreaks()
    <LCIDConversion(1), DispId(834), TypeLibFunc(TypeLibFuncFlags.FHidden)> Function GroupBoxes(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(1113), LCIDConversion(1)> Function GroupObjects(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <TypeLibFunc(TypeLibFuncFlags.FHidden), LCIDConversion(1), DispId(841)> Function Labels(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(767), LCIDConversion(1)> Function Lines(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(832), LCIDConversion(1)> Function ListBoxes(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <DispId(442)> ReadOnly Property Names() As <MarshalAs(UnmanagedType.Interface)> Names
    <LCIDConversion(1), DispId(799)> Function OLEObjects(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    ''' <summary>
    ''' OnCalculate, OnData and OnEntry are settable BSTR properties with no locale identifier.
    ''' </summary>
    <DispId(625)> Property OnCalculate() As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(629)> Property OnData() As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(627)> Property OnEntry() As <MarshalAs(UnmanagedType.BStr)> String
    <LCIDConversion(1), TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(826)> Function OptionButtons(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <DispId(102)> ReadOnly Property Outline() As <MarshalAs(UnmanagedType.Interface)> Outline
    <DispId(801), LCIDConversion(1), TypeLibFunc(TypeLibFuncFlags.FHidden)> Function Ovals(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    ''' <summary>
    ''' Paste takes two optional VARIANTs with LCIDConversion(2), and PasteSpecial takes six with
    ''' LCIDConversion(6), so in each the locale identifier is the last unmanaged argument.
    ''' </summary>
    <DispId(211), LCIDConversion(2)> Sub Paste(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Destination As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Link As Object)
    <LCIDConversion(6), DispId(1027)> Sub PasteSpecial(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Format As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Link As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal DisplayAsIcon As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal IconFileName As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal IconIndex As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal IconLabel As Object)
    <DispId(771), TypeLibFunc(TypeLibFuncFlags.FHidden), LCIDConversion(1)> Function Pictures(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <DispId(690), LCIDConversion(1)> Function PivotTables(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    ''' <summary>
    ''' PivotTableWizard shares DispId 684 with the hidden Sub in _Workbook, but here it is visible
    ''' and returns a PivotTable interface pointer. Its sixteen optional VARIANTs are followed by
    ''' the locale identifier through LCIDConversion(16).
    ''' </summary>
    <DispId(684), LCIDConversion(16)> Function PivotTableWizard(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal SourceType As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal SourceData As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal TableDestination As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal TableName As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal RowGrand As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ColumnGrand As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal SaveData As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal HasAutoFormat As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal AutoPage As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Reserved As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal BackgroundQuery As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal OptimizeCache As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal PageFieldOrder As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal PageFieldWrapCount As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ReadData As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Connection As Object) As <MarshalAs(UnmanagedType.Interface)> PivotTable
    <TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(774), LCIDConversion(1)> Function Rectangles(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <DispId(258)> ReadOnly Property Rows() As <MarshalAs(UnmanagedType.Interface)> Range
    <LCIDConversion(1), DispId(908)> Function Scenarios(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <DispId(1433)> Property ScrollArea() As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(830), LCIDConversion(1), TypeLibFunc(TypeLibFuncFlags.FHidden)> Function ScrollBars(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <LCIDConversion(0), DispId(794)> Sub ShowAllData()
    <DispId(409), LCIDConversion(0)> Sub ShowDataForm()
    <DispId(838), LCIDConversion(1), TypeLibFunc(TypeLibFuncFlags.FHidden)> Function Spinners(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    ''' <summary>
    ''' StandardHeight is read-only, but StandardWidth is settable.
    ''' </summary>
    <DispId(407)> ReadOnly Property StandardHeight() As Double
    <DispId(408)> Property StandardWidth() As Double
    <TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(777), LCIDConversion(1)> Function TextBoxes(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
    <DispId(402)> Property TransitionFormEntry() As Boolean
    ''' <summary>
    ''' [Type] is bracketed because Type is a VB keyword.
    ''' </summary>
    <DispId(108)> ReadOnly Property [Type]() As XlSheetType
    <DispId(412)> ReadOnly Property UsedRange() As <MarshalAs(UnmanagedType.Interface)> Range
    <DispId(1418)> ReadOnly Property HPageBreaks() As <MarshalAs(UnmanagedType.Interface)> HPageBreaks
    <DispId(1419)> ReadOnly Property VPageBreaks() As <MarshalAs(UnmanagedType.Interface)> VPageBreaks
    <DispId(1434)> ReadOnly Property QueryTables() As <MarshalAs(UnmanagedType.Interface)> QueryTables
    <DispId(1435)> Property DisplayPageBreaks() As Boolean
    <DispId(575)> ReadOnly Property Comments() As <MarshalAs(UnmanagedType.Interface)> Comments
    <DispId(1393)> ReadOnly Property Hyperlinks() As <MarshalAs(UnmanagedType.Interface)> Hyperlinks
    <DispId(1436)> Sub ClearCircles()
    <DispId(1437)> Sub CircleInvalid()
    ''' <summary>
    ''' _DisplayRightToLeft is an Integer at DispId 648 and DisplayRightToLeft a Boolean at DispId
    ''' 1774. They are separate dispatch entries with different types, so neither stands in for the
    ''' other when called by DispId.
    ''' </summary>
    <DispId(648)> Property _DisplayRightToLeft() As Integer
    <DispId(793)> ReadOnly Property AutoFilter() As <MarshalAs(UnmanagedType.Interface)> AutoFilter
    <DispId(1774)> Property DisplayRightToLeft() As Boolean
    ''' <summary>
    ''' Scripts returns a type from the Office library rather than from Excel.
    ''' </summary>
    <DispId(1816)> ReadOnly Property Scripts() As <MarshalAs(UnmanagedType.Interface)> Office.Scripts
    ''' <summary>
    ''' PrintOut's eight optional VARIANTs are followed by the locale identifier as the ninth
    ''' unmanaged argument, one more than _PrintOut.
    ''' </summary>
    <DispId(1772), LCIDConversion(8)> Sub PrintOut(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal From As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal [To] As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Copies As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Preview As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ActivePrinter As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal PrintToFile As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Collate As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal PrToFileName As Object)
    ''' <summary>
    ''' FHidden together with FNonBrowsable keeps _CheckSpelling out of object browsers, but it
    ''' stays callable like any other member.
    ''' </summary>
    <TypeLibFunc(TypeLibFuncFlags.FHidden Or TypeLibFuncFlags.FNonBrowsable), LCIDConversion(6), DispId(1817)> Sub _CheckSpelling(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal CustomDictionary As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal IgnoreUppercase As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal AlwaysSuggest As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal SpellLang As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal IgnoreFinalYaa As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal SpellScript As Object)
End Interface

''' <summary>
''' Worksheet adds Range on top of _Worksheet. The property has no DispId or MarshalAs, so its
''' Address argument and its result use the runtime's default marshalling of Object and interface
''' types. It is used with an argument, as in sheet.Range("A1:B2"), and Address is typed Object, so
''' a String or another value can be passed.
''' </summary>
Public Interface Worksheet
    Inherits _Worksheet

    ' The member CrossReference.Module01 calls beyond those of _Worksheet.
    ReadOnly Property Range(ByVal Address As Object) As Range
End Interface

End Namespace
