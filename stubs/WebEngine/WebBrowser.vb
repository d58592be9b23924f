' STAND-IN entry point of the browser engine: Mono's WebBrowser control, with MONO_BROWSER_ENGINE
' set to "webkit", loads the assembly mono-webkit, creates Mono.WebKit.WebBrowser and casts it to
' Mono.WebBrowser.IWebBrowser. Visual Basic cannot declare that interface's CreateNewWindow event
' (its delegate returns a value), so the class is a context-bound object whose instances are
' proxies: every interface call is passed, by member name, to an Engine (Engine.vb).
Namespace Mono.WebKit

    <EngineProxy()> _
    Public Class WebBrowser
        Inherits ContextBoundObject
    End Class

    <AttributeUsage(AttributeTargets.Class)> _
    Public Class EngineProxyAttribute
        Inherits Proxies.ProxyAttribute

        Public Overrides Function CreateInstance(ByVal serverType As Type) As MarshalByRefObject
            Return CType(New EngineProxy(serverType).GetTransparentProxy(), MarshalByRefObject)
        End Function
    End Class

    Public Class EngineProxy
        Inherits Proxies.RealProxy
        Implements IRemotingTypeInfo

        Private ReadOnly engine As New Engine()

        Public Sub New(ByVal serverType As Type)
            MyBase.New(serverType)
        End Sub

        Public Property TypeName As String Implements IRemotingTypeInfo.TypeName

        Public Function CanCastTo(ByVal fromType As Type, ByVal o As Object) As Boolean Implements IRemotingTypeInfo.CanCastTo
            Return fromType Is GetType(IWebBrowser) OrElse fromType.IsAssignableFrom(GetType(WebBrowser))
        End Function

        ''' <summary>
        ''' Runs the call on the engine. An event the engine never raises is taken and dropped; any
        ''' other member it does not have answers NotSupportedException.
        ''' </summary>
        Public Overrides Function Invoke(ByVal msg As IMessage) As IMessage
            Dim construction As Activation.IConstructionCallMessage = TryCast(msg, Activation.IConstructionCallMessage)
            If construction IsNot Nothing Then
                Return Services.EnterpriseServicesHelper.CreateConstructionReturnMessage(construction, CType(GetTransparentProxy(), MarshalByRefObject))
            End If
            Dim [call] As IMethodCallMessage = CType(msg, IMethodCallMessage)
            Dim method As Reflection.MethodInfo = GetType(Engine).GetMethod([call].MethodName, CType([call].MethodSignature, Type()))
            Try
                If method IsNot Nothing Then
                    Return New ReturnMessage(method.Invoke(engine, [call].Args), Nothing, 0, [call].LogicalCallContext, [call])
                ElseIf [call].MethodName.StartsWith("add_") OrElse [call].MethodName.StartsWith("remove_") Then
                    Return New ReturnMessage(Nothing, Nothing, 0, [call].LogicalCallContext, [call])
                End If
                Return New ReturnMessage(New NotSupportedException([call].MethodName), [call])
            Catch ex As Reflection.TargetInvocationException
                Return New ReturnMessage(ex.InnerException, [call])
            End Try
        End Function
    End Class

End Namespace
