' Declares the IDispatch contract for a preference object exposing a read-write idPanningTypes
' setting, GrabberPanning, and its owning Application.
Option Explicit On
Option Strict On

Namespace InDesign
<System.Runtime.InteropServices.ComImport(), System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch), System.Runtime.InteropServices.Guid("6B77AC97-5342-4F7B-AD1B-F2F9168243BB")> _
Public Interface GrabberPreference
    <System.Runtime.InteropServices.DispId(1735549552)> Property GrabberPanning() As idPanningTypes
    ''' <summary>
    ''' Unlike the Object-typed Parent elsewhere, this one is marshalled as an interface typed
    ''' Application, so it needs no cast.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1885434469)> ReadOnly Property Parent() As <System.Runtime.InteropServices.MarshalAs(CType(System.Runtime.InteropServices.UnmanagedType.Interface, System.Runtime.InteropServices.UnmanagedType))> Application
End Interface
End Namespace
