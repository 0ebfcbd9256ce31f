' Declares the late-bound automation contract for a single table cell exposed by an external COM
' server, so .NET code can read and change its geometry, text, fills, strokes and diagonal lines.
' No code runs here: each call on a Cell reference is forwarded through IDispatch using the
' member's DispId, and the server does the work. Members such as Merge, Unmerge, Search, ParentRow
' and the collection properties return further interfaces from the same namespace, so callers can
' walk from a cell to its row, column, text ranges and page items. Option Strict Off lets callers
' assign numbers or strings to the many Object-typed properties without explicit conversions.
Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices
Namespace InDesign
''' <summary>
''' ComImport with InterfaceIsIDispatch means each member is invoked by its DispId rather than by a
''' vtable slot, so declaration order does not matter but every DispId must match the server's
''' numbering. DefaultMember("Name") pairs with the DispId 0 property below, so a cell used where a
''' default value is expected yields its Name.
''' </summary>
<Guid("2AEDEE08-3B9C-43A1-8D17-E51098755F02"), System.Reflection.DefaultMember("Name"), ComImport(), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)> _
Public Interface Cell
	''' <summary>
	''' Parameters marked Optional without a default are passed as Missing when omitted, which
	''' reaches the server as an absent argument rather than as Nothing. Bracketed names such as For
	''' escape Visual Basic keywords.
	''' </summary>
	<DispId(1181314660)> Function Search(<[Optional]()> ByVal [For] As Object, <[Optional]()> ByVal KanaSensitive As Object, <[Optional]()> ByVal WidthSensitive As Object, <[Optional]()> ByVal WholeWord As Object, <[Optional]()> ByVal CaseSensitive As Object, <[Optional]()> ByVal ReplacingWith As Object) As Objects
	''' <summary>
	''' Unlike Search, this optional parameter has a compile-time default, so omitting it sends True
	''' explicitly.
	''' </summary>
	<DispId(1668248948)> Function CreateOutlines(Optional ByVal DeleteOriginal As Boolean = True) As Objects
	<DispId(1382247792)> Sub Recompose()
	<DispId(1684368495)> Sub Delete()
	''' <summary>
	''' Returns the resulting Cell. With is typed Object, so which argument forms are accepted is
	''' decided by the server, not checked here.
	''' </summary>
	<DispId(1835364967)> Function Merge(<[Optional]()> ByVal [With] As Object) As Cell
	<DispId(1970106983)> Function Unmerge() As Objects
	''' <summary>
	''' The split direction uses idHorizontalOrVertical, the same enum that WritingDirection uses.
	''' </summary>
	<DispId(1399876724)> Sub Split(ByVal [Using] As idHorizontalOrVertical)
	''' <summary>
	''' InsertLabel and ExtractLabel pair on the same Key string: a value stored under a key is read
	''' back by passing that key again.
	''' </summary>
	<DispId(1768836194)> Sub InsertLabel(ByVal Key As String, ByVal Value As String)
	<DispId(1702382690)> Function ExtractLabel(ByVal Key As String) As String
	<DispId(1651852116)> Sub ConvertBulletsAndNumberingToText()
	''' <summary>
	''' Omitting the argument passes idReplaceWith, so a bare call replaces any existing selection
	''' instead of adding to it.
	''' </summary>
	<DispId(1936026740)> Sub [Select](Optional ByVal ExistingSelection As idSelectionOptions = idSelectionOptions.idReplaceWith)
	<DispId(1482782830)> ReadOnly Property AssociatedXMLElement() As XMLItem
	<DispId(1229201440)> ReadOnly Property Id() As Integer
	''' <summary>
	''' DispId 0 is the dispatch default-value member. Changing this DispId would break the
	''' DefaultMember behaviour declared on the interface.
	''' </summary>
	<DispId(0)> ReadOnly Property Name() As String
	<DispId(1885955192)> ReadOnly Property Index() As Integer
	<DispId(1381199982)> ReadOnly Property RowSpan() As Integer
	<DispId(1129541742)> ReadOnly Property ColumnSpan() As Integer
	<DispId(1331057222)> ReadOnly Property Overflows() As Boolean
	''' <summary>
	''' Height, Width, the insets and the stroke weights are typed Object rather than Double, so a
	''' getter returns a boxed value that the caller must convert. Under Option Strict Off, such
	''' assignments compile with implicit conversion.
	''' </summary>
	<DispId(1751607412)> Property Height() As Object
	<DispId(2003072872)> Property Width() As Object
	<DispId(1885564532)> Property Contents() As Object
	<DispId(1885824620)> Property GradientFillLength() As Double
	<DispId(1885824609)> Property GradientFillAngle() As Double
	<DispId(1885827956)> Property GradientFillStart() As Object
	<DispId(1316189268)> Property TopInset() As Object
	<DispId(1316189260)> Property LeftInset() As Object
	<DispId(1316189250)> Property BottomInset() As Object
	<DispId(1316189266)> Property RightInset() As Object
	<DispId(1718379372)> Property FillColor() As Object
	<DispId(1718185076)> Property FillTint() As Double
	<DispId(1870033010)> Property OverprintFill() As Boolean
	<DispId(1145853036)> Property TopLeftDiagonalLine() As Boolean
	<DispId(1145853042)> Property TopRightDiagonalLine() As Boolean
	<DispId(1145858402)> Property DiagonalLineInFront() As Boolean
	''' <summary>
	''' The diagonal line has the same eight stroke members as each edge group below. Its colour
	''' members are typed Swatch, unlike FillColor, which is Object.
	''' </summary>
	<DispId(1145860983)> Property DiagonalLineStrokeWeight() As Object
	<DispId(1145860985)> Property DiagonalLineStrokeType() As StrokeStyle
	<DispId(1145860963)> Property DiagonalLineStrokeColor() As Swatch
	<DispId(1145860980)> Property DiagonalLineStrokeTint() As Double
	<DispId(1145860975)> Property DiagonalLineStrokeOverprint() As Boolean
	<DispId(1145857891)> Property DiagonalLineStrokeGapColor() As Swatch
	<DispId(1145857908)> Property DiagonalLineStrokeGapTint() As Double
	<DispId(1145857903)> Property DiagonalLineStrokeGapOverprint() As Boolean
	<DispId(1131176771)> Property ClipContentToCell() As Boolean
	<DispId(1180856166)> Property FirstBaselineOffset() As idFirstBaseline
	<DispId(1447715180)> Property VerticalJustification() As idVerticalJustification
	<DispId(1347646316)> Property ParagraphSpacingLimit() As Object
	<DispId(1180856161)> Property MinimumFirstBaselineOffset() As Object
	<DispId(1801547367)> Property RotationAngle() As Double
	''' <summary>
	''' The left, top, right and bottom edges and the inner rows and inner columns each repeat the
	''' same eight-member set: weight, type, colour, tint, overprint, gap colour, gap tint and gap
	''' overprint. Together with the diagonal set, that makes seven parallel groups, so a type
	''' change made to a member in one group has a counterpart in each of the others.
	''' </summary>
	<DispId(1279421559)> Property LeftEdgeStrokeWeight() As Object
	<DispId(1279421555)> Property LeftEdgeStrokeType() As StrokeStyle
	<DispId(1279421539)> Property LeftEdgeStrokeColor() As Swatch
	<DispId(1279421556)> Property LeftEdgeStrokeTint() As Double
	<DispId(1279422320)> Property LeftEdgeStrokeOverprint() As Boolean
	<DispId(1279421543)> Property LeftEdgeStrokeGapColor() As Swatch
	<DispId(1279421537)> Property LeftEdgeStrokeGapTint() As Double
	<DispId(1279421552)> Property LeftEdgeStrokeGapOverprint() As Boolean
	<DispId(1413639287)> Property TopEdgeStrokeWeight() As Object
	<DispId(1413639283)> Property TopEdgeStrokeType() As StrokeStyle
	<DispId(1413639267)> Property TopEdgeStrokeColor() As Swatch
	<DispId(1413639284)> Property TopEdgeStrokeTint() As Double
	<DispId(1413640048)> Property TopEdgeStrokeOverprint() As Boolean
	<DispId(1413639271)> Property TopEdgeStrokeGapColor() As Swatch
	<DispId(1413639265)> Property TopEdgeStrokeGapTint() As Double
	<DispId(1413639280)> Property TopEdgeStrokeGapOverprint() As Boolean
	<DispId(1380084855)> Property RightEdgeStrokeWeight() As Object
	<DispId(1380084851)> Property RightEdgeStrokeType() As StrokeStyle
	<DispId(1380084835)> Property RightEdgeStrokeColor() As Swatch
	<DispId(1380084852)> Property RightEdgeStrokeTint() As Double
	<DispId(1380085616)> Property RightEdgeStrokeOverprint() As Boolean
	<DispId(1380084839)> Property RightEdgeStrokeGapColor() As Swatch
	<DispId(1380084833)> Property RightEdgeStrokeGapTint() As Double
	<DispId(1380084848)> Property RightEdgeStrokeGapOverprint() As Boolean
	<DispId(1111649399)> Property BottomEdgeStrokeWeight() As Object
	<DispId(1111649395)> Property BottomEdgeStrokeType() As StrokeStyle
	<DispId(1111649379)> Property BottomEdgeStrokeColor() As Swatch
	<DispId(1111649396)> Property BottomEdgeStrokeTint() As Double
	<DispId(1111650160)> Property BottomEdgeStrokeOverprint() As Boolean
	<DispId(1111649383)> Property BottomEdgeStrokeGapColor() As Swatch
	<DispId(1111649377)> Property BottomEdgeStrokeGapTint() As Double
	<DispId(1111649392)> Property BottomEdgeStrokeGapOverprint() As Boolean
	<DispId(1230138487)> Property InnerRowStrokeWeight() As Object
	<DispId(1230138483)> Property InnerRowStrokeType() As StrokeStyle
	<DispId(1230138467)> Property InnerRowStrokeColor() As Swatch
	<DispId(1230138484)> Property InnerRowStrokeTint() As Double
	<DispId(1230139248)> Property InnerRowStrokeOverprint() As Boolean
	<DispId(1230138471)> Property InnerRowStrokeGapColor() As Swatch
	<DispId(1230138465)> Property InnerRowStrokeGapTint() As Double
	<DispId(1230138480)> Property InnerRowStrokeGapOverprint() As Boolean
	<DispId(1229155447)> Property InnerColumnStrokeWeight() As Object
	<DispId(1229155443)> Property InnerColumnStrokeType() As StrokeStyle
	<DispId(1229155427)> Property InnerColumnStrokeColor() As Swatch
	<DispId(1229155444)> Property InnerColumnStrokeTint() As Double
	<DispId(1229156208)> Property InnerColumnStrokeOverprint() As Boolean
	<DispId(1229155431)> Property InnerColumnStrokeGapColor() As Swatch
	<DispId(1229155425)> Property InnerColumnStrokeGapTint() As Double
	<DispId(1229155440)> Property InnerColumnStrokeGapOverprint() As Boolean
	''' <summary>
	''' Row-level settings (minimum and maximum height, keep-with-next, start row, auto-grow and row
	''' type) are exposed directly on the cell, next to ParentRow and ParentColumn, which return the
	''' containing row and column.
	''' </summary>
	<DispId(1299081332)> Property MinimumHeight() As Object
	<DispId(1299736692)> Property MaximumHeight() As Object
	<DispId(1266118258)> Property KeepWithNextRow() As Boolean
	<DispId(1400140407)> Property StartRow() As idStartParagraph
	<DispId(1098205047)> Property AutoGrow() As Boolean
	<DispId(1383552112)> Property RowType() As idRowTypes
	<DispId(1347579767)> ReadOnly Property ParentRow() As Row
	<DispId(1346596716)> ReadOnly Property ParentColumn() As Column
	<DispId(1382445940)> Property WritingDirection() As idHorizontalOrVertical
	<DispId(1886675303)> Property Label() As String
	<DispId(1632659305)> ReadOnly Property AllPageItems() As Objects
	<DispId(1632072294)> ReadOnly Property AllGraphics() As Objects
	''' <summary>
	''' Parent is typed Object because its concrete interface is chosen by the server at run time,
	''' so callers must test or cast it before using it.
	''' </summary>
	<DispId(1885434469)> ReadOnly Property Parent() As Object
	''' <summary>
	''' These read-only collections expose the cell's text at several granularities, from whole
	''' texts down to characters and insertion points. Each returns a collection interface from the
	''' same namespace.
	''' </summary>
	<DispId(1954051187)> ReadOnly Property Texts() As Texts
	<DispId(1667789427)> ReadOnly Property Characters() As Characters
	<DispId(2003985523)> ReadOnly Property Words() As Words
	<DispId(1953263219)> ReadOnly Property Lines() As Lines
	<DispId(1668246643)> ReadOnly Property TextColumns() As TextColumns
	<DispId(1885434483)> ReadOnly Property Paragraphs() As Paragraphs
	<DispId(1768845427)> ReadOnly Property InsertionPoints() As InsertionPoints
	<DispId(1953722995)> ReadOnly Property TextStyleRanges() As TextStyleRanges
	<DispId(1415736435)> ReadOnly Property Tables() As Tables
	<DispId(1130720371)> ReadOnly Property Cells() As Cells
	<DispId(1416787827)> ReadOnly Property Rows() As Rows
	<DispId(1415801971)> ReadOnly Property Columns() As Columns
	''' <summary>
	''' The page-item collections list the objects placed inside the cell by kind. AllPageItems and
	''' AllGraphics are separate members from these collections.
	''' </summary>
	<DispId(1885959283)> ReadOnly Property PageItems() As PageItems
	<DispId(1870031987)> ReadOnly Property Ovals() As Ovals
	<DispId(1919247219)> ReadOnly Property Rectangles() As Rectangles
	<DispId(1818848883)> ReadOnly Property GraphicLines() As GraphicLines
	<DispId(1954047603)> ReadOnly Property TextFrames() As TextFrames
	<DispId(1885826675)> ReadOnly Property Polygons() As Polygons
	<DispId(1735553139)> ReadOnly Property Groups() As Groups
	<DispId(1181115507)> ReadOnly Property FormFields() As FormFields
	<DispId(1349740659)> ReadOnly Property Buttons() As Buttons
End Interface
End Namespace
