' Stand-in web engine (stubs/): what Mono's System.Windows.Forms.WebBrowser loads as "mono-webkit"
' when MONO_BROWSER_ENGINE=webkit is set. It is not a renderer and draws nothing. It loads for real:
' local files and file: URLs, http and https addresses, with a back/forward history, and raises the
' engine events on the browser's own thread after Go has returned, as a real engine does.
'
' Visual Basic cannot declare an event whose delegate returns a value, and IWebBrowser has one
' (CreateNewWindow). So the class that Mono creates, Mono.WebKit.WebBrowser, is answered by a
' remoting proxy that hands each IWebBrowser call to the Engine class below by name; members that
' Engine does not have answer their type's default value.
Imports System.Reflection
Imports System.Runtime.Remoting
Imports System.Runtime.Remoting.Activation
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies
Imports System.Threading
Imports System.Windows.Forms

Namespace Mono.WebKit

    <EngineProxy()>
    Public Class WebBrowser
        Inherits ContextBoundObject
    End Class

    <AttributeUsage(AttributeTargets.Class)>
    Friend Class EngineProxyAttribute
        Inherits ProxyAttribute

        Public Overrides Function CreateInstance(ByVal serverType As Type) As MarshalByRefObject
            Return CType(New EngineProxy().GetTransparentProxy(), MarshalByRefObject)
        End Function
    End Class

    Friend Class EngineProxy
        Inherits RealProxy
        Implements IRemotingTypeInfo

        Private ReadOnly engine As New Engine()

        Public Sub New()
            MyBase.New(GetType(WebBrowser))
        End Sub

        Public Property TypeName As String Implements IRemotingTypeInfo.TypeName

        Public Function CanCastTo(ByVal fromType As Type, ByVal o As Object) As Boolean Implements IRemotingTypeInfo.CanCastTo
            Return fromType.IsAssignableFrom(GetType(IWebBrowser)) OrElse fromType.IsAssignableFrom(GetType(WebBrowser))
        End Function

        Public Overrides Function Invoke(ByVal msg As IMessage) As IMessage
            If TypeOf msg Is IConstructionCallMessage Then
                Return Services.EnterpriseServicesHelper.CreateConstructionReturnMessage(CType(msg, IConstructionCallMessage), CType(GetTransparentProxy(), MarshalByRefObject))
            End If
            Dim c As IMethodCallMessage = CType(msg, IMethodCallMessage)
            Dim wanted As MethodInfo = CType(c.MethodBase, MethodInfo)
            Dim result As Object = Nothing
            If c.MethodName.StartsWith("add_") Then
                engine.Handlers(c.MethodName.Substring(4)) = [Delegate].Combine(engine.Handler(c.MethodName.Substring(4)), CType(c.Args(0), [Delegate]))
            ElseIf c.MethodName.StartsWith("remove_") Then
                engine.Handlers(c.MethodName.Substring(7)) = [Delegate].Remove(engine.Handler(c.MethodName.Substring(7)), CType(c.Args(0), [Delegate]))
            Else
                Dim types As Type() = Array.ConvertAll(wanted.GetParameters(), Function(p) p.ParameterType)
                Dim m As MethodInfo = GetType(Engine).GetMethod(c.MethodName, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic, Nothing, types, Nothing)
                If m IsNot Nothing Then
                    result = m.Invoke(engine, c.Args)
                ElseIf wanted.ReturnType.IsValueType AndAlso wanted.ReturnType IsNot GetType(Void) Then
                    result = Activator.CreateInstance(wanted.ReturnType)
                End If
            End If
            Return New ReturnMessage(result, Nothing, 0, c.LogicalCallContext, c)
        End Function
    End Class

    ''' <summary>
    ''' The engine behind one WebBrowser control: its history, the page it shows and the loading.
    ''' </summary>
    Friend Class Engine
        Implements INavigation

        Friend ReadOnly Handlers As New Dictionary(Of String, [Delegate])
        Private control As Control
        Private ReadOnly history As New List(Of String)
        Private index As Integer = -1
        Private page As Document
        ' Each load takes the next number; a result whose number is no longer the newest was stopped
        ' or overtaken by a later load, and is dropped.
        Private loadNumber As Integer
        Private enabledSeen As Boolean = True

        Friend Function Handler(ByVal name As String) As [Delegate]
            Dim d As [Delegate] = Nothing
            Handlers.TryGetValue(name, d)
            Return d
        End Function

        Private Sub Raise(ByVal name As String, ByVal e As EventArgs)
            Dim d As [Delegate] = Handler(name)
            If d IsNot Nothing Then d.DynamicInvoke(Me, e)
        End Sub

        Public Function Load(ByVal handle As IntPtr, ByVal width As Integer, ByVal height As Integer) As Boolean
            control = Control.FromHandle(handle)
            ' Mono's proxies can't be called from the finalizer thread, which has no remoting
            ' context; the control is disposed with its form instead.
            GC.SuppressFinalize(control)
            Return True
        End Function

        Public Sub Shutdown()
            loadNumber += 1
        End Sub

        Public ReadOnly Property Initialized As Boolean
            Get
                Return True
            End Get
        End Property

        Public ReadOnly Property Navigation As INavigation
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property Document As IDocument
            Get
                Return page
            End Get
        End Property

        ''' <summary>
        ''' Runs the action on the browser control's thread, after the current call has returned.
        ''' An exception from the program's handlers is written to the error output, since Mono's
        ''' BeginInvoke would drop it unseen.
        ''' </summary>
        Private Sub Post(ByVal action As MethodInvoker)
            Try
                control.BeginInvoke(New MethodInvoker(Sub()
                                                          Try
                                                              action()
                                                          Catch ex As System.Exception
                                                              Console.Error.WriteLine(ex)
                                                          End Try
                                                      End Sub))
            Catch ex As InvalidOperationException
                ' The control was closed while its page loaded.
            End Try
        End Sub

        Private Sub Start(ByVal url As String)
            loadNumber += 1
            Dim number As Integer = loadNumber
            Post(Sub() If number = loadNumber Then Raise("LoadStarted", New LoadStartedEventArgs(url, "")))
            ThreadPool.QueueUserWorkItem(Sub(state)
                                             Dim loaded As Document = Mono.WebKit.Document.Read(url)
                                             Post(Sub() Finish(number, loaded))
                                         End Sub)
        End Sub

        Private Sub Finish(ByVal number As Integer, ByVal loaded As Document)
            If number <> loadNumber Then Return
            page = loaded
            Raise("LoadCommited", New LoadCommitedEventArgs(loaded.Url))
            Raise("ProgressChanged", New ProgressChangedEventArgs(loaded.Size, loaded.Size))
            Raise("StatusChanged", New StatusChangedEventArgs("Done", 0))
            Raise("SecurityChanged", New SecurityChangedEventArgs(If(loaded.Url.StartsWith("https:"), SecurityLevel.Secure, SecurityLevel.Insecure)))
            Raise("LoadFinished", New LoadFinishedEventArgs(loaded.Url))
        End Sub

        ''' <summary>
        ''' The absolute address of what was typed: an absolute http, https, file or about address
        ''' as it is, a local path as a file: URL, anything else as an http address.
        ''' </summary>
        Friend Shared Function Absolute(ByVal url As String) As String
            If String.IsNullOrEmpty(url) Then Return "about:blank"
            Dim u As Uri = Nothing
            If Uri.TryCreate(url, UriKind.Absolute, u) AndAlso (u.IsFile OrElse u.Scheme = "http" OrElse u.Scheme = "https" OrElse u.Scheme = "about") Then
                Return u.AbsoluteUri
            End If
            If Uri.TryCreate("http://" & url, UriKind.Absolute, u) Then Return u.AbsoluteUri
            Return "about:blank"
        End Function

