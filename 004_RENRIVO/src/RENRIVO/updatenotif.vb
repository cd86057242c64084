Namespace RENRIVO
''' <summary>
''' New-version notice filled by stp.check: Label1 the current version, Label2 the available one,
''' downurl the address read from the update server. Download opens that address.
''' </summary>
Public Class updatenotif
    Friend downurl As String

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Process.Start(downurl.Trim())
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
End Namespace
