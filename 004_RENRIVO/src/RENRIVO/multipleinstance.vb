Namespace RENRIVO
''' <summary>
''' Shown when the browser is started again with no argument. MyApplication enables Button1 when
''' the browser window form1 is open (a new tab goes into it) and Button2 when it is not (a new
''' browser window is opened).
''' </summary>
Public Class multipleinstance

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        stp.start()
        If form1.WindowState = FormWindowState.Minimized Then
            form1.WindowState = FormWindowState.Normal
        End If
        form1.Focus()
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        stp.start()
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
End Namespace
