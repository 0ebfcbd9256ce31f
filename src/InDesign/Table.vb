' Declares the COM interop contract through which .NET code drives a table object owned by an
' external InDesign automation host; nothing here is implemented in .NET, and every member is a
' late-bound call the runtime forwards to the host. Callers obtain an instance from another host
' object (for example a collection or a parent story) and cast it to this interface. Each call
' then goes through IDispatch using the member's DispId, with arguments and results marshaled by
' the attributes on each parameter. Option Strict Off lets callers assign plain numbers or strings
' to the many Object-typed properties without explicit conversions.
Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

Namespace InDesign
''' <summary>
''' ComImport plus InterfaceIsIDispatch means the runtime never builds a vtable call: each member is
''' invoked by its DispId, so renaming or reordering members here is harmless, but changing a DispId
''' redirects the call to a different host member. The Guid is the interface identifier the runtime
''' queries for when a host object is cast to this type.
''' </summary>
<ComImport(), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), Guid("9CDC7984-8607-455F-818E-8BE6F828DEEC")> _
Public Interface Table
    ''' <summary>
    ''' An Interface-marshaled return comes back as a COM pointer that the runtime wraps in a
    ''' callable wrapper typed as XMLItem, so the caller works with it like any other interop
    ''' object.
    ''' </summary>
    <DispId(1482782830)> ReadOnly Property AssociatedXMLElement() As <MarshalAs(UnmanagedType.Interface)> XMLItem
    <DispId(1398042470)> ReadOnly Property StoryOffset() As Integer
    <DispId(1885955192)> ReadOnly Property Index() As Integer
    ''' <summary>
    ''' Every argument is an Object marshaled as a VARIANT, so the host receives whatever type the
    ''' caller supplies; the result is the Objects collection wrapper rather than a typed array.
    ''' </summary>
    <DispId(1181314660)> Function Search(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal [For] As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal KanaSensitive As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal WidthSensitive As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal WholeWord As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal CaseSensitive As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ReplacingWith As Object) As <MarshalAs(UnmanagedType.Interface)> Objects
    ''' <summary>
    ''' The default of True is stored in this interface's metadata and substituted by the calling
    ''' compiler, so a caller that omits the argument always sends True to the host.
    ''' </summary>
    <DispId(1668248948)> Function CreateOutlines(<[In]()> Optional ByVal DeleteOriginal As Boolean = True) As <MarshalAs(UnmanagedType.Interface)> Objects
    <DispId(1382247792)> Sub Recompose()
    <DispId(1684368495)> Sub Delete()
    ''' <summary>
    ''' Returns the host's collection wrapper rather than a typed list, so callers must cast each
    ''' item themselves.
    ''' </summary>
    <DispId(1970106983)> Function Unmerge() As <MarshalAs(UnmanagedType.Interface)> Objects
    ''' <summary>
    ''' Both separators are VARIANTs, so a caller can pass a string or another value the host
    ''' accepts; the result is wrapped as the Text interface.
    ''' </summary>
    <DispId(1416582264)> Function ConvertToText(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ColumnSeparator As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal RowSeparator As Object) As <MarshalAs(UnmanagedType.Interface)> Text
    ''' <summary>
    ''' Key and Value cross as BSTRs; ExtractLabel below reads back a value stored under the same
    ''' Key, so the two calls must use identical key strings.
    ''' </summary>
    <DispId(1768836194)> Sub InsertLabel(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal Key As String, <[In](), MarshalAs(UnmanagedType.BStr)> ByVal Value As String)
    ''' <summary>
    ''' The returned BSTR is converted into a managed String by the marshaler, and the native copy
    ''' is released during that conversion.
    ''' </summary>
    <DispId(1702382690)> Function ExtractLabel(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal Key As String) As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(1651852116)> Sub ConvertBulletsAndNumberingToText()
    ''' <summary>
    ''' When the argument is omitted, the caller's compiler inserts idReplaceWith from this
    ''' metadata.
    ''' </summary>
    <DispId(1936026740)> Sub [Select](<[In]()> Optional ByVal ExistingSelection As idSelectionOptions = idSelectionOptions.idReplaceWith)
    ''' <summary>
    ''' HeaderRowCount and FooterRowCount are plain Integers in both directions; BodyRowCount
    ''' further down completes the row split.
    ''' </summary>
    <DispId(1213350772)> Property HeaderRowCount() As Integer
    <DispId(1179796340)> Property FooterRowCount() As Integer
    ''' <summary>
    ''' Height and Width are VARIANTs rather than Doubles, so a caller may assign a number or a
    ''' string and reads back whatever VARIANT the host returns, which usually needs converting
    ''' before arithmetic.
    ''' </summary>
    <DispId(1751607412)> Property Height() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(2003072872)> Property Width() As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' Each outer edge (top, left, bottom, right) repeats the same eight properties in the same
    ''' order: weight as a VARIANT, stroke style, color swatch, tint and overprint, then gap color,
    ''' gap tint and gap overprint for the space between stroke lines.
    ''' </summary>
    <DispId(1413641079)> Property TopBorderStrokeWeight() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1413641075)> Property TopBorderStrokeType() As <MarshalAs(UnmanagedType.Interface)> StrokeStyle
    <DispId(1413641059)> Property TopBorderStrokeColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
    <DispId(1413641076)> Property TopBorderStrokeTint() As Double
    <DispId(1413641071)> Property TopBorderStrokeOverprint() As Boolean
    <DispId(1413637987)> Property TopBorderStrokeGapColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
    <DispId(1413638004)> Property TopBorderStrokeGapTint() As Double
    <DispId(1413637999)> Property TopBorderStrokeGapOverprint() As Boolean
    <DispId(1279423351)> Property LeftBorderStrokeWeight() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1279423347)> Property LeftBorderStrokeType() As <MarshalAs(UnmanagedType.Interface)> StrokeStyle
    <DispId(1279423331)> Property LeftBorderStrokeColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
    <DispId(1279423348)> Property LeftBorderStrokeTint() As Double
    <DispId(1279423343)> Property LeftBorderStrokeOverprint() As Boolean
    <DispId(1279420259)> Property LeftBorderStrokeGapColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
    <DispId(1279420276)> Property LeftBorderStrokeGapTint() As Double
    <DispId(1279420271)> Property LeftBorderStrokeGapOverprint() As Boolean
    <DispId(1111651191)> Property BottomBorderStrokeWeight() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1111651187)> Property BottomBorderStrokeType() As <MarshalAs(UnmanagedType.Interface)> StrokeStyle
    <DispId(1111651171)> Property BottomBorderStrokeColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
    <DispId(1111651188)> Property BottomBorderStrokeTint() As Double
    <DispId(1111651183)> Property BottomBorderStrokeOverprint() As Boolean
    <DispId(1111648099)> Property BottomBorderStrokeGapColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
    <DispId(1111648116)> Property BottomBorderStrokeGapTint() As Double
    <DispId(1111648111)> Property BottomBorderStrokeGapOverprint() As Boolean
    <DispId(1380086647)> Property RightBorderStrokeWeight() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1380086643)> Property RightBorderStrokeType() As <MarshalAs(UnmanagedType.Interface)> StrokeStyle
    <DispId(1380086627)> Property RightBorderStrokeColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
    <DispId(1380086644)> Property RightBorderStrokeTint() As Double
    <DispId(1380086639)> Property RightBorderStrokeOverprint() As Boolean
    <DispId(1380082019)> Property RightBorderStrokeGapColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
    <DispId(1380082036)> Property RightBorderStrokeGapTint() As Double
    <DispId(1380082031)> Property RightBorderStrokeGapOverprint() As Boolean
    ''' <summary>
    ''' SpaceBefore and SpaceAfter follow the same VARIANT convention as Height and Width.
    ''' </summary>
    <DispId(1936745061)> Property SpaceBefore() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1936744806)> Property SpaceAfter() As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' The alternating row stroke settings come as a block: skip counts for the first and last
    ''' rows, then two matching groups (Start and End), each with a count, color, weight, type,
    ''' tint, overprint and gap settings.
    ''' </summary>
    <DispId(1399223154)> Property SkipFirstAlternatingStrokeRows() As Integer
    <DispId(1399616370)> Property SkipLastAlternatingStrokeRows() As Integer
    <DispId(1381197411)> Property StartRowStrokeCount() As Integer
    <DispId(1381196646)> Property StartRowStrokeColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
    <DispId(1381201766)> Property StartRowStrokeWeight() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1381200742)> Property StartRowStrokeType() As <MarshalAs(UnmanagedType.Interface)> StrokeStyle
    <DispId(1381200998)> Property StartRowStrokeTint() As Double
    <DispId(1381199718)> Property StartRowStrokeOverprint() As Boolean
    <DispId(1381197667)> Property StartRowStrokeGapColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
    <DispId(1381197684)> Property StartRowStrokeGapTint() As Double
    <DispId(1381197679)> Property StartRowStrokeGapOverprint() As Boolean
    <DispId(1381200739)> Property EndRowStrokeCount() As Integer
    <DispId(1381196659)> Property EndRowStrokeColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
    <DispId(1381201779)> Property EndRowStrokeWeight() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1381200755)> Property EndRowStrokeType() As <MarshalAs(UnmanagedType.Interface)> StrokeStyle
    <DispId(1381201011)> Property EndRowStrokeTint() As Double
    <DispId(1381199731)> Property EndRowStrokeOverprint() As Boolean
    <DispId(1381197683)> Property EndRowStrokeGapColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
    <DispId(1381196147)> Property EndRowStrokeGapTint() As Double
    <DispId(1381199987)> Property EndRowStrokeGapOverprint() As Boolean
    ''' <summary>
    ''' Column strokes repeat the row-stroke layout with the same property order and types.
    ''' </summary>
    <DispId(1399223139)> Property SkipFirstAlternatingStrokeColumns() As Integer
    <DispId(1399616355)> Property SkipLastAlternatingStrokeColumns() As Integer
    <DispId(1129539171)> Property StartColumnStrokeCount() As Integer
    <DispId(1129538406)> Property StartColumnStrokeColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
    <DispId(1129543526)> Property StartColumnStrokeWeight() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1129542502)> Property StartColumnStrokeType() As <MarshalAs(UnmanagedType.Interface)> StrokeStyle
    <DispId(1129542758)> Property StartColumnStrokeTint() As Double
    <DispId(1129541478)> Property StartColumnStrokeOverprint() As Boolean
    <DispId(1129539427)> Property StartColumnStrokeGapColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
    <DispId(1129539444)> Property StartColumnStrokeGapTint() As Double
    <DispId(1129539439)> Property StartColumnStrokeGapOverprint() As Boolean
    <DispId(1129542499)> Property EndColumnStrokeCount() As Integer
    <DispId(1129538419)> Property EndColumnStrokeColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
    <DispId(1129543539)> Property EndColumnStrokeWeight() As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' EndColumnLineStyle holds the StrokeStyle for the End column group; it plays the role that
    ''' StartColumnStrokeType plays for the Start group, despite its different name.
    ''' </summary>
    <DispId(1129542515)> Property EndColumnLineStyle() As <MarshalAs(UnmanagedType.Interface)> StrokeStyle
    <DispId(1129542771)> Property EndColumnStrokeTint() As Double
    <DispId(1129541491)> Property EndColumnStrokeOverprint() As Boolean
    <DispId(1129539443)> Property EndColumnStrokeGapColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
    <DispId(1129537907)> Property EndColumnStrokeGapTint() As Double
    <DispId(1129541747)> Property EndColumnStrokeGapOverprint() As Boolean
    ''' <summary>
    ''' ColumnFillsPriority is a single Boolean shared by the row and column fill settings that
    ''' follow.
    ''' </summary>
    <DispId(1128681586)> Property ColumnFillsPriority() As Boolean
    ''' <summary>
    ''' Alternating fills mirror the alternating strokes but carry no weight, type or gap
    ''' properties: skip counts, then Start and End groups with count, color, tint and overprint for
    ''' rows and again for columns.
    ''' </summary>
    <DispId(1399219826)> Property SkipFirstAlternatingFillRows() As Integer
    <DispId(1399613042)> Property SkipLastAlternatingFillRows() As Integer
    <DispId(1380344678)> Property StartRowFillColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
    <DispId(1380345443)> Property StartRowFillCount() As Integer
    <DispId(1380349030)> Property StartRowFillTint() As Double
    <DispId(1380347750)> Property StartRowFillOverprint() As Boolean
    <DispId(1380348771)> Property EndRowFillCount() As Integer
    <DispId(1380344691)> Property EndRowFillColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
    <DispId(1380349043)> Property EndRowFillTint() As Double
    <DispId(1380347763)> Property EndRowFillOverprint() As Boolean
    <DispId(1399219811)> Property SkipFirstAlternatingFillColumns() As Integer
    <DispId(1399613027)> Property SkipLastAlternatingFillColumns() As Integer
    <DispId(1128687203)> Property StartColumnFillCount() As Integer
    <DispId(1128686438)> Property StartColumnFillColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
    <DispId(1128690790)> Property StartColumnFillTint() As Double
    <DispId(1128689510)> Property StartColumnFillOverprint() As Boolean
    <DispId(1128690531)> Property EndColumnFillCount() As Integer
    <DispId(1128686451)> Property EndColumnFillColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
    <DispId(1128690803)> Property EndColumnFillTint() As Double
    <DispId(1128689523)> Property EndColumnFillOverprint() As Boolean
    ''' <summary>
    ''' BreakHeaders and BreakFooters take enum values from the idHeaderFooterBreakTypes interop
    ''' enum; the Skip flags below are separate Booleans.
    ''' </summary>
    <DispId(1214530164)> Property BreakHeaders() As idHeaderFooterBreakTypes
    <DispId(1182024308)> Property BreakFooters() As idHeaderFooterBreakTypes
    <DispId(1214534507)> Property SkipFirstHeader() As Boolean
    <DispId(1182028651)> Property SkipLastFooter() As Boolean
    ''' <summary>
    ''' StrokeOrder and AlternatingFills are typed enums, so unlike the VARIANT properties, the
    ''' compiler checks their values.
    ''' </summary>
    <DispId(1953719407)> Property StrokeOrder() As idStrokeOrderTypes
    <DispId(1415661164)> Property AlternatingFills() As idAlternatingFillsTypes
    ''' <summary>
    ''' Contents is a VARIANT, so what the host returns is unwrapped into whatever .NET type the
    ''' marshaler maps it to, and callers must check or convert it before use.
    ''' </summary>
    <DispId(1885564532)> Property Contents() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1886675303)> Property Label() As <MarshalAs(UnmanagedType.BStr)> String
    ''' <summary>
    ''' BodyRowCount and ColumnCount are writable, so assigning them asks the host to resize the
    ''' table rather than only reporting its size.
    ''' </summary>
    <DispId(1383547764)> Property BodyRowCount() As Integer
    <DispId(1668246627)> Property ColumnCount() As Integer
    ''' <summary>
    ''' AllPageItems and AllGraphics return the untyped Objects collection, while PageItems and the
    ''' shape-specific collections further down return typed collection interfaces.
    ''' </summary>
    <DispId(1632659305)> ReadOnly Property AllPageItems() As <MarshalAs(UnmanagedType.Interface)> Objects
    <DispId(1632072294)> ReadOnly Property AllGraphics() As <MarshalAs(UnmanagedType.Interface)> Objects
    <DispId(1229201440)> ReadOnly Property Id() As Integer
    ''' <summary>
    ''' Parent is returned as a VARIANT holding an object reference, so callers must cast it to
    ''' whichever host interface they expect.
    ''' </summary>
    <DispId(1885434469)> ReadOnly Property Parent() As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' Cells, Rows and Columns are read-only collection wrappers; changing structure goes through
    ''' their own members or the writable counts above, not by assigning these properties.
    ''' </summary>
    <DispId(1130720371)> ReadOnly Property Cells() As <MarshalAs(UnmanagedType.Interface)> Cells
    <DispId(1416787827)> ReadOnly Property Rows() As <MarshalAs(UnmanagedType.Interface)> Rows
    <DispId(1415801971)> ReadOnly Property Columns() As <MarshalAs(UnmanagedType.Interface)> Columns
    <DispId(1885959283)> ReadOnly Property PageItems() As <MarshalAs(UnmanagedType.Interface)> PageItems
    <DispId(1870031987)> ReadOnly Property Ovals() As <MarshalAs(UnmanagedType.Interface)> Ovals
    <DispId(1919247219)> ReadOnly Property Rectangles() As <MarshalAs(UnmanagedType.Interface)> Rectangles
    <DispId(1818848883)> ReadOnly Property GraphicLines() As <MarshalAs(UnmanagedType.Interface)> GraphicLines
    <DispId(1954047603)> ReadOnly Property TextFrames() As <MarshalAs(UnmanagedType.Interface)> TextFrames
    <DispId(1885826675)> ReadOnly Property Polygons() As <MarshalAs(UnmanagedType.Interface)> Polygons
    <DispId(1735553139)> ReadOnly Property Groups() As <MarshalAs(UnmanagedType.Interface)> Groups
    <DispId(1181115507)> ReadOnly Property FormFields() As <MarshalAs(UnmanagedType.Interface)> FormFields
    <DispId(1349740659)> ReadOnly Property Buttons() As <MarshalAs(UnmanagedType.Interface)> Buttons
End Interface
End Namespace
