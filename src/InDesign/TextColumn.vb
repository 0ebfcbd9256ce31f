' Declares, for Visual Basic callers, the members of one object in a scripting host's document
' model, reached through COM late binding. None of it runs in managed code. ComImport and the Guid
' let a runtime-callable wrapper stand for the host's object once a reference is cast to this
' type, and each member call becomes an IDispatch Invoke on that member's DispId. Parameters typed
' Object and marshalled as Struct travel as VARIANTs, and optional ones left out reach the host as
' missing arguments rather than as Nothing. The read-only collection and parent properties near
' the end let a caller move from this object to related ones, then read or set formatting through
' the same dispatch path.
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

Namespace InDesign
''' <summary>
''' Because the interface is IDispatch-only, the host never sees the order of these declarations,
''' only each DispId. Members can be reordered, or renamed without affecting the host, but a changed
''' DispId would invoke a different member or fail at run time. The Guid is the interface identifier
''' used when a COM reference is cast to this type.
''' </summary>
<ComImport()> _
<InterfaceType(ComInterfaceType.InterfaceIsIDispatch)> _
<Guid("EE964072-06C6-11D2-AAC9-00C04FA349C7")> Public Interface TextColumn
	''' <summary>
	''' Every argument is an optional VARIANT, so a caller may name only the ones it needs, for
	''' example WholeWord:=True and CaseSensitive:=False, and the other four arrive as missing.
	''' [For] is bracketed only because For is a Visual Basic keyword. The result is typed Objects.
	''' </summary>
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1181314660)> Function Search(<MarshalAs(UnmanagedType.Struct), [In](), [Optional]()> ByVal [For] As Object, <MarshalAs(UnmanagedType.Struct), [In](), [Optional]()> ByVal KanaSensitive As Object, <MarshalAs(UnmanagedType.Struct), [In](), [Optional]()> ByVal WidthSensitive As Object, <MarshalAs(UnmanagedType.Struct), [In](), [Optional]()> ByVal WholeWord As Object, <MarshalAs(UnmanagedType.Struct), [In](), [Optional]()> ByVal CaseSensitive As Object, <MarshalAs(UnmanagedType.Struct), [In](), [Optional]()> ByVal ReplacingWith As Object) As Objects
	''' <summary>
	''' DeleteOriginal is a plain Boolean whose default of True is a compile-time constant. Visual
	''' Basic writes that constant into each call site that omits the argument, so changing it here
	''' reaches callers only once they are recompiled.
	''' </summary>
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1668248948)> Function CreateOutlines(Optional ByVal DeleteOriginal As Boolean = True) As Objects
	''' <summary>
	''' [Using] is the only parameter here marshalled as Interface, so it crosses as a COM interface
	''' pointer rather than a VARIANT. The compiler accepts only an XMLElement reference for it.
	''' </summary>
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1483565941)> Sub Markup(<MarshalAs(UnmanagedType.Interface), [In]()> ByVal [Using] As XMLElement)
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1684368495)> Sub Delete()
	''' <summary>
	''' [Using] is a VARIANT, so a single parameter takes whatever style argument the host accepts,
	''' unchecked by the compiler. ClearingOverrides is a typed Boolean with a baked-in default.
	''' </summary>
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1095988345)> Sub ApplyStyle(<MarshalAs(UnmanagedType.Struct), [In]()> ByVal [Using] As Object, Optional ByVal ClearingOverrides As Boolean = True)
	''' <summary>
	''' Omitting all three arguments sends two missing VARIANTs plus the Integer 1, because only
	''' NumberOfColumns carries a Visual Basic default. The result is typed as Table.
	''' </summary>
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1416582242)> Function ConvertToTable(<MarshalAs(UnmanagedType.Struct), [In](), [Optional]()> ByVal ColumnSeparator As Object, <MarshalAs(UnmanagedType.Struct), [In](), [Optional]()> ByVal RowSeparator As Object, Optional ByVal NumberOfColumns As Integer = 1) As Table
	''' <summary>
	''' The enumeration is passed without MarshalAs, so it crosses as its integer value. The enum's
	''' member values must therefore match the host's own numbering.
	''' </summary>
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1667457395)> Sub Changecase(<[In]()> ByVal [Using] As idChangecaseMode)
	''' <summary>
	''' [To] is a required, typed enumeration, while Reference is an optional VARIANT that arrives
	''' as missing when left out. The result is typed Text.
	''' </summary>
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1836021349)> Function Move(<[In]()> ByVal [To] As idLocationOptions, <MarshalAs(UnmanagedType.Struct), [In](), [Optional]()> ByVal Reference As Object) As Text
	''' <summary>
	''' The default idOverrideType.idAll is a constant copied into calling code, like the other
	''' Visual Basic optional defaults in this interface.
	''' </summary>
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1129281138)> Sub ClearOverrides(Optional ByVal OverridesToClear As idOverrideType = idOverrideType.idAll)
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1382247792)> Sub Recompose()
	''' <summary>
	''' FileName is marshalled as a BSTR. The Object return is a VARIANT whose runtime type callers
	''' must inspect before casting.
	''' </summary>
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1886151011)> Function Place(<MarshalAs(UnmanagedType.BStr), [In]()> ByVal FileName As String, Optional ByVal ShowingOptions As Boolean = False) As Object
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1131836494)> Function ConvertToNote() As Note
	''' <summary>
	''' ShowingOptions gets its default of False from the [Optional] and DefaultParameterValue
	''' attributes rather than the Optional keyword, which gives callers the same behaviour. Format
	''' and [Using] are VARIANTs, and [To] is a BSTR. Both Format and [To] are required.
	''' </summary>
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1702391924)> Sub Export(<MarshalAs(UnmanagedType.Struct), [In]()> ByVal Format As Object, <MarshalAs(UnmanagedType.BStr), [In]()> ByVal [To] As String, <[In](), [Optional](), DefaultParameterValue(False)> ByVal ShowingOptions As Boolean, <MarshalAs(UnmanagedType.Struct), [In](), [Optional]()> ByVal [Using] As Object)
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1651852116)> Sub ConvertBulletsAndNumberingToText()
	''' <summary>
	''' Of the ten parameters, only BulletAlignment is typed, and it defaults to idHangingList. A
	''' call naming only BulletChar therefore still sends idHangingList for the alignment, plus
	''' missing VARIANTs for the other eight.
	''' </summary>
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1651851586)> Sub ApplyBullets(<MarshalAs(UnmanagedType.Struct), [In](), [Optional]()> ByVal BulletChar As Object, <MarshalAs(UnmanagedType.Struct), [In](), [Optional]()> ByVal BulletType As Object, <MarshalAs(UnmanagedType.Struct), [In](), [Optional]()> ByVal BulletFont As Object, <MarshalAs(UnmanagedType.Struct), [In](), [Optional]()> ByVal BulletFontStyle As Object, <MarshalAs(UnmanagedType.Struct), [In](), [Optional]()> ByVal BulletSize As Object, <MarshalAs(UnmanagedType.Struct), [In](), [Optional]()> ByVal BulletColor As Object, <[In](), [Optional](), DefaultParameterValue(idListAlignment.idHangingList)> ByVal BulletAlignment As idListAlignment, <MarshalAs(UnmanagedType.Struct), [In](), [Optional]()> ByVal ListLeftIndent As Object, <MarshalAs(UnmanagedType.Struct), [In](), [Optional]()> ByVal ListFirstLineIndent As Object, <MarshalAs(UnmanagedType.Struct), [In](), [Optional]()> ByVal ListFirstTabPosition As Object)
	''' <summary>
	''' Follows the ApplyBullets pattern with eleven parameters: NumberAlignment is the only typed
	''' one, and the other ten are optional VARIANTs. Because StartingValue is a VARIANT, the
	''' compiler does not check that a number is passed.
	''' </summary>
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1651851598)> Sub ApplyNumbers(<MarshalAs(UnmanagedType.Struct), [In](), [Optional]()> ByVal NumberingStyle As Object, <MarshalAs(UnmanagedType.Struct), [In](), [Optional]()> ByVal NumberingSeparator As Object, <MarshalAs(UnmanagedType.Struct), [In](), [Optional]()> ByVal StartingValue As Object, <MarshalAs(UnmanagedType.Struct), [In](), [Optional]()> ByVal NumberFont As Object, <MarshalAs(UnmanagedType.Struct), [In](), [Optional]()> ByVal NumberFontStyle As Object, <MarshalAs(UnmanagedType.Struct), [In](), [Optional]()> ByVal NumberSize As Object, <MarshalAs(UnmanagedType.Struct), [In](), [Optional]()> ByVal NumberColor As Object, <[In](), [Optional](), DefaultParameterValue(idListAlignment.idHangingList)> ByVal NumberAlignment As idListAlignment, <MarshalAs(UnmanagedType.Struct), [In](), [Optional]()> ByVal ListLeftIndent As Object, <MarshalAs(UnmanagedType.Struct), [In](), [Optional]()> ByVal ListFirstLineIndent As Object, <MarshalAs(UnmanagedType.Struct), [In](), [Optional]()> ByVal ListFirstTabPosition As Object)
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1651855938)> Sub RemoveBulletsAndNumbers()
	''' <summary>
	''' [Select] is bracketed because Select is a keyword. ExistingSelection's default of
	''' idReplaceWith is baked into callers.
	''' </summary>
	<MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1936026740)> Sub [Select](Optional ByVal ExistingSelection As idSelectionOptions = idSelectionOptions.idReplaceWith)
	''' <summary>
	''' Each read of a ReadOnly property is a separate property-get Invoke on the host, and the
	''' wrapper keeps no copy. A value read before an edit is not refreshed afterwards.
	''' </summary>
	<DispId(1651401315)> ReadOnly Property BulletChar() As Bullet
	<DispId(1482780275)> ReadOnly Property AssociatedXMLElements() As Objects
	''' <summary>
	''' Length and Index arrive as 32-bit Integers.
	''' </summary>
	<DispId(1818586727)> ReadOnly Property Length() As Integer
	<DispId(1885955192)> ReadOnly Property Index() As Integer
	<DispId(1937011312)> ReadOnly Property ParentStory() As Story
	''' <summary>
	''' ParentTextFrames is typed Object rather than as a collection type, so callers must check
	''' what the returned VARIANT holds before using it.
	''' </summary>
	<DispId(1884584019)> ReadOnly Property ParentTextFrames() As Object
	''' <summary>
	''' Writable Object properties, such as these indents and spacings, take and return VARIANTs. An
	''' assignment sends a property-put with whatever type was boxed, so only the host, not the
	''' compiler, can reject a value of the wrong kind.
	''' </summary>
	<DispId(1768842860)> Property FirstLineIndent() As Object
	<DispId(1768841836)> Property LeftIndent() As Object
	<DispId(1768841842)> Property RightIndent() As Object
	<DispId(1936745061)> Property SpaceBefore() As Object
	<DispId(1936744806)> Property SpaceAfter() As Object
	<DispId(1650551905)> Property BalanceRaggedLines() As Object
	''' <summary>
	''' Enum-typed properties cross as integers. If the host returns a number the managed enum does
	''' not name, it still reads back as an undefined enum value rather than failing.
	''' </summary>
	<DispId(1885432942)> Property Justification() As idJustification
	<DispId(1885432947)> Property SingleWordJustification() As idSingleWordJustification
	''' <summary>
	''' Double properties have no range enforced on the managed side. Any limits on word, letter or
	''' glyph spacing values are applied only by the host.
	''' </summary>
	<DispId(1634493793)> Property AutoLeading() As Double
	''' <summary>
	''' Short properties are 16-bit in .NET, so values outside -32768 to 32767 cannot be assigned
	''' from managed code.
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
	''' The thirteen RuleAbove members and thirteen RuleBelow members pair up one for one but have
	''' separate DispIds. An edit to one group must be checked number by number before it is copied
	''' to the other. Spellings such as RuleAboveOverprint and RuleBelowOverPrint differ only in
	''' case, which Visual Basic ignores.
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
	<DispId(1919051631)> Property RuleBelowGapOverPrint() As Boolean
	<DispId(1885500528)> Property RuleBelowType() As Object
	''' <summary>
	''' In this hyphenation group, HyphenationZone alone is an Object. The others are Boolean or
	''' Short and are type-checked at compile time.
	''' </summary>
	<DispId(1752789091)> Property HyphenateCapitalizedWords() As Boolean
	<DispId(1752789096)> Property Hyphenation() As Boolean
	<DispId(1835622758)> Property HyphenateBeforeLast() As Short
	<DispId(1835623013)> Property HyphenateAfterFirst() As Short
	<DispId(1937207154)> Property HyphenateWordsLongerThan() As Short
	<DispId(1752789100)> Property HyphenateLadderLimit() As Short
	<DispId(1752791663)> Property HyphenationZone() As Object
	<DispId(1752789111)> Property HyphenWeight() As Short
	<DispId(1684239220)> Property DropCapStyle() As Object
	''' <summary>
	''' Ascent, Descent, Baseline and HorizontalOffset are read-only VARIANTs. Assigning to them is
	''' a compile error, and their boxed type must be checked before any arithmetic.
	''' </summary>
	<DispId(1883337571)> ReadOnly Property Ascent() As Object
	<DispId(1883534196)> ReadOnly Property Descent() As Object
	<DispId(1883398515)> ReadOnly Property Baseline() As Object
	<DispId(1883787110)> ReadOnly Property HorizontalOffset() As Object
	''' <summary>
	''' Contents is writable and typed Object, so any boxed value can be assigned. What comes back
	''' must be inspected rather than assumed to be a String.
	''' </summary>
	<DispId(1885564532)> Property Contents() As Object
	''' <summary>
	''' Both applied-style properties are Object, so one property can take whichever form of style
	''' the host allows.
	''' </summary>
	<DispId(1886548852)> Property AppliedParagraphStyle() As Object
	<DispId(1668445044)> Property AppliedCharacterStyle() As Object
	<DispId(1885432677)> Property KerningValue() As Double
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
	''' OTFFigureStyle is an enumeration, while the OTF members after it are Booleans, which the
	''' interop layer sends to the host as VT_BOOL VARIANTs.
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
	''' <summary>
	''' FillColor and StrokeColor are Object, so the caller decides what kind of value to box. The
	''' tint properties near them are typed Double.
	''' </summary>
	<DispId(1718379372)> Property FillColor() As Object
	<DispId(1819173740)> Property StrokeColor() As Object
	<DispId(1886154343)> Property AppliedLanguage() As Object
	<DispId(1768844402)> Property LastLineIndent() As Object
	<DispId(1752788087)> Property HyphenateLastWord() As Boolean
	<DispId(1330936434)> Property OTFSlashedZero() As Boolean
	<DispId(1330931817)> Property OTFHistorical() As Boolean
	''' <summary>
	''' OTFStylisticSets is an Integer, unlike the Boolean OTF flags around it, so it carries a full
	''' 32-bit value rather than on or off.
	''' </summary>
	<DispId(1330934643)> Property OTFStylisticSets() As Integer
	<DispId(1885824620)> Property GradientFillLength() As Double
	<DispId(1885824609)> Property GradientFillAngle() As Double
	<DispId(1885827948)> Property GradientStrokeLength() As Double
	<DispId(1885827937)> Property GradientStrokeAngle() As Double
	''' <summary>
	''' GradientFillStart and GradientStrokeStart are VARIANTs, while the matching lengths and
	''' angles above are typed Double.
	''' </summary>
	<DispId(1885827956)> Property GradientFillStart() As Object
	<DispId(1885827955)> Property GradientStrokeStart() As Object
	''' <summary>
	''' AllPageItems and AllGraphics return the same Objects type as AssociatedXMLElements and as
	''' the results of Search and CreateOutlines.
	''' </summary>
	<DispId(1632659305)> ReadOnly Property AllPageItems() As Objects
	<DispId(1632072294)> ReadOnly Property AllGraphics() As Objects
	<DispId(1785685612)> Property OpenTypeFeatures() As Object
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
	''' KentenOverprintFill and KentenOverprintStroke use an enumeration, whereas OverprintFill and
	''' OverprintStroke are Boolean, so code copying one kind into the other has to convert.
	''' </summary>
	<DispId(1785425766)> Property KentenOverprintFill() As idAdornmentOverprint
	<DispId(1785425779)> Property KentenOverprintStroke() As idAdornmentOverprint
	<DispId(1785427056)> Property KentenKind() As idKentenCharacter
	<DispId(1785426028)> Property KentenPlacement() As Double
	<DispId(1785422188)> Property KentenAlignment() As idKentenAlignment
	''' <summary>
	''' KentenPosition and RubyPosition share the idRubyKentenPosition type, so a value read from
	''' one can be assigned to the other without conversion.
	''' </summary>
	<DispId(1785425970)> Property KentenPosition() As idRubyKentenPosition
	<DispId(1785423470)> Property KentenFont() As Object
	<DispId(1785423475)> Property KentenFontStyle() As Object
	<DispId(1785423482)> Property KentenFontSize() As Double
	<DispId(1785422701)> Property KentenXScale() As Double
	<DispId(1785426036)> Property KentenYScale() As Double
	<DispId(1785422691)> Property KentenCustomCharacter() As String
	<DispId(1785947508)> Property KentenCharacterSet() As idKentenCharacterSet
	''' <summary>
	''' The ruby members parallel the kenten ones but are named differently: RubyFill and RubyStroke
	''' correspond in position to KentenFillColor and KentenStrokeColor. Look up each member by its
	''' own declaration.
	''' </summary>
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
	<DispId(1785882215)> Property RubyFlag() As Boolean
	<DispId(1785885543)> Property RubyString() As String
	<DispId(1785159985)> Property GridAlignFirstLineOnly() As Boolean
	<DispId(1785160044)> Property GridAlignment() As idGridAlignment
	<DispId(1785161593)> Property GridGyoudori() As Short
	<DispId(1784771683)> Property AutoTcy() As Short
	<DispId(1784771698)> Property AutoTcyIncludeRoman() As Boolean
	''' <summary>
	''' KinsokuSet and Mojikumi are VARIANTs, while KinsokuType and KinsokuHangType are typed
	''' enumerations that the compiler checks.
	''' </summary>
	<DispId(1785424238)> Property KinsokuSet() As Object
	<DispId(1785424244)> Property KinsokuType() As idKinsokuType
	<DispId(1785423988)> Property KinsokuHangType() As idKinsokuHangTypes
	<DispId(1784834921)> Property BunriKinshi() As Boolean
	<DispId(1785556842)> Property Mojikumi() As Object
	<DispId(1785881966)> Property Rensuuji() As Boolean
	<DispId(1785884465)> Property RotateSingleByteCharacters() As Boolean
	<DispId(1248617828)> Property LeadingModel() As idLeadingModel
	<DispId(1785885796)> Property RubyAutoTcyDigits() As Short
	<DispId(1785885810)> Property RubyAutoTcyIncludeRoman() As Boolean
	<DispId(1785885811)> Property RubyAutoTcyAutoScale() As Boolean
	<DispId(1785751396)> Property ParagraphGyoudori() As Boolean
	''' <summary>
	''' ApplyNumbers takes its starting value and separator as untyped VARIANTs, whereas
	''' NumberStartAt and NumberSeparator here are typed Integer and Short. Only assignments through
	''' these properties are type-checked.
	''' </summary>
	<DispId(1852663406)> Property NumberingFont() As Object
	<DispId(1852663412)> Property NumberingFontStyle() As Object
	<DispId(1651403892)> Property BulletsAndNumberingListType() As idListType
	<DispId(1651404403)> Property NumberingStyle() As Object
	<DispId(1651402355)> Property BulletsAndNumberingSize() As Object
	<DispId(1651401580)> Property BulletsAndNumberingColor() As Object
	<DispId(1651405665)> Property NumberStartAt() As Integer
	<DispId(1651405680)> Property NumberSeparator() As Short
	''' <summary>
	''' Parent is typed Object, so callers must test or cast the result to reach a specific parent
	''' type.
	''' </summary>
	<DispId(1885434469)> ReadOnly Property Parent() As Object
	''' <summary>
	''' Each collection property from here to the end is read-only. Every read is a fresh
	''' property-get call, so a loop should read the collection once and keep the reference rather
	''' than re-reading it on each pass.
	''' </summary>
	<DispId(1954051187)> ReadOnly Property Texts() As Texts
	<DispId(1667789427)> ReadOnly Property Characters() As Characters
	<DispId(2003985523)> ReadOnly Property Words() As Words
	<DispId(1953263219)> ReadOnly Property Lines() As Lines
	<DispId(1668246643)> ReadOnly Property TextColumns() As TextColumns
	<DispId(1885434483)> ReadOnly Property Paragraphs() As Paragraphs
	<DispId(1768845427)> ReadOnly Property InsertionPoints() As InsertionPoints
	<DispId(1953722995)> ReadOnly Property TextStyleRanges() As TextStyleRanges
	<DispId(1919513459)> ReadOnly Property NestedStyles() As NestedStyles
	<DispId(1953722483)> ReadOnly Property TabStops() As TabStops
	<DispId(1179542322)> ReadOnly Property Footnotes() As Footnotes
	<DispId(1415736435)> ReadOnly Property Tables() As Tables
	<DispId(1315927155)> ReadOnly Property Notes() As Notes
	<DispId(1885959283)> ReadOnly Property PageItems() As PageItems
	<DispId(1870031987)> ReadOnly Property Ovals() As Ovals
	<DispId(1919247219)> ReadOnly Property Rectangles() As Rectangles
	<DispId(1818848883)> ReadOnly Property GraphicLines() As GraphicLines
	<DispId(1954047603)> ReadOnly Property TextFrames() As TextFrames
	<DispId(1885826675)> ReadOnly Property Polygons() As Polygons
	<DispId(1735553139)> ReadOnly Property Groups() As Groups
	<DispId(1181115507)> ReadOnly Property FormFields() As FormFields
	''' <summary>
	''' Buttons is the last member. Because position carries no meaning in a dispatch interface, any
	''' member added here needs the host's DispId rather than a place in the list.
	''' </summary>
	<DispId(1349740659)> ReadOnly Property Buttons() As Buttons
End Interface
End Namespace
