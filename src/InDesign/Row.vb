' Declares the late-bound COM contract through which .NET code drives one row of an InDesign
' table. Every member call goes through IDispatch, so the runtime finds each member by its DispId
' rather than by vtable slot or name. Parameters and values typed Object travel as VARIANTs.
' Members typed as other interfaces return runtime-callable wrappers over the application's own
' objects, such as Cell, Swatch or the Rows collection. The interface holds no state of its own,
' so each property read or write is a separate Invoke on the live application object.
Imports System.Reflection
Imports System.Runtime.InteropServices

Namespace InDesign
''' <summary>
''' ComImport with InterfaceIsIDispatch means the Guid must match the dispinterface the application
''' exposes. DefaultMember, imported from System.Reflection, makes Name the VB default member, and
''' it pairs with DispId(0) on Name below.
''' </summary>
<ComImport, Guid("9FE13A74-A89B-4EF7-B6E1-1DCB6489D026"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), DefaultMember("Name")>
Public Interface Row

#Region "Methods"
    ''' <summary>
    ''' Each argument is an optional VARIANT. When a caller omits one, VB passes Missing.Value,
    ''' which marshals as a not-found parameter, so the application applies its own default instead
    ''' of receiving Nothing.
    ''' </summary>
    <DispId(1181314660)>
    Function Search(<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal [For] As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal KanaSensitive As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal WidthSensitive As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal WholeWord As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal CaseSensitive As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal ReplacingWith As Object) As <MarshalAs(UnmanagedType.Interface)> Objects
    ''' <summary>
    ''' The default of True is compiled into each calling assembly. Changing it here only reaches
    ''' callers after they are rebuilt.
    ''' </summary>
    <DispId(1668248948)>
    Function CreateOutlines(<[In]> Optional ByVal DeleteOriginal As Boolean = True) As <MarshalAs(UnmanagedType.Interface)> Objects
    ''' <summary>
    ''' Takes no arguments and returns nothing, so a caller cannot tell from the return value
    ''' whether anything changed; any failure arrives as a COMException.
    ''' </summary>
    <DispId(1382247792)>
    Sub Recompose()
    <DispId(1684368495)>
    Sub Delete()
    ''' <summary>
    ''' The With argument is a loosely typed VARIANT, so the marshaler cannot check its type. A
    ''' value the application rejects fails only at call time, as a COMException.
    ''' </summary>
    <DispId(1835364967)>
    Function Merge(<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal [With] As Object) As <MarshalAs(UnmanagedType.Interface)> Cell
    ''' <summary>
    ''' Returns the generic Objects collection rather than Cell, so callers must cast each item they
    ''' take from it.
    ''' </summary>
    <DispId(1970106983)>
    Function Unmerge() As <MarshalAs(UnmanagedType.Interface)> Objects
    ''' <summary>
    ''' Split and Select are bracketed because they clash with VB keywords or common member names;
    ''' the brackets do not change the DispId binding.
    ''' </summary>
    <DispId(1399876724)>
    Sub [Split](<[In]> ByVal [Using] As idHorizontalOrVertical)
    ''' <summary>
    ''' Using is required, but Thru is an optional VARIANT and is omitted as Missing.Value when not
    ''' supplied.
    ''' </summary>
    <DispId(1382314868)>
    Sub Redistribute(<[In]> ByVal [Using] As idHorizontalOrVertical, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Thru As Object)
    ''' <summary>
    ''' idReplaceWith is the compile-time default, so a plain Select() call sends that enum value
    ''' explicitly rather than leaving the argument out.
    ''' </summary>
    <DispId(1936026740)>
    Sub [Select](<[In]> Optional ByVal ExistingSelection As idSelectionOptions = idSelectionOptions.idReplaceWith)
#End Region

