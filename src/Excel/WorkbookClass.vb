' Declares a managed wrapper for a COM workbook class. The runtime creates the unmanaged object
' from the class identifier in the Guid attribute and forwards member calls to it, so the empty
' bodies hold no managed logic and the class keeps no fields of its own. Each property and method
' implements the matching member of _Workbook. A DispIdAttribute on each fixes the dispatch
' identifier that late-bound callers use, and property accessors repeat that identifier.
' LCIDConversion attributes insert the caller's locale into the unmanaged argument list at the
' stated index, so managed callers never pass it. The events at the end implement
' WorkbookEvents_Event and arrive through the source interface named on the class.
Namespace Excel

''' <summary>
''' ComImport with the Guid makes New create the unmanaged object from that class identifier, and
''' FCanCreate records that the type can be instantiated. ClassInterfaceType.None stops a class
''' interface from being generated, so callers see only the implemented interfaces.
''' ComSourceInterfaces takes a null-terminated list of outgoing interface names, which is why
''' vbNullChar is appended to the single name. The Guid text is split across two lines only by
''' string concatenation, and the joined value must stay exactly as written.
''' </summary>
<System.Runtime.InteropServices.ComImportAttribute(), _
 System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate), _
 System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None), _
 System.Runtime.InteropServices.ComSourceInterfacesAttribute("Excel.WorkbookEvents" & vbNullChar), System.Runtime.InteropServices.Guid("00020819-0000-0000-C000-00" & _
    "0000000046")> _
