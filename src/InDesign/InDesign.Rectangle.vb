' Declares a COM dispatch interface through which .NET code drives a rectangle object that lives
' in an external automation server. No .NET class implements it, so instances only arrive as COM
' objects returned by other calls and then cast to this type. Every call is routed through
' IDispatch by the DispId on the member, so the numbers decide which server member runs, and the
' member names do not. Values typed Object travel as VARIANTs, strings as BSTRs, and other
' interface types as COM interface pointers. Because it inherits SplineItem and GraphicContainers,
' a Rectangle can be passed wherever either of those is expected.
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

Namespace InDesign

''' <summary>
''' ComImport marks the type as an existing COM interface, and the Guid is the identity a cast asks
''' the COM object for. Changing the Guid makes casts of server objects to Rectangle fail.
''' InterfaceIsIDispatch makes members late-bound through IDispatch::Invoke instead of vtable slots,
''' so member order here does not matter, but each DispId must match the server's.
''' </summary>
<ComImport(), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), Guid("7761757A-D3DE-11D1-AAA6-00C04FA349C7")>
Public Interface Rectangle
    Inherits SplineItem, GraphicContainers

    ''' <summary>
    ''' Every method below carries the same MethodImpl flags and its own DispId. A method added by
    ''' copying one of these must keep both, because a DispId reused by mistake silently invokes a
    ''' different server member. Store sends a Library interface pointer and receives an Asset
    ''' interface pointer.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1937010546)>
    Function Store(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [Using] As Library) As <MarshalAs(UnmanagedType.Interface)> Asset

    ''' <summary>
    ''' PlaceXML and Markup both take one XMLElement interface pointer and return nothing. Any
    ''' effect can only be observed afterwards through other members of this interface.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1483762787)>
    Sub PlaceXML(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [Using] As XMLElement)

    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1483565941)>
    Sub Markup(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [Using] As XMLElement)

    ''' <summary>
    ''' FileName is marshalled as a BSTR, and ShowingOptions is False when omitted. The result is an
    ''' untyped VARIANT, so check its runtime type before casting it.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1886151011)>
    Function Place(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal FileName As String, <[In]()> Optional ByVal ShowingOptions As Boolean = False) As <MarshalAs(UnmanagedType.Struct)> Object

    ''' <summary>
    ''' Override takes a Page interface pointer and hands back an untyped VARIANT. RemoveOverride
    ''' and Detach, which follow, take no arguments and return nothing.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1870033522)>
    Function Override(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal DestinationPage As Page) As <MarshalAs(UnmanagedType.Struct)> Object

    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1919774582)>
    Sub RemoveOverride()

    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1685349224)>
    Sub Detach()

    ''' <summary>
    ''' BringToFront, SendToBack, BringForward and SendBackward share one shape: no arguments and no
    ''' result. A caller that needs to know the resulting order must read it back from the server
    ''' separately.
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
    ''' MakeCompoundPath and the five combining operations below it each take an Objects collection
    ''' and return a single PageItem interface. The concrete type of that result is known only at
    ''' run time, so test it with TryCast before treating it as a Rectangle.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1296257096)>
    Function MakeCompoundPath(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [With] As Objects) As <MarshalAs(UnmanagedType.Interface)> PageItem

    ''' <summary>
    ''' ReleaseCompoundPath has the opposite shape to the calls around it: it takes no input and
    ''' returns an Objects collection.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1380143176)>
    Function ReleaseCompoundPath() As <MarshalAs(UnmanagedType.Interface)> Objects

    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1230196808)>
    Function IntersectPath(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [With] As Objects) As <MarshalAs(UnmanagedType.Interface)> PageItem

    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1431195720)>
    Function AddPath(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [With] As Objects) As <MarshalAs(UnmanagedType.Interface)> PageItem

    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1145458760)>
    Function SubtractPath(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [With] As Objects) As <MarshalAs(UnmanagedType.Interface)> PageItem

    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1380208712)>
    Function MinusBack(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [With] As Objects) As <MarshalAs(UnmanagedType.Interface)> PageItem

    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1481592904)>
    Function ExcludeOverlapPath(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [With] As Objects) As <MarshalAs(UnmanagedType.Interface)> PageItem

    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1684368495)>
    Sub Delete()

    ''' <summary>
    ''' Fit takes one idFitOptions enum value, which crosses to the server as its underlying
    ''' integer.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1718187107)>
    Sub Fit(<[In]()> ByVal Given As idFitOptions)

    ''' <summary>
    ''' Around is Optional with no default. When a VB caller omits it, the compiler passes
    ''' Missing.Value, which reaches the server as a VARIANT flagged as a missing parameter.
    ''' TransformingContent is True unless stated otherwise.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1718380912)>
    Sub FlipItem(<[In]()> ByVal Given As idFlipItemOptions, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Around As Object, <[In]()> Optional ByVal TransformingContent As Boolean = True)

    ''' <summary>
    ''' By is an optional VARIANT. Omitting it sends a missing-parameter VARIANT, and the call still
    ''' returns a PageItem interface.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1685418085)>
    Function Duplicate(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal By As Object) As <MarshalAs(UnmanagedType.Interface)> PageItem

    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1920493165)>
    Sub ResetScaling()

    ''' <summary>
    ''' To and By are both optional VARIANTs, so a call normally supplies only one. Use named
    ''' arguments such as Move(By:=offset), because passing Nothing for To sends an empty VARIANT
    ''' rather than a missing one.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1836021349)>
    Sub Move(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal [To] As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal By As Object, <[In]()> Optional ByVal TransformingContent As Boolean = True)

    ''' <summary>
    ''' Only By is required. For example, Rotate(90) sends By = 90, Around as missing,
    ''' ConsideringCurrentRotation = False, TransformingContent = True and
    ''' ConsideringParentsRotation = False.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1801745012)>
    Sub Rotate(<[In]()> ByVal By As Double, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Around As Object, <[In]()> Optional ByVal ConsideringCurrentRotation As Boolean = False, <[In]()> Optional ByVal TransformingContent As Boolean = True, <[In]()> Optional ByVal ConsideringParentsRotation As Boolean = False)

    ''' <summary>
    ''' Here HorizontalScale and VerticalScale are VARIANT parameters, whereas the properties of the
    ''' same names further down are Doubles. Do not assume the two accept the same kinds of values.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1935892844)>
    Sub Resize(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal HorizontalScale As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal VerticalScale As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Around As Object, <[In]()> Optional ByVal ConsideringCurrentScale As Boolean = False, <[In]()> Optional ByVal TransformingContent As Boolean = True, <[In]()> Optional ByVal ConsideringParentsScale As Boolean = False)

    ''' <summary>
    ''' Shear mirrors Rotate, with one addition: ShearAxisAngle, which is 0 when omitted. Both
    ''' Considering flags default to False and TransformingContent defaults to True.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1399350642)>
    Sub Shear(<[In]()> ByVal By As Double, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Around As Object, <[In]()> Optional ByVal ShearAxisAngle As Double = 0, <[In]()> Optional ByVal ConsideringCurrentShear As Boolean = False, <[In]()> Optional ByVal TransformingContent As Boolean = True, <[In]()> Optional ByVal ConsideringParentsShear As Boolean = False)

    ''' <summary>
    ''' TransformAgain and the three variants after it take no arguments and return VARIANTs. Their
    ''' DispIds differ only in the last few digits (1416773991 against 1416773961, for example), so
    ''' copy them with care.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1416773991)>
    Function TransformAgain() As <MarshalAs(UnmanagedType.Struct)> Object

    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1416778561)>
    Function TransformSequenceAgain() As <MarshalAs(UnmanagedType.Struct)> Object

    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1416773961)>
    Function TransformAgainIndividually() As <MarshalAs(UnmanagedType.Struct)> Object

    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1416778569)>
    Function TransformSequenceAgainIndividually() As <MarshalAs(UnmanagedType.Struct)> Object

    ''' <summary>
    ''' Omitting both optional flags sends ClearingOverrides = True and
    ''' ClearingOverridesThroughRootObjectStyle = False along with the ObjectStyle interface
    ''' pointer.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1095725945)>
    Sub ApplyObjectStyle(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [Using] As ObjectStyle, <[In]()> Optional ByVal ClearingOverrides As Boolean = True, <[In]()> Optional ByVal ClearingOverridesThroughRootObjectStyle As Boolean = False)

    ''' <summary>
    ''' Format is a VARIANT rather than an enum, and To is a BSTR. ShowingOptions uses Optional with
    ''' DefaultParameterValue(False), which behaves like Optional = False. Using is an optional
    ''' VARIANT that is sent as missing when left out.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1702391924)>
    Sub Export(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal Format As Object, <[In](), MarshalAs(UnmanagedType.BStr)> ByVal [To] As String, <[In](), [Optional](), DefaultParameterValue(False)> ByVal ShowingOptions As Boolean, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal [Using] As Object)

    ''' <summary>
    ''' Select is bracketed because it is a VB keyword. Omitting the argument sends
    ''' idSelectionOptions.idReplaceWith.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1936026740)>
    Sub [Select](<[In]()> Optional ByVal ExistingSelection As idSelectionOptions = idSelectionOptions.idReplaceWith)

    ''' <summary>
    ''' InsertLabel sends a key and a value, both as BSTRs. ExtractLabel sends a key and returns a
    ''' BSTR that the runtime converts to a .NET String.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1768836194)>
    Sub InsertLabel(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal Key As String, <[In](), MarshalAs(UnmanagedType.BStr)> ByVal Value As String)

    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1702382690)>
    Function ExtractLabel(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal Key As String) As <MarshalAs(UnmanagedType.BStr)> String

    ''' <summary>
    ''' Properties carry only a DispId, without MethodImpl. A ReadOnly property exposes only a
    ''' getter, so code that assigns to one will not compile.
    ''' </summary>
    <DispId(1883328371)> ReadOnly Property AnchoredObjectSettings() As <MarshalAs(UnmanagedType.Interface)> AnchoredObjectSetting

    <DispId(1954051954)> ReadOnly Property TextWrapPreferences() As <MarshalAs(UnmanagedType.Interface)> TextWrapPreference

    ''' <summary>
    ''' ContentType is a read/write enum property; reads and writes both go through the same DispId.
    ''' </summary>
    <DispId(1668183156)> Property ContentType() As idContentType

    <DispId(1482782830)> ReadOnly Property AssociatedXMLElement() As <MarshalAs(UnmanagedType.Interface)> XMLItem

    ''' <summary>
    ''' BlendMode and the transparency, shadow and feather properties that follow mix enum, Double,
    ''' Boolean, VARIANT and Swatch types. Check each declaration before assigning a value.
    ''' </summary>
    <DispId(2020622957)> Property BlendMode() As idBlendMode

    <DispId(2020622959)> Property Opacity() As Double

    <DispId(2020622955)> Property KnockoutGroup() As Boolean

    <DispId(2020622953)> Property IsolateBlending() As Boolean

    <DispId(2020627309)> Property ShadowMode() As idShadowMode

    <DispId(2020627298)> Property ShadowBlendMode() As idBlendMode

    ''' <summary>
    ''' ShadowXOffset, ShadowYOffset and ShadowBlurRadius are VARIANTs, so a read returns an Object
    ''' that must be converted before arithmetic.
    ''' </summary>
    <DispId(2020627320)> Property ShadowXOffset() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(2020627321)> Property ShadowYOffset() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(2020627314)> Property ShadowBlurRadius() As <MarshalAs(UnmanagedType.Struct)> Object

    ''' <summary>
    ''' ShadowColor is typed as a Swatch interface. By contrast, FillColor and StrokeColor further
    ''' down are untyped VARIANTs and can hold whatever the server accepts.
    ''' </summary>
    <DispId(2020627299)> Property ShadowColor() As <MarshalAs(UnmanagedType.Interface)> Swatch

    <DispId(2020627311)> Property ShadowOpacity() As Double

    <DispId(2020628077)> Property FeatherMode() As idFeatherMode

    <DispId(2020628087)> Property FeatherWidth() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(2020628067)> Property FeatherCornerType() As idFeatherCornerType

    <DispId(2020627315)> Property ShadowSpread() As Double

    <DispId(2020627310)> Property ShadowNoise() As Double

    <DispId(2020628078)> Property FeatherNoise() As Double

    ''' <summary>
    ''' Overridden is a read-only Boolean. OverriddenMasterPageItem, which follows, is a read-only
    ''' VARIANT whose runtime type must be tested.
    ''' </summary>
    <DispId(1333162606)> ReadOnly Property Overridden() As Boolean

    <DispId(1870033520)> ReadOnly Property OverriddenMasterPageItem() As <MarshalAs(UnmanagedType.Struct)> Object

    ''' <summary>
    ''' GeometricBounds and VisibleBounds are untyped VARIANTs. Reads return an Object that the
    ''' caller converts, and writes pass through whatever Object the caller builds unchanged.
    ''' </summary>
    <DispId(1734504036)> Property GeometricBounds() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1986162276)> Property VisibleBounds() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1718379372)> Property FillColor() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1718185076)> Property FillTint() As Double

    <DispId(1870033010)> Property OverprintFill() As Boolean

    ''' <summary>
    ''' StrokeWeight is a VARIANT, while MiterLimit, which follows, is a plain Double.
    ''' </summary>
    <DispId(1819178868)> Property StrokeWeight() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1835627634)> Property MiterLimit() As Double

    <DispId(1701733475)> Property EndCap() As idEndCap

    <DispId(1701733482)> Property EndJoin() As idEndJoin

    ''' <summary>
    ''' StrokeType takes and returns a StrokeStyle interface pointer, not a name or an enum.
    ''' </summary>
    <DispId(1937011833)> Property StrokeType() As <MarshalAs(UnmanagedType.Interface)> StrokeStyle

    <DispId(1399021930)> Property StrokeCornerAdjustment() As idStrokeCornerAdjustment

    ''' <summary>
    ''' StrokeDashAndGap is an untyped VARIANT, so its shape is determined by the server rather than
    ''' by this declaration.
    ''' </summary>
    <DispId(1399087463)> Property StrokeDashAndGap() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1819043182)> Property LeftLineEnd() As idArrowHead

    <DispId(1919706478)> Property RightLineEnd() As idArrowHead

    <DispId(1819173740)> Property StrokeColor() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1818848884)> Property StrokeTint() As Double

    <DispId(1885562214)> Property CornerEffect() As idCornerEffects

    <DispId(1885565540)> Property CornerRadius() As Double

    <DispId(1885827956)> Property GradientFillStart() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1885824620)> Property GradientFillLength() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1885824609)> Property GradientFillAngle() As Double

    <DispId(1885827955)> Property GradientStrokeStart() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1885827948)> Property GradientStrokeLength() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1885827937)> Property GradientStrokeAngle() As Double

    <DispId(1936684656)> Property OverprintStroke() As Boolean

    ''' <summary>
    ''' GapColor is a Swatch interface, like ShadowColor. GapTint and OverprintGap, which follow,
    ''' are a Double and a Boolean.
    ''' </summary>
    <DispId(1734438979)> Property GapColor() As <MarshalAs(UnmanagedType.Interface)> Swatch

    <DispId(1734438996)> Property GapTint() As Double

    <DispId(1734438991)> Property OverprintGap() As Boolean

    <DispId(1937011265)> Property StrokeAlignment() As idStrokeAlignment

    <DispId(1852797042)> Property Nonprinting() As Boolean

    ''' <summary>
    ''' Setting ItemLayer passes a Layer COM interface pointer to the server.
    ''' </summary>
    <DispId(1885957234)> Property ItemLayer() As <MarshalAs(UnmanagedType.Interface)> Layer

    <DispId(1886151531)> Property Locked() As Boolean

    <DispId(1884046451)> Property LocalDisplaySetting() As idDisplaySettingOptions

    ''' <summary>
    ''' AllPageItems and AllGraphics return the untyped Objects collection, unlike the typed
    ''' collection properties at the end of the interface.
    ''' </summary>
    <DispId(1632659305)> ReadOnly Property AllPageItems() As <MarshalAs(UnmanagedType.Interface)> Objects

    <DispId(1632072294)> ReadOnly Property AllGraphics() As <MarshalAs(UnmanagedType.Interface)> Objects

    ''' <summary>
    ''' The relative properties (RotationAngle, ShearAngle, HorizontalScale, VerticalScale) and the
    ''' Absolute properties are separate members with distinct DispIds, each read and written on its
    ''' own.
    ''' </summary>
    <DispId(1801547367)> Property RotationAngle() As Double

    <DispId(1884514418)> Property ShearAngle() As Double

    <DispId(1885895283)> Property HorizontalScale() As Double

    <DispId(1886811251)> Property VerticalScale() As Double

    <DispId(1096904295)> Property AbsoluteRotationAngle() As Double

    <DispId(1098083191)> Property AbsoluteShearAngle() As Double

    <DispId(1097366131)> Property AbsoluteHorizontalScale() As Double

    <DispId(1098282099)> Property AbsoluteVerticalScale() As Double

    <DispId(1634689651)> Property AppliedObjectStyle() As <MarshalAs(UnmanagedType.Interface)> ObjectStyle

    ''' <summary>
    ''' Id and Index are both read-only Integers, exposed only through getters.
    ''' </summary>
    <DispId(1229201440)> ReadOnly Property Id() As Integer

    ''' <summary>
    ''' Label is a read/write BSTR property. It is a separate member from InsertLabel and
    ''' ExtractLabel.
    ''' </summary>
    <DispId(1886675303)> Property Label() As <MarshalAs(UnmanagedType.BStr)> String

    ''' <summary>
    ''' Parent is a read-only VARIANT, so test its runtime type before casting it to a specific
    ''' interface.
    ''' </summary>
    <DispId(1885434469)> ReadOnly Property Parent() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1885955192)> ReadOnly Property Index() As Integer

    ''' <summary>
    ''' Enumerates the Paths in the object.
    ''' </summary>
    <DispId(1886677107)> ReadOnly Property Paths() As <MarshalAs(UnmanagedType.Interface)> Paths

    ''' <summary>
    ''' Enumerates the Sounds in the object.
    ''' </summary>
    <DispId(1399743603)> ReadOnly Property Sounds() As <MarshalAs(UnmanagedType.Interface)> Sounds

    ''' <summary>
    ''' Enumerates the TextPaths in the object.
    ''' </summary>
    <DispId(1414484083)> ReadOnly Property TextPaths() As <MarshalAs(UnmanagedType.Interface)> TextPaths

    ''' <summary>
    ''' Enumerates the Movies in the object.
    ''' </summary>
    <DispId(1299605875)> ReadOnly Property Movies() As <MarshalAs(UnmanagedType.Interface)> Movies

    ''' <summary>
    ''' Enumerates the PageItems in the object.
    ''' </summary>
    <DispId(1885959283)> ReadOnly Property PageItems() As <MarshalAs(UnmanagedType.Interface)> PageItems

    ''' <summary>
    ''' Enumerates the Ovals in the object.
    ''' </summary>
    <DispId(1870031987)> ReadOnly Property Ovals() As <MarshalAs(UnmanagedType.Interface)> Ovals

    ''' <summary>
    ''' Enumerates the Rectangles in the object.
    ''' </summary>
    <DispId(1919247219)> ReadOnly Property Rectangles() As <MarshalAs(UnmanagedType.Interface)> Rectangles

    ''' <summary>
    ''' Enumerates the GraphicLines in the object.
    ''' </summary>
    <DispId(1818848883)> ReadOnly Property GraphicLines() As <MarshalAs(UnmanagedType.Interface)> GraphicLines

    ''' <summary>
    ''' Enumerates the TextFrames in the object.
    ''' </summary>
    <DispId(1954047603)> ReadOnly Property TextFrames() As <MarshalAs(UnmanagedType.Interface)> TextFrames

    ''' <summary>
    ''' Enumerates the Graphics in the object.
    ''' </summary>
    <DispId(1198679667)> ReadOnly Property Graphics() As <MarshalAs(UnmanagedType.Interface)> Graphics

    ''' <summary>
    ''' Enumerates the Images in the object.
    ''' </summary>
    <DispId(1768777587)> ReadOnly Property Images() As <MarshalAs(UnmanagedType.Interface)> Images

    ''' <summary>
    ''' Enumerates the EPSs in the object.
    ''' </summary>
    <DispId(1162892147)> ReadOnly Property EPSs() As <MarshalAs(UnmanagedType.Interface)> EPSs

    ''' <summary>
    ''' Enumerates the WMFs in the object.
    ''' </summary>
    <DispId(1464682099)> ReadOnly Property WMFs() As <MarshalAs(UnmanagedType.Interface)> WMFs

    ''' <summary>
    ''' Enumerates the PICTs in the object.
    ''' </summary>
    <DispId(1346978675)> ReadOnly Property PICTs() As <MarshalAs(UnmanagedType.Interface)> PICTs

    ''' <summary>
    ''' Enumerates the PDFs in the object.
    ''' </summary>
    <DispId(1346651763)> ReadOnly Property PDFs() As <MarshalAs(UnmanagedType.Interface)> PDFs

    ''' <summary>
    ''' Enumerates the Polygons in the object.
    ''' </summary>
    <DispId(1885826675)> ReadOnly Property Polygons() As <MarshalAs(UnmanagedType.Interface)> Polygons

    ''' <summary>
    ''' Enumerates the Groups in the object.
    ''' </summary>
    <DispId(1735553139)> ReadOnly Property Groups() As <MarshalAs(UnmanagedType.Interface)> Groups

End Interface

End Namespace
