' Declares a dispatch-only COM interface for clipping path settings. Properties choose the path
' type, the named source path and edge options, and ConvertToFrame turns the resulting path into a
' page item. Every call is late-bound through the listed DispIds.
Imports System.Runtime.InteropServices

Namespace InDesign
    <ComImport()> _
    <InterfaceType(ComInterfaceType.InterfaceIsIDispatch), Guid("C54F12A6-BFA4-11D6-AA94-00C04F603A14")> _
    Public Interface ClippingPathSettings

        <DispId(1668707430)> _
        Function ConvertToFrame() As <MarshalAs(UnmanagedType.Interface)> PageItem

        ''' <summary>
        ''' Comes back as a VARIANT, so callers receive an untyped Object and must cast it
        ''' themselves; AlphaChannelPathNames below is marshaled the same way.
        ''' </summary>
        <DispId(1886678643)> _
        ReadOnly Property PhotoshopPathNames() As <MarshalAs(UnmanagedType.Struct)> Object

        <DispId(1633906798)> _
        ReadOnly Property AlphaChannelPathNames() As <MarshalAs(UnmanagedType.Struct)> Object

        <DispId(1668314224)> _
        Property ClippingType() As idClippingPathType

        <DispId(1768846964)> _
        Property InvertPath() As Boolean

        <DispId(1768514916)> _
        Property IncludeInsideEdges() As Boolean

        <DispId(1920231026)> _
        Property RestrictToFrame() As Boolean

        <DispId(1969779305)> _
        Property UseHighResolutionImage() As Boolean

        <DispId(1952999524)> _
        Property Threshold() As Integer

        <DispId(1953264227)> _
        Property Tolerance() As Double

        ''' <summary>
        ''' InsetFrame travels as a VARIANT in both directions, unlike the typed Integer and Double
        ''' settings above it.
        ''' </summary>
        <DispId(1769170546)> _
        Property InsetFrame() As <MarshalAs(UnmanagedType.Struct)> Object

        <DispId(1886678637)> _
        Property AppliedPathName() As <MarshalAs(UnmanagedType.BStr)> String

        ''' <summary>
        ''' Parent here is an untyped VARIANT, while Paths below returns a typed interface pointer.
        ''' </summary>
        <DispId(1885434469)> _
        ReadOnly Property Parent() As <MarshalAs(UnmanagedType.Struct)> Object

        <DispId(1886677107)> _
        ReadOnly Property Paths() As <MarshalAs(UnmanagedType.Interface)> Paths
    End Interface
End Namespace
