Namespace InDesign
<System.Runtime.InteropServices.Guid("3CFCDE91-D4C2-44FD-AE14-DCDF314A4D36"), _
 System.Runtime.InteropServices.ComImport(), _
 System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch), _
 System.Reflection.DefaultMember("Name")> _
Public Interface FormField

#Region "Methods"

	'[Automation] Function Store (Using As Library) As Asset
	<System.Runtime.InteropServices.DispId(1937010546)> _
	Function Store(<System.Runtime.InteropServices.[In](), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> ByVal [Using] As Library) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> Asset

	'[Automation] Sub PlaceXML (Using As XMLElement)
	<System.Runtime.InteropServices.DispId(1483762787)> _
	Sub PlaceXML(<System.Runtime.InteropServices.[In](), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> ByVal [Using] As XMLElement)

	'[Automation] Sub Markup (Using As XMLElement)
	<System.Runtime.InteropServices.DispId(1483565941)> _
	Sub Markup(<System.Runtime.InteropServices.[In](), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> ByVal [Using] As XMLElement)

	'[Automation] Function Place (FileName As String, [ShowingOptions As Boolean = False]) As Variant
	<System.Runtime.InteropServices.DispId(1886151011)> _
	Function Place(<System.Runtime.InteropServices.[In](), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal FileName As String, <System.Runtime.InteropServices.[In]()> Optional ByVal ShowingOptions As Boolean = False) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object

	'[Automation] Function Override (DestinationPage As Page) As Variant
	<System.Runtime.InteropServices.DispId(1870033522)> _
	Function Override(<System.Runtime.InteropServices.[In](), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> ByVal DestinationPage As Page) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object

	'[Automation] Sub RemoveOverride ()
	<System.Runtime.InteropServices.DispId(1919774582)> _
	Sub RemoveOverride()

	'[Automation] Sub Detach ()
	<System.Runtime.InteropServices.DispId(1685349224)> _
	Sub Detach()

	'[Automation] Sub BringToFront ()
	<System.Runtime.InteropServices.DispId(1651795570)> _
	Sub BringToFront()

	'[Automation] Sub SendToBack ()
	<System.Runtime.InteropServices.DispId(1936613995)> _
	Sub SendToBack()

	'[Automation] Sub BringForward ()
	<System.Runtime.InteropServices.DispId(1651664498)> _
	Sub BringForward()

	'[Automation] Sub SendBackward ()
	<System.Runtime.InteropServices.DispId(1936614007)> _
	Sub SendBackward()

	'[Automation] Function MakeCompoundPath (With As Objects) As PageItem
	<System.Runtime.InteropServices.DispId(1296257096)> _
	Function MakeCompoundPath(<System.Runtime.InteropServices.[In](), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> ByVal [With] As Objects) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> PageItem

	'[Automation] Function ReleaseCompoundPath () As Objects
	<System.Runtime.InteropServices.DispId(1380143176)> _
	Function ReleaseCompoundPath() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> Objects

	'[Automation] Function IntersectPath (With As Objects) As PageItem
	<System.Runtime.InteropServices.DispId(1230196808)> _
	Function IntersectPath(<System.Runtime.InteropServices.[In](), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> ByVal [With] As Objects) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> PageItem

	'[Automation] Function AddPath (With As Objects) As PageItem
	<System.Runtime.InteropServices.DispId(1431195720)> _
	Function AddPath(<System.Runtime.InteropServices.[In](), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> ByVal [With] As Objects) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> PageItem

	'[Automation] Function SubtractPath (With As Objects) As PageItem
	<System.Runtime.InteropServices.DispId(1145458760)> _
	Function SubtractPath(<System.Runtime.InteropServices.[In](), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> ByVal [With] As Objects) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> PageItem

	'[Automation] Function MinusBack (With As Objects) As PageItem
	<System.Runtime.InteropServices.DispId(1380208712)> _
	Function MinusBack(<System.Runtime.InteropServices.[In](), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> ByVal [With] As Objects) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> PageItem

	'[Automation] Function ExcludeOverlapPath (With As Objects) As PageItem
	<System.Runtime.InteropServices.DispId(1481592904)> _
	Function ExcludeOverlapPath(<System.Runtime.InteropServices.[In](), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> ByVal [With] As Objects) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> PageItem

	'[Automation] Sub Delete()
	<System.Runtime.InteropServices.DispId(1684368495)> _
	Sub Delete()

	'[Automation] Sub Fit (Given As idFitOptions)
	<System.Runtime.InteropServices.DispId(1718187107)> _
	Sub Fit(<System.Runtime.InteropServices.[In]()> ByVal Given As idFitOptions)

	'[Automation] Sub FlipItem (Given As idFlipItemOptions, [Around As Variant]
	'                           , [TransformingContent As Boolean = True])
	<System.Runtime.InteropServices.DispId(1718380912)> _
	Sub FlipItem(<System.Runtime.InteropServices.[In]()> ByVal Given As idFlipItemOptions, <System.Runtime.InteropServices.[In](), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal Around As Object, <System.Runtime.InteropServices.[In]()> Optional ByVal TransformingContent As Boolean = True)

	'[Automation] Function Duplicate ([By As Variant]) As PageItem
	<System.Runtime.InteropServices.DispId(1685418085)> _
	Function Duplicate(<System.Runtime.InteropServices.[In](), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal By As Object) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> PageItem

	'[Automation] Sub ResetScaling ()
	<System.Runtime.InteropServices.DispId(1920493165)> _
	Sub ResetScaling()

	'[Automation] Sub Move([To As Variant], [By As Variant], [TransformingContent As Boolean = True])
	<System.Runtime.InteropServices.DispId(1836021349)> _
	Sub Move(<System.Runtime.InteropServices.[In](), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal [To] As Object, <System.Runtime.InteropServices.[In](), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal By As Object, <System.Runtime.InteropServices.[In]()> Optional ByVal TransformingContent As Boolean = True)

	'[Automation] Sub Rotate (By As Double, [Around As Variant]
	'                         , [ConsideringCurrentRotation As Boolean = False]
	'                         , [TransformingContent As Boolean = True]
	'                         , [ConsideringParentsRotation As Boolean = False])
	<System.Runtime.InteropServices.DispId(1801745012)> _
	Sub Rotate(<System.Runtime.InteropServices.[In]()> ByVal By As Double, <System.Runtime.InteropServices.[In](), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal Around As Object, <System.Runtime.InteropServices.[In]()> Optional ByVal ConsideringCurrentRotation As Boolean = False, <System.Runtime.InteropServices.[In]()> Optional ByVal TransformingContent As Boolean = True, <System.Runtime.InteropServices.[In]()> Optional ByVal ConsideringParentsRotation As Boolean = False)

	'[Automation] Sub Resize ([HorizontalScale As Variant], [VerticalScale As Variant]
	'                         , [Around As Variant]
	'                         , [ConsideringCurrentScale As Boolean = False]
	'                         , [TransformingContent As Boolean = True]
	'                         , [ConsideringParentsScale As Boolean = False])
	<System.Runtime.InteropServices.DispId(1935892844)> _
	Sub Resize(<System.Runtime.InteropServices.[In](), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal HorizontalScale As Object, <System.Runtime.InteropServices.[In](), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal VerticalScale As Object, <System.Runtime.InteropServices.[In](), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal Around As Object, <System.Runtime.InteropServices.[In]()> Optional ByVal ConsideringCurrentScale As Boolean = False, <System.Runtime.InteropServices.[In]()> Optional ByVal TransformingContent As Boolean = True, <System.Runtime.InteropServices.[In]()> Optional ByVal ConsideringParentsScale As Boolean = False)

	'[Automation] Sub Shear (By As Double [, Around As Variant [, ShearAxisAngle As Double = 0.0]
	'                        , [ConsideringCurrentShear As Boolean = False]
	'                        , [TransformingContent As Boolean = True]
	'                        , [ConsideringParentsShear As Boolean = False]])
	<System.Runtime.InteropServices.DispId(1399350642)> _
	Sub Shear(<System.Runtime.InteropServices.[In]()> ByVal By As Double, <System.Runtime.InteropServices.[In](), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal Around As Object, <System.Runtime.InteropServices.[In]()> Optional ByVal ShearAxisAngle As Double = 0.0, <System.Runtime.InteropServices.[In]()> Optional ByVal ConsideringCurrentShear As Boolean = False, <System.Runtime.InteropServices.[In]()> Optional ByVal TransformingContent As Boolean = True, <System.Runtime.InteropServices.[In]()> Optional ByVal ConsideringParentsShear As Boolean = False)

	'[Automation] Function TransformAgain () As Variant
	<System.Runtime.InteropServices.DispId(1416773991)> _
	Function TransformAgain() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object

	'[Automation] Function TransformSequenceAgain () As Variant
	<System.Runtime.InteropServices.DispId(1416778561)> _
	Function TransformSequenceAgain() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object

	'[Automation] Function TransformAgainIndividually () As Variant
	<System.Runtime.InteropServices.DispId(1416773961)> _
	Function TransformAgainIndividually() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object

	'[Automation] Function TransformSequenceAgainIndividually () As Variant
	<System.Runtime.InteropServices.DispId(1416778569)> _
	Function TransformSequenceAgainIndividually() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object

	'[Automation] Sub ApplyObjectStyle (Using As ObjectStyle, [ClearingOverrides As Boolean = True]
	'                                   , [ClearingOverridesThroughRootObjectStyle As Boolean = False])
	<System.Runtime.InteropServices.DispId(1095725945)> _
	Sub ApplyObjectStyle(<System.Runtime.InteropServices.[In](), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> ByVal [Using] As ObjectStyle, <System.Runtime.InteropServices.[In]()> Optional ByVal ClearingOverrides As Boolean = True, <System.Runtime.InteropServices.[In]()> Optional ByVal ClearingOverridesThroughRootObjectStyle As Boolean = False)

	'[Automation] Sub Export (Format As Variant, To As String [, ShowingOptions As Boolean = False]
	'                         [, Using As Variant])
	<System.Runtime.InteropServices.DispId(1702391924)> _
	Sub Export(<System.Runtime.InteropServices.[In](), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal Format As Object, <System.Runtime.InteropServices.[In](), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal [To] As String, <System.Runtime.InteropServices.[In](), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.DefaultParameterValue(False)> ByVal ShowingOptions As Boolean, <System.Runtime.InteropServices.[In](), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal [Using] As Object)

	'[Automation] Sub Select([ExistingSelection = idSelectionOptions.idReplaceWith])
	<System.Runtime.InteropServices.DispId(1936026740)> _
	Sub [Select](<System.Runtime.InteropServices.[In]()> Optional ByVal ExistingSelection As idSelectionOptions = idSelectionOptions.idReplaceWith)

	'[Automation] Sub InsertLabel (Key As String, Value As String)
	<System.Runtime.InteropServices.DispId(1768836194)> _
	Sub InsertLabel(<System.Runtime.InteropServices.[In](), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal Key As String, <System.Runtime.InteropServices.[In](), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal Value As String)

	'[Automation] Function ExtractLabel (Key As String) As String
	<System.Runtime.InteropServices.DispId(1702382690)> _
	Function ExtractLabel(<System.Runtime.InteropServices.[In](), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal Key As String) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> String

