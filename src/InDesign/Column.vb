' Declares a late-bound COM interface through which managed code drives one column of a table in
' the host application's document model. Through it, code reads and sets the column's size, fill,
' diagonal-line, edge-stroke and row settings, and calls search, outline, merge, split,
' redistribute and selection commands. No managed code implements it: the runtime wraps a COM
' object supplied by the host and forwards every member to it by DispId. Navigation members return
' related Cell, Row, Column and collection wrappers, so a caller can walk from this column to its
' cells and back to its parents.
Option Explicit

Imports System
Imports System.Reflection
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

Namespace InDesign
''' <summary>
''' ComImport with this Guid lets the runtime cast a host COM object to this interface.
''' InterfaceIsIDispatch routes every call through IDispatch by DispId rather than by vtable slot,
''' so member order does not matter here, but each DispId must match the host's exactly or the call
''' binds to the wrong member or fails. DefaultMember names Name, whose DispId is 0.
''' </summary>
<ComImport(), Guid("9806F57B-EF22-4BC6-8FF8-8F167156A0AB"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), DefaultMember("Name")> _
Public Interface Column
  ''' <summary>
  ''' Each Optional Object parameter is marshaled as a VARIANT. When a VB caller omits one,
  ''' Type.Missing is sent, which COM receives as an absent argument, so whatever the host does for
  ''' a missing value applies. The result is returned through the Objects interface and is not a
  ''' typed array.
  ''' </summary>
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1181314660)> _
  Function Search(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal [For] As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal KanaSensitive As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal WidthSensitive As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal WholeWord As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal CaseSensitive As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ReplacingWith As Object) As <MarshalAs(UnmanagedType.Interface)> Objects
  ''' <summary>
  ''' DeleteOriginal has a compile-time default of True, so a call with no argument passes True to
  ''' the host.
  ''' </summary>
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1668248948)> _
  Function CreateOutlines(<[In]()> Optional ByVal DeleteOriginal As Boolean = True) As <MarshalAs(UnmanagedType.Interface)> Objects
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1382247792)> _
  Sub Recompose()
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1684368495)> _
  Sub Delete()
  ''' <summary>
  ''' With is optional and is sent as a missing VARIANT when omitted. Unlike Unmerge, which returns
  ''' Objects, Merge returns a single Cell wrapper.
  ''' </summary>
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1835364967)> _
  Function Merge(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal [With] As Object) As <MarshalAs(UnmanagedType.Interface)> Cell
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1970106983)> _
  Function Unmerge() As <MarshalAs(UnmanagedType.Interface)> Objects
  ''' <summary>
  ''' The direction is an idHorizontalOrVertical enum value passed by value to the host.
  ''' </summary>
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1399876724)> _
  Sub Split(<[In]()> ByVal [Using] As idHorizontalOrVertical)
  ''' <summary>
  ''' Using is required, while Thru is an optional VARIANT that is sent as missing when the caller
  ''' leaves it out.
  ''' </summary>
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1382314868)> _
  Sub Redistribute(<[In]()> ByVal [Using] As idHorizontalOrVertical, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Thru As Object)
  ''' <summary>
  ''' ExistingSelection defaults to idReplaceWith, so an argument-less call passes that value.
  ''' </summary>
  <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1936026740)> _
  Sub [Select](<[In]()> Optional ByVal ExistingSelection As idSelectionOptions = idSelectionOptions.idReplaceWith)
  ''' <summary>
  ''' DispId 0 is the COM default-value slot, the same member the DefaultMember attribute points at.
  ''' Late-bound code that uses the column object as a plain value therefore reads Name.
  ''' </summary>
  <DispId(0)> _
  ReadOnly Property Name() As <MarshalAs(UnmanagedType.BStr)> String
  <DispId(1885955192)> _
  ReadOnly Property Index() As Integer
  <DispId(1381199982)> _
  ReadOnly Property RowSpan() As Integer
  <DispId(1129541742)> _
  ReadOnly Property ColumnSpan() As Integer
  <DispId(1331057222)> _
  ReadOnly Property Overflows() As Boolean
  ''' <summary>
  ''' Height, Width and the other Object-typed properties marshal as VARIANTs. The getter returns
  ''' whatever variant type the host supplies, and the setter forwards any boxed value without
  ''' compile-time checking, so callers should test the runtime type before converting a result.
  ''' </summary>
  <DispId(1751607412)> _
  Property Height() As <MarshalAs(UnmanagedType.Struct)> Object
  <DispId(2003072872)> _
  Property Width() As <MarshalAs(UnmanagedType.Struct)> Object
  <DispId(1885564532)> _
  Property Contents() As <MarshalAs(UnmanagedType.Struct)> Object
  ''' <summary>
  ''' GradientFillLength and GradientFillAngle are plain Doubles, while GradientFillStart is a
  ''' VARIANT like the measurement properties.
  ''' </summary>
  <DispId(1885824620)> _
  Property GradientFillLength() As Double
  <DispId(1885824609)> _
  Property GradientFillAngle() As Double
  <DispId(1885827956)> _
  Property GradientFillStart() As <MarshalAs(UnmanagedType.Struct)> Object
  <DispId(1316189268)> _
  Property TopInset() As <MarshalAs(UnmanagedType.Struct)> Object
  <DispId(1316189260)> _
  Property LeftInset() As <MarshalAs(UnmanagedType.Struct)> Object
  <DispId(1316189250)> _
  Property BottomInset() As <MarshalAs(UnmanagedType.Struct)> Object
  <DispId(1316189266)> _
  Property RightInset() As <MarshalAs(UnmanagedType.Struct)> Object
  ''' <summary>
  ''' FillColor is a VARIANT, but the stroke and gap colours below are typed Swatch. Assigning
  ''' FillColor is therefore unchecked at compile time, while the Swatch-typed setters only accept
  ''' an object implementing Swatch.
  ''' </summary>
  <DispId(1718379372)> _
  Property FillColor() As <MarshalAs(UnmanagedType.Struct)> Object
  <DispId(1718185076)> _
  Property FillTint() As Double
  <DispId(1870033010)> _
  Property OverprintFill() As Boolean
  ''' <summary>
  ''' The diagonal-line group starts with two Boolean switches, one per diagonal direction, and a
  ''' Boolean for drawing order. It then repeats the eight-property stroke pattern used for the
  ''' edges.
  ''' </summary>
  <DispId(1145853036)> _
  Property TopLeftDiagonalLine() As Boolean
  <DispId(1145853042)> _
  Property TopRightDiagonalLine() As Boolean
  <DispId(1145858402)> _
  Property DiagonalLineInFront() As Boolean
  <DispId(1145860983)> _
  Property DiagonalLineStrokeWeight() As <MarshalAs(UnmanagedType.Struct)> Object
  <DispId(1145860985)> _
  Property DiagonalLineStrokeType() As <MarshalAs(UnmanagedType.Interface)> StrokeStyle
  <DispId(1145860963)> _
  Property DiagonalLineStrokeColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
  <DispId(1145860980)> _
  Property DiagonalLineStrokeTint() As Double
  <DispId(1145860975)> _
  Property DiagonalLineStrokeOverprint() As Boolean
  <DispId(1145857891)> _
  Property DiagonalLineStrokeGapColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
  <DispId(1145857908)> _
  Property DiagonalLineStrokeGapTint() As Double
  <DispId(1145857903)> _
  Property DiagonalLineStrokeGapOverprint() As Boolean
  <DispId(1131176771)> _
  Property ClipContentToCell() As Boolean
  <DispId(1180856166)> _
  Property FirstBaselineOffset() As idFirstBaseline
  <DispId(1447715180)> _
  Property VerticalJustification() As idVerticalJustification
  <DispId(1347646316)> _
  Property ParagraphSpacingLimit() As <MarshalAs(UnmanagedType.Struct)> Object
  <DispId(1180856161)> _
  Property MinimumFirstBaselineOffset() As <MarshalAs(UnmanagedType.Struct)> Object
  <DispId(1801547367)> _
  Property RotationAngle() As Double
  ''' <summary>
  ''' Each outer edge, and the inner row and column lines further down, repeats the same
  ''' eight-property group. Weight is a VARIANT, type is a StrokeStyle, colour and gap colour are
  ''' Swatch, the two tints are Double, and the two overprint flags are Boolean.
  ''' </summary>
  <DispId(1279421559)> _
  Property LeftEdgeStrokeWeight() As <MarshalAs(UnmanagedType.Struct)> Object
  <DispId(1279421555)> _
  Property LeftEdgeStrokeType() As <MarshalAs(UnmanagedType.Interface)> StrokeStyle
  <DispId(1279421539)> _
  Property LeftEdgeStrokeColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
  <DispId(1279421556)> _
  Property LeftEdgeStrokeTint() As Double
  <DispId(1279422320)> _
  Property LeftEdgeStrokeOverprint() As Boolean
  <DispId(1279421543)> _
  Property LeftEdgeStrokeGapColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
  <DispId(1279421537)> _
  Property LeftEdgeStrokeGapTint() As Double
  <DispId(1279421552)> _
  Property LeftEdgeStrokeGapOverprint() As Boolean
  <DispId(1413639287)> _
  Property TopEdgeStrokeWeight() As <MarshalAs(UnmanagedType.Struct)> Object
  <DispId(1413639283)> _
  Property TopEdgeStrokeType() As <MarshalAs(UnmanagedType.Interface)> StrokeStyle
  <DispId(1413639267)> _
  Property TopEdgeStrokeColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
  <DispId(1413639284)> _
  Property TopEdgeStrokeTint() As Double
  <DispId(1413640048)> _
  Property TopEdgeStrokeOverprint() As Boolean
  <DispId(1413639271)> _
  Property TopEdgeStrokeGapColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
  <DispId(1413639265)> _
  Property TopEdgeStrokeGapTint() As Double
  <DispId(1413639280)> _
  Property TopEdgeStrokeGapOverprint() As Boolean
  <DispId(1380084855)> _
  Property RightEdgeStrokeWeight() As <MarshalAs(UnmanagedType.Struct)> Object
  <DispId(1380084851)> _
  Property RightEdgeStrokeType() As <MarshalAs(UnmanagedType.Interface)> StrokeStyle
  <DispId(1380084835)> _
  Property RightEdgeStrokeColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
  <DispId(1380084852)> _
  Property RightEdgeStrokeTint() As Double
  <DispId(1380085616)> _
  Property RightEdgeStrokeOverprint() As Boolean
  <DispId(1380084839)> _
  Property RightEdgeStrokeGapColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
  <DispId(1380084833)> _
  Property RightEdgeStrokeGapTint() As Double
  <DispId(1380084848)> _
  Property RightEdgeStrokeGapOverprint() As Boolean
  <DispId(1111649399)> _
  Property BottomEdgeStrokeWeight() As <MarshalAs(UnmanagedType.Struct)> Object
  <DispId(1111649395)> _
  Property BottomEdgeStrokeType() As <MarshalAs(UnmanagedType.Interface)> StrokeStyle
  <DispId(1111649379)> _
  Property BottomEdgeStrokeColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
  <DispId(1111649396)> _
  Property BottomEdgeStrokeTint() As Double
  <DispId(1111650160)> _
  Property BottomEdgeStrokeOverprint() As Boolean
  <DispId(1111649383)> _
  Property BottomEdgeStrokeGapColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
  <DispId(1111649377)> _
  Property BottomEdgeStrokeGapTint() As Double
  <DispId(1111649392)> _
  Property BottomEdgeStrokeGapOverprint() As Boolean
  ''' <summary>
  ''' The inner row and inner column groups follow the same eight-property stroke pattern as the
  ''' outer edges.
  ''' </summary>
  <DispId(1230138487)> _
  Property InnerRowStrokeWeight() As <MarshalAs(UnmanagedType.Struct)> Object
  <DispId(1230138483)> _
  Property InnerRowStrokeType() As <MarshalAs(UnmanagedType.Interface)> StrokeStyle
  <DispId(1230138467)> _
  Property InnerRowStrokeColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
  <DispId(1230138484)> _
  Property InnerRowStrokeTint() As Double
  <DispId(1230139248)> _
  Property InnerRowStrokeOverprint() As Boolean
  <DispId(1230138471)> _
  Property InnerRowStrokeGapColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
  <DispId(1230138465)> _
  Property InnerRowStrokeGapTint() As Double
  <DispId(1230138480)> _
  Property InnerRowStrokeGapOverprint() As Boolean
  <DispId(1229155447)> _
  Property InnerColumnStrokeWeight() As <MarshalAs(UnmanagedType.Struct)> Object
  <DispId(1229155443)> _
  Property InnerColumnStrokeType() As <MarshalAs(UnmanagedType.Interface)> StrokeStyle
  <DispId(1229155427)> _
  Property InnerColumnStrokeColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
  <DispId(1229155444)> _
  Property InnerColumnStrokeTint() As Double
  <DispId(1229156208)> _
  Property InnerColumnStrokeOverprint() As Boolean
  <DispId(1229155431)> _
  Property InnerColumnStrokeGapColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
  <DispId(1229155425)> _
  Property InnerColumnStrokeGapTint() As Double
  <DispId(1229155440)> _
  Property InnerColumnStrokeGapOverprint() As Boolean
  ''' <summary>
  ''' MinimumHeight, MaximumHeight, KeepWithNextRow, StartRow, AutoGrow and RowType are row-oriented
  ''' settings that are also declared on this column interface. Like every other member, they
  ''' dispatch to the host by their own DispIds.
  ''' </summary>
  <DispId(1299081332)> _
  Property MinimumHeight() As <MarshalAs(UnmanagedType.Struct)> Object
  <DispId(1299736692)> _
  Property MaximumHeight() As <MarshalAs(UnmanagedType.Struct)> Object
  <DispId(1266118258)> _
  Property KeepWithNextRow() As Boolean
  <DispId(1400140407)> _
  Property StartRow() As idStartParagraph
  <DispId(1098205047)> _
  Property AutoGrow() As Boolean
  <DispId(1383552112)> _
  Property RowType() As idRowTypes
  ''' <summary>
  ''' ParentRow and ParentColumn come back as typed wrappers, and ParentColumn returns this same
  ''' Column interface type.
  ''' </summary>
  <DispId(1347579767)> _
  ReadOnly Property ParentRow() As <MarshalAs(UnmanagedType.Interface)> Row
  <DispId(1346596716)> _
  ReadOnly Property ParentColumn() As <MarshalAs(UnmanagedType.Interface)> Column
  <DispId(1382445940)> _
  Property WritingDirection() As idHorizontalOrVertical
  ''' <summary>
  ''' Parent is returned as a VARIANT rather than a typed interface, so callers must test and cast
  ''' it before using it.
  ''' </summary>
  <DispId(1885434469)> _
  ReadOnly Property Parent() As <MarshalAs(UnmanagedType.Struct)> Object
  ''' <summary>
  ''' Cells, Rows and Columns return collection wrappers. Because Columns is itself declared on a
  ''' column, navigation can recurse through these interfaces.
  ''' </summary>
  <DispId(1130720371)> _
  ReadOnly Property Cells() As <MarshalAs(UnmanagedType.Interface)> Cells
  <DispId(1416787827)> _
  ReadOnly Property Rows() As <MarshalAs(UnmanagedType.Interface)> Rows
  <DispId(1415801971)> _
  ReadOnly Property Columns() As <MarshalAs(UnmanagedType.Interface)> Columns
End Interface
End Namespace
