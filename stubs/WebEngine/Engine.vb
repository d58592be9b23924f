' STAND-IN for the browser engine that Mono's WebBrowser control loads when MONO_BROWSER_ENGINE is
' "webkit" (see WebBrowser.vb). It renders nothing. It fetches each page with HttpWebRequest (so
' http_proxy applies), keeps the history and the cookies, and raises the page events later on the
' control's UI thread, in the order that makes WebBrowser raise Navigating, Navigated,
' ProgressChanged and DocumentCompleted.
Namespace Mono.WebKit

    ''' <summary>
    ''' What the browser stand-in does. Mono's WebBrowser reaches it through EngineProxy, by member name.
    ''' </summary>
    Public Class Engine
        Implements INavigation

        Friend ReadOnly Cookies As New CookieContainer()
        Private ReadOnly history As New List(Of String)
        Private index As Integer = -1
        Private ticket As Integer
        Private owner As System.Windows.Forms.Control
        Private page As Page

        Public Event LoadStarted As LoadStartedEventHandler
        Public Event LoadCommited As LoadCommitedEventHandler
        Public Event LoadFinished As LoadFinishedEventHandler
        Public Event ProgressChanged As ProgressChangedEventHandler

        Public Function Load(ByVal handle As IntPtr, ByVal width As Integer, ByVal height As Integer) As Boolean
            owner = System.Windows.Forms.Control.FromHandle(handle)
            If owner Is Nothing Then Return False
            ' The engine holds nothing a finalizer must free. A browser never disposed would call
            ' Shutdown from its finalizer at exit, where Mono's remoting fails ("Method has no body").
            GC.SuppressFinalize(owner)
            Return True
        End Function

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

#Region "Navigation"

        Public Sub Go(ByVal url As String) Implements INavigation.Go
            history.RemoveRange(index + 1, history.Count - index - 1)
            history.Add(url)
            index = history.Count - 1
            Open(url)
        End Sub

        Public Sub Go(ByVal url As String, ByVal flags As LoadFlags) Implements INavigation.Go
            Go(url)
        End Sub

        Public Function Back() As Boolean Implements INavigation.Back
            If Not CanGoBack Then Return False
            index -= 1
            Open(history(index))
            Return True
        End Function

        Public Function Forward() As Boolean Implements INavigation.Forward
            If Not CanGoForward Then Return False
            index += 1
            Open(history(index))
            Return True
        End Function

        Public Sub Reload() Implements INavigation.Reload
            If index >= 0 Then Open(history(index))
        End Sub

        Public Sub Reload(ByVal [option] As ReloadOption) Implements INavigation.Reload
            Reload()
        End Sub

        Public Sub [Stop]() Implements INavigation.Stop
            ticket += 1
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

        ''' <summary>
        ''' Returns at once. The fetch runs on a pool thread and every event is posted to the UI
        ''' thread. A newer navigation takes a new ticket, so an older page that arrives late is dropped.
        ''' </summary>
        Private Sub Open(ByVal url As String)
            ticket += 1
            Dim mine As Integer = ticket
            Post(Sub() RaiseEvent LoadStarted(Me, New LoadStartedEventArgs(url, "")))
            Threading.ThreadPool.QueueUserWorkItem(Sub(state) Fetch(url, mine))
        End Sub

        Private Sub Fetch(ByVal url As String, ByVal mine As Integer)
            Dim html As String
            Try
                Dim req As HttpWebRequest = CType(WebRequest.Create(url), HttpWebRequest)
                req.CookieContainer = Cookies
                Dim res As WebResponse
                Try
                    res = req.GetResponse()
                Catch ex As WebException When ex.Response IsNot Nothing
                    res = ex.Response
                End Try
                Post(Sub() If mine = ticket Then RaiseEvent LoadCommited(Me, New LoadCommitedEventArgs(url)))
                html = Read(res)
            Catch ex As System.Exception
                html = "<html><head><title>Ошибка</title></head><body>" & WebUtility.HtmlEncode(url & ": " & ex.Message) & "</body></html>"
            End Try
            Post(Sub() Finish(url, html, mine))
        End Sub

        Private Shared Function Read(ByVal res As WebResponse) As String
            Using res
                Dim charset As Text.RegularExpressions.Match = Text.RegularExpressions.Regex.Match(If(res.ContentType, ""), "charset=([\w-]+)")
                Dim encoding As Text.Encoding = If(charset.Success, Text.Encoding.GetEncoding(charset.Groups(1).Value), Text.Encoding.UTF8)
                Using reader As New IO.StreamReader(res.GetResponseStream(), encoding)
                    Return reader.ReadToEnd()
                End Using
            End Using
        End Function

        Private Sub Finish(ByVal url As String, ByVal html As String, ByVal mine As Integer)
            If mine <> ticket Then Return
            page = New Page(Me, url, html)
            RaiseEvent ProgressChanged(Me, New ProgressChangedEventArgs(html.Length, html.Length))
            RaiseEvent LoadFinished(Me, New LoadFinishedEventArgs(url))
        End Sub

        Private Sub Post(ByVal action As Action)
            Try
                owner.BeginInvoke(action)
            Catch ex As InvalidOperationException
                ' The control is gone, and with it whoever waited for this page.
            End Try
        End Sub

#End Region

#Region "Members that Mono's WebBrowser calls and that have nothing to do here"

        Public Sub Activate()
        End Sub

        Public Sub Deactivate()
        End Sub

        Public Sub Resize(ByVal width As Integer, ByVal height As Integer)
        End Sub

        Public Sub FocusIn(ByVal focus As FocusOption)
        End Sub

        Public Sub FocusOut()
        End Sub

        Public Sub Shutdown()
            ticket += 1
        End Sub

        Public Sub Go(ByVal index As Integer) Implements INavigation.Go
            Throw New NotSupportedException()
        End Sub

        Public Sub Go(ByVal index As Integer, ByVal relative As Boolean) Implements INavigation.Go
            Throw New NotSupportedException()
        End Sub

        Public Sub Home() Implements INavigation.Home
            Throw New NotSupportedException()
        End Sub

#End Region

    End Class

End Namespace
