Public Class Form2

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        status.Text = "Waiting for DORRODEX Weblink to close..."
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The browser starts this window and then exits; it is started again once no copy runs.
        If System.Diagnostics.Process.GetProcessesByName("DORRODEX Weblink").Length = 0 Then
            Timer1.Enabled = False
            status.Text = "Starting DORRODEX Weblink..."
            Try
                Process.Start(IO.Path.Combine(Application.StartupPath, "DORRODEX Weblink.exe"))
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "DORRODEX Self Diagnosis Service")
            End Try
            Me.Close()
        End If
    End Sub
End Class
