' Stand-in for the browser engine (Mono.WebKit.WebBrowser in the assembly mono-webkit), which
' Mono's WebBrowser loads when MONO_BROWSER_ENGINE=webkit. It draws nothing: it reads pages with
' the framework's own web requests, keeps the visited addresses, and raises the engine's events
' on the window's thread after Navigate has returned.
Imports System.IO
Imports System.Net
Imports System.Runtime.Remoting
Imports System.Runtime.Remoting.Activation
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies
Imports System.Runtime.Remoting.Services
Imports System.Threading
Imports Microsoft.Win32

Namespace Mono.WebKit

    ' IWebBrowser has an event whose handlers return a value, which Visual Basic cannot declare,
    ' so the engine class that Mono creates hands each call of the interface on to an Engine.
    <EngineProxy()>
    Public Class WebBrowser
        Inherits ContextBoundObject
    End Class

    Public Class EngineProxyAttribute
        Inherits ProxyAttribute

        Public Overrides Function CreateInstance(ByVal serverType As Type) As MarshalByRefObject
            Return CType(New EngineProxy(serverType).GetTransparentProxy(), MarshalByRefObject)
        End Function
    End Class

    Public Class EngineProxy
        Inherits RealProxy
        Implements IRemotingTypeInfo

        Private ReadOnly engine As New Engine()

        Public Sub New(ByVal serverType As Type)
            MyBase.New(serverType)
        End Sub

        Public Overrides Function Invoke(ByVal message As IMessage) As IMessage
            Dim construction As IConstructionCallMessage = TryCast(message, IConstructionCallMessage)
            If construction IsNot Nothing Then
                Return EnterpriseServicesHelper.CreateConstructionReturnMessage(construction, CType(GetTransparentProxy(), MarshalByRefObject))
            End If
            Dim methodCall As IMethodCallMessage = CType(message, IMethodCallMessage)
            Try
                Dim method As Reflection.MethodInfo = GetType(Engine).GetMethod(methodCall.MethodName, CType(methodCall.MethodSignature, Type()))
                Return New ReturnMessage(method.Invoke(engine, methodCall.Args), Nothing, 0, methodCall.LogicalCallContext, methodCall)
            Catch ex As Reflection.TargetInvocationException
                Return New ReturnMessage(ex.InnerException, methodCall)
            End Try
        End Function

        Public Function CanCastTo(ByVal fromType As Type, ByVal o As Object) As Boolean Implements IRemotingTypeInfo.CanCastTo
            Return fromType Is GetType(IWebBrowser) OrElse fromType.IsAssignableFrom(GetType(WebBrowser))
        End Function

        Public Property TypeName As String = GetType(WebBrowser).FullName Implements IRemotingTypeInfo.TypeName
    End Class

    ''' <summary>What Mono's WebBrowser calls on the engine, through the WebBrowser proxy below.</summary>
    Public Class Engine
        Implements INavigation

        Private ReadOnly history As New List(Of String)
        Private index As Integer = -1
        Private loadNumber As Integer
        ' As a real engine does, it starts on a blank page.
        Private page As New Document("about:blank", BlankPage)
        Private Const BlankPage As String = "<html><head><title></title></head><body></body></html>"
        ' The window's thread, where the engine was made.
        Private ReadOnly context As SynchronizationContext = If(SynchronizationContext.Current, New SynchronizationContext())
        Private newWindowHandlers As CreateNewWindowEventHandler

        ''' <summary>
        ''' Of the engine's events, this stub raises only LoadStarted, LoadCommited,
        ''' ProgressChanged, StatusChanged, SecurityChanged and LoadFinished, all from Read. The
        ''' other events and the CreateNewWindow handlers are never called.
        ''' </summary>
        Public Event Alert As AlertEventHandler
        Public Event ContextMenuShown As ContextMenuEventHandler
        ' The engine's CreateNewWindow event, whose handlers answer; kept as its add and remove methods.
        Public Sub add_CreateNewWindow(ByVal value As CreateNewWindowEventHandler)
            newWindowHandlers = CType([Delegate].Combine(newWindowHandlers, value), CreateNewWindowEventHandler)
        End Sub

        Public Sub remove_CreateNewWindow(ByVal value As CreateNewWindowEventHandler)
            newWindowHandlers = CType([Delegate].Remove(newWindowHandlers, value), CreateNewWindowEventHandler)
        End Sub
        Public Event Focus As EventHandler
        Public Event KeyDown As NodeEventHandler
        Public Event KeyPress As NodeEventHandler
        Public Event KeyUp As NodeEventHandler
        Public Event LoadCommited As LoadCommitedEventHandler
        Public Event LoadFinished As LoadFinishedEventHandler
        Public Event LoadStarted As LoadStartedEventHandler
        Public Event MouseClick As NodeEventHandler
        Public Event MouseDoubleClick As NodeEventHandler
        Public Event MouseDown As NodeEventHandler
        Public Event MouseEnter As NodeEventHandler
        Public Event MouseLeave As NodeEventHandler
        Public Event MouseMove As NodeEventHandler
        Public Event MouseUp As NodeEventHandler
        Public Event NavigationRequested As NavigationRequestedEventHandler
        Public Event ProgressChanged As ProgressChangedEventHandler
        Public Event SecurityChanged As SecurityChangedEventHandler
        Public Event StatusChanged As StatusChangedEventHandler

        ''' <summary>
        ''' Load makes no native view and reports success, so nothing is ever drawn.
        ''' </summary>
        Public Function Load(ByVal handle As IntPtr, ByVal width As Integer, ByVal height As Integer) As Boolean
            Return True
        End Function

        Public ReadOnly Property Initialized As Boolean
            Get
                Return True
            End Get
        End Property

        Public ReadOnly Property Document As IDocument
            Get
                Return page
            End Get
        End Property

        Public ReadOnly Property Navigation As INavigation
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property Window As IWindow
            Get
                Return Nothing
            End Get
        End Property

        Public Property Offline As Boolean

#Region "Navigation"

        Public Sub Go(ByVal url As String) Implements INavigation.Go
            If String.IsNullOrEmpty(url) Then Return
            If url.StartsWith("/") Then
                url = New Uri(url).AbsoluteUri
            ElseIf Not url.Contains(":") Then
                url = "http://" & url
            End If
            history.RemoveRange(index + 1, history.Count - index - 1)
            history.Add(url)
            index = history.Count - 1
            Open(url)
        End Sub

        Public Sub Go(ByVal url As String, ByVal flags As LoadFlags) Implements INavigation.Go
            Go(url)
        End Sub

        Public Sub Go(ByVal offset As Integer) Implements INavigation.Go
            Go(offset, True)
        End Sub

        Public Sub Go(ByVal offset As Integer, ByVal relative As Boolean) Implements INavigation.Go
            Dim target As Integer = If(relative, index + offset, offset)
            If target < 0 OrElse target >= history.Count Then Return
            index = target
            Open(history(index))
        End Sub

        Public Function Back() As Boolean Implements INavigation.Back
            If Not CanGoBack Then Return False
            Go(-1, True)
            Return True
        End Function

        Public Function Forward() As Boolean Implements INavigation.Forward
            If Not CanGoForward Then Return False
            Go(1, True)
            Return True
        End Function

        ' The user's start page as Internet Explorer keeps it, or a blank page.
        Public Sub Home() Implements INavigation.Home
            Dim start As String = Nothing
            Using key As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main")
                If key IsNot Nothing Then start = TryCast(key.GetValue("Start Page"), String)
            End Using
            Go(If(String.IsNullOrEmpty(start), "about:blank", start))
        End Sub

        Public Sub Reload() Implements INavigation.Reload
            If index >= 0 Then Open(history(index))
        End Sub

        Public Sub Reload(ByVal options As ReloadOption) Implements INavigation.Reload
            Reload()
        End Sub

        ' A page not yet read is not read.
        Public Sub [Stop]() Implements INavigation.Stop
            ' Stop only drops a read still waiting in the queue. A read already under way runs to
            ' its end, unlike a real engine, which cancels the load in progress.
            loadNumber += 1
        End Sub

        Public ReadOnly Property CanGoBack As Boolean Implements INavigation.CanGoBack
            Get
                Return index > 0
            End Get
        End Property

        Public ReadOnly Property CanGoForward As Boolean Implements INavigation.CanGoForward
            Get
                Return index < history.Count - 1
            End Get
        End Property

        Public ReadOnly Property HistoryCount As Integer Implements INavigation.HistoryCount
            Get
                Return history.Count
            End Get
        End Property

#End Region

#Region "Loading"

        ' The page is read once the caller has returned, on the thread that asked for it.
        Private Sub Open(ByVal url As String)
            loadNumber += 1
            Dim number As Integer = loadNumber
            context.Post(Sub(state) If number = loadNumber Then Read(url), Nothing)
        End Sub

        Private Sub Read(ByVal url As String)
            Dim starting As New LoadStartedEventArgs(url, "")
            RaiseEvent LoadStarted(Me, starting)
            If starting.Cancel Then Return
            Dim html As String
            Dim status As String = "Done"
            Dim length As Integer
            Try
                If url.StartsWith("about:", StringComparison.OrdinalIgnoreCase) Then
                    html = BlankPage
                Else
                    ' The request is synchronous on the window's thread, so the window waits for
                    ' the whole page, where a real engine reads in the background. StreamReader
                    ' takes the encoding from a byte order mark or else uses UTF-8, ignoring the
                    ' charset the response declares.
                    Using response As WebResponse = WebRequest.Create(url).GetResponse(), reader As New StreamReader(response.GetResponseStream())
                        html = reader.ReadToEnd()
                    End Using
                End If
            Catch ex As System.Exception
                status = ex.Message
                html = "<html><head><title>Page not found</title></head><body><h1>Page not found</h1><p>" & WebUtility.HtmlEncode(url & ": " & ex.Message) & "</p></body></html>"
            End Try
            length = Text.Encoding.UTF8.GetByteCount(html)
            page = New Document(url, html)
            RaiseEvent LoadCommited(Me, New LoadCommitedEventArgs(url))
            ' Progress is reported once, as already complete, rather than while the page arrives.
            RaiseEvent ProgressChanged(Me, New ProgressChangedEventArgs(length, length))
            RaiseEvent StatusChanged(Me, New StatusChangedEventArgs(status, 0))
            ' Security is judged from the address's scheme alone.
            RaiseEvent SecurityChanged(Me, New SecurityChangedEventArgs(If(url.StartsWith("https:", StringComparison.OrdinalIgnoreCase), SecurityLevel.Secure, SecurityLevel.Insecure)))
            RaiseEvent LoadFinished(Me, New LoadFinishedEventArgs(url))
        End Sub

#End Region

#Region "Not supported"

        Public Sub Activate()
        End Sub

        Public Sub Deactivate()
        End Sub

        ''' <summary>
        ''' Scripts and direct rendering of HTML or bytes are not supported and throw, unlike a real
        ''' engine.
        ''' </summary>
        Public Sub ExecuteScript(ByVal script As String)
            Throw New NotSupportedException("Scripts are not supported.")
        End Sub

        Public Sub FocusIn(ByVal focus As FocusOption)
        End Sub

        Public Sub FocusOut()
        End Sub

        Public Sub Render(ByVal data As Byte())
            Throw New NotSupportedException()
        End Sub

        Public Sub Render(ByVal html As String)
            Throw New NotSupportedException()
        End Sub

        Public Sub Render(ByVal html As String, ByVal uri As String, ByVal contentType As String)
            Throw New NotSupportedException()
        End Sub

        Public Sub Resize(ByVal width As Integer, ByVal height As Integer)
        End Sub

        Public Sub Shutdown()
            loadNumber += 1
        End Sub

#End Region

    End Class

End Namespace
