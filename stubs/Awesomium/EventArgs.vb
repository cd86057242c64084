' Stand-in written for this project: the event arguments and enumerations of the Awesomium web engine
' (Awesomium.Core) that the browser's handlers take, with only the members they read or set.
Imports System.Drawing

Namespace Awesomium.Core

    ''' <summary>Network error codes of a failed load (the engine's negative net error numbers).</summary>
    Public Enum NetError
        NONE = 0
        FAILED = -2
        ABORTED = -3
        FILE_NOT_FOUND = -6
        TIMED_OUT = -7
        CONNECTION_RESET = -101
        CONNECTION_REFUSED = -102
        CONNECTION_FAILED = -104
        NAME_NOT_RESOLVED = -105
        INTERNET_DISCONNECTED = -106
        ADDRESS_UNREACHABLE = -109
        CONNECTION_TIMED_OUT = -118
        CERT_COMMON_NAME_INVALID = -200
        CERT_DATE_INVALID = -201
        CERT_AUTHORITY_INVALID = -202
        CACHE_MISS = -400
        CACHE_READ_FAILURE = -401
        CACHE_OPEN_FAILURE = -404
    End Enum

    ''' <summary>The same codes under the name some handlers compare them with.</summary>
    Public Enum WebErrorCode
        None = NetError.NONE
        Failed = NetError.FAILED
        Aborted = NetError.ABORTED
        FileNotFound = NetError.FILE_NOT_FOUND
        TimedOut = NetError.TIMED_OUT
        ConnectionRefused = NetError.CONNECTION_REFUSED
        NameNotResolved = NetError.NAME_NOT_RESOLVED
        InternetDisconnected = NetError.INTERNET_DISCONNECTED
        ConnectionTimedOut = NetError.CONNECTION_TIMED_OUT
        CacheMiss = NetError.CACHE_MISS
        CacheReadFailure = NetError.CACHE_READ_FAILURE
        CacheOpenFailure = NetError.CACHE_OPEN_FAILURE
    End Enum

    Public Enum CertError
        None
        CommonNameInvalid
        DateInvalid
        AuthorityInvalid
    End Enum

    Public Enum MediaType
        None
        Image
        Video
        Audio
    End Enum

    Public Enum CursorType
        Pointer
        ZoomIn
    End Enum

    Public Enum NavigationInfo
        None
        Normal
        Verbose
    End Enum

    Public Enum EventHandling
        [Default]
        Modal
    End Enum

    Public Class UrlEventArgs
        Inherits EventArgs
        Public Sub New(url As Uri)
            Me.Url = url
        End Sub
        Public ReadOnly Property Url As Uri
    End Class

    Public Class FrameEventArgs
        Inherits UrlEventArgs
        Public Sub New(url As Uri, isMainFrame As Boolean)
            MyBase.New(url)
            Me.IsMainFrame = isMainFrame
        End Sub
        Public ReadOnly Property IsMainFrame As Boolean
    End Class

    Public Class LoadingFrameEventArgs
        Inherits FrameEventArgs
        Public Sub New(url As Uri, isMainFrame As Boolean)
            MyBase.New(url, isMainFrame)
        End Sub
    End Class

    Public Class LoadingFrameFailedEventArgs
        Inherits FrameEventArgs
        Public Sub New(url As Uri, errorCode As NetError, errorDescription As String)
            MyBase.New(url, True)
            Me.ErrorCode = errorCode
            Me.ErrorDescription = errorDescription
        End Sub
        Public ReadOnly Property ErrorCode As NetError
        Public ReadOnly Property ErrorDescription As String
    End Class

    Public Class TitleChangedEventArgs
        Inherits EventArgs
        Public Sub New(title As String)
            Me.Title = title
        End Sub
        Public ReadOnly Property Title As String
    End Class

    ''' <summary>What lies under the mouse when the page's context menu is asked for.</summary>
    Public Class WebContextMenuInfo
        Public Property MouseX As Integer
        Public Property MouseY As Integer
        Public Property PageURL As Uri
        Public Property HasLinkURL As Boolean
        Public Property LinkURL As Uri
        Public Property MediaType As MediaType
        Public Property SourceURL As Uri
        Public Property HasSelection As Boolean
        Public Property SelectionText As String = ""
        Public Property IsEditable As Boolean
    End Class

    Public Class ContextMenuEventArgs
        Inherits EventArgs
        Public Sub New(info As WebContextMenuInfo)
            Me.Info = info
        End Sub
        Public ReadOnly Property Info As WebContextMenuInfo
        ''' <summary>True when the handler showed its own menu, so the control shows none.</summary>
        Public Property Handled As Boolean
    End Class

    Public Class WebPopupMenuItem
        Public Property Label As String = ""
    End Class

    ''' <summary>A page's drop-down list (a select element).</summary>
    Public Class WebPopupMenuInfo
        Private ReadOnly items As New List(Of WebPopupMenuItem)
        Public Property Bounds As Rectangle
        Public Property ItemHeight As Integer
        Public Property SelectedIndex As Integer = -1
        Public ReadOnly Property Count As UInteger
            Get
                Return CUInt(items.Count)
            End Get
        End Property
        Default Public ReadOnly Property Item(index As UInteger) As WebPopupMenuItem
            Get
                Return items(CInt(index))
            End Get
        End Property
        Public Sub [Select](index As Integer)
            SelectedIndex = index
        End Sub
    End Class

    Public Class PopupMenuEventArgs
        Inherits EventArgs
        Public Sub New(info As WebPopupMenuInfo)
            Me.Info = info
        End Sub
        Public ReadOnly Property Info As WebPopupMenuInfo
    End Class

    Public Structure AweRect
        Public X, Y, Width, Height As Integer
        Public Function ToRectangle() As Rectangle
            Return New Rectangle(X, Y, Width, Height)
        End Function
    End Structure

    Public Class WebPopupSpecs
        Public Property InitialPosition As AweRect
    End Class

    Public Class ShowCreatedWebViewEventArgs
        Inherits EventArgs
        Public Sub New(openerURL As Uri, targetURL As Uri, isPopup As Boolean, specs As WebPopupSpecs)
            Me.OpenerURL = openerURL
            Me.TargetURL = targetURL
            Me.IsPopup = isPopup
            Me.Specs = specs
        End Sub
        Public ReadOnly Property OpenerURL As Uri
        Public ReadOnly Property TargetURL As Uri
        Public ReadOnly Property IsPopup As Boolean
        Public ReadOnly Property Specs As WebPopupSpecs
        Public Property Cancel As Boolean
    End Class

    Public Class CertificateErrorEventArgs
        Inherits EventArgs
        Public Sub New(url As Uri, [error] As CertError, isOverridable As Boolean)
            Me.Url = url
            Me.Error = [error]
            Me.IsOverridable = isOverridable
        End Sub
        Public ReadOnly Property Url As Uri
        Public ReadOnly Property [Error] As CertError
        Public ReadOnly Property IsOverridable As Boolean
        Public Property Handled As EventHandling
        ''' <summary>Set True to load the page in spite of the error.</summary>
        Public Property Ignore As Boolean
    End Class

    Public Class PageInfo
        Public Property PageURL As Uri
        Public Property CertIssuer As String = ""
        Public Property CertSubject As String = ""
        Public Property CertError As CertError
    End Class

    Public Class PageInfoEventArgs
        Inherits EventArgs
        Public Sub New(info As PageInfo)
            Me.Info = info
        End Sub
        Public ReadOnly Property Info As PageInfo
    End Class

    Public Class CursorChangedEventArgs
        Inherits EventArgs
        Public Property CursorType As CursorType
    End Class

    Public Class CrashedEventArgs
        Inherits EventArgs
    End Class

    Public Class WindowCloseEventArgs
        Inherits EventArgs
    End Class

    Public Class JavascriptDialogEventArgs
        Inherits EventArgs
    End Class

    Public Class WebViewEventArgs
        Inherits EventArgs
    End Class

    Public Class CreateSurfaceEventArgs
        Inherits EventArgs
    End Class

    Public Class PrintCompleteEventArgs
        Inherits EventArgs
    End Class

    Public Class PrintOperationEventArgs
        Inherits EventArgs
    End Class

    Public Class PrintRequestEventArgs
        Inherits EventArgs
    End Class

    Public Class WebSelectionEventArgs
        Inherits EventArgs
    End Class

    Public Class DownloadEventArgs
        Inherits EventArgs
        Public Sub New(url As Uri, suggestedFileName As String, mimeType As String)
            Me.Url = url
            Me.SuggestedFileName = suggestedFileName
            Me.MimeType = mimeType
        End Sub
        Public ReadOnly Property Url As Uri
        Public ReadOnly Property SuggestedFileName As String
        Public ReadOnly Property MimeType As String
    End Class

    Public Class DownloadBeginEventArgs
        Inherits EventArgs
        Public Sub New(info As DownloadItem)
            Me.Info = info
        End Sub
        Public ReadOnly Property Info As DownloadItem
    End Class

    Public Class DownloadCompleteEventArgs
        Inherits EventArgs
        Public Property SavedPath As String
    End Class

End Namespace
