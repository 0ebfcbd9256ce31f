Imports System.Runtime.InteropServices
Namespace InDesign
''' <summary>
''' Find criteria object of the layout application, reached only through IDispatch. Casting a COM
''' object to this type makes the runtime query it for this Guid, so the Guid must match what the
''' application's object answers to, or the cast throws InvalidCastException. Members are called by
''' DispId through IDispatch::Invoke, not through vtable slots. Member order and the .NET names
''' therefore do not matter, but each DispId must stay unique and unaltered: a changed one reaches a
''' different application property or fails at run time.
''' </summary>
<Guid("96EA6552-0AF2-442F-AA5B-68950D578A8D"), _
InterfaceType(ComInterfaceType.InterfaceIsIDispatch), _
ComImport()> _
Public Interface FindPreference
	''' <summary>
	''' MarshalAs Struct makes every value a VARIANT, so a getter yields whatever runtime type the
	''' application stored, such as a number, string, Boolean or COM object, and callers must test
	''' or convert it before use. A value the application rejects on set comes back as a failing
	''' HRESULT, which the runtime raises as an exception. The same holds for every property below.
	''' </summary>
	<DispId(1768842860)> Property FirstLineIndent() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' LeftIndent (1768841836) and RightIndent (1768841842) are only 6 apart, and FirstLineIndent
	''' (1768842860) is close to both. Each member is bound by its number, so a one-digit slip here
	''' can land on a sibling property that this interface also declares. The call then succeeds
	''' against the wrong criterion and raises no error.
	''' </summary>
	<DispId(1768841836)> Property LeftIndent() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1768841842)> Property RightIndent() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' SpaceBefore (1936745061) is 255 above SpaceAfter (1936744806), so the DispIds do not follow
	''' declaration order. A new member needs the number the application gives it, not one worked
	''' out from its neighbours.
	''' </summary>
	<DispId(1936745061)> Property SpaceBefore() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1936744806)> Property SpaceAfter() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1650551905)> Property BalanceRaggedLines() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Justification (1885432942), SingleWordJustification (1885432947) and OTFProportionalMetrics
	''' (1885432948) further down share one numeric run. The last two differ by exactly 1, so when
	''' one declaration is copied to make another, the number must change along with the name.
	''' </summary>
	<DispId(1885432942)> Property Justification() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1885432947)> Property SingleWordJustification() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' An assigned .NET value is marshaled by its runtime type. Boolean True goes as VT_BOOL,
	''' Integer 3 as VT_I4, Double 3.0 as VT_R8, a Single as VT_R4, and Nothing as VT_EMPTY. The
	''' application receives these distinct VARIANT types even where the numbers are equal.
	''' </summary>
	<DispId(1634493793)> Property AutoLeading() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1684237417)> Property DropCapLines() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1684235105)> Property DropCapCharacters() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' KeepLinesTogether (1801810028) and KeepAllLinesTogether (1801810036) are 8 apart and their
	''' names differ by one word. Swapping them still compiles, because both are declared here, so
	''' only the number shows which one a call reaches.
	''' </summary>
	<DispId(1801810028)> Property KeepLinesTogether() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1801810036)> Property KeepAllLinesTogether() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1802989176)> Property KeepWithNext() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1801875052)> Property KeepFirstLines() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1802268268)> Property KeepLastLines() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1885495920)> Property StartParagraph() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1886675813)> Property Composer() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' A getter's VARIANT becomes a .NET value of the matching type. VT_BSTR becomes String, VT_I4
	''' becomes Integer, VT_R8 becomes Double, VT_BOOL becomes Boolean, and VT_DISPATCH becomes a
	''' COM wrapper. Test such a result with TypeOf ... Is before DirectCast, which throws
	''' InvalidCastException on any other type.
	''' </summary>
	<DispId(1718578804)> Property AppliedFont() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1886676595)> Property FontStyle() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1886679930)> Property PointSize() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1937402980)> Property Leading() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' A .NET Enum value assigned here is marshaled as its underlying integer type, for example
	''' VT_I4 for an Integer-based enum. Only the number reaches the application; the enum's member
	''' names play no part in the call.
	''' </summary>
	<DispId(1885432685)> Property KerningMethod() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1953653099)> Property Tracking() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1667330157)> Property Capitalization() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1886352237)> Property Position() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1970168946)> Property Underline() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1937011307)> Property StrikeThru() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1818847092)> Property Ligatures() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1852793451)> Property NoBreak() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1885895283)> Property HorizontalScale() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1886811251)> Property VerticalScale() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1651730534)> Property BaselineShift() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1886612343)> Property Skew() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1718185076)> Property FillTint() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1818848884)> Property StrokeTint() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1819178868)> Property StrokeWeight() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1936684656)> Property OverprintStroke() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1870033010)> Property OverprintFill() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' The OTF members declared from here through OTFSwash have DispIds ranging from 1330930529 to
	''' 1332114292, out of numeric order. OTFSlashedZero, OTFHistorical and OTFStylisticSets further
	''' down fall in the same range; OTFStylisticSets (1330934643) is just 4 below OTFSwash
	''' (1330934647). Grouping in the source is cosmetic, and only the number picks the target.
	''' </summary>
	<DispId(1332114292)> Property OTFFigureStyle() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1330933618)> Property OTFOrdinal() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1330931314)> Property OTFFraction() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1330930796)> Property OTFDiscretionaryLigature() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1330934889)> Property OTFTitling() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1330930529)> Property OTFContextualAlternate() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1330934647)> Property OTFSwash() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Every Underline member's DispId begins with 1970, and several lie close together.
	''' UnderlineType (1970041968) and UnderlineTint (1970041972) are 4 apart, so check the full
	''' number when editing any of them.
	''' </summary>
	<DispId(1970037615)> Property UnderlineColor() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1970038627)> Property UnderlineGapColor() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1970041972)> Property UnderlineTint() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1970038644)> Property UnderlineGapTint() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1970040688)> Property UnderlineOverprint() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1970300783)> Property UnderlineGapOverprint() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1970041968)> Property UnderlineType() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1970040691)> Property UnderlineOffset() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1970042740)> Property UnderlineWeight() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' The StrikeThrough members are packed just as tightly. StrikeThroughGapColor (1937008483),
	''' StrikeThroughGapOverprint (1937008495) and StrikeThroughGapTint (1937008500) span only 17.
	''' </summary>
	<DispId(1937007471)> Property StrikeThroughColor() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1937008483)> Property StrikeThroughGapColor() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1937011828)> Property StrikeThroughTint() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1937008500)> Property StrikeThroughGapTint() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1400141424)> Property StrikeThroughOverprint() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1937008495)> Property StrikeThroughGapOverprint() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1937011824)> Property StrikeThroughType() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1937010547)> Property StrikeThroughOffset() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1937012596)> Property StrikeThroughWeight() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' An assigned COM object, such as one read from another property of the application, is
	''' marshaled as VT_DISPATCH, or as VT_UNKNOWN if it lacks IDispatch. The property receives an
	''' interface pointer rather than a number or string.
	''' </summary>
	<DispId(1718379372)> Property FillColor() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1819173740)> Property StrokeColor() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1886154343)> Property AppliedLanguage() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1885432677)> Property KerningValue() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1179348563)> Property KanaSensitive() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1180132435)> Property WidthSensitive() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' The text to search for. Like the other criteria it travels as a VARIANT, so a .NET String
	''' assigned here is marshaled as a BSTR.
	''' </summary>
	<DispId(1181639764)> Property FindText() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' FindText, WholeWord, CaseSensitive, KanaSensitive and WidthSensitive are the members whose
	''' DispIds begin with 117 or 118. This interface declares nothing that resets criteria as a
	''' group, so each criterion changes only when its own property is assigned.
	''' </summary>
	<DispId(1179146084)> Property WholeWord() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1178825555)> Property CaseSensitive() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1668445044)> Property AppliedCharacterStyle() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1886548852)> Property AppliedParagraphStyle() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1768844402)> Property LastLineIndent() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1752788087)> Property HyphenateLastWord() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1330936434)> Property OTFSlashedZero() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1330931817)> Property OTFHistorical() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1330934643)> Property OTFStylisticSets() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' GradientFillLength (1885824620) and GradientFillAngle (1885824609) sit in one run.
	''' GradientStrokeLength (1885827948) and GradientStrokeAngle (1885827937) sit in another, and
	''' GradientStrokeStart (1885827955) and GradientFillStart (1885827956) are consecutive. No
	''' regular Fill/Stroke pattern exists, so copy each number exactly as given.
	''' </summary>
	<DispId(1885824620)> Property GradientFillLength() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1885824609)> Property GradientFillAngle() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1885827948)> Property GradientStrokeLength() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1885827937)> Property GradientStrokeAngle() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1885827956)> Property GradientFillStart() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1885827955)> Property GradientStrokeStart() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1784897900)> Property CharacterAlignment() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1953723757)> Property Tsume() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785553523)> Property LeadingAki() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785553267)> Property TrailingAki() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1668444020)> Property CharacterRotation() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785358692)> Property Jidori() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785948272)> Property ShataiMagnification() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785948257)> Property ShataiDegreeAngle() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785948274)> Property ShataiAdjustRotation() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785948276)> Property ShataiAdjustTsume() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Tatechuyoko (1786012537) is well apart from TatechuyokoXOffset (1786012024) and
	''' TatechuyokoYOffset (1786012025), which are consecutive. Swapping the X and Y numbers would
	''' still reach valid members.
	''' </summary>
	<DispId(1786012537)> Property Tatechuyoko() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1786012024)> Property TatechuyokoXOffset() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1786012025)> Property TatechuyokoYOffset() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' KentenFillColor (1785423459), KentenFont (1785423470), KentenFontStyle (1785423475) and
	''' KentenFontSize (1785423482) lie within 23 of one another. The rest of the Kenten members are
	''' spread between 1785422188 and 1785947508.
	''' </summary>
	<DispId(1785423459)> Property KentenFillColor() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785426787)> Property KentenStrokeColor() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785427054)> Property KentenTint() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785426804)> Property KentenStrokeTint() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785427828)> Property KentenWeight() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785425766)> Property KentenOverprintFill() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785425779)> Property KentenOverprintStroke() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785427056)> Property KentenKind() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785426028)> Property KentenPlacement() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785422188)> Property KentenAlignment() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785425970)> Property KentenPosition() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785423470)> Property KentenFont() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785423475)> Property KentenFontStyle() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785423482)> Property KentenFontSize() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785422701)> Property KentenXScale() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785426036)> Property KentenYScale() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785422691)> Property KentenCustomCharacter() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785947508)> Property KentenCharacterSet() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' The Ruby font members are one apart and in reverse order: RubyFontSize is 1785882227 and
	''' RubyFontStyle is 1785882228. RubyFill (1785882220) and RubyFont (1785882222) sit just below
	''' them.
	''' </summary>
	<DispId(1785882220)> Property RubyFill() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785885547)> Property RubyStroke() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785885801)> Property RubyTint() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785886580)> Property RubyWeight() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785884518)> Property RubyOverprintFill() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785884531)> Property RubyOverprintStroke() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785885556)> Property RubyStrokeTint() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785882222)> Property RubyFont() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785882228)> Property RubyFontStyle() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785882227)> Property RubyFontSize() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785754223)> Property RubyOpenTypePro() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785886564)> Property RubyXScale() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785884788)> Property RubyYScale() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785885808)> Property RubyType() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785880940)> Property RubyAlignment() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785884794)> Property RubyPosition() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785886831)> Property RubyXOffset() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785887087)> Property RubyYOffset() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785885552)> Property RubyParentSpacing() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785880929)> Property RubyAutoAlign() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785884534)> Property RubyOverhang() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785880947)> Property RubyAutoScaling() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785885539)> Property RubyParentScalingPercent() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785886305)> Property RubyParentOverhangAmount() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Warichu (1786208626) and WarichuSize (1786208627) are consecutive, and WarichuAlignment
	''' (1786208620) is 6 below them. WarichuLines and WarichuLineSpacing form a separate pair near
	''' 1786211433.
	''' </summary>
	<DispId(1786208626)> Property Warichu() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1786208627)> Property WarichuSize() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1786211433)> Property WarichuLines() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1786211443)> Property WarichuLineSpacing() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1786208620)> Property WarichuAlignment() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' WarichuCharsAfterBreak (1785553250) and WarichuCharsBeforeBreak (1785553506) share their
	''' leading digits with TrailingAki (1785553267) and LeadingAki (1785553523), not with the other
	''' Warichu members.
	''' </summary>
	<DispId(1785553250)> Property WarichuCharsAfterBreak() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785553506)> Property WarichuCharsBeforeBreak() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1885432948)> Property OTFProportionalMetrics() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1751871073)> Property OTFHVKana() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1769234796)> Property OTFRomanItalics() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785949288)> Property ScaleAffectsLineHeight() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785164404)> Property CjkGridTracking() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785161325)> Property GlyphForm() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785160044)> Property GridAlignment() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785161593)> Property GridGyoudori() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1784771683)> Property AutoTcy() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1784771698)> Property AutoTcyIncludeRoman() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785424238)> Property KinsokuSet() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785424244)> Property KinsokuType() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785423988)> Property KinsokuHangType() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1784834921)> Property BunriKinshi() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785556842)> Property Mojikumi() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785881966)> Property Rensuuji() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785884465)> Property RotateSingleByteCharacters() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' When a set is rejected, the runtime raises the exception it maps to the HRESULT.
	''' E_INVALIDARG becomes ArgumentException, E_OUTOFMEMORY becomes OutOfMemoryException, and an
	''' unmapped code becomes a COMException whose ErrorCode holds the HRESULT. A handler that
	''' catches only COMException lets some failures through.
	''' </summary>
	<DispId(1248617828)> Property LeadingModel() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' RubyAutoTcyDigits (1785885796) is 14 below RubyAutoTcyIncludeRoman (1785885810), which is
	''' directly followed by RubyAutoTcyAutoScale (1785885811). Their neighbour RubyTint
	''' (1785885801) falls between them.
	''' </summary>
	<DispId(1785885796)> Property RubyAutoTcyDigits() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785885810)> Property RubyAutoTcyIncludeRoman() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785885811)> Property RubyAutoTcyAutoScale() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1785751396)> Property ParagraphGyoudori() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1852663406)> Property NumberingFont() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1852663412)> Property NumberingFontStyle() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' A .NET Char is marshaled as VT_UI2, a number, while a one-character String goes as VT_BSTR.
	''' These are distinct VARIANT types, so the choice between them decides what the application
	''' receives here.
	''' </summary>
	<DispId(1651401315)> Property BulletChar() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' BulletChar through NumberSeparator all have DispIds beginning with 16514, from 1651401315 to
	''' 1651405680. NumberingFont (1852663406) and NumberingFontStyle (1852663412) above belong to a
	''' different run.
	''' </summary>
	<DispId(1651403892)> Property BulletsAndNumberingListType() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1651404403)> Property NumberingStyle() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1651402355)> Property BulletsAndNumberingSize() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1651401580)> Property BulletsAndNumberingColor() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Integer 1 goes as VT_I4, Long 1L as VT_I8 and Short 1S as VT_I2. The value is the same but
	''' the VARIANT type differs, so the declared type of the variable decides what this property
	''' receives.
	''' </summary>
	<DispId(1651405665)> Property NumberStartAt() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' NumberSeparator (1651405680) is 15 above NumberStartAt (1651405665). Like every criterion, a
	''' String assigned here travels as a BSTR inside the VARIANT.
	''' </summary>
	<DispId(1651405680)> Property NumberSeparator() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Only a get accessor exists, so no property-put call is ever issued for this DispId and
	''' assigning to it does not compile. A COM object returned here is held by a runtime callable
	''' wrapper, which keeps the application object alive until the wrapper is collected or released
	''' with Marshal.ReleaseComObject.
	''' </summary>
	<DispId(1885434469)> ReadOnly Property Parent() As <MarshalAs(UnmanagedType.Struct)> Object
End Interface
End Namespace