Public Class WorkbookClass
    Implements Workbook
    Implements Excel._Workbook
    Implements Excel.WorkbookEvents_Event


    ''' <summary>
    ''' Read-only, so only a Get accessor exists. The accessor repeats dispatch identifier 148 so
    ''' the property and its getter agree; changing one without the other would point them at
    ''' different dispatch members.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(148)> _
    Public Overridable Overloads ReadOnly Property Application() As Excel.Application Implements Excel._Workbook.Application

        <System.Runtime.InteropServices.DispIdAttribute(148)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' The XlCreator enum is marshaled as its underlying integer, so the value comes back from the
    ''' COM object unchanged.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(149)> _
    Public Overridable Overloads ReadOnly Property Creator() As Excel.XlCreator Implements Excel._Workbook.Creator

        <System.Runtime.InteropServices.DispIdAttribute(149)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' MarshalAs IDispatch means the unmanaged side returns an IDispatch pointer, which the runtime
    ''' wraps as an Object. Callers must use late binding or cast the result to a known interface to
    ''' reach its members.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(150)> _
    Public Overridable Overloads ReadOnly Property Parent() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)> Object Implements Excel._Workbook.Parent

        <System.Runtime.InteropServices.DispIdAttribute(150)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' Read-write Boolean: the Set accessor receives the new value as Arg1, and both accessors
    ''' share identifier 1441, so a dispatch caller reads and writes through one member.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1441)> _
    Public Overridable Overloads Property AcceptLabelsInFormulas() As Boolean Implements Excel._Workbook.AcceptLabelsInFormulas

        <System.Runtime.InteropServices.DispIdAttribute(1441)> _
         Get

        End Get

        <System.Runtime.InteropServices.DispIdAttribute(1441)> _
         Set(ByVal Arg1 As Boolean)

        End Set

    End Property

    ''' <summary>
    ''' LCIDConversion(0) on a method with no managed parameters makes the locale the only unmanaged
    ''' argument, so a caller just writes Activate() and the runtime supplies the locale. This Sub's
    ''' name is why the workbook Activate event at the bottom of the class has to be declared under
    ''' another name.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(304), System.Runtime.InteropServices.LCIDConversion(0)> _
    Public Overridable Overloads Sub Activate() Implements Excel._Workbook.Activate

    End Sub

    <System.Runtime.InteropServices.DispIdAttribute(183)> _
    Public Overridable Overloads ReadOnly Property ActiveChart() As Excel.Chart Implements Excel._Workbook.ActiveChart

        <System.Runtime.InteropServices.DispIdAttribute(183)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' Typed as an IDispatch-marshaled Object rather than a sheet interface, so the caller must
    ''' cast it or late-bind before using it.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(307)> _
    Public Overridable Overloads ReadOnly Property ActiveSheet() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)> Object Implements Excel._Workbook.ActiveSheet

        <System.Runtime.InteropServices.DispIdAttribute(307)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' Both accessors carry FHidden, which hides them in type-library browsers without changing how
    ''' calls work. With LCIDConversion(0) the getter's unmanaged call takes only the locale, and
    ''' the setter takes the locale first and then Arg1 as the second argument.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(574)> _
    Public Overridable Overloads Property Author() As String Implements Excel._Workbook.Author

        <System.Runtime.InteropServices.DispIdAttribute(574), System.Runtime.InteropServices.LCIDConversion(0), System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)> _
        Get

        End Get

        <System.Runtime.InteropServices.DispIdAttribute(574), System.Runtime.InteropServices.LCIDConversion(0), System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)> _
         Set(ByVal Arg1 As String)

        End Set

    End Property

    ''' <summary>
    ''' VB Integer is 32 bits, matching a COM long. Neither accessor declares a locale conversion,
    ''' so the unmanaged put receives only Arg1.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1442)> _
    Public Overridable Overloads Property AutoUpdateFrequency() As Integer Implements Excel._Workbook.AutoUpdateFrequency

        <System.Runtime.InteropServices.DispIdAttribute(1442)> _
         Get

        End Get

        <System.Runtime.InteropServices.DispIdAttribute(1442)> _
         Set(ByVal Arg1 As Integer)

        End Set

    End Property

    ''' <summary>
    ''' Same shape as AcceptLabelsInFormulas: a read-write Boolean on one identifier with no locale
    ''' argument.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1443)> _
    Public Overridable Overloads Property AutoUpdateSaveChanges() As Boolean Implements Excel._Workbook.AutoUpdateSaveChanges

        <System.Runtime.InteropServices.DispIdAttribute(1443)> _
         Get

        End Get

        <System.Runtime.InteropServices.DispIdAttribute(1443)> _
         Set(ByVal Arg1 As Boolean)

        End Set

    End Property

    ''' <summary>
    ''' A read-write 32-bit Integer under one identifier, with no locale argument on either
    ''' accessor; the Set accessor passes Arg1 through without range checks on the managed side.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1444)> _
    Public Overridable Overloads Property ChangeHistoryDuration() As Integer Implements Excel._Workbook.ChangeHistoryDuration

        <System.Runtime.InteropServices.DispIdAttribute(1444)> _
         Get

        End Get

        <System.Runtime.InteropServices.DispIdAttribute(1444)> _
         Set(ByVal Arg1 As Integer)

        End Set

    End Property

    ''' <summary>
    ''' Returned as an IDispatch-marshaled Object instead of a typed collection, so its members are
    ''' reached only through late binding or a cast to an interface declared elsewhere.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1176)> _
    Public Overridable Overloads ReadOnly Property BuiltinDocumentProperties() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)> Object Implements Excel._Workbook.BuiltinDocumentProperties

        <System.Runtime.InteropServices.DispIdAttribute(1176)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' LCIDConversion(3) places the locale after the three managed parameters, so the unmanaged
    ''' order is Mode, WritePassword, Notify, locale. Omitted optional arguments arrive as Nothing,
    ''' their declared default; for example ChangeFileAccess(mode) sends mode, Nothing, Nothing,
    ''' locale.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(989), System.Runtime.InteropServices.LCIDConversion(3)> _
    Public Overridable Overloads Sub ChangeFileAccess(ByVal Mode As Excel.XlFileAccess, Optional ByVal WritePassword As Object = Nothing, Optional ByVal Notify As Object = Nothing) Implements Excel._Workbook.ChangeFileAccess

    End Sub

    ''' <summary>
    ''' Type defaults to xlLinkTypeExcelLinks, so a two-argument call passes that enum value.
    ''' LCIDConversion(3) then appends the locale as the fourth unmanaged argument after Name,
    ''' NewName and Type.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(802), System.Runtime.InteropServices.LCIDConversion(3)> _
    Public Overridable Overloads Sub ChangeLink(ByVal Name As String, ByVal NewName As String, Optional ByVal Type As Excel.XlLinkType = Excel.XlLinkType.xlLinkTypeExcelLinks) Implements Excel._Workbook.ChangeLink

    End Sub

    ''' <summary>
    ''' Returns the Sheets interface, the same type that Sheets, Worksheets, DialogSheets, Modules
    ''' and both macro-sheet properties return. Each uses its own dispatch identifier, so they are
    ''' distinct members despite the shared type.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(121)> _
    Public Overridable Overloads ReadOnly Property Charts() As Excel.Sheets Implements Excel._Workbook.Charts

        <System.Runtime.InteropServices.DispIdAttribute(121)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' All three parameters are optional Objects defaulting to Nothing, and LCIDConversion(3)
    ''' appends the locale as the fourth unmanaged argument. Close(True) therefore sends True,
    ''' Nothing, Nothing, locale.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(277), System.Runtime.InteropServices.LCIDConversion(3)> _
    Public Overridable Overloads Sub Close(Optional ByVal SaveChanges As Object = Nothing, Optional ByVal Filename As Object = Nothing, Optional ByVal RouteWorkbook As Object = Nothing) Implements Excel._Workbook.Close

    End Sub

    ''' <summary>
    ''' Read-only here, while _CodeName below is read-write under a separate identifier; they are
    ''' separate members even though their names differ only by the leading underscore.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1373)> _
    Public Overridable Overloads ReadOnly Property CodeName() As String Implements Excel._Workbook.CodeName

        <System.Runtime.InteropServices.DispIdAttribute(1373)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' The large negative dispatch identifier must be kept exactly as written on the property and
    ''' both accessors. FNonBrowsable keeps the property out of property browsers without affecting
    ''' calls.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(-2147418112)> _
    Public Overridable Overloads Property _CodeName() As String Implements Excel._Workbook._CodeName

        <System.Runtime.InteropServices.DispIdAttribute(-2147418112), System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FNonBrowsable)> _
        Get

        End Get

        <System.Runtime.InteropServices.DispIdAttribute(-2147418112), System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FNonBrowsable)> _
         Set(ByVal Arg1 As String)

        End Set

    End Property

    ''' <summary>
    ''' The return type comes from the Office namespace rather than Excel, so this member depends on
    ''' those types being available wherever this class is compiled.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1439)> _
    Public Overridable Overloads ReadOnly Property CommandBars() As Office.CommandBars Implements Excel._Workbook.CommandBars

        <System.Runtime.InteropServices.DispIdAttribute(1439)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' Follows the hidden, locale-first pattern of Author: the getter passes only the locale, and
    ''' the setter passes the locale followed by the string in Arg1.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(575)> _
    Public Overridable Overloads Property Comments() As String Implements Excel._Workbook.Comments

        <System.Runtime.InteropServices.DispIdAttribute(575), System.Runtime.InteropServices.LCIDConversion(0), System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)> _
        Get

        End Get

        <System.Runtime.InteropServices.DispIdAttribute(575), System.Runtime.InteropServices.LCIDConversion(0), System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)> _
         Set(ByVal Arg1 As String)

        End Set

    End Property

    ''' <summary>
    ''' The enum is passed as its underlying integer, and the empty managed accessors add no
    ''' validation, so values outside XlSaveConflictResolution are not checked on this side.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1175)> _
    Public Overridable Overloads Property ConflictResolution() As Excel.XlSaveConflictResolution Implements Excel._Workbook.ConflictResolution

        <System.Runtime.InteropServices.DispIdAttribute(1175)> _
         Get

        End Get

        <System.Runtime.InteropServices.DispIdAttribute(1175)> _
         Set(ByVal Arg1 As Excel.XlSaveConflictResolution)

        End Set

    End Property

    ''' <summary>
    ''' Another IDispatch-marshaled Object; as with Parent, the result must be late-bound or cast
    ''' before use.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1190)> _
    Public Overridable Overloads ReadOnly Property Container() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)> Object Implements Excel._Workbook.Container

        <System.Runtime.InteropServices.DispIdAttribute(1190)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' Read-only. Among the members shown, a backup choice can be passed in only through the
    ''' CreateBackup argument of SaveAs or ProtectSharing.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(287)> _
    Public Overridable Overloads ReadOnly Property CreateBackup() As Boolean Implements Excel._Workbook.CreateBackup

        <System.Runtime.InteropServices.DispIdAttribute(287), System.Runtime.InteropServices.LCIDConversion(0)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' Same marshaling as BuiltinDocumentProperties: an IDispatch pointer wrapped as Object, under
    ''' its own identifier 1177.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1177)> _
    Public Overridable Overloads ReadOnly Property CustomDocumentProperties() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)> Object Implements Excel._Workbook.CustomDocumentProperties

        <System.Runtime.InteropServices.DispIdAttribute(1177)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' LCIDConversion(0) on both accessors: the getter's unmanaged call takes only the locale, and
    ''' the setter receives the locale and then the Boolean Arg1.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(403)> _
    Public Overridable Overloads Property Date1904() As Boolean Implements Excel._Workbook.Date1904

        <System.Runtime.InteropServices.DispIdAttribute(403), System.Runtime.InteropServices.LCIDConversion(0)> _
        Get

        End Get

        <System.Runtime.InteropServices.DispIdAttribute(403), System.Runtime.InteropServices.LCIDConversion(0)> _
         Set(ByVal Arg1 As Boolean)

        End Set

    End Property

    ''' <summary>
    ''' LCIDConversion(1) puts the locale after the single NumberFormat string, so the unmanaged
    ''' order is NumberFormat, locale.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(397), System.Runtime.InteropServices.LCIDConversion(1)> _
    Public Overridable Overloads Sub DeleteNumberFormat(ByVal NumberFormat As String) Implements Excel._Workbook.DeleteNumberFormat

    End Sub

    ''' <summary>
    ''' Only the getter is flagged FHidden. The attributes are listed in a different order than on
    ''' other accessors, but attribute order has no effect, so the getter still uses 764.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(764)> _
    Public Overridable Overloads ReadOnly Property DialogSheets() As Excel.Sheets Implements Excel._Workbook.DialogSheets

        <System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden), System.Runtime.InteropServices.DispIdAttribute(764)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' The enum name begins with lowercase xl. VB resolves it case-insensitively, but a
    ''' case-sensitive language consuming this class would need the exact casing.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(404)> _
    Public Overridable Overloads Property DisplayDrawingObjects() As Excel.xlDisplayDrawingObjects Implements Excel._Workbook.DisplayDrawingObjects

        <System.Runtime.InteropServices.DispIdAttribute(404), System.Runtime.InteropServices.LCIDConversion(0)> _
        Get

        End Get

        <System.Runtime.InteropServices.DispIdAttribute(404), System.Runtime.InteropServices.LCIDConversion(0)> _
         Set(ByVal Arg1 As Excel.xlDisplayDrawingObjects)

        End Set

    End Property

    ''' <summary>
    ''' Declared as a Function, not a property, so a dispatch caller invokes it as a method under
    ''' 1168. LCIDConversion(0) makes the locale its only unmanaged input, and the Boolean comes
    ''' back as the return value.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1168), System.Runtime.InteropServices.LCIDConversion(0)> _
    Public Overridable Overloads Function ExclusiveAccess() As Boolean Implements Excel._Workbook.ExclusiveAccess

    End Function

    ''' <summary>
    ''' Read-only enum whose getter still takes the locale as its single unmanaged argument, because
    ''' of LCIDConversion(0).
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(288)> _
    Public Overridable Overloads ReadOnly Property FileFormat() As Excel.XlFileFormat Implements Excel._Workbook.FileFormat

        <System.Runtime.InteropServices.DispIdAttribute(288), System.Runtime.InteropServices.LCIDConversion(0)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' No managed parameters; LCIDConversion(0) makes the locale the only unmanaged argument.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(973), System.Runtime.InteropServices.LCIDConversion(0)> _
    Public Overridable Overloads Sub ForwardMailer() Implements Excel._Workbook.ForwardMailer

    End Sub

    ''' <summary>
    ''' FullName, Path and Name are three separate read-only strings with their own identifiers.
    ''' Nothing here derives one from the others, so code that needs them consistent must read each
    ''' from the object.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(289)> _
    Public Overridable Overloads ReadOnly Property FullName() As String Implements Excel._Workbook.FullName

        <System.Runtime.InteropServices.DispIdAttribute(289), System.Runtime.InteropServices.LCIDConversion(0)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' Hidden read-write Boolean; as on Author, both accessors carry FHidden and LCIDConversion(0),
    ''' so the setter sends the locale before Arg1.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(976)> _
    Public Overridable Overloads Property HasMailer() As Boolean Implements Excel._Workbook.HasMailer

        <System.Runtime.InteropServices.DispIdAttribute(976), System.Runtime.InteropServices.LCIDConversion(0), System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)> _
        Get

        End Get

        <System.Runtime.InteropServices.DispIdAttribute(976), System.Runtime.InteropServices.LCIDConversion(0), System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)> _
         Set(ByVal Arg1 As Boolean)

        End Set

    End Property

    ''' <summary>
    ''' Read-only. The Password arguments of SaveAs, Protect, ProtectSharing and Unprotect are the
    ''' shown ways to supply passwords, and the class keeps none of them in managed fields.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(290)> _
    Public Overridable Overloads ReadOnly Property HasPassword() As Boolean Implements Excel._Workbook.HasPassword

        <System.Runtime.InteropServices.DispIdAttribute(290), System.Runtime.InteropServices.LCIDConversion(0)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' Read-write, while RoutingSlip further down is read-only and returns the slip object itself.
    ''' Both values live only in the COM object.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(950)> _
    Public Overridable Overloads Property HasRoutingSlip() As Boolean Implements Excel._Workbook.HasRoutingSlip

        <System.Runtime.InteropServices.DispIdAttribute(950), System.Runtime.InteropServices.LCIDConversion(0)> _
        Get

        End Get

        <System.Runtime.InteropServices.DispIdAttribute(950), System.Runtime.InteropServices.LCIDConversion(0)> _
         Set(ByVal Arg1 As Boolean)

        End Set

    End Property

    ''' <summary>
    ''' Plain read-write Boolean with no locale argument; the value lives in the COM object, not in
    ''' this class.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1445)> _
    Public Overridable Overloads Property IsAddin() As Boolean Implements Excel._Workbook.IsAddin

        <System.Runtime.InteropServices.DispIdAttribute(1445)> _
         Get

        End Get

        <System.Runtime.InteropServices.DispIdAttribute(1445)> _
         Set(ByVal Arg1 As Boolean)

        End Set

    End Property

    ''' <summary>
    ''' Hidden string property. FHidden is listed first here, but the accessors behave like
    ''' Author's: locale first, then Arg1 on set.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(577)> _
    Public Overridable Overloads Property Keywords() As String Implements Excel._Workbook.Keywords

        <System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden), System.Runtime.InteropServices.DispIdAttribute(577), System.Runtime.InteropServices.LCIDConversion(0)> _
        Get

        End Get

        <System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden), System.Runtime.InteropServices.DispIdAttribute(577), System.Runtime.InteropServices.LCIDConversion(0)> _
         Set(ByVal Arg1 As String)

        End Set

    End Property

    ''' <summary>
    ''' LCIDConversion(4) inserts the locale after all four managed parameters: Name, LinkInfoArg,
    ''' Type, EditionRef, locale. The result is an untyped Object, so the caller must check its
    ''' runtime type before using it.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(807), System.Runtime.InteropServices.LCIDConversion(4)> _
    Public Overridable Overloads Function LinkInfo(ByVal Name As String, ByVal LinkInfoArg As Excel.XlLinkInfo, Optional ByVal Type As Object = Nothing, Optional ByVal EditionRef As Object = Nothing) As Object Implements Excel._Workbook.LinkInfo

    End Function

    ''' <summary>
    ''' LCIDConversion(1) places the locale after Type, so LinkSources() sends Nothing and then the
    ''' locale. The Object return has no declared shape, and callers must inspect it before
    ''' indexing.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(808), System.Runtime.InteropServices.LCIDConversion(1)> _
    Public Overridable Overloads Function LinkSources(Optional ByVal Type As Object = Nothing) As Object Implements Excel._Workbook.LinkSources

    End Function

    ''' <summary>
    ''' Read-only and typed as the Mailer interface, unlike HasMailer, which is a hidden read-write
    ''' Boolean under a different identifier.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(979)> _
    Public Overridable Overloads ReadOnly Property Mailer() As Excel.Mailer Implements Excel._Workbook.Mailer

        <System.Runtime.InteropServices.DispIdAttribute(979)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' Filename is typed Object, not String, and has no default, so an argument is always required.
    ''' No LCIDConversion is declared, so the unmanaged call receives only that argument.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1446)> _
    Public Overridable Overloads Sub MergeWorkbook(ByVal Filename As Object) Implements Excel._Workbook.MergeWorkbook

    End Sub

    ''' <summary>
    ''' Hidden getter returning Sheets, like DialogSheets; the FHidden flag affects browsing only,
    ''' not dispatch.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(582)> _
    Public Overridable Overloads ReadOnly Property Modules() As Excel.Sheets Implements Excel._Workbook.Modules

        <System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden), System.Runtime.InteropServices.DispIdAttribute(582)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' Read-only Boolean whose getter takes only the locale as its unmanaged argument.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1169)> _
    Public Overridable Overloads ReadOnly Property MultiUserEditing() As Boolean Implements Excel._Workbook.MultiUserEditing

        <System.Runtime.InteropServices.DispIdAttribute(1169), System.Runtime.InteropServices.LCIDConversion(0)> _
         Get

        End Get

    End Property

    <System.Runtime.InteropServices.DispIdAttribute(110)> _
    Public Overridable Overloads ReadOnly Property Name() As String Implements Excel._Workbook.Name

        <System.Runtime.InteropServices.DispIdAttribute(110)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' A collection distinct from the Name string above; each has its own identifier, 442 and 110.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(442)> _
    Public Overridable Overloads ReadOnly Property Names() As Excel.Names Implements Excel._Workbook.Names

        <System.Runtime.InteropServices.DispIdAttribute(442)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' Returns a Window interface. With LCIDConversion(0) the locale is the only unmanaged input;
    ''' this name is unrelated to the NewWindow parameter of FollowHyperlink.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(280), System.Runtime.InteropServices.LCIDConversion(0)> _
    Public Overridable Overloads Function NewWindow() As Excel.Window Implements Excel._Workbook.NewWindow

    End Function

    ''' <summary>
    ''' OnSave, OnSheetActivate and OnSheetDeactivate are hidden string properties with locale-first
    ''' accessors. They are separate from the SheetActivate and SheetDeactivate events declared at
    ''' the end of the class, which arrive through the event source interface.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1178)> _
    Public Overridable Overloads Property OnSave() As String Implements Excel._Workbook.OnSave

        <System.Runtime.InteropServices.DispIdAttribute(1178), System.Runtime.InteropServices.LCIDConversion(0), System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)> _
        Get

        End Get

        <System.Runtime.InteropServices.DispIdAttribute(1178), System.Runtime.InteropServices.LCIDConversion(0), System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)> _
         Set(ByVal Arg1 As String)

        End Set

    End Property

    ''' <summary>
    ''' Hidden string property under 1031; the setter's unmanaged order is locale, then Arg1.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1031)> _
    Public Overridable Overloads Property OnSheetActivate() As String Implements Excel._Workbook.OnSheetActivate

        <System.Runtime.InteropServices.DispIdAttribute(1031), System.Runtime.InteropServices.LCIDConversion(0), System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)> _
        Get

        End Get

        <System.Runtime.InteropServices.DispIdAttribute(1031), System.Runtime.InteropServices.LCIDConversion(0), System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)> _
         Set(ByVal Arg1 As String)

        End Set

    End Property

    ''' <summary>
    ''' Same accessor shape as OnSheetActivate, under identifier 1081.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1081)> _
    Public Overridable Overloads Property OnSheetDeactivate() As String Implements Excel._Workbook.OnSheetDeactivate

        <System.Runtime.InteropServices.DispIdAttribute(1081), System.Runtime.InteropServices.LCIDConversion(0), System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)> _
        Get

        End Get

        <System.Runtime.InteropServices.DispIdAttribute(1081), System.Runtime.InteropServices.LCIDConversion(0), System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)> _
         Set(ByVal Arg1 As String)

        End Set

    End Property

    ''' <summary>
    ''' ReadOnly is bracketed because it is a VB keyword. LCIDConversion(3) places the locale after
    ''' Name, ReadOnly and Type.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(803), System.Runtime.InteropServices.LCIDConversion(3)> _
    Public Overridable Overloads Sub OpenLinks(ByVal Name As String, Optional ByVal [ReadOnly] As Object = Nothing, Optional ByVal Type As Object = Nothing) Implements Excel._Workbook.OpenLinks

    End Sub

    ''' <summary>
    ''' Read-only string whose getter takes the locale as its only unmanaged argument.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(291)> _
    Public Overridable Overloads ReadOnly Property Path() As String Implements Excel._Workbook.Path

        <System.Runtime.InteropServices.DispIdAttribute(291), System.Runtime.InteropServices.LCIDConversion(0)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' Paired with PersonalViewPrintSettings below; each is an independent read-write Boolean with
    ''' consecutive identifiers 1447 and 1448.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1447)> _
    Public Overridable Overloads Property PersonalViewListSettings() As Boolean Implements Excel._Workbook.PersonalViewListSettings

        <System.Runtime.InteropServices.DispIdAttribute(1447)> _
         Get

        End Get

        <System.Runtime.InteropServices.DispIdAttribute(1447)> _
         Set(ByVal Arg1 As Boolean)

        End Set

    End Property

    ''' <summary>
    ''' Independent of PersonalViewListSettings; setting one does not change the other on the
    ''' managed side.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1448)> _
    Public Overridable Overloads Property PersonalViewPrintSettings() As Boolean Implements Excel._Workbook.PersonalViewPrintSettings

        <System.Runtime.InteropServices.DispIdAttribute(1448)> _
         Get

        End Get

        <System.Runtime.InteropServices.DispIdAttribute(1448)> _
         Set(ByVal Arg1 As Boolean)

        End Set

    End Property

    ''' <summary>
    ''' Declared as a Function even though it takes no arguments, so a dispatch caller must invoke
    ''' it as a method rather than read it as a property.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1449)> _
    Public Overridable Overloads Function PivotCaches() As Excel.PivotCaches Implements Excel._Workbook.PivotCaches

    End Function

    ''' <summary>
    ''' LCIDConversion(1): DestName, then the locale; calling Post() sends Nothing and then the
    ''' locale.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1166), System.Runtime.InteropServices.LCIDConversion(1)> _
    Public Overridable Overloads Sub Post(Optional ByVal DestName As Object = Nothing) Implements Excel._Workbook.Post

    End Sub

    ''' <summary>
    ''' Read-write Boolean with locale-first accessors: the getter passes only the locale, and the
    ''' setter passes the locale and then Arg1.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(405)> _
    Public Overridable Overloads Property PrecisionAsDisplayed() As Boolean Implements Excel._Workbook.PrecisionAsDisplayed

        <System.Runtime.InteropServices.DispIdAttribute(405), System.Runtime.InteropServices.LCIDConversion(0)> _
        Get

        End Get

        <System.Runtime.InteropServices.DispIdAttribute(405), System.Runtime.InteropServices.LCIDConversion(0)> _
         Set(ByVal Arg1 As Boolean)

        End Set

    End Property

    ''' <summary>
    ''' FHidden Or FNonBrowsable combines both flags into one value. LCIDConversion(7) puts the
    ''' locale after the seven managed parameters From through Collate. PrintOut further down adds
    ''' an eighth parameter, PrToFileName, and so uses index 8 and a different identifier.
    ''' </summary>
    <System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden Or System.Runtime.InteropServices.TypeLibFuncFlags.FNonBrowsable), System.Runtime.InteropServices.DispIdAttribute(905), System.Runtime.InteropServices.LCIDConversion(7)> _
    Public Overridable Overloads Sub _PrintOut(Optional ByVal From As Object = Nothing, Optional ByVal [To] As Object = Nothing, Optional ByVal Copies As Object = Nothing, Optional ByVal Preview As Object = Nothing, Optional ByVal ActivePrinter As Object = Nothing, Optional ByVal PrintToFile As Object = Nothing, Optional ByVal Collate As Object = Nothing) Implements Excel._Workbook._PrintOut

    End Sub

    ''' <summary>
    ''' LCIDConversion(1): EnableChanges, then the locale.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(281), System.Runtime.InteropServices.LCIDConversion(1)> _
    Public Overridable Overloads Sub PrintPreview(Optional ByVal EnableChanges As Object = Nothing) Implements Excel._Workbook.PrintPreview

    End Sub

    ''' <summary>
    ''' No LCIDConversion is declared, so the three optional arguments go through without a locale.
    ''' Structure is bracketed because it is a VB keyword.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(282)> _
    Public Overridable Overloads Sub Protect(Optional ByVal Password As Object = Nothing, Optional ByVal [Structure] As Object = Nothing, Optional ByVal Windows As Object = Nothing) Implements Excel._Workbook.Protect

    End Sub

    ''' <summary>
    ''' Six optional Objects, all defaulting to Nothing, and no locale argument, so ProtectSharing()
    ''' sends six Nothing values.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1450)> _
    Public Overridable Overloads Sub ProtectSharing(Optional ByVal Filename As Object = Nothing, Optional ByVal Password As Object = Nothing, Optional ByVal WriteResPassword As Object = Nothing, Optional ByVal ReadOnlyRecommended As Object = Nothing, Optional ByVal CreateBackup As Object = Nothing, Optional ByVal SharingPassword As Object = Nothing) Implements Excel._Workbook.ProtectSharing

    End Sub

    ''' <summary>
    ''' Read-only counterpart of the Structure argument of Protect. No managed code links the two;
    ''' the COM object keeps the state.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(588)> _
    Public Overridable Overloads ReadOnly Property ProtectStructure() As Boolean Implements Excel._Workbook.ProtectStructure

        <System.Runtime.InteropServices.DispIdAttribute(588)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' Read-only counterpart of the Windows argument of Protect, with identifier 295.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(295)> _
    Public Overridable Overloads ReadOnly Property ProtectWindows() As Boolean Implements Excel._Workbook.ProtectWindows

        <System.Runtime.InteropServices.DispIdAttribute(295)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' ReadOnly is bracketed here because it is a VB keyword used as a property name; the
    ''' Implements clause can name it unbracketed because it follows a member-access dot.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(296)> _
    Public Overridable Overloads ReadOnly Property [ReadOnly]() As Boolean Implements Excel._Workbook.ReadOnly

        <System.Runtime.InteropServices.DispIdAttribute(296), System.Runtime.InteropServices.LCIDConversion(0)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' Read-only; the value can be passed in through the ReadOnlyRecommended argument of SaveAs or
    ''' ProtectSharing.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(297)> _
    Public Overridable Overloads ReadOnly Property ReadOnlyRecommended() As Boolean Implements Excel._Workbook.ReadOnlyRecommended

        <System.Runtime.InteropServices.DispIdAttribute(297), System.Runtime.InteropServices.LCIDConversion(0)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' No parameters and no locale conversion, so the unmanaged call carries no arguments at all.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1452)> _
    Public Overridable Overloads Sub RefreshAll() Implements Excel._Workbook.RefreshAll

    End Sub

    ''' <summary>
    ''' LCIDConversion(0): the locale is the only unmanaged argument, as it is for ReplyAll below.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(977), System.Runtime.InteropServices.LCIDConversion(0)> _
    Public Overridable Overloads Sub Reply() Implements Excel._Workbook.Reply

    End Sub

    <System.Runtime.InteropServices.DispIdAttribute(978), System.Runtime.InteropServices.LCIDConversion(0)> _
    Public Overridable Overloads Sub ReplyAll() Implements Excel._Workbook.ReplyAll

    End Sub

    ''' <summary>
    ''' Index is a required 32-bit Integer and is passed without range checks on the managed side.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1453)> _
    Public Overridable Overloads Sub RemoveUser(ByVal Index As Integer) Implements Excel._Workbook.RemoveUser

    End Sub

    ''' <summary>
    ''' Read-only Integer whose getter takes only the locale as its unmanaged argument.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1172)> _
    Public Overridable Overloads ReadOnly Property RevisionNumber() As Integer Implements Excel._Workbook.RevisionNumber

        <System.Runtime.InteropServices.DispIdAttribute(1172), System.Runtime.InteropServices.LCIDConversion(0)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' LCIDConversion(0) with no managed parameters, so the call carries only the locale.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(946), System.Runtime.InteropServices.LCIDConversion(0)> _
    Public Overridable Overloads Sub Route() Implements Excel._Workbook.Route

    End Sub

    <System.Runtime.InteropServices.DispIdAttribute(951)> _
    Public Overridable Overloads ReadOnly Property Routed() As Boolean Implements Excel._Workbook.Routed

        <System.Runtime.InteropServices.DispIdAttribute(951), System.Runtime.InteropServices.LCIDConversion(0)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' Read-only access to the slip object itself; whether one exists is read or written through
    ''' HasRoutingSlip.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(949)> _
    Public Overridable Overloads ReadOnly Property RoutingSlip() As Excel.RoutingSlip Implements Excel._Workbook.RoutingSlip

        <System.Runtime.InteropServices.DispIdAttribute(949)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' Which is required and typed as the XlRunAutoMacro enum. LCIDConversion(1) sends Which and
    ''' then the locale.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(634), System.Runtime.InteropServices.LCIDConversion(1)> _
    Public Overridable Overloads Sub RunAutoMacros(ByVal Which As Excel.XlRunAutoMacro) Implements Excel._Workbook.RunAutoMacros

    End Sub

    ''' <summary>
    ''' LCIDConversion(0): the locale is the only unmanaged argument. SaveAs and SaveCopyAs below
    ''' take a target name.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(283), System.Runtime.InteropServices.LCIDConversion(0)> _
    Public Overridable Overloads Sub Save() Implements Excel._Workbook.Save

    End Sub

    ''' <summary>
    ''' All eleven managed parameters come before the locale, which LCIDConversion(11) places at
    ''' index 11. AccessMode is the only parameter with a non-Nothing default, xlNoChange.
    ''' SaveAs(name) therefore sends name, five Nothing values, xlNoChange in seventh position, four
    ''' more Nothing values, then the locale.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(284), System.Runtime.InteropServices.LCIDConversion(11)> _
    Public Overridable Overloads Sub SaveAs(Optional ByVal Filename As Object = Nothing, Optional ByVal FileFormat As Object = Nothing, Optional ByVal Password As Object = Nothing, Optional ByVal WriteResPassword As Object = Nothing, Optional ByVal ReadOnlyRecommended As Object = Nothing, Optional ByVal CreateBackup As Object = Nothing, Optional ByVal AccessMode As Excel.XlSaveAsAccessMode = Excel.XlSaveAsAccessMode.xlNoChange, Optional ByVal ConflictResolution As Object = Nothing, Optional ByVal AddToMru As Object = Nothing, Optional ByVal TextCodepage As Object = Nothing, Optional ByVal TextVisualLayout As Object = Nothing) Implements Excel._Workbook.SaveAs

    End Sub

    ''' <summary>
    ''' LCIDConversion(1): Filename, then the locale. Filename is optional, so SaveCopyAs() sends
    ''' Nothing first.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(175), System.Runtime.InteropServices.LCIDConversion(1)> _
    Public Overridable Overloads Sub SaveCopyAs(Optional ByVal Filename As Object = Nothing) Implements Excel._Workbook.SaveCopyAs

    End Sub

    ''' <summary>
    ''' Read-write Boolean with locale-first accessors, so the setter's unmanaged order is locale,
    ''' then Arg1.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(298)> _
    Public Overridable Overloads Property Saved() As Boolean Implements Excel._Workbook.Saved

        <System.Runtime.InteropServices.DispIdAttribute(298), System.Runtime.InteropServices.LCIDConversion(0)> _
        Get

        End Get

        <System.Runtime.InteropServices.DispIdAttribute(298), System.Runtime.InteropServices.LCIDConversion(0)> _
         Set(ByVal Arg1 As Boolean)

        End Set

    End Property

    ''' <summary>
    ''' Same locale-first accessor shape as Saved, under identifier 406.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(406)> _
    Public Overridable Overloads Property SaveLinkValues() As Boolean Implements Excel._Workbook.SaveLinkValues

        <System.Runtime.InteropServices.DispIdAttribute(406), System.Runtime.InteropServices.LCIDConversion(0)> _
        Get

        End Get

        <System.Runtime.InteropServices.DispIdAttribute(406), System.Runtime.InteropServices.LCIDConversion(0)> _
         Set(ByVal Arg1 As Boolean)

        End Set

    End Property

    ''' <summary>
    ''' Recipients is required but typed Object, so no compile-time conversion is applied to it.
    ''' LCIDConversion(3) puts the locale after ReturnReceipt.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(947), System.Runtime.InteropServices.LCIDConversion(3)> _
    Public Overridable Overloads Sub SendMail(ByVal Recipients As Object, Optional ByVal Subject As Object = Nothing, Optional ByVal ReturnReceipt As Object = Nothing) Implements Excel._Workbook.SendMail

    End Sub

    ''' <summary>
    ''' Priority defaults to xlPriorityNormal. LCIDConversion(2) puts the locale after FileFormat
    ''' and Priority, so SendMailer() sends Nothing, xlPriorityNormal, locale.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(980), System.Runtime.InteropServices.LCIDConversion(2)> _
    Public Overridable Overloads Sub SendMailer(Optional ByVal FileFormat As Object = Nothing, Optional ByVal Priority As Excel.XlPriority = Excel.XlPriority.xlPriorityNormal) Implements Excel._Workbook.SendMailer

    End Sub

    ''' <summary>
    ''' LCIDConversion(2): Name, Procedure, then the locale.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(809), System.Runtime.InteropServices.LCIDConversion(2)> _
    Public Overridable Overloads Sub SetLinkOnData(ByVal Name As String, Optional ByVal Procedure As Object = Nothing) Implements Excel._Workbook.SetLinkOnData

    End Sub

    <System.Runtime.InteropServices.DispIdAttribute(485)> _
    Public Overridable Overloads ReadOnly Property Sheets() As Excel.Sheets Implements Excel._Workbook.Sheets

        <System.Runtime.InteropServices.DispIdAttribute(485)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' Read-write Boolean with locale-first accessors under 1171.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1171)> _
    Public Overridable Overloads Property ShowConflictHistory() As Boolean Implements Excel._Workbook.ShowConflictHistory

        <System.Runtime.InteropServices.DispIdAttribute(1171), System.Runtime.InteropServices.LCIDConversion(0)> _
        Get

        End Get

        <System.Runtime.InteropServices.DispIdAttribute(1171), System.Runtime.InteropServices.LCIDConversion(0)> _
         Set(ByVal Arg1 As Boolean)

        End Set

    End Property

    ''' <summary>
    ''' Read-only collection typed as the Styles interface; no locale argument.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(493)> _
    Public Overridable Overloads ReadOnly Property Styles() As Excel.Styles Implements Excel._Workbook.Styles

        <System.Runtime.InteropServices.DispIdAttribute(493)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' Hidden string property; the accessors follow the same locale-first pattern as Author and
    ''' Title.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(953)> _
    Public Overridable Overloads Property Subject() As String Implements Excel._Workbook.Subject

        <System.Runtime.InteropServices.DispIdAttribute(953), System.Runtime.InteropServices.LCIDConversion(0), System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)> _
        Get

        End Get

        <System.Runtime.InteropServices.DispIdAttribute(953), System.Runtime.InteropServices.LCIDConversion(0), System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)> _
         Set(ByVal Arg1 As String)

        End Set

    End Property

    ''' <summary>
    ''' Hidden string property under 199, with the locale inserted before Arg1 on set.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(199)> _
    Public Overridable Overloads Property Title() As String Implements Excel._Workbook.Title

        <System.Runtime.InteropServices.DispIdAttribute(199), System.Runtime.InteropServices.LCIDConversion(0), System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)> _
        Get

        End Get

        <System.Runtime.InteropServices.DispIdAttribute(199), System.Runtime.InteropServices.LCIDConversion(0), System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)> _
         Set(ByVal Arg1 As String)

        End Set

    End Property

    ''' <summary>
    ''' LCIDConversion(1): Password, then the locale. UnprotectSharing below takes no locale.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(285), System.Runtime.InteropServices.LCIDConversion(1)> _
    Public Overridable Overloads Sub Unprotect(Optional ByVal Password As Object = Nothing) Implements Excel._Workbook.Unprotect

    End Sub

    ''' <summary>
    ''' No locale conversion, so only SharingPassword, or Nothing when omitted, reaches the
    ''' unmanaged call.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1455)> _
    Public Overridable Overloads Sub UnprotectSharing(Optional ByVal SharingPassword As Object = Nothing) Implements Excel._Workbook.UnprotectSharing

    End Sub

    ''' <summary>
    ''' LCIDConversion(0) with no managed parameters, so the locale is the only unmanaged argument.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(995), System.Runtime.InteropServices.LCIDConversion(0)> _
    Public Overridable Overloads Sub UpdateFromFile() Implements Excel._Workbook.UpdateFromFile

    End Sub

    ''' <summary>
    ''' Both parameters are optional, and LCIDConversion(2) follows them, so UpdateLink() sends
    ''' Nothing, Nothing, locale.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(804), System.Runtime.InteropServices.LCIDConversion(2)> _
    Public Overridable Overloads Sub UpdateLink(Optional ByVal Name As Object = Nothing, Optional ByVal Type As Object = Nothing) Implements Excel._Workbook.UpdateLink

    End Sub

    ''' <summary>
    ''' Read-write Boolean with locale-first accessors under 411.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(411)> _
    Public Overridable Overloads Property UpdateRemoteReferences() As Boolean Implements Excel._Workbook.UpdateRemoteReferences

        <System.Runtime.InteropServices.DispIdAttribute(411), System.Runtime.InteropServices.LCIDConversion(0)> _
        Get

        End Get

        <System.Runtime.InteropServices.DispIdAttribute(411), System.Runtime.InteropServices.LCIDConversion(0)> _
         Set(ByVal Arg1 As Boolean)

        End Set

    End Property

    ''' <summary>
    ''' FHidden is listed first, and unlike most hidden accessors above there is no LCIDConversion,
    ''' so the setter passes only Arg1.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1210)> _
    Public Overridable Overloads Property UserControl() As Boolean Implements Excel._Workbook.UserControl

        <System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden), System.Runtime.InteropServices.DispIdAttribute(1210)> _
        Get

        End Get

        <System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden), System.Runtime.InteropServices.DispIdAttribute(1210)> _
         Set(ByVal Arg1 As Boolean)

        End Set

    End Property

    ''' <summary>
    ''' Read-only Object with no MarshalAs, so the value travels as a VARIANT rather than an
    ''' IDispatch pointer, unlike Parent or Container.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1173)> _
    Public Overridable Overloads ReadOnly Property UserStatus() As Object Implements Excel._Workbook.UserStatus

        <System.Runtime.InteropServices.DispIdAttribute(1173), System.Runtime.InteropServices.LCIDConversion(0)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' Read-only and typed as the CustomViews interface, with no locale argument.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1456)> _
    Public Overridable Overloads ReadOnly Property CustomViews() As Excel.CustomViews Implements Excel._Workbook.CustomViews

        <System.Runtime.InteropServices.DispIdAttribute(1456)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' Shares its name with the Windows parameter of Protect; within Protect the parameter name
    ''' would hide this property.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(430)> _
    Public Overridable Overloads ReadOnly Property Windows() As Excel.Windows Implements Excel._Workbook.Windows

        <System.Runtime.InteropServices.DispIdAttribute(430)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' Returns Sheets like Charts and Sheets, but under its own identifier 494, so it is a separate
    ''' member.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(494)> _
    Public Overridable Overloads ReadOnly Property Worksheets() As Excel.Sheets Implements Excel._Workbook.Worksheets

        <System.Runtime.InteropServices.DispIdAttribute(494)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' WriteReserved and WriteReservedBy below are independent read-only members, each with a
    ''' locale-only getter.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(299)> _
    Public Overridable Overloads ReadOnly Property WriteReserved() As Boolean Implements Excel._Workbook.WriteReserved

        <System.Runtime.InteropServices.DispIdAttribute(299), System.Runtime.InteropServices.LCIDConversion(0)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' Read-only string under 300; nothing in the class ties its value to WriteReserved.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(300)> _
    Public Overridable Overloads ReadOnly Property WriteReservedBy() As String Implements Excel._Workbook.WriteReservedBy

        <System.Runtime.InteropServices.DispIdAttribute(300), System.Runtime.InteropServices.LCIDConversion(0)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' Returns Sheets under 581, distinct from Excel4MacroSheets, which uses 579.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(581)> _
    Public Overridable Overloads ReadOnly Property Excel4IntlMacroSheets() As Excel.Sheets Implements Excel._Workbook.Excel4IntlMacroSheets

        <System.Runtime.InteropServices.DispIdAttribute(581)> _
         Get

        End Get

    End Property

    <System.Runtime.InteropServices.DispIdAttribute(579)> _
    Public Overridable Overloads ReadOnly Property Excel4MacroSheets() As Excel.Sheets Implements Excel._Workbook.Excel4MacroSheets

        <System.Runtime.InteropServices.DispIdAttribute(579)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' Read-write Boolean with no locale argument on either accessor.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1457)> _
    Public Overridable Overloads Property TemplateRemoveExtData() As Boolean Implements Excel._Workbook.TemplateRemoveExtData

        <System.Runtime.InteropServices.DispIdAttribute(1457)> _
         Get

        End Get

        <System.Runtime.InteropServices.DispIdAttribute(1457)> _
         Set(ByVal Arg1 As Boolean)

        End Set

    End Property

    ''' <summary>
    ''' When is bracketed because it is a VB keyword. The same When, Who, Where triple appears on
    ''' AcceptAllChanges and RejectAllChanges, and none of the three methods declares a locale
    ''' argument.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1458)> _
    Public Overridable Overloads Sub HighlightChangesOptions(Optional ByVal [When] As Object = Nothing, Optional ByVal Who As Object = Nothing, Optional ByVal Where As Object = Nothing) Implements Excel._Workbook.HighlightChangesOptions

    End Sub

    ''' <summary>
    ''' HighlightChangesOnScreen, KeepChangeHistory and ListChangesOnNewSheet are independent
    ''' read-write Booleans with consecutive identifiers 1461 to 1463.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1461)> _
    Public Overridable Overloads Property HighlightChangesOnScreen() As Boolean Implements Excel._Workbook.HighlightChangesOnScreen

        <System.Runtime.InteropServices.DispIdAttribute(1461)> _
         Get

        End Get

        <System.Runtime.InteropServices.DispIdAttribute(1461)> _
         Set(ByVal Arg1 As Boolean)

        End Set

    End Property

    <System.Runtime.InteropServices.DispIdAttribute(1462)> _
    Public Overridable Overloads Property KeepChangeHistory() As Boolean Implements Excel._Workbook.KeepChangeHistory

        <System.Runtime.InteropServices.DispIdAttribute(1462)> _
         Get

        End Get

        <System.Runtime.InteropServices.DispIdAttribute(1462)> _
         Set(ByVal Arg1 As Boolean)

        End Set

    End Property

    <System.Runtime.InteropServices.DispIdAttribute(1463)> _
    Public Overridable Overloads Property ListChangesOnNewSheet() As Boolean Implements Excel._Workbook.ListChangesOnNewSheet

        <System.Runtime.InteropServices.DispIdAttribute(1463)> _
         Get

        End Get

        <System.Runtime.InteropServices.DispIdAttribute(1463)> _
         Set(ByVal Arg1 As Boolean)

        End Set

    End Property

    ''' <summary>
    ''' Days is a required 32-bit Integer placed before the optional SharingPassword; no locale is
    ''' inserted.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1464)> _
    Public Overridable Overloads Sub PurgeChangeHistoryNow(ByVal Days As Integer, Optional ByVal SharingPassword As Object = Nothing) Implements Excel._Workbook.PurgeChangeHistoryNow

    End Sub

    ''' <summary>
    ''' Takes the same optional When, Who and Where Objects as HighlightChangesOptions, defaulting
    ''' to Nothing.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1466)> _
    Public Overridable Overloads Sub AcceptAllChanges(Optional ByVal [When] As Object = Nothing, Optional ByVal Who As Object = Nothing, Optional ByVal Where As Object = Nothing) Implements Excel._Workbook.AcceptAllChanges

    End Sub

    <System.Runtime.InteropServices.DispIdAttribute(1467)> _
    Public Overridable Overloads Sub RejectAllChanges(Optional ByVal [When] As Object = Nothing, Optional ByVal Who As Object = Nothing, Optional ByVal Where As Object = Nothing) Implements Excel._Workbook.RejectAllChanges

    End Sub

    ''' <summary>
    ''' Sixteen optional parameters, SourceType through Connection, and LCIDConversion(16) puts the
    ''' locale right after the last one. The whole method is FHidden. Calling it with no arguments
    ''' sends sixteen Nothing values and then the locale.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(684), System.Runtime.InteropServices.LCIDConversion(16), System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)> _
    Public Overridable Overloads Sub PivotTableWizard(Optional ByVal SourceType As Object = Nothing, Optional ByVal SourceData As Object = Nothing, Optional ByVal TableDestination As Object = Nothing, Optional ByVal TableName As Object = Nothing, Optional ByVal RowGrand As Object = Nothing, Optional ByVal ColumnGrand As Object = Nothing, Optional ByVal SaveData As Object = Nothing, Optional ByVal HasAutoFormat As Object = Nothing, Optional ByVal AutoPage As Object = Nothing, Optional ByVal Reserved As Object = Nothing, Optional ByVal BackgroundQuery As Object = Nothing, Optional ByVal OptimizeCache As Object = Nothing, Optional ByVal PageFieldOrder As Object = Nothing, Optional ByVal PageFieldWrapCount As Object = Nothing, Optional ByVal ReadData As Object = Nothing, Optional ByVal Connection As Object = Nothing) Implements Excel._Workbook.PivotTableWizard

    End Sub

    <System.Runtime.InteropServices.DispIdAttribute(1468)> _
    Public Overridable Overloads Sub ResetColors() Implements Excel._Workbook.ResetColors

    End Sub

    ''' <summary>
    ''' The return type comes from the VBIDE namespace, so this member needs those types at compile
    ''' time.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1469)> _
    Public Overridable Overloads ReadOnly Property VBProject() As VBIDE.VBProject Implements Excel._Workbook.VBProject

        <System.Runtime.InteropServices.DispIdAttribute(1469)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' Address is the only required parameter. The parameter named NewWindow shares a name with the
    ''' NewWindow function but only names an argument position here, and no locale is inserted.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1470)> _
    Public Overridable Overloads Sub FollowHyperlink(ByVal Address As String, Optional ByVal SubAddress As Object = Nothing, Optional ByVal NewWindow As Object = Nothing, Optional ByVal AddHistory As Object = Nothing, Optional ByVal ExtraInfo As Object = Nothing, Optional ByVal Method As Object = Nothing, Optional ByVal HeaderInfo As Object = Nothing) Implements Excel._Workbook.FollowHyperlink

    End Sub

    <System.Runtime.InteropServices.DispIdAttribute(1476)> _
    Public Overridable Overloads Sub AddToFavorites() Implements Excel._Workbook.AddToFavorites

    End Sub

    <System.Runtime.InteropServices.DispIdAttribute(1769)> _
    Public Overridable Overloads ReadOnly Property IsInplace() As Boolean Implements Excel._Workbook.IsInplace

        <System.Runtime.InteropServices.DispIdAttribute(1769)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' LCIDConversion(8) places the locale after PrToFileName, the eighth managed parameter. The
    ''' hidden _PrintOut above has one fewer parameter and a different identifier, so the two cannot
    ''' be interchanged.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1772), System.Runtime.InteropServices.LCIDConversion(8)> _
    Public Overridable Overloads Sub PrintOut(Optional ByVal From As Object = Nothing, Optional ByVal [To] As Object = Nothing, Optional ByVal Copies As Object = Nothing, Optional ByVal Preview As Object = Nothing, Optional ByVal ActivePrinter As Object = Nothing, Optional ByVal PrintToFile As Object = Nothing, Optional ByVal Collate As Object = Nothing, Optional ByVal PrToFileName As Object = Nothing) Implements Excel._Workbook.PrintOut

    End Sub

    <System.Runtime.InteropServices.DispIdAttribute(1818)> _
    Public Overridable Overloads Sub WebPagePreview() Implements Excel._Workbook.WebPagePreview

    End Sub

    <System.Runtime.InteropServices.DispIdAttribute(1819)> _
    Public Overridable Overloads ReadOnly Property PublishObjects() As Excel.PublishObjects Implements Excel._Workbook.PublishObjects

        <System.Runtime.InteropServices.DispIdAttribute(1819)> _
         Get

        End Get

    End Property

    <System.Runtime.InteropServices.DispIdAttribute(1820)> _
    Public Overridable Overloads ReadOnly Property WebOptions() As Excel.WebOptions Implements Excel._Workbook.WebOptions

        <System.Runtime.InteropServices.DispIdAttribute(1820)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' Encoding is a required Office.MsoEncoding value, marshaled as its underlying integer.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1821)> _
    Public Overridable Overloads Sub ReloadAs(ByVal Encoding As Office.MsoEncoding) Implements Excel._Workbook.ReloadAs

    End Sub

    <System.Runtime.InteropServices.DispIdAttribute(1823)> _
    Public Overridable Overloads ReadOnly Property HTMLProject() As Office.HTMLProject Implements Excel._Workbook.HTMLProject

        <System.Runtime.InteropServices.DispIdAttribute(1823)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' Read-write Boolean with no locale argument under 1824.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1824)> _
    Public Overridable Overloads Property EnvelopeVisible() As Boolean Implements Excel._Workbook.EnvelopeVisible

        <System.Runtime.InteropServices.DispIdAttribute(1824)> _
         Get

        End Get

        <System.Runtime.InteropServices.DispIdAttribute(1824)> _
         Set(ByVal Arg1 As Boolean)

        End Set

    End Property

    ''' <summary>
    ''' Read-only Integer; nothing on the managed side computes or caches it.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1806)> _
    Public Overridable Overloads ReadOnly Property CalculationVersion() As Integer Implements Excel._Workbook.CalculationVersion

        <System.Runtime.InteropServices.DispIdAttribute(1806)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' Hidden member with a required Integer. Implementing _Workbook requires a member for each
    ''' interface member, so removing it would stop the class compiling.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1782), System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)> _
    Public Overridable Overloads Sub Dummy1(ByVal unused As Integer) Implements Excel._Workbook.Dummy1

    End Sub

    ''' <summary>
    ''' Hidden member taking a required String s; it stays declared for the same Implements reason
    ''' as Dummy1.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1826), System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)> _
    Public Overridable Overloads Sub sblt(ByVal s As String) Implements Excel._Workbook.sblt

    End Sub

    ''' <summary>
    ''' Read-only Boolean under 1828 with no locale argument.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1828)> _
    Public Overridable Overloads ReadOnly Property VBASigned() As Boolean Implements Excel._Workbook.VBASigned

        <System.Runtime.InteropServices.DispIdAttribute(1828)> _
         Get

        End Get

    End Property

    ''' <summary>
    ''' ByRef Cancel lets a handler change the flag and have the new value seen by the code that
    ''' raised the event. The events from here down implement WorkbookEvents_Event, the interface
    ''' named in ComSourceInterfaces on the class.
    ''' </summary>
    Public Event BeforeClose(ByRef Cancel As Boolean) Implements Excel.WorkbookEvents_Event.BeforeClose

    ''' <summary>
    ''' Same ByRef Cancel pattern as BeforeClose.
    ''' </summary>
    Public Event BeforePrint(ByRef Cancel As Boolean) Implements Excel.WorkbookEvents_Event.BeforePrint

    ''' <summary>
    ''' SaveAsUI is ByVal, so a handler's change to it is not returned, while Cancel is ByRef and is
    ''' returned.
    ''' </summary>
    Public Event BeforeSave(ByVal SaveAsUI As Boolean, ByRef Cancel As Boolean) Implements Excel.WorkbookEvents_Event.BeforeSave

    ''' <summary>
    ''' Sh is typed Object, so handlers must cast it or late-bind to reach sheet members.
    ''' </summary>
    Public Event NewSheet(ByVal Sh As Object) Implements Excel.WorkbookEvents_Event.NewSheet

    Public Event Open() Implements Excel.WorkbookEvents_Event.Open

    ''' <summary>
    ''' Named WorkbookEvents_Event_Activate because the class already has a Sub Activate, and VB
    ''' does not allow an event and a method with the same name. The Implements clause still maps it
    ''' to the interface's Activate event.
    ''' </summary>
    Public Event WorkbookEvents_Event_Activate() Implements Excel.WorkbookEvents_Event.Activate

    Public Event Deactivate() Implements Excel.WorkbookEvents_Event.Deactivate

    ''' <summary>
    ''' Unlike SheetBeforeRightClick below, this event carries no Sh argument, only the Target range
    ''' and the ByRef Cancel flag.
    ''' </summary>
    Public Event BeforeRightClick(ByVal Target As Excel.Range, ByRef Cancel As Boolean) Implements Excel.WorkbookEvents_Event.BeforeRightClick

    Public Event SheetActivate(ByVal Sh As Object) Implements Excel.WorkbookEvents_Event.SheetActivate

    Public Event SheetDeactivate(ByVal Sh As Object) Implements Excel.WorkbookEvents_Event.SheetDeactivate

    ''' <summary>
    ''' Target comes from the Office namespace, while the range-based events use Excel.Range.
    ''' </summary>
    Public Event SheetFollowHyperlink(ByVal Sh As Object, ByVal Target As Office.Hyperlink) Implements Excel.WorkbookEvents_Event.SheetFollowHyperlink

    Public Event SheetSelectionChange(ByVal Sh As Object, ByVal Target As Excel.Range) Implements Excel.WorkbookEvents_Event.SheetSelectionChange

    ''' <summary>
    ''' Cancel is last, after Sh and Target, and is the only ByRef argument, so only it flows back
    ''' from handlers.
    ''' </summary>
    Public Event SheetBeforeDoubleClick(ByVal Sh As Object, ByVal Target As Excel.Range, ByRef Cancel As Boolean) Implements Excel.WorkbookEvents_Event.SheetBeforeDoubleClick

    Public Event SheetBeforeRightClick(ByVal Sh As Object, ByVal Target As Excel.Range, ByRef Cancel As Boolean) Implements Excel.WorkbookEvents_Event.SheetBeforeRightClick

    ''' <summary>
    ''' Carries only the sheet, as an Object that must be cast before use.
    ''' </summary>
    Public Event SheetCalculate(ByVal Sh As Object) Implements Excel.WorkbookEvents_Event.SheetCalculate

    ''' <summary>
    ''' Sh and Target are both ByVal, so handlers cannot replace them for the raiser.
    ''' </summary>
    Public Event SheetChange(ByVal Sh As Object, ByVal Target As Excel.Range) Implements Excel.WorkbookEvents_Event.SheetChange

    ''' <summary>
    ''' WindowResize, WindowActivate and WindowDeactivate each pass the affected Window as their
    ''' only ByVal argument.
    ''' </summary>
    Public Event WindowResize(ByVal Wn As Excel.Window) Implements Excel.WorkbookEvents_Event.WindowResize

    Public Event WindowActivate(ByVal Wn As Excel.Window) Implements Excel.WorkbookEvents_Event.WindowActivate

    Public Event WindowDeactivate(ByVal Wn As Excel.Window) Implements Excel.WorkbookEvents_Event.WindowDeactivate

End Class
End Namespace
