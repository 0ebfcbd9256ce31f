' Declares managed bindings for a COM automation object model: five Integer-backed enums and the
' Text interface. Text is called late-bound through IDispatch, where each member's DispId picks
' the call rather than its position in the block. A caller holds a Text reference, for example one
' returned by Move, and then reads or writes its formatting properties or calls its methods. Each
' call crosses COM: Object values travel as VARIANTs, strings as BSTRs, and object results as
' interface pointers wrapped in the typed interfaces named here. The interface holds no
' managed-side state, so each property access is a call on the COM object.
Option Explicit On
Option Strict On
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

Namespace InDesign


''' <summary>
''' Only the numeric value of each member crosses COM, as a plain 32-bit integer. Renaming a member
''' is harmless to callers already compiled against its value, but changing a number changes what is
''' sent. Every value in these enums fits within Int32, which is the default storage type of a VB
''' enum.
''' </summary>
Public Enum idBasedOnType
    idSelection = 1399810922
    idCharacterSet = 1835822166
End Enum

''' <summary>
''' Text.SingleWordJustification is typed with this enum, which has nine members. A VB enum does not
''' restrict a variable to its declared members, so a value read back from COM may match none of
''' them, and a Select Case over it needs a Case Else.
''' </summary>
Public Enum idSingleWordJustification
    idLeftAlignSingleWord = 1819570273
    idCenterAlignSingleWord = 1668437536
    idRightAlignSingleWord = 1919423329
    idFullJustifySingleWord = 1851862881
    idForcedJustify = 1801678449
    ''' <summary>
    ''' These four members use values separate from the SingleWord members above. The enum keeps
    ''' both sets, and nothing in this file checks which set a caller passes.
    ''' </summary>
    idLeftAlign = 1818584692
    idCenterAlign = 1667591796
    idRightAlign = 1919379572
    idFullyJustified = 1718971500
End Enum

''' <summary>
''' Text.KentenAlignment reads and writes this enum. idKStraddle is small while the others are
''' large, and the values follow no order. Compare against the members by name rather than testing
''' numeric ranges.
''' </summary>
Public Enum idKentenAlignment
    idKStraddle = 502
    idKLeft = 1818455919
    idKCenter = 1668334611
    idAlignKentenLeft = 1248554604
    idAlignKentenCenter = 1248554595
End Enum

''' <summary>
''' Text.KentenCharacterSet is typed with this enum, which has seventeen members, each with a
''' distinct value.
''' </summary>
Public Enum idKentenCharacterSet
    idKKuten = 1820933476
    idKTouten = 1821391988
    idKKutenTouten = 1820927326
    idKTench = 1818520671
    idKKuhaku = 1835427684
    idKSpace = 1935897195
    idKDashDash01 = 1818521197
    idKDashDash02 = 1818521198
    idKUnderScore = 1818521199
    idKDotDash01 = 1818521200
    idKDotDash02 = 1818521201
    idKCustom = 1818521239
    idCharacterInput = 1248028777
    idShiftJIS = 1249077875
    idJIS = 1246382419
    idKuten = 1248556404
    idUnicode = 1249209961
End Enum

''' <summary>
''' Text.RubyType is typed with this enum. Its five values are distinct, so a Select Case can give
''' each member its own branch.
''' </summary>
Public Enum idRubyTypes
    idGroup = 1650553716
    idMono = 1651066220
    idPOT = 1650553720
    idGroupRuby = 1249011570
    idPerCharacterRuby = 1249013859
