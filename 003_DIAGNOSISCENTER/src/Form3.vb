Public Class Form3

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The browser opens a bare url given as its argument.
        Try
            Process.Start(IO.Path.Combine(Application.StartupPath, "DORRODEX Weblink.exe"), url.Text)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "DORRODEX Self Diagnosis Service")
        End Try
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
