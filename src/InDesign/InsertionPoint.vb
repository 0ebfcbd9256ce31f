Imports System.Runtime.InteropServices
Namespace InDesign
''' <summary>
''' Calls go through IDispatch by DispId, so member order and names here never have to match a
''' vtable. Each DispId must equal the one the application reports, or the call fails only at run
''' time. The Guid is the interface ID used when a COM object is cast to this type; an object that
''' does not support it raises InvalidCastException at the cast.
''' </summary>
<ComImport(), Guid("EE964071-06C6-11D2-AAC9-00C04FA349C7"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)> _
Public Interface InsertionPoint
''' <summary>
''' Every parameter is an Optional Object, so any argument left out is sent as Reflection.Missing.
''' The application then sees it as not supplied rather than as Nothing or zero. The result is a
''' generic Objects collection whose elements must be type-checked before casting.
''' </summary>
<DispId(1181314660)> _
Function [Search](<[In], [Optional]> ByVal [For] As Object, <[In], [Optional]> ByVal [KanaSensitive] As Object, <[In], [Optional]> ByVal [WidthSensitive] As Object, <[In], [Optional]> ByVal [WholeWord] As Object, <[In], [Optional]> ByVal [CaseSensitive] As Object, <[In], [Optional]> ByVal [ReplacingWith] As Object) As Objects
''' <summary>
''' Unlike Search, this parameter uses the Optional keyword with a constant default. Omitting it
''' makes the compiler send True rather than Reflection.Missing, so pass False explicitly to send
''' the other value.
''' </summary>
<DispId(1668248948)> _
Function [CreateOutlines](<[In]> Optional ByVal [DeleteOriginal] As Boolean = True) As Objects
''' <summary>
''' The argument is typed XMLElement, so only a reference already cast to that interface compiles
''' here. The member returns nothing, and a failure reported by the application comes back as an
''' exception from the dispatch call.
''' </summary>
<DispId(1483565941)> _
Sub [Markup](<[In]> ByVal [Using] As XMLElement)
''' <summary>
''' Takes no arguments and returns nothing. Afterwards this reference still points at the same COM
''' object, and later calls on it go to the application, which decides whether they still succeed.
''' </summary>
<DispId(1684368495)> _
Sub [Delete]()
''' <summary>
''' Using is typed Object, so any value compiles and only the application checks it.
''' ClearingOverrides is filled in as True when omitted, so ApplyStyle(s) and ApplyStyle(s, True)
''' send the same arguments.
''' </summary>
<DispId(1095988345)> _
Sub [ApplyStyle](<[In]> ByVal [Using] As Object, <[In]> Optional ByVal [ClearingOverrides] As Boolean = True)
''' <summary>
''' Omitted separators go out as Reflection.Missing, while the compiler fills in NumberOfColumns.
''' For example, ConvertToTable() sends Missing, Missing and 1, and
''' ConvertToTable(NumberOfColumns:=3) sends Missing, Missing and 3.
''' </summary>
<DispId(1416582242)> _
Function [ConvertToTable](<[In], [Optional]> ByVal [ColumnSeparator] As Object, <[In], [Optional]> ByVal [RowSeparator] As Object, <[In]> Optional ByVal [NumberOfColumns] As Integer = 1) As InDesign.Table
''' <summary>
''' Using is a required enum, but an integer cast to idChangecaseMode compiles even when it matches
''' no member and is passed through unchecked. Check it with [Enum].IsDefined first if the value
''' comes from input.
''' </summary>
<DispId(1667457395)> _
Sub [Changecase](<[In]> ByVal [Using] As idChangecaseMode)
''' <summary>
''' To is required and Reference is optional, so Move(x) sends Reflection.Missing for Reference. The
''' result is typed Text rather than InsertionPoint.
''' </summary>
<DispId(1836021349)> _
Function [Move](<[In]> ByVal [To] As idLocationOptions, <[In], [Optional]> ByVal [Reference] As Object) As Text
''' <summary>
''' Omitting the argument sends idOverrideType.idAll; pass another member explicitly to send a
''' different value.
''' </summary>
<DispId(1129281138)> _
Sub [ClearOverrides](<[In]> Optional ByVal [OverridesToClear] As idOverrideType = idOverrideType.[idAll])
<DispId(1382247792)> _
Sub [Recompose]()
''' <summary>
''' FileName is sent as a plain string with no check on this side. The result is typed Object, so
''' test it with TypeOf ... Is before casting it to a specific interface.
''' </summary>
<DispId(1886151011)> _
Function [Place](<[In]> ByVal [FileName] As String, <[In]> Optional ByVal [ShowingOptions] As Boolean = False) As Object
<DispId(1131836494)> _
Function [ConvertToNote]() As Note
''' <summary>
''' ShowingOptions is made optional through the [Optional] and DefaultParameterValue(False)
''' attributes instead of the Optional keyword. Using is an Object sent as Reflection.Missing when
''' omitted, and Format and To are required. Because Format is an Object, a wrong kind of value
''' fails only at run time.
''' </summary>
<DispId(1702391924)> _
Sub [Export](<[In]> ByVal [Format] As Object, <[In]> ByVal [To] As String, <[In], [Optional], DefaultParameterValue(False)> ByVal [ShowingOptions] As Boolean, <[In], [Optional]> ByVal [Using] As Object)
<DispId(1651852116)> _
Sub [ConvertBulletsAndNumberingToText]()
''' <summary>
''' Of the ten parameters, all but BulletAlignment are Object, so named arguments are the practical
''' way to set a few of them. For example, ApplyBullets(BulletChar:=c, ListLeftIndent:=12) sends
''' Reflection.Missing for seven of the other eight and idHangingList for BulletAlignment.
''' </summary>
<DispId(1651851586)> _
Sub [ApplyBullets](<[In], [Optional]> ByVal [BulletChar] As Object, <[In], [Optional]> ByVal [BulletType] As Object, <[In], [Optional]> ByVal [BulletFont] As Object, <[In], [Optional]> ByVal [BulletFontStyle] As Object, <[In], [Optional]> ByVal [BulletSize] As Object, <[In], [Optional]> ByVal [BulletColor] As Object, <[In], [Optional], DefaultParameterValue(idListAlignment.[idHangingList])> ByVal [BulletAlignment] As idListAlignment, <[In], [Optional]> ByVal [ListLeftIndent] As Object, <[In], [Optional]> ByVal [ListFirstLineIndent] As Object, <[In], [Optional]> ByVal [ListFirstTabPosition] As Object)
''' <summary>
''' Same pattern as ApplyBullets, with eleven parameters. NumberAlignment is the only non-Object one
''' and defaults to idHangingList. StartingValue is an Object, so an Integer passed to it is boxed
''' and only the application checks its range.
''' </summary>
<DispId(1651851598)> _
Sub [ApplyNumbers](<[In], [Optional]> ByVal [NumberingStyle] As Object, <[In], [Optional]> ByVal [NumberingSeparator] As Object, <[In], [Optional]> ByVal [StartingValue] As Object, <[In], [Optional]> ByVal [NumberFont] As Object, <[In], [Optional]> ByVal [NumberFontStyle] As Object, <[In], [Optional]> ByVal [NumberSize] As Object, <[In], [Optional]> ByVal [NumberColor] As Object, <[In], [Optional], DefaultParameterValue(idListAlignment.[idHangingList])> ByVal [NumberAlignment] As idListAlignment, <[In], [Optional]> ByVal [ListLeftIndent] As Object, <[In], [Optional]> ByVal [ListFirstLineIndent] As Object, <[In], [Optional]> ByVal [ListFirstTabPosition] As Object)
<DispId(1651855938)> _
Sub [RemoveBulletsAndNumbers]()
''' <summary>
''' Omitting ExistingSelection sends idReplaceWith; pass another idSelectionOptions member to send a
''' different value.
''' </summary>
<DispId(1936026740)> _
Sub [Select](<[In]> Optional ByVal [ExistingSelection] As idSelectionOptions = idSelectionOptions.[idReplaceWith])
''' <summary>
''' Read-only members like this one have only a getter, so assigning to them is a compile error.
''' Each read is a separate dispatch call to the application.
''' </summary>
<DispId(1651401315)> _
ReadOnly Property [BulletChar]() As Bullet
''' <summary>
''' Returns the generic Objects collection, so test each element with TypeOf before casting it to
''' XMLElement or any other interface.
''' </summary>
<DispId(1482780275)> _
ReadOnly Property [AssociatedXMLElements]() As Objects
''' <summary>
''' Length and Index are read-only Integer getters. Each read asks the application for the value at
''' that moment, so read them again after edits rather than reusing an earlier result.
''' </summary>
<DispId(1818586727)> _
ReadOnly Property [Length]() As Integer
<DispId(1885955192)> _
ReadOnly Property [Index]() As Integer
<DispId(1937011312)> _
ReadOnly Property [ParentStory]() As Story
''' <summary>
''' Unlike ParentStory, this getter is typed Object rather than a collection interface, so
''' type-check the result before casting or iterating it.
''' </summary>
<DispId(1884584019)> _
ReadOnly Property [ParentTextFrames]() As Object
''' <summary>
''' The indent and spacing properties here are typed Object in both directions. Reads must be
''' type-checked before use, and a write of the wrong type compiles but fails only at run time when
''' the application rejects it.
''' </summary>
<DispId(1768842860)> _
Property [FirstLineIndent]() As Object
<DispId(1768841836)> _
Property [LeftIndent]() As Object
<DispId(1768841842)> _
Property [RightIndent]() As Object
<DispId(1936745061)> _
Property [SpaceBefore]() As Object
<DispId(1936744806)> _
Property [SpaceAfter]() As Object
<DispId(1650551905)> _
Property [BalanceRaggedLines]() As Object
''' <summary>
''' For enum-typed properties the setter passes the underlying integer. An out-of-range value cast
''' to idJustification is not checked on the .NET side.
''' </summary>
<DispId(1885432942)> _
Property [Justification]() As idJustification
<DispId(1885432947)> _
Property [SingleWordJustification]() As idSingleWordJustification
''' <summary>
''' AutoLeading is a Double, while Leading further down is an Object, so the two need different
''' handling when read.
''' </summary>
<DispId(1634493793)> _
Property [AutoLeading]() As Double
''' <summary>
''' For Short properties, converting an Integer such as 40000 with CShort throws OverflowException
''' before any dispatch call is made. Values from -32768 to 32767 go through.
''' </summary>
<DispId(1684237417)> _
Property [DropCapLines]() As Short
<DispId(1684235105)> _
Property [DropCapCharacters]() As Short
<DispId(1801810028)> _
Property [KeepLinesTogether]() As Boolean
<DispId(1801810036)> _
Property [KeepAllLinesTogether]() As Boolean
<DispId(1802989176)> _
Property [KeepWithNext]() As Short
<DispId(1801875052)> _
Property [KeepFirstLines]() As Short
<DispId(1802268268)> _
Property [KeepLastLines]() As Short
<DispId(1885495920)> _
Property [StartParagraph]() As idStartParagraph
''' <summary>
''' Composer is a plain String, sent as given with no validation on this side.
''' </summary>
<DispId(1886675813)> _
Property [Composer]() As String
''' <summary>
''' Minimum, Maximum and Desired values for word spacing, letter spacing and glyph scaling are
''' separate properties. Each assignment is its own dispatch call, and nothing here orders or groups
''' them, so any rule tying the three together is enforced, if at all, by the application at each
''' call.
''' </summary>
<DispId(2004053353)> _
Property [MinimumWordSpacing]() As Double
<DispId(2004053345)> _
Property [MaximumWordSpacing]() As Double
<DispId(2004051045)> _
Property [DesiredWordSpacing]() As Double
<DispId(1819503977)> _
Property [MinimumLetterSpacing]() As Double
<DispId(1819503969)> _
Property [MaximumLetterSpacing]() As Double
<DispId(1819501669)> _
Property [DesiredLetterSpacing]() As Double
<DispId(1735617897)> _
Property [MinimumGlyphScaling]() As Double
<DispId(1735617889)> _
Property [MaximumGlyphScaling]() As Double
<DispId(1735615589)> _
Property [DesiredGlyphScaling]() As Double
''' <summary>
''' The rule-above settings mix Boolean, Double, enum and Object types. Offsets, indents, colors and
''' the type are Object, so each of those needs a type check on read.
''' </summary>
<DispId(1886544242)> _
Property [RuleAbove]() As Boolean
<DispId(1886544239)> _
Property [RuleAboveOverprint]() As Boolean
<DispId(1886544243)> _
Property [RuleAboveLineWeight]() As Double
<DispId(1886544244)> _
Property [RuleAboveTint]() As Double
<DispId(1885433702)> _
Property [RuleAboveOffset]() As Object
<DispId(1886544236)> _
Property [RuleAboveLeftIndent]() As Object
<DispId(1885432178)> _
Property [RuleAboveRightIndent]() As Object
<DispId(1918990180)> _
Property [RuleAboveWidth]() As idRuleWidth
<DispId(1919705443)> _
Property [RuleAboveColor]() As Object
<DispId(1918986083)> _
Property [RuleAboveGapColor]() As Object
<DispId(1918986100)> _
Property [RuleAboveGapTint]() As Double
<DispId(1918986095)> _
Property [RuleAboveGapOverprint]() As Boolean
<DispId(1885434992)> _
Property [RuleAboveType]() As Object
''' <summary>
''' Mirrors the rule-above block. The capital P in RuleBelowOverPrint and RuleBelowGapOverPrint does
''' not affect binding, which goes by DispId, and VB callers are case-insensitive anyway, but C#
''' callers must use the casing as declared.
''' </summary>
<DispId(1886544498)> _
Property [RuleBelow]() As Boolean
<DispId(1886544495)> _
Property [RuleBelowOverPrint]() As Boolean
<DispId(1886544499)> _
Property [RuleBelowLineWeight]() As Double
<DispId(1886544500)> _
Property [RuleBelowTint]() As Double
<DispId(1885499248)> _
Property [RuleBelowOffset]() As Object
<DispId(1886544492)> _
Property [RuleBelowLeftIndent]() As Object
<DispId(1885497714)> _
Property [RuleBelowRightIndent]() As Object
<DispId(1919055716)> _
Property [RuleBelowWidth]() As idRuleWidth
<DispId(1919705699)> _
Property [RuleBelowColor]() As Object
<DispId(1919051619)> _
Property [RuleBelowGapColor]() As Object
<DispId(1919051636)> _
Property [RuleBelowGapTint]() As Double
<DispId(1919051631)> _
Property [RuleBelowGapOverPrint]() As Boolean
<DispId(1885500528)> _
Property [RuleBelowType]() As Object
''' <summary>
''' The numeric hyphenation limits below are Short and follow the same overflow rule when converted
''' from Integer.
''' </summary>
<DispId(1752789091)> _
Property [HyphenateCapitalizedWords]() As Boolean
<DispId(1752789096)> _
Property [Hyphenation]() As Boolean
<DispId(1835622758)> _
Property [HyphenateBeforeLast]() As Short
<DispId(1835623013)> _
Property [HyphenateAfterFirst]() As Short
<DispId(1937207154)> _
Property [HyphenateWordsLongerThan]() As Short
<DispId(1752789100)> _
Property [HyphenateLadderLimit]() As Short
''' <summary>
''' HyphenationZone is an Object, unlike the Short limits around it.
''' </summary>
<DispId(1752791663)> _
Property [HyphenationZone]() As Object
<DispId(1752789111)> _
Property [HyphenWeight]() As Short
<DispId(1684239220)> _
Property [DropCapStyle]() As Object
''' <summary>
''' Ascent, Descent, Baseline and HorizontalOffset are read-only Objects. Check the returned type,
''' for example TypeOf v Is Double, before converting with CDbl.
''' </summary>
<DispId(1883337571)> _
ReadOnly Property [Ascent]() As Object
<DispId(1883534196)> _
ReadOnly Property [Descent]() As Object
<DispId(1883398515)> _
ReadOnly Property [Baseline]() As Object
<DispId(1883787110)> _
ReadOnly Property [HorizontalOffset]() As Object
''' <summary>
''' Contents is typed Object in both directions, so check the read value's type before treating it
''' as a String.
''' </summary>
<DispId(1885564532)> _
Property [Contents]() As Object
''' <summary>
''' The applied style properties accept any Object on write, so a style reference, a name or
''' anything else compiles, and only the application accepts or rejects it.
''' </summary>
<DispId(1886548852)> _
Property [AppliedParagraphStyle]() As Object
<DispId(1668445044)> _
Property [AppliedCharacterStyle]() As Object
<DispId(1885432677)> _
Property [KerningValue]() As Double
''' <summary>
''' AppliedFont is an Object while FontStyle is a String, so the two can't be assigned the same way.
''' </summary>
<DispId(1718578804)> _
Property [AppliedFont]() As Object
<DispId(1886676595)> _
Property [FontStyle]() As String
''' <summary>
''' PointSize is an Object, while KerningValue and Tracking nearby are Double.
''' </summary>
<DispId(1886679930)> _
Property [PointSize]() As Object
<DispId(1937402980)> _
Property [Leading]() As Object
<DispId(1885432685)> _
Property [KerningMethod]() As String
<DispId(1953653099)> _
Property [Tracking]() As Double
<DispId(1667330157)> _
Property [Capitalization]() As idCapitalization
<DispId(1886352237)> _
Property [Position]() As idPosition
<DispId(1970168946)> _
Property [Underline]() As Boolean
<DispId(1937011307)> _
Property [StrikeThru]() As Boolean
<DispId(1818847092)> _
Property [Ligatures]() As Boolean
<DispId(1852793451)> _
Property [NoBreak]() As Boolean
<DispId(1885895283)> _
Property [HorizontalScale]() As Double
<DispId(1886811251)> _
Property [VerticalScale]() As Double
<DispId(1651730534)> _
Property [BaselineShift]() As Object
<DispId(1886612343)> _
Property [Skew]() As Double
<DispId(1718185076)> _
Property [FillTint]() As Double
<DispId(1818848884)> _
Property [StrokeTint]() As Double
<DispId(1819178868)> _
Property [StrokeWeight]() As Object
<DispId(1936684656)> _
Property [OverprintStroke]() As Boolean
<DispId(1870033010)> _
Property [OverprintFill]() As Boolean
''' <summary>
''' OTFFigureStyle is an enum, and the OTF properties after it are Boolean flags, each set by its
''' own dispatch call.
''' </summary>
<DispId(1332114292)> _
Property [OTFFigureStyle]() As idOTFFigureStyle
<DispId(1330933618)> _
Property [OTFOrdinal]() As Boolean
<DispId(1330931314)> _
Property [OTFFraction]() As Boolean
<DispId(1330930796)> _
Property [OTFDiscretionaryLigature]() As Boolean
<DispId(1330934889)> _
Property [OTFTitling]() As Boolean
<DispId(1330930529)> _
Property [OTFContextualAlternate]() As Boolean
<DispId(1330934647)> _
Property [OTFSwash]() As Boolean
<DispId(1970037615)> _
Property [UnderlineColor]() As Object
<DispId(1970038627)> _
Property [UnderlineGapColor]() As Object
<DispId(1970041972)> _
Property [UnderlineTint]() As Double
<DispId(1970038644)> _
Property [UnderlineGapTint]() As Double
<DispId(1970040688)> _
Property [UnderlineOverprint]() As Boolean
<DispId(1970300783)> _
Property [UnderlineGapOverprint]() As Boolean
<DispId(1970041968)> _
Property [UnderlineType]() As Object
<DispId(1970040691)> _
Property [UnderlineOffset]() As Object
<DispId(1970042740)> _
Property [UnderlineWeight]() As Object
<DispId(1937007471)> _
Property [StrikeThroughColor]() As Object
<DispId(1937008483)> _
Property [StrikeThroughGapColor]() As Object
<DispId(1937011828)> _
Property [StrikeThroughTint]() As Double
<DispId(1937008500)> _
Property [StrikeThroughGapTint]() As Double
<DispId(1400141424)> _
Property [StrikeThroughOverprint]() As Boolean
<DispId(1937008495)> _
Property [StrikeThroughGapOverprint]() As Boolean
<DispId(1937011824)> _
Property [StrikeThroughType]() As Object
<DispId(1937010547)> _
Property [StrikeThroughOffset]() As Object
<DispId(1937012596)> _
Property [StrikeThroughWeight]() As Object
<DispId(1718379372)> _
Property [FillColor]() As Object
<DispId(1819173740)> _
Property [StrokeColor]() As Object
<DispId(1886154343)> _
Property [AppliedLanguage]() As Object
<DispId(1768844402)> _
Property [LastLineIndent]() As Object
<DispId(1752788087)> _
Property [HyphenateLastWord]() As Boolean
<DispId(1330936434)> _
Property [OTFSlashedZero]() As Boolean
<DispId(1330931817)> _
Property [OTFHistorical]() As Boolean
''' <summary>
''' OTFStylisticSets is an Integer rather than a Boolean like the other OTF properties.
''' </summary>
<DispId(1330934643)> _
Property [OTFStylisticSets]() As Integer
''' <summary>
''' Gradient lengths and angles are Doubles, but the two start properties further down are Objects
''' and need a type check on read.
''' </summary>
<DispId(1885824620)> _
Property [GradientFillLength]() As Double
<DispId(1885824609)> _
Property [GradientFillAngle]() As Double
<DispId(1885827948)> _
Property [GradientStrokeLength]() As Double
<DispId(1885827937)> _
Property [GradientStrokeAngle]() As Double
<DispId(1885827956)> _
Property [GradientFillStart]() As Object
<DispId(1885827955)> _
Property [GradientStrokeStart]() As Object
''' <summary>
''' AllPageItems and AllGraphics return the generic Objects collection, so each element must be
''' type-checked before casting.
''' </summary>
<DispId(1632659305)> _
ReadOnly Property [AllPageItems]() As Objects
<DispId(1632072294)> _
ReadOnly Property [AllGraphics]() As Objects
<DispId(1785685612)> _
Property [OpenTypeFeatures]() As Object
<DispId(1784897900)> _
Property [CharacterAlignment]() As idCharacterAlignment
''' <summary>
''' From here through RubyAutoTcyAutoScale the same typing rules hold: Double and Short values are
''' converted on the .NET side, enums pass their underlying integer unchecked, and the Object-typed
''' ones leave every check to the application.
''' </summary>
<DispId(1953723757)> _
Property [Tsume]() As Double
<DispId(1785553523)> _
Property [LeadingAki]() As Double
<DispId(1785553267)> _
Property [TrailingAki]() As Double
<DispId(1668444020)> _
Property [CharacterRotation]() As Double
<DispId(1785358692)> _
Property [Jidori]() As Short
<DispId(1785948272)> _
Property [ShataiMagnification]() As Double
<DispId(1785948257)> _
Property [ShataiDegreeAngle]() As Double
<DispId(1785948274)> _
Property [ShataiAdjustRotation]() As Boolean
<DispId(1785948276)> _
Property [ShataiAdjustTsume]() As Boolean
<DispId(1786012537)> _
Property [Tatechuyoko]() As Boolean
<DispId(1786012024)> _
Property [TatechuyokoXOffset]() As Double
<DispId(1786012025)> _
Property [TatechuyokoYOffset]() As Double
<DispId(1785423459)> _
Property [KentenFillColor]() As Object
<DispId(1785426787)> _
Property [KentenStrokeColor]() As Object
<DispId(1785427054)> _
Property [KentenTint]() As Double
<DispId(1785426804)> _
Property [KentenStrokeTint]() As Double
<DispId(1785427828)> _
Property [KentenWeight]() As Double
''' <summary>
''' idAdornmentOverprint is shared by the Kenten and Ruby overprint properties, so the same member
''' values apply to both.
''' </summary>
<DispId(1785425766)> _
Property [KentenOverprintFill]() As idAdornmentOverprint
<DispId(1785425779)> _
Property [KentenOverprintStroke]() As idAdornmentOverprint
<DispId(1785427056)> _
Property [KentenKind]() As idKentenCharacter
<DispId(1785426028)> _
Property [KentenPlacement]() As Double
<DispId(1785422188)> _
Property [KentenAlignment]() As idKentenAlignment
''' <summary>
''' idRubyKentenPosition is shared by KentenPosition and RubyPosition.
''' </summary>
<DispId(1785425970)> _
Property [KentenPosition]() As idRubyKentenPosition
<DispId(1785423470)> _
Property [KentenFont]() As Object
<DispId(1785423475)> _
Property [KentenFontStyle]() As Object
<DispId(1785423482)> _
Property [KentenFontSize]() As Double
<DispId(1785422701)> _
Property [KentenXScale]() As Double
<DispId(1785426036)> _
Property [KentenYScale]() As Double
<DispId(1785422691)> _
Property [KentenCustomCharacter]() As String
<DispId(1785947508)> _
Property [KentenCharacterSet]() As idKentenCharacterSet
''' <summary>
''' RubyFill and RubyStroke are Objects while RubyTint is a Double, so only the tint is checked for
''' type by the compiler.
''' </summary>
<DispId(1785882220)> _
Property [RubyFill]() As Object
<DispId(1785885547)> _
Property [RubyStroke]() As Object
<DispId(1785885801)> _
Property [RubyTint]() As Double
<DispId(1785886580)> _
Property [RubyWeight]() As Double
<DispId(1785884518)> _
Property [RubyOverprintFill]() As idAdornmentOverprint
<DispId(1785884531)> _
Property [RubyOverprintStroke]() As idAdornmentOverprint
<DispId(1785885556)> _
Property [RubyStrokeTint]() As Double
<DispId(1785882222)> _
Property [RubyFont]() As Object
<DispId(1785882228)> _
Property [RubyFontStyle]() As Object
<DispId(1785882227)> _
Property [RubyFontSize]() As Double
<DispId(1785754223)> _
Property [RubyOpenTypePro]() As Boolean
<DispId(1785886564)> _
Property [RubyXScale]() As Double
<DispId(1785884788)> _
Property [RubyYScale]() As Double
<DispId(1785885808)> _
Property [RubyType]() As idRubyTypes
<DispId(1785880940)> _
Property [RubyAlignment]() As idRubyAlignments
<DispId(1785884794)> _
Property [RubyPosition]() As idRubyKentenPosition
<DispId(1785886831)> _
Property [RubyXOffset]() As Double
<DispId(1785887087)> _
Property [RubyYOffset]() As Double
<DispId(1785885552)> _
Property [RubyParentSpacing]() As idRubyParentSpacing
<DispId(1785880929)> _
Property [RubyAutoAlign]() As Boolean
<DispId(1785884534)> _
Property [RubyOverhang]() As Boolean
<DispId(1785880947)> _
Property [RubyAutoScaling]() As Boolean
<DispId(1785885539)> _
Property [RubyParentScalingPercent]() As Double
<DispId(1785886305)> _
Property [RubyParentOverhangAmount]() As idRubyOverhang
''' <summary>
''' Warichu is a Boolean, while WarichuLines and the break counts below are Short and follow the
''' same overflow rule.
''' </summary>
<DispId(1786208626)> _
Property [Warichu]() As Boolean
<DispId(1786208627)> _
Property [WarichuSize]() As Double
<DispId(1786211433)> _
Property [WarichuLines]() As Short
<DispId(1786211443)> _
Property [WarichuLineSpacing]() As Double
<DispId(1786208620)> _
Property [WarichuAlignment]() As idWarichuAlignment
<DispId(1785553250)> _
Property [WarichuCharsAfterBreak]() As Short
<DispId(1785553506)> _
Property [WarichuCharsBeforeBreak]() As Short
<DispId(1885432948)> _
Property [OTFProportionalMetrics]() As Boolean
<DispId(1751871073)> _
Property [OTFHVKana]() As Boolean
<DispId(1769234796)> _
Property [OTFRomanItalics]() As Boolean
<DispId(1785949288)> _
Property [ScaleAffectsLineHeight]() As Boolean
<DispId(1785164404)> _
Property [CjkGridTracking]() As Boolean
<DispId(1785161325)> _
Property [GlyphForm]() As idAlternateGlyphForms
<DispId(1785882215)> _
Property [RubyFlag]() As Boolean
<DispId(1785885543)> _
Property [RubyString]() As String
<DispId(1785159985)> _
Property [GridAlignFirstLineOnly]() As Boolean
<DispId(1785160044)> _
Property [GridAlignment]() As idGridAlignment
<DispId(1785161593)> _
Property [GridGyoudori]() As Short
<DispId(1784771683)> _
Property [AutoTcy]() As Short
<DispId(1784771698)> _
Property [AutoTcyIncludeRoman]() As Boolean
''' <summary>
''' KinsokuSet and Mojikumi further down are Objects, so reads need a type check and wrong-typed
''' writes fail only at run time.
''' </summary>
<DispId(1785424238)> _
Property [KinsokuSet]() As Object
<DispId(1785424244)> _
Property [KinsokuType]() As idKinsokuType
<DispId(1785423988)> _
Property [KinsokuHangType]() As idKinsokuHangTypes
<DispId(1784834921)> _
Property [BunriKinshi]() As Boolean
<DispId(1785556842)> _
Property [Mojikumi]() As Object
<DispId(1785881966)> _
Property [Rensuuji]() As Boolean
<DispId(1785884465)> _
Property [RotateSingleByteCharacters]() As Boolean
<DispId(1248617828)> _
Property [LeadingModel]() As idLeadingModel
<DispId(1785885796)> _
Property [RubyAutoTcyDigits]() As Short
<DispId(1785885810)> _
Property [RubyAutoTcyIncludeRoman]() As Boolean
<DispId(1785885811)> _
Property [RubyAutoTcyAutoScale]() As Boolean
<DispId(1785751396)> _
Property [ParagraphGyoudori]() As Boolean
<DispId(1852663406)> _
Property [NumberingFont]() As Object
<DispId(1852663412)> _
Property [NumberingFontStyle]() As Object
''' <summary>
''' The list type is an enum and NumberStartAt is an Integer. NumberingStyle and the size and color
''' properties are Objects.
''' </summary>
<DispId(1651403892)> _
Property [BulletsAndNumberingListType]() As idListType
<DispId(1651404403)> _
Property [NumberingStyle]() As Object
<DispId(1651402355)> _
Property [BulletsAndNumberingSize]() As Object
<DispId(1651401580)> _
Property [BulletsAndNumberingColor]() As Object
<DispId(1651405665)> _
Property [NumberStartAt]() As Integer
''' <summary>
''' NumberSeparator is a Short here, while ApplyNumbers takes NumberingSeparator as an Object, so
''' the same setting has different types on the two paths.
''' </summary>
<DispId(1651405680)> _
Property [NumberSeparator]() As Short
''' <summary>
''' Parent is typed Object, so test it with TypeOf before casting.
''' </summary>
<DispId(1885434469)> _
ReadOnly Property [Parent]() As Object
''' <summary>
''' Each collection getter from here on is a separate dispatch call. Store the result in a local
''' before looping rather than reading the property on every iteration.
''' </summary>
<DispId(1954051187)> _
ReadOnly Property [Texts]() As Texts
<DispId(1667789427)> _
ReadOnly Property [Characters]() As Characters
<DispId(2003985523)> _
ReadOnly Property [Words]() As Words
<DispId(1953263219)> _
ReadOnly Property [Lines]() As Lines
<DispId(1668246643)> _
ReadOnly Property [TextColumns]() As TextColumns
<DispId(1885434483)> _
ReadOnly Property [Paragraphs]() As Paragraphs
<DispId(1768845427)> _
ReadOnly Property [InsertionPoints]() As InsertionPoints
<DispId(1953722995)> _
ReadOnly Property [TextStyleRanges]() As TextStyleRanges
<DispId(1919513459)> _
ReadOnly Property [NestedStyles]() As NestedStyles
<DispId(1953722483)> _
ReadOnly Property [TabStops]() As TabStops
<DispId(1179542322)> _
ReadOnly Property [Footnotes]() As Footnotes
<DispId(1415736435)> _
ReadOnly Property [Tables]() As Tables
<DispId(1315927155)> _
ReadOnly Property [Notes]() As Notes
''' <summary>
''' PageItems returns the general collection, while the typed collections that follow each return a
''' narrower interface.
''' </summary>
<DispId(1885959283)> _
ReadOnly Property [PageItems]() As PageItems
<DispId(1870031987)> _
ReadOnly Property [Ovals]() As Ovals
<DispId(1919247219)> _
ReadOnly Property [Rectangles]() As Rectangles
<DispId(1818848883)> _
ReadOnly Property [GraphicLines]() As GraphicLines
<DispId(1954047603)> _
ReadOnly Property [TextFrames]() As TextFrames
<DispId(1885826675)> _
ReadOnly Property [Polygons]() As Polygons
<DispId(1735553139)> _
ReadOnly Property [Groups]() As Groups
<DispId(1181115507)> _
ReadOnly Property [FormFields]() As FormFields
''' <summary>
''' Buttons is the last member. Any member added to this interface needs the DispId the application
''' reports for it.
''' </summary>
<DispId(1349740659)> _
ReadOnly Property [Buttons]() As Buttons
End Interface
End Namespace
