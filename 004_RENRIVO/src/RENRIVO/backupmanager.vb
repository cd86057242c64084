' A launcher window that passes control to a save window or an open window and then closes itself.
' While it is open it minimizes form1 and remembers form1's earlier window state. On closing it
' restores that state, unless form1 is open and the close is a hand-off to one of the other two
' windows.
Imports DORRODEX_WEBLINK_BASE_DLL

Namespace RENRIVO
Public Class backupmanager
    Dim resx As New Resourcemanager
    ''' <summary>
    ''' Holds form1's WindowState as its enum integer (Normal 0, Minimized 1, Maximized 2), so
    ''' closing can restore it.
    ''' </summary>
    Friend windowsstate As Integer
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The target window is shown before Me.Close, so FormClosing finds it open and leaves
        ' form1 minimized.
        backupmanagersaver.Show()
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        backupmanageropener.Show()
        Me.Close()
    End Sub

    Private Sub backupmanager_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Windows.Forms.Application.OpenForms.OfType(Of Form).Contains(form1) And Windows.Forms.Application.OpenForms.OfType(Of Form).Contains(backupmanagersaver) Then
            Exit Sub
        End If
        If Windows.Forms.Application.OpenForms.OfType(Of Form).Contains(form1) And Windows.Forms.Application.OpenForms.OfType(Of Form).Contains(backupmanageropener) Then
            Exit Sub
        End If
        ' Any value other than 0 or 1 falls through to Maximized.
        If windowsstate = 0 Then
            form1.WindowState = FormWindowState.Normal
        ElseIf windowsstate = 1 Then
            form1.WindowState = FormWindowState.Minimized
        Else
            form1.WindowState = FormWindowState.Maximized
        End If
    End Sub

    Private Sub backupmanager_Load(sender As Object, e As EventArgs) Handles Me.Load
        PictureBox1.Image = resx.returnapplogo()

        ' The state is captured only when form1 is open; otherwise the field stays 0, which
        ' closing treats as Normal.
        If Windows.Forms.Application.OpenForms.OfType(Of Form).Contains(form1) Then
            windowsstate = form1.WindowState
            form1.WindowState = FormWindowState.Minimized
        End If

    End Sub
End Class
End Namespace
