Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

Namespace InDesign
''' <summary>
''' The application reaches this interface only through IDispatch, so each call is routed by its
''' DispId, not by its position. Members can be reordered, but every DispId and the Guid must stay
''' exactly as the application defines them.
''' </summary>
<ComImport, _
 InterfaceType(ComInterfaceType.InterfaceIsIDispatch), _
 Guid("9306AAA0-5F2E-478C-B1AA-3DA4DF851496"), _
 Reflection.DefaultMember("Name")> _
Public Interface Button
	''' <summary>
	''' Bracketed parameter names such as [Using], [With], [To] and [By] escape Visual Basic
	''' keywords, so the parameters keep the application's own names.
	''' </summary>
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1094807666)> _
	Sub ApplyAppearance(ByVal [Using] As String)
	''' <summary>
	''' Store takes the target Library as its one required argument and returns an Asset, not a
	''' Button or PageItem, so the result cannot stand in for this item.
	''' </summary>
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1937010546)> _
	Function Store(ByVal [Using] As Library) As Asset
	''' <summary>
	''' PlaceXML and Markup both take an XMLElement under the same [Using] name and return nothing,
	''' so a caller tells them apart only by the member called.
	''' </summary>
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1483762787)> _
	Sub PlaceXML(ByVal [Using] As XMLElement)
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1483565941)> _
	Sub Markup(ByVal [Using] As XMLElement)
	''' <summary>
	''' Place returns a plain Object, so the caller must test what came back before using it.
	''' ShowingOptions defaults to False, and Visual Basic copies that default into each compiled
	''' call, so changing it here reaches callers only once they are rebuilt.
	''' </summary>
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1886151011)> _
	Function Place(ByVal FileName As String, Optional ByVal ShowingOptions As Boolean = False) As Object
	''' <summary>
	''' Override and RemoveOverride are the only members here that act on overriding; Overridden and
	''' OverriddenMasterPageItem further down have no setter, so reading them is how a caller checks
	''' the outcome.
	''' </summary>
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1870033522)> _
	Function Override(ByVal DestinationPage As Page) As Object
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1919774582)> _
	Sub RemoveOverride()
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1685349224)> _
	Sub Detach()
	''' <summary>
	''' The four stacking calls take no arguments and differ only in name and DispId, so a mistyped
	''' DispId would call a different stacking operation with no compile-time error.
	''' </summary>
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1651795570)> _
	Sub BringToFront()
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1936613995)> _
	Sub SendToBack()
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1651664498)> _
	Sub BringForward()
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1936614007)> _
	Sub SendBackward()
	''' <summary>
	''' MakeCompoundPath takes the other items as Objects and returns one PageItem, while
	''' ReleaseCompoundPath takes nothing and returns Objects, so the two calls have mirrored
	''' shapes.
	''' </summary>
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1296257096)> _
	Function MakeCompoundPath(ByVal [With] As Objects) As PageItem
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1380143176)> _
	Function ReleaseCompoundPath() As Objects
	''' <summary>
	''' IntersectPath, AddPath, SubtractPath, MinusBack and ExcludeOverlapPath share one signature,
	''' taking the other items as Objects and returning a single PageItem. Because they differ only
	''' in name and DispId, the compiler cannot catch a call to the wrong one.
	''' </summary>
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
	''' <summary>
	''' Delete returns nothing and cannot clear the caller's variable, so the reference stays
	''' non-Nothing after the call.
	''' </summary>
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1684368495)> _
	Sub Delete()
	''' <summary>
	''' Fit takes one idFitOptions value with no default, so every call must name the option.
	''' </summary>
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1718187107)> _
	Sub Fit(ByVal Given As idFitOptions)
	''' <summary>
	''' Around carries the Optional attribute but no default value in the signature, unlike
	''' TransformingContent, which defaults to True. Move, Rotate, Resize and Shear repeat this
	''' pattern.
	''' </summary>
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1718380912)> _
	Sub FlipItem(ByVal Given As idFlipItemOptions, <[Optional]> ByVal Around As Object, Optional ByVal TransformingContent As Boolean = True)
	''' <summary>
	''' The copy comes back declared as PageItem, not Button, so Button-only members such as
	''' ApplyAppearance need a cast first. By is an Object with no default.
	''' </summary>
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1685418085)> _
	Function Duplicate(<[Optional]> ByVal By As Object) As PageItem
	''' <summary>
	''' ResetScaling takes no arguments; the scale afterwards can be read through HorizontalScale
	''' and VerticalScale or their Absolute forms below.
	''' </summary>
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1920493165)> _
	Sub ResetScaling()
	''' <summary>
	''' To and By are both optional Objects, so nothing in this declaration forces a caller to pass
	''' either; TransformingContent defaults to True.
	''' </summary>
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1836021349)> _
	Sub Move(<[Optional]> ByVal [To] As Object, <[Optional]> ByVal [By] As Object, Optional ByVal TransformingContent As Boolean = True)
	''' <summary>
	''' A call written as Rotate(30) sends By as 30 and leaves Around out. It passes the stated
	''' defaults: ConsideringCurrentRotation False, TransformingContent True and
	''' ConsideringParentsRotation False.
	''' </summary>
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1801745012)> _
	Sub Rotate(ByVal By As Double, <[Optional]> ByVal Around As Object, Optional ByVal ConsideringCurrentRotation As Boolean = False, Optional ByVal TransformingContent As Boolean = True, Optional ByVal ConsideringParentsRotation As Boolean = False)
	''' <summary>
	''' Resize takes its scales as Object, while the HorizontalScale and VerticalScale properties
	''' below are Double. A value read from a property can be passed in, but a value passed in gets
	''' no compile-time type check.
	''' </summary>
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1935892844)> _
	Sub Resize(<[Optional]> ByVal HorizontalScale As Object, <[Optional]> ByVal VerticalScale As Object, <[Optional]> ByVal Around As Object, Optional ByVal ConsideringCurrentScale As Boolean = False, Optional ByVal TransformingContent As Boolean = True, Optional ByVal ConsideringParentsScale As Boolean = False)
	''' <summary>
	''' Shear(10) traces as By 10, ShearAxisAngle 0, ConsideringCurrentShear False,
	''' TransformingContent True and ConsideringParentsShear False, with Around left out.
	''' </summary>
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1399350642)> _
	Sub Shear(ByVal By As Double, <[Optional]> ByVal Around As Object, Optional ByVal ShearAxisAngle As Double = 0, Optional ByVal ConsideringCurrentShear As Boolean = False, Optional ByVal TransformingContent As Boolean = True, Optional ByVal ConsideringParentsShear As Boolean = False)
	''' <summary>
	''' The four repeat-transform calls take no arguments and return Object, so their results need a
	''' type test before use.
	''' </summary>
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1416773991)> _
	Function TransformAgain() As Object
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1416778561)> _
	Function TransformSequenceAgain() As Object
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1416773961)> _
	Function TransformAgainIndividually() As Object
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1416778569)> _
	Function TransformSequenceAgainIndividually() As Object
	''' <summary>
	''' By default this passes ClearingOverrides True. Assigning AppliedObjectStyle below offers no
	''' such flags, so use this method when the clearing behaviour must be chosen.
	''' </summary>
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1095725945)> _
	Sub ApplyObjectStyle(ByVal [Using] As ObjectStyle, Optional ByVal ClearingOverrides As Boolean = True, Optional ByVal ClearingOverridesThroughRootObjectStyle As Boolean = False)
	''' <summary>
	''' Format and To are required. A call written as Export(fmt, path) passes False for
	''' ShowingOptions and Nothing for Using.
	''' </summary>
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1702391924)> _
	Sub Export(ByVal Format As Object, ByVal [To] As String, Optional ByVal ShowingOptions As Boolean = False, Optional ByVal [Using] As Object = Nothing)
	''' <summary>
	''' Select is bracketed because it is a Visual Basic keyword; after a dot, callers can still
	''' write item.Select(). With no argument, it passes idReplaceWith.
	''' </summary>
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1936026740)> _
	Sub [Select](Optional ByVal ExistingSelection As idSelectionOptions = idSelectionOptions.idReplaceWith)
	''' <summary>
	''' InsertLabel stores Value under Key and ExtractLabel reads it back by the same Key. These
	''' keyed values go through their own calls rather than through the single Label string property
	''' below.
	''' </summary>
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1768836194)> _
	Sub InsertLabel(ByVal Key As String, ByVal Value As String)
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1702382690)> _
	Function ExtractLabel(ByVal Key As String) As String
	''' <summary>
	''' ReadOnly properties declare no setter, so code that assigns to them does not compile.
	''' </summary>
	<DispId(1883328371)> ReadOnly Property AnchoredObjectSettings() As AnchoredObjectSetting
	''' <summary>
	''' TextWrapPreferences, like AnchoredObjectSettings, returns an object with no setter, so
	''' changes go through that object's members, not by assigning this property.
	''' </summary>
	<DispId(1954051954)> ReadOnly Property TextWrapPreferences() As TextWrapPreference
	''' <summary>
	''' AppearanceName can only be read; the only member here that takes an appearance string is
	''' ApplyAppearance.
	''' </summary>
	<DispId(1936613741)> ReadOnly Property AppearanceName() As String
	''' <summary>
	''' Name carries DispId 0, the COM default-value ID, and the DefaultMember attribute on the
	''' interface names the same member. Keep the two in step.
	''' </summary>
	<DispId(0)> Property Name() As String
	<DispId(1885627763)> Property Description() As String
	<DispId(1182165360)> Property VisibilityInPdf() As idVisibilityInPdf
	''' <summary>
	''' AssociatedXMLElement is typed XMLItem, not the XMLElement that PlaceXML and Markup take, and
	''' it cannot be assigned.
	''' </summary>
	<DispId(1482782830)> ReadOnly Property AssociatedXMLElement() As XMLItem
	''' <summary>
	''' BlendMode and ShadowBlendMode share the idBlendMode type, so the same enum value fits both.
	''' </summary>
	<DispId(2020622957)> Property BlendMode() As idBlendMode
	''' <summary>
	''' Opacity and ShadowOpacity are plain Doubles, unlike the Object-typed shadow offsets below,
	''' so they need no cast.
	''' </summary>
	<DispId(2020622959)> Property Opacity() As Double
	<DispId(2020622955)> Property KnockoutGroup() As Boolean
	<DispId(2020622953)> Property IsolateBlending() As Boolean
	<DispId(2020627309)> Property ShadowMode() As idShadowMode
	<DispId(2020627298)> Property ShadowBlendMode() As idBlendMode
	''' <summary>
	''' Offsets, radii, widths, weights and colors typed Object hand back the application's raw
	''' variant. Callers must cast or test the type before using the value.
	''' </summary>
	<DispId(2020627320)> Property ShadowXOffset() As Object
	<DispId(2020627321)> Property ShadowYOffset() As Object
	<DispId(2020627314)> Property ShadowBlurRadius() As Object
	''' <summary>
	''' ShadowColor is typed Swatch, as GapColor is, while FillColor and StrokeColor further down
	''' are Object, so only these two get a compile-time type check.
	''' </summary>
	<DispId(2020627299)> Property ShadowColor() As Swatch
	<DispId(2020627311)> Property ShadowOpacity() As Double
	<DispId(2020628077)> Property FeatherMode() As idFeatherMode
	''' <summary>
	''' FeatherWidth is Object while FeatherNoise is Double, so the feather group mixes typed and
	''' untyped reads.
	''' </summary>
	<DispId(2020628087)> Property FeatherWidth() As Object
	<DispId(2020628067)> Property FeatherCornerType() As idFeatherCornerType
	<DispId(2020627315)> Property ShadowSpread() As Double
	<DispId(2020627310)> Property ShadowNoise() As Double
	<DispId(2020628078)> Property FeatherNoise() As Double
	<DispId(1333162606)> ReadOnly Property Overridden() As Boolean
	<DispId(1870033520)> ReadOnly Property OverriddenMasterPageItem() As Object
	''' <summary>
	''' GeometricBounds and VisibleBounds are Object for the same reason, so read them with a cast
	''' or late binding.
	''' </summary>
	<DispId(1734504036)> Property GeometricBounds() As Object
	<DispId(1986162276)> Property VisibleBounds() As Object
	''' <summary>
	''' FillColor is Object, so assigning a Swatch compiles, but so does any other value, and a
	''' wrong type surfaces only at run time.
	''' </summary>
	<DispId(1718379372)> Property FillColor() As Object
	<DispId(1718185076)> Property FillTint() As Double
	<DispId(1870033010)> Property OverprintFill() As Boolean
	<DispId(1819178868)> Property StrokeWeight() As Object
	<DispId(1835627634)> Property MiterLimit() As Double
	<DispId(1701733475)> Property EndCap() As idEndCap
	<DispId(1701733482)> Property EndJoin() As idEndJoin
	''' <summary>
	''' StrokeType takes a StrokeStyle, not one of the id-prefixed enums used by EndCap and EndJoin.
	''' </summary>
	<DispId(1937011833)> Property StrokeType() As StrokeStyle
	<DispId(1399021930)> Property StrokeCornerAdjustment() As idStrokeCornerAdjustment
	''' <summary>
	''' StrokeDashAndGap is Object, so the caller must check its shape on read.
	''' </summary>
	<DispId(1399087463)> Property StrokeDashAndGap() As Object
	<DispId(1819043182)> Property LeftLineEnd() As idArrowHead
	<DispId(1919706478)> Property RightLineEnd() As idArrowHead
	<DispId(1819173740)> Property StrokeColor() As Object
	<DispId(1818848884)> Property StrokeTint() As Double
	<DispId(1885562214)> Property CornerEffect() As idCornerEffects
	<DispId(1885565540)> Property CornerRadius() As Double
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
	''' ItemLayer is read and written as a Layer reference, while Locked and Nonprinting are plain
	''' Booleans.
	''' </summary>
	<DispId(1885957234)> Property ItemLayer() As Layer
	<DispId(1886151531)> Property Locked() As Boolean
	<DispId(1884046451)> Property LocalDisplaySetting() As idDisplaySettingOptions
	''' <summary>
	''' AllPageItems and AllGraphics return the general Objects type, unlike the typed collections
	''' below, so each item needs a cast before type-specific members can be used.
	''' </summary>
	<DispId(1632659305)> ReadOnly Property AllPageItems() As Objects
	<DispId(1632072294)> ReadOnly Property AllGraphics() As Objects
	''' <summary>
	''' RotationAngle, ShearAngle, HorizontalScale and VerticalScale each have an Absolute
	''' counterpart under a separate DispId. Writing one is a separate dispatch call from reading
	''' the other.
	''' </summary>
	<DispId(1801547367)> Property RotationAngle() As Double
	<DispId(1884514418)> Property ShearAngle() As Double
	<DispId(1885895283)> Property HorizontalScale() As Double
	<DispId(1886811251)> Property VerticalScale() As Double
	<DispId(1096904295)> Property AbsoluteRotationAngle() As Double
	<DispId(1098083191)> Property AbsoluteShearAngle() As Double
	<DispId(1097366131)> Property AbsoluteHorizontalScale() As Double
	<DispId(1098282099)> Property AbsoluteVerticalScale() As Double
	''' <summary>
	''' AppliedObjectStyle can be assigned directly; compare ApplyObjectStyle above, which also
	''' takes override-clearing flags.
	''' </summary>
	<DispId(1634689651)> Property AppliedObjectStyle() As ObjectStyle
	''' <summary>
	''' Id and Index are Integers with no setter, so code can read but never assign either.
	''' </summary>
	<DispId(1229201440)> ReadOnly Property Id() As Integer
	<DispId(1886675303)> Property Label() As String
	''' <summary>
	''' Parent is Object, so callers must test its type before using members of any specific
	''' container.
	''' </summary>
	<DispId(1885434469)> ReadOnly Property Parent() As Object
	<DispId(1885955192)> ReadOnly Property Index() As Integer
	''' <summary>
	''' Every collection from here to the end is a property with no setter that returns its own
	''' typed collection.
	''' </summary>
	<DispId(1885959283)> ReadOnly Property PageItems() As PageItems
	<DispId(1870031987)> ReadOnly Property Ovals() As Ovals
	<DispId(1919247219)> ReadOnly Property Rectangles() As Rectangles
	<DispId(1818848883)> ReadOnly Property GraphicLines() As GraphicLines
	<DispId(1954047603)> ReadOnly Property TextFrames() As TextFrames
	''' <summary>
	''' Graphics and Images are typed collections alongside EPSs, WMFs, PICTs and PDFs, in contrast
	''' to AllGraphics above, which returns the general Objects.
	''' </summary>
	<DispId(1198679667)> ReadOnly Property Graphics() As Graphics
	<DispId(1768777587)> ReadOnly Property Images() As Images
	<DispId(1162892147)> ReadOnly Property EPSs() As EPSs
	<DispId(1464682099)> ReadOnly Property WMFs() As WMFs
	<DispId(1346978675)> ReadOnly Property PICTs() As PICTs
	<DispId(1346651763)> ReadOnly Property PDFs() As PDFs
	<DispId(1885826675)> ReadOnly Property Polygons() As Polygons
	<DispId(1735553139)> ReadOnly Property Groups() As Groups
	''' <summary>
	''' States and Behaviors are general collections. Each typed behavior collection that follows
	''' has its own DispId and return type.
	''' </summary>
	<DispId(1095791219)> ReadOnly Property States() As States
	<DispId(1651013235)> ReadOnly Property Behaviors() As Behaviors
	''' <summary>
	''' The Goto collections differ only in name, DispId and type, so a mistyped DispId here would
	''' dispatch to a different member than the name suggests.
	''' </summary>
	<DispId(1650943603)> ReadOnly Property GotoFirstPageBehaviors() As GotoFirstPageBehaviors
	<DispId(1650945139)> ReadOnly Property GotoLastPageBehaviors() As GotoLastPageBehaviors
	<DispId(1650945651)> ReadOnly Property GotoNextPageBehaviors() As GotoNextPageBehaviors
	<DispId(1885827187)> ReadOnly Property GotoPreviousPageBehaviors() As GotoPreviousPageBehaviors
	<DispId(1651406451)> ReadOnly Property GotoNextViewBehaviors() As GotoNextViewBehaviors
	<DispId(1886418547)> ReadOnly Property GotoPreviousViewBehaviors() As GotoPreviousViewBehaviors
	<DispId(1650947443)> ReadOnly Property GotoURLBehaviors() As GotoURLBehaviors
	<DispId(1650942323)> ReadOnly Property GotoAnchorBehaviors() As GotoAnchorBehaviors
	<DispId(1651339123)> ReadOnly Property MovieBehaviors() As MovieBehaviors
	<DispId(1651732083)> ReadOnly Property SoundBehaviors() As SoundBehaviors
	<DispId(1651730515)> ReadOnly Property ShowHideFieldsBehaviors() As ShowHideFieldsBehaviors
	<DispId(1651470451)> ReadOnly Property OpenFileBehaviors() As OpenFileBehaviors
	<DispId(1650682995)> ReadOnly Property CloseWindowBehaviors() As CloseWindowBehaviors
	<DispId(1650817139)> ReadOnly Property QuitBehaviors() As QuitBehaviors
	''' <summary>
	''' ViewZoomBehaviors closes the typed collections. Like the others, it has no setter, so a
	''' caller keeps the returned collection and works through it rather than assigning a new one.
	''' </summary>
	<DispId(1987734899)> ReadOnly Property ViewZoomBehaviors() As ViewZoomBehaviors
End Interface
End Namespace
