' Declares the managed view of a COM automation page-item object, so .NET code can call its
' methods and read or write its properties through a runtime-callable wrapper. The interface is
' marked dispatch-only, so every call goes through IDispatch by the DispId on each member rather
' than by slot position. Member order is therefore free, but each DispId must match what the
' server expects. Arguments and results cross as BSTR strings, interface pointers or VARIANTs, as
' each MarshalAs attribute states. Members inherited from the four base interfaces are dispatched
' the same way.
Imports System.Runtime.InteropServices

Namespace InDesign
''' <summary>
''' ComImport with this Guid marks the type as defined by the COM server, so it is never implemented
''' in .NET. Instances come only from server objects wrapped at runtime, and casting such a wrapper
''' to this interface queries the server for this Guid, so the Guid must stay exactly as it is.
''' </summary>
<Guid("D7D2C130-D321-11D1-AAA2-00C04FA349C7"), ComImport(), _
    InterfaceType(ComInterfaceType.InterfaceIsIDispatch)> _
Public Interface PageItem
    Inherits Formatable, XMLContent, Transformable, Positionables

#Region " Methods "
    ''' <summary>
    ''' Bracketed parameter names such as [Using], [With] and [To] only escape VB keywords.
    ''' Arguments travel by position through IDispatch, so the names matter only to named-argument
    ''' syntax in managed callers.
    ''' </summary>
    <DispId(1937010546)> _
    Function Store(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [Using] As InDesign.Library) _
        As <MarshalAs(UnmanagedType.Interface)> InDesign.Asset

    <DispId(1483762787)> _
    Sub PlaceXML(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [Using] As InDesign.XMLElement)

    <DispId(1483565941)> _
    Sub Markup(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [Using] As InDesign.XMLElement)

    ''' <summary>
    ''' The result is a VARIANT rather than a typed interface, so callers must test its runtime type
    ''' before casting. When ShowingOptions is omitted, the False default is compiled into the
    ''' calling code rather than supplied by the server.
    ''' </summary>
    <DispId(1886151011)> _
    Function Place(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal FileName As String, _
                   <[In]()> Optional ByVal ShowingOptions As Boolean = False) _
        As <MarshalAs(UnmanagedType.Struct)> Object

    ''' <summary>
    ''' The destination page is passed as an interface pointer, and the result comes back as an
    ''' untyped VARIANT just like Place.
    ''' </summary>
    <DispId(1870033522)> _
    Function Override(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal DestinationPage As InDesign.Page) _
        As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1919774582)> _
    Sub RemoveOverride()

    <DispId(1685349224)> _
    Sub Detach()

    ''' <summary>
    ''' BringToFront, SendToBack, BringForward and SendBackward take no arguments and return
    ''' nothing. Their only observable effect is on the server side, and a failing HRESULT reaches
    ''' the caller as an exception.
    ''' </summary>
    <DispId(1651795570)> _
    Sub BringToFront()

    <DispId(1936613995)> _
    Sub SendToBack()

    <DispId(1651664498)> _
    Sub BringForward()

    <DispId(1936614007)> _
    Sub SendBackward()

    ''' <summary>
    ''' MakeCompoundPath and the path operations that follow it each take a collection interface and
    ''' return a single PageItem interface. ReleaseCompoundPath goes the other way, taking nothing
    ''' and returning a collection.
    ''' </summary>
    <DispId(1296257096)> _
    Function MakeCompoundPath(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [With] As InDesign.Objects) _
        As <MarshalAs(UnmanagedType.Interface)> InDesign.PageItem

    <DispId(1380143176)> _
    Function ReleaseCompoundPath() _
        As <MarshalAs(UnmanagedType.Interface)> InDesign.Objects

    <DispId(1230196808)> _
    Function IntersectPath(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [With] As InDesign.Objects) _
        As <MarshalAs(UnmanagedType.Interface)> InDesign.PageItem

    <DispId(1431195720)> _
    Function AddPath(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [With] As InDesign.Objects) _
        As <MarshalAs(UnmanagedType.Interface)> InDesign.PageItem

    <DispId(1145458760)> _
    Function SubtractPath(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [With] As InDesign.Objects) _
        As <MarshalAs(UnmanagedType.Interface)> InDesign.PageItem

    <DispId(1380208712)> _
    Function MinusBack(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [With] As InDesign.Objects) _
        As <MarshalAs(UnmanagedType.Interface)> InDesign.PageItem

    <DispId(1481592904)> _
    Function ExcludeOverlapPath(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [With] As InDesign.Objects) _
        As <MarshalAs(UnmanagedType.Interface)> InDesign.PageItem

    <DispId(1684368495)> _
    Sub Delete()

    ''' <summary>
    ''' The enumeration argument is marshalled as its underlying integer value, so it must be a
    ''' value the server recognises.
    ''' </summary>
    <DispId(1718187107)> _
    Sub Fit(<[In]()> ByVal Given As InDesign.idFitOptions)

    ''' <summary>
    ''' Around is an optional Object with no default value. A VB caller that omits it passes a
    ''' missing value, which marshals as a missing-parameter VARIANT, so the server picks its own
    ''' reference point. TransformingContent defaults to True in the caller.
    ''' </summary>
    <DispId(1718380912)> _
    Sub FlipItem(<[In]()> ByVal Given As InDesign.idFlipItemOptions, _
                 <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Around As Object, _
                 <[In]()> Optional ByVal TransformingContent As Boolean = True)

    ''' <summary>
    ''' By is optional, so Duplicate can be called with no arguments and the server decides the
    ''' placement. The copy is returned as a new PageItem interface.
    ''' </summary>
    <DispId(1685418085)> _
    Function Duplicate(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal By As Object) _
        As <MarshalAs(UnmanagedType.Interface)> InDesign.PageItem

    <DispId(1920493165)> _
    Sub ResetScaling()

    ''' <summary>
    ''' Both [To] and By are optional VARIANTs, so the signature itself requires neither. Which
    ''' combination is valid is left to the server to judge at call time.
    ''' </summary>
    <DispId(1836021349)> _
    Sub Move(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal [To] As Object, _
             <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal By As Object, _
             <[In]()> Optional ByVal TransformingContent As Boolean = True)

    ''' <summary>
    ''' Unlike Resize, the amount here is a required Double. The three Boolean flags default to
    ''' False, True and False, and those defaults are baked into callers at compile time.
    ''' </summary>
    <DispId(1801745012)> _
    Sub Rotate(<[In]()> ByVal By As Double, _
               <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Around As Object, _
               <[In]()> Optional ByVal ConsideringCurrentRotation As Boolean = False, _
               <[In]()> Optional ByVal TransformingContent As Boolean = True, _
               <[In]()> Optional ByVal ConsideringParentsRotation As Boolean = False)

    ''' <summary>
    ''' All three leading parameters are optional VARIANTs, so the scale factors may be omitted or
    ''' given in whatever form the server accepts.
    ''' </summary>
    <DispId(1935892844)> _
    Sub Resize(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal HorizontalScale As Object, _
               <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal VerticalScale As Object, _
               <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Around As Object, _
               <[In]()> Optional ByVal ConsideringCurrentScale As Boolean = False, _
               <[In]()> Optional ByVal TransformingContent As Boolean = True, _
               <[In]()> Optional ByVal ConsideringParentsScale As Boolean = False)

    ''' <summary>
    ''' The 0.0! default is a Single literal that widens to the Double parameter. Zero converts
    ''' exactly, so an omitted axis angle arrives as 0.0.
    ''' </summary>
    <DispId(1399350642)> _
    Sub Shear(<[In]()> ByVal By As Double, _
              <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Around As Object, _
              <[In]()> Optional ByVal ShearAxisAngle As Double = 0.0!, _
              <[In]()> Optional ByVal ConsideringCurrentShear As Boolean = False, _
              <[In]()> Optional ByVal TransformingContent As Boolean = True, _
              <[In]()> Optional ByVal ConsideringParentsShear As Boolean = False)

    ''' <summary>
    ''' The four Transform…Again functions take no arguments and return an untyped VARIANT each,
    ''' which callers must inspect before use.
    ''' </summary>
    <DispId(1416773991)> _
    Function TransformAgain() _
        As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1416778561)> _
    Function TransformSequenceAgain() _
        As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1416773961)> _
    Function TransformAgainIndividually() _
        As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1416778569)> _
    Function TransformSequenceAgainIndividually() _
        As <MarshalAs(UnmanagedType.Struct)> Object

    ''' <summary>
    ''' When the flags are omitted, existing overrides are cleared (True) but not back through the
    ''' root style (False).
    ''' </summary>
    <DispId(1095725945)> _
    Sub ApplyObjectStyle(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [Using] As InDesign.ObjectStyle, _
                         <[In]()> Optional ByVal ClearingOverrides As Boolean = True, _
                         <[In]()> Optional ByVal ClearingOverridesThroughRootObjectStyle As Boolean = False)

    ''' <summary>
    ''' ShowingOptions is made optional with OptionalAttribute plus DefaultParameterValue instead of
    ''' the Optional keyword, which records False as its default in metadata. Format is a required
    ''' VARIANT, while [Using] is an optional VARIANT that is sent as missing when left out.
    ''' </summary>
    <DispId(1702391924)> _
    Sub Export(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal Format As Object, _
               <[In](), MarshalAs(UnmanagedType.BStr)> ByVal [To] As String, _
               <[In](), [Optional](), DefaultParameterValue(False)> ByVal ShowingOptions As Boolean, _
               <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal [Using] As Object)

    ''' <summary>
    ''' [Select] escapes the VB keyword. When no argument is given, the default enumeration member
    ''' is compiled into the call.
    ''' </summary>
    <DispId(1936026740)> _
    Sub [Select](<[In]()> Optional ByVal ExistingSelection As InDesign.idSelectionOptions = InDesign.idSelectionOptions.idReplaceWith)

    ''' <summary>
    ''' InsertLabel stores a string under a key, and ExtractLabel reads it back by the same key.
    ''' Both strings cross as BSTRs.
    ''' </summary>
    <DispId(1768836194)> _
    Sub InsertLabel(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal Key As String, _
                    <[In](), MarshalAs(UnmanagedType.BStr)> ByVal Value As String)

    <DispId(1702382690)> _
    Function ExtractLabel(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal Key As String) _
        As <MarshalAs(UnmanagedType.BStr)> String
#End Region  ' Methods

#Region " Properties "
    ''' <summary>
    ''' ReadOnly properties expose only a getter to .NET, so assigning them does not compile.
    ''' Read/write properties map their get and set to the property-get and property-put of the same
    ''' DispId.
    ''' </summary>
    <DispId(1482782830)> _
    ReadOnly Property AssociatedXMLElement() As <MarshalAs(UnmanagedType.Interface)> InDesign.XMLItem

    <DispId(2020622957)> _
    Property BlendMode() As InDesign.idBlendMode

    <DispId(2020622959)> _
    Property Opacity() As System.Double

    <DispId(2020622955)> _
    Property KnockoutGroup() As System.Boolean

    <DispId(2020622953)> _
    Property IsolateBlending() As System.Boolean

    <DispId(2020627309)> _
    Property ShadowMode() As InDesign.idShadowMode

    <DispId(2020627298)> _
    Property ShadowBlendMode() As InDesign.idBlendMode

    ''' <summary>
    ''' The shadow offsets and blur radius are VARIANTs, while shadow opacity, spread and noise are
    ''' plain Doubles. Reads of the VARIANT members need a runtime type check.
    ''' </summary>
    <DispId(2020627320)> _
    Property ShadowXOffset() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(2020627321)> _
    Property ShadowYOffset() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(2020627314)> _
    Property ShadowBlurRadius() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(2020627299)> _
    Property ShadowColor() As <MarshalAs(UnmanagedType.Interface)> InDesign.Swatch

    <DispId(2020627311)> _
    Property ShadowOpacity() As System.Double

    <DispId(2020628077)> _
    Property FeatherMode() As InDesign.idFeatherMode

    ''' <summary>
    ''' FeatherWidth is a VARIANT like the shadow measurements, whereas FeatherNoise is a plain
    ''' Double.
    ''' </summary>
    <DispId(2020628087)> _
    Property FeatherWidth() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(2020628067)> _
    Property FeatherCornerType() As InDesign.idFeatherCornerType

    <DispId(2020627315)> _
    Property ShadowSpread() As System.Double

    <DispId(2020627310)> _
    Property ShadowNoise() As System.Double

    <DispId(2020628078)> _
    Property FeatherNoise() As System.Double

    <DispId(1883328371)> _
    ReadOnly Property AnchoredObjectSettings() As <MarshalAs(UnmanagedType.Interface)> InDesign.AnchoredObjectSetting

    <DispId(1954051954)> _
    ReadOnly Property TextWrapPreferences() As <MarshalAs(UnmanagedType.Interface)> InDesign.TextWrapPreference

    <DispId(1333162606)> _
    ReadOnly Property Overridden() As System.Boolean

    ''' <summary>
    ''' Unlike the Boolean Overridden flag, this returns an untyped VARIANT, so the caller must test
    ''' what it holds.
    ''' </summary>
    <DispId(1870033520)> _
    ReadOnly Property OverriddenMasterPageItem() As <MarshalAs(UnmanagedType.Struct)> Object

    ''' <summary>
    ''' Both bounds properties are VARIANTs. A caller must check the returned runtime type before
    ''' casting, and a value written back must be in a form the server accepts.
    ''' </summary>
    <DispId(1734504036)> _
    Property GeometricBounds() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1986162276)> _
    Property VisibleBounds() As <MarshalAs(UnmanagedType.Struct)> Object

    ''' <summary>
    ''' FillColor and StrokeColor are VARIANTs, so reads need a type check. GapColor and ShadowColor
    ''' arrive already typed as Swatch interfaces.
    ''' </summary>
    <DispId(1718379372)> _
    Property FillColor() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1718185076)> _
    Property FillTint() As System.Double

    <DispId(1870033010)> _
    Property OverprintFill() As System.Boolean

    ''' <summary>
    ''' StrokeWeight is a VARIANT, whereas MiterLimit and the tint properties are plain Doubles.
    ''' </summary>
    <DispId(1819178868)> _
    Property StrokeWeight() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1835627634)> _
    Property MiterLimit() As System.Double

    <DispId(1701733475)> _
    Property EndCap() As InDesign.idEndCap

    <DispId(1701733482)> _
    Property EndJoin() As InDesign.idEndJoin

    <DispId(1937011833)> _
    Property StrokeType() As <MarshalAs(UnmanagedType.Interface)> InDesign.StrokeStyle

    <DispId(1399021930)> _
    Property StrokeCornerAdjustment() As InDesign.idStrokeCornerAdjustment

    ''' <summary>
    ''' StrokeDashAndGap is a VARIANT, so its content and shape are set by the server rather than by
    ''' this declaration.
    ''' </summary>
    <DispId(1399087463)> _
    Property StrokeDashAndGap() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1819043182)> _
    Property LeftLineEnd() As InDesign.idArrowHead

    <DispId(1919706478)> _
    Property RightLineEnd() As InDesign.idArrowHead

    <DispId(1819173740)> _
    Property StrokeColor() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1818848884)> _
    Property StrokeTint() As System.Double

    <DispId(1885562214)> _
    Property CornerEffect() As InDesign.idCornerEffects

    <DispId(1885565540)> _
    Property CornerRadius() As System.Double

    ''' <summary>
    ''' The gradient start and length properties are VARIANTs, while the gradient angles are
    ''' Doubles.
    ''' </summary>
    <DispId(1885827956)> _
    Property GradientFillStart() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1885824620)> _
    Property GradientFillLength() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1885824609)> _
    Property GradientFillAngle() As System.Double

    <DispId(1885827955)> _
    Property GradientStrokeStart() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1885827948)> _
    Property GradientStrokeLength() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1885827937)> _
    Property GradientStrokeAngle() As System.Double

    <DispId(1936684656)> _
    Property OverprintStroke() As System.Boolean

    <DispId(1734438979)> _
    Property GapColor() As <MarshalAs(UnmanagedType.Interface)> InDesign.Swatch

    <DispId(1734438996)> _
    Property GapTint() As System.Double

    <DispId(1734438991)> _
    Property OverprintGap() As System.Boolean

    <DispId(1937011265)> _
    Property StrokeAlignment() As InDesign.idStrokeAlignment

    <DispId(1852797042)> _
    Property Nonprinting() As System.Boolean

    <DispId(1885957234)> _
    Property ItemLayer() As <MarshalAs(UnmanagedType.Interface)> InDesign.Layer

    <DispId(1886151531)> _
    Property Locked() As System.Boolean

    <DispId(1884046451)> _
    Property LocalDisplaySetting() As InDesign.idDisplaySettingOptions

    <DispId(1632659305)> _
    ReadOnly Property AllPageItems() As <MarshalAs(UnmanagedType.Interface)> InDesign.Objects

    <DispId(1632072294)> _
    ReadOnly Property AllGraphics() As <MarshalAs(UnmanagedType.Interface)> InDesign.Objects

    ''' <summary>
    ''' The relative and Absolute forms of rotation, shear and scale each have their own DispId, so
    ''' they are read and written as separate server properties.
    ''' </summary>
    <DispId(1801547367)> _
    Property RotationAngle() As System.Double

    <DispId(1884514418)> _
    Property ShearAngle() As System.Double

    <DispId(1885895283)> _
    Property HorizontalScale() As System.Double

    <DispId(1886811251)> _
    Property VerticalScale() As System.Double

    <DispId(1096904295)> _
    Property AbsoluteRotationAngle() As System.Double

    <DispId(1098083191)> _
    Property AbsoluteShearAngle() As System.Double

    <DispId(1097366131)> _
    Property AbsoluteHorizontalScale() As System.Double

    <DispId(1098282099)> _
    Property AbsoluteVerticalScale() As System.Double

    <DispId(1634689651)> _
    Property AppliedObjectStyle() As <MarshalAs(UnmanagedType.Interface)> InDesign.ObjectStyle

    ''' <summary>
    ''' Id and Index are read-only Int32 values. They are returned by value, so later changes on the
    ''' server are not reflected in a copy already read.
    ''' </summary>
    <DispId(1229201440)> _
    ReadOnly Property Id() As System.Int32

    <DispId(1886675303)> _
    Property Label() As <MarshalAs(UnmanagedType.BStr)> System.String

    ''' <summary>
    ''' Parent is an untyped VARIANT rather than a specific container interface, so callers must
    ''' test its type before use.
    ''' </summary>
    <DispId(1885434469)> _
    ReadOnly Property Parent() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1885955192)> _
    ReadOnly Property Index() As System.Int32

    ''' <summary>
    ''' Each collection property returns a fresh interface pointer through a dispatch call on every
    ''' read. A caller that iterates repeatedly may want to keep the returned wrapper instead of
    ''' reading the property again.
    ''' </summary>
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

    <DispId(1181115507)> _
    ReadOnly Property FormFields() As <MarshalAs(UnmanagedType.Interface)> InDesign.FormFields

    ''' <summary>
    ''' Buttons is read-only like the other collection accessors, so buttons cannot be replaced by
    ''' assigning this property.
    ''' </summary>
    <DispId(1349740659)> _
    ReadOnly Property Buttons() As <MarshalAs(UnmanagedType.Interface)> InDesign.Buttons
#End Region  ' Properties

End Interface
End Namespace
