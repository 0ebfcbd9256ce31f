' Declares a late-bound COM view of a placed graphic item in the host application, so managed code
' can place, transform, restyle, label and export it. Because the interface is IDispatch-only,
' every call goes through IDispatch::Invoke using the DispId on the member, not a vtable slot. The
' order of members here therefore has no effect, but each DispId and each parameter position must
' match the host's dispatch interface exactly. Object-typed parameters and results travel as
' VARIANTs, interface-typed ones as COM interface pointers, and strings as BSTRs.
Option Explicit On
Option Strict On
Option Infer On


Namespace InDesign

    ''' <summary>
    ''' See PageItem Interface in the DOM for current info.
    ''' </summary>
    <System.Runtime.InteropServices.ComImport()> _
    <System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)> _
    <System.Runtime.InteropServices.Guid("62E3E8FA-B2EC-41F1-90F2-C5AF3AFBC750")> _
    Public Interface PICT
        ''' <summary>
        ''' The library goes to the host as an interface pointer, and the returned pointer is
        ''' wrapped as an Asset. The brackets around Using only escape the VB keyword; the host
        ''' never sees the name, because arguments are matched by position under the DispId.
        ''' </summary>
        <System.Runtime.InteropServices.DispId(1937010546)> _
        Function Store( _
            <System.Runtime.InteropServices.In(), _
            System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> _
            ByVal [Using] As Library) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> Asset
        ''' <summary>
        ''' Omitted flags are filled in at each call site with True and False, so the host always
        ''' receives all three arguments. Because VB compiles optional defaults into the caller,
        ''' changing them here only affects callers that are recompiled.
        ''' </summary>
        <System.Runtime.InteropServices.DispId(1095725945)> _
        Sub ApplyObjectStyle( _
            <System.Runtime.InteropServices.In(), _
            System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> _
            ByVal [Using] As ObjectStyle, _
            <System.Runtime.InteropServices.In()> _
            Optional ByVal ClearingOverrides As Boolean = True, _
            <System.Runtime.InteropServices.In()> _
            Optional ByVal ClearingOverridesThroughRootObjectStyle As Boolean = False)
        ''' <summary>
        ''' FileName is marshaled as a BSTR and the result comes back as an untyped VARIANT. Under
        ''' Option Strict On, a caller must cast the result explicitly before using any member on
        ''' it.
        ''' </summary>
        <System.Runtime.InteropServices.DispId(1886151011)> _
        Function Place( _
            <System.Runtime.InteropServices.In(), _
            System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> _
            ByVal FileName As String, _
            <System.Runtime.InteropServices.In()> _
            Optional ByVal ShowingOptions As Boolean = False) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object
        ''' <summary>
        ''' The page is passed as an interface pointer. The result is a VARIANT whose type is
        ''' decided by the host at run time, so callers should test it with TypeOf or TryCast rather
        ''' than assume a type.
        ''' </summary>
        <System.Runtime.InteropServices.DispId(1870033522)> _
        Function Override( _
            <System.Runtime.InteropServices.In(), _
            System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> _
            ByVal DestinationPage As Page) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object
        ''' <summary>
        ''' This and the next two members take no arguments, so the dispatch call carries only the
        ''' DispId.
        ''' </summary>
        <System.Runtime.InteropServices.DispId(1919774582)> _
        Sub RemoveOverride()
        <System.Runtime.InteropServices.DispId(1685349224)> _
        Sub Detach()
        <System.Runtime.InteropServices.DispId(1684368495)> _
        Sub Delete()
        ''' <summary>
        ''' The enum crosses as its underlying integer value, so a mismatch between this enum's
        ''' values and the host's is not caught until run time.
        ''' </summary>
        <System.Runtime.InteropServices.DispId(1718187107)> _
        Sub Fit( _
            <System.Runtime.InteropServices.In()> _
            ByVal Given As idFitOptions)
        ''' <summary>
        ''' Around has the Optional attribute but no default. When it is left out, VB passes
        ''' Reflection.Missing, which interop sends as a missing-parameter VARIANT, so the host
        ''' chooses the reference point. TransformingContent falls back to True.
        ''' </summary>
        <System.Runtime.InteropServices.DispId(1718380912)> _
        Sub FlipItem( _
            <System.Runtime.InteropServices.In()> _
            ByVal Given As idFlipItemOptions, _
            <System.Runtime.InteropServices.In(), _
            System.Runtime.InteropServices.Optional(), _
            System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> _
            ByVal Around As Object, _
            <System.Runtime.InteropServices.In()> _
            Optional ByVal TransformingContent As Boolean = True)
        ''' <summary>
        ''' The result is typed as PageItem, not PICT, so a caller that needs members only found
        ''' here must cast the returned object.
        ''' </summary>
        <System.Runtime.InteropServices.DispId(1685418085)> _
        Function Duplicate( _
            <System.Runtime.InteropServices.In(), _
            System.Runtime.InteropServices.Optional(), _
            System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> _
            ByVal By As Object) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> PageItem
        ''' <summary>
        ''' To and By are each optional on their own, and either can be left out independently.
        ''' Because arguments are positional under the DispId, supply By by name when To is omitted,
        ''' so it is not taken for To.
        ''' </summary>
        <System.Runtime.InteropServices.DispId(1836021349)> _
        Sub Move( _
            <System.Runtime.InteropServices.In(), _
            System.Runtime.InteropServices.Optional(), _
            System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> _
            ByVal [To] As Object, _
            <System.Runtime.InteropServices.In(), _
            System.Runtime.InteropServices.Optional(), _
            System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> _
            ByVal By As Object, _
            <System.Runtime.InteropServices.In()> _
            Optional ByVal TransformingContent As Boolean = True)
        ''' <summary>
        ''' Only the angle is required. The three trailing flags default to False, True and False;
        ''' they share a type, so passing them by position in the wrong order compiles cleanly and
        ''' silently changes the request. Named arguments avoid this.
        ''' </summary>
        <System.Runtime.InteropServices.DispId(1801745012)> _
        Sub Rotate( _
            <System.Runtime.InteropServices.In()> _
            ByVal By As Double, _
            <System.Runtime.InteropServices.In(), _
            System.Runtime.InteropServices.Optional(), _
            System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> _
            ByVal Around As Object, _
            <System.Runtime.InteropServices.In()> _
            Optional ByVal ConsideringCurrentRotation As Boolean = False, _
            <System.Runtime.InteropServices.In()> _
            Optional ByVal TransformingContent As Boolean = True, _
            <System.Runtime.InteropServices.In()> _
            Optional ByVal ConsideringParentsRotation As Boolean = False)
        ''' <summary>
        ''' All three leading parameters are optional VARIANTs, so a call with no arguments
        ''' compiles. Whether such a call is accepted is decided only when the host handles it.
        ''' </summary>
        <System.Runtime.InteropServices.DispId(1935892844)> _
        Sub Resize( _
            <System.Runtime.InteropServices.In(), _
            System.Runtime.InteropServices.Optional(), _
            System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> _
            ByVal HorizontalScale As Object, _
            <System.Runtime.InteropServices.In(), _
            System.Runtime.InteropServices.Optional(), _
            System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> _
            ByVal VerticalScale As Object, _
            <System.Runtime.InteropServices.In(), _
            System.Runtime.InteropServices.Optional(), _
            System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> _
            ByVal Around As Object, _
            <System.Runtime.InteropServices.In()> _
            Optional ByVal ConsideringCurrentScale As Boolean = False, _
            <System.Runtime.InteropServices.In()> _
            Optional ByVal TransformingContent As Boolean = True, _
            <System.Runtime.InteropServices.In()> _
            Optional ByVal ConsideringParentsScale As Boolean = False)
        ''' <summary>
        ''' ShearAxisAngle is a Double that defaults to 0 and sits before the boolean flags. A
        ''' numeric argument meant for a flag will therefore land in the angle if the flags are
        ''' given by position.
        ''' </summary>
        <System.Runtime.InteropServices.DispId(1399350642)> _
        Sub Shear( _
            <System.Runtime.InteropServices.In()> _
            ByVal By As Double, _
            <System.Runtime.InteropServices.In(), _
            System.Runtime.InteropServices.Optional(), _
            System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> _
            ByVal Around As Object, _
            <System.Runtime.InteropServices.In()> _
            Optional ByVal ShearAxisAngle As Double = 0, _
            <System.Runtime.InteropServices.In()> _
            Optional ByVal ConsideringCurrentShear As Boolean = False, _
            <System.Runtime.InteropServices.In()> _
            Optional ByVal TransformingContent As Boolean = True, _
            <System.Runtime.InteropServices.In()> _
            Optional ByVal ConsideringParentsShear As Boolean = False)
        ''' <summary>
        ''' This and the next three members are parameterless functions that differ only in DispId.
        ''' Each returns an untyped VARIANT that the caller must cast.
        ''' </summary>
        <System.Runtime.InteropServices.DispId(1416773991)> _
        Function TransformAgain() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object
        <System.Runtime.InteropServices.DispId(1416778561)> _
        Function TransformSequenceAgain() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object
        <System.Runtime.InteropServices.DispId(1416773961)> _
        Function TransformAgainIndividually() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object
        <System.Runtime.InteropServices.DispId(1416778569)> _
        Function TransformSequenceAgainIndividually() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object
        ''' <summary>
        ''' ShowingOptions is made optional with the Optional and DefaultParameterValue attributes
        ''' instead of the VB Optional keyword. For VB callers the effect is the same: an omitted
        ''' value is compiled in as False. Format is a required VARIANT, while Using is an optional
        ''' VARIANT that is sent as missing when left out.
        ''' </summary>
        <System.Runtime.InteropServices.DispId(1702391924)> _
        Sub Export( _
            <System.Runtime.InteropServices.In(), _
            System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> _
            ByVal Format As Object, _
            <System.Runtime.InteropServices.In(), _
            System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> _
            ByVal [To] As String, _
            <System.Runtime.InteropServices.In(), _
            System.Runtime.InteropServices.Optional(), _
            System.Runtime.InteropServices.DefaultParameterValue(False)> _
            ByVal ShowingOptions As Boolean, _
            <System.Runtime.InteropServices.In(), _
            System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), _
            System.Runtime.InteropServices.Optional()> _
            ByVal [Using] As Object)
        ''' <summary>
        ''' Both strings are marshaled as BSTRs. A Nothing string is sent as a null BSTR, not as an
        ''' empty one.
        ''' </summary>
        <System.Runtime.InteropServices.DispId(1768836194)> _
        Sub InsertLabel( _
            <System.Runtime.InteropServices.In(), _
            System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> _
            ByVal Key As String, _
            <System.Runtime.InteropServices.In(), _
            System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> _
            ByVal Value As String)
        ''' <summary>
        ''' The returned BSTR is converted to a managed String. A null BSTR arrives as Nothing, so
        ''' test for Nothing as well as for an empty string.
        ''' </summary>
        <System.Runtime.InteropServices.DispId(1702382690)> _
        Function ExtractLabel( _
            <System.Runtime.InteropServices.In(), _
            System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> _
            ByVal Key As String) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> String
        ''' <summary>
        ''' The property is read-only and returns an interface pointer wrapped as XMLItem. It may be
        ''' Nothing if the host returns a null pointer.
        ''' </summary>
        <System.Runtime.InteropServices.DispId(1482782830)> _
        ReadOnly Property AssociatedXMLElement() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> XMLItem
        ''' <summary>
        ''' The transparency and effect settings from here on are read/write. A get and a put on the
        ''' same property are separate Invoke calls that share its DispId.
        ''' </summary>
        <System.Runtime.InteropServices.DispId(2020622957)> _
        Property BlendMode() As idBlendMode
        <System.Runtime.InteropServices.DispId(2020622959)> _
        Property Opacity() As Double
        <System.Runtime.InteropServices.DispId(2020622955)> _
        Property KnockoutGroup() As Boolean
        <System.Runtime.InteropServices.DispId(2020622953)> _
        Property IsolateBlending() As Boolean
        <System.Runtime.InteropServices.DispId(2020627309)> _
        Property ShadowMode() As idShadowMode
        <System.Runtime.InteropServices.DispId(2020627298)> _
        Property ShadowBlendMode() As idBlendMode
        ''' <summary>
        ''' This and the other Object-typed effect values accept any value that converts to a
        ''' VARIANT. The host checks what it actually accepts only at run time, so an unsuitable
        ''' value fails on assignment, not at compile time.
        ''' </summary>
        <System.Runtime.InteropServices.DispId(2020627320)> _
        Property ShadowXOffset() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object
        <System.Runtime.InteropServices.DispId(2020627321)> _
        Property ShadowYOffset() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object
        <System.Runtime.InteropServices.DispId(2020627314)> _
        Property ShadowBlurRadius() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object
        ''' <summary>
        ''' The color is exchanged as a Swatch interface pointer, not as a value, so reading it
        ''' gives a live wrapper around the host's object.
        ''' </summary>
        <System.Runtime.InteropServices.DispId(2020627299)> _
        Property ShadowColor() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> Swatch
        <System.Runtime.InteropServices.DispId(2020627311)> _
        Property ShadowOpacity() As Double
        <System.Runtime.InteropServices.DispId(2020628077)> _
        Property FeatherMode() As idFeatherMode
        <System.Runtime.InteropServices.DispId(2020628087)> _
        Property FeatherWidth() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object
        <System.Runtime.InteropServices.DispId(2020628067)> _
        Property FeatherCornerType() As idFeatherCornerType
        <System.Runtime.InteropServices.DispId(2020627315)> _
        Property ShadowSpread() As Double
        <System.Runtime.InteropServices.DispId(2020627310)> _
        Property ShadowNoise() As Double
        <System.Runtime.InteropServices.DispId(2020628078)> _
        Property FeatherNoise() As Double
        ''' <summary>
        ''' The property has no setter, so the settings are changed through members of the returned
        ''' object, not by assigning a new one.
        ''' </summary>
        <System.Runtime.InteropServices.DispId(1954051954)> _
        ReadOnly Property TextWrapPreferences() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> TextWrapPreference
        ''' <summary>
        ''' Like the text wrap settings, this is read-only, and changes go through the returned
        ''' ClippingPathSettings object.
        ''' </summary>
        <System.Runtime.InteropServices.DispId(1885565044)> _
        ReadOnly Property ClippingPath() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> ClippingPathSettings
        <System.Runtime.InteropServices.DispId(1852797042)> _
        Property Nonprinting() As Boolean
        ''' <summary>
        ''' Assigning this property gives no control over the override flags; use ApplyObjectStyle
        ''' when those need to be chosen.
        ''' </summary>
        <System.Runtime.InteropServices.DispId(1634689651)> _
        Property AppliedObjectStyle() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> ObjectStyle
        <System.Runtime.InteropServices.DispId(1333162606)> _
        ReadOnly Property Overridden() As Boolean
        ''' <summary>
        ''' The result is an untyped VARIANT, so callers must cast it after checking its type.
        ''' </summary>
        <System.Runtime.InteropServices.DispId(1870033520)> _
        ReadOnly Property OverriddenMasterPageItem() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object
        <System.Runtime.InteropServices.DispId(1886154347)> _
        ReadOnly Property ItemLink() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> Link
        ''' <summary>
        ''' Both bounds properties are read and written as VARIANTs. Under Option Strict On, a value
        ''' read here must be cast explicitly, and a value written is checked only by the host.
        ''' </summary>
        <System.Runtime.InteropServices.DispId(1734504036)> _
        Property GeometricBounds() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object
        <System.Runtime.InteropServices.DispId(1986162276)> _
        Property VisibleBounds() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object
        <System.Runtime.InteropServices.DispId(1884046451)> _
        Property LocalDisplaySetting() As idDisplaySettingOptions
        <System.Runtime.InteropServices.DispId(1231901808)> _
        ReadOnly Property ImageTypeName() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> String
        ''' <summary>
        ''' Each of the four transform values from here on has a matching Absolute counterpart with
        ''' its own DispId. Reading or writing one is a separate dispatch call from the other.
        ''' </summary>
        <System.Runtime.InteropServices.DispId(1801547367)> _
        Property RotationAngle() As Double
        <System.Runtime.InteropServices.DispId(1884514418)> _
        Property ShearAngle() As Double
        <System.Runtime.InteropServices.DispId(1885895283)> _
        Property HorizontalScale() As Double
        <System.Runtime.InteropServices.DispId(1886811251)> _
        Property VerticalScale() As Double
        <System.Runtime.InteropServices.DispId(1096904295)> _
        Property AbsoluteRotationAngle() As Double
        <System.Runtime.InteropServices.DispId(1098083191)> _
        Property AbsoluteShearAngle() As Double
        <System.Runtime.InteropServices.DispId(1097366131)> _
        Property AbsoluteHorizontalScale() As Double
        <System.Runtime.InteropServices.DispId(1098282099)> _
        Property AbsoluteVerticalScale() As Double
        ''' <summary>
        ''' This is a 32-bit Integer with no setter.
        ''' </summary>
        <System.Runtime.InteropServices.DispId(1229201440)> _
        ReadOnly Property Id() As Integer
        ''' <summary>
        ''' Label is a single read/write string and is separate from the keyed values handled by
        ''' InsertLabel and ExtractLabel.
        ''' </summary>
        <System.Runtime.InteropServices.DispId(1886675303)> _
        Property Label() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> String
        ''' <summary>
        ''' The parent is returned as an untyped VARIANT because its type varies. Use TypeOf or
        ''' TryCast to find out what it is before using it.
        ''' </summary>
        <System.Runtime.InteropServices.DispId(1885434469)> _
        ReadOnly Property Parent() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object
        ''' <summary>
        ''' Read-only 32-bit Integer, marshaled by value on each read.
        ''' </summary>
        <System.Runtime.InteropServices.DispId(1885955192)> _
        ReadOnly Property Index() As Integer
    End Interface

End Namespace
