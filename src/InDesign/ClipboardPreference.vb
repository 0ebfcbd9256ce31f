' Declares a dispatch-only COM interface whose Boolean properties read and set clipboard copy and
' paste options. Each member is invoked late-bound by its DispId, so those numbers must stay as
' declared.
Imports System.Runtime.InteropServices

Namespace InDesign
    <ComImport()> _
    <InterfaceType(ComInterfaceType.InterfaceIsIDispatch), Guid("316B4A31-2E87-423B-8961-9117A2CAAF2D")> _
    Public Interface ClipboardPreference

        <DispId(1735422067)> _
        Property PreferStyledTextWhenPasting() As Boolean

        <DispId(1735418982)> _
        Property PreferPDFWhenPasting() As Boolean

        <DispId(1734570083)> _
        Property CopyPDFToClipboard() As Boolean

        <DispId(1886219385)> _
        Property PasteRemembersLayers() As Boolean

        <DispId(1735418737)> _
        Property PreservePdfClipboardAtQuit() As Boolean

        ''' <summary>
        ''' Parent is marshaled as a typed Application interface pointer rather than as a VARIANT.
        ''' </summary>
        <DispId(1885434469)> _
        ReadOnly Property Parent() As <MarshalAs(UnmanagedType.Interface)> Application
    End Interface
End Namespace
