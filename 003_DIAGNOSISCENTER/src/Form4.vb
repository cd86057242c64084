''' <summary>
''' Diagnostic dialog that reports whether the helper executable sits in the startup folder and how
''' many copies are running, and offers a restart that kills every running copy before launching a
''' new one.
''' </summary>
Public Class Form4

    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim found As String = "Not found"
        If IO.File.Exists(IO.Path.Combine(Application.StartupPath, "DORRODEX Weblink.exe")) Then found = "Found"
        status.Text = "DORRODEX Weblink.exe: " & found & vbNewLine & _
            "Running copies: " & System.Diagnostics.Process.GetProcessesByName("DORRODEX Weblink").Length.ToString
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Killing first means the restart leaves a single fresh instance; the lookup uses the
        ' process name without the .exe extension.
        For Each runningProcess In System.Diagnostics.Process.GetProcessesByName("DORRODEX Weblink")
            runningProcess.Kill()
        Next
        Try
            Process.Start(IO.Path.Combine(Application.StartupPath, "DORRODEX Weblink.exe"))
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "DORRODEX Self Diagnosis Service")
        End Try
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
