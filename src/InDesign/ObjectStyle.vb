' Declares a late-bound COM dispatch interface through which .NET code reads and changes an object
' style held by the InDesign host, and performs actions on it. The runtime routes every call
' through IDispatch using each member's DispId rather than its position, so the numbers, not the
' names or order, must match what the host expects. Values typed Object marshal as VARIANTs, while
' interface-typed values come back as runtime callable wrappers around host objects, such as
' another ObjectStyle returned from Duplicate or Move. No data is held on the .NET side; each
' property get or set is a dispatch call into the host.
Imports System.Runtime.InteropServices
Namespace InDesign
    ''' <summary>
    ''' ComImport with this Guid marks the interface as defined outside .NET, and DefaultMember
    ''' names Name, which also carries DispId 0, the standard dispatch id for an object's default
    ''' value, so VB default-property syntax and dispatch callers reach the same member.
    ''' </summary>
    <ComImport(), _
    Guid("8014E427-849B-4476-BBEC-C14E3B546F80"), _
    System.Reflection.DefaultMember("Name"), _
    InterfaceType(ComInterfaceType.InterfaceIsIDispatch)> _
    Public Interface ObjectStyle
        ''' <summary>
        ''' Takes no arguments and returns nothing, so the whole effect happens inside the host and
        ''' nothing comes back to check.
        ''' </summary>
        <DispId(1684368495)> _
        Sub Delete()
        ''' <summary>
        ''' The copy is returned as a separate interface reference, so the caller keeps working with
        ''' the original through this reference and with the copy through the result.
        ''' </summary>
        <DispId(1685418085)> _
        Function Duplicate() As <MarshalAs(UnmanagedType.Interface)> ObjectStyle
        ''' <summary>
        ''' The target location is an idLocationOptions value and Reference is marshalled as a
        ''' VARIANT, so any host object can be passed; because it is marked optional, callers may
        ''' leave it out. The moved style comes back as an ObjectStyle.
        ''' </summary>
        <DispId(1836021349)> _
        Function Move(<[In]()> ByVal [To] As idLocationOptions, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Reference As Object) As <MarshalAs(UnmanagedType.Interface)> ObjectStyle
        ''' <summary>
        ''' Key and Value both go to the host as BSTRs; ExtractLabel reads a value back by the same
        ''' key, so the pair works as a string lookup stored on the style.
        ''' </summary>
        <DispId(1768836194)> _
        Sub InsertLabel(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal Key As String, <[In](), MarshalAs(UnmanagedType.BStr)> ByVal Value As String)
        <DispId(1702382690)> _
        Function ExtractLabel(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal Key As String) As <MarshalAs(UnmanagedType.BStr)> String
        ''' <summary>
        ''' Struct marshalling on an Object return means a VARIANT, so this and the other
        ''' Object-typed properties can carry values of more than one type; check the runtime type
        ''' of what comes back before casting.
        ''' </summary>
        <DispId(1685352307)> _
        Property DefaultTextObjectStyle() As <MarshalAs(UnmanagedType.Struct)> Object
        <DispId(1684434803)> _
        Property DefaultObjectStyle() As <MarshalAs(UnmanagedType.Struct)> Object
        <DispId(1684432487)> _
        Property DefaultFrameGridObjectStyle() As <MarshalAs(UnmanagedType.Struct)> Object
        <DispId(1650553700)> _
        Property BasedOn() As <MarshalAs(UnmanagedType.Struct)> Object
        ''' <summary>
        ''' DispId 0 makes this the value dispatch callers get when they read the object itself
        ''' without naming a member.
        ''' </summary>
        <DispId(0)> _
        Property Name() As <MarshalAs(UnmanagedType.BStr)> String
        <DispId(1886548852)> _
        Property AppliedParagraphStyle() As <MarshalAs(UnmanagedType.Struct)> Object
        ''' <summary>
        ''' The Boolean flags here and below are independent properties, each read or set on its
        ''' own; nothing in this interface links one flag to another.
        ''' </summary>
        <DispId(1869835888)> _
        Property ApplyNextParagraphStyle() As Boolean
        <DispId(1868719715)> _
        Property EnableFill() As Boolean
        <DispId(1868723043)> _
        Property EnableStroke() As Boolean
        <DispId(1868718947)> _
        Property EnableStrokeAndCornerEffects() As Boolean
        <DispId(1868723299)> _
        Property EnableTransparency() As Boolean
        <DispId(1868719203)> _
        Property EnableDropshadowAndFeather() As Boolean
        <DispId(1868722275)> _
        Property EnableParagraphStyle() As Boolean
        <DispId(1868723302)> _
        Property EnableTextFrameGeneralOptions() As Boolean
        <DispId(1868718691)> _
        Property EnableTextFrameBaselineOptions() As Boolean
        <DispId(1868722019)> _
        Property EnableStoryOptions() As Boolean
        <DispId(1868723319)> _
        Property EnableTextWrapAndOthers() As Boolean
        <DispId(1868718447)> _
        Property EnableAnchoredObjectOptions() As Boolean
        ''' <summary>
        ''' FillColor is a VARIANT, while GapColor and ShadowColor further down are typed Swatch, so
        ''' only those two come back as a Swatch wrapper without a cast.
        ''' </summary>
        <DispId(1718379372)> _
        Property FillColor() As <MarshalAs(UnmanagedType.Struct)> Object
        <DispId(1718185076)> _
        Property FillTint() As Double
        <DispId(1870033010)> _
        Property OverprintFill() As Boolean
        <DispId(1819178868)> _
        Property StrokeWeight() As <MarshalAs(UnmanagedType.Struct)> Object
        <DispId(1835627634)> _
        Property MiterLimit() As Double
        <DispId(1701733475)> _
        Property EndCap() As idEndCap
        <DispId(1701733482)> _
        Property EndJoin() As idEndJoin
        <DispId(1937011833)> _
        Property StrokeType() As <MarshalAs(UnmanagedType.Interface)> StrokeStyle
        <DispId(1399021930)> _
        Property StrokeCornerAdjustment() As idStrokeCornerAdjustment
        <DispId(1399087463)> _
        Property StrokeDashAndGap() As <MarshalAs(UnmanagedType.Struct)> Object
        <DispId(1819043182)> _
        Property LeftLineEnd() As idArrowHead
        <DispId(1919706478)> _
        Property RightLineEnd() As idArrowHead
        <DispId(1819173740)> _
        Property StrokeColor() As <MarshalAs(UnmanagedType.Struct)> Object
        <DispId(1818848884)> _
        Property StrokeTint() As Double
        <DispId(1885562214)> _
        Property CornerEffect() As idCornerEffects
        <DispId(1885565540)> _
        Property CornerRadius() As Double
        <DispId(1936684656)> _
        Property OverprintStroke() As Boolean
        <DispId(1734438979)> _
        Property GapColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
        <DispId(1734438996)> _
        Property GapTint() As Double
        <DispId(1734438991)> _
        Property OverprintGap() As Boolean
        <DispId(1937011265)> _
        Property StrokeAlignment() As idStrokeAlignment
        <DispId(1852797042)> _
        Property Nonprinting() As Boolean
        <DispId(1885824609)> _
        Property GradientFillAngle() As Double
        <DispId(1885827937)> _
        Property GradientStrokeAngle() As Double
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
        <DispId(2020627315)> _
        Property ShadowSpread() As Double
        <DispId(2020627310)> _
        Property ShadowNoise() As Double
        <DispId(2020628078)> _
        Property FeatherNoise() As Double
        <DispId(2020628077)> _
        Property FeatherMode() As idFeatherMode
        <DispId(2020628087)> _
        Property FeatherWidth() As <MarshalAs(UnmanagedType.Struct)> Object
        <DispId(2020628067)> _
        Property FeatherCornerType() As idFeatherCornerType
        ''' <summary>
        ''' These return nested host objects as interface wrappers; reading or setting their values
        ''' goes through each wrapper's own interface.
        ''' </summary>
        <DispId(1884571216)> _
        Property TextFramePreferences() As <MarshalAs(UnmanagedType.Interface)> TextFramePreference
        <DispId(1112303207)> _
        Property BaselineFrameGridOptions() As <MarshalAs(UnmanagedType.Interface)> BaselineFrameGridOption
        <DispId(1883328371)> _
        Property AnchoredObjectSettings() As <MarshalAs(UnmanagedType.Interface)> AnchoredObjectSetting
        <DispId(1954051954)> _
        Property TextWrapPreferences() As <MarshalAs(UnmanagedType.Interface)> TextWrapPreference
        <DispId(1884509264)> _
        Property StoryPreferences() As <MarshalAs(UnmanagedType.Interface)> StoryPreference
        <DispId(1247899239)> _
        Property AppliedNamedGrid() As <MarshalAs(UnmanagedType.Interface)> NamedGrid
        ''' <summary>
        ''' Id and Index have no setter, so only the host assigns them and code here can only read
        ''' them.
        ''' </summary>
        <DispId(1229201440)> _
        ReadOnly Property Id() As Integer
        <DispId(1886675303)> _
        Property Label() As <MarshalAs(UnmanagedType.BStr)> String
        ''' <summary>
        ''' Parent is a VARIANT because this interface does not fix its type; inspect the runtime
        ''' type before casting it to a specific host interface.
        ''' </summary>
        <DispId(1885434469)> _
        ReadOnly Property Parent() As <MarshalAs(UnmanagedType.Struct)> Object
        <DispId(1885955192)> _
        ReadOnly Property Index() As Integer
    End Interface
End Namespace
