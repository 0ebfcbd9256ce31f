' Declares the late-bound COM view of a group of page items in the hosting application. Every call
' and property access goes through IDispatch using the DispId attached to each member, not the
' member's name. Methods cover ungrouping, stacking order, compound-path and pathfinder
' operations, transforms, styling, export and labels. Properties expose appearance, geometry,
' transform state, identity and typed child collections. Values cross the boundary as interface
' pointers, BSTR strings or VARIANTs, as each MarshalAs attribute states. Group repeats the member
' lists of PageItem and SplineItem without inheriting either, so a change to a shared member has
' to be made in each declaration separately.
Option Explicit On

Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

Namespace InDesign

''' <summary>
''' ComImport with this Guid marks the interface as implemented by an external COM object.
''' InterfaceIsIDispatch routes every member through IDispatch::Invoke instead of a vtable slot. As
''' a result, the order of members here does not matter, but each DispId must match the host
''' exactly; a wrong DispId reaches a different host member or fails at run time.
''' </summary>
<ComImport(), Guid("7761758B-D3DE-11D1-AAA6-00C04FA349C7"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)>
Public Interface Group
#Region "_____Methods of Group"
    ''' <summary>
    ''' InternalCall means the runtime, not this code, supplies each method's body, which is why
    ''' none of these members has a managed implementation.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1969713776)>
    Sub Ungroup()
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1970824813)>
    Sub TransformGroupContents()
    ''' <summary>
    ''' The Library goes out as an interface pointer and the Asset comes back as one. Using is
    ''' bracketed only because it is a Visual Basic keyword; dispatch is by DispId, so the brackets
    ''' change nothing on the wire.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1937010546)>
    Function Store(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [Using] As Library) As <MarshalAs(UnmanagedType.Interface)> Asset
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1483762787)>
    Sub PlaceXML(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [Using] As XMLElement)
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1483565941)>
    Sub Markup(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [Using] As XMLElement)
    ''' <summary>
    ''' Override returns a VARIANT rather than a typed interface, so the caller must test the
    ''' returned object's type before casting it.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1870033522)>
    Function Override(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal DestinationPage As Page) As <MarshalAs(UnmanagedType.Struct)> Object
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1919774582)>
    Sub RemoveOverride()
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1685349224)>
    Sub Detach()
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1651795570)>
    Sub BringToFront()
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1936613995)>
    Sub SendToBack()
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1651664498)>
    Sub BringForward()
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1936614007)>
    Sub SendBackward()
    ''' <summary>
    ''' The pathfinder family, from MakeCompoundPath through ExcludeOverlapPath, takes the other
    ''' participating items as one Objects collection and hands back a single PageItem interface
    ''' pointer. ReleaseCompoundPath has the opposite shape: no argument in, a collection out.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1296257096)>
    Function MakeCompoundPath(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [With] As Objects) As <MarshalAs(UnmanagedType.Interface)> PageItem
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
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1718187107)>
    Sub Fit(<[In]()> ByVal [Given] As idFitOptions)
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1718380912)>
    Sub FlipItem(<[In]()> ByVal [Given] As idFlipItemOptions, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Around As Object, <[In]()> Optional ByVal TransformingContent As Boolean = True)
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1685418085)>
    Function Duplicate(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal [By] As Object) As <MarshalAs(UnmanagedType.Interface)> PageItem
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1920493165)>
    Sub ResetScaling()
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1836021349)>
    Sub Move(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal [To] As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal [By] As Object, <[In]()> Optional ByVal TransformingContent As Boolean = True)
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1801745012)>
    Sub Rotate(<[In]()> ByVal [By] As Double, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Around As Object, <[In]()> Optional ByVal ConsideringCurrentRotation As Boolean = False, <[In]()> Optional ByVal TransformingContent As Boolean = True, <[In]()> Optional ByVal ConsideringParentsRotation As Boolean = False)
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1935892844)>
    Sub Resize(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal HorizontalScale As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal VerticalScale As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Around As Object, <[In]()> Optional ByVal ConsideringCurrentScale As Boolean = False, <[In]()> Optional ByVal TransformingContent As Boolean = True, <[In]()> Optional ByVal ConsideringParentsScale As Boolean = False)
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1399350642)>
    Sub Shear(<[In]()> ByVal [By] As Double, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Around As Object, <[In]()> Optional ByVal ShearAxisAngle As Double = 0, <[In]()> Optional ByVal ConsideringCurrentShear As Boolean = False, <[In]()> Optional ByVal TransformingContent As Boolean = True, <[In]()> Optional ByVal ConsideringParentsShear As Boolean = False)
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1416773991)>
    Function TransformAgain() As <MarshalAs(UnmanagedType.Struct)> Object
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1416778561)>
    Function TransformSequenceAgain() As <MarshalAs(UnmanagedType.Struct)> Object
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1416773961)>
    Function TransformAgainIndividually() As <MarshalAs(UnmanagedType.Struct)> Object
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1416778569)>
    Function TransformSequenceAgainIndividually() As <MarshalAs(UnmanagedType.Struct)> Object
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1095725945)>
    Sub ApplyObjectStyle(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [Using] As ObjectStyle, <[In]()> Optional ByVal ClearingOverrides As Boolean = True, <[In]()> Optional ByVal ClearingOverridesThroughRootObjectStyle As Boolean = False)
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1702391924)>
    Sub Export(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal Format As Object, <[In](), MarshalAs(UnmanagedType.BStr)> ByVal [To] As String, <[In](), [Optional](), DefaultParameterValue(False)> ByVal ShowingOptions As Boolean, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal [Using] As Object)
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1936026740)>
    Sub [Select](<[In]()> Optional ByVal ExistingSelection As idSelectionOptions = idSelectionOptions.idReplaceWith)
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1768836194)>
    Sub InsertLabel(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal Key As String, <[In](), MarshalAs(UnmanagedType.BStr)> ByVal Value As String)
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1702382690)>
    Function ExtractLabel(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal Key As String) As <MarshalAs(UnmanagedType.BStr)> String
