' Part of the browser-engine stand-in (see WebBrowser.vb). Visual Basic cannot declare an event
' whose delegate returns a value, as IWebBrowser.CreateNewWindow's does, so no Visual Basic class
' can implement IWebBrowser itself. Mono.WebKit.WebBrowser is made through this attribute
' instead: its instances are proxies that pass for IWebBrowser and hand each call on to the
' Engine member of the same name and signature; a member the Engine lacks does nothing.
Imports System.Runtime.Remoting
Imports System.Runtime.Remoting.Activation
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies
Imports System.Runtime.Remoting.Services

Namespace Mono.WebKit

    <AttributeUsage(AttributeTargets.Class)>
    Public Class EngineProxyAttribute
        Inherits ProxyAttribute

        ''' <summary>
        ''' The proxy stands for a plain MarshalByRefObject, not for the context-bound serverType: Mono
        ''' skips the proxy of a context-bound type on a thread in its target context, which for this
        ''' proxy is none, as the finalizer thread's is, and an IWebBrowser call there has no body.
        ''' </summary>
        Public Overrides Function CreateInstance(ByVal serverType As Type) As MarshalByRefObject
            Return CType(New EngineProxy(GetType(MarshalByRefObject)).GetTransparentProxy(), MarshalByRefObject)
        End Function
    End Class

    Public Class EngineProxy
        Inherits RealProxy
        Implements IRemotingTypeInfo

        Private ReadOnly engine As New Engine()

        Public Sub New(ByVal serverType As Type)
            MyBase.New(serverType)
        End Sub

        Public Property TypeName As String Implements IRemotingTypeInfo.TypeName

        Public Function CanCastTo(ByVal fromType As Type, ByVal o As Object) As Boolean Implements IRemotingTypeInfo.CanCastTo
            Return fromType Is GetType(IWebBrowser) OrElse fromType.IsInstanceOfType(engine)
        End Function

        Public Overrides Function Invoke(ByVal message As IMessage) As IMessage
            Dim construction = TryCast(message, IConstructionCallMessage)
            If construction IsNot Nothing Then
                Return EnterpriseServicesHelper.CreateConstructionReturnMessage(construction, CType(GetTransparentProxy(), MarshalByRefObject))
            End If
            Dim methodCall = CType(message, IMethodCallMessage)
            Dim target = GetType(Engine).GetMethod(methodCall.MethodName, CType(methodCall.MethodSignature, Type()))
            If target Is Nothing Then Return New ReturnMessage(Nothing, Nothing, 0, methodCall.LogicalCallContext, methodCall)
            Try
                Return New ReturnMessage(target.Invoke(engine, methodCall.Args), Nothing, 0, methodCall.LogicalCallContext, methodCall)
            Catch ex As Reflection.TargetInvocationException
                Return New ReturnMessage(ex.InnerException, methodCall)
            End Try
        End Function
    End Class

End Namespace
