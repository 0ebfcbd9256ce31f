' Declares a COM interface, dispatched through IDispatch, that reads and writes a set of Boolean
' preference flags and exposes a read-only parent object; Option Strict Off lets callers late-bind
' on that untyped parent.
Option Strict Off
Option Explicit On
Imports System.Runtime.InteropServices
Namespace InDesign

''' <summary>
''' The GUID must match the COM interface, and IDispatch typing routes each member call through
''' Invoke by DispId.
''' </summary>
<ComImport(), Guid("E4324EF1-13EE-4E95-9C8C-50653F5F87BB"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)> _
Public Interface MojikumiUiPreference
	''' <summary>
	''' Each member is dispatched by its DispId, not its name, so these numbers must stay unchanged.
	''' </summary>
	<DispId(1785540657)> Property LineEndAllOneHalfEm() As Boolean
	<DispId(1785540658)> Property OneEmIndentLineEndUkeOneHalfEm() As Boolean
	<DispId(1785540659)> Property OneOrOneHalfEmIndentLineEndUkeOneHalfEm() As Boolean
	<DispId(1785540660)> Property OneOrOneHalfEmIndentLineEndAllOneEm() As Boolean
	<DispId(1785540661)> Property OneEmIndentLineEndAllOneEm() As Boolean
	<DispId(1785540662)> Property OneEmIndentLineEndAllNoFloat() As Boolean
	<DispId(1785540663)> Property OneEmIndentLineEndUkeNoFloat() As Boolean
	<DispId(1785540664)> Property OneOrOneHalfEmIndentLineEndUkeNoFloat() As Boolean
	<DispId(1785540665)> Property OneEmIndentLineEndAllOneHalfEm() As Boolean
	<DispId(1785540912)> Property LineEndAllOneEm() As Boolean
	<DispId(1785540913)> Property LineEndUkeNoFloat() As Boolean
	<DispId(1785540914)> Property OneOrOneHalfEmIndentLineEndPeriodOneEm() As Boolean
	<DispId(1785540915)> Property OneEmIndentLineEndPeriodOneEm() As Boolean
	<DispId(1785540916)> Property LineEndPeriodOneEm() As Boolean
	''' <summary>
	''' The parent is marshalled as a VARIANT and returned untyped.
	''' </summary>
	<DispId(1885434469)> ReadOnly Property Parent() As <MarshalAs(UnmanagedType.Struct)> Object
End Interface
End Namespace