End Enum


    ''' <summary>
    ''' ComImport with this Guid binds the interface to an existing COM type, and the runtime never
    ''' supplies a managed implementation. InterfaceIsIDispatch routes every call through IDispatch
    ''' by DispId. Reordering members therefore changes nothing, but each DispId must match the
    ''' object's own, and a wrong one fails only when that member is called.
    ''' </summary>
    <ComImport(), _
    Guid("EE96407D-06C6-11D2-AAC9-00C04FA349C7"), _
    InterfaceType(ComInterfaceType.InterfaceIsIDispatch)> _
    Public Interface Text
        ''' <summary>
        ''' All six parameters are Optional-attributed Objects marshaled as VARIANTs. VB passes
        ''' System.Reflection.Missing for an omitted Object argument, which COM receives as a
        ''' not-supplied argument, so a call can give just For and leave the rest out. The result is
        ''' wrapped as the Objects interface.
        ''' </summary>
        <DispId(1181314660), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Function Search(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal [For] As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal KanaSensitive As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal WidthSensitive As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal WholeWord As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal CaseSensitive As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ReplacingWith As Object) As <MarshalAs(UnmanagedType.Interface)> Objects
        ''' <summary>
        ''' When DeleteOriginal is omitted, True is sent, so pass False explicitly to change that.
        ''' The result comes back as Objects.
        ''' </summary>
        <DispId(1668248948), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Function CreateOutlines(<[In]()> Optional ByVal DeleteOriginal As Boolean = True) As <MarshalAs(UnmanagedType.Interface)> Objects
        ''' <summary>
        ''' Using is bracketed because it is a VB keyword. The brackets only escape the name, which
        ''' stays Using. The argument is marshaled as an XMLElement interface pointer.
        ''' </summary>
        <DispId(1483565941), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Sub Markup(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal [Using] As XMLElement)
        <DispId(1684368495), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Sub Delete()
        ''' <summary>
        ''' Using is a VARIANT, so the compiler accepts any value here, and a wrong kind of object
        ''' is reported only when the call runs. When ClearingOverrides is omitted, True is sent.
        ''' </summary>
        <DispId(1095988345), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Sub ApplyStyle(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal [Using] As Object, <[In]()> Optional ByVal ClearingOverrides As Boolean = True)
        ''' <summary>
        ''' Both separators are optional VARIANTs, while NumberOfColumns is a plain Integer with
        ''' default 1. Omitting all three sends two missing arguments and the value 1. The result is
        ''' typed as Table.
        ''' </summary>
        <DispId(1416582242), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Function ConvertToTable(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ColumnSeparator As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal RowSeparator As Object, <[In]()> Optional ByVal NumberOfColumns As Integer = 1) As <MarshalAs(UnmanagedType.Interface)> Table
        ''' <summary>
        ''' The argument is required, and the enum crosses COM as its Integer value.
        ''' </summary>
        <DispId(1667457395), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Sub Changecase(<[In]()> ByVal [Using] As idChangecaseMode)
        ''' <summary>
        ''' To is required and Reference is an optional VARIANT. The result is typed as Text, so a
        ''' caller can chain further Text calls without a cast even under Option Strict.
        ''' </summary>
        <DispId(1836021349), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Function Move(<[In]()> ByVal [To] As idLocationOptions, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Reference As Object) As <MarshalAs(UnmanagedType.Interface)> Text
        ''' <summary>
        ''' When OverridesToClear is omitted, idOverrideType.idAll is sent.
        ''' </summary>
        <DispId(1129281138), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Sub ClearOverrides(<[In]()> Optional ByVal OverridesToClear As idOverrideType = idOverrideType.idAll)
        <DispId(1382247792), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Sub Recompose()
        ''' <summary>
        ''' FileName is marshaled as a BSTR. The result is a VARIANT exposed as Object, so code
        ''' compiled with Option Strict must cast it before using its members. When ShowingOptions
        ''' is omitted, False is sent.
        ''' </summary>
        <DispId(1886151011), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Function Place(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal FileName As String, <[In]()> Optional ByVal ShowingOptions As Boolean = False) As <MarshalAs(UnmanagedType.Struct)> Object
        ''' <summary>
        ''' The result is wrapped as the Note interface.
        ''' </summary>
        <DispId(1131836494), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Function ConvertToNote() As <MarshalAs(UnmanagedType.Interface)> Note
        ''' <summary>
        ''' Format and To are required. ShowingOptions combines the Optional attribute with
        ''' DefaultParameterValue(False), which VB treats like Optional ByVal ... = False. To pass
        ''' Using while skipping ShowingOptions, leave an empty positional slot or name the
        ''' argument.
        ''' </summary>
        <DispId(1702391924), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Sub Export(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal Format As Object, <[In](), MarshalAs(UnmanagedType.BStr)> ByVal [To] As String, <[In](), [Optional](), DefaultParameterValue(False)> ByVal ShowingOptions As Boolean, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal [Using] As Object)
        <DispId(1651852116), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Sub ConvertBulletsAndNumberingToText()
        ''' <summary>
        ''' All ten parameters are optional. The nine VARIANTs go as missing when omitted.
        ''' BulletAlignment is an enum with default idHangingList, so that value is sent even when
        ''' the caller supplies nothing.
        ''' </summary>
        <DispId(1651851586), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Sub ApplyBullets(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal BulletChar As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal BulletType As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal BulletFont As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal BulletFontStyle As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal BulletSize As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal BulletColor As Object, <[In](), [Optional](), DefaultParameterValue(idListAlignment.idHangingList)> ByVal BulletAlignment As idListAlignment, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ListLeftIndent As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ListFirstLineIndent As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ListFirstTabPosition As Object)
        ''' <summary>
        ''' This follows the same pattern as ApplyBullets, with eleven optional parameters. The ten
        ''' VARIANTs go as missing when omitted, and NumberAlignment falls back to idHangingList.
        ''' </summary>
        <DispId(1651851598), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Sub ApplyNumbers(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal NumberingStyle As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal NumberingSeparator As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal StartingValue As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal NumberFont As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal NumberFontStyle As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal NumberSize As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal NumberColor As Object, <[In](), [Optional](), DefaultParameterValue(idListAlignment.idHangingList)> ByVal NumberAlignment As idListAlignment, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ListLeftIndent As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ListFirstLineIndent As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ListFirstTabPosition As Object)
        <DispId(1651855938), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Sub RemoveBulletsAndNumbers()
        ''' <summary>
        ''' Select is bracketed because it is a VB keyword. When ExistingSelection is omitted,
        ''' idSelectionOptions.idReplaceWith is sent.
        ''' </summary>
        <DispId(1936026740), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Sub [Select](<[In]()> Optional ByVal ExistingSelection As idSelectionOptions = idSelectionOptions.idReplaceWith)
        ''' <summary>
        ''' ReadOnly declares only a getter, so assigning this property fails at compile time rather
        ''' than at the COM call.
        ''' </summary>
        <DispId(1482780275)> ReadOnly Property AssociatedXMLElements As <MarshalAs(UnmanagedType.Interface)> Objects
        ''' <summary>
        ''' Length and Index are 32-bit Integers. Both are read-only, so they change only as the COM
        ''' object reports them.
        ''' </summary>
        <DispId(1818586727)> ReadOnly Property Length As Integer
        <DispId(1885955192)> ReadOnly Property Index As Integer
        ''' <summary>
        ''' ParentStory is typed as Story and needs no cast. ParentTextFrames on the next line is a
        ''' bare VARIANT, so its runtime type must be checked before it is cast.
        ''' </summary>
        <DispId(1937011312)> ReadOnly Property ParentStory As <MarshalAs(UnmanagedType.Interface)> Story
        <DispId(1884584019)> ReadOnly Property ParentTextFrames As <MarshalAs(UnmanagedType.Struct)> Object
        ''' <summary>
        ''' The indent and spacing properties are VARIANTs. A setter accepts whatever boxed value
        ''' the caller passes, and a getter returns Object, whose runtime type should be tested
        ''' before casting.
        ''' </summary>
        <DispId(1768842860)> Property FirstLineIndent As <MarshalAs(UnmanagedType.Struct)> Object
        <DispId(1768841836)> Property LeftIndent As <MarshalAs(UnmanagedType.Struct)> Object
        <DispId(1768841842)> Property RightIndent As <MarshalAs(UnmanagedType.Struct)> Object
        <DispId(1936745061)> Property SpaceBefore As <MarshalAs(UnmanagedType.Struct)> Object
        <DispId(1936744806)> Property SpaceAfter As <MarshalAs(UnmanagedType.Struct)> Object
        ''' <summary>
        ''' Unlike the Boolean flags further down, this property is a VARIANT, so a read is not
        ''' guaranteed to box a Boolean. Test its type before using CBool.
        ''' </summary>
        <DispId(1650551905)> Property BalanceRaggedLines As <MarshalAs(UnmanagedType.Struct)> Object
        ''' <summary>
        ''' Justification uses idJustification. SingleWordJustification on the next line uses the
        ''' enum declared at the top of this file.
        ''' </summary>
        <DispId(1885432942)> Property Justification As idJustification
        <DispId(1885432947)> Property SingleWordJustification As idSingleWordJustification
        <DispId(1634493793)> Property AutoLeading As Double
        ''' <summary>
        ''' Short properties are 16-bit. Under Option Strict an Integer must be narrowed with
        ''' CShort, which throws OverflowException outside -32768 to 32767 before any COM call is
        ''' made.
        ''' </summary>
        <DispId(1684237417)> Property DropCapLines As Short
        <DispId(1684235105)> Property DropCapCharacters As Short
        <DispId(1801810028)> Property KeepLinesTogether As Boolean
        <DispId(1801810036)> Property KeepAllLinesTogether As Boolean
        <DispId(1802989176)> Property KeepWithNext As Short
        <DispId(1801875052)> Property KeepFirstLines As Short
        <DispId(1802268268)> Property KeepLastLines As Short
        <DispId(1885495920)> Property StartParagraph As idStartParagraph
        ''' <summary>
        ''' Composer is marshaled as a BSTR, so a VB String passes straight across.
        ''' </summary>
        <DispId(1886675813)> Property Composer As <MarshalAs(UnmanagedType.BStr)> String
        ''' <summary>
        ''' The Minimum, Maximum and Desired spacing values are written by separate setter calls.
        ''' Nothing on the managed side keeps Minimum, Desired and Maximum in order across the three
        ''' writes.
        ''' </summary>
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
        ''' The RuleAbove properties here and the RuleBelow properties below form two parallel sets,
        ''' each member with its own DispId. Editing one set's declaration does not touch the other.
        ''' </summary>
        <DispId(1886544242)> Property RuleAbove As Boolean
        <DispId(1886544239)> Property RuleAboveOverprint As Boolean
        <DispId(1886544243)> Property RuleAboveLineWeight As Double
        <DispId(1886544244)> Property RuleAboveTint As Double
        <DispId(1885433702)> Property RuleAboveOffset As <MarshalAs(UnmanagedType.Struct)> Object
        <DispId(1886544236)> Property RuleAboveLeftIndent As <MarshalAs(UnmanagedType.Struct)> Object
        <DispId(1885432178)> Property RuleAboveRightIndent As <MarshalAs(UnmanagedType.Struct)> Object
        ''' <summary>
        ''' RuleAboveWidth is enum-typed, while RuleAboveType a few lines down is a VARIANT and
        ''' needs a runtime type check when read.
        ''' </summary>
        <DispId(1918990180)> Property RuleAboveWidth As idRuleWidth
        <DispId(1919705443)> Property RuleAboveColor As <MarshalAs(UnmanagedType.Struct)> Object
        <DispId(1918986083)> Property RuleAboveGapColor As <MarshalAs(UnmanagedType.Struct)> Object
        <DispId(1918986100)> Property RuleAboveGapTint As Double
        <DispId(1918986095)> Property RuleAboveGapOverprint As Boolean
        <DispId(1885434992)> Property RuleAboveType As <MarshalAs(UnmanagedType.Struct)> Object
        <DispId(1886544498)> Property RuleBelow As Boolean
        ''' <summary>
        ''' The capital P differs from RuleAboveOverprint. Dispatch goes by DispId and VB
        ''' identifiers ignore case, so the spelling changes nothing for callers.
        ''' </summary>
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
        ''' These hyphenation settings mix Boolean flags with Short counts. HyphenationZone stands
        ''' apart as a VARIANT.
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
        ''' Ascent, Descent, Baseline and HorizontalOffset are read-only VARIANTs. They can be read
        ''' and cast but never assigned.
        ''' </summary>
        <DispId(1883337571)> ReadOnly Property Ascent As <MarshalAs(UnmanagedType.Struct)> Object
        <DispId(1883534196)> ReadOnly Property Descent As <MarshalAs(UnmanagedType.Struct)> Object
        <DispId(1883398515)> ReadOnly Property Baseline As <MarshalAs(UnmanagedType.Struct)> Object
        <DispId(1883787110)> ReadOnly Property HorizontalOffset As <MarshalAs(UnmanagedType.Struct)> Object
        ''' <summary>
        ''' Contents is a VARIANT in both directions. Code reading it should check the runtime type
        ''' of the returned Object before casting.
        ''' </summary>
        <DispId(1885564532)> Property Contents As <MarshalAs(UnmanagedType.Struct)> Object
        ''' <summary>
        ''' The applied-style properties are VARIANTs, like ApplyStyle's Using parameter. Assigning
        ''' one is checked only at run time.
        ''' </summary>
        <DispId(1886548852)> Property AppliedParagraphStyle As <MarshalAs(UnmanagedType.Struct)> Object
        <DispId(1668445044)> Property AppliedCharacterStyle As <MarshalAs(UnmanagedType.Struct)> Object
        <DispId(1885432677)> Property KerningValue As Double
        ''' <summary>
        ''' AppliedFont is a VARIANT, whereas FontStyle and KerningMethod are BSTR-backed Strings.
        ''' </summary>
        <DispId(1718578804)> Property AppliedFont As <MarshalAs(UnmanagedType.Struct)> Object
        <DispId(1886676595)> Property FontStyle As <MarshalAs(UnmanagedType.BStr)> String
        <DispId(1886679930)> Property PointSize As <MarshalAs(UnmanagedType.Struct)> Object
        <DispId(1937402980)> Property Leading As <MarshalAs(UnmanagedType.Struct)> Object
        <DispId(1885432685)> Property KerningMethod As <MarshalAs(UnmanagedType.BStr)> String
        <DispId(1953653099)> Property Tracking As Double
        ''' <summary>
        ''' Capitalization and Position are enum-typed. Each crosses COM as its Integer value.
        ''' </summary>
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
        ''' <summary>
        ''' OTFFigureStyle is enum-typed and the following OTF flags are Booleans. Each Boolean
        ''' travels in a VARIANT as a VARIANT_BOOL.
        ''' </summary>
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
        ''' Unlike the neighbouring OTF flags, OTFStylisticSets is a 32-bit Integer.
        ''' </summary>
        <DispId(1330934643)> Property OTFStylisticSets As Integer
        ''' <summary>
        ''' The gradient lengths and angles are Doubles, but the two start properties are VARIANTs
        ''' and need casting when read.
        ''' </summary>
        <DispId(1885824620)> Property GradientFillLength As Double
        <DispId(1885824609)> Property GradientFillAngle As Double
        <DispId(1885827948)> Property GradientStrokeLength As Double
        <DispId(1885827937)> Property GradientStrokeAngle As Double
        <DispId(1885827956)> Property GradientFillStart As <MarshalAs(UnmanagedType.Struct)> Object
        <DispId(1885827955)> Property GradientStrokeStart As <MarshalAs(UnmanagedType.Struct)> Object
        ''' <summary>
        ''' AllPageItems and AllGraphics are read-only and return the Objects interface.
        ''' </summary>
        <DispId(1632659305)> ReadOnly Property AllPageItems As <MarshalAs(UnmanagedType.Interface)> Objects
        <DispId(1632072294)> ReadOnly Property AllGraphics As <MarshalAs(UnmanagedType.Interface)> Objects
        ''' <summary>
        ''' OpenTypeFeatures is a VARIANT, so both its setter and its getter defer type checking to
        ''' run time.
        ''' </summary>
        <DispId(1785685612)> Property OpenTypeFeatures As <MarshalAs(UnmanagedType.Struct)> Object
        <DispId(1784897900)> Property CharacterAlignment As idCharacterAlignment
        <DispId(1953723757)> Property Tsume As Double
        <DispId(1785553523)> Property LeadingAki As Double
        <DispId(1785553267)> Property TrailingAki As Double
        <DispId(1668444020)> Property CharacterRotation As Double
        ''' <summary>
        ''' Jidori is a Short, so it follows the same CShort narrowing rule as the other 16-bit
        ''' properties.
        ''' </summary>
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
        ''' KentenOverprintFill and KentenOverprintStroke share idAdornmentOverprint with the
        ''' RubyOverprint properties below.
        ''' </summary>
        <DispId(1785425766)> Property KentenOverprintFill As idAdornmentOverprint
        <DispId(1785425779)> Property KentenOverprintStroke As idAdornmentOverprint
        ''' <summary>
        ''' KentenKind uses idKentenCharacter, a different enum from the idKentenCharacterSet that
        ''' KentenCharacterSet uses. Under Option Strict, moving a value between them requires an
        ''' explicit cast.
        ''' </summary>
        <DispId(1785427056)> Property KentenKind As idKentenCharacter
        <DispId(1785426028)> Property KentenPlacement As Double
        ''' <summary>
        ''' This property uses the idKentenAlignment enum declared at the top of this file.
        ''' </summary>
        <DispId(1785422188)> Property KentenAlignment As idKentenAlignment
        ''' <summary>
        ''' KentenPosition and RubyPosition share idRubyKentenPosition.
        ''' </summary>
        <DispId(1785425970)> Property KentenPosition As idRubyKentenPosition
        <DispId(1785423470)> Property KentenFont As <MarshalAs(UnmanagedType.Struct)> Object
        <DispId(1785423475)> Property KentenFontStyle As <MarshalAs(UnmanagedType.Struct)> Object
        <DispId(1785423482)> Property KentenFontSize As Double
        <DispId(1785422701)> Property KentenXScale As Double
        <DispId(1785426036)> Property KentenYScale As Double
        ''' <summary>
        ''' KentenCustomCharacter is a BSTR-backed String. KentenCharacterSet on the next line uses
        ''' the enum declared near the top of this file.
        ''' </summary>
        <DispId(1785422691)> Property KentenCustomCharacter As <MarshalAs(UnmanagedType.BStr)> String
        <DispId(1785947508)> Property KentenCharacterSet As idKentenCharacterSet
        ''' <summary>
        ''' RubyFill and RubyStroke are VARIANTs, while the ruby tint and weight properties are
        ''' Doubles.
        ''' </summary>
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
        ''' <summary>
        ''' RubyType uses the idRubyTypes enum declared at the top of this file.
        ''' </summary>
        <DispId(1785885808)> Property RubyType As idRubyTypes
        <DispId(1785880940)> Property RubyAlignment As idRubyAlignments
        <DispId(1785884794)> Property RubyPosition As idRubyKentenPosition
        <DispId(1785886831)> Property RubyXOffset As Double
        <DispId(1785887087)> Property RubyYOffset As Double
        <DispId(1785885552)> Property RubyParentSpacing As idRubyParentSpacing
        <DispId(1785880929)> Property RubyAutoAlign As Boolean
        <DispId(1785884534)> Property RubyOverhang As Boolean
        <DispId(1785880947)> Property RubyAutoScaling As Boolean
        <DispId(1785885539)> Property RubyParentScalingPercent As Double
        <DispId(1785886305)> Property RubyParentOverhangAmount As idRubyOverhang
        ''' <summary>
        ''' Warichu is a Boolean flag, and the Warichu sizing properties mix Doubles with Short
        ''' counts.
        ''' </summary>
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
        ''' <summary>
        ''' RubyFlag is a Boolean and RubyString is a BSTR-backed String. Each is read and written
        ''' through its own DispId.
        ''' </summary>
        <DispId(1785882215)> Property RubyFlag As Boolean
        <DispId(1785885543)> Property RubyString As <MarshalAs(UnmanagedType.BStr)> String
        <DispId(1785159985)> Property GridAlignFirstLineOnly As Boolean
        <DispId(1785160044)> Property GridAlignment As idGridAlignment
        <DispId(1785161593)> Property GridGyoudori As Short
        <DispId(1784771683)> Property AutoTcy As Short
        <DispId(1784771698)> Property AutoTcyIncludeRoman As Boolean
        ''' <summary>
        ''' KinsokuSet is a VARIANT, while KinsokuType and KinsokuHangType are enum-typed.
        ''' </summary>
        <DispId(1785424238)> Property KinsokuSet As <MarshalAs(UnmanagedType.Struct)> Object
        <DispId(1785424244)> Property KinsokuType As idKinsokuType
        <DispId(1785423988)> Property KinsokuHangType As idKinsokuHangTypes
        <DispId(1784834921)> Property BunriKinshi As Boolean
        <DispId(1785556842)> Property Mojikumi As <MarshalAs(UnmanagedType.Struct)> Object
        <DispId(1785881966)> Property Rensuuji As Boolean
        <DispId(1785884465)> Property RotateSingleByteCharacters As Boolean
        ''' <summary>
        ''' LeadingModel uses idLeadingModel and is sent as its Integer value.
        ''' </summary>
        <DispId(1248617828)> Property LeadingModel As idLeadingModel
        <DispId(1785885796)> Property RubyAutoTcyDigits As Short
        <DispId(1785885810)> Property RubyAutoTcyIncludeRoman As Boolean
        <DispId(1785885811)> Property RubyAutoTcyAutoScale As Boolean
        <DispId(1785751396)> Property ParagraphGyoudori As Boolean
        <DispId(1852663406)> Property NumberingFont As <MarshalAs(UnmanagedType.Struct)> Object
        <DispId(1852663412)> Property NumberingFontStyle As <MarshalAs(UnmanagedType.Struct)> Object
        ''' <summary>
        ''' BulletsAndNumberingListType is enum-typed. NumberingStyle, size and color are VARIANTs.
        ''' </summary>
        <DispId(1651403892)> Property BulletsAndNumberingListType As idListType
        <DispId(1651404403)> Property NumberingStyle As <MarshalAs(UnmanagedType.Struct)> Object
        <DispId(1651402355)> Property BulletsAndNumberingSize As <MarshalAs(UnmanagedType.Struct)> Object
        <DispId(1651401580)> Property BulletsAndNumberingColor As <MarshalAs(UnmanagedType.Struct)> Object
        ''' <summary>
        ''' NumberStartAt is a 32-bit Integer, but NumberSeparator is a Short and needs CShort
        ''' narrowing under Option Strict.
        ''' </summary>
        <DispId(1651405665)> Property NumberStartAt As Integer
        <DispId(1651405680)> Property NumberSeparator As Short
        ''' <summary>
        ''' BulletChar is read-only and typed as the Bullet interface.
        ''' </summary>
        <DispId(1651401315)> ReadOnly Property BulletChar As <MarshalAs(UnmanagedType.Interface)> Bullet
        ''' <summary>
        ''' Parent is a bare VARIANT, so code compiled with Option Strict must inspect its runtime
        ''' type and cast before calling into it.
        ''' </summary>
        <DispId(1885434469)> ReadOnly Property Parent As <MarshalAs(UnmanagedType.Struct)> Object
        ''' <summary>
        ''' The text collection properties from here to TabStops are read-only and typed. Each read
        ''' is a separate IDispatch call, so keeping the result in a local before a loop avoids a
        ''' COM round trip on every iteration.
        ''' </summary>
        <DispId(1954051187)> ReadOnly Property Texts As <MarshalAs(UnmanagedType.Interface)> Texts
        <DispId(1667789427)> ReadOnly Property Characters As <MarshalAs(UnmanagedType.Interface)> Characters
        <DispId(2003985523)> ReadOnly Property Words As <MarshalAs(UnmanagedType.Interface)> Words
        <DispId(1953263219)> ReadOnly Property Lines As <MarshalAs(UnmanagedType.Interface)> Lines
        <DispId(1668246643)> ReadOnly Property TextColumns As <MarshalAs(UnmanagedType.Interface)> TextColumns
        <DispId(1885434483)> ReadOnly Property Paragraphs As <MarshalAs(UnmanagedType.Interface)> Paragraphs
        <DispId(1768845427)> ReadOnly Property InsertionPoints As <MarshalAs(UnmanagedType.Interface)> InsertionPoints
        <DispId(1953722995)> ReadOnly Property TextStyleRanges As <MarshalAs(UnmanagedType.Interface)> TextStyleRanges
        <DispId(1919513459)> ReadOnly Property NestedStyles As <MarshalAs(UnmanagedType.Interface)> NestedStyles
        <DispId(1953722483)> ReadOnly Property TabStops As <MarshalAs(UnmanagedType.Interface)> TabStops
        ''' <summary>
        ''' Footnotes, Tables and Notes return typed collection interfaces, so results can be used
        ''' without casts.
        ''' </summary>
        <DispId(1179542322)> ReadOnly Property Footnotes As <MarshalAs(UnmanagedType.Interface)> Footnotes
        <DispId(1415736435)> ReadOnly Property Tables As <MarshalAs(UnmanagedType.Interface)> Tables
        <DispId(1315927155)> ReadOnly Property Notes As <MarshalAs(UnmanagedType.Interface)> Notes
        ''' <summary>
        ''' The page-item collections from here to the end of the interface are read-only. Each one
        ''' is fetched anew by its own DispId on every access.
        ''' </summary>
        <DispId(1885959283)> ReadOnly Property PageItems As <MarshalAs(UnmanagedType.Interface)> PageItems
        <DispId(1870031987)> ReadOnly Property Ovals As <MarshalAs(UnmanagedType.Interface)> Ovals
        <DispId(1919247219)> ReadOnly Property Rectangles As <MarshalAs(UnmanagedType.Interface)> Rectangles
        <DispId(1818848883)> ReadOnly Property GraphicLines As <MarshalAs(UnmanagedType.Interface)> GraphicLines
        <DispId(1954047603)> ReadOnly Property TextFrames As <MarshalAs(UnmanagedType.Interface)> TextFrames
        <DispId(1885826675)> ReadOnly Property Polygons As <MarshalAs(UnmanagedType.Interface)> Polygons
        <DispId(1735553139)> ReadOnly Property Groups As <MarshalAs(UnmanagedType.Interface)> Groups
        <DispId(1181115507)> ReadOnly Property FormFields As <MarshalAs(UnmanagedType.Interface)> FormFields
        <DispId(1349740659)> ReadOnly Property Buttons As <MarshalAs(UnmanagedType.Interface)> Buttons
    End Interface

End Namespace