#Region "INavigation"

        Public Sub Go(ByVal url As String) Implements INavigation.Go
            url = Absolute(url)
            history.RemoveRange(index + 1, history.Count - index - 1)
            history.Add(url)
            index = history.Count - 1
            Start(url)
        End Sub

        Public Sub Go(ByVal url As String, ByVal flags As LoadFlags) Implements INavigation.Go
            Go(url)
        End Sub

        Public Sub Go(ByVal index As Integer, ByVal relative As Boolean) Implements INavigation.Go
            If relative Then index += Me.index
            If index >= 0 AndAlso index < history.Count Then
                Me.index = index
                Start(history(index))
            End If
        End Sub

        Public Sub Go(ByVal index As Integer) Implements INavigation.Go
            Go(index, False)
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

        Public Sub Home() Implements INavigation.Home
        End Sub

        ''' <summary>
        ''' Mono's Control calls the virtual Refresh whenever a control is enabled or disabled, as
        ''' every modal dialog does to the windows behind it, and WebBrowser.Refresh reloads. A real
        ''' engine reloads when the program asks: a reload that comes with a change of the
        ''' control's Enabled state is only a repaint, and is left out. The page stays, so the
        ''' WebBrowser, which Refresh had marked as loading, is told that its document is ready, and
        ''' gets back the document that Refresh dropped, which its DocumentTitle reads.
        ''' </summary>
        Public Sub Reload() Implements INavigation.Reload
            If control.Enabled <> enabledSeen Then
                enabledSeen = control.Enabled
                If page IsNot Nothing Then
                    GetType(WebBrowserBase).GetField("documentReady", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(control, True)
                    Dim document As HtmlDocument = CType(control, System.Windows.Forms.WebBrowser).Document
                End If
            Else
                Go(0, True)
            End If
        End Sub

        Public Sub Reload(ByVal option_ As ReloadOption) Implements INavigation.Reload
            Reload()
        End Sub

        Public Sub [Stop]() Implements INavigation.Stop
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

    End Class

End Namespace
