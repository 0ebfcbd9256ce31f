' Stand-in for COM's IDispatch, shared by the host stand-ins in stubs/: hands a stand-in object out
' through a large interop interface, forwarding each call to the stand-in's member of the same name
' (property accessors arrive as get_X and set_X), so the stand-in holds only the members that the
' program calls.
Imports System.Reflection
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies

Public Class DispatchProxy
    Inherits RealProxy

    Private ReadOnly Target As Object

    Private Sub New(ByVal InterfaceType As Type, ByVal Target As Object)
        MyBase.New(InterfaceType)
        Me.Target = Target
    End Sub

    Public Shared Function Wrap(Of T)(ByVal Target As Object) As T
        Return CType(New DispatchProxy(GetType(T), Target).GetTransparentProxy(), T)
    End Function

    Public Overrides Function Invoke(ByVal msg As IMessage) As IMessage
        Dim CallMsg = CType(msg, IMethodCallMessage)
        Try
            Dim Result = Target.GetType().InvokeMember(CallMsg.MethodName, BindingFlags.InvokeMethod Or BindingFlags.Public Or BindingFlags.Instance, Nothing, Target, CallMsg.Args)
            Return New ReturnMessage(Result, Nothing, 0, CallMsg.LogicalCallContext, CallMsg)
        Catch ex As TargetInvocationException
            Return New ReturnMessage(ex.InnerException, CallMsg)
        Catch ex As Exception
            Return New ReturnMessage(ex, CallMsg)
        End Try
    End Function
End Class
