Imports System.IO
Imports System.Net
Imports System.Threading

Namespace DALVILIN.Bn.Classes
    ''' <summary>
    ''' Downloads the files in Files one after another into LocalDirectory, on a background
    ''' thread. New(False) raises every event on the thread that called Start (the UI thread of
    ''' the downloaditem that owns it); New(True) raises them on the download thread itself.
    ''' </summary>
    Public Class FileDownloader

        Public Class FileInfo
            ''' <summary>The address the file is fetched from.</summary>
            Public Property Path As String
            ''' <summary>The file name it is saved under: the last part of the address.</summary>
            Public Property Name As String

            Public Sub New(ByVal url As String)
                Path = url
                Name = IO.Path.GetFileName(Uri.UnescapeDataString(New Uri(url).LocalPath))
                If Name = "" Then Name = New Uri(url).Host
                If Name = "" Then Name = "download"
            End Sub
        End Class

        Public Event Started As EventHandler
        Public Event StateChanged As EventHandler
        Public Event FileDownloadAttempting As EventHandler
        Public Event ProgressChanged As EventHandler
        Public Event FileDownloadSucceeded As EventHandler
        Public Event FileDownloadFailed(ByVal sender As Object, ByVal e As Exception)
        Public Event Paused As EventHandler
        Public Event Resumed As EventHandler
        Public Event Canceled As EventHandler

        Public ReadOnly Property Files As New List(Of FileInfo)
        Public Property LocalDirectory As String = ""
        Public ReadOnly Property CurrentFile As FileInfo
            Get
                Return _currentFile
            End Get
        End Property
        Public ReadOnly Property CurrentFileProgress As Long
            Get
                Return Interlocked.Read(_progress)
            End Get
        End Property
        Public ReadOnly Property CurrentFileSize As Long
            Get
                Return _size
            End Get
        End Property
        Public ReadOnly Property CurrentFilePercentage As Integer
            Get
                If _size <= 0 Then Return 0
                Return CInt(Math.Min(100, CurrentFileProgress * 100 \ _size))
            End Get
        End Property
        ''' <summary>Bytes per second over the last half second or so.</summary>
        Public ReadOnly Property DownloadSpeed As Long
            Get
                Return _speed
            End Get
        End Property
        Public ReadOnly Property IsPaused As Boolean
            Get
                Return _paused
            End Get
        End Property

        Private ReadOnly _eventsOnWorkerThread As Boolean
        Private _context As SynchronizationContext
        Private _worker As Thread
        Private _currentFile As FileInfo
        Private _progress As Long
        Private _size As Long
        Private _speed As Long
        Private _paused As Boolean
        Private _cancel As Boolean
        Private ReadOnly _gate As New ManualResetEvent(True)

        Public Sub New(ByVal eventsOnWorkerThread As Boolean)
            _eventsOnWorkerThread = eventsOnWorkerThread
        End Sub

        Public Sub Start()
            If _worker IsNot Nothing AndAlso _worker.IsAlive Then Exit Sub
            _context = If(_eventsOnWorkerThread, Nothing, SynchronizationContext.Current)
            _cancel = False
            _paused = False
            _gate.Set()
            Dim queue As New List(Of FileInfo)(Files)
            _worker = New Thread(Sub() Run(queue)) With {.IsBackground = True, .Name = "FileDownloader"}
            _worker.Start()
        End Sub

        Public Sub [Stop]()
            _cancel = True
            _gate.Set()
        End Sub

        Public Sub Pause()
            If _worker Is Nothing OrElse Not _worker.IsAlive OrElse _paused Then Exit Sub
            _paused = True
            _gate.Reset()
            Raise(Sub() RaiseEvent Paused(Me, EventArgs.Empty))
            Raise(Sub() RaiseEvent StateChanged(Me, EventArgs.Empty))
        End Sub

        Public Sub [Resume]()
            If Not _paused Then Exit Sub
            _paused = False
            _gate.Set()
            Raise(Sub() RaiseEvent Resumed(Me, EventArgs.Empty))
            Raise(Sub() RaiseEvent StateChanged(Me, EventArgs.Empty))
        End Sub

        ''' <summary>FormatSizeBinary(1536, 2) gives "1.5 KB": steps of 1024.</summary>
        Public Shared Function FormatSizeBinary(ByVal size As Long, ByVal decimals As Integer) As String
            Dim units() As String = {"B", "KB", "MB", "GB", "TB"}
            Dim value As Double = size
            Dim i As Integer = 0
            While Math.Abs(value) >= 1024 AndAlso i < units.Length - 1
                value /= 1024
                i += 1
            End While
            Return Math.Round(value, decimals).ToString() & " " & units(i)
        End Function

        ' Events go through here so that New(False) delivers them on the UI thread.
        Private Sub Raise(ByVal action As Action)
            If _context Is Nothing Then
                action()
            Else
                _context.Send(Sub(state) action(), Nothing)
            End If
        End Sub

        Private Sub Run(ByVal queue As List(Of FileInfo))
            Raise(Sub() RaiseEvent Started(Me, EventArgs.Empty))
            Raise(Sub() RaiseEvent StateChanged(Me, EventArgs.Empty))
            For Each file As FileInfo In queue
                If _cancel Then Exit For
                _currentFile = file
                Interlocked.Exchange(_progress, 0)
                _size = 0
                _speed = 0
                Raise(Sub() RaiseEvent FileDownloadAttempting(Me, EventArgs.Empty))
                Dim target As String = Path.Combine(LocalDirectory, file.Name)
                Try
                    Dim request As WebRequest = WebRequest.Create(file.Path)
                    Using response As WebResponse = request.GetResponse()
                        _size = response.ContentLength
                        Using input As Stream = response.GetResponseStream(),
                              output As New FileStream(target, FileMode.Create, FileAccess.Write)
                            Dim buffer(8191) As Byte
                            Dim clock As Stopwatch = Stopwatch.StartNew()
                            Dim lastBytes As Long = 0
                            Dim lastReport As Long = 0
                            Do
                                _gate.WaitOne()
                                If _cancel Then Exit Do
                                Dim read As Integer = input.Read(buffer, 0, buffer.Length)
                                If read <= 0 Then Exit Do
                                output.Write(buffer, 0, read)
                                Interlocked.Add(_progress, read)
                                If clock.ElapsedMilliseconds - lastReport >= 250 Then
                                    Dim seconds As Double = (clock.ElapsedMilliseconds - lastReport) / 1000
                                    _speed = CLng((CurrentFileProgress - lastBytes) / seconds)
                                    lastBytes = CurrentFileProgress
                                    lastReport = clock.ElapsedMilliseconds
                                    Raise(Sub() RaiseEvent ProgressChanged(Me, EventArgs.Empty))
                                End If
                            Loop
                        End Using
                    End Using
                    If _cancel Then
                        IO.File.Delete(target)
                        Exit For
                    End If
                    If _size <= 0 Then _size = CurrentFileProgress
                    Raise(Sub() RaiseEvent ProgressChanged(Me, EventArgs.Empty))
                    Raise(Sub() RaiseEvent FileDownloadSucceeded(Me, EventArgs.Empty))
                Catch ex As Exception
                    Try
                        If IO.File.Exists(target) Then IO.File.Delete(target)
                    Catch
                    End Try
                    Raise(Sub() RaiseEvent FileDownloadFailed(Me, ex))
                End Try
            Next
            _paused = False
            If _cancel Then Raise(Sub() RaiseEvent Canceled(Me, EventArgs.Empty))
            Raise(Sub() RaiseEvent StateChanged(Me, EventArgs.Empty))
        End Sub
    End Class
End Namespace
