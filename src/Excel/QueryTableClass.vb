' Wraps an Excel query table COM object as a managed class with no managed bodies: every getter,
' setter and method is marked InternalCall on a ComImport type, so the runtime forwards each call
' to the underlying COM object. Members fall into groups: ownership and identity, refresh control,
' the data source, text-file parsing options and web-import options. Values cross the boundary
' according to their MarshalAs hints: BStr for strings, Struct for Object values carried as
' VARIANTs, and IDispatch or Interface for object references. No state is kept in managed code, so
' every read and write reaches the COM object, and any ordering or validation rules are enforced
' on the Excel side. The class is marked creatable, names RefreshEvents as its event source, and
' implements RefreshEvents_Event so that managed handlers can subscribe to refresh notifications.
Option Strict On
Option Explicit On

Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

Namespace Excel
<ComImport(), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None), ComSourceInterfaces("Excel.RefreshEvents" & vbNullChar), Guid("59191DA1-EA47-11CE-A51F-00AA0061507F")> Partial Public Class QueryTableClass
    Implements _QueryTable
    Implements QueryTable
    Implements Excel.RefreshEvents_Event
    ''' <summary>
    ''' Returns the owning Excel.Application as a COM interface pointer and has no setter. DispId
    ''' 148 appears on both the property and its getter, so both carry the same dispatch identity.
    ''' </summary>
    <DispId(148)> Public Overridable ReadOnly Property Application() As <MarshalAs(UnmanagedType.Interface)> Excel.Application Implements _QueryTable.Application
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(148)> Get
        End Get
    End Property
    ''' <summary>
    ''' Read-only creator code, typed as the XlCreator enum. Enums pass as their underlying integer,
    ''' so no MarshalAs hint is needed.
    ''' </summary>
    <DispId(149)> Public Overridable ReadOnly Property Creator() As Excel.XlCreator Implements _QueryTable.Creator
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(149)> Get
        End Get
    End Property
    ''' <summary>
    ''' Typed Object and marshaled as IDispatch because the owner's concrete type is not fixed here.
    ''' Under Option Strict On, callers must cast the result before using members, since late
    ''' binding is not allowed.
    ''' </summary>
    <DispId(150)> Public Overridable ReadOnly Property Parent() As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _QueryTable.Parent
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(150)> Get
        End Get
    End Property
    ''' <summary>
    ''' Read-write name marshaled as a BStr in both directions. The In attribute on the setter
    ''' parameter means the string is only passed into COM and is never copied back.
    ''' </summary>
    <DispId(110)> Public Overridable Property Name() As <MarshalAs(UnmanagedType.BStr)> String Implements _QueryTable.Name
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(110)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(110)> Set(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal pyName As String)
        End Set
    End Property
    ''' <summary>
    ''' Boolean properties on this COM class marshal as VARIANT_BOOL by default, so no MarshalAs
    ''' hint is needed here or on the later Boolean properties.
    ''' </summary>
    <DispId(1584)> Public Overridable Property FieldNames() As Boolean Implements _QueryTable.FieldNames
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1584)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1584)> Set(<[In]()> ByVal pvarFieldNames As Boolean)
        End Set
    End Property
    ''' <summary>
    ''' A read-write Boolean passed straight through to the COM object. Managed code does not cache
    ''' it, so reading it again always queries Excel.
    ''' </summary>
    <DispId(1585)> Public Overridable Property RowNumbers() As Boolean Implements _QueryTable.RowNumbers
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1585)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1585)> Set(<[In]()> ByVal pvarRowNumbers As Boolean)
        End Set
    End Property
    ''' <summary>
    ''' A Boolean flag stored only on the COM side. Because the value is set on the live object, it
    ''' takes effect on the next refresh rather than on data already in place.
    ''' </summary>
    <DispId(1586)> Public Overridable Property FillAdjacentFormulas() As Boolean Implements _QueryTable.FillAdjacentFormulas
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1586)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1586)> Set(<[In]()> ByVal pvarFillAdjacentFormulas As Boolean)
        End Set
    End Property
    ''' <summary>
    ''' Both accessors carry FHidden, so type-library browsers hide this member. It can still be
    ''' called from code like any other property.
    ''' </summary>
    <DispId(695)> Public Overridable Property HasAutoFormat() As Boolean Implements _QueryTable.HasAutoFormat
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(695), TypeLibFunc(TypeLibFuncFlags.FHidden)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(695), TypeLibFunc(TypeLibFuncFlags.FHidden)> Set(<[In]()> ByVal pbHasAutoFormat As Boolean)
        End Set
    End Property
    ''' <summary>
    ''' A Boolean setting held by the COM object. It is read back from Excel each time, because no
    ''' managed field backs it.
    ''' </summary>
    <DispId(1479)> Public Overridable Property RefreshOnFileOpen() As Boolean Implements _QueryTable.RefreshOnFileOpen
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1479)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1479)> Set(<[In]()> ByVal pvarRefreshOnFileOpen As Boolean)
        End Set
    End Property
    ''' <summary>
    ''' Read-only status flag. It is useful after a background Refresh, which can return before the
    ''' data arrives; poll this flag or use CancelRefresh to manage a refresh that is still running.
    ''' </summary>
    <DispId(1587)> Public Overridable ReadOnly Property Refreshing() As Boolean Implements _QueryTable.Refreshing
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1587)> Get
        End Get
    End Property
    ''' <summary>
    ''' Read-only flag that Excel sets during a refresh. Check it after the refresh finishes,
    ''' because reading it mid-refresh can report a result that is not final.
    ''' </summary>
    <DispId(1588)> Public Overridable ReadOnly Property FetchedRowOverflow() As Boolean Implements _QueryTable.FetchedRowOverflow
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1588)> Get
        End Get
    End Property
    ''' <summary>
    ''' Read-write Boolean that controls whether refreshes run in the background. The Refresh
    ''' method's optional argument has the same name, and when passed, it applies to that single
    ''' call.
    ''' </summary>
    <DispId(1427)> Public Overridable Property BackgroundQuery() As Boolean Implements _QueryTable.BackgroundQuery
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1427)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1427)> Set(<[In]()> ByVal pvarBackgroundQuery As Boolean)
        End Set
    End Property
    ''' <summary>
    ''' Takes no arguments and returns nothing, so the caller gets no confirmation of cancellation.
    ''' Read Refreshing afterwards to learn whether a refresh is still active.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1589)> Public Overridable Sub CancelRefresh() Implements _QueryTable.CancelRefresh
    End Sub
    ''' <summary>
    ''' Read-write value typed as the XlCellInsertionMode enum. It decides how the result range is
    ''' adjusted when a refresh brings back a different number of rows.
    ''' </summary>
    <DispId(1590)> Public Overridable Property RefreshStyle() As Excel.XlCellInsertionMode Implements _QueryTable.RefreshStyle
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1590)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1590)> Set(<[In]()> ByVal pvarRefreshStyle As Excel.XlCellInsertionMode)
        End Set
    End Property
    ''' <summary>
    ''' A Boolean that Excel consults before a refresh. Setting it on the COM object affects later
    ''' Refresh calls made through this wrapper.
    ''' </summary>
    <DispId(1477)> Public Overridable Property EnableRefresh() As Boolean Implements _QueryTable.EnableRefresh
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1477)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1477)> Set(<[In]()> ByVal pvarEnableRefresh As Boolean)
        End Set
    End Property
    ''' <summary>
    ''' A Boolean passed straight to the COM object. The wrapper stores nothing itself.
    ''' </summary>
    <DispId(1481)> Public Overridable Property SavePassword() As Boolean Implements _QueryTable.SavePassword
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1481)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1481)> Set(<[In]()> ByVal pvarSavePassword As Boolean)
        End Set
    End Property
    ''' <summary>
    ''' Read-only Range marshaled as an interface pointer. There is no setter, so the destination
    ''' cannot be moved through this property.
    ''' </summary>
    <DispId(681)> Public Overridable ReadOnly Property Destination() As <MarshalAs(UnmanagedType.Interface)> Excel.Range Implements _QueryTable.Destination
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(681)> Get
        End Get
    End Property
    ''' <summary>
    ''' Typed Object and marshaled as a VARIANT (Struct), so it can hold whatever kind of value
    ''' Excel accepts or returns. Under Option Strict On, callers must convert the returned value
    ''' explicitly.
    ''' </summary>
    <DispId(1432)> Public Overridable Property Connection() As <MarshalAs(UnmanagedType.Struct)> Object Implements _QueryTable.Connection
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1432)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1432)> Set(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal pvarConnection As Object)
        End Set
    End Property
    ''' <summary>
    ''' A hidden VARIANT-typed property. Both accessors carry FHidden, and like Connection, its
    ''' value crosses the boundary as a VARIANT rather than a fixed type.
    ''' </summary>
    <DispId(1480)> Public Overridable Property Sql() As <MarshalAs(UnmanagedType.Struct)> Object Implements _QueryTable.Sql
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1480), TypeLibFunc(TypeLibFuncFlags.FHidden)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1480), TypeLibFunc(TypeLibFuncFlags.FHidden)> Set(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal pvarSql As Object)
        End Set
    End Property
    ''' <summary>
    ''' Read-write string marshaled as a BStr, with the setter's value flowing only into COM.
    ''' </summary>
    <DispId(1591)> Public Overridable Property PostText() As <MarshalAs(UnmanagedType.BStr)> String Implements _QueryTable.PostText
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1591)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1591)> Set(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal pvarPostText As String)
        End Set
    End Property
    ''' <summary>
    ''' Read-only Range for the cells the query results occupy. The range is produced by Excel, so
    ''' it can change after each refresh.
    ''' </summary>
    <DispId(1592)> Public Overridable ReadOnly Property ResultRange() As <MarshalAs(UnmanagedType.Interface)> Excel.Range Implements _QueryTable.ResultRange
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1592)> Get
        End Get
    End Property
    ''' <summary>
    ''' Removes the query table on the COM side. After this call, further use of the same wrapper
    ''' refers to an object Excel no longer keeps.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(117)> Public Overridable Sub Delete() Implements _QueryTable.Delete
    End Sub
    ''' <summary>
    ''' The optional parameter is an Object marshaled as a VARIANT. When a VB caller omits it, the
    ''' compiler passes Missing.Value, which COM receives as a "parameter not found" VARIANT, so
    ''' Excel falls back to the BackgroundQuery property. Returns the Boolean result reported by
    ''' Excel.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1417)> Public Overridable Function Refresh(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal BackgroundQuery As Object) As Boolean Implements _QueryTable.Refresh
    End Function
    ''' <summary>
    ''' Read-only reference to the Parameters collection, marshaled as an interface pointer. It has
    ''' no setter, so parameters are changed through the returned collection rather than by
    ''' replacing it.
    ''' </summary>
    <DispId(1593)> Public Overridable ReadOnly Property Parameters() As <MarshalAs(UnmanagedType.Interface)> Excel.Parameters Implements _QueryTable.Parameters
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1593)> Get
        End Get
    End Property
    ''' <summary>
    ''' Read-write object reference marshaled as IDispatch in both directions. It is typed Object,
    ''' so callers pass and receive late-bound recordset objects and must cast them under Option
    ''' Strict On.
    ''' </summary>
    <DispId(1165)> Public Overridable Property Recordset() As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _QueryTable.Recordset
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1165)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1165)> Set(<[In](), MarshalAs(UnmanagedType.IDispatch)> ByVal pvarRecordset As Object)
        End Set
    End Property
    ''' <summary>
    ''' A Boolean passed through to Excel. Like the other flags, it is not cached in managed code.
    ''' </summary>
    <DispId(692)> Public Overridable Property SaveData() As Boolean Implements _QueryTable.SaveData
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(692)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(692)> Set(<[In]()> ByVal pvarSaveData As Boolean)
        End Set
    End Property
    ''' <summary>
    ''' Hidden from type-library browsers through FHidden on both accessors, though the attribute
    ''' order differs between the getter and the setter. It is still callable normally.
    ''' </summary>
    <DispId(1594)> Public Overridable Property TablesOnlyFromHTML() As Boolean Implements _QueryTable.TablesOnlyFromHTML
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(1594)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1594), TypeLibFunc(TypeLibFuncFlags.FHidden)> Set(<[In]()> ByVal pvarTablesOnlyFromHTML As Boolean)
        End Set
    End Property
    ''' <summary>
    ''' Read-write Boolean stored only on the COM object.
    ''' </summary>
    <DispId(1595)> Public Overridable Property EnableEditing() As Boolean Implements _QueryTable.EnableEditing
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1595)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1595)> Set(<[In]()> ByVal pvarEnableEditing As Boolean)
        End Set
    End Property
    ''' <summary>
    ''' Typed as the XlPlatform enum and marshaled as its integer value. It is read by Excel when a
    ''' text-file source is parsed.
    ''' </summary>
    <DispId(1855)> Public Overridable Property TextFilePlatform() As Excel.XlPlatform Implements _QueryTable.TextFilePlatform
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1855)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1855)> Set(<[In]()> ByVal pdwPlatform As Excel.XlPlatform)
        End Set
    End Property
    ''' <summary>
    ''' A 32-bit Integer, matching a COM long. Range checks, if any, happen inside Excel, not in
    ''' this wrapper.
    ''' </summary>
    <DispId(1856)> Public Overridable Property TextFileStartRow() As Integer Implements _QueryTable.TextFileStartRow
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1856)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1856)> Set(<[In]()> ByVal pvarStartRow As Integer)
        End Set
    End Property
    ''' <summary>
    ''' Typed as the XlTextParsingType enum. It selects which of the following delimiter or
    ''' fixed-width settings Excel applies when it parses text.
    ''' </summary>
    <DispId(1857)> Public Overridable Property TextFileParseType() As Excel.XlTextParsingType Implements _QueryTable.TextFileParseType
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1857)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1857)> Set(<[In]()> ByVal pvarParseType As Excel.XlTextParsingType)
        End Set
    End Property
    ''' <summary>
    ''' Typed as the XlTextQualifier enum, passed as an integer, and read by Excel during text
    ''' parsing.
    ''' </summary>
    <DispId(1858)> Public Overridable Property TextFileTextQualifier() As Excel.XlTextQualifier Implements _QueryTable.TextFileTextQualifier
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1858)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1858)> Set(<[In]()> ByVal pvarTextQualifier As Excel.XlTextQualifier)
        End Set
    End Property
    ''' <summary>
    ''' A Boolean used with the delimiter flags below. It tells Excel how to handle runs of adjacent
    ''' delimiters while parsing text.
    ''' </summary>
    <DispId(1859)> Public Overridable Property TextFileConsecutiveDelimiter() As Boolean Implements _QueryTable.TextFileConsecutiveDelimiter
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1859)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1859)> Set(<[In]()> ByVal pvarConsecutiveDelimiter As Boolean)
        End Set
    End Property
    ''' <summary>
    ''' One of several independent Boolean delimiter flags. Any combination can be set, and Excel
    ''' applies the ones that are on.
    ''' </summary>
    <DispId(1860)> Public Overridable Property TextFileTabDelimiter() As Boolean Implements _QueryTable.TextFileTabDelimiter
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1860)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1860)> Set(<[In]()> ByVal pvarTabDelimiter As Boolean)
        End Set
    End Property
    ''' <summary>
    ''' A Boolean delimiter flag that works alongside the tab, comma, space and other-delimiter
    ''' settings.
    ''' </summary>
    <DispId(1861)> Public Overridable Property TextFileSemicolonDelimiter() As Boolean Implements _QueryTable.TextFileSemicolonDelimiter
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1861)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1861)> Set(<[In]()> ByVal pvarSemicolonDelimiter As Boolean)
        End Set
    End Property
    ''' <summary>
    ''' A Boolean delimiter flag passed straight to Excel, like the others in this group.
    ''' </summary>
    <DispId(1862)> Public Overridable Property TextFileCommaDelimiter() As Boolean Implements _QueryTable.TextFileCommaDelimiter
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1862)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1862)> Set(<[In]()> ByVal pvarCommaDelimiter As Boolean)
        End Set
    End Property
    ''' <summary>
    ''' A Boolean delimiter flag, stored on the COM side.
    ''' </summary>
    <DispId(1863)> Public Overridable Property TextFileSpaceDelimiter() As Boolean Implements _QueryTable.TextFileSpaceDelimiter
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1863)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1863)> Set(<[In]()> ByVal pvarSpaceDelimiter As Boolean)
        End Set
    End Property
    ''' <summary>
    ''' A BStr that supplies a custom delimiter string, used in addition to the Boolean delimiter
    ''' flags.
    ''' </summary>
    <DispId(1864)> Public Overridable Property TextFileOtherDelimiter() As <MarshalAs(UnmanagedType.BStr)> String Implements _QueryTable.TextFileOtherDelimiter
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1864)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1864)> Set(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal pvarOtherDelimiter As String)
        End Set
    End Property
    ''' <summary>
    ''' Marshaled as a VARIANT so that it can carry an array of per-column values. Under Option
    ''' Strict On, callers build the array, assign it as Object, and cast the value they read back.
    ''' </summary>
    <DispId(1865)> Public Overridable Property TextFileColumnDataTypes() As <MarshalAs(UnmanagedType.Struct)> Object Implements _QueryTable.TextFileColumnDataTypes
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1865)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1865)> Set(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal pvarDataTypes As Object)
        End Set
    End Property
    ''' <summary>
    ''' A VARIANT, like TextFileColumnDataTypes, so an array of widths can cross the boundary. It is
    ''' meaningful only when the parse type is fixed-width.
    ''' </summary>
    <DispId(1866)> Public Overridable Property TextFileFixedColumnWidths() As <MarshalAs(UnmanagedType.Struct)> Object Implements _QueryTable.TextFileFixedColumnWidths
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1866)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1866)> Set(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal pvarColumnWidths As Object)
        End Set
    End Property
    ''' <summary>
    ''' A Boolean that Excel consults on refresh. It is held on the COM object, not in managed code.
    ''' </summary>
    <DispId(1867)> Public Overridable Property PreserveColumnInfo() As Boolean Implements _QueryTable.PreserveColumnInfo
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1867)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1867)> Set(<[In]()> ByVal pvarPreserveColumnInfo As Boolean)
        End Set
    End Property
    ''' <summary>
    ''' A Boolean passed through to Excel. It affects how formatting is treated when a refresh
    ''' rewrites cells.
    ''' </summary>
    <DispId(1500)> Public Overridable Property PreserveFormatting() As Boolean Implements _QueryTable.PreserveFormatting
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1500)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1500)> Set(<[In]()> ByVal pvarPreserveFormatting As Boolean)
        End Set
    End Property
    ''' <summary>
    ''' A Boolean read by Excel when refreshed data is written to the sheet.
    ''' </summary>
    <DispId(1868)> Public Overridable Property AdjustColumnWidth() As Boolean Implements _QueryTable.AdjustColumnWidth
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1868)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1868)> Set(<[In]()> ByVal pvarAdjustColumnWidth As Boolean)
        End Set
    End Property
    ''' <summary>
    ''' Marshaled as a VARIANT, so Excel may accept or return forms other than a single string.
    ''' Callers must convert the value explicitly under Option Strict On.
    ''' </summary>
    <DispId(1829)> Public Overridable Property CommandText() As <MarshalAs(UnmanagedType.Struct)> Object Implements _QueryTable.CommandText
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1829)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1829)> Set(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal pvarCommandText As Object)
        End Set
    End Property
    ''' <summary>
    ''' Typed as the XlCmdType enum. It tells Excel how to interpret CommandText, so the two are
    ''' usually set together before a refresh.
    ''' </summary>
    <DispId(1830)> Public Overridable Property CommandType() As Excel.XlCmdType Implements _QueryTable.CommandType
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1830)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1830)> Set(<[In]()> ByVal pvarCommandType As Excel.XlCmdType)
        End Set
    End Property
    ''' <summary>
    ''' A Boolean for text-file sources, stored on the COM object and consulted when a refresh
    ''' starts.
    ''' </summary>
    <DispId(1869)> Public Overridable Property TextFilePromptOnRefresh() As Boolean Implements _QueryTable.TextFilePromptOnRefresh
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1869)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1869)> Set(<[In]()> ByVal pvarPromptOnRefresh As Boolean)
        End Set
    End Property
    ''' <summary>
    ''' Read-only enum reporting what kind of source backs this table. The enum type name is used
    ''' exactly as declared in the Excel namespace.
    ''' </summary>
    <DispId(1831)> Public Overridable ReadOnly Property QueryType() As Excel.xlQueryType Implements _QueryTable.QueryType
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1831)> Get
        End Get
    End Property
    ''' <summary>
    ''' A Boolean held by Excel that decides whether the connection stays open between refreshes.
    ''' </summary>
    <DispId(1832)> Public Overridable Property MaintainConnection() As Boolean Implements _QueryTable.MaintainConnection
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1832)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1832)> Set(<[In]()> ByVal pvarMaintainConnection As Boolean)
        End Set
    End Property
    ''' <summary>
    ''' A BStr separator used when text is parsed. It is read by Excel during the next refresh, not
    ''' when it is assigned.
    ''' </summary>
    <DispId(1870)> Public Overridable Property TextFileDecimalSeparator() As <MarshalAs(UnmanagedType.BStr)> String Implements _QueryTable.TextFileDecimalSeparator
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1870)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1870)> Set(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal pvarDecimalSeparator As String)
        End Set
    End Property
    ''' <summary>
    ''' A BStr separator, applied by Excel alongside TextFileDecimalSeparator when it parses numbers
    ''' from text.
    ''' </summary>
    <DispId(1871)> Public Overridable Property TextFileThousandsSeparator() As <MarshalAs(UnmanagedType.BStr)> String Implements _QueryTable.TextFileThousandsSeparator
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1871)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1871)> Set(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal pvarThousandsSeparator As String)
        End Set
    End Property
    ''' <summary>
    ''' A 32-bit Integer interval for automatic refresh. The setter's parameter is named differently
    ''' from the property, but it carries the same value.
    ''' </summary>
    <DispId(1833)> Public Overridable Property RefreshPeriod() As Integer Implements _QueryTable.RefreshPeriod
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1833)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1833)> Set(<[In]()> ByVal pvarRefreshRate As Integer)
        End Set
    End Property
    ''' <summary>
    ''' Takes no arguments and returns nothing. It restarts the automatic refresh countdown kept by
    ''' Excel for the interval in RefreshPeriod.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1834)> Public Overridable Sub ResetTimer() Implements _QueryTable.ResetTimer
    End Sub
    ''' <summary>
    ''' Typed as the xlWebSelectionType enum. It determines whether WebTables is consulted when a
    ''' web source is imported.
    ''' </summary>
    <DispId(1872)> Public Overridable Property WebSelectionType() As Excel.xlWebSelectionType Implements _QueryTable.WebSelectionType
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1872)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1872)> Set(<[In]()> ByVal pvarSelectionType As Excel.xlWebSelectionType)
        End Set
    End Property
    ''' <summary>
    ''' Typed as the xlWebFormatting enum and passed as its integer value. It is applied when web
    ''' content is imported.
    ''' </summary>
    <DispId(1873)> Public Overridable Property WebFormatting() As Excel.xlWebFormatting Implements _QueryTable.WebFormatting
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1873)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1873)> Set(<[In]()> ByVal pvarFormatting As Excel.xlWebFormatting)
        End Set
    End Property
    ''' <summary>
    ''' A BStr list used when the web selection type picks specific tables. Excel parses its
    ''' contents, not this wrapper.
    ''' </summary>
    <DispId(1874)> Public Overridable Property WebTables() As <MarshalAs(UnmanagedType.BStr)> String Implements _QueryTable.WebTables
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1874)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1874)> Set(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal pvarTables As String)
        End Set
    End Property
    ''' <summary>
    ''' A Boolean for web imports, applied by Excel to preformatted text blocks.
    ''' </summary>
    <DispId(1875)> Public Overridable Property WebPreFormattedTextToColumns() As Boolean Implements _QueryTable.WebPreFormattedTextToColumns
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1875)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1875)> Set(<[In]()> ByVal pvarPreFormattedTextToColumns As Boolean)
        End Set
    End Property
    ''' <summary>
    ''' A Boolean for web imports, read by Excel together with the other web options on refresh.
    ''' </summary>
    <DispId(1876)> Public Overridable Property WebSingleBlockTextImport() As Boolean Implements _QueryTable.WebSingleBlockTextImport
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1876)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1876)> Set(<[In]()> ByVal pvarSingleBlockTextImport As Boolean)
        End Set
    End Property
    ''' <summary>
    ''' A Boolean for web imports that controls date recognition. It is held only on the COM object.
    ''' </summary>
    <DispId(1877)> Public Overridable Property WebDisableDateRecognition() As Boolean Implements _QueryTable.WebDisableDateRecognition
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1877)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1877)> Set(<[In]()> ByVal pvarDisableDateRecognition As Boolean)
        End Set
    End Property
    ''' <summary>
    ''' A Boolean for web imports, used with the other web parsing flags. As with every member here,
    ''' no managed code runs between the caller and Excel.
    ''' </summary>
    <DispId(1878)> Public Overridable Property WebConsecutiveDelimitersAsOne() As Boolean Implements _QueryTable.WebConsecutiveDelimitersAsOne
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1878)> Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1878)> Set(<[In]()> ByVal pvarConsecutiveDelimitersAsOne As Boolean)
        End Set
    End Property
End Class
End Namespace
