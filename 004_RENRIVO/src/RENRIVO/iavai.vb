' Offers the user choices when there is no internet connection: on load it may speak a prompt
' through Form1, and its buttons either close the dialog with OK or Cancel or open Control Panel.
Namespace RENRIVO
Public Class iavai

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' The prompt is spoken only when the voicenotification setting is on, and any
            ' exception from Form1 is swallowed so the dialog still opens.
            If My.Settings.voicenotification = True Then
                Form1.selectedtext = "No Internet Connectivity!, What to do now?"
                Form1.speakasync()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        ' Setting DialogResult makes ShowDialog return OK to whatever opened this dialog.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ButtonX3_Click(sender As Object, e As EventArgs) Handles ButtonX3.Click
        Dim new_process As Process = Nothing
        Dim start_info As New ProcessStartInfo
        start_info.FileName = "control.exe"
        ' The "runas" verb with UseShellExecute asks Windows for elevation. The dialog stays open
        ' and is retitled while the user works on the network.
        start_info.Verb = "runas"
        start_info.Arguments = ""
        start_info.WindowStyle = ProcessWindowStyle.Normal
        start_info.UseShellExecute = True
        new_process = Process.Start(start_info)
        Me.Text = "Waiting for network connection!"
    End Sub
End Class
End Namespace
