' Stand-in written for this project: a plain replacement for the Windows shell's automation objects
' (Shell32). A folder's items offer the one verb this system has for them, "&Open", which starts
' the file with its default program; the Windows-only verbs (taskbar pinning) are not there.
Imports System.IO

Namespace Shell32

    Public Interface Shell
        Function [NameSpace](vDir As Object) As Folder
    End Interface

    Public Class ShellClass
        Implements Shell

        ''' <summary>The folder at <paramref name="vDir"/>, or Nothing when there is none.</summary>
        Public Function [NameSpace](vDir As Object) As Folder Implements Shell.NameSpace
            Dim dir As String = CStr(vDir).Replace("\"c, Path.DirectorySeparatorChar)
            Return If(Directory.Exists(dir), New Folder(dir), Nothing)
        End Function
    End Class

    Public Class Folder
        Private ReadOnly dir As String

        Friend Sub New(dir As String)
            Me.dir = dir
        End Sub

        ''' <summary>The item named <paramref name="bName"/> in this folder, or Nothing.</summary>
        Public Function ParseName(bName As String) As FolderItem
            Dim file As String = Path.Combine(dir, bName)
            Return If(IO.File.Exists(file) OrElse Directory.Exists(file), New FolderItem(file), Nothing)
        End Function
    End Class

    Public Class FolderItem
        Private ReadOnly file As String

        Friend Sub New(file As String)
            Me.file = file
        End Sub

        Public Function Verbs() As FolderItemVerbs
            Return New FolderItemVerbs(New FolderItemVerb("&Open", Sub() Process.Start(file)))
        End Function
    End Class

    Public Class FolderItemVerbs
        Private ReadOnly list As FolderItemVerb()

        Friend Sub New(ParamArray verbs As FolderItemVerb())
            list = verbs
        End Sub

        Public Function Count() As Integer
            Return list.Length
        End Function

        Public Function Item(index As Object) As FolderItemVerb
            Return list(CInt(index))
        End Function
    End Class

    Public Class FolderItemVerb
        Private ReadOnly action As Action

        Friend Sub New(name As String, action As Action)
            Me.Name = name
            Me.action = action
        End Sub

        Public ReadOnly Property Name As String

        Public Sub DoIt()
            action()
        End Sub
    End Class

End Namespace
