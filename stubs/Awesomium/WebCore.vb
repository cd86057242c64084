' Stand-in written for this project: a plain replacement for the core of the Awesomium web engine
' (Awesomium.Core), holding only the members the browser calls. No engine is started: WebCore keeps
' the configuration, the home address and the list of downloads, and a download really fetches the
' file into the user's Downloads folder.
Imports System.Collections.ObjectModel
Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Threading

Namespace Awesomium.Core

    Public NotInheritable Class WebCore
        Private Shared _config As WebConfig
        Private Shared _session As WebSession
        Private Shared ReadOnly _downloads As New List(Of DownloadItem)

        ''' <summary>A loaded address turned out to be a file: raised first, on the UI thread.</summary>
        Public Shared Event Download(sender As Object, e As DownloadEventArgs)
        ''' <summary>Raised after Download, once the item is in Downloads and its transfer starts.</summary>
        Public Shared Event DownloadBegin(sender As Object, e As DownloadBeginEventArgs)

        Private Sub New()
        End Sub

        Public Shared Sub Initialize(config As WebConfig)
            _config = If(config, New WebConfig)
        End Sub

        Public Shared ReadOnly Property IsRunning As Boolean
            Get
                Return _config IsNot Nothing
            End Get
        End Property

        ''' <summary>The address WebControl.GoToHome opens.</summary>
        Public Shared Property HomeURL As Uri

        ''' <summary>Every download of this run, in the order they began.</summary>
        Public Shared ReadOnly Property Downloads As ReadOnlyCollection(Of DownloadItem)
            Get
                Return _downloads.AsReadOnly()
            End Get
        End Property

        Friend Shared ReadOnly Property UserAgent As String
            Get
                Return If(_config Is Nothing, Nothing, _config.UserAgent)
            End Get
        End Property

        ''' <summary>The session of views that no WebSessionProvider gives one.</summary>
        Friend Shared ReadOnly Property DefaultSession As WebSession
            Get
                If _session Is Nothing Then _session = New WebSession
                Return _session
            End Get
        End Property

        ''' <summary>
        ''' Runs on a worker thread: saves <paramref name="body"/> as a new download. The events are
        ''' raised through <paramref name="sync"/> (the UI thread of the view that loaded the address).
        ''' </summary>
        Friend Shared Sub Fetch(sender As Object, sync As SynchronizationContext, url As Uri, mimeType As String,
                                suggestedName As String, totalBytes As Long, body As Stream)
            Dim folder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "Downloads")
            Dim item As DownloadItem = Nothing
            Try
                Directory.CreateDirectory(folder)
                item = New DownloadItem(url, mimeType, UniquePath(folder, suggestedName), totalBytes)
                Using output As FileStream = File.Create(item.SavePath)
                    sync.Post(Sub(state)
                                  _downloads.Add(item)
                                  RaiseEvent Download(sender, New DownloadEventArgs(url, suggestedName, mimeType))
                                  RaiseEvent DownloadBegin(sender, New DownloadBeginEventArgs(item))
                              End Sub, Nothing)
                    Dim buffer(65535) As Byte
                    Do
                        If item.CancelRequested Then Exit Do
                        Dim n As Integer = body.Read(buffer, 0, buffer.Length)
                        If n <= 0 Then Exit Do
                        output.Write(buffer, 0, n)
                        item.AddReceived(n)
                    Loop
                End Using
                If item.CancelRequested Then
                    File.Delete(item.SavePath)
                    item.Finish(False)
                Else
                    item.Finish(True)
                End If
            Catch ex As Exception
                ' A transfer that breaks off ends like a cancelled one: IsCanceled, and no file left.
                If item IsNot Nothing Then
                    Try
                        File.Delete(item.SavePath)
                    Catch
                    End Try
                    item.Finish(False)
                End If
            Finally
                body.Dispose()
            End Try
        End Sub

        Private Shared Function UniquePath(folder As String, name As String) As String
            For Each c As Char In Path.GetInvalidFileNameChars()
                name = name.Replace(c, "_"c)
            Next
            If name.Trim().Length = 0 Then name = "download"
            Dim target As String = Path.Combine(folder, name)
            Dim i As Integer = 1
            While File.Exists(target)
                target = Path.Combine(folder, Path.GetFileNameWithoutExtension(name) & " (" & i & ")" & Path.GetExtension(name))
                i += 1
            End While
            Return target
        End Function
    End Class

    Public Class WebConfig
        Public Property LogLevel As LogLevel
        ''' <summary>Sent as the User-Agent header of every request.</summary>
        Public Property UserAgent As String
    End Class

    Public Enum LogLevel
        None
        Normal
        Verbose
    End Enum

    ''' <summary>One download: its counters are updated by the worker thread that fetches it.</summary>
    Public Class DownloadItem
        Private _received As Long
        Private _total As Long
        Private _done As Integer ' 0 running, 1 complete, 2 canceled
        Private _cancel As Boolean

        Friend Sub New(url As Uri, mimeType As String, savePath As String, totalBytes As Long)
            Me.Url = url
            Me.MimeType = mimeType
            Me.SavePath = savePath
            _total = totalBytes
        End Sub

        Public ReadOnly Property Url As Uri
        Public ReadOnly Property MimeType As String
        ''' <summary>Full path of the saved file.</summary>
        Public ReadOnly Property SavePath As String

        Public ReadOnly Property FileName As String
            Get
                Return Path.GetFileName(SavePath)
            End Get
        End Property

        Public ReadOnly Property ReceivedBytes As Long
            Get
                Return Interlocked.Read(_received)
            End Get
        End Property

        ''' <summary>The announced size; while the server gives none, the bytes received so far.</summary>
        Public ReadOnly Property TotalBytes As Long
            Get
                Dim t As Long = Interlocked.Read(_total)
                Return If(t < 0, ReceivedBytes, t)
            End Get
        End Property

        Public ReadOnly Property IsComplete As Boolean
            Get
                Return Thread.VolatileRead(_done) = 1
            End Get
        End Property

        Public ReadOnly Property IsCanceled As Boolean
            Get
                Return Thread.VolatileRead(_done) = 2
            End Get
        End Property

        Public ReadOnly Property CanOpenDownloadedFile As Boolean
            Get
                Return IsComplete AndAlso File.Exists(SavePath)
            End Get
        End Property

        ''' <summary>Asks the transfer to stop; IsCanceled turns True once it has.</summary>
        Public Sub Cancel()
            _cancel = True
        End Sub

        Public Sub OpenDownloadedFile()
            Process.Start(SavePath)
        End Sub

        Public Sub OpenDownloadedFileFolder()
            Process.Start(Path.GetDirectoryName(SavePath))
        End Sub

        Friend ReadOnly Property CancelRequested As Boolean
            Get
                Return _cancel
            End Get
        End Property

        Friend Sub AddReceived(n As Integer)
            Interlocked.Add(_received, n)
        End Sub

        Friend Sub Finish(complete As Boolean)
            If complete AndAlso Interlocked.Read(_total) < 0 Then Interlocked.Exchange(_total, ReceivedBytes)
            Thread.VolatileWrite(_done, If(complete, 1, 2))
        End Sub
    End Class

    Public Class WebPreferences
        Public Sub New()
        End Sub

        ''' <summary>The designer's form; the flag is kept for nothing.</summary>
        Public Sub New(smartDefaults As Boolean)
        End Sub

        ''' <summary>"none" (direct), "auto" (the system's proxy) or a proxy address: used by requests.</summary>
        Public Property ProxyConfig As String = "auto"
        Public Property SmoothScrolling As Boolean
        Public Property CanScriptsAccessClipboard As Boolean
        Public Property WebGL As Boolean
        Public Property WebAudio As Boolean
        Public Property Databases As Boolean
        Public Property AppCache As Boolean
        Public Property EnableGPUAcceleration As Boolean
        Public Property FileAccessFromFileURL As Boolean
        Public Property UniversalAccessFromFileURL As Boolean
    End Class

    ''' <summary>What views that share it have in common: cookies, data path and preferences.</summary>
    Public Class WebSession
        Friend Property Cookies As New Net.CookieContainer
        Friend Property DataPath As String
        Friend Property Preferences As WebPreferences

        Public Sub ClearCookies()
            Cookies = New Net.CookieContainer
        End Sub
    End Class

    ''' <summary>What the browser's code needs of any view.</summary>
    Public Interface IWebView
        Property WebSession As WebSession
    End Interface

    Public NotInheritable Class Utilities
        Private Sub New()
        End Sub

        ''' <summary>Text typed as an address: taken as it is when it names a scheme, else as http.</summary>
        Public Shared Function ToUri(text As String) As Uri
            Dim result As Uri = Nothing
            text = If(text, "").Trim()
            ' "mailto:x", "about:blank", "http://x" keep their scheme; "host:8080/x" does not name one.
            If Regex.IsMatch(text, "^[a-zA-Z][a-zA-Z0-9+.-]*:") AndAlso
               (text.Contains("://") OrElse Not Regex.IsMatch(text, "^[^/]*:\d+(/|$)")) AndAlso
               Uri.TryCreate(text, UriKind.Absolute, result) Then Return result
            If Uri.TryCreate("http://" & text, UriKind.Absolute, result) Then Return result
            Return New Uri("about:blank")
        End Function
    End Class

    ''' <summary>The value of a script; without a script engine every result is undefined.</summary>
    Public Class JSValue
        Public Shared ReadOnly Undefined As New JSValue

        Private Sub New()
        End Sub

        Public ReadOnly Property IsUndefined As Boolean
            Get
                Return True
            End Get
        End Property

        Public Overrides Function ToString() As String
            Return "undefined"
        End Function
    End Class

    Public NotInheritable Class PrintConfig
        Public Shared ReadOnly Property [Default] As New PrintConfig
    End Class

End Namespace
