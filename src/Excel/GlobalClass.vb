' Presents a COM object's global members to .NET as a class whose every member is a forwarding
' stub, with each call routed by DispId to the object named by the class Guid. Properties return
' interface pointers that the marshaller wraps as typed managed objects. Members marked IDispatch
' or Struct return plain Object values, which callers must cast or late-bind. Strings cross as
' BSTRs and loosely typed arguments as VARIANTs. Members with LCIDConversion get an extra locale
' argument from the runtime at the position given. Each call only works if that position, the
' DispId and the parameter order all match the type library.
Option Strict Off
Option Explicit On

Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

Namespace Excel
''' <summary>
''' ComImport with InternalCall members means these empty bodies never run. The runtime forwards
''' every call to the COM object with this Guid, so the bodies must stay empty. With
''' ClassInterfaceType.None no class interface is generated, and members are reached through
''' _Global and Global. Each property's DispId must equal the one on its accessor and the one in the
''' type library. A wrong id calls a different member, with no compile-time error.
''' </summary>
<ComImportAttribute()>
<TypeLibTypeAttribute(CShort(27))>
<ClassInterfaceAttribute(ClassInterfaceType.None)>
<GuidAttribute("00020812-0000-0000-C000-000000000046")>
Public Class GlobalClass
	Implements _Global
	Implements [Global]
	' M Application

	<DispId(148)>
	Public Overridable ReadOnly Property Application As <MarshalAs(UnmanagedType.Interface)> Application Implements _Global.Application
		<MethodImpl(MethodImplOptions.InternalCall), DispId(148)>
		Get
		End Get
	End Property

	''' <summary>
	''' The value from COM is read straight into the XlCreator enum with no range check, so a number
	''' with no named member still arrives as a plain value. Because an enum return crosses as its
	''' underlying integer, no MarshalAs attribute is needed here, unlike the interface-typed
	''' properties around it.
	''' </summary>
	<DispId(149)>
	Public Overridable ReadOnly Property Creator As XlCreator Implements _Global.Creator
		<MethodImpl(MethodImplOptions.InternalCall), DispId(149)>
		Get
		End Get
	End Property

	''' <summary>
	''' Parent and Application both return the Application interface but are separate entries, 150
	''' and 148. If one block is copied to make the other, the DispId on the property and the one on
	''' its getter must both change. Otherwise the call reaches the other member and the compiler
	''' reports nothing.
	''' </summary>
	<DispId(150)>
	Public Overridable ReadOnly Property Parent As <MarshalAs(UnmanagedType.Interface)> Application Implements _Global.Parent
		<MethodImpl(MethodImplOptions.InternalCall), DispId(150)>
		Get
		End Get
	End Property
	' Object Properties

	' M ActiveCell

	<DispId(305)>
	Public Overridable ReadOnly Property ActiveCell As <MarshalAs(UnmanagedType.Interface)> Range Implements _Global.ActiveCell
		<MethodImpl(MethodImplOptions.InternalCall), DispId(305)>
		Get
		End Get
	End Property
	' M ActiveChart

	<DispId(183)>
	Public Overridable ReadOnly Property ActiveChart As <MarshalAs(UnmanagedType.Interface)> Chart Implements _Global.ActiveChart
		<MethodImpl(MethodImplOptions.InternalCall), DispId(183)>
		Get
		End Get
	End Property
	' M ActiveDialog

	<DispId(815)>
	Public Overridable ReadOnly Property ActiveDialog As <MarshalAs(UnmanagedType.Interface)> DialogSheet Implements _Global.ActiveDialog
		<MethodImpl(MethodImplOptions.InternalCall), DispId(815), TypeLibFunc(TypeLibFuncFlags.FHidden)>
		Get
		End Get
	End Property
	' M ActiveMenuBar

	<DispId(758)>
	Public Overridable ReadOnly Property ActiveMenuBar As <MarshalAs(UnmanagedType.Interface)> MenuBar Implements _Global.ActiveMenuBar
		<MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(758)>
		Get
		End Get
	End Property
	' M ActivePrinter

	<DispId(306)>
	Public Overridable Property ActivePrinter As <MarshalAs(UnmanagedType.BStr)> String Implements _Global.ActivePrinter
		<MethodImpl(MethodImplOptions.InternalCall), DispId(306), LCIDConversion(0)>
		Get
		End Get
		<MethodImpl(MethodImplOptions.InternalCall), DispId(306), LCIDConversion(0)>
		Set(<[In], MarshalAs(UnmanagedType.BStr)> ByVal value As String)
		End Set
	End Property
	' M ActiveSheet

	<DispId(307)>
	Public Overridable ReadOnly Property ActiveSheet() As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Global.ActiveSheet
		<MethodImpl(MethodImplOptions.InternalCall), DispId(307)>
		Get
		End Get
	End Property
	' M ActiveWindow

	<DispId(759)>
	Public Overridable ReadOnly Property ActiveWindow As <MarshalAs(UnmanagedType.Interface)> Window Implements _Global.ActiveWindow
		<MethodImpl(MethodImplOptions.InternalCall), DispId(759)>
		Get
		End Get
	End Property
	' M ActiveWorkbook

	<DispId(308)>
	Public Overridable ReadOnly Property ActiveWorkbook As <MarshalAs(UnmanagedType.Interface)> Workbook Implements _Global.ActiveWorkbook
		<MethodImpl(MethodImplOptions.InternalCall), DispId(308)>
		Get
		End Get
	End Property

	''' <summary>
	''' FNonBrowsable only hides this entry from object browsers and IntelliSense-style listings.
	''' The getter is still forwarded by DispId 549 like every other member, so callers reach it
	''' normally.
	''' </summary>
	<DispId(549)>
	Public Overridable ReadOnly Property AddIns As <MarshalAs(UnmanagedType.Interface)> AddIns Implements _Global.AddIns
		<MethodImpl(MethodImplOptions.InternalCall), DispId(549), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)>
		Get
		End Get
	End Property

	''' <summary>
	''' The return type comes from the Office namespace rather than Excel, so this class depends on
	''' those interop types being present and on their own interface Guid. The marshaller wraps the
	''' returned pointer as Office.Assistant. A mismatched Office interop definition fails at the
	''' cast, not here.
	''' </summary>
	<DispId(1438)>
	Public Overridable ReadOnly Property Assistant As <MarshalAs(UnmanagedType.Interface)> Office.Assistant Implements _Global.Assistant
		<MethodImpl(MethodImplOptions.InternalCall), DispId(1438)>
		Get
		End Get
	End Property
	' M Calculate

	<MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(0), DispId(279)>
	Public Overridable Sub Calculate() Implements _Global.Calculate
	End Sub

	''' <summary>
	''' Cells takes no parameters, so any row and column indexing happens on the returned Range
	''' object, not through this property. Its getter has no LCIDConversion, so the unmanaged call
	''' carries only the return slot.
	''' </summary>
	<DispId(238)>
	Public Overridable ReadOnly Property Cells As <MarshalAs(UnmanagedType.Interface)> Range Implements _Global.Cells
		<MethodImpl(MethodImplOptions.InternalCall), DispId(238)>
		Get
		End Get
	End Property

	''' <summary>
	''' Charts returns the general Sheets interface, the same type as Worksheets, DialogSheets and
	''' both Excel4 sheet properties. Only the DispId tells these collections apart, so here 121
	''' alone selects charts. Callers needing chart-specific members must cast the items they take
	''' from it.
	''' </summary>
	<DispId(121)>
	Public Overridable ReadOnly Property Charts As <MarshalAs(UnmanagedType.Interface)> Sheets Implements _Global.Charts
		<MethodImpl(MethodImplOptions.InternalCall), DispId(121)>
		Get
		End Get
	End Property

	''' <summary>
	''' Columns and Rows (258) have the same shape: a parameterless Range getter flagged
	''' FNonBrowsable. The flag affects tooling only and does not change marshalling or dispatch.
	''' </summary>
	<DispId(241)>
	Public Overridable ReadOnly Property Columns As <MarshalAs(UnmanagedType.Interface)> Range Implements _Global.Columns
		<MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(241)>
		Get
		End Get
	End Property

	''' <summary>
	''' Like Assistant, this returns a type from the Office namespace, so the pointer is wrapped as
	''' Office.CommandBars. A call only succeeds if that referenced interface definition matches
	''' what the object returns.
	''' </summary>
	<DispId(1439)>
	Public Overridable ReadOnly Property CommandBars As <MarshalAs(UnmanagedType.Interface)> Office.CommandBars Implements _Global.CommandBars
		<MethodImpl(MethodImplOptions.InternalCall), DispId(1439)>
		Get
		End Get
	End Property
	' M DDEAppReturnCode

	<DispId(332)>
	Public Overridable ReadOnly Property DDEAppReturnCode As Integer Implements _Global.DDEAppReturnCode
		<MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(0), DispId(332)>
		Get
		End Get
	End Property
	' M DDEExecute

	<MethodImpl(MethodImplOptions.InternalCall), DispId(333), LCIDConversion(2)>
	Public Overridable Sub DDEExecute(<[In]> ByVal Channel As Integer, <[In], MarshalAs(UnmanagedType.BStr)> ByVal [String] As String) Implements _Global.DDEExecute
	End Sub
	' M DDEInitiate

	<MethodImpl(MethodImplOptions.InternalCall), DispId(334), LCIDConversion(2)>
	Public Overridable Function DDEInitiate(<[In], MarshalAs(UnmanagedType.BStr)> ByVal App As String, <[In], MarshalAs(UnmanagedType.BStr)> ByVal Topic As String) As Integer Implements _Global.DDEInitiate
	End Function
	' M DDEPoke

	<MethodImpl(MethodImplOptions.InternalCall), DispId(335), LCIDConversion(3)>
	Public Overridable Sub DDEPoke(<[In]> ByVal Channel As Integer, <[In], MarshalAs(UnmanagedType.Struct)> ByVal Item As Object, <[In], MarshalAs(UnmanagedType.Struct)> ByVal Data As Object) Implements _Global.DDEPoke
	End Sub
	' M DDERequest

	<MethodImpl(MethodImplOptions.InternalCall), DispId(336), LCIDConversion(2)>
	Public Overridable Function DDERequest(<[In]> ByVal Channel As Integer, <[In], MarshalAs(UnmanagedType.BStr)> ByVal Item As String) As <MarshalAs(UnmanagedType.Struct)> Object Implements _Global.DDERequest
	End Function
	' M DDETerminate

	<MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(1), DispId(337)>
	Public Overridable Sub DDETerminate(<[In]> ByVal Channel As Integer) Implements _Global.DDETerminate
	End Sub

	''' <summary>
	''' FHidden marks the entry as hidden in the type library, but the stub is callable like any
	''' other. DialogSheets, ActiveDialog, ActiveMenuBar, MenuBars, Modules, ShortcutMenus and
	''' Toolbars all carry FHidden in this class.
	''' </summary>
	<DispId(764)>
	Public Overridable ReadOnly Property DialogSheets As <MarshalAs(UnmanagedType.Interface)> Sheets Implements _Global.DialogSheets
		<MethodImpl(MethodImplOptions.InternalCall), DispId(764), TypeLibFunc(TypeLibFuncFlags.FHidden)>
		Get
		End Get
	End Property
	' M Evaluate

	<MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(1), DispId(1)>
	Public Overridable Function Evaluate(<[In], MarshalAs(UnmanagedType.Struct)> ByVal Name As Object) As <MarshalAs(UnmanagedType.Struct)> Object Implements _Global.Evaluate
	End Function

	''' <summary>
	''' DispId -5 is the reserved DISPID_EVALUATE of OLE Automation, so late-bound clients that ask
	''' for evaluation by that reserved id land on this member. It must stay -5 and not take a
	''' positive id. Its signature matches Evaluate (DispId 1). Both have LCIDConversion(1), so the
	''' unmanaged call is Name, locale, then the VARIANT result.
	''' </summary>
	<MethodImpl(MethodImplOptions.InternalCall), DispId(-5), LCIDConversion(1), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)>
	Public Overridable Function _Evaluate(<[In], MarshalAs(UnmanagedType.Struct)> ByVal Name As Object) As <MarshalAs(UnmanagedType.Struct)> Object Implements _Global._Evaluate
	End Function
	' M ExecuteExcel4Macro

	<MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(1), DispId(350)>
	Public Overridable Function ExecuteExcel4Macro(<[In], MarshalAs(UnmanagedType.BStr)> ByVal [String] As String) As <MarshalAs(UnmanagedType.Struct)> Object Implements _Global.ExecuteExcel4Macro
	End Function
	' M Intersect

	<MethodImpl(MethodImplOptions.InternalCall), DispId(766), LCIDConversion(30)>
	Public Overridable Function Intersect(
		<[In], MarshalAs(UnmanagedType.Interface)> ByVal Arg1 As Range,
		<[In], MarshalAs(UnmanagedType.Interface)> ByVal Arg2 As Range,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg3 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg4 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg5 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg6 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg7 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg8 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg9 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg10 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg11 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg12 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg13 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg14 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg15 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg16 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg17 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg18 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg19 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg20 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg21 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg22 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg23 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg24 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg25 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg26 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg27 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg28 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg29 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg30 As Object) As <MarshalAs(UnmanagedType.Interface)> Range Implements _Global.Intersect
	End Function

	''' <summary>
	''' MenuBars is one of the hidden members. Like the other interface-typed getters, the returned
	''' pointer is wrapped in a runtime callable wrapper typed as MenuBars. A pointer that does not
	''' support that interface fails when the wrapper is cast.
	''' </summary>
	<DispId(589)>
	Public Overridable ReadOnly Property MenuBars As <MarshalAs(UnmanagedType.Interface)> MenuBars Implements _Global.MenuBars
		<MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(589)>
		Get
		End Get
	End Property

	''' <summary>
	''' The Modules getter is hidden via FHidden and forwarded under DispId 582. It takes no locale
	''' argument because it has no LCIDConversion.
	''' </summary>
	<DispId(582)>
	Public Overridable ReadOnly Property Modules As <MarshalAs(UnmanagedType.Interface)> Modules Implements _Global.Modules
		<MethodImpl(MethodImplOptions.InternalCall), DispId(582), TypeLibFunc(TypeLibFuncFlags.FHidden)>
		Get
		End Get
	End Property

	''' <summary>
	''' Names returns the Names collection interface under DispId 442. No argument is passed, so
	''' selecting a single name is done on the returned object.
	''' </summary>
	<DispId(442)>
	Public Overridable ReadOnly Property Names As <MarshalAs(UnmanagedType.Interface)> Names Implements _Global.Names
		<MethodImpl(MethodImplOptions.InternalCall), DispId(442)>
		Get
		End Get
	End Property

	''' <summary>
	''' Rows mirrors Columns: same Range return, same FNonBrowsable flag, different DispId. Changing
	''' one without the other keeps both compiling, so a swapped id would only show up at run time.
	''' </summary>
	<DispId(258)>
	Public Overridable ReadOnly Property Rows As <MarshalAs(UnmanagedType.Interface)> Range Implements _Global.Rows
		<MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(258)>
		Get
		End Get
	End Property
	' M Run

	<MethodImpl(MethodImplOptions.InternalCall), DispId(259)>
	Public Overridable Function Run(
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Macro As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg1 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg2 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg3 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg4 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg5 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg6 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg7 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg8 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg9 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg10 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg11 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg12 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg13 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg14 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg15 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg16 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg17 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg18 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg19 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg20 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg21 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg22 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg23 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg24 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg25 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg26 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg27 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg28 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg29 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg30 As Object) As <MarshalAs(UnmanagedType.Struct)> Object Implements _Global.Run
	End Function

	''' <summary>
	''' _Run2 has the same 31 optional VARIANT parameters as Run but adds LCIDConversion(31). The
	''' runtime therefore inserts the locale after Arg30, as the 32nd unmanaged argument, while Run
	''' sends 31. In _Run2("M", 5), VB passes Missing.Value for Arg2 through Arg30. The marshaller
	''' turns each into a parameter-not-found VARIANT, so all 31 slots plus the locale still reach
	''' the COM side. Adding or removing a parameter here would shift the locale position and break
	''' the call.
	''' </summary>
	<MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(31), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(806)>
	Public Overridable Function _Run2(
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Macro As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg1 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg2 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg3 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg4 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg5 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg6 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg7 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg8 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg9 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg10 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg11 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg12 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg13 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg14 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg15 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg16 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg17 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg18 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg19 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg20 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg21 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg22 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg23 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg24 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg25 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg26 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg27 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg28 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg29 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg30 As Object) As <MarshalAs(UnmanagedType.Struct)> Object Implements _Global._Run2
	End Function
	' M Selection

	<DispId(147)>
	Public Overridable ReadOnly Property Selection() As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _Global.Selection
		<MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(0), DispId(147)>
		Get
		End Get
	End Property
	' M SendKeys

	<MethodImpl(MethodImplOptions.InternalCall), DispId(383), LCIDConversion(2)>
	Public Overridable Sub SendKeys(<[In], MarshalAs(UnmanagedType.Struct)> ByVal Keys As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Wait As Object) Implements _Global.SendKeys
	End Sub

	''' <summary>
	''' Sheets returns the same Sheets interface as Worksheets and Charts, under DispId 485. The
	''' items it yields are typed only as Object at the collection level, so callers must cast or
	''' late-bind each one.
	''' </summary>
	<DispId(485)>
	Public Overridable ReadOnly Property Sheets As <MarshalAs(UnmanagedType.Interface)> Sheets Implements _Global.Sheets
		<MethodImpl(MethodImplOptions.InternalCall), DispId(485)>
		Get
		End Get
	End Property
	' M ShortcutMenus

	<DispId(776)>
	Public Overridable ReadOnly Property ShortcutMenus(<[In]> ByVal Index As Integer) As <MarshalAs(UnmanagedType.Interface)> Menu Implements _Global.ShortcutMenus
		<MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(776)>
		Get
		End Get
	End Property

	''' <summary>
	''' LCIDConversion(0) on a parameterless getter makes the locale the first and only unmanaged
	''' argument, ahead of the Workbook return slot. ActiveWorkbook (308) returns the same Workbook
	''' type without it, so the two differ in both DispId and signature.
	''' </summary>
	<DispId(778)>
	Public Overridable ReadOnly Property ThisWorkbook As <MarshalAs(UnmanagedType.Interface)> Workbook Implements _Global.ThisWorkbook
		<MethodImpl(MethodImplOptions.InternalCall), DispId(778), LCIDConversion(0)>
		Get
		End Get
	End Property

	''' <summary>
	''' Toolbars is hidden and forwarded under DispId 552. Its result is wrapped as the Toolbars
	''' interface, and the flag changes visibility in tools only.
	''' </summary>
	<DispId(552)>
	Public Overridable ReadOnly Property Toolbars As <MarshalAs(UnmanagedType.Interface)> Toolbars Implements _Global.Toolbars
		<MethodImpl(MethodImplOptions.InternalCall), DispId(552), TypeLibFunc(TypeLibFuncFlags.FHidden)>
		Get
		End Get
	End Property
	' M Union

	<MethodImpl(MethodImplOptions.InternalCall), DispId(779), LCIDConversion(30)>
	Public Overridable Function Union(
		<[In], MarshalAs(UnmanagedType.Interface)> ByVal Arg1 As Range,
		<[In], MarshalAs(UnmanagedType.Interface)> ByVal Arg2 As Range,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg3 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg4 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg5 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg6 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg7 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg8 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg9 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg10 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg11 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg12 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg13 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg14 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg15 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg16 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg17 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg18 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg19 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg20 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg21 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg22 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg23 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg24 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg25 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg26 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg27 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg28 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg29 As Object,
		<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Arg30 As Object) As <MarshalAs(UnmanagedType.Interface)> Range Implements _Global.Union
	End Function

	''' <summary>
	''' Windows returns the Windows collection interface under DispId 430. Its getter has no locale
	''' argument and no parameters.
	''' </summary>
	<DispId(430)>
	Public Overridable ReadOnly Property Windows As <MarshalAs(UnmanagedType.Interface)> Windows Implements _Global.Windows
		<MethodImpl(MethodImplOptions.InternalCall), DispId(430)>
		Get
		End Get
	End Property

	''' <summary>
	''' Workbooks returns the Workbooks collection interface under DispId 572. Opening or adding
	''' workbooks is done through the returned object, not through this class.
	''' </summary>
	<DispId(572)>
	Public Overridable ReadOnly Property Workbooks As <MarshalAs(UnmanagedType.Interface)> Workbooks Implements _Global.Workbooks
		<MethodImpl(MethodImplOptions.InternalCall), DispId(572)>
		Get
		End Get
	End Property

	''' <summary>
	''' WorksheetFunction returns a separate interface whose own members are dispatched by that
	''' interface's DispIds. This getter only hands back the pointer under DispId 1440.
	''' </summary>
	<DispId(1440)>
	Public Overridable ReadOnly Property WorksheetFunction As <MarshalAs(UnmanagedType.Interface)> WorksheetFunction Implements _Global.WorksheetFunction
		<MethodImpl(MethodImplOptions.InternalCall), DispId(1440)>
		Get
		End Get
	End Property

	''' <summary>
	''' Worksheets returns the generic Sheets interface, not a worksheet-specific type, so the
	''' Worksheet members of each item need a cast. DispId 494 is what separates it from the other
	''' Sheets-typed properties.
	''' </summary>
	<DispId(494)>
	Public Overridable ReadOnly Property Worksheets As <MarshalAs(UnmanagedType.Interface)> Sheets Implements _Global.Worksheets
		<MethodImpl(MethodImplOptions.InternalCall), DispId(494)>
		Get
		End Get
	End Property

	''' <summary>
	''' Excel4IntlMacroSheets and Excel4MacroSheets share the Sheets return type and have close ids,
	''' 581 and 579. Swapping the two numbers would compile and silently return the other
	''' collection.
	''' </summary>
	<DispId(581)>
	Public Overridable ReadOnly Property Excel4IntlMacroSheets As <MarshalAs(UnmanagedType.Interface)> Sheets Implements _Global.Excel4IntlMacroSheets
		<MethodImpl(MethodImplOptions.InternalCall), DispId(581)>
		Get
		End Get
	End Property

	''' <summary>
	''' Excel4MacroSheets ends the class. Any member added after it still needs matching DispIds on
	''' the property and its accessor, InternalCall on the accessor, and an Implements clause naming
	''' _Global to be reached through the interfaces.
	''' </summary>
	<DispId(579)>
	Public Overridable ReadOnly Property Excel4MacroSheets As <MarshalAs(UnmanagedType.Interface)> Sheets Implements _Global.Excel4MacroSheets
		<MethodImpl(MethodImplOptions.InternalCall), DispId(579)>
		Get
		End Get
	End Property
End Class
End Namespace
