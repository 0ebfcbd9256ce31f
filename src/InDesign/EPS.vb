' Declares a COM interface through which .NET code reaches an EPS page item in the host
' application by late-bound IDispatch calls. Because the interface is ComImport with no
' implementation, the runtime supplies a proxy, and each call is routed by its DispId attribute
' rather than by member name or order. Parameters marked Interface travel as COM object pointers,
' BStr strings travel as COM strings, and Struct Object values travel as VARIANTs, so one
' parameter can carry values of differing runtime types.
Imports System.Runtime.InteropServices

Namespace InDesign

''' <summary>
''' Encapsulated Postscript object. Includes all methods and properties of the PageItem object.
''' </summary>
<ComImport(), Guid("77617584-D3DE-11D1-AAA6-00C04FA349C7"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)> _
Public Interface EPS

    ''' <summary>
    ''' Returns the associated XML element.
    ''' </summary>
    ''' <returns>The associated XML element</returns>
    <DispId(1482782830)> ReadOnly Property AssociatedXMLElement() As InDesign.XMLItem
    ''' <summary>
    ''' The Library argument and the Asset result both cross as interface pointers, so the caller
    ''' gets a typed reference back without a cast.
    ''' </summary>
    <DispId(1937010546)> Function Store(<MarshalAs(UnmanagedType.Interface)> ByVal [Using] As InDesign.Library) As <MarshalAs(UnmanagedType.Interface)> InDesign.Asset
    <DispId(1483762787)> Sub PlaceXML(<MarshalAs(UnmanagedType.Interface)> ByVal [Using] As InDesign.XMLElement)
    <DispId(1483565941)> Sub Markup(<MarshalAs(UnmanagedType.Interface)> ByVal [Using] As InDesign.XMLElement)
    ''' <summary>
    ''' When callers omit the two Boolean arguments, the compiler substitutes True and False at the
    ''' call site, so these defaults are the values the COM side receives.
    ''' </summary>
    <DispId(1095725945)> Sub ApplyObjectStyle(<MarshalAs(UnmanagedType.Interface)> ByVal [Using] As InDesign.ObjectStyle, Optional ByVal ClearingOverrides As Boolean = True, Optional ByVal ClearingOverridesThroughRootObjectStyle As Boolean = False)
    ''' <summary>
    ''' The result is a VARIANT surfaced as Object, so callers must test its runtime type before
    ''' converting or casting it.
    ''' </summary>
    <DispId(1886151011)> Function Place(<MarshalAs(UnmanagedType.BStr)> ByVal FileName As String, Optional ByVal ShowingOptions As Boolean = False) As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' DestinationPage crosses as an interface pointer, and the untyped result must be inspected by
    ''' the caller.
    ''' </summary>
    <DispId(1870033522)> Function Override(<MarshalAs(UnmanagedType.Interface)> ByVal DestinationPage As InDesign.Page) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1919774582)> Sub RemoveOverride()
    <DispId(1685349224)> Sub Detach()
    <DispId(1684368495)> Sub Delete()
    ''' <summary>
    ''' The enum value is passed by value as its underlying integer.
    ''' </summary>
    <DispId(1718187107)> Sub Fit(ByVal Given As idFitOptions)
    ''' <summary>
    ''' Around carries the Optional attribute without a VB default, and as a VARIANT it is not
    ''' limited to one type.
    ''' </summary>
    <DispId(1718380912)> Sub FlipItem(ByVal Given As idFlipItemOptions, <[Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Around As Object, Optional ByVal TransformingContent As Boolean = True)
    <DispId(1685418085)> Function Duplicate(<[Optional](), MarshalAs(UnmanagedType.Struct)> ByVal By As Object) As <MarshalAs(UnmanagedType.Interface)> InDesign.PageItem
    ''' <summary>
    ''' Both positioning arguments are optional VARIANTs, while TransformingContent defaults to True
    ''' when omitted.
    ''' </summary>
    <DispId(1836021349)> Sub Move(<[Optional](), MarshalAs(UnmanagedType.Struct)> ByVal [To] As Object, <[Optional](), MarshalAs(UnmanagedType.Struct)> ByVal By As Object, Optional ByVal TransformingContent As Boolean = True)
    <DispId(1801745012)> Sub Rotate(ByVal By As Double, <[Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Around As Object, Optional ByVal ConsideringCurrentRotation As Boolean = False, Optional ByVal TransformingContent As Boolean = True, Optional ByVal ConsideringParentsRotation As Boolean = False)
    ''' <summary>
    ''' The scale arguments are VARIANTs rather than Double, unlike Rotate's and Shear's By, so
    ''' callers may omit them individually.
    ''' </summary>
    <DispId(1935892844)> Sub Resize(<[Optional](), MarshalAs(UnmanagedType.Struct)> ByVal HorizontalScale As Object, <[Optional](), MarshalAs(UnmanagedType.Struct)> ByVal VerticalScale As Object, <[Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Around As Object, Optional ByVal ConsideringCurrentScale As Boolean = False, Optional ByVal TransformingContent As Boolean = True, Optional ByVal ConsideringParentsScale As Boolean = False)
    <DispId(1399350642)> Sub Shear(ByVal By As Double, <[Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Around As Object, Optional ByVal ShearAxisAngle As Double = 0, Optional ByVal ConsideringCurrentShear As Boolean = False, Optional ByVal TransformingContent As Boolean = True, Optional ByVal ConsideringParentsShear As Boolean = False)
    ''' <summary>
    ''' Each TransformAgain variant returns a VARIANT whose type the caller must check.
    ''' </summary>
    <DispId(1416773991)> Function TransformAgain() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1416778561)> Function TransformSequenceAgain() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1416773961)> Function TransformAgainIndividually() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1416778569)> Function TransformSequenceAgainIndividually() As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' ShowingOptions is made optional with the Optional and DefaultParameterValue attributes
    ''' instead of the VB Optional keyword, and both forms record a default of False.
    ''' </summary>
    <DispId(1702391924)> Sub Export(<MarshalAs(UnmanagedType.Struct)> ByVal Format As Object, <MarshalAs(UnmanagedType.BStr)> ByVal [To] As String, <[Optional](), DefaultParameterValue(False)> ByVal ShowingOptions As Boolean, <[Optional](), MarshalAs(UnmanagedType.Struct)> ByVal [Using] As Object)
    <DispId(1768836194)> Sub InsertLabel(<MarshalAs(UnmanagedType.BStr)> ByVal Key As String, <MarshalAs(UnmanagedType.BStr)> ByVal Value As String)
    ''' <summary>
    ''' Key and the returned value are both marshaled as COM strings.
    ''' </summary>
    <DispId(1702382690)> Function ExtractLabel(<MarshalAs(UnmanagedType.BStr)> ByVal Key As String) As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(2020622957)> Property BlendMode() As idBlendMode
    <DispId(2020622959)> Property Opacity() As Double
    <DispId(2020622955)> Property KnockoutGroup() As Boolean
    <DispId(2020622953)> Property IsolateBlending() As Boolean
    <DispId(2020627309)> Property ShadowMode() As idShadowMode
    <DispId(2020627298)> Property ShadowBlendMode() As idBlendMode
    ''' <summary>
    ''' Declared as Object, so the value moves as a VARIANT and the caller must check its runtime
    ''' type before converting it.
    ''' </summary>
    <DispId(2020627320)> Property ShadowXOffset() As Object
    <DispId(2020627321)> Property ShadowYOffset() As Object
    <DispId(2020627314)> Property ShadowBlurRadius() As Object
    ''' <summary>
    ''' The shadow colour is exchanged as a Swatch interface reference.
    ''' </summary>
    <DispId(2020627299)> Property ShadowColor() As InDesign.Swatch
    <DispId(2020627311)> Property ShadowOpacity() As Double
    <DispId(2020628077)> Property FeatherMode() As idFeatherMode
    ''' <summary>
    ''' Like the shadow offsets, this Object property moves as a VARIANT.
    ''' </summary>
    <DispId(2020628087)> Property FeatherWidth() As Object
    <DispId(2020628067)> Property FeatherCornerType() As idFeatherCornerType
    <DispId(2020627315)> Property ShadowSpread() As Double
    <DispId(2020627310)> Property ShadowNoise() As Double
    <DispId(2020628078)> Property FeatherNoise() As Double
    ''' <summary>
    ''' Only a getter is declared, so callers can read this reference but cannot replace it through
    ''' this interface.
    ''' </summary>
    <DispId(1954051954)> ReadOnly Property TextWrapPreferences() As InDesign.TextWrapPreference
    <DispId(1885565044)> ReadOnly Property ClippingPath() As InDesign.ClippingPathSettings
    <DispId(1852797042)> Property Nonprinting() As Boolean
    <DispId(1668051824)> ReadOnly Property Space() As String
    ''' <summary>
    ''' ActualPpi and EffectivePpi are read-only Object values whose runtime type the caller must
    ''' check.
    ''' </summary>
    <DispId(1097887849)> ReadOnly Property ActualPpi() As Object
    <DispId(1164996713)> ReadOnly Property EffectivePpi() As Object
    <DispId(1634689651)> Property AppliedObjectStyle() As InDesign.ObjectStyle
    <DispId(1229156455)> Property GrayVectorPolicy() As idPlacedVectorProfilePolicy
    <DispId(1229156466)> Property RGBVectorPolicy() As idPlacedVectorProfilePolicy
    <DispId(1229156451)> Property CMYKVectorPolicy() As idPlacedVectorProfilePolicy
    <DispId(1333162606)> ReadOnly Property Overridden() As Boolean
    ''' <summary>
    ''' Typed Object, so a caller needing a specific interface must cast the result.
    ''' </summary>
    <DispId(1870033520)> ReadOnly Property OverriddenMasterPageItem() As Object
    <DispId(1886154347)> ReadOnly Property ItemLink() As InDesign.Link
    ''' <summary>
    ''' Typed Object, so getting and setting both pass the value as a VARIANT.
    ''' </summary>
    <DispId(1734504036)> Property GeometricBounds() As Object
    <DispId(1986162276)> Property VisibleBounds() As Object
    <DispId(1884046451)> Property LocalDisplaySetting() As idDisplaySettingOptions
    <DispId(1231901808)> ReadOnly Property ImageTypeName() As String
    <DispId(1801547367)> Property RotationAngle() As Double
    <DispId(1884514418)> Property ShearAngle() As Double
    <DispId(1885895283)> Property HorizontalScale() As Double
    <DispId(1886811251)> Property VerticalScale() As Double
    ''' <summary>
    ''' This absolute property has its own DispId, separate from the RotationAngle member above.
    ''' </summary>
    <DispId(1096904295)> Property AbsoluteRotationAngle() As Double
    <DispId(1098083191)> Property AbsoluteShearAngle() As Double
    <DispId(1097366131)> Property AbsoluteHorizontalScale() As Double
    <DispId(1098282099)> Property AbsoluteVerticalScale() As Double
    ''' <summary>
    ''' Id has no setter, so callers can only read it.
    ''' </summary>
    <DispId(1229201440)> ReadOnly Property Id() As Integer
    <DispId(1886675303)> Property Label() As String
    ''' <summary>
    ''' Parent is returned as Object, so callers must cast it to whatever interface they expect.
    ''' </summary>
    <DispId(1885434469)> ReadOnly Property Parent() As Object
    <DispId(1885955192)> ReadOnly Property Index() As Integer
End Interface


End Namespace
