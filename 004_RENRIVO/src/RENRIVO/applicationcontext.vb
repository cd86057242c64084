' Form that ends the application when it is closed unless other forms stay open; its title and
' load handlers are empty.
Namespace RENRIVO
Public Class applicationcontext
    Friend Sub changetitle(ByVal title As String)
    End Sub

    Private Sub applicationcontext_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' This closing form is still counted, so the application exits once at most one other form
        ' remains.
        If Application.OpenForms.Count > 2 Then
            Return
        End If
        Application.Exit()
    End Sub

    Private Sub applicationcontext_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
End Namespace
