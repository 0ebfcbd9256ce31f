' Exposes a placed PDF item to .NET as a late-bound COM dispatch interface, so each member call is
' sent by its DispId through IDispatch to the host application instead of running in managed code.
' The verbs act on the item: placing, XML markup, styling, transforming, exporting and labeling.
' The properties read or set its blending, shadow, feather, color policy, geometry and transform
' state. Parameters and results typed Object travel as VARIANTs, so callers supply values the host
' accepts and cast results themselves. Other interfaces in the same namespace come back from
' several members, linking this item to its style, link, parent and XML element.
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

Namespace InDesign
''' <summary>
''' InterfaceType 2 is InterfaceIsIDispatch, so members are bound only through their DispId
''' attributes and not by vtable order. Changing a DispId retargets that member, while renaming the
''' member or reordering the declarations does not.
''' </summary>
<ComImport(), InterfaceType(CShort(2)), Guid("77617586-D3DE-11D1-AAA6-00C04FA349C7")> _
Public Interface PDF

    '// *****
    '// Verbs
    '// *****

    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1937010546)> _
    Function Store(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [Using] As Library) As <MarshalAs(UnmanagedType.Interface)> Asset

    ''' <summary>
    ''' The element crosses as an interface pointer and nothing is returned, so the caller gets no
    ''' handle back from this call.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1483762787)> _
    Sub PlaceXML(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [Using] As XMLElement)

    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1483565941)> _
    Sub Markup(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [Using] As XMLElement)

    ''' <summary>
    ''' When only the style is passed, ClearingOverrides defaults to True and
    ''' ClearingOverridesThroughRootObjectStyle to False. Pass both explicitly to get any other
    ''' combination.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1095725945)> _
    Sub ApplyObjectStyle(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [Using] As ObjectStyle, <[In]()> Optional ByVal ClearingOverrides As Boolean = True, <[In]()> Optional ByVal ClearingOverridesThroughRootObjectStyle As Boolean = False)

    ''' <summary>
    ''' FileName is marshaled as a BSTR and ShowingOptions defaults to False. The result is a
    ''' VARIANT, so the caller must cast it to whatever the host returns.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1886151011)> _
    Function Place(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal FileName As String, <[In]()> Optional ByVal ShowingOptions As Boolean = False) As <MarshalAs(UnmanagedType.Struct)> Object

    ''' <summary>
    ''' Takes the destination page as an interface and returns a VARIANT. Overridden and
    ''' OverriddenMasterPageItem further down report the related state.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1870033522)> _
    Function Override(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal DestinationPage As Page) As <MarshalAs(UnmanagedType.Struct)> Object

    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1919774582)> _
    Sub RemoveOverride()

    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1685349224)> _
    Sub Detach()

    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1684368495)> _
    Sub Delete()

    ''' <summary>
    ''' The fit mode is passed as the idFitOptions enum value, not as a VARIANT.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1718187107)> _
    Sub Fit(<[In]()> ByVal Given As idFitOptions)

    ''' <summary>
    ''' Around is Optional with no default value. Omitting it sends COM interop's missing-parameter
    ''' VARIANT, so the host applies its own default. TransformingContent defaults to True.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1718380912)> _
    Sub FlipItem(<[In]()> ByVal Given As idFlipItemOptions, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Around As Object, <[In]()> Optional ByVal TransformingContent As Boolean = True)

    ''' <summary>
    ''' The result is typed as PageItem, not PDF, so a caller that needs these members must cast the
    ''' returned object back to this interface.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1685418085)> _
    Function Duplicate(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal By As Object) As <MarshalAs(UnmanagedType.Interface)> PageItem

    ''' <summary>
    ''' Both To and By are optional VARIANTs, and either one may be omitted and sent as missing.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1836021349)> _
    Sub Move(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal [To] As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal By As Object, <[In]()> Optional ByVal TransformingContent As Boolean = True)

    ''' <summary>
    ''' By is a plain Double, while Around is a VARIANT. Of the three Boolean options, only
    ''' TransformingContent defaults to True.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1801745012)> _
    Sub Rotate(<[In]()> ByVal By As Double, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Around As Object, <[In]()> Optional ByVal ConsideringCurrentRotation As Boolean = False, <[In]()> Optional ByVal TransformingContent As Boolean = True, <[In]()> Optional ByVal ConsideringParentsRotation As Boolean = False)

    ''' <summary>
    ''' Both scale factors and the origin are VARIANTs, so each can be omitted independently.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1935892844)> _
    Sub Resize(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal HorizontalScale As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal VerticalScale As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Around As Object, <[In]()> Optional ByVal ConsideringCurrentScale As Boolean = False, <[In]()> Optional ByVal TransformingContent As Boolean = True, <[In]()> Optional ByVal ConsideringParentsScale As Boolean = False)

    ''' <summary>
    ''' ShearAxisAngle defaults to 0, and the Boolean defaults follow the same pattern as Rotate and
    ''' Resize.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1399350642)> _
    Sub Shear(<[In]()> ByVal By As Double, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Around As Object, <[In]()> Optional ByVal ShearAxisAngle As Double = 0, <[In]()> Optional ByVal ConsideringCurrentShear As Boolean = False, <[In]()> Optional ByVal TransformingContent As Boolean = True, <[In]()> Optional ByVal ConsideringParentsShear As Boolean = False)

    ''' <summary>
    ''' This and the three members after it take no arguments and each return a VARIANT. They differ
    ''' only in their DispId.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1416773991)> _
    Function TransformAgain() As <MarshalAs(UnmanagedType.Struct)> Object

    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1416778561)> _
    Function TransformSequenceAgain() As <MarshalAs(UnmanagedType.Struct)> Object

    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1416773961)> _
    Function TransformAgainIndividually() As <MarshalAs(UnmanagedType.Struct)> Object

    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1416778569)> _
    Function TransformSequenceAgainIndividually() As <MarshalAs(UnmanagedType.Struct)> Object

    ''' <summary>
    ''' DefaultParameterValue(False) combined with Optional gives ShowingOptions the same False
    ''' default that Place declares with VB's Optional syntax. Format and Using are VARIANTs, and To
    ''' is a BSTR path.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1702391924)> _
    Sub Export(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal Format As Object, <[In](), MarshalAs(UnmanagedType.BStr)> ByVal [To] As String, <[In](), [Optional](), DefaultParameterValue(False)> ByVal ShowingOptions As Boolean, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal [Using] As Object)

    ''' <summary>
    ''' Stores a string value under a string key, both as BSTRs. ExtractLabel reads it back by the
    ''' same key.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1768836194)> _
    Sub InsertLabel(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal Key As String, <[In](), MarshalAs(UnmanagedType.BStr)> ByVal Value As String)

    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1702382690)> _
    Function ExtractLabel(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal Key As String) As <MarshalAs(UnmanagedType.BStr)> String

    '// **********
    '// Properties
    '// **********

    <DispId(1482782830)> _
    ReadOnly Property AssociatedXMLElement() As <MarshalAs(UnmanagedType.Interface)> XMLItem

    ''' <summary>
    ''' Blending
    ''' </summary>
    <DispId(2020622957)> _
    Property BlendMode() As idBlendMode

    ''' <summary>
    ''' Opacity is a Double, unlike the VARIANT-typed offsets and radii below.
    ''' </summary>
    <DispId(2020622959)> _
    Property Opacity() As Double

    <DispId(2020622955)> _
    Property KnockoutGroup() As Boolean

    <DispId(2020622953)> _
    Property IsolateBlending() As Boolean

    <DispId(2020627309)> _
    Property ShadowMode() As idShadowMode

    <DispId(2020627298)> _
    Property ShadowBlendMode() As idBlendMode

    ''' <summary>
    ''' The shadow offsets and blur radius are VARIANTs, so the value read back may not be a Double
    ''' and callers should convert it.
    ''' </summary>
    <DispId(2020627320)> _
    Property ShadowXOffset() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(2020627321)> _
    Property ShadowYOffset() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(2020627314)> _
    Property ShadowBlurRadius() As <MarshalAs(UnmanagedType.Struct)> Object

    ''' <summary>
    ''' Returns and accepts a Swatch interface pointer rather than a color value.
    ''' </summary>
    <DispId(2020627299)> _
    Property ShadowColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
    <DispId(2020627311)> _
    Property ShadowOpacity() As Double

    <DispId(2020628077)> _
    Property FeatherMode() As idFeatherMode

    <DispId(2020628087)> _
    Property FeatherWidth() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(2020628067)> _
    Property FeatherCornerType() As idFeatherCornerType

    <DispId(2020627315)> _
    Property ShadowSpread() As Double

    <DispId(2020627310)> _
    Property ShadowNoise() As Double

    <DispId(2020628078)> _
    Property FeatherNoise() As Double

    ''' <summary>
    ''' This read-only property and the three after it return sub-object interfaces. Settings are
    ''' changed through those objects, not by assigning here.
    ''' </summary>
    <DispId(1954051954)> _
    ReadOnly Property TextWrapPreferences() As <MarshalAs(UnmanagedType.Interface)> TextWrapPreference

    <DispId(1145463142)> _
    ReadOnly Property PDFAttributes() As <MarshalAs(UnmanagedType.Interface)> PDFAttribute

    <DispId(1885565044)> _
    ReadOnly Property ClippingPath() As <MarshalAs(UnmanagedType.Interface)> ClippingPathSettings

    <DispId(1735552121)> _
    ReadOnly Property GraphicLayerOptions() As <MarshalAs(UnmanagedType.Interface)> GraphicLayerOption

    <DispId(1852797042)> _
    Property Nonprinting() As Boolean

    ''' <summary>
    ''' Assigning this property sets the style directly. ApplyObjectStyle is the route that also
    ''' takes the override-clearing flags.
    ''' </summary>
    <DispId(1634689651)> _
    Property AppliedObjectStyle() As <MarshalAs(UnmanagedType.Interface)> ObjectStyle

    <DispId(1229156455)> _
    Property GrayVectorPolicy() As idPlacedVectorProfilePolicy

    <DispId(1229156466)> _
    Property RGBVectorPolicy() As idPlacedVectorProfilePolicy

    <DispId(1229156451)> _
    Property CMYKVectorPolicy() As idPlacedVectorProfilePolicy

    ''' <summary>
    ''' Read-only flag that pairs with the Override and RemoveOverride verbs.
    ''' </summary>
    <DispId(1333162606)> _
    ReadOnly Property Overridden() As Boolean

    ''' <summary>
    ''' Returned as a VARIANT, so the caller must check its type before using it.
    ''' </summary>
    <DispId(1870033520)> _
    ReadOnly Property OverriddenMasterPageItem() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1886154347)> _
    ReadOnly Property ItemLink() As <MarshalAs(UnmanagedType.Interface)> Link

    ''' <summary>
    ''' The bounds travel as VARIANTs in both directions, and GeometricBounds and VisibleBounds have
    ''' separate DispIds.
    ''' </summary>
    <DispId(1734504036)> _
    Property GeometricBounds() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1986162276)> _
    Property VisibleBounds() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1884046451)> _
    Property LocalDisplaySetting() As idDisplaySettingOptions

    <DispId(1231901808)> _
    ReadOnly Property ImageTypeName() As <MarshalAs(UnmanagedType.BStr)> String

    ''' <summary>
    ''' The relative transform angles and scales here and the Absolute versions below are separate
    ''' dispatch members with distinct DispIds.
    ''' </summary>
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

    ''' <summary>
    ''' Read-only Int32 assigned by the host. It has no setter on this interface.
    ''' </summary>
    <DispId(1229201440)> _
    ReadOnly Property Id() As Int32

    <DispId(1886675303)> _
    Property Label() As <MarshalAs(UnmanagedType.BStr)> String

    ''' <summary>
    ''' The parent may be one of several object types, so it comes back as an untyped VARIANT.
    ''' </summary>
    <DispId(1885434469)> _
    ReadOnly Property Parent() As <MarshalAs(UnmanagedType.Struct)> Object

    ''' <summary>
    ''' Read-only Int32 position reported by the host.
    ''' </summary>
    <DispId(1885955192)> _
    ReadOnly Property Index() As Int32

End Interface
End Namespace
