' Stand-in written for this project: a plain replacement for the Awesomium web view control
' (Awesomium.Windows.Forms). It is no renderer: a read-only text box that fetches the document
' (http, https, file, data), shows it as plain text, takes the title from its <title>, keeps
' back/forward history and raises the engine's events on the UI thread. An address that is a file
' rather than a page becomes a WebCore download. Scripts, images and printing are not there.
Imports System.ComponentModel
Imports System.Drawing
Imports System.IO
Imports System.Net
Imports System.Net.Security
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Threading
Imports Awesomium.Core

Namespace Awesomium.Windows.Forms

    Public Class WebControl
        Inherits Global.System.Windows.Forms.TextBox
        Implements IWebView

        Public Event LoadingFrame(sender As Object, e As LoadingFrameEventArgs)
        Public Event AddressChanged(sender As Object, e As UrlEventArgs)
        Public Event TitleChanged(sender As Object, e As TitleChangedEventArgs)
        Public Event DocumentReady(sender As Object, e As UrlEventArgs)
        Public Event LoadingFrameComplete(sender As Object, e As FrameEventArgs)
        Public Event LoadingFrameFailed(sender As Object, e As LoadingFrameFailedEventArgs)
        Public Event ShowContextMenu(sender As Object, e As ContextMenuEventArgs)
        Public Event CertificateError(sender As Object, e As CertificateErrorEventArgs)
        Public Event ShowPageInfo(sender As Object, e As PageInfoEventArgs)
        Public Event NativeViewInitialized(sender As Object, e As WebViewEventArgs)
        ' Raised by the engine for things this stand-in has not got (scripts, links under the
        ' mouse, select elements, a crashing renderer): declared for the handlers, never raised.
        Public Event TargetURLChanged(sender As Object, e As UrlEventArgs)
        Public Event ShowPopupMenu(sender As Object, e As PopupMenuEventArgs)
        Public Event ShowCreatedWebView(sender As Object, e As ShowCreatedWebViewEventArgs)
        Public Event ShowJavascriptDialog(sender As Object, e As JavascriptDialogEventArgs)
        Public Event WindowClose(sender As Object, e As WindowCloseEventArgs)
        Public Event Crashed(sender As Object, e As CrashedEventArgs)

        ''' <summary>One page of the history; Html holds what LoadHTML was given.</summary>
        Private Class Entry
            Public Url As Uri
            Public Html As String
        End Class

        ''' <summary>What a worker brought back for one navigation.</summary>
        Private Class Result
            Public Url As Uri
            Public Content As String
            Public IsHtml As Boolean
            Public Failure As NetError
            Public Description As String
            Public Cert As CertError
            Public CertIssuer As String = ""
            Public CertSubject As String = ""
        End Class

        Private ReadOnly sync As SynchronizationContext
        Private ReadOnly history As New List(Of Entry)
        Private position As Integer = -1
        Private navigation As Integer
        Private request As WebRequest
        Private _source As Uri
        Private _title As String = ""
        Private _loading As Boolean
        Private _session As WebSession
        Private _zoom As Integer = 100
        Private baseFont As Font
        Private info As New PageInfo

        Public Sub New()
            Multiline = True
            [ReadOnly] = True
            MaxLength = Integer.MaxValue
            ScrollBars = Global.System.Windows.Forms.ScrollBars.Vertical
            BackColor = SystemColors.Window
            ' The Control constructor has put the UI thread's context in place: events go there.
            sync = If(SynchronizationContext.Current, New SynchronizationContext)
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

