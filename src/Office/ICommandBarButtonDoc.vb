' Declares COM interop interfaces for two Office automation objects; each inherits _IMsoDispObj
' and redeclares Application and Creator with Shadows, so calls go through the dispatch IDs given
' here.
Imports System.Runtime.InteropServices
Namespace Office

<ComImport(), Guid("000C0310-0000-0000-C000-000000000046"), TypeLibType(CShort(4304))>
Public Interface Adjustments
    Inherits _IMsoDispObj

    <DispId(1610743808)>
    Shadows ReadOnly Property Application As <MarshalAs(UnmanagedType.IDispatch)> Object

    <DispId(1610743809)>
    Shadows ReadOnly Property Creator As Integer

    <DispId(1)>
    ReadOnly Property Parent As <MarshalAs(UnmanagedType.IDispatch)> Object

    <DispId(2)>
    ReadOnly Property Count As Integer

    ''' <summary>
    ''' DispId 0 marks the COM default member, and Default lets Visual Basic callers write obj(i) to
    ''' read or set a Single by integer index.
    ''' </summary>
    <DispId(0)>
    Default Property Item(<[In]> Index As Integer) As Single
End Interface

<ComImport(), TypeLibType(CShort(4288)), Guid("000C0360-0000-0000-C000-000000000046")>
Public Interface AnswerWizard
    Inherits _IMsoDispObj

    <DispId(1610743808)>
    Shadows ReadOnly Property Application As <MarshalAs(UnmanagedType.IDispatch)> Object

    <DispId(1610743809)>
    Shadows ReadOnly Property Creator As Integer

    <DispId(1610809344)>
    ReadOnly Property Parent As <MarshalAs(UnmanagedType.IDispatch)> Object

    ''' <summary>
    ''' Returned as a COM interface pointer rather than through IDispatch.
    ''' </summary>
    <DispId(1610809345)>
    ReadOnly Property Files As <MarshalAs(UnmanagedType.Interface)> AnswerWizardFiles

    <DispId(1610809346)>
    Sub ClearFileList()

    <DispId(1610809347)>
    Sub ResetFileList()
End Interface

End Namespace
