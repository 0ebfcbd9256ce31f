Imports System.Runtime.InteropServices

Namespace Excel

''' <summary>
''' The members that QueryTableClass implements, with the DispIds and interop attributes it gives them.
''' </summary>
Public Interface _QueryTable
    ''' <summary>
    ''' Application, Creator and Parent use DispIds 148, 149 and 150, the same values _Workbook and
    ''' _Worksheet give them. Application comes back as an interface pointer, while Parent comes
    ''' back as raw IDispatch that the caller must cast.
    ''' </summary>
    <DispId(148)> ReadOnly Property Application() As <MarshalAs(UnmanagedType.Interface)> Excel.Application
    <DispId(149)> ReadOnly Property Creator() As Excel.XlCreator
    <DispId(150)> ReadOnly Property Parent() As <MarshalAs(UnmanagedType.IDispatch)> Object
    <DispId(110)> Property Name() As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(1584)> Property FieldNames() As Boolean
    <DispId(1585)> Property RowNumbers() As Boolean
    <DispId(1586)> Property FillAdjacentFormulas() As Boolean
    <DispId(695)> Property HasAutoFormat() As Boolean
    <DispId(1479)> Property RefreshOnFileOpen() As Boolean
    ''' <summary>
    ''' Refreshing and FetchedRowOverflow are read-only, so they can be read but not set through
    ''' this interface.
    ''' </summary>
    <DispId(1587)> ReadOnly Property Refreshing() As Boolean
    <DispId(1588)> ReadOnly Property FetchedRowOverflow() As Boolean
    <DispId(1427)> Property BackgroundQuery() As Boolean
    ''' <summary>
    ''' CancelRefresh, Delete and ResetTimer are Subs with no return value, while Refresh returns a
    ''' Boolean.
    ''' </summary>
    <DispId(1589)> Sub CancelRefresh()
    <DispId(1590)> Property RefreshStyle() As Excel.XlCellInsertionMode
    <DispId(1477)> Property EnableRefresh() As Boolean
    <DispId(1481)> Property SavePassword() As Boolean
    <DispId(681)> ReadOnly Property Destination() As <MarshalAs(UnmanagedType.Interface)> Excel.Range
    ''' <summary>
    ''' Connection, Sql and CommandText are typed as VARIANT, so any value the server accepts can be
    ''' assigned, for example a String. Assigning a String array marshals as a SAFEARRAY of BSTRs.
    ''' </summary>
    <DispId(1432)> Property Connection() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1480)> Property Sql() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1591)> Property PostText() As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(1592)> ReadOnly Property ResultRange() As <MarshalAs(UnmanagedType.Interface)> Excel.Range
    <DispId(117)> Sub Delete()
    ''' <summary>
    ''' The BackgroundQuery parameter is independent of the BackgroundQuery property at DispId 1427.
    ''' It is marked with OptionalAttribute, has no default in this declaration, and travels as a
    ''' VARIANT.
    ''' </summary>
    <DispId(1417)> Function Refresh(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal BackgroundQuery As Object) As Boolean
    <DispId(1593)> ReadOnly Property Parameters() As <MarshalAs(UnmanagedType.Interface)> Excel.Parameters
    <DispId(1165)> Property Recordset() As <MarshalAs(UnmanagedType.IDispatch)> Object
    <DispId(692)> Property SaveData() As Boolean
    <DispId(1594)> Property TablesOnlyFromHTML() As Boolean
    <DispId(1595)> Property EnableEditing() As Boolean
    <DispId(1855)> Property TextFilePlatform() As Excel.XlPlatform
    <DispId(1856)> Property TextFileStartRow() As Integer
    <DispId(1857)> Property TextFileParseType() As Excel.XlTextParsingType
    <DispId(1858)> Property TextFileTextQualifier() As Excel.XlTextQualifier
    <DispId(1859)> Property TextFileConsecutiveDelimiter() As Boolean
    <DispId(1860)> Property TextFileTabDelimiter() As Boolean
    <DispId(1861)> Property TextFileSemicolonDelimiter() As Boolean
    <DispId(1862)> Property TextFileCommaDelimiter() As Boolean
    <DispId(1863)> Property TextFileSpaceDelimiter() As Boolean
    <DispId(1864)> Property TextFileOtherDelimiter() As <MarshalAs(UnmanagedType.BStr)> String
    ''' <summary>
    ''' TextFileColumnDataTypes and TextFileFixedColumnWidths are VARIANTs, so an array can be
    ''' assigned. A .NET Integer array such as {1, 2, 2} marshals as a three-element SAFEARRAY of
    ''' 32-bit integers.
    ''' </summary>
    <DispId(1865)> Property TextFileColumnDataTypes() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1866)> Property TextFileFixedColumnWidths() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1867)> Property PreserveColumnInfo() As Boolean
    <DispId(1500)> Property PreserveFormatting() As Boolean
    <DispId(1868)> Property AdjustColumnWidth() As Boolean
    <DispId(1829)> Property CommandText() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1830)> Property CommandType() As Excel.XlCmdType
    <DispId(1869)> Property TextFilePromptOnRefresh() As Boolean
    ''' <summary>
    ''' xlQueryType, xlWebSelectionType and xlWebFormatting start with a lowercase x, unlike most
    ''' Excel enum names here, but VB resolves names without regard to case, so the spelling does
    ''' not change which declaration they bind to.
    ''' </summary>
    <DispId(1831)> ReadOnly Property QueryType() As Excel.xlQueryType
    <DispId(1832)> Property MaintainConnection() As Boolean
    <DispId(1870)> Property TextFileDecimalSeparator() As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(1871)> Property TextFileThousandsSeparator() As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(1833)> Property RefreshPeriod() As Integer
    <DispId(1834)> Sub ResetTimer()
    <DispId(1872)> Property WebSelectionType() As Excel.xlWebSelectionType
    <DispId(1873)> Property WebFormatting() As Excel.xlWebFormatting
    <DispId(1874)> Property WebTables() As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(1875)> Property WebPreFormattedTextToColumns() As Boolean
    <DispId(1876)> Property WebSingleBlockTextImport() As Boolean
    <DispId(1877)> Property WebDisableDateRecognition() As Boolean
    <DispId(1878)> Property WebConsecutiveDelimitersAsOne() As Boolean
End Interface

''' <summary>
''' QueryTable declares nothing of its own, so code typed against it sees exactly the _QueryTable
''' members and their DispIds.
''' </summary>
Public Interface QueryTable
    Inherits _QueryTable
End Interface

End Namespace
