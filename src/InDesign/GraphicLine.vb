' Declares, with no managed implementation, the COM dispatch interface that managed code uses to
' drive a graphic line in the host application's scripting object model. ComImport and the Guid
' let the runtime cast a COM object it receives to this interface. InterfaceIsIDispatch makes
' every member call go through IDispatch with the member's DispId, so dispatch depends on the
' DispId and not on the name or the order of members. All state lives in the COM object; many
' members take or return other interfaces of this namespace, so calls chain through the object
' model.
Imports System.Runtime.InteropServices

Namespace InDesign
	'--------------------------------------------------------------------------------
	'    interface GraphicLine 
	'--------------------------------------------------------------------------------
	<	ComImport(), _
		Guid("7761757C-D3DE-11D1-AAA6-00C04FA349C7"), _
		InterfaceType(ComInterfaceType.InterfaceIsIDispatch) >  _
	Public Interface GraphicLine
		#Region "Methods / Properties"
		'----------------------------------------------------------------------------
		'   Methods
		'----------------------------------------------------------------------------
			<DispId(1937010546)>  _
		Function Store(ByVal [Using] As Library) As Asset

			<DispId(1483762787)>  _
		Sub PlaceXML(ByVal [Using] As XMLElement) 

			<DispId(1483565941)>  _
		Sub Markup(ByVal [Using] As XMLElement) 

			''' <summary>
			''' When ShowingOptions is omitted, the VB compiler inserts False at the call site, so
			''' the server always receives two arguments; the result is typed Object, so callers
			''' must cast or inspect it.
			''' </summary>
			<DispId(1886151011)>  _
		Function Place( _
				ByVal FileName As String, _
				Optional ByVal ShowingOptions As Boolean = False _
			) _
		As Object

			''' <summary>
			''' The interface imposes no call order among Override, RemoveOverride, Overridden and
			''' OverriddenMasterPageItem; each is dispatched on its own, and any ordering rule is
			''' enforced by the server.
			''' </summary>
			<DispId(1870033522)>  _
		Function Override(ByVal DestinationPage As Page) As Object

			<DispId(1919774582)>  _
		Sub RemoveOverride()

			<DispId(1685349224)>  _
		Sub Detach() 

			''' <summary>
			''' BringToFront, SendToBack, BringForward and SendBackward take no arguments and return
			''' nothing, so any change is visible only by reading the object model again.
			''' </summary>
			<DispId(1651795570)>  _
		Sub BringToFront()

			<DispId(1936613995)>  _
		Sub SendToBack()

			<DispId(1651664498)>  _
		Sub BringForward()

			<DispId(1936614007)>  _
		Sub SendBackward()

			''' <summary>
			''' [With] is bracketed because With is a VB keyword; the path methods below follow the
			''' same pattern, taking an Objects argument and returning a PageItem rather than a
			''' GraphicLine.
			''' </summary>
			<DispId(1296257096)>  _
		Function MakeCompoundPath(ByVal [With] As Objects) As PageItem

			<DispId(1380143176)>  _
		Function ReleaseCompoundPath() As Objects

			<DispId(1230196808)>  _
		Function IntersectPath(ByVal [With] As Objects) As PageItem

			<DispId(1431195720)>  _
		Function AddPath(ByVal [With] As Objects) As PageItem

			<DispId(1145458760)>  _
		Function SubtractPath(ByVal [With] As Objects) As PageItem

			<DispId(1380208712)>  _
		Function MinusBack(ByVal [With] As Objects) As PageItem

			<DispId(1481592904)>  _
		Function ExcludeOverlapPath(ByVal [With] As Objects) As PageItem

			<DispId(1684368495)>  _
		Sub Delete() 

			''' <summary>
			''' Given has no default, so every call must pass an idFitOptions value.
			''' </summary>
			<DispId(1718187107)>  _
		Sub Fit( _
				ByVal Given As idFitOptions _
			) 

			''' <summary>
			''' Arguments reach the server by position, so reordering these parameters would
			''' silently send Around and TransformingContent to the wrong slots.
			''' </summary>
			<DispId(1718380912)>  _
		Sub FlipItem( _
				ByVal Given As idFlipItemOptions, _
				Optional ByVal Around As Object = Nothing, _
				Optional ByVal TransformingContent As Boolean = True _
			) 

			''' <summary>
			''' Omitting By sends Nothing, which is marshaled as an empty variant.
			''' </summary>
			<DispId(1685418085)>  _
		Function Duplicate(Optional ByVal By As Object = Nothing) As PageItem

			<DispId(1920493165)>  _
		Sub ResetScaling() 

			''' <summary>
			''' Both [To] and [By] are optional here, so the managed side accepts a call with
			''' neither; whether that is meaningful is decided by the server.
			''' </summary>
			<DispId(1836021349)>  _
		Sub Move( _
				Optional ByVal [To] As Object = Nothing, _
				Optional ByVal [By] As Object = Nothing, _
				Optional ByVal TransformingContent As Boolean = True _
			) 

			''' <summary>
			''' Only [By] is required; for example, Rotate(45) sends 45, Nothing, False, True and
			''' False, because the compiler fills in each omitted default in declared order.
			''' </summary>
			<DispId(1801745012)>  _
		Sub Rotate( _
				ByVal [By] As Double, _
				Optional ByVal Around As Object = Nothing, _
				Optional ByVal ConsideringCurrentRotation As Boolean = False, _
				Optional ByVal TransformingContent As Boolean = True, _
				Optional ByVal ConsideringParentsRotation As Boolean = False _
			) 

			''' <summary>
			''' Every parameter is optional, so Resize() compiles and sends Nothing, Nothing,
			''' Nothing, False, True and False.
			''' </summary>
			<DispId(1935892844)>  _
		Sub Resize( _
				Optional ByVal HorizontalScale As Object = Nothing, _
				Optional ByVal VerticalScale As Object = Nothing, _
				Optional ByVal Around As Object = Nothing, _
				Optional ByVal ConsideringCurrentScale As Boolean = False, _
				Optional ByVal TransformingContent As Boolean = True, _
				Optional ByVal ConsideringParentsScale As Boolean = False _
			) 

			''' <summary>
			''' ShearAxisAngle defaults to 0.0, so Shear(10) sends an axis angle of 0.0 alongside
			''' the 10.
			''' </summary>
			<DispId(1399350642)>  _
		Sub Shear(ByVal [By] As Double, _
				Optional ByVal Around As Object = Nothing, _
				Optional ByVal ShearAxisAngle As Double = 0.0, _
				Optional ByVal ConsideringCurrentShear As Boolean = False, _
				Optional ByVal TransformingContent As Boolean = True, _
				Optional ByVal ConsideringParentsShear As Boolean = False _
			) 

			''' <summary>
			''' The four TransformAgain variants return Object, so their results are late-bound and
			''' must be cast before early-bound use.
			''' </summary>
			<DispId(1416773991)>  _
		Function TransformAgain() As Object

			<DispId(1416778561)>  _
		Function TransformSequenceAgain() As Object

			<DispId(1416773961)>  _
		Function TransformAgainIndividually() As Object

			<DispId(1416778569)>  _
		Function TransformSequenceAgainIndividually() As Object

			''' <summary>
			''' When ClearingOverrides is omitted, it is sent as True, while
			''' ClearingOverridesThroughRootObjectStyle is sent as False.
			''' </summary>
			<DispId(1095725945)>  _
		Sub ApplyObjectStyle( _
				ByVal [Using] As ObjectStyle, _
				Optional ByVal ClearingOverrides As Boolean = True, _
				Optional ByVal ClearingOverridesThroughRootObjectStyle As Boolean = False _
			) 

			''' <summary>
			''' Format and [Using] are typed Object, so the compiler does not check them; the value
			''' is marshaled as a variant and the server decides whether it is accepted.
			''' </summary>
			<DispId(1702391924)>  _
		Sub Export( _
				ByVal Format As Object, _
				ByVal [To] As String, _
				Optional ByVal ShowingOptions As Boolean = False, _
				Optional ByVal [Using] As Object = Nothing _
			) 

			''' <summary>
			''' [Select] is bracketed because Select is a VB keyword; omitting the argument sends
			''' idReplaceWith.
			''' </summary>
			<DispId(1936026740)>  _
		Sub [Select]( _
				Optional ByVal ExistingSelection As idSelectionOptions = idSelectionOptions.idReplaceWith _
			) 

			''' <summary>
			''' InsertLabel and ExtractLabel use the same string Key, so a value stored under one
			''' key is read back only with an identical key string.
			''' </summary>
			<DispId(1768836194)>  _
		Sub InsertLabel( _
				ByVal Key As String, _
				ByVal Value As String _
			) 

			<DispId(1702382690)>  _
		Function ExtractLabel(ByVal Key As String) As String

		'----------------------------------------------------------------------------
		'   Properties
		'----------------------------------------------------------------------------
			<DispId(1883328371)>  _
		ReadOnly Property AnchoredObjectSettings() As AnchoredObjectSetting

			<DispId(1954051954)>  _
		ReadOnly Property TextWrapPreferences() As TextWrapPreference

			''' <summary>
			''' A property without ReadOnly has both a getter and a setter, and both are dispatched
			''' with the same DispId, as a get and a put.
			''' </summary>
			<DispId(1668183156)>  _
		Property ContentType() As idContentType

			<DispId(1482782830)>  _
		ReadOnly Property AssociatedXMLElement() As XMLItem

			<DispId(2020622957)>  _
		Property BlendMode() As idBlendMode

			<DispId(2020622959)>  _
		Property Opacity() As Double

			<DispId(2020622955)>  _
		Property KnockoutGroup() As Boolean

			<DispId(2020622953)>  _
		Property IsolateBlending() As Boolean

			<DispId(2020627309)>  _
		Property ShadowMode() As idShadowMode

			<DispId(2020627298)>  _
		Property ShadowBlendMode() As idBlendMode

			''' <summary>
			''' The offsets, blur radius and feather width are typed Object rather than Double, so
			''' assignments are not type-checked and any value read back arrives as a variant.
			''' </summary>
			<DispId(2020627320)>  _
		Property ShadowXOffset() As Object

			<DispId(2020627321)>  _
		Property ShadowYOffset() As Object

			<DispId(2020627314)>  _
		Property ShadowBlurRadius() As Object

			<DispId(2020627299)>  _
		Property ShadowColor() As Swatch

			<DispId(2020627311)>  _
		Property ShadowOpacity() As Double

			<DispId(2020628077)>  _
		Property FeatherMode() As idFeatherMode

			<DispId(2020628087)>  _
		Property FeatherWidth() As Object

			<DispId(2020628067)>  _
		Property FeatherCornerType() As idFeatherCornerType

			<DispId(2020627315)>  _
		Property ShadowSpread() As Double

			<DispId(2020627310)>  _
		Property ShadowNoise() As Double

			<DispId(2020628078)>  _
		Property FeatherNoise() As Double

			<DispId(1333162606)>  _
		ReadOnly Property Overridden() As Boolean

			<DispId(1870033520)>  _
		ReadOnly Property OverriddenMasterPageItem() As Object

			''' <summary>
			''' GeometricBounds and VisibleBounds are typed Object, so reading them yields a
			''' late-bound value that callers must convert before indexing or arithmetic.
			''' </summary>
			<DispId(1734504036)>  _
		Property GeometricBounds() As Object

			<DispId(1986162276)>  _
		Property VisibleBounds() As Object

			''' <summary>
			''' FillColor and StrokeColor are typed Object, unlike ShadowColor and GapColor, which
			''' are typed Swatch, so a value read from them needs a cast before Swatch members can
			''' be used early-bound.
			''' </summary>
			<DispId(1718379372)>  _
		Property FillColor() As Object

			<DispId(1718185076)>  _
		Property FillTint() As Double

			<DispId(1870033010)>  _
		Property OverprintFill() As Boolean

			<DispId(1819178868)>  _
		Property StrokeWeight() As Object

			<DispId(1835627634)>  _
		Property MiterLimit() As Double

			<DispId(1701733475)>  _
		Property EndCap() As idEndCap

			<DispId(1701733482)>  _
		Property EndJoin() As idEndJoin

			<DispId(1937011833)>  _
		Property StrokeType() As StrokeStyle

			<DispId(1399021930)>  _
		Property StrokeCornerAdjustment() As idStrokeCornerAdjustment

			''' <summary>
			''' StrokeDashAndGap is typed Object, so its element layout is not described by this
			''' declaration.
			''' </summary>
			<DispId(1399087463)>  _
		Property StrokeDashAndGap() As Object

			<DispId(1819043182)>  _
		Property LeftLineEnd() As idArrowHead

			<DispId(1919706478)>  _
		Property RightLineEnd() As idArrowHead

			<DispId(1819173740)>  _
		Property StrokeColor() As Object

			<DispId(1818848884)>  _
		Property StrokeTint() As Double

			<DispId(1885562214)>  _
		Property CornerEffect() As idCornerEffects

			<DispId(1885565540)>  _
		Property CornerRadius() As Double

			<DispId(1885827956)>  _
		Property GradientFillStart() As Object

			<DispId(1885824620)>  _
		Property GradientFillLength() As Object

			<DispId(1885824609)>  _
		Property GradientFillAngle() As Double

			<DispId(1885827955)>  _
		Property GradientStrokeStart() As Object

			<DispId(1885827948)>  _
		Property GradientStrokeLength() As Object

			<DispId(1885827937)>  _
		Property GradientStrokeAngle() As Double

			<DispId(1936684656)>  _
		Property OverprintStroke() As Boolean

			<DispId(1734438979)>  _
		Property GapColor() As Swatch

			<DispId(1734438996)>  _
		Property GapTint() As Double

			<DispId(1734438991)>  _
		Property OverprintGap() As Boolean

			<DispId(1937011265)>  _
		Property StrokeAlignment() As idStrokeAlignment

			<DispId(1852797042)>  _
		Property Nonprinting() As Boolean

			<DispId(1885957234)>  _
		Property ItemLayer() As Layer

			<DispId(1886151531)>  _
		Property Locked() As Boolean

			<DispId(1884046451)>  _
		Property LocalDisplaySetting() As idDisplaySettingOptions

			''' <summary>
			''' AllPageItems and AllGraphics are read-only and return the Objects type, the same
			''' type the path methods accept.
			''' </summary>
			<DispId(1632659305)>  _
		ReadOnly Property AllPageItems() As Objects

			<DispId(1632072294)>  _
		ReadOnly Property AllGraphics() As Objects

			<DispId(1801547367)>  _
		Property RotationAngle() As Double

			<DispId(1884514418)>  _
		Property ShearAngle() As Double

			<DispId(1885895283)>  _
		Property HorizontalScale() As Double

			<DispId(1886811251)>  _
		Property VerticalScale() As Double

			<DispId(1096904295)>  _
		Property AbsoluteRotationAngle() As Double

			<DispId(1098083191)>  _
		Property AbsoluteShearAngle() As Double

			<DispId(1097366131)>  _
		Property AbsoluteHorizontalScale() As Double

			<DispId(1098282099)>  _
		Property AbsoluteVerticalScale() As Double

			<DispId(1634689651)>  _
		Property AppliedObjectStyle() As ObjectStyle

			''' <summary>
			''' Id and Index are read-only Integers; assigning either does not compile.
			''' </summary>
			<DispId(1229201440)>  _
		ReadOnly Property Id() As Integer

			<DispId(1886675303)>  _
		Property Label() As String

			''' <summary>
			''' Parent is typed Object because its type is not fixed by this interface; callers test
			''' or cast it before use.
			''' </summary>
			<DispId(1885434469)>  _
		ReadOnly Property Parent() As Object

			<DispId(1885955192)>  _
		ReadOnly Property Index() As Integer

			''' <summary>
			''' These read-only properties each return a typed collection interface, so a member
			''' called on the result is dispatched to that collection's own COM object, not to this
			''' line.
			''' </summary>
			<DispId(1886677107)>  _
		ReadOnly Property Paths() As Paths

			<DispId(1414484083)>  _
		ReadOnly Property TextPaths() As TextPaths

			<DispId(1885959283)>  _
		ReadOnly Property PageItems() As PageItems

			<DispId(1870031987)>  _
		ReadOnly Property Ovals() As Ovals

			<DispId(1919247219)>  _
		ReadOnly Property Rectangles() As Rectangles

			<DispId(1818848883)>  _
		ReadOnly Property GraphicLines() As GraphicLines

			<DispId(1954047603)>  _
		ReadOnly Property TextFrames() As TextFrames

			<DispId(1198679667)>  _
		ReadOnly Property Graphics() As Graphics

			<DispId(1768777587)>  _
		ReadOnly Property Images() As Images

			<DispId(1162892147)>  _
		ReadOnly Property EPSs() As EPSs

			<DispId(1464682099)>  _
		ReadOnly Property WMFs() As WMFs

			<DispId(1346978675)>  _
		ReadOnly Property PICTs() As PICTs

			<DispId(1346651763)>  _
		ReadOnly Property PDFs() As PDFs

			<DispId(1885826675)>  _
		ReadOnly Property Polygons() As Polygons

			''' <summary>
			''' Groups is the last declared member; new members can be added anywhere, because
			''' dispatch uses DispIds rather than position.
			''' </summary>
			<DispId(1735553139)>  _
		ReadOnly Property Groups() As Groups

		#End Region
	End Interface
End Namespace
