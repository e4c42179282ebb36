' STAND-IN, not the real thing: it stands for the browser engine behind Mono's WebBrowser control
' and for the sound player that plays syrinscape-fantasy: links, neither of which can be had here.
' Mono loads it when MONO_BROWSER_ENGINE=webkit and mono-webkit.dll lies beside the program. It
' renders nothing; each link it is sent is written to standard output as one line "play <link>".
'
' IWebBrowser has an event whose delegate returns a value, which Visual Basic cannot declare, so
' the engine is a proxy that answers the calls of IWebBrowser and INavigation itself.
Imports System.Reflection
Imports System.Runtime.Remoting.Activation
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies
Imports System.Runtime.Remoting.Services
Imports Mono.WebBrowser
Imports Mono.WebBrowser.DOM

Namespace Mono.WebKit
    ''' <summary>
    ''' The class that Mono's WebBrowser control creates by name; what it gets is an Engine.
    ''' </summary>
    <Engine.Attribute>
    Public Class WebBrowser
        Inherits ContextBoundObject
    End Class

    Public Class Engine
        Inherits RealProxy

        Public Class Attribute
            Inherits ProxyAttribute

            Public Overrides Function CreateInstance(serverType As Type) As MarshalByRefObject
                ' A proxy of the interface, not of WebBrowser: Mono would hand a call to a proxy of a
                ' context-bound class, such as Shutdown at exit, to the missing object behind it.
                Return New Engine(GetType(IWebBrowser)).GetTransparentProxy()
            End Function
        End Class

        Public Sub New(type As Type)
            MyBase.New(type)
        End Sub

        Public Overrides Function Invoke(msg As IMessage) As IMessage
            If TypeOf msg Is IConstructionCallMessage Then
                ' The constructor of WebBrowser: the engine is this proxy, with nothing to set up.
                Return EnterpriseServicesHelper.CreateConstructionReturnMessage(msg, GetTransparentProxy())
            End If
            Dim theCall As IMethodCallMessage = msg
            Dim method As MethodInfo = theCall.MethodBase
            Dim result As Object = Nothing
            If method.Name = "Go" AndAlso theCall.ArgCount = 1 AndAlso TypeOf theCall.GetArg(0) Is String Then
                ' INavigation.Go(url): the sound player plays the link.
                Console.WriteLine("play " & theCall.GetArg(0))
            ElseIf method.Name = "get_Navigation" Then
                result = New Engine(GetType(INavigation)).GetTransparentProxy()
            ElseIf method.Name = "Load" OrElse method.Name = "get_Initialized" Then
                result = True
            ElseIf method.ReturnType.IsValueType AndAlso method.ReturnType IsNot GetType(Void) Then
                ' Everything else does nothing and returns Nothing or False.
                result = Activator.CreateInstance(method.ReturnType)
            End If
            Return New ReturnMessage(result, Nothing, 0, theCall.LogicalCallContext, theCall)
        End Function
    End Class
End Namespace
