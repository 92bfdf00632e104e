' Stand-in for a browser engine: the assembly mono-webkit that Mono's WebBrowser loads when
' MONO_BROWSER_ENGINE=webkit. It fetches and draws no page. It keeps the history of the addresses
' loaded and raises the load events with them, so the WebBrowser's Url, ReadyState and events
' follow; it shows the current address as text in its control and writes each load and each
' script to standard output as "<control's name> <address>".
' Visual Basic cannot implement IWebBrowser (one of its events returns a value), so the engine is
' handed out through a proxy that passes each interface call to the member of the same name.
Imports System.Reflection
Imports System.Runtime.Remoting
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies
Imports System.Runtime.Remoting.Services
Imports System.Runtime.Remoting.Activation
Imports System.Windows.Forms
Imports Mono.WebBrowser
Imports Mono.WebBrowser.DOM

Namespace Mono.WebKit
    ''' <summary>
    ''' The class that Mono's WebBrowser creates: creating it gives an Engine behind IWebBrowser.
    ''' </summary>
    <EngineActivation>
    Public Class WebBrowser
        Inherits ContextBoundObject
    End Class

    Friend Class EngineActivation
        Inherits ProxyAttribute
        Public Overrides Function CreateInstance(serverType As Type) As MarshalByRefObject
            Return CType(New Dispatch(New Engine(), serverType, GetType(IWebBrowser), GetType(INavigation)).GetTransparentProxy(), MarshalByRefObject)
        End Function
    End Class

    ''' <summary>
    ''' Passes each call of the given interfaces to the target's member of the same name and
    ''' signature; a member the target lacks answers its type's default.
    ''' </summary>
    Friend Class Dispatch
        Inherits RealProxy
        Implements IRemotingTypeInfo
        Private ReadOnly target As Object
        Private ReadOnly interfaces As Type()

        Public Sub New(target As Object, proxyType As Type, ParamArray interfaces As Type())
            MyBase.New(proxyType)
            Me.target = target
            Me.interfaces = interfaces
        End Sub

        Public Overrides Function Invoke(msg As IMessage) As IMessage
            ' Creating the class that Mono's WebBrowser asks for ends here, with this proxy.
            If TypeOf msg Is IConstructionCallMessage Then
                Return EnterpriseServicesHelper.CreateConstructionReturnMessage(CType(msg, IConstructionCallMessage), CType(GetTransparentProxy(), MarshalByRefObject))
            End If
            Dim callMessage = CType(msg, IMethodCallMessage)
            Dim returnType As Type = CType(callMessage.MethodBase, MethodInfo).ReturnType
            Dim method As MethodInfo = target.GetType().GetMethod(callMessage.MethodName, CType(callMessage.MethodSignature, Type()))
            Dim value As Object = Nothing
            If method IsNot Nothing Then
                value = method.Invoke(target, callMessage.Args)
            ElseIf returnType.IsValueType AndAlso returnType IsNot GetType(Void) Then
                value = Activator.CreateInstance(returnType)
            End If
            Return New ReturnMessage(value, Nothing, 0, callMessage.LogicalCallContext, callMessage)
        End Function

        Public Function CanCastTo(fromType As Type, o As Object) As Boolean Implements IRemotingTypeInfo.CanCastTo
            Return Array.IndexOf(interfaces, fromType) >= 0 OrElse fromType.IsAssignableFrom(GetProxiedType())
        End Function

        Public Property TypeName As String Implements IRemotingTypeInfo.TypeName
    End Class

    ''' <summary>
    ''' The engine behind one WebBrowser control: its IWebBrowser and INavigation members.
    ''' </summary>
    Public Class Engine
        Private ReadOnly history As New List(Of String)
        Private current As Integer = -1
        Private ReadOnly view As New Label With {.Dock = DockStyle.Fill, .BackColor = Drawing.Color.White, .ForeColor = Drawing.Color.Black}
        Private host As Control
        Private navigationProxy As Object

        Public Event LoadStarted As LoadStartedEventHandler
        Public Event LoadCommited As LoadCommitedEventHandler
        Public Event LoadFinished As LoadFinishedEventHandler

        Public Function Load(handle As IntPtr, width As Integer, height As Integer) As Boolean
            host = Control.FromHandle(handle)
            host.Controls.Add(view)
            ' Nothing native to release: a control left undisposed at exit must not call the
            ' engine from its finalizer, which fails through the proxy then.
            GC.SuppressFinalize(host)
            Return True
        End Function

        Public ReadOnly Property Initialized As Boolean
            Get
                Return True
            End Get
        End Property

        Public ReadOnly Property Navigation As INavigation
            Get
                If navigationProxy Is Nothing Then navigationProxy = New Dispatch(Me, GetType(INavigation)).GetTransparentProxy()
                Return CType(navigationProxy, INavigation)
            End Get
        End Property

        Public Sub Go(url As String)
            If url.StartsWith("javascript:", StringComparison.OrdinalIgnoreCase) Then
                ExecuteScript(url.Substring("javascript:".Length))
                Return
            End If
            If url = "" Then
                url = "about:blank"
            ElseIf Not Uri.TryCreate(url, UriKind.Absolute, Nothing) Then
                url = "http://" & url
            End If
            history.RemoveRange(current + 1, history.Count - current - 1)
            history.Add(url)
            current = history.Count - 1
            Show()
        End Sub

        Public Sub Go(url As String, flags As LoadFlags)
            Go(url)
        End Sub

        Private Sub Show()
            Dim url As String = history(current)
            RaiseEvent LoadStarted(Me, New LoadStartedEventArgs(url, ""))
            RaiseEvent LoadCommited(Me, New LoadCommitedEventArgs(url))
            view.Text = url
            Console.WriteLine("{0} {1}", host.Name, url)
            RaiseEvent LoadFinished(Me, New LoadFinishedEventArgs(url))
        End Sub

        ' A script runs on the current page: it is recorded, and nothing is loaded.
        Public Sub ExecuteScript(script As String)
            Console.WriteLine("{0} javascript:{1}", host.Name, script)
        End Sub

        Public Function Back() As Boolean
            If Not CanGoBack Then Return False
            current -= 1
            Show()
            Return True
        End Function

        Public Function Forward() As Boolean
            If Not CanGoForward Then Return False
            current += 1
            Show()
            Return True
        End Function

        Public Sub Reload(_option As ReloadOption)
            If current >= 0 Then Show()
        End Sub

        Public ReadOnly Property CanGoBack As Boolean
            Get
                Return current > 0
            End Get
        End Property

        Public ReadOnly Property CanGoForward As Boolean
            Get
                Return current < history.Count - 1
            End Get
        End Property

        ' The WebBrowser reads the address of a loaded page from its document.
        Public ReadOnly Property Document As IDocument
            Get
                If current < 0 Then Return Nothing
                Return CType(New Dispatch(New Page With {.Url = history(current)}, GetType(IDocument)).GetTransparentProxy(), IDocument)
            End Get
        End Property
    End Class

    Public Class Page
        Public Property Url As String
    End Class
End Namespace
