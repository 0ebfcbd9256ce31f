' Declares a COM interface with no managed body, for a placed graphic item that supports
' transparency, shadow and feather settings, geometry and transforms, master-page overrides,
' labels, and placing or exporting files. .NET wraps the server object in a runtime callable
' wrapper and routes each member call through IDispatch using the member's DispId. Because calls
' are matched by DispId, the order of members here does not matter, but every DispId must match
' the one the server expects. Members typed Object travel as VARIANTs, and interface-typed results
' come back as further COM wrappers of sibling types in this namespace.
Imports System.Runtime.InteropServices
Imports System.Runtime.CompilerServices

Namespace InDesign
''' <summary>
''' ComImport means .NET supplies no implementation and binds this Guid to the server's interface.
''' InterfaceIsIDispatch means each call is made through IDispatch::Invoke by DispId rather than
''' through a vtable slot, so changing a DispId silently points a member at a different server
''' member.
''' </summary>
<Guid("A2B63906-121F-4AE5-ABB4-8A13B4C18B3C"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), ComImport()> _
Public Interface WMF

    <DispId(1482782830)> _
    ReadOnly Property AssociatedXMLElement() As <MarshalAs(UnmanagedType.Interface)> XMLItem
    ''' <summary>
    ''' The Library argument is passed to the server as an interface pointer, and the pointer the
    ''' server returns is wrapped as an Asset.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1937010546)> _
    Function Store(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [Using] As Library) As <MarshalAs(UnmanagedType.Interface)> Asset
    <DispId(2020622957)> _
    Property BlendMode() As idBlendMode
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
    ''' UnmanagedType.Struct on an Object makes this a VARIANT, so the server decides what type
    ''' comes back. Callers get a plain Object and must convert it themselves; the same holds for
    ''' the other Object-typed offsets, radius and width below.
    ''' </summary>
    <DispId(2020627320)> _
    Property ShadowXOffset() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(2020627321)> _
    Property ShadowYOffset() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(2020627314)> _
    Property ShadowBlurRadius() As <MarshalAs(UnmanagedType.Struct)> Object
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
    <DispId(1954051954)> _
    ReadOnly Property TextWrapPreferences() As <MarshalAs(UnmanagedType.Interface)> TextWrapPreference
    <DispId(1885565044)> _
    ReadOnly Property ClippingPath() As <MarshalAs(UnmanagedType.Interface)> ClippingPathSettings
    <DispId(1852797042)> _
    Property Nonprinting() As Boolean
    <DispId(1634689651)> _
    Property AppliedObjectStyle() As <MarshalAs(UnmanagedType.Interface)> ObjectStyle
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1095725945)> _
    Sub ApplyObjectStyle(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [Using] As ObjectStyle, <[In]()> Optional ByVal ClearingOverrides As Boolean = True, <[In]()> Optional ByVal ClearingOverridesThroughRootObjectStyle As Boolean = False)
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1886151011)> _
    Function Place(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal FileName As String, <[In]()> Optional ByVal ShowingOptions As Boolean = False) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1333162606)> _
    ReadOnly Property Overridden() As Boolean
    ''' <summary>
    ''' This property is typed as a VARIANT rather than a specific interface, so callers must test
    ''' what it holds before casting it.
    ''' </summary>
    <DispId(1870033520)> _
    ReadOnly Property OverriddenMasterPageItem() As <MarshalAs(UnmanagedType.Struct)> Object
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1870033522)> _
    Function Override(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal DestinationPage As Page) As <MarshalAs(UnmanagedType.Struct)> Object
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1919774582)> _
    Sub RemoveOverride()
    <DispId(1886154347)> _
    ReadOnly Property ItemLink() As <MarshalAs(UnmanagedType.Interface)> Link
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1685349224)> _
    Sub Detach()
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1684368495)> _
    Sub Delete()
    ''' <summary>
    ''' The bounds are exchanged as a VARIANT, which can carry an array. A value read here is an
    ''' Object that the caller has to unpack, and a value written here is passed to the server as it
    ''' is.
    ''' </summary>
    <DispId(1734504036)> _
    Property GeometricBounds() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1986162276)> _
    Property VisibleBounds() As <MarshalAs(UnmanagedType.Struct)> Object
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1718187107)> _
    Sub Fit(<[In]()> ByVal Given As idFitOptions)
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1718380912)> _
    Sub FlipItem(<[In]()> ByVal Given As idFlipItemOptions, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal Around As Object = Nothing, <[In]()> Optional ByVal TransformingContent As Boolean = True)
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1685418085)> _
    Function Duplicate(<[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal By As Object = Nothing) As <MarshalAs(UnmanagedType.Interface)> PageItem
    ''' <summary>
    ''' To and By are both optional VARIANTs, so a call that supplies neither still sends two empty
    ''' VARIANTs. Any check on which of the two is required happens in the server.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1836021349)> _
    Sub Move(<[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal [To] As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal By As Object = Nothing, <[In]()> Optional ByVal TransformingContent As Boolean = True)
    <DispId(1884046451)> _
    Property LocalDisplaySetting() As idDisplaySettingOptions
    <DispId(1231901808)> _
    ReadOnly Property ImageTypeName() As <MarshalAs(UnmanagedType.BStr)> String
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
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1801745012)> _
    Sub Rotate(<[In]()> ByVal By As Double, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal Around As Object = Nothing, <[In]()> Optional ByVal ConsideringCurrentRotation As Boolean = False, <[In]()> Optional ByVal TransformingContent As Boolean = True, <[In]()> Optional ByVal ConsideringParentsRotation As Boolean = False)
    ''' <summary>
    ''' Unlike the Double-typed HorizontalScale and VerticalScale properties above, these scale
    ''' arguments are VARIANTs and accept whatever type the caller passes.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1935892844)> _
    Sub Resize(<[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal HorizontalScale As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal VerticalScale As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal Around As Object = Nothing, <[In]()> Optional ByVal ConsideringCurrentScale As Boolean = False, <[In]()> Optional ByVal TransformingContent As Boolean = True, <[In]()> Optional ByVal ConsideringParentsScale As Boolean = False)
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1399350642)> _
    Sub Shear(<[In]()> ByVal By As Double, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal Around As Object = Nothing, <[In]()> Optional ByVal ShearAxisAngle As Double = 0, <[In]()> Optional ByVal ConsideringCurrentShear As Boolean = False, <[In]()> Optional ByVal TransformingContent As Boolean = True, <[In]()> Optional ByVal ConsideringParentsShear As Boolean = False)
    ''' <summary>
    ''' This function and the three that follow take no arguments and return a VARIANT, so what each
    ''' one yields can only be learned by inspecting the Object at run time.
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
    ''' Id is read-only here, so it can be read through this interface but never assigned through
    ''' it.
    ''' </summary>
    <DispId(1229201440)> _
    ReadOnly Property Id() As Integer
    <DispId(1886675303)> _
    Property Label() As <MarshalAs(UnmanagedType.BStr)> String
    ''' <summary>
    ''' Parent is a VARIANT rather than a typed interface, so the kind of container it returns is
    ''' not fixed by this declaration.
    ''' </summary>
    <DispId(1885434469)> _
    ReadOnly Property Parent() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1885955192)> _
    ReadOnly Property Index() As Integer
    ''' <summary>
    ''' Format goes to the server as a VARIANT and To as a BSTR. The trailing Using parameter is an
    ''' optional VARIANT and is sent empty when omitted.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1702391924)> _
    Sub Export(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal Format As Object, <[In](), MarshalAs(UnmanagedType.BStr)> ByVal [To] As String, <[In]()> Optional ByVal ShowingOptions As Boolean = False, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal [Using] As Object = Nothing)
    ''' <summary>
    ''' Key and Value both marshal as BSTRs, and the server stores them. Nothing on the managed side
    ''' keeps a copy.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1768836194)> _
    Sub InsertLabel(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal Key As String, <[In](), MarshalAs(UnmanagedType.BStr)> ByVal Value As String)
    ''' <summary>
    ''' The result comes back as a BSTR and is converted to a managed String by the interop layer.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1702382690)> _
    Function ExtractLabel(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal Key As String) As <MarshalAs(UnmanagedType.BStr)> String
End Interface
End Namespace