#Region "Properties"
    ''' <summary>
    ''' DispId(0) is the IDispatch value member, which is what late-bound code reads when it uses a
    ''' Row object without naming a property.
    ''' </summary>
    <DispId(0)>
    ReadOnly Property Name() As <MarshalAs(UnmanagedType.BStr)> String
    ''' <summary>
    ''' Index, RowSpan, ColumnSpan and Overflows are read-only here. Assigning to them through late
    ''' binding fails at run time rather than at compile time.
    ''' </summary>
    <DispId(1885955192)>
    ReadOnly Property Index() As Integer
    <DispId(1381199982)>
    ReadOnly Property RowSpan() As Integer
    <DispId(1129541742)>
    ReadOnly Property ColumnSpan() As Integer
    <DispId(1331057222)>
    ReadOnly Property Overflows() As Boolean
    ''' <summary>
    ''' Height and Width are VARIANTs, so the type returned by a get is decided by the application.
    ''' Callers should convert the value instead of casting it directly.
    ''' </summary>
    <DispId(1751607412)>
    Property Height() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(2003072872)>
    Property Width() As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' Contents is also a VARIANT; its runtime type depends on what the application returns for
    ''' this row.
    ''' </summary>
    <DispId(1885564532)>
    Property Contents() As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' The gradient, inset and fill properties each set the same attribute for the row as a whole.
    ''' Reading one can therefore reflect whatever the application reports across the cells the row
    ''' spans.
    ''' </summary>
    <DispId(1885824620)>
    Property GradientFillLength() As Double
    <DispId(1885824609)>
    Property GradientFillAngle() As Double
    <DispId(1885827956)>
    Property GradientFillStart() As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' The four inset properties share one shape, Object in and out, so each must be given a value
    ''' the application accepts for a measurement.
    ''' </summary>
    <DispId(1316189268)>
    Property TopInset() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1316189260)>
    Property LeftInset() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1316189250)>
    Property BottomInset() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1316189266)>
    Property RightInset() As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' FillColor is a VARIANT, unlike the Swatch-typed stroke colors below, so it can carry values
    ''' other than a Swatch wrapper.
    ''' </summary>
    <DispId(1718379372)>
    Property FillColor() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1718185076)>
    Property FillTint() As Double
    <DispId(1870033010)>
    Property OverprintFill() As Boolean
    ''' <summary>
    ''' The diagonal-line group has three placement flags followed by eight stroke attributes:
    ''' weight, type, color, tint, overprint, gap color, gap tint and gap overprint.
    ''' </summary>
    <DispId(1145853036)>
    Property TopLeftDiagonalLine() As Boolean
    <DispId(1145853042)>
    Property TopRightDiagonalLine() As Boolean
    <DispId(1145858402)>
    Property DiagonalLineInFront() As Boolean
    <DispId(1145860983)>
    Property DiagonalLineStrokeWeight() As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' StrokeStyle and Swatch values are interface pointers. Assigning one from a different
    ''' application instance or document can be rejected by the application.
    ''' </summary>
    <DispId(1145860985)>
    Property DiagonalLineStrokeType() As <MarshalAs(UnmanagedType.Interface)> StrokeStyle
    <DispId(1145860963)>
    Property DiagonalLineStrokeColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
    <DispId(1145860980)>
    Property DiagonalLineStrokeTint() As Double
    <DispId(1145860975)>
    Property DiagonalLineStrokeOverprint() As Boolean
    <DispId(1145857891)>
    Property DiagonalLineStrokeGapColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
    <DispId(1145857908)>
    Property DiagonalLineStrokeGapTint() As Double
    <DispId(1145857903)>
    Property DiagonalLineStrokeGapOverprint() As Boolean
    <DispId(1131176771)>
    Property ClipContentToCell() As Boolean
    <DispId(1180856166)>
    Property FirstBaselineOffset() As idFirstBaseline
    <DispId(1447715180)>
    Property VerticalJustification() As idVerticalJustification
    <DispId(1347646316)>
    Property ParagraphSpacingLimit() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1180856161)>
    Property MinimumFirstBaselineOffset() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1801547367)>
    Property RotationAngle() As Double
    ''' <summary>
    ''' The left, top, right and bottom edges, plus the inner-row and inner-column strokes below,
    ''' repeat the same eight-attribute pattern as the diagonal line. Each group keeps its own
    ''' DispId block, so adding a member means giving it its own matching id.
    ''' </summary>
    <DispId(1279421559)>
    Property LeftEdgeStrokeWeight() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1279421555)>
    Property LeftEdgeStrokeType() As <MarshalAs(UnmanagedType.Interface)> StrokeStyle
    <DispId(1279421539)>
    Property LeftEdgeStrokeColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
    <DispId(1279421556)>
    Property LeftEdgeStrokeTint() As Double
    <DispId(1279422320)>
    Property LeftEdgeStrokeOverprint() As Boolean
    <DispId(1279421543)>
    Property LeftEdgeStrokeGapColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
    <DispId(1279421537)>
    Property LeftEdgeStrokeGapTint() As Double
    <DispId(1279421552)>
    Property LeftEdgeStrokeGapOverprint() As Boolean
    <DispId(1413639287)>
    Property TopEdgeStrokeWeight() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1413639283)>
    Property TopEdgeStrokeType() As <MarshalAs(UnmanagedType.Interface)> StrokeStyle
    <DispId(1413639267)>
    Property TopEdgeStrokeColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
    <DispId(1413639284)>
    Property TopEdgeStrokeTint() As Double
    <DispId(1413640048)>
    Property TopEdgeStrokeOverprint() As Boolean
    <DispId(1413639271)>
    Property TopEdgeStrokeGapColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
    <DispId(1413639265)>
    Property TopEdgeStrokeGapTint() As Double
    <DispId(1413639280)>
    Property TopEdgeStrokeGapOverprint() As Boolean
    <DispId(1380084855)>
    Property RightEdgeStrokeWeight() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1380084851)>
    Property RightEdgeStrokeType() As <MarshalAs(UnmanagedType.Interface)> StrokeStyle
    <DispId(1380084835)>
    Property RightEdgeStrokeColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
    <DispId(1380084852)>
    Property RightEdgeStrokeTint() As Double
    <DispId(1380085616)>
    Property RightEdgeStrokeOverprint() As Boolean
    <DispId(1380084839)>
    Property RightEdgeStrokeGapColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
    <DispId(1380084833)>
    Property RightEdgeStrokeGapTint() As Double
    <DispId(1380084848)>
    Property RightEdgeStrokeGapOverprint() As Boolean
    <DispId(1111649399)>
    Property BottomEdgeStrokeWeight() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1111649395)>
    Property BottomEdgeStrokeType() As <MarshalAs(UnmanagedType.Interface)> StrokeStyle
    <DispId(1111649379)>
    Property BottomEdgeStrokeColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
    <DispId(1111649396)>
    Property BottomEdgeStrokeTint() As Double
    <DispId(1111650160)>
    Property BottomEdgeStrokeOverprint() As Boolean
    <DispId(1111649383)>
    Property BottomEdgeStrokeGapColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
    <DispId(1111649377)>
    Property BottomEdgeStrokeGapTint() As Double
    <DispId(1111649392)>
    Property BottomEdgeStrokeGapOverprint() As Boolean
    ''' <summary>
    ''' Inner-row and inner-column strokes are the lines between cells inside the row, as opposed to
    ''' the four outer edges declared above.
    ''' </summary>
    <DispId(1230138487)>
    Property InnerRowStrokeWeight() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1230138483)>
    Property InnerRowStrokeType() As <MarshalAs(UnmanagedType.Interface)> StrokeStyle
    <DispId(1230138467)>
    Property InnerRowStrokeColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
    <DispId(1230138484)>
    Property InnerRowStrokeTint() As Double
    <DispId(1230139248)>
    Property InnerRowStrokeOverprint() As Boolean
    <DispId(1230138471)>
    Property InnerRowStrokeGapColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
    <DispId(1230138465)>
    Property InnerRowStrokeGapTint() As Double
    <DispId(1230138480)>
    Property InnerRowStrokeGapOverprint() As Boolean
    <DispId(1229155447)>
    Property InnerColumnStrokeWeight() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1229155443)>
    Property InnerColumnStrokeType() As <MarshalAs(UnmanagedType.Interface)> StrokeStyle
    <DispId(1229155427)>
    Property InnerColumnStrokeColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
    <DispId(1229155444)>
    Property InnerColumnStrokeTint() As Double
    <DispId(1229156208)>
    Property InnerColumnStrokeOverprint() As Boolean
    <DispId(1229155431)>
    Property InnerColumnStrokeGapColor() As <MarshalAs(UnmanagedType.Interface)> Swatch
    <DispId(1229155425)>
    Property InnerColumnStrokeGapTint() As Double
    <DispId(1229155440)>
    Property InnerColumnStrokeGapOverprint() As Boolean
    ''' <summary>
    ''' MinimumHeight and MaximumHeight are VARIANTs like Height. Writes that conflict with each
    ''' other are resolved or refused by the application, not by this interface.
    ''' </summary>
    <DispId(1299081332)>
    Property MinimumHeight() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1299736692)>
    Property MaximumHeight() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1266118258)>
    Property KeepWithNextRow() As Boolean
    <DispId(1400140407)>
    Property StartRow() As idStartParagraph
    <DispId(1098205047)>
    Property AutoGrow() As Boolean
    ''' <summary>
    ''' RowType, StartRow and WritingDirection are typed with enums, so values travel as integers.
    ''' An enum member missing from the .NET declaration still round-trips as its raw number.
    ''' </summary>
    <DispId(1383552112)>
    Property RowType() As idRowTypes
    ''' <summary>
    ''' ParentRow returns the same Row interface, so code can walk upward through parent rows one
    ''' call at a time.
    ''' </summary>
    <DispId(1347579767)>
    ReadOnly Property ParentRow() As <MarshalAs(UnmanagedType.Interface)> Row
    <DispId(1346596716)>
    ReadOnly Property ParentColumn() As <MarshalAs(UnmanagedType.Interface)> Column
    <DispId(1382445940)>
    Property WritingDirection() As idHorizontalOrVertical
    ''' <summary>
    ''' Parent is a VARIANT because the owner can be more than one kind of object; callers must test
    ''' its runtime type before using it.
    ''' </summary>
    <DispId(1885434469)>
    ReadOnly Property Parent() As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' Cells, Rows and Columns return live collection wrappers. Each one holds a COM reference
    ''' until the garbage collector or Marshal.ReleaseComObject releases it.
    ''' </summary>
    <DispId(1130720371)>
    ReadOnly Property Cells() As <MarshalAs(UnmanagedType.Interface)> Cells
    <DispId(1416787827)>
    ReadOnly Property Rows() As <MarshalAs(UnmanagedType.Interface)> Rows
    <DispId(1415801971)>
    ReadOnly Property Columns() As <MarshalAs(UnmanagedType.Interface)> Columns
#End Region

End Interface
End Namespace
