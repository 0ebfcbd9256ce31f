' Declares a late-bound COM dispatch interface that .NET code uses to drive a placed-image object:
' placing files, applying styles and XML, transforming geometry, exporting, labelling, and reading
' or setting appearance properties. Because the interface is IDispatch-only, the runtime invokes
' each member by looking up its DispId through IDispatch::Invoke rather than by vtable position.
' Each DispId must therefore match the server's, while member order does not matter. The MarshalAs
' attributes fix the wire form of each value: strings travel as BSTRs, object references as
' interface pointers, and Object-typed slots as VARIANTs.
Option Explicit On 

Imports System.Runtime.InteropServices

Namespace InDesign
	''' <summary>
	''' ComImport means .NET never supplies an implementation, so instances only come from the COM
	''' server. Casting a returned object to Image makes the runtime query for this Guid, and the
	''' cast fails if the server does not support that interface ID.
	''' </summary>
	<ComImport(), Guid("77617582-D3DE-11D1-AAA6-00C04FA349C7"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)> _
	Public Interface Image
		''' <summary>
		''' The brackets around Using escape a Visual Basic keyword so the parameter keeps the
		''' server's name; To and In are escaped the same way throughout.
		''' </summary>
		<DispId(1937010546)> _
		Function Store( _
			<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [Using] As Library _
			) As <MarshalAs(UnmanagedType.Interface)> Asset
		<DispId(1483762787)> _
		Sub PlaceXML( _
			<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [Using] As XMLElement _
			)
		<DispId(1483565941)> _
		Sub Markup( _
			<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [Using] As XMLElement _
			)
		''' <summary>
		''' Omitted Optional Booleans are filled in at the call site from the constants declared
		''' here. Leaving out both sends True and False.
		''' </summary>
		<DispId(1095725945)> _
		Sub ApplyObjectStyle( _
			<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [Using] As ObjectStyle, _
			<[In]()> Optional ByVal ClearingOverrides As Boolean = True, _
			<[In]()> Optional ByVal ClearingOverridesThroughRootObjectStyle As Boolean = False _
			)
		''' <summary>
		''' The result arrives as a VARIANT, so the caller gets whatever runtime type the server
		''' chose and must test or cast it before use.
		''' </summary>
		<DispId(1886151011)> _
		Function Place( _
			<[In](), MarshalAs(UnmanagedType.BStr)> ByVal FileName As String, _
			<[In]()> Optional ByVal ShowingOptions As Boolean = False _
			) As <MarshalAs(UnmanagedType.Struct)> Object
		<DispId(1870033522)> _
		Function Override( _
			<[In](), MarshalAs(UnmanagedType.Interface)> ByVal DestinationPage As Page _
			) As <MarshalAs(UnmanagedType.Struct)> Object
		<DispId(1919774582)> _
		Sub RemoveOverride()
		<DispId(1685349224)> _
		Sub Detach()
		<DispId(1684368495)> _
		Sub Delete()
		<DispId(1718187107)> _
		Sub Fit( _
			<[In]()> ByVal Given As idFitOptions _
			)
		''' <summary>
		''' Around is an optional VARIANT, so callers can pass Type.Missing for it, which COM
		''' marshals as an omitted argument rather than as a value.
		''' </summary>
		<DispId(1718380912)> _
		Sub FlipItem( _
			<[In]()> ByVal Given As idFlipItemOptions, _
			<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Around As Object, _
			<[In]()> Optional ByVal TransformingContent As Boolean = True _
			)
		''' <summary>
		''' The returned copy is typed as the broader PageItem interface rather than Image.
		''' </summary>
		<DispId(1685418085)> _
		Function Duplicate( _
			<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal By As Object _
			) As <MarshalAs(UnmanagedType.Interface)> PageItem
		<DispId(1836021349)> _
		Sub Move( _
			<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal [To] As Object, _
			<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal By As Object, _
			<[In]()> Optional ByVal TransformingContent As Boolean = True _
			)
		''' <summary>
		''' Dispatch arguments are positional, so skipping a middle Boolean still sends its declared
		''' default. A call that gives only By therefore also sends False, True and False.
		''' </summary>
		<DispId(1801745012)> _
		Sub Rotate( _
			<[In]()> ByVal By As Double, _
			<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Around As Object, _
			<[In]()> Optional ByVal ConsideringCurrentRotation As Boolean = False, _
			<[In]()> Optional ByVal TransformingContent As Boolean = True, _
			<[In]()> Optional ByVal ConsideringParentsRotation As Boolean = False _
			)
		''' <summary>
		''' Unlike Rotate's Double angle, both scales are VARIANTs and are not checked at compile
		''' time; any value the server rejects only fails at call time.
		''' </summary>
		<DispId(1935892844)> _
		Sub Resize( _
			<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal HorizontalScale As Object, _
			<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal VerticalScale As Object, _
			<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Around As Object, _
			<[In]()> Optional ByVal ConsideringCurrentScale As Boolean = False, _
			<[In]()> Optional ByVal TransformingContent As Boolean = True, _
			<[In]()> Optional ByVal ConsideringParentsScale As Boolean = False _
			)
		<DispId(1399350642)> _
		Sub Shear( _
			<[In]()> ByVal By As Double, _
			<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Around As Object, _
			<[In]()> Optional ByVal ShearAxisAngle As Double = 0.0R, _
			<[In]()> Optional ByVal ConsideringCurrentShear As Boolean = False, _
			<[In]()> Optional ByVal TransformingContent As Boolean = True, _
			<[In]()> Optional ByVal ConsideringParentsShear As Boolean = False _
			)
		<DispId(1416773991)> _
		Function TransformAgain() As <MarshalAs(UnmanagedType.Struct)> Object
		<DispId(1416778561)> _
		Function TransformSequenceAgain() As <MarshalAs(UnmanagedType.Struct)> Object
		<DispId(1416773961)> _
		Function TransformAgainIndividually() As <MarshalAs(UnmanagedType.Struct)> Object
		<DispId(1416778569)> _
		Function TransformSequenceAgainIndividually() As <MarshalAs(UnmanagedType.Struct)> Object
		''' <summary>
		''' ShowingOptions gets its default from DefaultParameterValue metadata with the Optional
		''' attribute, not from the Visual Basic Optional keyword, so the stored value is False.
		''' Format is a required VARIANT, while Using may be omitted.
		''' </summary>
		<DispId(1702391924)> _
		Sub Export( _
			<[In](), MarshalAs(UnmanagedType.Struct)> ByVal Format As Object, _
			<[In](), MarshalAs(UnmanagedType.BStr)> ByVal [To] As String, _
			<[In](), [Optional](), DefaultParameterValue(False)> ByVal ShowingOptions As Boolean, _
			<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal [Using] As Object _
			)
		<DispId(1768836194)> _
		Sub InsertLabel( _
			<[In](), MarshalAs(UnmanagedType.BStr)> ByVal Key As String, _
			<[In](), MarshalAs(UnmanagedType.BStr)> ByVal Value As String _
			)
		''' <summary>
		''' Reads back the string stored under the same Key by InsertLabel. Both sides exchange
		''' plain BSTRs.
		''' </summary>
		<DispId(1702382690)> _
		Function ExtractLabel( _
			<[In](), MarshalAs(UnmanagedType.BStr)> ByVal Key As String _
			) As <MarshalAs(UnmanagedType.BStr)> String
		''' <summary>
		''' Members declared ReadOnly expose only a getter. Every other Property uses its single
		''' DispId for both the get and the put dispatch calls.
		''' </summary>
		<DispId(1482782830)> _
		ReadOnly Property AssociatedXMLElement() As <MarshalAs(UnmanagedType.Interface)> XMLItem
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
		''' Offsets, blur radius and feather width are VARIANTs, while opacity, spread and noise are
		''' plain Doubles. Assignments to the VARIANT slots are not type-checked until the server
		''' receives them.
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
		<DispId(1768910960)> _
		ReadOnly Property ImageIOPreferences() As <MarshalAs(UnmanagedType.Interface)> ImageIOPreference
		<DispId(1735552121)> _
		ReadOnly Property GraphicLayerOptions() As <MarshalAs(UnmanagedType.Interface)> GraphicLayerOption
		''' <summary>
		''' FillColor is a VARIANT rather than the Swatch interface that ShadowColor uses, so
		''' reading it may return a value that is not a Swatch.
		''' </summary>
		<DispId(1718379372)> _
		Property FillColor() As <MarshalAs(UnmanagedType.Struct)> Object
		<DispId(1718185076)> _
		Property FillTint() As Double
		<DispId(1870033010)> _
		Property OverprintFill() As Boolean
		<DispId(1852797042)> _
		Property Nonprinting() As Boolean
		<DispId(1668051824)> _
		ReadOnly Property Space() As <MarshalAs(UnmanagedType.BStr)> String
		<DispId(1097887849)> _
		ReadOnly Property ActualPpi() As <MarshalAs(UnmanagedType.Struct)> Object
		<DispId(1164996713)> _
		ReadOnly Property EffectivePpi() As <MarshalAs(UnmanagedType.Struct)> Object
		<DispId(1634689651)> _
		Property AppliedObjectStyle() As <MarshalAs(UnmanagedType.Interface)> ObjectStyle
		<DispId(1229156460)> _
		ReadOnly Property ProfileList() As <MarshalAs(UnmanagedType.Struct)> Object
		<DispId(1383092338)> _
		Property Profile() As <MarshalAs(UnmanagedType.Struct)> Object
		<DispId(1229154665)> _
		Property ImageRenderingIntent() As idRenderingIntent
		<DispId(1333162606)> _
		ReadOnly Property Overridden() As Boolean
		<DispId(1870033520)> _
		ReadOnly Property OverriddenMasterPageItem() As <MarshalAs(UnmanagedType.Struct)> Object
		<DispId(1886154347)> _
		ReadOnly Property ItemLink() As <MarshalAs(UnmanagedType.Interface)> Link
		''' <summary>
		''' Both bounds properties are settable VARIANTs, so the shape of the value written is
		''' enforced only by the server at dispatch time.
		''' </summary>
		<DispId(1734504036)> _
		Property GeometricBounds() As <MarshalAs(UnmanagedType.Struct)> Object
		<DispId(1986162276)> _
		Property VisibleBounds() As <MarshalAs(UnmanagedType.Struct)> Object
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
		''' <summary>
		''' Id is a read-only 32-bit Integer. Index below is also read-only and is likewise an
		''' Integer.
		''' </summary>
		<DispId(1229201440)> _
		ReadOnly Property Id() As Integer
		<DispId(1886675303)> _
		Property Label() As <MarshalAs(UnmanagedType.BStr)> String
		''' <summary>
		''' Parent is typed Object rather than a specific interface, so callers must cast it to
		''' whatever interface the returned object actually supports.
		''' </summary>
		<DispId(1885434469)> _
		ReadOnly Property Parent() As <MarshalAs(UnmanagedType.Struct)> Object
		<DispId(1885955192)> _
		ReadOnly Property Index() As Integer

	End Interface
End Namespace
