' Declares the COM dispatch interface through which .NET code drives a polygon page item in the
' InDesign object model. It covers boolean path operations, stacking order, geometric transforms,
' placing and exporting content, string labels, and appearance properties such as fill, stroke,
' shadow, feather and gradient. No member has a body. A COM object cast to this type gets a
' runtime proxy that forwards each call to the server by the member's DispId. Results come back
' either as other interfaces from the same namespace, such as PageItem, Objects and the typed
' collections, or as VARIANT-marshalled Object values whose runtime type the caller has to check
' before use.
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices
Imports InDesign
Namespace InDesign
    ''' <summary>
    ''' ComImport makes the runtime treat this as an existing COM interface, and the Guid must equal
    ''' the IID the server answers to, or casting an object to Polygon fails. InterfaceType(2S) is
    ''' ComInterfaceType.InterfaceIsIDispatch, so every call goes late-bound through
    ''' IDispatch::Invoke using the member's DispId. Because of that, the order of declarations
    ''' below does not have to match any vtable.
    ''' </summary>
    <ComImport(), _
Guid("7761757E-D3DE-11D1-AAA6-00C04FA349C7"), _
InterfaceType(2S)> _
Public Interface Polygon
  ''' <summary>
  ''' Each DispId names the member to the server, so every value must match the server's own;
  ''' changing one sends the call to a different member or makes Invoke fail. Store's argument
  ''' crosses as a COM interface pointer, and the result comes back wrapped as an Asset.
  ''' </summary>
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1937010546)> _
  Function Store(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [Using] As Library) As <MarshalAs(UnmanagedType.Interface)> InDesign.Asset
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1483762787)> _
  Sub PlaceXML(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [Using] As XMLElement)
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1483565941)> _
  Sub Markup(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [Using] As XMLElement)
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1886151011)> _
  Function Place(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal FileName As String, <[In]()> Optional ByVal ShowingOptions As Boolean = False) As <MarshalAs(UnmanagedType.Struct)> Object
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1870033522)> _
  Function Override(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal DestinationPage As Page) As <MarshalAs(UnmanagedType.Struct)> Object
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1919774582)> _
  Sub RemoveOverride()
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1685349224)> _
  Sub Detach()
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1651795570)> _
  Sub BringToFront()
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1936613995)> _
  Sub SendToBack()
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1651664498)> _
  Sub BringForward()
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1936614007)> _
  Sub SendBackward()
  ''' <summary>
  ''' MakeCompoundPath and the path operations that follow (IntersectPath, AddPath, SubtractPath,
  ''' MinusBack, ExcludeOverlapPath) all take the other operands as one Objects collection and
  ''' return a single PageItem. ReleaseCompoundPath runs the other way, taking nothing and returning
  ''' an Objects collection.
  ''' </summary>
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1296257096)> _
  Function MakeCompoundPath(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [With] As Objects) As <MarshalAs(UnmanagedType.Interface)> InDesign.PageItem
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1380143176)> _
  Function ReleaseCompoundPath() As <MarshalAs(UnmanagedType.Interface)> InDesign.Objects
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1230196808)> _
  Function IntersectPath(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [With] As Objects) As <MarshalAs(UnmanagedType.Interface)> InDesign.PageItem
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1431195720)> _
  Function AddPath(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [With] As Objects) As <MarshalAs(UnmanagedType.Interface)> InDesign.PageItem
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1145458760)> _
  Function SubtractPath(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [With] As Objects) As <MarshalAs(UnmanagedType.Interface)> InDesign.PageItem
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1380208712)> _
  Function MinusBack(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [With] As Objects) As <MarshalAs(UnmanagedType.Interface)> InDesign.PageItem
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1481592904)> _
  Function ExcludeOverlapPath(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [With] As Objects) As <MarshalAs(UnmanagedType.Interface)> InDesign.PageItem
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1684368495)> _
  Sub Delete()
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1718187107)> _
  Sub Fit(<[In]()> ByVal Given As InDesign.idFitOptions)
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1718380912)> _
  Sub FlipItem(<[In]()> ByVal Given As InDesign.idFlipItemOptions, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Around As Object, <[In]()> Optional ByVal TransformingContent As Boolean = True)
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1685418085)> _
  Function Duplicate(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal By As Object) As <MarshalAs(UnmanagedType.Interface)> InDesign.PageItem
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1920493165)> _
  Sub ResetScaling()
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1836021349)> _
  Sub Move(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal [To] As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal By As Object, <[In]()> Optional ByVal TransformingContent As Boolean = True)
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1801745012)> _
  Sub Rotate(<[In]()> ByVal By As Double, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Around As Object, <[In]()> Optional ByVal ConsideringCurrentRotation As Boolean = False, <[In]()> Optional ByVal TransformingContent As Boolean = True, <[In]()> Optional ByVal ConsideringParentsRotation As Boolean = False)
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1935892844)> _
  Sub Resize(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal HorizontalScale As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal VerticalScale As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Around As Object, <[In]()> Optional ByVal ConsideringCurrentScale As Boolean = False, <[In]()> Optional ByVal TransformingContent As Boolean = True, <[In]()> Optional ByVal ConsideringParentsScale As Boolean = False)
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1399350642)> _
  Sub Shear(<[In]()> ByVal By As Double, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Around As Object, <[In]()> Optional ByVal ShearAxisAngle As Double = 0, <[In]()> Optional ByVal ConsideringCurrentShear As Boolean = False, <[In]()> Optional ByVal TransformingContent As Boolean = True, <[In]()> Optional ByVal ConsideringParentsShear As Boolean = False)
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1416773991)> _
  Function TransformAgain() As <MarshalAs(UnmanagedType.Struct)> Object
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1416778561)> _
  Function TransformSequenceAgain() As <MarshalAs(UnmanagedType.Struct)> Object
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1416773961)> _
  Function TransformAgainIndividually() As <MarshalAs(UnmanagedType.Struct)> Object
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1416778569)> _
  Function TransformSequenceAgainIndividually() As <MarshalAs(UnmanagedType.Struct)> Object
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1095725945)> _
  Sub ApplyObjectStyle(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [Using] As ObjectStyle, <[In]()> Optional ByVal ClearingOverrides As Boolean = True, <[In]()> Optional ByVal ClearingOverridesThroughRootObjectStyle As Boolean = False)
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1702391924)> _
  Sub Export(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal Format As Object, <[In](), MarshalAs(UnmanagedType.BStr)> ByVal [To] As String, <[In](), [Optional](), DefaultParameterValue(False)> ByVal ShowingOptions As Boolean, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal [Using] As Object)
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1936026740)> _
  Sub [Select](<[In]()> Optional ByVal ExistingSelection As InDesign.idSelectionOptions = InDesign.idSelectionOptions.idReplaceWith)
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1768836194)> _
  Sub InsertLabel(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal Key As String, <[In](), MarshalAs(UnmanagedType.BStr)> ByVal Value As String)
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1702382690)> _
  Function ExtractLabel(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal Key As String) As <MarshalAs(UnmanagedType.BStr)> String
  <DispId(1883328371)> _
  ReadOnly Property AnchoredObjectSettings() As <MarshalAs(UnmanagedType.Interface)> InDesign.AnchoredObjectSetting
  <DispId(1954051954)> _
  ReadOnly Property TextWrapPreferences() As <MarshalAs(UnmanagedType.Interface)> InDesign.TextWrapPreference
  <DispId(1668183156)> _
  Property ContentType() As InDesign.idContentType
  <DispId(1482782830)> _
  ReadOnly Property AssociatedXMLElement() As <MarshalAs(UnmanagedType.Interface)> InDesign.XMLItem
  <DispId(2020622957)> _
  Property BlendMode() As InDesign.idBlendMode
  <DispId(2020622959)> _
  Property Opacity() As Double
  <DispId(2020622955)> _
  Property KnockoutGroup() As Boolean
  <DispId(2020622953)> _
  Property IsolateBlending() As Boolean
  <DispId(2020627309)> _
  Property ShadowMode() As InDesign.idShadowMode
  <DispId(2020627298)> _
  Property ShadowBlendMode() As InDesign.idBlendMode
  <DispId(2020627320)> _
  Property ShadowXOffset() As <MarshalAs(UnmanagedType.Struct)> Object
  <DispId(2020627321)> _
  Property ShadowYOffset() As <MarshalAs(UnmanagedType.Struct)> Object
  <DispId(2020627314)> _
  Property ShadowBlurRadius() As <MarshalAs(UnmanagedType.Struct)> Object
  <DispId(2020627299)> _
  Property ShadowColor() As <MarshalAs(UnmanagedType.Interface)> InDesign.Swatch
  <DispId(2020627311)> _
  Property ShadowOpacity() As Double
  <DispId(2020628077)> _
  Property FeatherMode() As InDesign.idFeatherMode
  <DispId(2020628087)> _
  Property FeatherWidth() As <MarshalAs(UnmanagedType.Struct)> Object
  <DispId(2020628067)> _
  Property FeatherCornerType() As InDesign.idFeatherCornerType
  <DispId(2020627315)> _
  Property ShadowSpread() As Double
  <DispId(2020627310)> _
  Property ShadowNoise() As Double
  <DispId(2020628078)> _
  Property FeatherNoise() As Double
  <DispId(1333162606)> _
  ReadOnly Property Overridden() As Boolean
  <DispId(1870033520)> _
  ReadOnly Property OverriddenMasterPageItem() As <MarshalAs(UnmanagedType.Struct)> Object
  <DispId(1734504036)> _
  Property GeometricBounds() As <MarshalAs(UnmanagedType.Struct)> Object
  <DispId(1986162276)> _
  Property VisibleBounds() As <MarshalAs(UnmanagedType.Struct)> Object
  <DispId(1718379372)> _
  Property FillColor() As <MarshalAs(UnmanagedType.Struct)> Object
  <DispId(1718185076)> _
  Property FillTint() As Double
  <DispId(1870033010)> _
  Property OverprintFill() As Boolean
  <DispId(1819178868)> _
  Property StrokeWeight() As <MarshalAs(UnmanagedType.Struct)> Object
  <DispId(1835627634)> _
  Property MiterLimit() As Double
  <DispId(1701733475)> _
  Property EndCap() As InDesign.idEndCap
  <DispId(1701733482)> _
  Property EndJoin() As InDesign.idEndJoin
  <DispId(1937011833)> _
  Property StrokeType() As <MarshalAs(UnmanagedType.Interface)> InDesign.StrokeStyle
  <DispId(1399021930)> _
  Property StrokeCornerAdjustment() As InDesign.idStrokeCornerAdjustment
  <DispId(1399087463)> _
  Property StrokeDashAndGap() As <MarshalAs(UnmanagedType.Struct)> Object
  <DispId(1819043182)> _
  Property LeftLineEnd() As InDesign.idArrowHead
  <DispId(1919706478)> _
  Property RightLineEnd() As InDesign.idArrowHead
  <DispId(1819173740)> _
  Property StrokeColor() As <MarshalAs(UnmanagedType.Struct)> Object
  <DispId(1818848884)> _
  Property StrokeTint() As Double
  <DispId(1885562214)> _
  Property CornerEffect() As InDesign.idCornerEffects
  <DispId(1885565540)> _
  Property CornerRadius() As Double
  <DispId(1885827956)> _
  Property GradientFillStart() As <MarshalAs(UnmanagedType.Struct)> Object
  <DispId(1885824620)> _
  Property GradientFillLength() As <MarshalAs(UnmanagedType.Struct)> Object
  <DispId(1885824609)> _
  Property GradientFillAngle() As Double
  <DispId(1885827955)> _
  Property GradientStrokeStart() As <MarshalAs(UnmanagedType.Struct)> Object
  <DispId(1885827948)> _
  Property GradientStrokeLength() As <MarshalAs(UnmanagedType.Struct)> Object
  <DispId(1885827937)> _
  Property GradientStrokeAngle() As Double
  <DispId(1936684656)> _
  Property OverprintStroke() As Boolean
  <DispId(1734438979)> _
  Property GapColor() As <MarshalAs(UnmanagedType.Interface)> InDesign.Swatch
  <DispId(1734438996)> _
  Property GapTint() As Double
  <DispId(1734438991)> _
  Property OverprintGap() As Boolean
  <DispId(1937011265)> _
  Property StrokeAlignment() As InDesign.idStrokeAlignment
  <DispId(1852797042)> _
  Property Nonprinting() As Boolean
  <DispId(1885957234)> _
  Property ItemLayer() As <MarshalAs(UnmanagedType.Interface)> InDesign.Layer
  <DispId(1886151531)> _
  Property Locked() As Boolean
  <DispId(1884046451)> _
  Property LocalDisplaySetting() As InDesign.idDisplaySettingOptions
  <DispId(1632659305)> _
  ReadOnly Property AllPageItems() As <MarshalAs(UnmanagedType.Interface)> InDesign.Objects
  <DispId(1632072294)> _
  ReadOnly Property AllGraphics() As <MarshalAs(UnmanagedType.Interface)> InDesign.Objects
  <DispId(1801547367)> _
  Property RotationAngle() As Double
  <DispId(1884514418)> _
  Property ShearAngle() As Double
  <DispId(1885895283)> _
  Property HorizontalScale() As Double
  <DispId(1886811251)> _
  Property VerticalScale() As Double
  <DispId(1096904295)> _
  Property AbsoluteRotationAngle() As Double
  <DispId(1098083191)> _
  Property AbsoluteShearAngle() As Double
  <DispId(1097366131)> _
  Property AbsoluteHorizontalScale() As Double
  <DispId(1098282099)> _
  Property AbsoluteVerticalScale() As Double
  <DispId(1634689651)> _
  Property AppliedObjectStyle() As <MarshalAs(UnmanagedType.Interface)> ObjectStyle
  <DispId(1229201440)> _
  ReadOnly Property Id() As Integer
  <DispId(1886675303)> _
  Property Label() As <MarshalAs(UnmanagedType.BStr)> String
  <DispId(1885434469)> _
  ReadOnly Property Parent() As <MarshalAs(UnmanagedType.Struct)> Object
  <DispId(1885955192)> _
  ReadOnly Property Index() As Integer
  <DispId(1886677107)> _
  ReadOnly Property Paths() As <MarshalAs(UnmanagedType.Interface)> InDesign.Paths
  <DispId(1399743603)> _
  ReadOnly Property Sounds() As <MarshalAs(UnmanagedType.Interface)> InDesign.Sounds
  <DispId(1414484083)> _
  ReadOnly Property TextPaths() As <MarshalAs(UnmanagedType.Interface)> InDesign.TextPaths
  <DispId(1299605875)> _
  ReadOnly Property Movies() As <MarshalAs(UnmanagedType.Interface)> InDesign.Movies
  <DispId(1885959283)> _
  ReadOnly Property PageItems() As <MarshalAs(UnmanagedType.Interface)> InDesign.PageItems
  <DispId(1870031987)> _
  ReadOnly Property Ovals() As <MarshalAs(UnmanagedType.Interface)> InDesign.Ovals
  <DispId(1919247219)> _
  ReadOnly Property Rectangles() As <MarshalAs(UnmanagedType.Interface)> InDesign.Rectangles
  <DispId(1818848883)> _
  ReadOnly Property GraphicLines() As <MarshalAs(UnmanagedType.Interface)> InDesign.GraphicLines
  <DispId(1954047603)> _
  ReadOnly Property TextFrames() As <MarshalAs(UnmanagedType.Interface)> InDesign.TextFrames
  <DispId(1198679667)> _
  ReadOnly Property Graphics() As <MarshalAs(UnmanagedType.Interface)> InDesign.Graphics
  <DispId(1768777587)> _
  ReadOnly Property Images() As <MarshalAs(UnmanagedType.Interface)> InDesign.Images
  <DispId(1162892147)> _
  ReadOnly Property EPSs() As <MarshalAs(UnmanagedType.Interface)> InDesign.EPSs
  <DispId(1464682099)> _
  ReadOnly Property WMFs() As <MarshalAs(UnmanagedType.Interface)> InDesign.WMFs
  <DispId(1346978675)> _
  ReadOnly Property PICTs() As <MarshalAs(UnmanagedType.Interface)> InDesign.PICTs
  <DispId(1346651763)> _
  ReadOnly Property PDFs() As <MarshalAs(UnmanagedType.Interface)> InDesign.PDFs
  <DispId(1885826675)> _
  ReadOnly Property Polygons() As <MarshalAs(UnmanagedType.Interface)> InDesign.Polygons
  <DispId(1735553139)> _
  ReadOnly Property Groups() As <MarshalAs(UnmanagedType.Interface)> InDesign.Groups
End Interface
End Namespace