#End Region

#Region "_____Properties of Group"
    ''' <summary>
    ''' Properties carry only a DispId. A read-write property uses the same DispId for its get and
    ''' its put, and assigning a ReadOnly one does not compile.
    ''' </summary>
    <DispId(1883328371)> ReadOnly Property AnchoredObjectSettings() As <MarshalAs(UnmanagedType.Interface)> AnchoredObjectSetting
    <DispId(1954051954)> ReadOnly Property TextWrapPreferences() As <MarshalAs(UnmanagedType.Interface)> TextWrapPreference
    <DispId(1482782830)> ReadOnly Property AssociatedXMLElement() As <MarshalAs(UnmanagedType.Interface)> XMLItem
    <DispId(2020622957)> Property BlendMode() As idBlendMode
    <DispId(2020622959)> Property Opacity() As Double
    <DispId(2020622955)> Property KnockoutGroup() As Boolean
    <DispId(2020622953)> Property IsolateBlending() As Boolean
    <DispId(2020627309)> Property ShadowMode() As idShadowMode
    <DispId(2020627298)> Property ShadowBlendMode() As idBlendMode
    ''' <summary>
    ''' Offsets, blur radius, feather width and the other Object-typed properties are VARIANTs.
    ''' Reading one yields whatever type the host stores, and writing one accepts any VARIANT value;
    ''' only Double, Boolean and enum siblings such as ShadowOpacity are type-checked at compile
    ''' time.
    ''' </summary>
    <DispId(2020627320)> Property ShadowXOffset() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(2020627321)> Property ShadowYOffset() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(2020627314)> Property ShadowBlurRadius() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(2020627299)> Property ShadowColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
    <DispId(2020627311)> Property ShadowOpacity() As Double
    <DispId(2020628077)> Property FeatherMode() As idFeatherMode
    <DispId(2020628087)> Property FeatherWidth() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(2020628067)> Property FeatherCornerType() As idFeatherCornerType
    <DispId(2020627315)> Property ShadowSpread() As Double
    <DispId(2020627310)> Property ShadowNoise() As Double
    <DispId(2020628078)> Property FeatherNoise() As Double
    <DispId(1333162606)> ReadOnly Property Overridden() As Boolean
    <DispId(1870033520)> ReadOnly Property OverriddenMasterPageItem() As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' Both bounds are single VARIANTs, not typed as arrays or structures here, so callers convert
    ''' the result themselves.
    ''' </summary>
    <DispId(1734504036)> Property GeometricBounds() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1986162276)> Property VisibleBounds() As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' FillColor and StrokeColor are VARIANTs, while ShadowColor and GapColor are typed Swatch
    ''' interfaces. This declaration therefore does not restrict fill and stroke colors to Swatch,
    ''' and they must be type-checked when read.
    ''' </summary>
    <DispId(1718379372)> Property FillColor() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1718185076)> Property FillTint() As Double
    <DispId(1870033010)> Property OverprintFill() As Boolean
    <DispId(1819178868)> Property StrokeWeight() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1835627634)> Property MiterLimit() As Double
    <DispId(1701733475)> Property EndCap() As idEndCap
    <DispId(1701733482)> Property EndJoin() As idEndJoin
    <DispId(1937011833)> Property StrokeType() As <MarshalAs(UnmanagedType.Interface)> StrokeStyle
    <DispId(1399021930)> Property StrokeCornerAdjustment() As idStrokeCornerAdjustment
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
    <DispId(1734438979)> Property GapColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
    <DispId(1734438996)> Property GapTint() As Double
    <DispId(1734438991)> Property OverprintGap() As Boolean
    <DispId(1937011265)> Property StrokeAlignment() As idStrokeAlignment
    <DispId(1852797042)> Property Nonprinting() As Boolean
    <DispId(1885957234)> Property ItemLayer() As <MarshalAs(UnmanagedType.Interface)> Layer
    <DispId(1886151531)> Property Locked() As Boolean
    <DispId(1884046451)> Property LocalDisplaySetting() As idDisplaySettingOptions
    ''' <summary>
    ''' AllPageItems and AllGraphics return untyped Objects collections, whereas PageItems through
    ''' Buttons each return a collection typed for one kind of child.
    ''' </summary>
    <DispId(1632659305)> ReadOnly Property AllPageItems() As <MarshalAs(UnmanagedType.Interface)> Objects
    <DispId(1632072294)> ReadOnly Property AllGraphics() As <MarshalAs(UnmanagedType.Interface)> Objects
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
    ''' Id and Index are read-only 32-bit integers supplied by the host. Label is the only
    ''' read-write string property and is marshaled as a BSTR, like the label methods.
    ''' </summary>
    <DispId(1229201440)> ReadOnly Property Id() As Int32
    <DispId(1886675303)> Property Label() As <MarshalAs(UnmanagedType.BStr)> String
    ''' <summary>
    ''' Parent is a VARIANT because the declaration does not fix the parent's type, so callers test
    ''' what they receive before using it.
    ''' </summary>
    <DispId(1885434469)> ReadOnly Property Parent() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1885955192)> ReadOnly Property Index() As Int32
    <DispId(1885959283)> ReadOnly Property PageItems() As <MarshalAs(UnmanagedType.Interface)> PageItems
    <DispId(1870031987)> ReadOnly Property Ovals() As <MarshalAs(UnmanagedType.Interface)> Ovals
    <DispId(1919247219)> ReadOnly Property Rectangles() As <MarshalAs(UnmanagedType.Interface)> Rectangles
    <DispId(1818848883)> ReadOnly Property GraphicLines() As <MarshalAs(UnmanagedType.Interface)> GraphicLines
    <DispId(1954047603)> ReadOnly Property TextFrames() As <MarshalAs(UnmanagedType.Interface)> TextFrames
    <DispId(1198679667)> ReadOnly Property Graphics() As <MarshalAs(UnmanagedType.Interface)> Graphics
    <DispId(1768777587)> ReadOnly Property Images() As <MarshalAs(UnmanagedType.Interface)> Images
    <DispId(1162892147)> ReadOnly Property EPSs() As <MarshalAs(UnmanagedType.Interface)> EPSs
    <DispId(1464682099)> ReadOnly Property WMFs() As <MarshalAs(UnmanagedType.Interface)> WMFs
    <DispId(1346978675)> ReadOnly Property PICTs() As <MarshalAs(UnmanagedType.Interface)> PICTs
    <DispId(1346651763)> ReadOnly Property PDFs() As <MarshalAs(UnmanagedType.Interface)> PDFs
    <DispId(1885826675)> ReadOnly Property Polygons() As <MarshalAs(UnmanagedType.Interface)> Polygons
    <DispId(1735553139)> ReadOnly Property Groups() As <MarshalAs(UnmanagedType.Interface)> Groups
    <DispId(1181115507)> ReadOnly Property FormFields() As <MarshalAs(UnmanagedType.Interface)> FormFields
    <DispId(1349740659)> ReadOnly Property Buttons() As <MarshalAs(UnmanagedType.Interface)> Buttons
#End Region
End Interface

End Namespace
