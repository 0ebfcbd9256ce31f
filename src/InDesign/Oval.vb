Option Strict Off
Option Explicit On

Imports System
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

Namespace InDesign
''' <summary>
''' The interface is dispatch-only, so every call goes through IDispatch by DispId. Member names and
''' their order here do not reach the application, but each DispId and this Guid must stay exactly
''' as they are. A changed DispId calls a different member or fails at run time, not at compile
''' time.
''' </summary>
<ComImport(), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), Guid("77617578-D3DE-11D1-AAA6-00C04FA349C7")> _
Public Interface Oval
    ''' <summary>
    ''' [Using] is bracketed because Using is a Visual Basic keyword, so a caller naming the
    ''' argument writes [Using]:= and not Using:=. The Library argument and the Asset result are
    ''' both interface types, so a wrong object is caught only when the call runs.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1937010546)> _
    Function Store(ByVal [Using] As Library) As Asset
    ''' <summary>
    ''' PlaceXML and Markup take the same XMLElement argument and return nothing.
    ''' AssociatedXMLElement is the read-only XML property on this interface.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1483762787)> _
    Sub PlaceXML(ByVal [Using] As XMLElement)
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1483565941)> _
    Sub Markup(ByVal [Using] As XMLElement)
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1886151011)> _
    Function Place(ByVal FileName As String, Optional ByVal ShowingOptions As Boolean = False) As Object
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1870033522)> _
    Function Override(ByVal DestinationPage As Page) As Object
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1919774582)> _
    Sub RemoveOverride()
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1685349224)> _
    Sub Detach()
    ''' <summary>
    ''' The four stacking calls take no arguments and return nothing, so any change to the stacking
    ''' order has to be read back through Index afterwards.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1651795570)> _
    Sub BringToFront()
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1936613995)> _
    Sub SendToBack()
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1651664498)> _
    Sub BringForward()
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1936614007)> _
    Sub SendBackward()
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1296257096)> _
    Function MakeCompoundPath(ByVal [With] As Objects) As PageItem
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1380143176)> _
    Function ReleaseCompoundPath() As Objects
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1230196808)> _
    Function IntersectPath(ByVal [With] As Objects) As PageItem
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1431195720)> _
    Function AddPath(ByVal [With] As Objects) As PageItem
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1145458760)> _
    Function SubtractPath(ByVal [With] As Objects) As PageItem
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1380208712)> _
    Function MinusBack(ByVal [With] As Objects) As PageItem
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1481592904)> _
    Function ExcludeOverlapPath(ByVal [With] As Objects) As PageItem
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1684368495)> _
    Sub Delete()
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1718187107)> _
    Sub Fit(ByVal Given As idFitOptions)
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1718380912)> _
    Sub FlipItem(ByVal Given As idFlipItemOptions, <[Optional]()> ByVal Around As Object, Optional ByVal TransformingContent As Boolean = True)
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1685418085)> _
    Function Duplicate(<[Optional]()> ByVal By As Object) As PageItem
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1920493165)> _
    Sub ResetScaling()
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1836021349)> _
    Sub Move(<[Optional]()> ByVal [To] As Object, <[Optional]()> ByVal By As Object, Optional ByVal TransformingContent As Boolean = True)
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1801745012)> _
    Sub Rotate(ByVal By As Double, <[Optional]()> ByVal Around As Object, Optional ByVal ConsideringCurrentRotation As Boolean = False, Optional ByVal TransformingContent As Boolean = True, Optional ByVal ConsideringParentsRotation As Boolean = False)
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1935892844)> _
    Sub Resize(<[Optional]()> ByVal HorizontalScale As Object, <[Optional]()> ByVal VerticalScale As Object, <[Optional]()> ByVal Around As Object, Optional ByVal ConsideringCurrentScale As Boolean = False, Optional ByVal TransformingContent As Boolean = True, Optional ByVal ConsideringParentsScale As Boolean = False)
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1399350642)> _
    Sub Shear(ByVal By As Double, <[Optional]()> ByVal Around As Object, Optional ByVal ShearAxisAngle As Double = 0, Optional ByVal ConsideringCurrentShear As Boolean = False, Optional ByVal TransformingContent As Boolean = True, Optional ByVal ConsideringParentsShear As Boolean = False)
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1416773991)> _
    Function TransformAgain() As Object
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1416778561)> _
    Function TransformSequenceAgain() As Object
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1416773961)> _
    Function TransformAgainIndividually() As Object
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1416778569)> _
    Function TransformSequenceAgainIndividually() As Object
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1095725945)> _
    Sub ApplyObjectStyle(ByVal [Using] As ObjectStyle, Optional ByVal ClearingOverrides As Boolean = True, Optional ByVal ClearingOverridesThroughRootObjectStyle As Boolean = False)
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1702391924)> _
    Sub Export(ByVal Format As Object, ByVal [To] As String, <[Optional](), DefaultParameterValue(False)> ByVal ShowingOptions As Boolean, <[Optional]()> ByVal [Using] As Object)
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1936026740)> _
    Sub [Select](Optional ByVal ExistingSelection As idSelectionOptions = idSelectionOptions.idReplaceWith)
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1768836194)> _
    Sub InsertLabel(ByVal Key As String, ByVal Value As String)
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1702382690)> _
    Function ExtractLabel(ByVal Key As String) As String
    ''' <summary>
    ''' Properties carry only a DispId. A read-only property has no setter, so assigning to it does
    ''' not compile.
    ''' </summary>
    <DispId(1883328371)> ReadOnly Property AnchoredObjectSettings() As AnchoredObjectSetting
    <DispId(1954051954)> ReadOnly Property TextWrapPreferences() As TextWrapPreference
    ''' <summary>
    ''' ContentType has a setter, unlike the two settings properties above it, so it can be assigned
    ''' an idContentType value.
    ''' </summary>
    <DispId(1668183156)> Property ContentType() As idContentType
    <DispId(1482782830)> ReadOnly Property AssociatedXMLElement() As XMLItem
    ''' <summary>
    ''' BlendMode and ShadowBlendMode share the idBlendMode type, so either accepts the same set of
    ''' values.
    ''' </summary>
    <DispId(2020622957)> Property BlendMode() As idBlendMode
    ''' <summary>
    ''' Opacity and the other Double properties have no range enforced here, so an out-of-range
    ''' value fails only when the application receives it.
    ''' </summary>
    <DispId(2020622959)> Property Opacity() As Double
    <DispId(2020622955)> Property KnockoutGroup() As Boolean
    <DispId(2020622953)> Property IsolateBlending() As Boolean
    <DispId(2020627309)> Property ShadowMode() As idShadowMode
    <DispId(2020627298)> Property ShadowBlendMode() As idBlendMode
    ''' <summary>
    ''' Offsets are Object so that either a number or another value the application accepts can be
    ''' assigned. Nothing here validates the value.
    ''' </summary>
    <DispId(2020627320)> Property ShadowXOffset() As Object
    <DispId(2020627321)> Property ShadowYOffset() As Object
    <DispId(2020627314)> Property ShadowBlurRadius() As Object
    ''' <summary>
    ''' ShadowColor is typed Swatch, while FillColor and StrokeColor are Object. Only the latter two
    ''' accept a non-Swatch value at compile time.
    ''' </summary>
    <DispId(2020627299)> Property ShadowColor() As Swatch
    <DispId(2020627311)> Property ShadowOpacity() As Double
    <DispId(2020628077)> Property FeatherMode() As idFeatherMode
    ''' <summary>
    ''' FeatherWidth is Object, like the shadow offsets, while FeatherNoise and the shadow spread
    ''' and noise are Double.
    ''' </summary>
    <DispId(2020628087)> Property FeatherWidth() As Object
    <DispId(2020628067)> Property FeatherCornerType() As idFeatherCornerType
    <DispId(2020627315)> Property ShadowSpread() As Double
    <DispId(2020627310)> Property ShadowNoise() As Double
    <DispId(2020628078)> Property FeatherNoise() As Double
    ''' <summary>
    ''' Both override properties are read-only. OverriddenMasterPageItem is Object, so a caller must
    ''' test its runtime type.
    ''' </summary>
    <DispId(1333162606)> ReadOnly Property Overridden() As Boolean
    <DispId(1870033520)> ReadOnly Property OverriddenMasterPageItem() As Object
    ''' <summary>
    ''' Bounds are typed Object and marshal as a VARIANT, so the element count and units are not
    ''' checked on assignment.
    ''' </summary>
    <DispId(1734504036)> Property GeometricBounds() As Object
    ''' <summary>
    ''' VisibleBounds is also Object and marshals as a VARIANT, like GeometricBounds.
    ''' </summary>
    <DispId(1986162276)> Property VisibleBounds() As Object
    ''' <summary>
    ''' FillColor is Object, so assigning it does not go through the Swatch type used by GapColor.
    ''' </summary>
    <DispId(1718379372)> Property FillColor() As Object
    <DispId(1718185076)> Property FillTint() As Double
    <DispId(1870033010)> Property OverprintFill() As Boolean
    ''' <summary>
    ''' StrokeWeight is Object, so a number or another value the application accepts compiles.
    ''' </summary>
    <DispId(1819178868)> Property StrokeWeight() As Object
    <DispId(1835627634)> Property MiterLimit() As Double
    <DispId(1701733475)> Property EndCap() As idEndCap
    <DispId(1701733482)> Property EndJoin() As idEndJoin
    <DispId(1937011833)> Property StrokeType() As StrokeStyle
    <DispId(1399021930)> Property StrokeCornerAdjustment() As idStrokeCornerAdjustment
    ''' <summary>
    ''' StrokeDashAndGap is Object, so an array or any other value compiles, and its element count
    ''' is not checked here.
    ''' </summary>
    <DispId(1399087463)> Property StrokeDashAndGap() As Object
    <DispId(1819043182)> Property LeftLineEnd() As idArrowHead
    <DispId(1919706478)> Property RightLineEnd() As idArrowHead
    <DispId(1819173740)> Property StrokeColor() As Object
    <DispId(1818848884)> Property StrokeTint() As Double
    <DispId(1885562214)> Property CornerEffect() As idCornerEffects
    <DispId(1885565540)> Property CornerRadius() As Double
    ''' <summary>
    ''' Gradient start and length properties are Object, while the angle properties are Double.
    ''' </summary>
    <DispId(1885827956)> Property GradientFillStart() As Object
    <DispId(1885824620)> Property GradientFillLength() As Object
    <DispId(1885824609)> Property GradientFillAngle() As Double
    <DispId(1885827955)> Property GradientStrokeStart() As Object
    <DispId(1885827948)> Property GradientStrokeLength() As Object
    <DispId(1885827937)> Property GradientStrokeAngle() As Double
    <DispId(1936684656)> Property OverprintStroke() As Boolean
    <DispId(1734438979)> Property GapColor() As Swatch
    <DispId(1734438996)> Property GapTint() As Double
    <DispId(1734438991)> Property OverprintGap() As Boolean
    <DispId(1937011265)> Property StrokeAlignment() As idStrokeAlignment
    <DispId(1852797042)> Property Nonprinting() As Boolean
    ''' <summary>
    ''' ItemLayer has a setter, so assigning another Layer is allowed by this interface.
    ''' </summary>
    <DispId(1885957234)> Property ItemLayer() As Layer
    <DispId(1886151531)> Property Locked() As Boolean
    <DispId(1884046451)> Property LocalDisplaySetting() As idDisplaySettingOptions
    ''' <summary>
    ''' AllPageItems and AllGraphics are read-only and typed as the generic Objects collection.
    ''' </summary>
    <DispId(1632659305)> ReadOnly Property AllPageItems() As Objects
    <DispId(1632072294)> ReadOnly Property AllGraphics() As Objects
    ''' <summary>
    ''' The relative properties and the Absolute ones that follow are all settable Doubles, with no
    ''' link between them expressed here.
    ''' </summary>
    <DispId(1801547367)> Property RotationAngle() As Double
    <DispId(1884514418)> Property ShearAngle() As Double
    <DispId(1885895283)> Property HorizontalScale() As Double
    <DispId(1886811251)> Property VerticalScale() As Double
    <DispId(1096904295)> Property AbsoluteRotationAngle() As Double
    <DispId(1098083191)> Property AbsoluteShearAngle() As Double
    <DispId(1097366131)> Property AbsoluteHorizontalScale() As Double
    <DispId(1098282099)> Property AbsoluteVerticalScale() As Double
    <DispId(1634689651)> Property AppliedObjectStyle() As ObjectStyle
    ''' <summary>
    ''' Id is read-only and is assigned by the application. Index can change as items are reordered
    ''' by BringToFront, SendToBack and similar calls.
    ''' </summary>
    <DispId(1229201440)> ReadOnly Property Id() As Integer
    ''' <summary>
    ''' Label is a settable string, separate from the keyed InsertLabel and ExtractLabel calls
    ''' above.
    ''' </summary>
    <DispId(1886675303)> Property Label() As String
    ''' <summary>
    ''' Parent is read-only and typed Object, so callers must check what it holds before using it.
    ''' </summary>
    <DispId(1885434469)> ReadOnly Property Parent() As Object
    <DispId(1885955192)> ReadOnly Property Index() As Integer
    ''' <summary>
    ''' Paths and the collection properties below are read-only, each typed to its own collection
    ''' interface. The collections are reached through these getters and cannot be replaced by
    ''' assignment.
    ''' </summary>
    <DispId(1886677107)> ReadOnly Property Paths() As Paths
    <DispId(1399743603)> ReadOnly Property Sounds() As Sounds
    <DispId(1414484083)> ReadOnly Property TextPaths() As TextPaths
    <DispId(1299605875)> ReadOnly Property Movies() As Movies
    <DispId(1885959283)> ReadOnly Property PageItems() As PageItems
    ''' <summary>
    ''' Ovals returns the collection type that holds Oval items, from within an Oval.
    ''' </summary>
    <DispId(1870031987)> ReadOnly Property Ovals() As Ovals
    <DispId(1919247219)> ReadOnly Property Rectangles() As Rectangles
    <DispId(1818848883)> ReadOnly Property GraphicLines() As GraphicLines
    <DispId(1954047603)> ReadOnly Property TextFrames() As TextFrames
    <DispId(1198679667)> ReadOnly Property Graphics() As Graphics
    <DispId(1768777587)> ReadOnly Property Images() As Images
    <DispId(1162892147)> ReadOnly Property EPSs() As EPSs
    <DispId(1464682099)> ReadOnly Property WMFs() As WMFs
    <DispId(1346978675)> ReadOnly Property PICTs() As PICTs
    <DispId(1346651763)> ReadOnly Property PDFs() As PDFs
    <DispId(1885826675)> ReadOnly Property Polygons() As Polygons
    ''' <summary>
    ''' Groups is the last member, and its DispId, like every other, must stay unchanged.
    ''' </summary>
    <DispId(1735553139)> ReadOnly Property Groups() As Groups
End Interface
End Namespace
