' Gives managed code an early-bound view of a COM object that is reached only through IDispatch.
' Each call on this interface becomes an IDispatch::Invoke request keyed by the member's DispId,
' and arguments and results are converted to and from VARIANT, BSTR and interface pointers as the
' MarshalAs attributes direct. Nothing here implements the interface; a caller obtains it by
' casting a COM object, which makes the runtime query that object for the interface Guid.
' Object-typed values come back as whatever the server puts in the VARIANT, and Option Strict Off
' lets callers assign and convert them without explicit casts. Returned interfaces such as
' Objects, Table, Text and the collections lead on to other wrappers in this namespace, and
' ParentStory and Parent lead back.
Option Strict Off
Option Explicit On
Imports System.Runtime.InteropServices
Namespace InDesign
''' <summary>
''' ComImport means the runtime builds no vtable for this interface, and InterfaceIsIDispatch routes
''' every call through Invoke, so the order of the members below has no effect on binding. The Guid
''' and the DispIds do matter: with a wrong Guid the cast from the COM object throws
''' InvalidCastException, and with a wrong DispId Invoke addresses another member or none.
''' </summary>
<ComImport(), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), Guid("EE96407B-06C6-11D2-AAC9-00C04FA349C7")>
Public Interface Paragraph
    ''' <summary>
    ''' Omitted Object parameters default to Nothing, which the marshaler sends as an empty VARIANT.
    ''' Arguments travel by position, so a call such as Search(WholeWord:=True) is compiled into the
    ''' fourth slot with three empty VARIANTs before it. Reordering these parameters would silently
    ''' shift what the server receives.
    ''' </summary>
    <DispId(1181314660)> Function Search(<[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal [For] As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal KanaSensitive As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal WidthSensitive As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal WholeWord As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal CaseSensitive As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal ReplacingWith As Object = Nothing) As <MarshalAs(UnmanagedType.Interface)> Objects
    ''' <summary>
    ''' Unlike the Object-typed optionals, this Boolean has a real default: omitting it sends True.
    ''' VB writes default values into the caller's compiled call, so changing the default here only
    ''' affects callers once they are recompiled.
    ''' </summary>
    <DispId(1668248948)> Function CreateOutlines(<[In]()> Optional ByVal DeleteOriginal As Boolean = True) As <MarshalAs(UnmanagedType.Interface)> Objects
    ''' <summary>
    ''' [Using] is marshaled as an interface pointer; passing Nothing sends a null pointer, and the
    ''' brackets only escape the VB keyword, so callers write [Using]:=.
    ''' </summary>
    <DispId(1483565941)> Sub Markup(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [Using] As XMLElement)
    ''' <summary>
    ''' This call does not release the managed wrapper. Its COM reference lasts until
    ''' Marshal.ReleaseComObject is called on it or it is finalized.
    ''' </summary>
    <DispId(1684368495)> Sub Delete()
    ''' <summary>
    ''' [Using] is required but typed as a VARIANT, so the compiler accepts any value and the server
    ''' alone decides whether it fits. ClearingOverrides sends True when it is left out.
    ''' </summary>
    <DispId(1095988345)> Sub ApplyStyle(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal [Using] As Object, <[In]()> Optional ByVal ClearingOverrides As Boolean = True)
    ''' <summary>
    ''' NumberOfColumns is a 32-bit Integer defaulting to 1, so ConvertToTable() sends two empty
    ''' VARIANTs followed by 1. Strings given as separators travel as BSTR variants.
    ''' </summary>
    <DispId(1416582242)> Function ConvertToTable(<[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal ColumnSeparator As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal RowSeparator As Object = Nothing, <[In]()> Optional ByVal NumberOfColumns As Integer = 1) As <MarshalAs(UnmanagedType.Interface)> Table
    ''' <summary>
    ''' Enum arguments are marshaled as their underlying integer, so the server sees only the
    ''' number; the enum's member values have to stay equal to what the server expects.
    ''' </summary>
    <DispId(1667457395)> Sub Changecase(<[In]()> ByVal [Using] As idChangecaseMode)
    ''' <summary>
    ''' [To] is a required enum and Reference an optional VARIANT. The result comes back as a Text
    ''' interface pointer wrapped for managed use.
    ''' </summary>
    <DispId(1836021349)> Function Move(<[In]()> ByVal [To] As idLocationOptions, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal Reference As Object = Nothing) As <MarshalAs(UnmanagedType.Interface)> Text
    ''' <summary>
    ''' The default idOverrideType.idAll is compiled into each caller that omits the argument, just
    ''' as the Boolean defaults above are.
    ''' </summary>
    <DispId(1129281138)> Sub ClearOverrides(<[In]()> Optional ByVal OverridesToClear As idOverrideType = idOverrideType.idAll)
    <DispId(1382247792)> Sub Recompose()
    ''' <summary>
    ''' FileName is converted to a BSTR for the call and freed by the marshaler afterward. The
    ''' result is a VARIANT, so the caller has to inspect its runtime type before casting it.
    ''' </summary>
    <DispId(1886151011)> Function Place(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal FileName As String, <[In]()> Optional ByVal ShowingOptions As Boolean = False) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1131836494)> Function ConvertToNote() As <MarshalAs(UnmanagedType.Interface)> Note
    ''' <summary>
    ''' Format and [Using] are VARIANTs, while [To] is a required String sent as a BSTR.
    ''' ShowingOptions is a plain Boolean that sends False when omitted.
    ''' </summary>
    <DispId(1702391924)> Sub Export(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal Format As Object, <[In](), MarshalAs(UnmanagedType.BStr)> ByVal [To] As String, <[In]()> Optional ByVal ShowingOptions As Boolean = False, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal [Using] As Object = Nothing)
    <DispId(1651852116)> Sub ConvertBulletsAndNumberingToText()
    ''' <summary>
    ''' Of the ten parameters only BulletAlignment is a typed enum; the rest are VARIANTs that go
    ''' out empty when omitted. A call giving only ListLeftIndent:=12 therefore sends six empty
    ''' VARIANTs, idHangingList in the seventh slot, 12 in the eighth, and two more empty VARIANTs.
    ''' </summary>
    <DispId(1651851586)> Sub ApplyBullets(<[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal BulletChar As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal BulletType As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal BulletFont As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal BulletFontStyle As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal BulletSize As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal BulletColor As Object = Nothing, <[In]()> Optional ByVal BulletAlignment As idListAlignment = idListAlignment.idHangingList, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal ListLeftIndent As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal ListFirstLineIndent As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal ListFirstTabPosition As Object = Nothing)
    ''' <summary>
    ''' This has eleven parameters, with the alignment enum in the eighth slot rather than the
    ''' seventh as in ApplyBullets. Positional calls cannot be moved between the two methods
    ''' unchanged; named arguments avoid the shift.
    ''' </summary>
    <DispId(1651851598)> Sub ApplyNumbers(<[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal NumberingStyle As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal NumberingSeparator As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal StartingValue As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal NumberFont As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal NumberFontStyle As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal NumberSize As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal NumberColor As Object = Nothing, <[In]()> Optional ByVal NumberAlignment As idListAlignment = idListAlignment.idHangingList, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal ListLeftIndent As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal ListFirstLineIndent As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal ListFirstTabPosition As Object = Nothing)
    <DispId(1651855938)> Sub RemoveBulletsAndNumbers()
    ''' <summary>
    ''' Select is a VB keyword, hence the brackets. Omitting the argument sends
    ''' idSelectionOptions.idReplaceWith.
    ''' </summary>
    <DispId(1936026740)> Sub [Select](<[In]()> Optional ByVal ExistingSelection As idSelectionOptions = idSelectionOptions.idReplaceWith)

    ''' <summary>
    ''' ReadOnly properties map only to a property-get through Invoke. Assigning to one is rejected
    ''' by the compiler before any call is made.
    ''' </summary>
    <DispId(1651401315)> ReadOnly Property BulletChar As <MarshalAs(UnmanagedType.Interface)> Bullet
    <DispId(1482780275)> ReadOnly Property AssociatedXMLElements As <MarshalAs(UnmanagedType.Interface)> Objects
    ''' <summary>
    ''' Length and Index are marshaled as 32-bit signed integers.
    ''' </summary>
    <DispId(1818586727)> ReadOnly Property Length As Integer
    <DispId(1885955192)> ReadOnly Property Index As Integer
    <DispId(1937011312)> ReadOnly Property ParentStory As <MarshalAs(UnmanagedType.Interface)> Story
    ''' <summary>
    ''' Unlike the typed collection properties at the end, this arrives as a VARIANT, so its
    ''' contents must be type-checked before use.
    ''' </summary>
    <DispId(1884584019)> ReadOnly Property ParentTextFrames As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' The indent and spacing properties are VARIANTs, so a caller can assign 12 or a String
    ''' without a cast. If the server rejects the value, the property put fails with a COMException.
    ''' </summary>
    <DispId(1768842860)> Property FirstLineIndent As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1768841836)> Property LeftIndent As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1768841842)> Property RightIndent As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1936745061)> Property SpaceBefore As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1936744806)> Property SpaceAfter As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1650551905)> Property BalanceRaggedLines As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1885432942)> Property Justification As idJustification
    <DispId(1885432947)> Property SingleWordJustification As idSingleWordJustification
    ''' <summary>
    ''' Double properties travel as 64-bit floating point VARIANTs, with no conversion beyond VB's
    ''' implicit widening.
    ''' </summary>
    <DispId(1634493793)> Property AutoLeading As Double
    ''' <summary>
    ''' Short properties are 16-bit. Under Option Strict Off, assigning an Integer such as 40000
    ''' compiles, but the implicit conversion throws OverflowException before the call reaches the
    ''' server.
    ''' </summary>
    <DispId(1684237417)> Property DropCapLines As Short
    <DispId(1684235105)> Property DropCapCharacters As Short
    ''' <summary>
    ''' Boolean properties travel as VARIANT_BOOL, with True as -1 and False as 0.
    ''' </summary>
    <DispId(1801810028)> Property KeepLinesTogether As Boolean
    <DispId(1801810036)> Property KeepAllLinesTogether As Boolean
    <DispId(1802989176)> Property KeepWithNext As Short
    <DispId(1801875052)> Property KeepFirstLines As Short
    <DispId(1802268268)> Property KeepLastLines As Short
    <DispId(1885495920)> Property StartParagraph As idStartParagraph
    ''' <summary>
    ''' String properties are marshaled as BSTR in both directions; a read yields a new managed
    ''' String.
    ''' </summary>
    <DispId(1886675813)> Property Composer As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(2004053353)> Property MinimumWordSpacing As Double
    <DispId(2004053345)> Property MaximumWordSpacing As Double
    <DispId(2004051045)> Property DesiredWordSpacing As Double
    <DispId(1819503977)> Property MinimumLetterSpacing As Double
    <DispId(1819503969)> Property MaximumLetterSpacing As Double
    <DispId(1819501669)> Property DesiredLetterSpacing As Double
    <DispId(1735617897)> Property MinimumGlyphScaling As Double
    <DispId(1735617889)> Property MaximumGlyphScaling As Double
    <DispId(1735615589)> Property DesiredGlyphScaling As Double
    ''' <summary>
    ''' The RuleAbove group of thirteen members and the RuleBelow group that follows match in order
    ''' and type but have their own DispIds. Copying one group into the other therefore has to go
    ''' member by member.
    ''' </summary>
    <DispId(1886544242)> Property RuleAbove As Boolean
    <DispId(1886544239)> Property RuleAboveOverprint As Boolean
    <DispId(1886544243)> Property RuleAboveLineWeight As Double
    <DispId(1886544244)> Property RuleAboveTint As Double
    <DispId(1885433702)> Property RuleAboveOffset As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1886544236)> Property RuleAboveLeftIndent As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1885432178)> Property RuleAboveRightIndent As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' Enum-typed properties such as this one return the server's integer cast to the enum, so a
    ''' number with no named member still comes back without error.
    ''' </summary>
    <DispId(1918990180)> Property RuleAboveWidth As idRuleWidth
    <DispId(1919705443)> Property RuleAboveColor As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1918986083)> Property RuleAboveGapColor As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1918986100)> Property RuleAboveGapTint As Double
    <DispId(1918986095)> Property RuleAboveGapOverprint As Boolean
    <DispId(1885434992)> Property RuleAboveType As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1886544498)> Property RuleBelow As Boolean
    <DispId(1886544495)> Property RuleBelowOverPrint As Boolean
    <DispId(1886544499)> Property RuleBelowLineWeight As Double
    <DispId(1886544500)> Property RuleBelowTint As Double
    <DispId(1885499248)> Property RuleBelowOffset As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1886544492)> Property RuleBelowLeftIndent As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1885497714)> Property RuleBelowRightIndent As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1919055716)> Property RuleBelowWidth As idRuleWidth
    <DispId(1919705699)> Property RuleBelowColor As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1919051619)> Property RuleBelowGapColor As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1919051636)> Property RuleBelowGapTint As Double
    <DispId(1919051631)> Property RuleBelowGapOverPrint As Boolean
    <DispId(1885500528)> Property RuleBelowType As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' These switches and Short counts are independent properties; each get or set is a separate
    ''' Invoke round trip.
    ''' </summary>
    <DispId(1752789091)> Property HyphenateCapitalizedWords As Boolean
    <DispId(1752789096)> Property Hyphenation As Boolean
    <DispId(1835622758)> Property HyphenateBeforeLast As Short
    <DispId(1835623013)> Property HyphenateAfterFirst As Short
    <DispId(1937207154)> Property HyphenateWordsLongerThan As Short
    <DispId(1752789100)> Property HyphenateLadderLimit As Short
    <DispId(1752791663)> Property HyphenationZone As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1752789111)> Property HyphenWeight As Short
    <DispId(1684239220)> Property DropCapStyle As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' Ascent, Descent, Baseline and HorizontalOffset are read-only VARIANTs, so their numeric type
    ''' must be checked or converted before arithmetic.
    ''' </summary>
    <DispId(1883337571)> ReadOnly Property Ascent As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1883534196)> ReadOnly Property Descent As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1883398515)> ReadOnly Property Baseline As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1883787110)> ReadOnly Property HorizontalOffset As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' Contents is a read-write VARIANT. A caller that expects text should test for String before
    ''' using what it reads.
    ''' </summary>
    <DispId(1885564532)> Property Contents As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' Style, font and color properties are VARIANTs, so a caller may assign either an object
    ''' wrapper or another value, and the server decides how to resolve it.
    ''' </summary>
    <DispId(1886548852)> Property AppliedParagraphStyle As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1668445044)> Property AppliedCharacterStyle As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1885432677)> Property KerningValue As Double
    <DispId(1718578804)> Property AppliedFont As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1886676595)> Property FontStyle As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(1886679930)> Property PointSize As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1937402980)> Property Leading As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1885432685)> Property KerningMethod As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(1953653099)> Property Tracking As Double
    <DispId(1667330157)> Property Capitalization As idCapitalization
    <DispId(1886352237)> Property Position As idPosition
    <DispId(1970168946)> Property Underline As Boolean
    <DispId(1937011307)> Property StrikeThru As Boolean
    <DispId(1818847092)> Property Ligatures As Boolean
    <DispId(1852793451)> Property NoBreak As Boolean
    <DispId(1885895283)> Property HorizontalScale As Double
    <DispId(1886811251)> Property VerticalScale As Double
    <DispId(1651730534)> Property BaselineShift As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1886612343)> Property Skew As Double
    <DispId(1718185076)> Property FillTint As Double
    <DispId(1818848884)> Property StrokeTint As Double
    <DispId(1819178868)> Property StrokeWeight As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1936684656)> Property OverprintStroke As Boolean
    <DispId(1870033010)> Property OverprintFill As Boolean
    <DispId(1332114292)> Property OTFFigureStyle As idOTFFigureStyle
    <DispId(1330933618)> Property OTFOrdinal As Boolean
    <DispId(1330931314)> Property OTFFraction As Boolean
    <DispId(1330930796)> Property OTFDiscretionaryLigature As Boolean
    <DispId(1330934889)> Property OTFTitling As Boolean
    <DispId(1330930529)> Property OTFContextualAlternate As Boolean
    <DispId(1330934647)> Property OTFSwash As Boolean
    <DispId(1970037615)> Property UnderlineColor As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1970038627)> Property UnderlineGapColor As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1970041972)> Property UnderlineTint As Double
    <DispId(1970038644)> Property UnderlineGapTint As Double
    <DispId(1970040688)> Property UnderlineOverprint As Boolean
    <DispId(1970300783)> Property UnderlineGapOverprint As Boolean
    <DispId(1970041968)> Property UnderlineType As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1970040691)> Property UnderlineOffset As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1970042740)> Property UnderlineWeight As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1937007471)> Property StrikeThroughColor As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1937008483)> Property StrikeThroughGapColor As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1937011828)> Property StrikeThroughTint As Double
    <DispId(1937008500)> Property StrikeThroughGapTint As Double
    <DispId(1400141424)> Property StrikeThroughOverprint As Boolean
    <DispId(1937008495)> Property StrikeThroughGapOverprint As Boolean
    <DispId(1937011824)> Property StrikeThroughType As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1937010547)> Property StrikeThroughOffset As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1937012596)> Property StrikeThroughWeight As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1718379372)> Property FillColor As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1819173740)> Property StrokeColor As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1886154343)> Property AppliedLanguage As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1768844402)> Property LastLineIndent As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1752788087)> Property HyphenateLastWord As Boolean
    <DispId(1330936434)> Property OTFSlashedZero As Boolean
    <DispId(1330931817)> Property OTFHistorical As Boolean
    ''' <summary>
    ''' OTFStylisticSets is a 32-bit Integer, unlike the neighboring OTF properties, which are
    ''' Booleans.
    ''' </summary>
    <DispId(1330934643)> Property OTFStylisticSets As Integer
    <DispId(1885824620)> Property GradientFillLength As Double
    <DispId(1885824609)> Property GradientFillAngle As Double
    <DispId(1885827948)> Property GradientStrokeLength As Double
    <DispId(1885827937)> Property GradientStrokeAngle As Double
    <DispId(1885827956)> Property GradientFillStart As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1885827955)> Property GradientStrokeStart As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' AllPageItems and AllGraphics return Objects wrappers, which hold COM references until they
    ''' are released or collected.
    ''' </summary>
    <DispId(1632659305)> ReadOnly Property AllPageItems As <MarshalAs(UnmanagedType.Interface)> Objects
    <DispId(1632072294)> ReadOnly Property AllGraphics As <MarshalAs(UnmanagedType.Interface)> Objects
    ''' <summary>
    ''' OpenTypeFeatures is a VARIANT whose contents are defined only by the server.
    ''' </summary>
    <DispId(1785685612)> Property OpenTypeFeatures As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1784897900)> Property CharacterAlignment As idCharacterAlignment
    <DispId(1953723757)> Property Tsume As Double
    <DispId(1785553523)> Property LeadingAki As Double
    <DispId(1785553267)> Property TrailingAki As Double
    <DispId(1668444020)> Property CharacterRotation As Double
    <DispId(1785358692)> Property Jidori As Short
    <DispId(1785948272)> Property ShataiMagnification As Double
    <DispId(1785948257)> Property ShataiDegreeAngle As Double
    <DispId(1785948274)> Property ShataiAdjustRotation As Boolean
    <DispId(1785948276)> Property ShataiAdjustTsume As Boolean
    <DispId(1786012537)> Property Tatechuyoko As Boolean
    <DispId(1786012024)> Property TatechuyokoXOffset As Double
    <DispId(1786012025)> Property TatechuyokoYOffset As Double
    <DispId(1785423459)> Property KentenFillColor As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1785426787)> Property KentenStrokeColor As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1785427054)> Property KentenTint As Double
    <DispId(1785426804)> Property KentenStrokeTint As Double
    <DispId(1785427828)> Property KentenWeight As Double
    ''' <summary>
    ''' The overprint settings for the Kenten and Ruby groups share the idAdornmentOverprint enum,
    ''' so one value can be assigned to either.
    ''' </summary>
    <DispId(1785425766)> Property KentenOverprintFill As idAdornmentOverprint
    <DispId(1785425779)> Property KentenOverprintStroke As idAdornmentOverprint
    <DispId(1785427056)> Property KentenKind As idKentenCharacter
    <DispId(1785426028)> Property KentenPlacement As Double
    <DispId(1785422188)> Property KentenAlignment As idKentenAlignment
    <DispId(1785425970)> Property KentenPosition As idRubyKentenPosition
    <DispId(1785423470)> Property KentenFont As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1785423475)> Property KentenFontStyle As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1785423482)> Property KentenFontSize As Double
    <DispId(1785422701)> Property KentenXScale As Double
    <DispId(1785426036)> Property KentenYScale As Double
    <DispId(1785422691)> Property KentenCustomCharacter As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(1785947508)> Property KentenCharacterSet As idKentenCharacterSet
    <DispId(1785882220)> Property RubyFill As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1785885547)> Property RubyStroke As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1785885801)> Property RubyTint As Double
    <DispId(1785886580)> Property RubyWeight As Double
    <DispId(1785884518)> Property RubyOverprintFill As idAdornmentOverprint
    <DispId(1785884531)> Property RubyOverprintStroke As idAdornmentOverprint
    <DispId(1785885556)> Property RubyStrokeTint As Double
    <DispId(1785882222)> Property RubyFont As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1785882228)> Property RubyFontStyle As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1785882227)> Property RubyFontSize As Double
    <DispId(1785754223)> Property RubyOpenTypePro As Boolean
    <DispId(1785886564)> Property RubyXScale As Double
    <DispId(1785884788)> Property RubyYScale As Double
    <DispId(1785885808)> Property RubyType As idRubyTypes
    <DispId(1785880940)> Property RubyAlignment As idRubyAlignments
    ''' <summary>
    ''' RubyPosition and KentenPosition share the idRubyKentenPosition enum.
    ''' </summary>
    <DispId(1785884794)> Property RubyPosition As idRubyKentenPosition
    <DispId(1785886831)> Property RubyXOffset As Double
    <DispId(1785887087)> Property RubyYOffset As Double
    <DispId(1785885552)> Property RubyParentSpacing As idRubyParentSpacing
    <DispId(1785880929)> Property RubyAutoAlign As Boolean
    <DispId(1785884534)> Property RubyOverhang As Boolean
    <DispId(1785880947)> Property RubyAutoScaling As Boolean
    <DispId(1785885539)> Property RubyParentScalingPercent As Double
    <DispId(1785886305)> Property RubyParentOverhangAmount As idRubyOverhang
    <DispId(1786208626)> Property Warichu As Boolean
    <DispId(1786208627)> Property WarichuSize As Double
    <DispId(1786211433)> Property WarichuLines As Short
    <DispId(1786211443)> Property WarichuLineSpacing As Double
    <DispId(1786208620)> Property WarichuAlignment As idWarichuAlignment
    <DispId(1785553250)> Property WarichuCharsAfterBreak As Short
    <DispId(1785553506)> Property WarichuCharsBeforeBreak As Short
    <DispId(1885432948)> Property OTFProportionalMetrics As Boolean
    <DispId(1751871073)> Property OTFHVKana As Boolean
    <DispId(1769234796)> Property OTFRomanItalics As Boolean
    <DispId(1785949288)> Property ScaleAffectsLineHeight As Boolean
    <DispId(1785164404)> Property CjkGridTracking As Boolean
    <DispId(1785161325)> Property GlyphForm As idAlternateGlyphForms
    <DispId(1785882215)> Property RubyFlag As Boolean
    ''' <summary>
    ''' RubyString travels as a BSTR; assigning Nothing marshals as a null BSTR.
    ''' </summary>
    <DispId(1785885543)> Property RubyString As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(1785159985)> Property GridAlignFirstLineOnly As Boolean
    <DispId(1785160044)> Property GridAlignment As idGridAlignment
    <DispId(1785161593)> Property GridGyoudori As Short
    <DispId(1784771683)> Property AutoTcy As Short
    <DispId(1784771698)> Property AutoTcyIncludeRoman As Boolean
    <DispId(1785424238)> Property KinsokuSet As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1785424244)> Property KinsokuType As idKinsokuType
    <DispId(1785423988)> Property KinsokuHangType As idKinsokuHangTypes
    <DispId(1784834921)> Property BunriKinshi As Boolean
    <DispId(1785556842)> Property Mojikumi As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1785881966)> Property Rensuuji As Boolean
    <DispId(1785884465)> Property RotateSingleByteCharacters As Boolean
    <DispId(1248617828)> Property LeadingModel As idLeadingModel
    <DispId(1785885796)> Property RubyAutoTcyDigits As Short
    <DispId(1785885810)> Property RubyAutoTcyIncludeRoman As Boolean
    <DispId(1785885811)> Property RubyAutoTcyAutoScale As Boolean
    <DispId(1785751396)> Property ParagraphGyoudori As Boolean
    <DispId(1852663406)> Property NumberingFont As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1852663412)> Property NumberingFontStyle As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1651403892)> Property BulletsAndNumberingListType As idListType
    <DispId(1651404403)> Property NumberingStyle As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1651402355)> Property BulletsAndNumberingSize As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1651401580)> Property BulletsAndNumberingColor As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' NumberStartAt is a 32-bit Integer, while NumberSeparator below is a 16-bit Short.
    ''' </summary>
    <DispId(1651405665)> Property NumberStartAt As Integer
    <DispId(1651405680)> Property NumberSeparator As Short
    ''' <summary>
    ''' Parent is a VARIANT rather than a typed interface, so its concrete type must be found with
    ''' TypeOf or a cast. ParentStory gives a typed Story directly.
    ''' </summary>
    <DispId(1885434469)> ReadOnly Property Parent As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' The properties from here to the end return typed interface pointers. Each read is a separate
    ''' Invoke, so keeping the returned wrapper in a local saves a round trip per access inside
    ''' loops.
    ''' </summary>
    <DispId(1954051187)> ReadOnly Property Texts As <MarshalAs(UnmanagedType.Interface)> Texts
    <DispId(1667789427)> ReadOnly Property Characters As <MarshalAs(UnmanagedType.Interface)> Characters
    <DispId(2003985523)> ReadOnly Property Words As <MarshalAs(UnmanagedType.Interface)> Words
    <DispId(1953263219)> ReadOnly Property Lines As <MarshalAs(UnmanagedType.Interface)> Lines
    <DispId(1668246643)> ReadOnly Property TextColumns As <MarshalAs(UnmanagedType.Interface)> TextColumns
    ''' <summary>
    ''' A Paragraphs collection can be reached from a single Paragraph, so navigation can go
    ''' collection to item and back again.
    ''' </summary>
    <DispId(1885434483)> ReadOnly Property Paragraphs As <MarshalAs(UnmanagedType.Interface)> Paragraphs
    <DispId(1768845427)> ReadOnly Property InsertionPoints As <MarshalAs(UnmanagedType.Interface)> InsertionPoints
    <DispId(1953722995)> ReadOnly Property TextStyleRanges As <MarshalAs(UnmanagedType.Interface)> TextStyleRanges
    <DispId(1919513459)> ReadOnly Property NestedStyles As <MarshalAs(UnmanagedType.Interface)> NestedStyles
    <DispId(1953722483)> ReadOnly Property TabStops As <MarshalAs(UnmanagedType.Interface)> TabStops
    <DispId(1179542322)> ReadOnly Property Footnotes As <MarshalAs(UnmanagedType.Interface)> Footnotes
    <DispId(1415736435)> ReadOnly Property Tables As <MarshalAs(UnmanagedType.Interface)> Tables
    <DispId(1315927155)> ReadOnly Property Notes As <MarshalAs(UnmanagedType.Interface)> Notes
    <DispId(1885959283)> ReadOnly Property PageItems As <MarshalAs(UnmanagedType.Interface)> PageItems
    <DispId(1870031987)> ReadOnly Property Ovals As <MarshalAs(UnmanagedType.Interface)> Ovals
    <DispId(1919247219)> ReadOnly Property Rectangles As <MarshalAs(UnmanagedType.Interface)> Rectangles
    <DispId(1818848883)> ReadOnly Property GraphicLines As <MarshalAs(UnmanagedType.Interface)> GraphicLines
    <DispId(1954047603)> ReadOnly Property TextFrames As <MarshalAs(UnmanagedType.Interface)> TextFrames
    <DispId(1885826675)> ReadOnly Property Polygons As <MarshalAs(UnmanagedType.Interface)> Polygons
    <DispId(1735553139)> ReadOnly Property Groups As <MarshalAs(UnmanagedType.Interface)> Groups
    <DispId(1181115507)> ReadOnly Property FormFields As <MarshalAs(UnmanagedType.Interface)> FormFields
    ''' <summary>
    ''' A new member needs the DispId the server uses for it. A DispId the server does not recognize
    ''' compiles but fails at run time with a COMException.
    ''' </summary>
    <DispId(1349740659)> ReadOnly Property Buttons As <MarshalAs(UnmanagedType.Interface)> Buttons
End Interface
End Namespace
