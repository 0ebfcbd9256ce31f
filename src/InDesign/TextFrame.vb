' Declares a managed view of an existing COM automation interface for a text frame, so .NET code
' can call the host's scripting object model with early-bound syntax. The interface is
' IDispatch-only, so each call goes through IDispatch by its DispId, not by its position in the
' declaration. Member order here therefore carries no meaning, but every DispId must match the
' server's. Members fall into groups: text search and placement, stacking, path combining,
' transforms, appearance properties, and read-only collections of contained text and page items.
' Loosely typed values travel as VARIANT-marshaled Object, and callers cast them themselves.
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

Namespace InDesign
''' <summary>
''' ComImport means the runtime expects no managed implementation, only COM objects reached through
''' a runtime callable wrapper. A cast of such an object to this type queries it for the interface
''' with this GUID, so changing the GUID makes those casts fail.
''' </summary>
<ComImport(), Guid("77617580-D3DE-11D1-AAA6-00C04FA349C7"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)>
Public Interface TextFrame
    ''' <summary>
    ''' Each [Optional] Object parameter without a default receives System.Reflection.Missing.Value
    ''' when the caller leaves it out. Interop sends that to the server as a "parameter not found"
    ''' VARIANT rather than as a null.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1181314660)>
    Function Search(<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal [For] As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal KanaSensitive As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal WidthSensitive As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal WholeWord As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal CaseSensitive As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal ReplacingWith As Object) As <MarshalAs(UnmanagedType.Interface)> Objects
    ''' <summary>
    ''' The default True is compiled into every calling assembly. Editing it here changes behavior
    ''' only for callers that are rebuilt, and leaving the argument out never sends a missing
    ''' marker.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1668248948)>
    Function CreateOutlines(<[In]> Optional ByVal [DeleteOriginal] As Boolean = True) As <MarshalAs(UnmanagedType.Interface)> Objects
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1935766642)>
    Sub ScaleTextAttributes()
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1382247792)>
    Sub Recompose()
    ''' <summary>
    ''' Using, For, To, With, By and Select are bracketed because they are Visual Basic keywords.
    ''' Callers passing named arguments must use the same bracketed names.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1937010546)>
    Function Store(<[In], MarshalAs(UnmanagedType.Interface)> ByVal [Using] As Library) As <MarshalAs(UnmanagedType.Interface)> Asset
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1483762787)>
    Sub PlaceXML(<[In], MarshalAs(UnmanagedType.Interface)> ByVal [Using] As XMLElement)
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1483565941)>
    Sub Markup(<[In], MarshalAs(UnmanagedType.Interface)> ByVal [Using] As XMLElement)
    ''' <summary>
    ''' FileName is marshaled as a BSTR, and a Nothing string arrives as a null BSTR. The result is
    ''' a VARIANT whose runtime type the caller has to test before casting.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1886151011)>
    Function Place(<[In], MarshalAs(UnmanagedType.BStr)> ByVal FileName As String, <[In]> Optional ByVal [ShowingOptions] As Boolean = False) As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' DestinationPage is sent as an interface pointer, so only a Page wrapper compiles here. The
    ''' VARIANT result needs the same runtime type check as Place.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1870033522)>
    Function Override(<[In], MarshalAs(UnmanagedType.Interface)> ByVal DestinationPage As Page) As <MarshalAs(UnmanagedType.Struct)> Object
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1919774582)>
    Sub RemoveOverride()
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1685349224)>
    Sub Detach()
    ''' <summary>
    ''' These four stacking calls take no arguments and return nothing. Each one is a separate
    ''' dispatch, so moving an item several steps costs one COM round trip per step.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1651795570)>
    Sub BringToFront()
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1936613995)>
    Sub SendToBack()
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1651664498)>
    Sub BringForward()
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1936614007)>
    Sub SendBackward()
    ''' <summary>
    ''' The six path operations share one shape: an Objects argument passed as an interface pointer
    ''' and one PageItem result. A plain .NET array is therefore rejected at compile time.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1296257096)>
    Function MakeCompoundPath(<[In], MarshalAs(UnmanagedType.Interface)> ByVal [With] As Objects) As <MarshalAs(UnmanagedType.Interface)> PageItem
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1380143176)>
    Function ReleaseCompoundPath() As <MarshalAs(UnmanagedType.Interface)> Objects
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1230196808)>
    Function IntersectPath(<[In], MarshalAs(UnmanagedType.Interface)> ByVal [With] As Objects) As <MarshalAs(UnmanagedType.Interface)> PageItem
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1431195720)>
    Function AddPath(<[In], MarshalAs(UnmanagedType.Interface)> ByVal [With] As Objects) As <MarshalAs(UnmanagedType.Interface)> PageItem
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1145458760)>
    Function SubtractPath(<[In], MarshalAs(UnmanagedType.Interface)> ByVal [With] As Objects) As <MarshalAs(UnmanagedType.Interface)> PageItem
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1380208712)>
    Function MinusBack(<[In], MarshalAs(UnmanagedType.Interface)> ByVal [With] As Objects) As <MarshalAs(UnmanagedType.Interface)> PageItem
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1481592904)>
    Function ExcludeOverlapPath(<[In], MarshalAs(UnmanagedType.Interface)> ByVal [With] As Objects) As <MarshalAs(UnmanagedType.Interface)> PageItem
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1684368495)>
    Sub Delete()
    ''' <summary>
    ''' Enum arguments such as idFitOptions are marshaled as their underlying integer values. Every
    ''' enum member's value must equal the constant the server expects.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1718187107)>
    Sub Fit(<[In]> ByVal [Given] As idFitOptions)
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1718380912)>
    Sub FlipItem(<[In]> ByVal [Given] As idFlipItemOptions, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Around As Object, <[In]> Optional ByVal [TransformingContent] As Boolean = True)
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1685418085)>
    Function Duplicate(<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal By As Object) As <MarshalAs(UnmanagedType.Interface)> PageItem
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1920493165)>
    Sub [ResetScaling]()
    ''' <summary>
    ''' To and By are both optional Objects with no default, so a call that omits both sends two
    ''' missing markers. TransformingContent defaults to True at each call site.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1836021349)>
    Sub Move(<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal [To] As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal [By] As Object, <[In]> Optional ByVal [TransformingContent] As Boolean = True)
    ''' <summary>
    ''' By is a required Double, converted on the client before dispatch, while Around stays an
    ''' optional VARIANT. The three Boolean flags after it keep their declared defaults when
    ''' omitted.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1801745012)>
    Sub Rotate(<[In]> ByVal By As Double, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Around As Object, <[In]> Optional ByVal [ConsideringCurrentRotation] As Boolean = False, <[In]> Optional ByVal [TransformingContent] As Boolean = True, <[In]> Optional ByVal [ConsideringParentsRotation] As Boolean = False)
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1935892844)>
    Sub Resize(<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal [HorizontalScale] As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal [VerticalScale] As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Around As Object, <[In]> Optional ByVal [ConsideringCurrentScale] As Boolean = False, <[In]> Optional ByVal [TransformingContent] As Boolean = True, <[In]> Optional ByVal [ConsideringParentsScale] As Boolean = False)
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1399350642)>
    Sub Shear(<[In]> ByVal By As Double, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Around As Object, <[In]> Optional ByVal [ShearAxisAngle] As Double = 0, <[In]> Optional ByVal [ConsideringCurrentShear] As Boolean = False, <[In]> Optional ByVal [TransformingContent] As Boolean = True, <[In]> Optional ByVal [ConsideringParentsShear] As Boolean = False)
    ''' <summary>
    ''' The four repeat-transform calls take no arguments and each returns a VARIANT. The caller
    ''' decides how to read the result from its runtime type.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1416773991)>
    Function [TransformAgain]() As <MarshalAs(UnmanagedType.Struct)> Object
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1416778561)>
    Function [TransformSequenceAgain]() As <MarshalAs(UnmanagedType.Struct)> Object
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1416773961)>
    Function [TransformAgainIndividually]() As <MarshalAs(UnmanagedType.Struct)> Object
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1416778569)>
    Function [TransformSequenceAgainIndividually]() As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' Both Boolean flags have defaults, so a call that passes only Using sends True for
    ''' ClearingOverrides and False for ClearingOverridesThroughRootObjectStyle.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1095725945)>
    Sub ApplyObjectStyle(<[In], MarshalAs(UnmanagedType.Interface)> ByVal [Using] As ObjectStyle, <[In]> Optional ByVal [ClearingOverrides] As Boolean = True, <[In]> Optional ByVal [ClearingOverridesThroughRootObjectStyle] As Boolean = False)
    ''' <summary>
    ''' OptionalAttribute with DefaultParameterValue(False) acts like Optional ... = False in Visual
    ''' Basic, so ShowingOptions may be omitted even though it precedes Using. Format is a required
    ''' Object, so any boxed value goes out as a VARIANT of its own type.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1702391924)>
    Sub Export(<[In], MarshalAs(UnmanagedType.Struct)> ByVal Format As Object, <[In], MarshalAs(UnmanagedType.BStr)> ByVal [To] As String, <[In], [Optional], DefaultParameterValue(False)> ByVal [ShowingOptions] As Boolean, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal [Using] As Object)
    ''' <summary>
    ''' idSelectionOptions.idReplaceWith is baked into each caller when ExistingSelection is
    ''' omitted.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1936026740)>
    Sub [Select](<[In]> Optional ByVal ExistingSelection As idSelectionOptions = idSelectionOptions.idReplaceWith)
    ''' <summary>
    ''' Key and Value are marshaled as BSTRs in each direction. ExtractLabel returns its string the
    ''' same way, and that string is copied into a managed String on return.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1768836194)>
    Sub InsertLabel(<[In], MarshalAs(UnmanagedType.BStr)> ByVal [Key] As String, <[In], MarshalAs(UnmanagedType.BStr)> ByVal [Value] As String)
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1702382690)>
    Function ExtractLabel(<[In], MarshalAs(UnmanagedType.BStr)> ByVal [Key] As String) As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' A read-write Property exposes both its getter and its setter under one DispId, and IDispatch
	''' tells them apart by invoke flags. Object-typed bounds come back as whatever VARIANT the
	''' server builds.
	''' </summary>
	<DispId(1734504036)>
	Property GeometricBounds() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1986162276)>
	Property VisibleBounds() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' ReadOnly properties declare only a getter, so assigning to one is a compile-time error and
	''' never reaches the server.
	''' </summary>
	<DispId(1937011312)>
	ReadOnly Property ParentStory() As <MarshalAs(UnmanagedType.Interface)> Story
	<DispId(1718909030)>
	ReadOnly Property StartTextFrame() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1819572326)>
	ReadOnly Property EndTextFrame() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Integer properties are marshaled as 32-bit values. The index is read fresh from the server
	''' on each access, and no value is cached here.
	''' </summary>
	<DispId(1769240678)>
	ReadOnly Property TextFrameIndex() As Integer
	<DispId(1331057222)>
	ReadOnly Property Overflows() As Boolean
	''' <summary>
	''' Both link properties are settable and typed as Object. The compiler accepts any value, so
	''' only the server can reject an unsuitable assignment.
	''' </summary>
	<DispId(1886681190)>
	Property PreviousTextFrame() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1853126758)>
	Property NextTextFrame() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1885564532)>
	Property Contents() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1884571216)>
	ReadOnly Property TextFramePreferences() As <MarshalAs(UnmanagedType.Interface)> TextFramePreference
	<DispId(1112303207)>
	ReadOnly Property BaselineFrameGridOptions() As <MarshalAs(UnmanagedType.Interface)> BaselineFrameGridOption
	<DispId(1883328371)>
	ReadOnly Property AnchoredObjectSettings() As <MarshalAs(UnmanagedType.Interface)> AnchoredObjectSetting
	<DispId(1954051954)>
	ReadOnly Property TextWrapPreferences() As <MarshalAs(UnmanagedType.Interface)> TextWrapPreference
	<DispId(1668183156)>
	Property ContentType() As idContentType
	<DispId(1248293476)>
	ReadOnly Property GridData() As <MarshalAs(UnmanagedType.Interface)> GridDataInformation
	<DispId(1482782830)>
	ReadOnly Property AssociatedXMLElement() As <MarshalAs(UnmanagedType.Interface)> XMLItem
	''' <summary>
	''' Blend and shadow modes are enums sent as integers, while opacity, spread and noise are plain
	''' Doubles converted on the client.
	''' </summary>
	<DispId(2020622957)>
	Property BlendMode() As idBlendMode
	<DispId(2020622959)>
	Property Opacity() As Double
	<DispId(2020622955)>
	Property KnockoutGroup() As Boolean
	<DispId(2020622953)>
	Property IsolateBlending() As Boolean
	<DispId(2020627309)>
	Property ShadowMode() As idShadowMode
	<DispId(2020627298)>
	Property ShadowBlendMode() As idBlendMode
	''' <summary>
	''' Shadow offsets and blur radius are VARIANTs, so a caller may assign either a number or a
	''' string. The server decides how to interpret whichever type arrives.
	''' </summary>
	<DispId(2020627320)>
	Property ShadowXOffset() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(2020627321)>
	Property ShadowYOffset() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(2020627314)>
	Property ShadowBlurRadius() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(2020627299)>
	Property ShadowColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
	<DispId(2020627311)>
	Property ShadowOpacity() As Double
	<DispId(2020628077)>
	Property FeatherMode() As idFeatherMode
	<DispId(2020628087)>
	Property FeatherWidth() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(2020628067)>
	Property FeatherCornerType() As idFeatherCornerType
	<DispId(2020627315)>
	Property ShadowSpread() As Double
	<DispId(2020627310)>
	Property ShadowNoise() As Double
	<DispId(2020628078)>
	Property FeatherNoise() As Double
	''' <summary>
	''' Overridden is a Boolean, but OverriddenMasterPageItem is a VARIANT. The caller tests its
	''' runtime type before using it as a page item.
	''' </summary>
	<DispId(1333162606)>
	ReadOnly Property Overridden() As Boolean
	<DispId(1870033520)>
	ReadOnly Property OverriddenMasterPageItem() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' FillColor and StrokeColor are VARIANTs that accept any boxed value. ShadowColor and GapColor
	''' are typed as Swatch interfaces and accept only Swatch wrappers.
	''' </summary>
	<DispId(1718379372)>
	Property FillColor() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1718185076)>
	Property FillTint() As Double
	<DispId(1870033010)>
	Property OverprintFill() As Boolean
	''' <summary>
	''' StrokeWeight is a VARIANT, while MiterLimit, tints and angles are Doubles. A caller passing
	''' a string compiles only for the VARIANT-typed members.
	''' </summary>
	<DispId(1819178868)>
	Property StrokeWeight() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1835627634)>
	Property MiterLimit() As Double
	<DispId(1701733475)>
	Property EndCap() As idEndCap
	<DispId(1701733482)>
	Property EndJoin() As idEndJoin
	<DispId(1937011833)>
	Property StrokeType() As <MarshalAs(UnmanagedType.Interface)> StrokeStyle
	<DispId(1399021930)>
	Property StrokeCornerAdjustment() As idStrokeCornerAdjustment
	''' <summary>
	''' StrokeDashAndGap is exchanged as a single VARIANT. Any list of values therefore has to
	''' travel as one boxed value, not as separate arguments.
	''' </summary>
	<DispId(1399087463)>
	Property StrokeDashAndGap() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1819043182)>
	Property LeftLineEnd() As idArrowHead
	<DispId(1919706478)>
	Property RightLineEnd() As idArrowHead
	<DispId(1819173740)>
	Property StrokeColor() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1818848884)>
	Property StrokeTint() As Double
	<DispId(1885562214)>
	Property CornerEffect() As idCornerEffects
	<DispId(1885565540)>
	Property CornerRadius() As Double
	''' <summary>
	''' Gradient start and length are VARIANTs, while the matching angles are Doubles. Fill and
	''' stroke each have their own three DispIds and are set independently.
	''' </summary>
	<DispId(1885827956)>
	Property GradientFillStart() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1885824620)>
	Property GradientFillLength() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1885824609)>
	Property GradientFillAngle() As Double
	<DispId(1885827955)>
	Property GradientStrokeStart() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1885827948)>
	Property GradientStrokeLength() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1885827937)>
	Property GradientStrokeAngle() As Double
	<DispId(1936684656)>
	Property OverprintStroke() As Boolean
	<DispId(1734438979)>
	Property GapColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
	<DispId(1734438996)>
	Property GapTint() As Double
	<DispId(1734438991)>
	Property OverprintGap() As Boolean
	<DispId(1937011265)>
	Property StrokeAlignment() As idStrokeAlignment
	<DispId(1852797042)>
	Property Nonprinting() As Boolean
	<DispId(1885957234)>
	Property ItemLayer() As <MarshalAs(UnmanagedType.Interface)> Layer
	<DispId(1886151531)>
	Property Locked() As Boolean
	<DispId(1884046451)>
	Property LocalDisplaySetting() As idDisplaySettingOptions
	<DispId(1632659305)>
	ReadOnly Property AllPageItems() As <MarshalAs(UnmanagedType.Interface)> Objects
	<DispId(1632072294)>
	ReadOnly Property AllGraphics() As <MarshalAs(UnmanagedType.Interface)> Objects
	''' <summary>
	''' Relative and absolute rotation, shear and scale use distinct DispIds, so each is a separate
	''' property call. Nothing in this interface keeps them in step.
	''' </summary>
	<DispId(1801547367)>
	Property RotationAngle() As Double
	<DispId(1884514418)>
	Property ShearAngle() As Double
	<DispId(1885895283)>
	Property HorizontalScale() As Double
	<DispId(1886811251)>
	Property VerticalScale() As Double
	<DispId(1096904295)>
	Property AbsoluteRotationAngle() As Double
	<DispId(1098083191)>
	Property AbsoluteShearAngle() As Double
	<DispId(1097366131)>
	Property AbsoluteHorizontalScale() As Double
	<DispId(1098282099)>
	Property AbsoluteVerticalScale() As Double
	<DispId(1634689651)>
	Property AppliedObjectStyle() As <MarshalAs(UnmanagedType.Interface)> ObjectStyle
	''' <summary>
	''' Id is a read-only Integer, and Index is also read-only. Neither value can be assigned
	''' through this interface.
	''' </summary>
	<DispId(1229201440)>
	ReadOnly Property Id() As Integer
	<DispId(1886675303)>
	Property Label() As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Parent is a VARIANT. Callers test its runtime type before casting it to any particular
	''' container interface.
	''' </summary>
	<DispId(1885434469)>
	ReadOnly Property Parent() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1885955192)>
	ReadOnly Property Index() As Integer
	''' <summary>
	''' The collection properties are read-only and return interface-typed wrappers. Each read is a
	''' new dispatch call, so code that loops should hold the returned collection rather than read
	''' the property repeatedly.
	''' </summary>
	<DispId(1954051187)>
	ReadOnly Property Texts() As <MarshalAs(UnmanagedType.Interface)> Texts
	<DispId(1667789427)>
	ReadOnly Property Characters() As <MarshalAs(UnmanagedType.Interface)> Characters
	<DispId(2003985523)>
	ReadOnly Property Words() As <MarshalAs(UnmanagedType.Interface)> Words
	<DispId(1953263219)>
	ReadOnly Property Lines() As <MarshalAs(UnmanagedType.Interface)> Lines
	<DispId(1668246643)>
	ReadOnly Property TextColumns() As <MarshalAs(UnmanagedType.Interface)> TextColumns
	<DispId(1885434483)>
	ReadOnly Property Paragraphs() As <MarshalAs(UnmanagedType.Interface)> Paragraphs
	<DispId(1768845427)>
	ReadOnly Property InsertionPoints() As <MarshalAs(UnmanagedType.Interface)> InsertionPoints
	<DispId(1953722995)>
	ReadOnly Property TextStyleRanges() As <MarshalAs(UnmanagedType.Interface)> TextStyleRanges
	<DispId(1179542322)>
	ReadOnly Property Footnotes() As <MarshalAs(UnmanagedType.Interface)> Footnotes
	<DispId(1415736435)>
	ReadOnly Property Tables() As <MarshalAs(UnmanagedType.Interface)> Tables
	<DispId(1886677107)>
	ReadOnly Property Paths() As <MarshalAs(UnmanagedType.Interface)> Paths
	<DispId(1414484083)>
	ReadOnly Property TextPaths() As <MarshalAs(UnmanagedType.Interface)> TextPaths
	<DispId(1315927155)>
	ReadOnly Property Notes() As <MarshalAs(UnmanagedType.Interface)> Notes
	<DispId(1885959283)>
	ReadOnly Property PageItems() As <MarshalAs(UnmanagedType.Interface)> PageItems
	<DispId(1870031987)>
	ReadOnly Property Ovals() As <MarshalAs(UnmanagedType.Interface)> Ovals
	<DispId(1919247219)>
	ReadOnly Property Rectangles() As <MarshalAs(UnmanagedType.Interface)> Rectangles
	<DispId(1818848883)>
	ReadOnly Property GraphicLines() As <MarshalAs(UnmanagedType.Interface)> GraphicLines
	''' <summary>
	''' TextFrames returns the plural collection interface, which is a different type from this
	''' TextFrame interface and has its own declaration.
	''' </summary>
	<DispId(1954047603)>
	ReadOnly Property TextFrames() As <MarshalAs(UnmanagedType.Interface)> TextFrames
	<DispId(1885826675)>
	ReadOnly Property Polygons() As <MarshalAs(UnmanagedType.Interface)> Polygons
	<DispId(1735553139)>
	ReadOnly Property Groups() As <MarshalAs(UnmanagedType.Interface)> Groups
	<DispId(1181115507)>
	ReadOnly Property FormFields() As <MarshalAs(UnmanagedType.Interface)> FormFields
	''' <summary>
	''' Buttons is the last collection here. Its DispId, like every other, only needs to be unique
	''' within this interface and to match the server.
	''' </summary>
	<DispId(1349740659)>
	ReadOnly Property Buttons() As <MarshalAs(UnmanagedType.Interface)> Buttons
End Interface
End Namespace
