' Declares the late-bound dispatch contract through which .NET code works with a single character
' of text held by an external COM automation server. Nothing here is implemented in .NET: the
' runtime wraps the server object in a runtime-callable wrapper, and each method call or property
' access is sent through IDispatch::Invoke with the DispId written on that member. Values cross
' the boundary in three forms: as VARIANTs where marked Struct, as BSTR strings, and as interface
' pointers. Returned objects such as Objects, Text or Table are themselves wrappers whose members
' are reached the same way. Methods act on the character, formatting is read and written through
' properties, and the collection properties at the end lead on to related text and page items.
Imports System.Runtime.InteropServices

Namespace InDesign
	''' <summary>
	''' The Guid names the COM interface, and InterfaceIsIDispatch makes the runtime bind every
	''' member by DispId instead of by vtable slot. The order of the members below therefore has no
	''' effect on calls. Each DispId must equal the identifier the server publishes for that member,
	''' because a mismatched number makes the call go to whatever the server has under that number
	''' or fail. A failing HRESULT from the server surfaces in .NET as a COMException.
	''' </summary>
	<ComImport(), Guid("EE964064-06C6-11D2-AAC9-00C04FA349C7"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)> _
	Public Interface Character
		' Methods:
		<DispId(1181314660)> Function Search(<[In](), [Optional], MarshalAs(UnmanagedType.Struct)> [For] As Object, <[In](), [Optional], MarshalAs(UnmanagedType.Struct)> KanaSensitive As Object, <[In](), [Optional], MarshalAs(UnmanagedType.Struct)> WidthSensitive As Object, <[In](), [Optional], MarshalAs(UnmanagedType.Struct)> WholeWord As Object, <[In](), [Optional], MarshalAs(UnmanagedType.Struct)> CaseSensitive As Object, <[In](), [Optional], MarshalAs(UnmanagedType.Struct)> ReplacingWith As Object) As <MarshalAs(UnmanagedType.Interface)> Objects
		''' <summary>
		''' DeleteOriginal defaults to True when omitted. Visual Basic writes that default into each
		''' call site at compile time, so changing it here only affects callers that are rebuilt.
		''' The result arrives as an Objects interface wrapper.
		''' </summary>
		<DispId(1668248948)> Function CreateOutlines(<[In]()> Optional DeleteOriginal As Boolean = True) As <MarshalAs(UnmanagedType.Interface)> Objects
		''' <summary>
		''' [Using] is bracketed because Using is a Visual Basic keyword. The element is marshalled
		''' as a COM interface pointer, so it is normally a wrapper obtained from the same server.
		''' </summary>
		<DispId(1483565941)> Sub Markup(<[In](), MarshalAs(UnmanagedType.Interface)> [Using] As XMLElement)
		''' <summary>
		''' The call is sent to the server, but the .NET wrapper is not released by it. Any later
		''' member access through this reference still goes to the server, which decides how to
		''' answer.
		''' </summary>
		<DispId(1684368495)> Sub Delete()
		''' <summary>
		''' [Using] travels as a VARIANT, so the style argument is not type-checked in .NET and the
		''' server validates it. ClearingOverrides falls back to True when left out, fixed into
		''' callers at compile time like the other defaults here.
		''' </summary>
		<DispId(1095988345)> Sub ApplyStyle(<[In](), MarshalAs(UnmanagedType.Struct)> [Using] As Object, <[In]()> Optional ClearingOverrides As Boolean = True)
		''' <summary>
		''' When the two separators are not supplied, they are sent as missing VARIANT arguments,
		''' letting the server choose. NumberOfColumns has a compile-time default of 1. The new
		''' table comes back as a Table wrapper.
		''' </summary>
		<DispId(1416582242)> Function ConvertToTable(<[In](), [Optional], MarshalAs(UnmanagedType.Struct)> ColumnSeparator As Object, <[In](), [Optional], MarshalAs(UnmanagedType.Struct)> RowSeparator As Object, <[In]()> Optional NumberOfColumns As Integer = 1) As <MarshalAs(UnmanagedType.Interface)> Table
		''' <summary>
		''' The idChangecaseMode value crosses as its underlying integer, so only members of that
		''' enumeration carry a meaning the server is declared to understand.
		''' </summary>
		<DispId(1667457395)> Sub Changecase(<[In]()> [Using] As idChangecaseMode)
		''' <summary>
		''' The result is typed as Text, not Character, so code that continues working with the
		''' moved text must use that interface. Reference may be omitted and is then sent as a
		''' missing VARIANT.
		''' </summary>
		<DispId(1836021349)> Function Move(<[In]()> [To] As idLocationOptions, <[In](), [Optional], MarshalAs(UnmanagedType.Struct)> Reference As Object) As <MarshalAs(UnmanagedType.Interface)> Text
		''' <summary>
		''' A call with no argument passes idAll. Supplying another idOverrideType member narrows
		''' what the server is asked to clear.
		''' </summary>
		<DispId(1129281138)> Sub ClearOverrides(<[In]()> Optional OverridesToClear As idOverrideType = idOverrideType.idAll)
		''' <summary>
		''' Takes and returns nothing, so the only sign of failure is a COMException raised from the
		''' server's HRESULT.
		''' </summary>
		<DispId(1382247792)> Sub Recompose()
		''' <summary>
		''' FileName is marshalled as a BSTR. The result is an untyped VARIANT, so callers must test
		''' its runtime type before casting it to a specific wrapper interface.
		''' </summary>
		<DispId(1886151011)> Function Place(<[In](), MarshalAs(UnmanagedType.BStr)> FileName As String, <[In]()> Optional ShowingOptions As Boolean = False) As <MarshalAs(UnmanagedType.Struct)> Object
		''' <summary>
		''' The returned Note is a fresh wrapper over the server object, reached through its own
		''' interface.
		''' </summary>
		<DispId(1131836494)> Function ConvertToNote() As <MarshalAs(UnmanagedType.Interface)> Note
		''' <summary>
		''' ShowingOptions uses [Optional] with DefaultParameterValue(False), the attribute form of
		''' an Optional parameter defaulting to False. Format is a required VARIANT, while [Using]
		''' may be left out and is then sent as missing.
		''' </summary>
		<DispId(1702391924)> Sub Export(<[In](), MarshalAs(UnmanagedType.Struct)> Format As Object, <[In](), MarshalAs(UnmanagedType.BStr)> [To] As String, <[In](), [Optional], DefaultParameterValue(False)> ShowingOptions As Boolean, <[In](), [Optional], MarshalAs(UnmanagedType.Struct)> [Using] As Object)
		<DispId(1651852116)> Sub ConvertBulletsAndNumberingToText()
		''' <summary>
		''' Every argument is optional. BulletAlignment defaults to idHangingList through
		''' DefaultParameterValue, and the other nine VARIANT arguments are sent as missing when
		''' omitted. Setting only one of them, for example BulletColor, is easiest with a named
		''' argument such as BulletColor:=value.
		''' </summary>
		<DispId(1651851586)> Sub ApplyBullets(<[In](), [Optional], MarshalAs(UnmanagedType.Struct)> BulletChar As Object, <[In](), [Optional], MarshalAs(UnmanagedType.Struct)> BulletType As Object, <[In](), [Optional], MarshalAs(UnmanagedType.Struct)> BulletFont As Object, <[In](), [Optional], MarshalAs(UnmanagedType.Struct)> BulletFontStyle As Object, <[In](), [Optional], MarshalAs(UnmanagedType.Struct)> BulletSize As Object, <[In](), [Optional], MarshalAs(UnmanagedType.Struct)> BulletColor As Object, <[In](), [Optional], DefaultParameterValue(idListAlignment.idHangingList)> BulletAlignment As idListAlignment, <[In](), [Optional], MarshalAs(UnmanagedType.Struct)> ListLeftIndent As Object, <[In](), [Optional], MarshalAs(UnmanagedType.Struct)> ListFirstLineIndent As Object, <[In](), [Optional], MarshalAs(UnmanagedType.Struct)> ListFirstTabPosition As Object)
		''' <summary>
		''' Follows the same pattern as ApplyBullets, with eleven optional arguments.
		''' NumberAlignment defaults to idHangingList and the remaining ten VARIANTs go as missing
		''' when not given, so StartingValue can be set alone by name.
		''' </summary>
		<DispId(1651851598)> Sub ApplyNumbers(<[In](), [Optional], MarshalAs(UnmanagedType.Struct)> NumberingStyle As Object, <[In](), [Optional], MarshalAs(UnmanagedType.Struct)> NumberingSeparator As Object, <[In](), [Optional], MarshalAs(UnmanagedType.Struct)> StartingValue As Object, <[In](), [Optional], MarshalAs(UnmanagedType.Struct)> NumberFont As Object, <[In](), [Optional], MarshalAs(UnmanagedType.Struct)> NumberFontStyle As Object, <[In](), [Optional], MarshalAs(UnmanagedType.Struct)> NumberSize As Object, <[In](), [Optional], MarshalAs(UnmanagedType.Struct)> NumberColor As Object, <[In](), [Optional], DefaultParameterValue(idListAlignment.idHangingList)> NumberAlignment As idListAlignment, <[In](), [Optional], MarshalAs(UnmanagedType.Struct)> ListLeftIndent As Object, <[In](), [Optional], MarshalAs(UnmanagedType.Struct)> ListFirstLineIndent As Object, <[In](), [Optional], MarshalAs(UnmanagedType.Struct)> ListFirstTabPosition As Object)
		<DispId(1651855938)> Sub RemoveBulletsAndNumbers()
		''' <summary>
		''' Select is bracketed because it is a Visual Basic keyword. A bare call passes
		''' idReplaceWith, and other idSelectionOptions values are sent as their integer codes.
		''' </summary>
		<DispId(1936026740)> Sub [Select](<[In]()> Optional ExistingSelection As idSelectionOptions = idSelectionOptions.idReplaceWith)

		' Properties:
		<DispId(1651401315)> ReadOnly Property BulletChar As <MarshalAs(UnmanagedType.Interface)> Bullet
		''' <summary>
		''' ReadOnly properties map to a get-only dispatch call, so assigning to them is a
		''' compile-time error, not a server error.
		''' </summary>
		<DispId(1482780275)> ReadOnly Property AssociatedXMLElements As <MarshalAs(UnmanagedType.Interface)> Objects
		''' <summary>
		''' Length and Index are 32-bit Integers fetched from the server on every read. The wrapper
		''' does not cache them, so each read reflects the server's state at that moment.
		''' </summary>
		<DispId(1818586727)> ReadOnly Property Length As Integer
		<DispId(1885955192)> ReadOnly Property Index As Integer
		<DispId(1937011312)> ReadOnly Property ParentStory As <MarshalAs(UnmanagedType.Interface)> Story
		''' <summary>
		''' This property is a VARIANT rather than a typed collection, so its runtime type has to be
		''' checked before it is cast or enumerated.
		''' </summary>
		<DispId(1884584019)> ReadOnly Property ParentTextFrames As <MarshalAs(UnmanagedType.Struct)> Object
		''' <summary>
		''' This and the other Object-typed properties are VARIANTs in both directions. A read may
		''' return whatever type the server chooses, and a write sends any .NET value converted to a
		''' VARIANT, so range and type checks happen only in the server.
		''' </summary>
		<DispId(1768842860)> Property FirstLineIndent As <MarshalAs(UnmanagedType.Struct)> Object
		<DispId(1768841836)> Property LeftIndent As <MarshalAs(UnmanagedType.Struct)> Object
		<DispId(1768841842)> Property RightIndent As <MarshalAs(UnmanagedType.Struct)> Object
		<DispId(1936745061)> Property SpaceBefore As <MarshalAs(UnmanagedType.Struct)> Object
		<DispId(1936744806)> Property SpaceAfter As <MarshalAs(UnmanagedType.Struct)> Object
		<DispId(1650551905)> Property BalanceRaggedLines As <MarshalAs(UnmanagedType.Struct)> Object
		''' <summary>
		''' Enum-typed properties marshal as their integer value. Casting an undefined integer to
		''' idJustification still compiles and is sent unchanged, leaving the server as the only
		''' check.
		''' </summary>
		<DispId(1885432942)> Property Justification As idJustification
		<DispId(1885432947)> Property SingleWordJustification As idSingleWordJustification
		<DispId(1634493793)> Property AutoLeading As Double
		''' <summary>
		''' Short properties such as this one are 16-bit, with a range of -32768 to 32767.
		''' Converting a value like 40000 to Short fails in .NET before any dispatch call is made.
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
		''' String properties cross as BSTRs that the marshaller allocates and frees around each get
		''' or set.
		''' </summary>
		<DispId(1886675813)> Property Composer As <MarshalAs(UnmanagedType.BStr)> String
		''' <summary>
		''' The minimum, maximum and desired spacing values are separate properties, each written by
		''' its own dispatch call. The server sees every assignment on its own, not the three as one
		''' change.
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
		<DispId(1886544242)> Property RuleAbove As Boolean
		<DispId(1886544239)> Property RuleAboveOverprint As Boolean
		<DispId(1886544243)> Property RuleAboveLineWeight As Double
		<DispId(1886544244)> Property RuleAboveTint As Double
		''' <summary>
		''' The RuleAbove and RuleBelow groups match each other member for member, each member with
		''' its own DispId. Copying a rule setting from one to the other therefore takes a separate
		''' read and write per property.
		''' </summary>
		<DispId(1885433702)> Property RuleAboveOffset As <MarshalAs(UnmanagedType.Struct)> Object
		<DispId(1886544236)> Property RuleAboveLeftIndent As <MarshalAs(UnmanagedType.Struct)> Object
		<DispId(1885432178)> Property RuleAboveRightIndent As <MarshalAs(UnmanagedType.Struct)> Object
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
		<DispId(1752789091)> Property HyphenateCapitalizedWords As Boolean
		<DispId(1752789096)> Property Hyphenation As Boolean
		<DispId(1835622758)> Property HyphenateBeforeLast As Short
		<DispId(1835623013)> Property HyphenateAfterFirst As Short
		<DispId(1937207154)> Property HyphenateWordsLongerThan As Short
		<DispId(1752789100)> Property HyphenateLadderLimit As Short
		<DispId(1752791663)> Property HyphenationZone As <MarshalAs(UnmanagedType.Struct)> Object
		<DispId(1752789111)> Property HyphenWeight As Short
		''' <summary>
		''' Untyped like the style properties, so a read must be type-tested before use.
		''' </summary>
		<DispId(1684239220)> Property DropCapStyle As <MarshalAs(UnmanagedType.Struct)> Object
		''' <summary>
		''' Ascent, Descent, Baseline and HorizontalOffset are read-only VARIANTs. They can be
		''' inspected, but code that assigns them does not compile.
		''' </summary>
		<DispId(1883337571)> ReadOnly Property Ascent As <MarshalAs(UnmanagedType.Struct)> Object
		<DispId(1883534196)> ReadOnly Property Descent As <MarshalAs(UnmanagedType.Struct)> Object
		<DispId(1883398515)> ReadOnly Property Baseline As <MarshalAs(UnmanagedType.Struct)> Object
		<DispId(1883787110)> ReadOnly Property HorizontalOffset As <MarshalAs(UnmanagedType.Struct)> Object
		''' <summary>
		''' Contents is a VARIANT, so a read is not guaranteed to be a String. Test the runtime type
		''' instead of casting directly.
		''' </summary>
		<DispId(1885564532)> Property Contents As <MarshalAs(UnmanagedType.Struct)> Object
		''' <summary>
		''' Both applied-style properties are VARIANTs, matching the untyped [Using] argument of
		''' ApplyStyle.
		''' </summary>
		<DispId(1886548852)> Property AppliedParagraphStyle As <MarshalAs(UnmanagedType.Struct)> Object
		<DispId(1668445044)> Property AppliedCharacterStyle As <MarshalAs(UnmanagedType.Struct)> Object
		<DispId(1885432677)> Property KerningValue As Double
		''' <summary>
		''' AppliedFont is untyped, while FontStyle just below is a plain BSTR string, so the two
		''' are assigned with different kinds of value.
		''' </summary>
		<DispId(1718578804)> Property AppliedFont As <MarshalAs(UnmanagedType.Struct)> Object
		<DispId(1886676595)> Property FontStyle As <MarshalAs(UnmanagedType.BStr)> String
		''' <summary>
		''' PointSize and Leading are VARIANTs, whereas Tracking and KerningValue are Doubles that
		''' .NET converts before the call.
		''' </summary>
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
		''' <summary>
		''' Untyped, unlike the Double-valued Skew and scale properties beside it.
		''' </summary>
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
		''' A 32-bit Integer, unlike the Boolean OTF switches around it, so it holds a numeric value
		''' instead of an on/off flag.
		''' </summary>
		<DispId(1330934643)> Property OTFStylisticSets As Integer
		<DispId(1885824620)> Property GradientFillLength As Double
		<DispId(1885824609)> Property GradientFillAngle As Double
		<DispId(1885827948)> Property GradientStrokeLength As Double
		<DispId(1885827937)> Property GradientStrokeAngle As Double
		''' <summary>
		''' The gradient start properties are VARIANTs, while the lengths and angles above them are
		''' Doubles.
		''' </summary>
		<DispId(1885827956)> Property GradientFillStart As <MarshalAs(UnmanagedType.Struct)> Object
		<DispId(1885827955)> Property GradientStrokeStart As <MarshalAs(UnmanagedType.Struct)> Object
		<DispId(1632659305)> ReadOnly Property AllPageItems As <MarshalAs(UnmanagedType.Interface)> Objects
		<DispId(1632072294)> ReadOnly Property AllGraphics As <MarshalAs(UnmanagedType.Interface)> Objects
		''' <summary>
		''' Untyped, so any value the server accepts for this property must be supplied already in
		''' VARIANT-compatible form.
		''' </summary>
		<DispId(1785685612)> Property OpenTypeFeatures As <MarshalAs(UnmanagedType.Struct)> Object
		<DispId(1784897900)> Property CharacterAlignment As idCharacterAlignment
		<DispId(1953723757)> Property Tsume As Double
		<DispId(1785553523)> Property LeadingAki As Double
		<DispId(1785553267)> Property TrailingAki As Double
		<DispId(1668444020)> Property CharacterRotation As Double
		''' <summary>
		''' A 16-bit Short like the other count-style properties, with the same overflow limit in
		''' .NET.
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
		''' RubyString is a separate BSTR property from the Boolean RubyFlag, so each is set by its
		''' own call.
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
		''' <summary>
		''' Another enum crossing as an integer, checked only by the server.
		''' </summary>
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
		''' NumberStartAt is a 32-bit Integer while NumberSeparator is a 16-bit Short, so they have
		''' different overflow limits in .NET.
		''' </summary>
		<DispId(1651405665)> Property NumberStartAt As Integer
		<DispId(1651405680)> Property NumberSeparator As Short
		''' <summary>
		''' Parent is a VARIANT, so code must test what comes back before casting it to a particular
		''' wrapper.
		''' </summary>
		<DispId(1885434469)> ReadOnly Property Parent As <MarshalAs(UnmanagedType.Struct)> Object
		''' <summary>
		''' From here to the end, each property returns a typed collection interface. Each read is a
		''' new dispatch call that hands back a wrapper over the server's collection, and that COM
		''' reference lives until the wrapper is released by Marshal.ReleaseComObject or garbage
		''' collection.
		''' </summary>
		<DispId(1954051187)> ReadOnly Property Texts As <MarshalAs(UnmanagedType.Interface)> Texts
		''' <summary>
		''' Returns a Characters collection reached from this single character, handled through the
		''' same dispatch binding as the rest of the interface.
		''' </summary>
		<DispId(1667789427)> ReadOnly Property Characters As <MarshalAs(UnmanagedType.Interface)> Characters
		<DispId(2003985523)> ReadOnly Property Words As <MarshalAs(UnmanagedType.Interface)> Words
		<DispId(1953263219)> ReadOnly Property Lines As <MarshalAs(UnmanagedType.Interface)> Lines
		<DispId(1668246643)> ReadOnly Property TextColumns As <MarshalAs(UnmanagedType.Interface)> TextColumns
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
		''' The last collection accessor. Like the others it is bound purely by DispId, so appending
		''' new members needs only their server identifiers.
		''' </summary>
		<DispId(1349740659)> ReadOnly Property Buttons As <MarshalAs(UnmanagedType.Interface)> Buttons
	End Interface
End Namespace
