' Declares the late-bound COM automation contract for a paragraph style object, so .NET code can
' read and set its formatting through IDispatch. Every member carries a DispId, and calls through
' this interface are dispatched by that number rather than by member name or declaration order.
' Renaming a member therefore only affects .NET callers, while changing an id sends the call to a
' different server member. Values cross as VARIANTs: Object-typed members hold whatever variant
' type the server uses, and typed members are converted by the interop marshaller. Several members
' hand back further interfaces, such as the next style, the bullet, nested styles and tab stops,
' which callers reach from here.
Option Explicit On
Imports System.Runtime.InteropServices

Namespace InDesign
''' <summary>
''' ComImport means .NET never implements this interface itself. An instance exists only by casting
''' a COM object obtained elsewhere, and that cast makes the runtime query the object for the Guid
''' below. If the object does not support it, the cast throws InvalidCastException.
''' </summary>
<ComImport()> _
<InterfaceType(ComInterfaceType.InterfaceIsIDispatch)> _
<Guid("496F0BE1-7834-11D2-AAF0-00C04FA37726")> _
<System.Reflection.DefaultMember("Name")> _
Public Interface ParagraphStyle

  ''' <summary>
  ''' ReplacingWith is optional at compile time only: VB inserts Nothing at any call site that omits
  ''' it. A failing HRESULT from this or any other member surfaces in .NET as a COMException.
  ''' </summary>
  <DispId(1684368495)> Sub Delete(Optional ByVal ReplacingWith As Object = Nothing)
  ''' <summary>
  ''' Takes no arguments and returns nothing, so success is known only by the absence of a
  ''' COMException.
  ''' </summary>
  <DispId(1651852116)> Sub ConvertBulletsAndNumberingToText()
  ''' <summary>
  ''' Both strings are marshalled as BSTRs. Key is the only link this interface gives between this
  ''' call and ExtractLabel.
  ''' </summary>
  <DispId(1768836194)> Sub InsertLabel( _
                    ByVal Key As String, _
                    ByVal Value As String)
  ''' <summary>
  ''' The returned BSTR is converted to a .NET String by the marshaller.
  ''' </summary>
  <DispId(1702382690)> Function ExtractLabel( _
                    ByVal Key As String) As String
  ''' <summary>
  ''' Only a get accessor is declared, so code cannot assign this value through this interface.
  ''' </summary>
  <DispId(1936552052)> ReadOnly Property Imported() As Boolean
  ''' <summary>
  ''' Object here, and on every Object-typed property below, means the variant type is not fixed by
  ''' this interface. Check the returned value with TypeOf before casting it. When setting, the
  ''' runtime type of the assigned value decides the variant type sent, so assigning a String sends
  ''' a BSTR and assigning an interface sends a dispatch pointer.
  ''' </summary>
  <DispId(1650553700)> Property BasedOn() As Object
  ''' <summary>
  ''' DispId 0 is the IDispatch default-value id, and the DefaultMember attribute above names this
  ''' same property. Reflection-based late-bound calls made without a member name therefore land
  ''' here.
  ''' </summary>
  <DispId(0)> Property Name() As String
  ''' <summary>
  ''' The returned dispatch pointer is wrapped and cast to this same interface, so it goes through
  ''' the same Guid query as the original object.
  ''' </summary>
  <DispId(1853386849)> Property NextStyle() As ParagraphStyle
  ''' <summary>
  ''' Unlike AutoLeading, which is a Double, the indent and spacing values are Object. Read them as
  ''' variants and do not assume they unbox to Double.
  ''' </summary>
  <DispId(1768842860)> Property FirstLineIndent() As Object
  <DispId(1768841836)> Property LeftIndent() As Object
  <DispId(1768841842)> Property RightIndent() As Object
  <DispId(1936745061)> Property SpaceBefore() As Object
  <DispId(1936744806)> Property SpaceAfter() As Object
  <DispId(1650551905)> Property BalanceRaggedLines() As Object
  ''' <summary>
  ''' Enum-typed properties travel as their underlying integer. .NET does not check that a number is
  ''' a defined member of the enum, so an undefined value read from the server still arrives, and
  ''' one assigned is still sent.
  ''' </summary>
  <DispId(1885432942)> Property Justification() As idJustification
  <DispId(1885432947)> Property SingleWordJustification() As idSingleWordJustification
  <DispId(1634493793)> Property AutoLeading() As Double
  ''' <summary>
  ''' Short is 16-bit, so only -32768 to 32767 fit. Assigning an Integer such as 40000 via CShort
  ''' throws OverflowException before any COM call is made, and the same holds for every Short
  ''' property below.
  ''' </summary>
  <DispId(1684237417)> Property DropCapLines() As Short
  <DispId(1684235105)> Property DropCapCharacters() As Short
  <DispId(1801810028)> Property KeepLinesTogether() As Boolean
  <DispId(1801810036)> Property KeepAllLinesTogether() As Boolean
  <DispId(1802989176)> Property KeepWithNext() As Short
  <DispId(1801875052)> Property KeepFirstLines() As Short
  <DispId(1802268268)> Property KeepLastLines() As Short
  <DispId(1885495920)> Property StartParagraph() As idStartParagraph
  <DispId(1886675813)> Property Composer() As String
  <DispId(2004053353)> Property MinimumWordSpacing() As Double
  <DispId(2004053345)> Property MaximumWordSpacing() As Double
  <DispId(2004051045)> Property DesiredWordSpacing() As Double
  <DispId(1819503977)> Property MinimumLetterSpacing() As Double
  <DispId(1819503969)> Property MaximumLetterSpacing() As Double
  <DispId(1819501669)> Property DesiredLetterSpacing() As Double
  <DispId(1735617897)> Property MinimumGlyphScaling() As Double
  <DispId(1735617889)> Property MaximumGlyphScaling() As Double
  <DispId(1735615589)> Property DesiredGlyphScaling() As Double
  ''' <summary>
  ''' Booleans travel as VARIANT_BOOL, where True is -1 and False is 0. The marshaller converts both
  ''' ways, so callers use ordinary True and False.
  ''' </summary>
  <DispId(1886544242)> Property RuleAbove() As Boolean
  <DispId(1886544239)> Property RuleAboveOverprint() As Boolean
  <DispId(1886544243)> Property RuleAboveLineWeight() As Double
  <DispId(1886544244)> Property RuleAboveTint() As Double
  <DispId(1885433702)> Property RuleAboveOffset() As Object
  <DispId(1886544236)> Property RuleAboveLeftIndent() As Object
  <DispId(1885432178)> Property RuleAboveRightIndent() As Object
  <DispId(1918990180)> Property RuleAboveWidth() As idRuleWidth
  <DispId(1919705443)> Property RuleAboveColor() As Object
  <DispId(1918986083)> Property RuleAboveGapColor() As Object
  <DispId(1918986100)> Property RuleAboveGapTint() As Double
  <DispId(1918986095)> Property RuleAboveGapOverprint() As Boolean
  <DispId(1885434992)> Property RuleAboveType() As Object
  <DispId(1886544498)> Property RuleBelow() As Boolean
  ''' <summary>
  ''' The capital P in OverPrint differs from RuleAboveOverprint. Only .NET callers see the casing,
  ''' because dispatch uses the DispId.
  ''' </summary>
  <DispId(1886544495)> Property RuleBelowOverPrint() As Boolean
  <DispId(1886544499)> Property RuleBelowLineWeight() As Double
  <DispId(1886544500)> Property RuleBelowTint() As Double
  <DispId(1885499248)> Property RuleBelowOffset() As Object
  <DispId(1886544492)> Property RuleBelowLeftIndent() As Object
  <DispId(1885497714)> Property RuleBelowRightIndent() As Object
  <DispId(1919055716)> Property RuleBelowWidth() As idRuleWidth
  <DispId(1919705699)> Property RuleBelowColor() As Object
  <DispId(1919051619)> Property RuleBelowGapColor() As Object
  <DispId(1919051636)> Property RuleBelowGapTint() As Double
  ''' <summary>
  ''' Same casing difference as RuleBelowOverPrint; it has no effect on which server member is
  ''' invoked.
  ''' </summary>
  <DispId(1919051631)> Property RuleBelowGapOverPrint() As Boolean
  <DispId(1885500528)> Property RuleBelowType() As Object
  <DispId(1752789091)> Property HyphenateCapitalizedWords() As Boolean
  <DispId(1752789096)> Property Hyphenation() As Boolean
  <DispId(1835622758)> Property HyphenateBeforeLast() As Short
  <DispId(1835623013)> Property HyphenateAfterFirst() As Short
  <DispId(1937207154)> Property HyphenateWordsLongerThan() As Short
  <DispId(1752789100)> Property HyphenateLadderLimit() As Short
  <DispId(1752791663)> Property HyphenationZone() As Object
  <DispId(1752789111)> Property HyphenWeight() As Short
  <DispId(1684239220)> Property DropCapStyle() As Object
  <DispId(1718578804)> Property AppliedFont() As Object
  <DispId(1886676595)> Property FontStyle() As String
  <DispId(1886679930)> Property PointSize() As Object
  <DispId(1937402980)> Property Leading() As Object
  <DispId(1885432685)> Property KerningMethod() As String
  <DispId(1953653099)> Property Tracking() As Double
  <DispId(1667330157)> Property Capitalization() As idCapitalization
  <DispId(1886352237)> Property Position() As idPosition
  <DispId(1970168946)> Property Underline() As Boolean
  <DispId(1937011307)> Property StrikeThru() As Boolean
  <DispId(1818847092)> Property Ligatures() As Boolean
  <DispId(1852793451)> Property NoBreak() As Boolean
  <DispId(1885895283)> Property HorizontalScale() As Double
  <DispId(1886811251)> Property VerticalScale() As Double
  <DispId(1651730534)> Property BaselineShift() As Object
  <DispId(1886612343)> Property Skew() As Double
  <DispId(1718185076)> Property FillTint() As Double
  <DispId(1818848884)> Property StrokeTint() As Double
  <DispId(1819178868)> Property StrokeWeight() As Object
  <DispId(1936684656)> Property OverprintStroke() As Boolean
  <DispId(1870033010)> Property OverprintFill() As Boolean
  ''' <summary>
  ''' The OTF members below are plain Booleans except for this enum and the Integer
  ''' OTFStylisticSets.
  ''' </summary>
  <DispId(1332114292)> Property OTFFigureStyle() As idOTFFigureStyle
  <DispId(1330933618)> Property OTFOrdinal() As Boolean
  <DispId(1330931314)> Property OTFFraction() As Boolean
  <DispId(1330930796)> Property OTFDiscretionaryLigature() As Boolean
  <DispId(1330934889)> Property OTFTitling() As Boolean
  <DispId(1330930529)> Property OTFContextualAlternate() As Boolean
  <DispId(1330934647)> Property OTFSwash() As Boolean
  <DispId(1970037615)> Property UnderlineColor() As Object
  <DispId(1970038627)> Property UnderlineGapColor() As Object
  <DispId(1970041972)> Property UnderlineTint() As Double
  <DispId(1970038644)> Property UnderlineGapTint() As Double
  <DispId(1970040688)> Property UnderlineOverprint() As Boolean
  <DispId(1970300783)> Property UnderlineGapOverprint() As Boolean
  <DispId(1970041968)> Property UnderlineType() As Object
  <DispId(1970040691)> Property UnderlineOffset() As Object
  <DispId(1970042740)> Property UnderlineWeight() As Object
  <DispId(1937007471)> Property StrikeThroughColor() As Object
  <DispId(1937008483)> Property StrikeThroughGapColor() As Object
  <DispId(1937011828)> Property StrikeThroughTint() As Double
  <DispId(1937008500)> Property StrikeThroughGapTint() As Double
  <DispId(1400141424)> Property StrikeThroughOverprint() As Boolean
  <DispId(1937008495)> Property StrikeThroughGapOverprint() As Boolean
  <DispId(1937011824)> Property StrikeThroughType() As Object
  <DispId(1937010547)> Property StrikeThroughOffset() As Object
  <DispId(1937012596)> Property StrikeThroughWeight() As Object
  <DispId(1718379372)> Property FillColor() As Object
  <DispId(1819173740)> Property StrokeColor() As Object
  <DispId(1886154343)> Property AppliedLanguage() As Object
  <DispId(1768844402)> Property LastLineIndent() As Object
  <DispId(1752788087)> Property HyphenateLastWord() As Boolean
  <DispId(1330936434)> Property OTFSlashedZero() As Boolean
  <DispId(1330931817)> Property OTFHistorical() As Boolean
  ''' <summary>
  ''' Integer is 32-bit here, unlike the many Short properties, so values above 32767 need no
  ''' narrowing.
  ''' </summary>
  <DispId(1330934643)> Property OTFStylisticSets() As Integer
  <DispId(1885824620)> Property GradientFillLength() As Double
  <DispId(1885824609)> Property GradientFillAngle() As Double
  <DispId(1885827948)> Property GradientStrokeLength() As Double
  <DispId(1885827937)> Property GradientStrokeAngle() As Double
  <DispId(1885827956)> Property GradientFillStart() As Object
  <DispId(1885827955)> Property GradientStrokeStart() As Object
  ''' <summary>
  ''' From here, several Japanese-typography members share enum types, so a value read from one can
  ''' be assigned to another of the same enum without conversion.
  ''' </summary>
  <DispId(1784897900)> Property CharacterAlignment() As idCharacterAlignment
  <DispId(1953723757)> Property Tsume() As Double
  <DispId(1785553523)> Property LeadingAki() As Double
  <DispId(1785553267)> Property TrailingAki() As Double
  <DispId(1668444020)> Property CharacterRotation() As Double
  <DispId(1785358692)> Property Jidori() As Short
  <DispId(1785948272)> Property ShataiMagnification() As Double
  <DispId(1785948257)> Property ShataiDegreeAngle() As Double
  <DispId(1785948274)> Property ShataiAdjustRotation() As Boolean
  <DispId(1785948276)> Property ShataiAdjustTsume() As Boolean
  <DispId(1786012537)> Property Tatechuyoko() As Boolean
  <DispId(1786012024)> Property TatechuyokoXOffset() As Double
  <DispId(1786012025)> Property TatechuyokoYOffset() As Double
  <DispId(1785423459)> Property KentenFillColor() As Object
  <DispId(1785426787)> Property KentenStrokeColor() As Object
  <DispId(1785427054)> Property KentenTint() As Double
  <DispId(1785426804)> Property KentenStrokeTint() As Double
  <DispId(1785427828)> Property KentenWeight() As Double
  ''' <summary>
  ''' The kenten and ruby overprint settings use the idAdornmentOverprint enum, not Boolean like the
  ''' other overprints. Code that copies overprint settings between these groups must map between
  ''' the two types.
  ''' </summary>
  <DispId(1785425766)> Property KentenOverprintFill() As idAdornmentOverprint
  <DispId(1785425779)> Property KentenOverprintStroke() As idAdornmentOverprint
  <DispId(1785427056)> Property KentenKind() As idKentenCharacter
  <DispId(1785426028)> Property KentenPlacement() As Double
  <DispId(1785422188)> Property KentenAlignment() As idKentenAlignment
  ''' <summary>
  ''' KentenPosition and RubyPosition, further down, share the idRubyKentenPosition enum.
  ''' </summary>
  <DispId(1785425970)> Property KentenPosition() As idRubyKentenPosition
  <DispId(1785423470)> Property KentenFont() As Object
  <DispId(1785423475)> Property KentenFontStyle() As Object
  <DispId(1785423482)> Property KentenFontSize() As Double
  <DispId(1785422701)> Property KentenXScale() As Double
  <DispId(1785426036)> Property KentenYScale() As Double
  <DispId(1785422691)> Property KentenCustomCharacter() As String
  <DispId(1785947508)> Property KentenCharacterSet() As idKentenCharacterSet
  <DispId(1785882220)> Property RubyFill() As Object
  <DispId(1785885547)> Property RubyStroke() As Object
  <DispId(1785885801)> Property RubyTint() As Double
  <DispId(1785886580)> Property RubyWeight() As Double
  <DispId(1785884518)> Property RubyOverprintFill() As idAdornmentOverprint
  <DispId(1785884531)> Property RubyOverprintStroke() As idAdornmentOverprint
  <DispId(1785885556)> Property RubyStrokeTint() As Double
  <DispId(1785882222)> Property RubyFont() As Object
  <DispId(1785882228)> Property RubyFontStyle() As Object
  <DispId(1785882227)> Property RubyFontSize() As Double
  <DispId(1785754223)> Property RubyOpenTypePro() As Boolean
  <DispId(1785886564)> Property RubyXScale() As Double
  <DispId(1785884788)> Property RubyYScale() As Double
  <DispId(1785885808)> Property RubyType() As idRubyTypes
  <DispId(1785880940)> Property RubyAlignment() As idRubyAlignments
  <DispId(1785884794)> Property RubyPosition() As idRubyKentenPosition
  <DispId(1785886831)> Property RubyXOffset() As Double
  <DispId(1785887087)> Property RubyYOffset() As Double
  <DispId(1785885552)> Property RubyParentSpacing() As idRubyParentSpacing
  <DispId(1785880929)> Property RubyAutoAlign() As Boolean
  <DispId(1785884534)> Property RubyOverhang() As Boolean
  <DispId(1785880947)> Property RubyAutoScaling() As Boolean
  <DispId(1785885539)> Property RubyParentScalingPercent() As Double
  <DispId(1785886305)> Property RubyParentOverhangAmount() As idRubyOverhang
  <DispId(1786208626)> Property Warichu() As Boolean
  <DispId(1786208627)> Property WarichuSize() As Double
  <DispId(1786211433)> Property WarichuLines() As Short
  <DispId(1786211443)> Property WarichuLineSpacing() As Double
  <DispId(1786208620)> Property WarichuAlignment() As idWarichuAlignment
  <DispId(1785553250)> Property WarichuCharsAfterBreak() As Short
  <DispId(1785553506)> Property WarichuCharsBeforeBreak() As Short
  <DispId(1885432948)> Property OTFProportionalMetrics() As Boolean
  <DispId(1751871073)> Property OTFHVKana() As Boolean
  <DispId(1769234796)> Property OTFRomanItalics() As Boolean
  <DispId(1785949288)> Property ScaleAffectsLineHeight() As Boolean
  <DispId(1785164404)> Property CjkGridTracking() As Boolean
  <DispId(1785161325)> Property GlyphForm() As idAlternateGlyphForms
  <DispId(1785159985)> Property GridAlignFirstLineOnly() As Boolean
  <DispId(1785160044)> Property GridAlignment() As idGridAlignment
  <DispId(1785161593)> Property GridGyoudori() As Short
  <DispId(1784771683)> Property AutoTcy() As Short
  <DispId(1784771698)> Property AutoTcyIncludeRoman() As Boolean
  ''' <summary>
  ''' KinsokuSet and Mojikumi are Object, while KinsokuType and KinsokuHangType are enums. Read the
  ''' first two with type checks, as described for BasedOn.
  ''' </summary>
  <DispId(1785424238)> Property KinsokuSet() As Object
  <DispId(1785424244)> Property KinsokuType() As idKinsokuType
  <DispId(1785423988)> Property KinsokuHangType() As idKinsokuHangTypes
  <DispId(1784834921)> Property BunriKinshi() As Boolean
  <DispId(1785556842)> Property Mojikumi() As Object
  <DispId(1785881966)> Property Rensuuji() As Boolean
  <DispId(1785884465)> Property RotateSingleByteCharacters() As Boolean
  ''' <summary>
  ''' This enum is marshalled as an integer like the others, so an undefined number passes through
  ''' unchecked.
  ''' </summary>
  <DispId(1248617828)> Property LeadingModel() As idLeadingModel
  <DispId(1785885796)> Property RubyAutoTcyDigits() As Short
  <DispId(1785885810)> Property RubyAutoTcyIncludeRoman() As Boolean
  <DispId(1785885811)> Property RubyAutoTcyAutoScale() As Boolean
  <DispId(1785751396)> Property ParagraphGyoudori() As Boolean
  <DispId(1852663406)> Property NumberingFont() As Object
  <DispId(1852663412)> Property NumberingFontStyle() As Object
  ''' <summary>
  ''' The list type is a typed enum, but NumberingStyle, the size and the colour below are variants.
  ''' Only the list type can be compared against enum members without a type check.
  ''' </summary>
  <DispId(1651403892)> Property BulletsAndNumberingListType() As idListType
  <DispId(1651404403)> Property NumberingStyle() As Object
  <DispId(1651402355)> Property BulletsAndNumberingSize() As Object
  <DispId(1651401580)> Property BulletsAndNumberingColor() As Object
  ''' <summary>
  ''' NumberStartAt is a 32-bit Integer, while NumberSeparator is a 16-bit Short. Copying the first
  ''' into the second can overflow, for example with 70000.
  ''' </summary>
  <DispId(1651405665)> Property NumberStartAt() As Integer
  <DispId(1651405680)> Property NumberSeparator() As Short
  ''' <summary>
  ''' Only a getter is declared, so the bullet cannot be replaced by assignment through this
  ''' interface. The getter returns a wrapped Bullet interface.
  ''' </summary>
  <DispId(1651401315)> ReadOnly Property BulletChar() As Bullet
  ''' <summary>
  ''' The identifier is read-only and 32-bit.
  ''' </summary>
  <DispId(1229201440)> ReadOnly Property Id() As Integer
  <DispId(1886675303)> Property Label() As String
  ''' <summary>
  ''' Parent is typed Object, so its interface is not fixed here. Cast it only after a TypeOf check.
  ''' </summary>
  <DispId(1885434469)> ReadOnly Property Parent() As Object
  <DispId(1885955192)> ReadOnly Property Index() As Integer
  ''' <summary>
  ''' Each read of NestedStyles or TabStops returns a runtime callable wrapper. That wrapper holds a
  ''' COM reference until it is collected, or until Marshal.ReleaseComObject releases it early.
  ''' </summary>
  <DispId(1919513459)> ReadOnly Property NestedStyles() As NestedStyles
  ''' <summary>
  ''' Like NestedStyles, this returns a wrapped interface and declares no setter.
  ''' </summary>
  <DispId(1953722483)> ReadOnly Property TabStops() As TabStops
End Interface
End Namespace