#Region "Navigation"
        ''' <summary>The address shown; setting it loads that address.</summary>
        Public Property Source As Uri
            Get
                Return _source
            End Get
            Set(value As Uri)
                If value IsNot Nothing Then Navigate(value, Nothing, True, False)
            End Set
        End Property

        Public ReadOnly Property Title As String
            Get
                Return _title
            End Get
        End Property

        Public ReadOnly Property IsLoading As Boolean
            Get
                Return _loading
            End Get
        End Property

        Public ReadOnly Property CanGoBack As Boolean
            Get
                Return position > 0
            End Get
        End Property

        Public ReadOnly Property CanGoForward As Boolean
            Get
                Return position >= 0 AndAlso position < history.Count - 1
            End Get
        End Property

        ''' <summary>True while the page shown was loaded in spite of a certificate error.</summary>
        Public ReadOnly Property HasCertificateError As Boolean
            Get
                Return info.CertError <> CertError.None
            End Get
        End Property

        ''' <summary>A link under the mouse: plain text has none.</summary>
        Public ReadOnly Property HasTargetURL As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>Shows <paramref name="html"/> as a page whose address is a data: URL.</summary>
        Public Sub LoadHTML(html As String)
            html = If(html, "")
            Dim data As String = "data:text/html;charset=utf-8;base64," & Convert.ToBase64String(Encoding.UTF8.GetBytes(html))
            If data.Length > 60000 Then data = "data:text/html;charset=utf-8,"
            Navigate(New Uri(data), html, True, False)
        End Sub

        Public Sub GoToHome()
            If WebCore.HomeURL IsNot Nothing Then Source = WebCore.HomeURL
        End Sub

        Public Sub GoBack()
            If CanGoBack Then
                position -= 1
                Navigate(history(position).Url, history(position).Html, False, False)
            End If
        End Sub

        Public Sub GoForward()
            If CanGoForward Then
                position += 1
                Navigate(history(position).Url, history(position).Html, False, False)
            End If
        End Sub

        Public Sub Reload(ignoreCache As Boolean)
            If _source Is Nothing Then Return
            Dim html As String = Nothing
            If position >= 0 AndAlso history(position).Url Is _source Then html = history(position).Html
            Navigate(_source, html, False, info.CertError <> CertError.None)
        End Sub

        Public Sub [Stop]()
            If Not _loading Then Return
            navigation += 1
            AbortRequest()
            _loading = False
            RaiseEvent LoadingFrameFailed(Me, New LoadingFrameFailedEventArgs(_source, NetError.ABORTED, "Stopped"))
        End Sub

        Private Sub Navigate(url As Uri, html As String, addToHistory As Boolean, ignoreCertErrors As Boolean)
            navigation += 1
            Dim id As Integer = navigation
            AbortRequest()
            _source = url
            _loading = True
            Dim session As WebSession = WebSession
            Post(id, Sub() RaiseEvent LoadingFrame(Me, New LoadingFrameEventArgs(url, True)))
            If html IsNot Nothing Then
                Post(id, Sub() Commit(id, New Result With {.Url = url, .Content = html, .IsHtml = True}, addToHistory, html))
                Return
            End If
            ThreadPool.QueueUserWorkItem(
                Sub(state)
                    Dim r As Result = Fetch(id, url, session, ignoreCertErrors)
                    If r Is Nothing Then Return ' became a download, or superseded
                    If r.Failure = NetError.NONE Then
                        Post(id, Sub() Commit(id, r, addToHistory, Nothing))
                    ElseIf r.Cert <> CertError.None AndAlso Not ignoreCertErrors Then
                        Post(id, Sub() AskCertificate(id, r, addToHistory))
                    Else
                        Post(id, Sub() Fail(r))
                    End If
                End Sub)
        End Sub

        ''' <summary>Runs <paramref name="action"/> on the UI thread unless a newer navigation began.</summary>
        Private Sub Post(id As Integer, action As Action)
            sync.Post(Sub(state)
                          If id = navigation AndAlso Not IsDisposed Then action()
                      End Sub, Nothing)
        End Sub

        Private Sub AbortRequest()
            Dim r As WebRequest = Interlocked.Exchange(Of WebRequest)(request, Nothing)
            If r IsNot Nothing Then r.Abort()
        End Sub

        Private Sub Commit(id As Integer, r As Result, addToHistory As Boolean, html As String)
            If addToHistory Then
                If position < history.Count - 1 Then history.RemoveRange(position + 1, history.Count - position - 1)
                history.Add(New Entry With {.Url = r.Url, .Html = html})
                position = history.Count - 1
            ElseIf position >= 0 AndAlso html Is Nothing Then
                history(position).Url = r.Url ' a redirect on going back or reloading
            End If
            _source = r.Url
            info = New PageInfo With {.PageURL = r.Url, .CertIssuer = r.CertIssuer, .CertSubject = r.CertSubject, .CertError = r.Cert}
            If r.IsHtml Then
                _title = HtmlTitle(r.Content)
                Text = HtmlToText(r.Content)
            Else
                _title = ""
                Text = r.Content.Replace(vbCrLf, vbLf).Replace(vbLf, vbCrLf)
            End If
            If _title.Length = 0 AndAlso r.Url.Scheme <> "data" Then _title = r.Url.ToString()
            SelectionStart = 0
            RaiseEvent AddressChanged(Me, New UrlEventArgs(r.Url))
            If id <> navigation Then Return
            RaiseEvent TitleChanged(Me, New TitleChangedEventArgs(_title))
            If id <> navigation Then Return
            RaiseEvent DocumentReady(Me, New UrlEventArgs(r.Url))
            If id <> navigation Then Return
            _loading = False
            RaiseEvent LoadingFrameComplete(Me, New FrameEventArgs(r.Url, True))
        End Sub

        Private Sub Fail(r As Result)
            _loading = False
            RaiseEvent LoadingFrameFailed(Me, New LoadingFrameFailedEventArgs(r.Url, r.Failure, r.Description))
        End Sub

        ''' <summary>The handler may set Ignore: then the page is loaded again, the error accepted.</summary>
        Private Sub AskCertificate(id As Integer, r As Result, addToHistory As Boolean)
            Dim e As New CertificateErrorEventArgs(r.Url, r.Cert, True)
            RaiseEvent CertificateError(Me, e)
            If id <> navigation Then Return
            If e.Ignore Then
                Navigate(r.Url, Nothing, addToHistory, True)
            Else
                Fail(r)
            End If
        End Sub
#End Region

#Region "Fetching (worker thread)"
        Private Function Fetch(id As Integer, url As Uri, session As WebSession, ignoreCertErrors As Boolean) As Result
            Dim r As New Result With {.Url = url}
            Try
                Select Case url.Scheme
                    Case "http", "https"
                        Return FetchHttp(id, r, session, ignoreCertErrors)
                    Case "file"
                        Dim file As String = url.LocalPath
                        If Not IO.File.Exists(file) Then
                            r.Failure = NetError.FILE_NOT_FOUND
                        ElseIf Regex.IsMatch(Path.GetExtension(file), "^\.(html?|xhtml|txt|xml)$", RegexOptions.IgnoreCase) Then
                            r.IsHtml = Not Path.GetExtension(file).ToLowerInvariant().EndsWith("txt")
                            r.Content = Decode(IO.File.ReadAllBytes(file), "")
                        Else
                            StartDownload(id, url, "application/octet-stream", Path.GetFileName(file), New FileInfo(file).Length, IO.File.OpenRead(file))
                            Return Nothing
                        End If
                    Case "data"
                        Dim m As Match = Regex.Match(url.OriginalString, "^data:([^,]*),(.*)$", RegexOptions.Singleline)
                        Dim payload As String = Uri.UnescapeDataString(m.Groups(2).Value)
                        Dim bytes As Byte() = If(m.Groups(1).Value.EndsWith(";base64"), Convert.FromBase64String(payload), Encoding.UTF8.GetBytes(payload))
                        r.IsHtml = m.Groups(1).Value.Length = 0 OrElse m.Groups(1).Value.StartsWith("text/html")
                        r.Content = Decode(bytes, m.Groups(1).Value)
                    Case "about"
                        r.IsHtml = True
                        r.Content = ""
                    Case Else
                        ' A scheme the engine does not load (mailto:, an application's own): the load
                        ' is aborted and the program may hand the address to the system.
                        r.Failure = NetError.ABORTED
                End Select
            Catch ex As WebException
                If ex.Status = WebExceptionStatus.RequestCanceled Then Return Nothing
                r.Failure = ErrorOf(ex)
                r.Description = ex.Message
            Catch ex As Exception
                r.Failure = NetError.FAILED
                r.Description = ex.Message
            End Try
            If r.Failure <> NetError.NONE AndAlso r.Description Is Nothing Then r.Description = r.Failure.ToString()
            Return r
        End Function

        Private Function FetchHttp(id As Integer, r As Result, session As WebSession, ignoreCertErrors As Boolean) As Result
            Dim req As HttpWebRequest = CType(WebRequest.Create(r.Url), HttpWebRequest)
            req.UserAgent = WebCore.UserAgent
            req.CookieContainer = session.Cookies
            req.Timeout = 30000
            Dim proxy As String = If(session.Preferences Is Nothing, "auto", session.Preferences.ProxyConfig)
            If String.Equals(proxy, "none", StringComparison.OrdinalIgnoreCase) Then
                req.Proxy = Nothing
            ElseIf Not String.IsNullOrEmpty(proxy) AndAlso Not String.Equals(proxy, "auto", StringComparison.OrdinalIgnoreCase) Then
                req.Proxy = New WebProxy(proxy)
            End If
            Dim policy As SslPolicyErrors = SslPolicyErrors.None
            req.ServerCertificateValidationCallback =
                Function(s, cert, chain, errors)
                    policy = errors
                    Return errors = SslPolicyErrors.None OrElse ignoreCertErrors
                End Function
            Interlocked.Exchange(Of WebRequest)(request, req)
            Dim response As HttpWebResponse
            Try
                response = CType(req.GetResponse(), HttpWebResponse)
            Catch ex As WebException When ex.Status = WebExceptionStatus.ProtocolError AndAlso ex.Response IsNot Nothing
                response = CType(ex.Response, HttpWebResponse) ' the server's own error page is shown
            Catch ex As WebException When policy <> SslPolicyErrors.None
                r.Cert = If((policy And SslPolicyErrors.RemoteCertificateNameMismatch) <> 0, CertError.CommonNameInvalid, CertError.AuthorityInvalid)
                r.Failure = If(r.Cert = CertError.CommonNameInvalid, NetError.CERT_COMMON_NAME_INVALID, NetError.CERT_AUTHORITY_INVALID)
                r.Description = ex.Message
                Return r
            End Try
            r.Url = response.ResponseUri
            If req.ServicePoint.Certificate IsNot Nothing Then
                r.CertIssuer = req.ServicePoint.Certificate.Issuer
                r.CertSubject = req.ServicePoint.Certificate.Subject
                If policy <> SslPolicyErrors.None Then r.Cert = CertError.AuthorityInvalid
            End If
            Dim type As String = If(response.ContentType, "")
            Dim disposition As String = If(response.Headers("Content-Disposition"), "")
            Dim isPage As Boolean = type.Length = 0 OrElse type.StartsWith("text/", StringComparison.OrdinalIgnoreCase) OrElse
                                    type.StartsWith("application/xhtml+xml", StringComparison.OrdinalIgnoreCase)
            If Not isPage OrElse disposition.TrimStart().StartsWith("attachment", StringComparison.OrdinalIgnoreCase) Then
                Dim m As Match = Regex.Match(disposition, "filename\*?=(?:UTF-8'')?""?([^"";]+)""?", RegexOptions.IgnoreCase)
                Dim name As String = If(m.Success, Uri.UnescapeDataString(m.Groups(1).Value), Path.GetFileName(Uri.UnescapeDataString(r.Url.AbsolutePath)))
                StartDownload(id, r.Url, type.Split(";"c)(0).Trim(), name, response.ContentLength, response.GetResponseStream())
                Return Nothing
            End If
            Using response
                Using body As Stream = response.GetResponseStream(), buffer As New MemoryStream
                    body.CopyTo(buffer)
                    r.Content = Decode(buffer.ToArray(), type)
                End Using
            End Using
            r.IsHtml = type.Length = 0 OrElse type.StartsWith("text/html", StringComparison.OrdinalIgnoreCase) OrElse type.Contains("xhtml")
            Return r
        End Function

        ''' <summary>
        ''' The address is a file: the page stays as it was (the load ends as aborted) and WebCore
        ''' saves the file, raising its download events.
        ''' </summary>
        Private Sub StartDownload(id As Integer, url As Uri, mimeType As String, name As String, length As Long, body As Stream)
            Post(id, Sub()
                         If position >= 0 Then _source = history(position).Url
                         _loading = False
                         RaiseEvent LoadingFrameFailed(Me, New LoadingFrameFailedEventArgs(url, NetError.ABORTED, "The address is a file: it is being downloaded"))
                     End Sub)
            Interlocked.Exchange(Of WebRequest)(request, Nothing)
            WebCore.Fetch(Me, sync, url, mimeType, name, length, body)
        End Sub

        Private Shared Function ErrorOf(ex As WebException) As NetError
            Select Case ex.Status
                Case WebExceptionStatus.NameResolutionFailure, WebExceptionStatus.ProxyNameResolutionFailure
                    Return NetError.NAME_NOT_RESOLVED
                Case WebExceptionStatus.Timeout
                    Return NetError.CONNECTION_TIMED_OUT
                Case WebExceptionStatus.ConnectionClosed, WebExceptionStatus.ReceiveFailure, WebExceptionStatus.SendFailure
                    Return NetError.CONNECTION_RESET
                Case WebExceptionStatus.ConnectFailure
                    Dim socket = TryCast(If(ex.InnerException IsNot Nothing AndAlso TypeOf ex.InnerException Is Sockets.SocketException, ex.InnerException, ex.InnerException?.InnerException), Sockets.SocketException)
                    If socket IsNot Nothing Then
                        Select Case socket.SocketErrorCode
                            Case Sockets.SocketError.ConnectionRefused : Return NetError.CONNECTION_REFUSED
                            Case Sockets.SocketError.TimedOut : Return NetError.CONNECTION_TIMED_OUT
                            Case Sockets.SocketError.NetworkUnreachable, Sockets.SocketError.NetworkDown : Return NetError.INTERNET_DISCONNECTED
                            Case Sockets.SocketError.HostUnreachable : Return NetError.ADDRESS_UNREACHABLE
                            Case Sockets.SocketError.HostNotFound, Sockets.SocketError.NoData : Return NetError.NAME_NOT_RESOLVED
                        End Select
                    End If
                    Return NetError.CONNECTION_FAILED
            End Select
            Return NetError.FAILED
        End Function

        ''' <summary>Text of a document, in the charset its type or its meta tag names (else UTF-8).</summary>
        Private Shared Function Decode(bytes As Byte(), type As String) As String
            Dim m As Match = Regex.Match(type, "charset=""?([\w.:-]+)", RegexOptions.IgnoreCase)
            If Not m.Success Then m = Regex.Match(Encoding.ASCII.GetString(bytes, 0, Math.Min(bytes.Length, 2048)), "<meta[^>]+charset=[""']?([\w.:-]+)", RegexOptions.IgnoreCase)
            Dim enc As Encoding = Encoding.UTF8
            If m.Success Then
                Try
                    enc = Encoding.GetEncoding(m.Groups(1).Value)
                Catch ex As ArgumentException
                End Try
            End If
            Using reader As New StreamReader(New MemoryStream(bytes), enc, True)
                Return reader.ReadToEnd()
            End Using
        End Function

        Private Shared Function HtmlTitle(html As String) As String
            Dim m As Match = Regex.Match(html, "<title[^>]*>(.*?)</title>", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If Not m.Success Then Return ""
            Return Regex.Replace(WebUtility.HtmlDecode(m.Groups(1).Value), "\s+", " ").Trim()
        End Function

        ''' <summary>The page's text: no head, scripts or styles; blocks on lines of their own.</summary>
        Private Shared Function HtmlToText(html As String) As String
            Dim s As String = Regex.Replace(html, "<(head|title|script|style|noscript)\b.*?</\1\s*>|<!--.*?-->", "", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            s = Regex.Replace(s, "\s+", " ")
            s = Regex.Replace(s, "<(br|/?p|/?div|/?h[1-6]|/?li|/?tr|/?table|/?ul|/?ol|hr|/?pre|/?blockquote|/?section|/?article|/?header|/?footer|/?form)\b[^>]*>", vbCrLf, RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "<[^>]*>", "")
            s = WebUtility.HtmlDecode(s)
            s = Regex.Replace(s, "[ \t]*\r\n[ \t]*", vbCrLf)
            s = Regex.Replace(s, "(\r\n){3,}", vbCrLf & vbCrLf)
            Return s.Trim()
        End Function
#End Region

#Region "Session, view and page commands"
        Public Property WebSession As WebSession Implements IWebView.WebSession
            Get
                Return If(_session, WebCore.DefaultSession)
            End Get
            Set(value As WebSession)
                _session = value
            End Set
        End Property

        Public Property NavigationInfo As NavigationInfo = NavigationInfo.Normal

        ''' <summary>The handle of a native view the engine would wrap; kept as given.</summary>
        Public Property NativeView As IntPtr

        ''' <summary>Zoom in percent: scales the text.</summary>
        Public Property Zoom As Integer
            Get
                Return _zoom
            End Get
            Set(value As Integer)
                If value <= 0 Then Return
                If baseFont Is Nothing Then baseFont = Font
                _zoom = value
                Font = New Font(baseFont.FontFamily, baseFont.Size * value / 100.0F, baseFont.Style)
            End Set
        End Property

        ''' <summary>Raises ShowPageInfo with the address and certificate of the page shown.</summary>
        Public Sub RequestPageInfo()
            Dim current As PageInfo = info
            sync.Post(Sub(state) RaiseEvent ShowPageInfo(Me, New PageInfoEventArgs(current)), Nothing)
        End Sub

        ''' <summary>There is no script engine: the script is not run.</summary>
        Public Sub ExecuteJavascript(script As String)
        End Sub

        ''' <summary>There is no script engine: every result is undefined.</summary>
        Public Function ExecuteJavascriptWithResult(script As String) As JSValue
            Return JSValue.Undefined
        End Function

        ''' <summary>Printing needs a renderer: no print job is started, and 0 says so.</summary>
        Public Function PrintToFile(outputDirectory As String, config As PrintConfig) As Integer
            Return 0
        End Function

        ''' <summary>Plain text holds no images: nothing is copied.</summary>
        Public Sub CopyImageAt(x As Integer, y As Integer)
        End Sub

        ''' <summary>The page is read-only: there is nothing to redo.</summary>
        Public Sub Redo()
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            RaiseEvent NativeViewInitialized(Me, New WebViewEventArgs)
        End Sub

        ''' <summary>A right click (WM_CONTEXTMENU) asks the page's handler for a menu first.</summary>
        Protected Overrides Sub WndProc(ByRef m As Global.System.Windows.Forms.Message)
            If m.Msg = &H7B Then
                Dim lp As Long = m.LParam.ToInt64()
                Dim p As Point
                If lp = -1 Then
                    p = New Point(Width \ 2, Height \ 2)
                Else
                    Dim x As Integer = CInt(lp And &HFFFF), y As Integer = CInt((lp >> 16) And &HFFFF)
                    If x > &H7FFF Then x -= &H10000
                    If y > &H7FFF Then y -= &H10000
                    p = PointToClient(New Point(x, y))
                End If
                Dim e As New ContextMenuEventArgs(New WebContextMenuInfo With {
                    .MouseX = p.X, .MouseY = p.Y, .PageURL = _source,
                    .HasSelection = SelectionLength > 0, .SelectionText = SelectedText, .IsEditable = Not [ReadOnly]})
                RaiseEvent ShowContextMenu(Me, e)
                If e.Handled Then Return
            End If
            MyBase.WndProc(m)
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then
                navigation += 1
                AbortRequest()
            End If
            MyBase.Dispose(disposing)
        End Sub
#End Region
    End Class

    ''' <summary>Gives the views it lists one session, made of its data path and preferences.</summary>
    Public Class WebSessionProvider
        Inherits Component

        Private ReadOnly session As New WebSession

        Public Sub New()
            Views = New ViewCollection(Me)
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Views As ViewCollection

        Public Property DataPath As String
            Get
                Return session.DataPath
            End Get
            Set(value As String)
                session.DataPath = value
            End Set
        End Property

        Public Property Preferences As WebPreferences
            Get
                Return session.Preferences
            End Get
            Set(value As WebPreferences)
                session.Preferences = value
            End Set
        End Property

        Public Class ViewCollection
            Inherits ObjectModel.Collection(Of IWebView)
            Private ReadOnly owner As WebSessionProvider

            Friend Sub New(owner As WebSessionProvider)
                Me.owner = owner
            End Sub

            Protected Overrides Sub InsertItem(index As Integer, item As IWebView)
                MyBase.InsertItem(index, item)
                item.WebSession = owner.session
            End Sub
        End Class
    End Class

End Namespace
