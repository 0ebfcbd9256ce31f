Imports System.Runtime.InteropServices

Namespace Excel

''' <summary>
''' The members that WorkbookClass implements, with the DispIds and interop attributes it gives them.
''' </summary>
Public Interface _Workbook
    ''' <summary>
    ''' Apart from a few IDispatch returns, _Workbook puts no MarshalAs on its members.
    ''' Interface-typed values therefore marshal as interface pointers, String as BSTR and Object as
    ''' VARIANT, following the runtime's defaults for COM interfaces.
    ''' </summary>
    <DispId(148)> ReadOnly Property Application() As Excel.Application
    <DispId(149)> ReadOnly Property Creator() As Excel.XlCreator
    <DispId(150)> ReadOnly Property Parent() As <MarshalAs(UnmanagedType.IDispatch)> Object
    <DispId(1441)> Property AcceptLabelsInFormulas() As Boolean
    ''' <summary>
    ''' LCIDConversion(0) makes the runtime insert a locale identifier as the first and only
    ''' unmanaged argument of Activate. The identifier comes from the calling thread's culture, not
    ''' from the caller.
    ''' </summary>
    <DispId(304), LCIDConversion(0)> Sub Activate()
    <DispId(183)> ReadOnly Property ActiveChart() As Excel.Chart
    <DispId(307)> ReadOnly Property ActiveSheet() As <MarshalAs(UnmanagedType.IDispatch)> Object
    ''' <summary>
    ''' Author, Comments, Keywords, Subject and Title are plain String properties, so they rely on
    ''' default BSTR marshalling.
    ''' </summary>
    <DispId(574)> Property Author() As String
    <DispId(1442)> Property AutoUpdateFrequency() As Integer
    <DispId(1443)> Property AutoUpdateSaveChanges() As Boolean
    <DispId(1444)> Property ChangeHistoryDuration() As Integer
    ''' <summary>
    ''' BuiltinDocumentProperties and CustomDocumentProperties return raw IDispatch, so callers
    ''' reach their members late-bound or by casting.
    ''' </summary>
    <DispId(1176)> ReadOnly Property BuiltinDocumentProperties() As <MarshalAs(UnmanagedType.IDispatch)> Object
    ''' <summary>
    ''' The LCIDConversion index counts unmanaged parameters from zero, so 3 here puts the locale
    ''' identifier after Mode, WritePassword and Notify. The index equals the parameter count
    ''' throughout this interface, for example 11 on SaveAs and 16 on PivotTableWizard, so the
    ''' identifier is the last unmanaged argument.
    ''' </summary>
    <DispId(989), LCIDConversion(3)> Sub ChangeFileAccess(ByVal Mode As Excel.XlFileAccess, Optional ByVal WritePassword As Object = Nothing, Optional ByVal Notify As Object = Nothing)
    <DispId(802), LCIDConversion(3)> Sub ChangeLink(ByVal Name As String, ByVal NewName As String, Optional ByVal Type As Excel.XlLinkType = Excel.XlLinkType.xlLinkTypeExcelLinks)
    <DispId(121)> ReadOnly Property Charts() As Excel.Sheets
    ''' <summary>
    ''' Omitted Object arguments default to Nothing, which marshals as an empty VARIANT rather than
    ''' as an absent argument. A caller who needs the server to see an argument as not supplied
    ''' passes System.Reflection.Missing.Value instead.
    ''' </summary>
    <DispId(277), LCIDConversion(3)> Sub Close(Optional ByVal SaveChanges As Object = Nothing, Optional ByVal Filename As Object = Nothing, Optional ByVal RouteWorkbook As Object = Nothing)
    <DispId(1373)> ReadOnly Property CodeName() As String
    ''' <summary>
    ''' _CodeName is settable while CodeName is read-only. They have different DispIds, so they are
    ''' separate dispatch entries even though their names differ only by the underscore.
    ''' </summary>
    <DispId(-2147418112)> Property _CodeName() As String
    <DispId(1439)> ReadOnly Property CommandBars() As Office.CommandBars
    <DispId(575)> Property Comments() As String
    <DispId(1175)> Property ConflictResolution() As Excel.XlSaveConflictResolution
    <DispId(1190)> ReadOnly Property Container() As <MarshalAs(UnmanagedType.IDispatch)> Object
    <DispId(287)> ReadOnly Property CreateBackup() As Boolean
    <DispId(1177)> ReadOnly Property CustomDocumentProperties() As <MarshalAs(UnmanagedType.IDispatch)> Object
    <DispId(403)> Property Date1904() As Boolean
    <DispId(397), LCIDConversion(1)> Sub DeleteNumberFormat(ByVal NumberFormat As String)
    <DispId(764)> ReadOnly Property DialogSheets() As Excel.Sheets
    <DispId(404)> Property DisplayDrawingObjects() As Excel.xlDisplayDrawingObjects
    ''' <summary>
    ''' ExclusiveAccess receives the locale identifier as its only unmanaged argument and hands the
    ''' server's Boolean result back as the managed return value.
    ''' </summary>
    <DispId(1168), LCIDConversion(0)> Function ExclusiveAccess() As Boolean
    <DispId(288)> ReadOnly Property FileFormat() As Excel.XlFileFormat
    <DispId(973), LCIDConversion(0)> Sub ForwardMailer()
    <DispId(289)> ReadOnly Property FullName() As String
    <DispId(976)> Property HasMailer() As Boolean
    <DispId(290)> ReadOnly Property HasPassword() As Boolean
    <DispId(950)> Property HasRoutingSlip() As Boolean
    <DispId(1445)> Property IsAddin() As Boolean
    <DispId(577)> Property Keywords() As String
    ''' <summary>
    ''' Name and LinkInfoArg are required, while Type and EditionRef are optional VARIANTs.
    ''' LCIDConversion(4) puts the locale identifier fifth, and the result is an untyped VARIANT.
    ''' </summary>
    <DispId(807), LCIDConversion(4)> Function LinkInfo(ByVal Name As String, ByVal LinkInfoArg As Excel.XlLinkInfo, Optional ByVal Type As Object = Nothing, Optional ByVal EditionRef As Object = Nothing) As Object
    <DispId(808), LCIDConversion(1)> Function LinkSources(Optional ByVal Type As Object = Nothing) As Object
    <DispId(979)> ReadOnly Property Mailer() As Excel.Mailer
    ''' <summary>
    ''' MergeWorkbook has no LCIDConversion and takes Filename as a required VARIANT.
    ''' </summary>
    <DispId(1446)> Sub MergeWorkbook(ByVal Filename As Object)
    <DispId(582)> ReadOnly Property Modules() As Excel.Sheets
    <DispId(1169)> ReadOnly Property MultiUserEditing() As Boolean
    <DispId(110)> ReadOnly Property Name() As String
    <DispId(442)> ReadOnly Property Names() As Excel.Names
    <DispId(280), LCIDConversion(0)> Function NewWindow() As Excel.Window
    <DispId(1178)> Property OnSave() As String
    <DispId(1031)> Property OnSheetActivate() As String
    <DispId(1081)> Property OnSheetDeactivate() As String
    ''' <summary>
    ''' OpenLinks takes Name as a required String before two optional VARIANTs, and
    ''' LCIDConversion(3) puts the locale identifier fourth. [ReadOnly] is bracketed because
    ''' ReadOnly is a VB keyword.
    ''' </summary>
    <DispId(803), LCIDConversion(3)> Sub OpenLinks(ByVal Name As String, Optional ByVal [ReadOnly] As Object = Nothing, Optional ByVal Type As Object = Nothing)
    <DispId(291)> ReadOnly Property Path() As String
    <DispId(1447)> Property PersonalViewListSettings() As Boolean
    <DispId(1448)> Property PersonalViewPrintSettings() As Boolean
    <DispId(1449)> Function PivotCaches() As Excel.PivotCaches
    <DispId(1166), LCIDConversion(1)> Sub Post(Optional ByVal DestName As Object = Nothing)
    <DispId(405)> Property PrecisionAsDisplayed() As Boolean
    ''' <summary>
    ''' _PrintOut is hidden and non-browsable and takes seven arguments with LCIDConversion(7).
    ''' PrintOut at DispId 1772 adds PrToFileName and uses LCIDConversion(8), so the two are
    ''' separate dispatch entries.
    ''' </summary>
    <TypeLibFunc(TypeLibFuncFlags.FHidden Or TypeLibFuncFlags.FNonBrowsable), DispId(905), LCIDConversion(7)> Sub _PrintOut(Optional ByVal From As Object = Nothing, Optional ByVal [To] As Object = Nothing, Optional ByVal Copies As Object = Nothing, Optional ByVal Preview As Object = Nothing, Optional ByVal ActivePrinter As Object = Nothing, Optional ByVal PrintToFile As Object = Nothing, Optional ByVal Collate As Object = Nothing)
    <DispId(281), LCIDConversion(1)> Sub PrintPreview(Optional ByVal EnableChanges As Object = Nothing)
    ''' <summary>
    ''' Protect carries no LCIDConversion, so the unmanaged call receives exactly its three VARIANT
    ''' arguments.
    ''' </summary>
    <DispId(282)> Sub Protect(Optional ByVal Password As Object = Nothing, Optional ByVal [Structure] As Object = Nothing, Optional ByVal Windows As Object = Nothing)
    <DispId(1450)> Sub ProtectSharing(Optional ByVal Filename As Object = Nothing, Optional ByVal Password As Object = Nothing, Optional ByVal WriteResPassword As Object = Nothing, Optional ByVal ReadOnlyRecommended As Object = Nothing, Optional ByVal CreateBackup As Object = Nothing, Optional ByVal SharingPassword As Object = Nothing)
    <DispId(588)> ReadOnly Property ProtectStructure() As Boolean
    <DispId(295)> ReadOnly Property ProtectWindows() As Boolean
    <DispId(296)> ReadOnly Property [ReadOnly]() As Boolean
    <DispId(297)> ReadOnly Property ReadOnlyRecommended() As Boolean
    <DispId(1452)> Sub RefreshAll()
    <DispId(977), LCIDConversion(0)> Sub Reply()
    <DispId(978), LCIDConversion(0)> Sub ReplyAll()
    ''' <summary>
    ''' RemoveUser takes a plain Integer Index and no locale identifier.
    ''' </summary>
    <DispId(1453)> Sub RemoveUser(ByVal Index As Integer)
    <DispId(1172)> ReadOnly Property RevisionNumber() As Integer
    <DispId(946), LCIDConversion(0)> Sub Route()
    <DispId(951)> ReadOnly Property Routed() As Boolean
    <DispId(949)> ReadOnly Property RoutingSlip() As Excel.RoutingSlip
    <DispId(634), LCIDConversion(1)> Sub RunAutoMacros(ByVal Which As Excel.XlRunAutoMacro)
    <DispId(283), LCIDConversion(0)> Sub Save()
    ''' <summary>
    ''' AccessMode is the only enum-typed parameter of SaveAs, so its default xlNoChange is compiled
    ''' into each caller. The other ten parameters default to Nothing and reach the server as empty
    ''' VARIANTs, followed by the locale identifier as the twelfth unmanaged argument.
    ''' </summary>
    <DispId(284), LCIDConversion(11)> Sub SaveAs(Optional ByVal Filename As Object = Nothing, Optional ByVal FileFormat As Object = Nothing, Optional ByVal Password As Object = Nothing, Optional ByVal WriteResPassword As Object = Nothing, Optional ByVal ReadOnlyRecommended As Object = Nothing, Optional ByVal CreateBackup As Object = Nothing, Optional ByVal AccessMode As Excel.XlSaveAsAccessMode = Excel.XlSaveAsAccessMode.xlNoChange, Optional ByVal ConflictResolution As Object = Nothing, Optional ByVal AddToMru As Object = Nothing, Optional ByVal TextCodepage As Object = Nothing, Optional ByVal TextVisualLayout As Object = Nothing)
    <DispId(175), LCIDConversion(1)> Sub SaveCopyAs(Optional ByVal Filename As Object = Nothing)
    <DispId(298)> Property Saved() As Boolean
    <DispId(406)> Property SaveLinkValues() As Boolean
    <DispId(947), LCIDConversion(3)> Sub SendMail(ByVal Recipients As Object, Optional ByVal Subject As Object = Nothing, Optional ByVal ReturnReceipt As Object = Nothing)
    ''' <summary>
    ''' SendMailer combines an optional VARIANT with an enum defaulting to xlPriorityNormal, and
    ''' LCIDConversion(2) appends the locale identifier after Priority.
    ''' </summary>
    <DispId(980), LCIDConversion(2)> Sub SendMailer(Optional ByVal FileFormat As Object = Nothing, Optional ByVal Priority As Excel.XlPriority = Excel.XlPriority.xlPriorityNormal)
    <DispId(809), LCIDConversion(2)> Sub SetLinkOnData(ByVal Name As String, Optional ByVal Procedure As Object = Nothing)
    <DispId(485)> ReadOnly Property Sheets() As Excel.Sheets
    <DispId(1171)> Property ShowConflictHistory() As Boolean
    <DispId(493)> ReadOnly Property Styles() As Excel.Styles
    <DispId(953)> Property Subject() As String
    <DispId(199)> Property Title() As String
    ''' <summary>
    ''' Unprotect passes its password VARIANT plus a locale identifier through LCIDConversion(1),
    ''' whereas UnprotectSharing has no LCIDConversion.
    ''' </summary>
    <DispId(285), LCIDConversion(1)> Sub Unprotect(Optional ByVal Password As Object = Nothing)
    <DispId(1455)> Sub UnprotectSharing(Optional ByVal SharingPassword As Object = Nothing)
    <DispId(995), LCIDConversion(0)> Sub UpdateFromFile()
    <DispId(804), LCIDConversion(2)> Sub UpdateLink(Optional ByVal Name As Object = Nothing, Optional ByVal Type As Object = Nothing)
    <DispId(411)> Property UpdateRemoteReferences() As Boolean
    <DispId(1210)> Property UserControl() As Boolean
    ''' <summary>
    ''' UserStatus is typed Object, so callers get whatever the VARIANT held and check its runtime
    ''' type before indexing it.
    ''' </summary>
    <DispId(1173)> ReadOnly Property UserStatus() As Object
    <DispId(1456)> ReadOnly Property CustomViews() As Excel.CustomViews
    <DispId(430)> ReadOnly Property Windows() As Excel.Windows
    <DispId(494)> ReadOnly Property Worksheets() As Excel.Sheets
    <DispId(299)> ReadOnly Property WriteReserved() As Boolean
    <DispId(300)> ReadOnly Property WriteReservedBy() As String
    <DispId(581)> ReadOnly Property Excel4IntlMacroSheets() As Excel.Sheets
    <DispId(579)> ReadOnly Property Excel4MacroSheets() As Excel.Sheets
    <DispId(1457)> Property TemplateRemoveExtData() As Boolean
    ''' <summary>
    ''' [When] is bracketed because When is a VB keyword; AcceptAllChanges and RejectAllChanges
    ''' bracket it too.
    ''' </summary>
    <DispId(1458)> Sub HighlightChangesOptions(Optional ByVal [When] As Object = Nothing, Optional ByVal Who As Object = Nothing, Optional ByVal Where As Object = Nothing)
    <DispId(1461)> Property HighlightChangesOnScreen() As Boolean
    <DispId(1462)> Property KeepChangeHistory() As Boolean
    <DispId(1463)> Property ListChangesOnNewSheet() As Boolean
    ''' <summary>
    ''' Days is the one required parameter and is a plain Integer, while SharingPassword is an
    ''' optional VARIANT.
    ''' </summary>
    <DispId(1464)> Sub PurgeChangeHistoryNow(ByVal Days As Integer, Optional ByVal SharingPassword As Object = Nothing)
    <DispId(1466)> Sub AcceptAllChanges(Optional ByVal [When] As Object = Nothing, Optional ByVal Who As Object = Nothing, Optional ByVal Where As Object = Nothing)
    <DispId(1467)> Sub RejectAllChanges(Optional ByVal [When] As Object = Nothing, Optional ByVal Who As Object = Nothing, Optional ByVal Where As Object = Nothing)
    ''' <summary>
    ''' PivotTableWizard here is a hidden Sub with sixteen optional VARIANTs and LCIDConversion(16).
    ''' _Worksheet gives the same DispId 684 to a visible Function that returns PivotTable.
    ''' </summary>
    <DispId(684), LCIDConversion(16), TypeLibFunc(TypeLibFuncFlags.FHidden)> Sub PivotTableWizard(Optional ByVal SourceType As Object = Nothing, Optional ByVal SourceData As Object = Nothing, Optional ByVal TableDestination As Object = Nothing, Optional ByVal TableName As Object = Nothing, Optional ByVal RowGrand As Object = Nothing, Optional ByVal ColumnGrand As Object = Nothing, Optional ByVal SaveData As Object = Nothing, Optional ByVal HasAutoFormat As Object = Nothing, Optional ByVal AutoPage As Object = Nothing, Optional ByVal Reserved As Object = Nothing, Optional ByVal BackgroundQuery As Object = Nothing, Optional ByVal OptimizeCache As Object = Nothing, Optional ByVal PageFieldOrder As Object = Nothing, Optional ByVal PageFieldWrapCount As Object = Nothing, Optional ByVal ReadData As Object = Nothing, Optional ByVal Connection As Object = Nothing)
    <DispId(1468)> Sub ResetColors()
    ''' <summary>
    ''' VBProject returns a type from the VBIDE library, and CommandBars, ReloadAs and HTMLProject
    ''' use Office library types, so those references must resolve for this interface to compile.
    ''' </summary>
    <DispId(1469)> ReadOnly Property VBProject() As VBIDE.VBProject
    <DispId(1470)> Sub FollowHyperlink(ByVal Address As String, Optional ByVal SubAddress As Object = Nothing, Optional ByVal NewWindow As Object = Nothing, Optional ByVal AddHistory As Object = Nothing, Optional ByVal ExtraInfo As Object = Nothing, Optional ByVal Method As Object = Nothing, Optional ByVal HeaderInfo As Object = Nothing)
    <DispId(1476)> Sub AddToFavorites()
    <DispId(1769)> ReadOnly Property IsInplace() As Boolean
    ''' <summary>
    ''' PrintOut has eight parameters and LCIDConversion(8), so the locale identifier follows
    ''' PrToFileName as the ninth unmanaged argument.
    ''' </summary>
    <DispId(1772), LCIDConversion(8)> Sub PrintOut(Optional ByVal From As Object = Nothing, Optional ByVal [To] As Object = Nothing, Optional ByVal Copies As Object = Nothing, Optional ByVal Preview As Object = Nothing, Optional ByVal ActivePrinter As Object = Nothing, Optional ByVal PrintToFile As Object = Nothing, Optional ByVal Collate As Object = Nothing, Optional ByVal PrToFileName As Object = Nothing)
    <DispId(1818)> Sub WebPagePreview()
    <DispId(1819)> ReadOnly Property PublishObjects() As Excel.PublishObjects
    <DispId(1820)> ReadOnly Property WebOptions() As Excel.WebOptions
    <DispId(1821)> Sub ReloadAs(ByVal Encoding As Office.MsoEncoding)
    <DispId(1823)> ReadOnly Property HTMLProject() As Office.HTMLProject
    <DispId(1824)> Property EnvelopeVisible() As Boolean
    <DispId(1806)> ReadOnly Property CalculationVersion() As Integer
    ''' <summary>
    ''' FHidden keeps Dummy1 and sblt out of type browsers, but they remain ordinary callable
    ''' members of the interface.
    ''' </summary>
    <DispId(1782), TypeLibFunc(TypeLibFuncFlags.FHidden)> Sub Dummy1(ByVal unused As Integer)
    <DispId(1826), TypeLibFunc(TypeLibFuncFlags.FHidden)> Sub sblt(ByVal s As String)
    <DispId(1828)> ReadOnly Property VBASigned() As Boolean
End Interface

''' <summary>
''' Workbook declares nothing of its own, so every call made through it resolves to a _Workbook
''' member.
''' </summary>
Public Interface Workbook
    Inherits _Workbook
End Interface

End Namespace