#End Region


#Region "Properties"

	'[Automation] ReadOnly Property AnchoredObjectSettings As AnchoredObjectSetting
	<System.Runtime.InteropServices.DispId(1883328371)> _
	ReadOnly Property AnchoredObjectSettings() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> AnchoredObjectSetting

	'[Automation] ReadOnly Property TextWrapPreferences As TextWrapPreference
	<System.Runtime.InteropServices.DispId(1954051954)> _
	ReadOnly Property TextWrapPreferences() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> TextWrapPreference

	'[Automation] ReadOnly Property AppearanceName As String
	<System.Runtime.InteropServices.DispId(1936613741)> _
	ReadOnly Property AppearanceName() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> String

	'[Automation] Property Name As String
	<System.Runtime.InteropServices.DispId(0)> _
	Property Name() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> String

	'[Automation] Property Description As String
	<System.Runtime.InteropServices.DispId(1885627763)> _
	Property Description() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> String

	'[Automation] Property VisibilityInPdf As idVisibilityInPdf
	<System.Runtime.InteropServices.DispId(1182165360)> _
	Property VisibilityInPdf() As idVisibilityInPdf

	'[Automation] ReadOnly Property AssociatedXMLElement As XMLItem
	<System.Runtime.InteropServices.DispId(1482782830)> _
	ReadOnly Property AssociatedXMLElement() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> XMLItem

	'[Automation] Property BlendMode As idBlendMode
	<System.Runtime.InteropServices.DispId(2020622957)> _
	Property BlendMode() As idBlendMode

	'[Automation] Property Opacity As Double
	<System.Runtime.InteropServices.DispId(2020622959)> _
	Property Opacity() As Double

	'[Automation] Property KnockoutGroup As Boolean
	<System.Runtime.InteropServices.DispId(2020622955)> _
	Property KnockoutGroup() As Boolean

	'[Automation] Property IsolateBlending As Boolean	
	<System.Runtime.InteropServices.DispId(2020622953)> _
	Property IsolateBlending() As Boolean

	'[Automation] Property ShadowMode As idShadowMode
	<System.Runtime.InteropServices.DispId(2020627309)> _
	Property ShadowMode() As idShadowMode

	'[Automation] Property ShadowBlendMode As idBlendMode
	<System.Runtime.InteropServices.DispId(2020627298)> _
	Property ShadowBlendMode() As idBlendMode

	'[Automation] Property ShadowXOffset As Variant
	<System.Runtime.InteropServices.DispId(2020627320)> _
	Property ShadowXOffset() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object

	'[Automation] Property ShadowYOffset As Variant
	<System.Runtime.InteropServices.DispId(2020627321)> _
	Property ShadowYOffset() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object

	'[Automation] Property ShadowBlurRadius As Variant
	<System.Runtime.InteropServices.DispId(2020627314)> _
	Property ShadowBlurRadius() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object

	'[Automation] Property ShadowColor As Swatch
	<System.Runtime.InteropServices.DispId(2020627299)> _
	Property ShadowColor() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> Swatch

	'[Automation] Property ShadowOpacity As Double
	<System.Runtime.InteropServices.DispId(2020627311)> _
	Property ShadowOpacity() As Double

	'[Automation] Property FeatherMode As idFeatherMode
	<System.Runtime.InteropServices.DispId(2020628077)> _
	Property FeatherMode() As idFeatherMode

	'[Automation] Property FeatherWidth As Variant
	<System.Runtime.InteropServices.DispId(2020628087)> _
	Property FeatherWidth() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object

	'[Automation] Property FeatherCornerType As idFeatherCornerType
	<System.Runtime.InteropServices.DispId(2020628067)> _
	Property FeatherCornerType() As idFeatherCornerType

	'[Automation] Property ShadowSpread As Double
	<System.Runtime.InteropServices.DispId(2020627315)> _
	Property ShadowSpread() As Double

	'[Automation] Property ShadowNoise As Double
	<System.Runtime.InteropServices.DispId(2020627310)> _
	Property ShadowNoise() As Double

	'[Automation] Property FeatherNoise As Double
	<System.Runtime.InteropServices.DispId(2020628078)> _
	Property FeatherNoise() As Double

	'[Automation] ReadOnly Property Overridden As Boolean
	<System.Runtime.InteropServices.DispId(1333162606)> _
	ReadOnly Property Overridden() As Boolean

	'[Automation] ReadOnly Property OverriddenMasterPageItem As Variant
	<System.Runtime.InteropServices.DispId(1870033520)> _
	ReadOnly Property OverriddenMasterPageItem() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object

	'[Automation] Property GeometricBounds As Variant
	<System.Runtime.InteropServices.DispId(1734504036)> _
	Property GeometricBounds() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object

	'[Automation] Property VisibleBounds As Variant	
	<System.Runtime.InteropServices.DispId(1986162276)> _
	Property VisibleBounds() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object

	'[Automation] Property FillColor As Variant	
	<System.Runtime.InteropServices.DispId(1718379372)> _
	Property FillColor() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object

	'[Automation] Property FillTint As Double
	<System.Runtime.InteropServices.DispId(1718185076)> _
	Property FillTint() As Double

	'[Automation] Property OverprintFill As Boolean	
	<System.Runtime.InteropServices.DispId(1870033010)> _
	Property OverprintFill() As Boolean

	'[Automation] Property StrokeWeight As Variant
	<System.Runtime.InteropServices.DispId(1819178868)> _
	Property StrokeWeight() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object

	'[Automation] Property MiterLimit As Double
	<System.Runtime.InteropServices.DispId(1835627634)> _
	Property MiterLimit() As Double

	'[Automation] Property EndCap As idEndCap
	<System.Runtime.InteropServices.DispId(1701733475)> _
	Property EndCap() As idEndCap

	'[Automation] Property EndJoin As idEndJoin
	<System.Runtime.InteropServices.DispId(1701733482)> _
	Property EndJoin() As idEndJoin

	'[Automation] Property StrokeType As StrokeStyle
	<System.Runtime.InteropServices.DispId(1937011833)> _
	Property StrokeType() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> StrokeStyle

	'[Automation] Property StrokeCornerAdjustment As idStrokeCornerAdjustment	
	<System.Runtime.InteropServices.DispId(1399021930)> _
	Property StrokeCornerAdjustment() As idStrokeCornerAdjustment

	'[Automation] Property StrokeDashAndGap As Variant	
	<System.Runtime.InteropServices.DispId(1399087463)> _
	Property StrokeDashAndGap() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object

	'[Automation] Property LeftLineEnd As idArrowHead	
	<System.Runtime.InteropServices.DispId(1819043182)> _
	Property LeftLineEnd() As idArrowHead

	'[Automation] Property RightLineEnd As idArrowHead	
	<System.Runtime.InteropServices.DispId(1919706478)> _
	Property RightLineEnd() As idArrowHead

	'[Automation] Property StrokeColor As Variant	
	<System.Runtime.InteropServices.DispId(1819173740)> _
	Property StrokeColor() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object

	'[Automation] Property StrokeTint As Double
	<System.Runtime.InteropServices.DispId(1818848884)> _
	Property StrokeTint() As Double

	'[Automation] Property CornerEffect As idCornerEffects
	<System.Runtime.InteropServices.DispId(1885562214)> _
	Property CornerEffect() As idCornerEffects

	'[Automation] Property CornerRadius As Double
	<System.Runtime.InteropServices.DispId(1885565540)> _
	Property CornerRadius() As Double

	'[Automation] Property GradientFillStart As Variant	
	<System.Runtime.InteropServices.DispId(1885827956)> _
	Property GradientFillStart() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object

	'[Automation] Property GradientFillLength As Variant	
	<System.Runtime.InteropServices.DispId(1885824620)> _
	Property GradientFillLength() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object

	'[Automation] Property GradientFillAngle As Double
	<System.Runtime.InteropServices.DispId(1885824609)> _
	Property GradientFillAngle() As Double

	'[Automation] Property GradientStrokeStart As Variant	
	<System.Runtime.InteropServices.DispId(1885827955)> _
	Property GradientStrokeStart() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object

	'[Automation] Property GradientStrokeLength As Variant	
	<System.Runtime.InteropServices.DispId(1885827948)> _
	Property GradientStrokeLength() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object

	'[Automation] Property GradientStrokeAngle As Double
	<System.Runtime.InteropServices.DispId(1885827937)> _
	Property GradientStrokeAngle() As Double

	'[Automation] Property OverprintStroke As Boolean	
	<System.Runtime.InteropServices.DispId(1936684656)> _
	Property OverprintStroke() As Boolean

	'[Automation] Property GapColor As Swatch	
	<System.Runtime.InteropServices.DispId(1734438979)> _
	Property GapColor() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> Swatch

	'[Automation] Property GapTint As Double	
	<System.Runtime.InteropServices.DispId(1734438996)> _
	Property GapTint() As Double

	'[Automation] Property OverprintGap As Boolean
	<System.Runtime.InteropServices.DispId(1734438991)> _
	Property OverprintGap() As Boolean

	'[Automation] Property StrokeAlignment As idStrokeAlignment	
	<System.Runtime.InteropServices.DispId(1937011265)> _
	Property StrokeAlignment() As idStrokeAlignment

	'[Automation] Property Nonprinting As Boolean
	<System.Runtime.InteropServices.DispId(1852797042)> _
	Property Nonprinting() As Boolean

	'[Automation] Property ItemLayer As Layer
	<System.Runtime.InteropServices.DispId(1885957234)> _
	Property ItemLayer() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> Layer

	'[Automation] Property Locked As Boolean
	<System.Runtime.InteropServices.DispId(1886151531)> _
	Property Locked() As Boolean

	'[Automation] Property LocalDisplaySetting As idDisplaySettingOptions
	<System.Runtime.InteropServices.DispId(1884046451)> _
	Property LocalDisplaySetting() As idDisplaySettingOptions

	'[Automation] ReadOnly Property AllPageItems As Objects
	<System.Runtime.InteropServices.DispId(1632659305)> _
	ReadOnly Property AllPageItems() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> Objects

	'[Automation] ReadOnly Property AllGraphics As Objects
	<System.Runtime.InteropServices.DispId(1632072294)> _
	ReadOnly Property AllGraphics() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> Objects

	'[Automation] Property RotationAngle As Double
	<System.Runtime.InteropServices.DispId(1801547367)> _
	Property RotationAngle() As Double

	'[Automation] Property ShearAngle As Double
	<System.Runtime.InteropServices.DispId(1884514418)> _
	Property ShearAngle() As Double

	'[Automation] Property HorizontalScale As Double
	<System.Runtime.InteropServices.DispId(1885895283)> _
	Property HorizontalScale() As Double

	'[Automation] Property VerticalScale As Double
	<System.Runtime.InteropServices.DispId(1886811251)> _
	Property VerticalScale() As Double

	'[Automation] Property AbsoluteRotationAngle As Double
	<System.Runtime.InteropServices.DispId(1096904295)> _
	Property AbsoluteRotationAngle() As Double

	'[Automation] Property AbsoluteShearAngle As Double
	<System.Runtime.InteropServices.DispId(1098083191)> _
	Property AbsoluteShearAngle() As Double

	'[Automation] Property AbsoluteHorizontalScale As Double
	<System.Runtime.InteropServices.DispId(1097366131)> _
	Property AbsoluteHorizontalScale() As Double

	'[Automation] Property AbsoluteVerticalScale As Double
	<System.Runtime.InteropServices.DispId(1098282099)> _
	Property AbsoluteVerticalScale() As Double

	'[Automation] Property AppliedObjectStyle As ObjectStyle
	<System.Runtime.InteropServices.DispId(1634689651)> _
	Property AppliedObjectStyle() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> ObjectStyle

	'[Automation] ReadOnly Property Id As Integer
	<System.Runtime.InteropServices.DispId(1229201440)> _
	ReadOnly Property Id() As Integer

	'[Automation] Property Label As String
	<System.Runtime.InteropServices.DispId(1886675303)> _
	Property Label() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> String

	'[Automation] ReadOnly Property Parent As Variant
	<System.Runtime.InteropServices.DispId(1885434469)> _
	ReadOnly Property Parent() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object

	'[Automation] ReadOnly Property Index As Integer
	<System.Runtime.InteropServices.DispId(1885955192)> _
	ReadOnly Property Index() As Integer

	'Behaviour Proprties
	'[Automation] ReadOnly Property Behaviors As Behaviors
	<System.Runtime.InteropServices.DispId(1651013235)> _
	ReadOnly Property Behaviors() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> Behaviors

	' Goto First Page behaviors
	'[Automation] ReadOnly Property GotoFirstPageBehaviors As GotoFirstPageBehaviors
	<System.Runtime.InteropServices.DispId(1650943603)> _
	ReadOnly Property GotoFirstPageBehaviors() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> GotoFirstPageBehaviors
	' Goto Last Page behaviors
	'[Automation] ReadOnly Property GotoLastPageBehaviors As GotoLastPageBehaviors
	<System.Runtime.InteropServices.DispId(1650945139)> _
	ReadOnly Property GotoLastPageBehaviors() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> GotoLastPageBehaviors
	' Goto Next Page behaviors
	'[Automation] ReadOnly Property GotoNextPageBehaviors As GotoNextPageBehaviors
	<System.Runtime.InteropServices.DispId(1650945651)> _
	ReadOnly Property GotoNextPageBehaviors() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> GotoNextPageBehaviors
	' Goto Previous Page behaviors
	'[Automation] ReadOnly Property GotoPreviousPageBehaviors As GotoPreviousPageBehaviors
	<System.Runtime.InteropServices.DispId(1885827187)> _
	ReadOnly Property GotoPreviousPageBehaviors() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> GotoPreviousPageBehaviors
	' Go To View behaviors
	'[Automation] ReadOnly Property GotoNextViewBehaviors As GotoNextViewBehaviors
	<System.Runtime.InteropServices.DispId(1651406451)> _
	ReadOnly Property GotoNextViewBehaviors() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> GotoNextViewBehaviors
	'[Automation] ReadOnly Property GotoPreviousViewBehaviors As GotoPreviousViewBehaviors
	<System.Runtime.InteropServices.DispId(1886418547)> _
	ReadOnly Property GotoPreviousViewBehaviors() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> GotoPreviousViewBehaviors
	' Goto URL Bahaviors
	'[Automation] ReadOnly Property GotoURLBehaviors As GotoURLBehaviors
	<System.Runtime.InteropServices.DispId(1650947443)> _
	ReadOnly Property GotoURLBehaviors() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> GotoURLBehaviors
	' GotoAnchor behaviors
	'[Automation] ReadOnly Property GotoAnchorBehaviors As GotoAnchorBehaviors
	<System.Runtime.InteropServices.DispId(1650942323)> _
	ReadOnly Property GotoAnchorBehaviors() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> GotoAnchorBehaviors
	' Movie behavior
	'[Automation] ReadOnly Property MovieBehaviors As MovieBehaviors
	<System.Runtime.InteropServices.DispId(1651339123)> _
	ReadOnly Property MovieBehaviors() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> MovieBehaviors
	' Sound behavior
	'[Automation] ReadOnly Property SoundBehaviors As SoundBehaviors
	<System.Runtime.InteropServices.DispId(1651732083)> _
	ReadOnly Property SoundBehaviors() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> SoundBehaviors
	'Show Hidden Fields Behaviors
	'[Automation] ReadOnly Property ShowHideFieldsBehaviors As ShowHideFieldsBehaviors
	<System.Runtime.InteropServices.DispId(1651730515)> _
	ReadOnly Property ShowHideFieldsBehaviors() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> ShowHideFieldsBehaviors
	' Open file behavior
	'[Automation] ReadOnly Property OpenFileBehaviors As OpenFileBehaviors
	<System.Runtime.InteropServices.DispId(1651470451)> _
	ReadOnly Property OpenFileBehaviors() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> OpenFileBehaviors
	' Close window behavior
	'[Automation] ReadOnly Property CloseWindowBehaviors As CloseWindowBehaviors
	<System.Runtime.InteropServices.DispId(1650682995)> _
	ReadOnly Property CloseWindowBehaviors() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> CloseWindowBehaviors
	' Quit behavior
	'[Automation] ReadOnly Property QuitBehaviors As QuitBehaviors
	<System.Runtime.InteropServices.DispId(1650817139)> _
	ReadOnly Property QuitBehaviors() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> QuitBehaviors
	' View Zoom behavior
	'[Automation] ReadOnly Property ViewZoomBehaviors As ViewZoomBehaviors
	<System.Runtime.InteropServices.DispId(1987734899)> _
	ReadOnly Property ViewZoomBehaviors() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> ViewZoomBehaviors

#End Region

End Interface
End Namespace
