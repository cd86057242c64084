Namespace RENRIVO
''' <summary>
''' Asked by pfound before a page caught by the parental control is shown. OK only when the typed
''' text equals the stored bypass password (decrypted as siteblocker does), or when no password
''' is stored; a wrong password gives Cancel.
''' </summary>
Public Class byepasspc
    Dim dec As New DORRODEX_ENCY_SYSTEM.Crypto

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        Dim typed As String = TextBoxX1.Text
        TextBoxX1.Text = ""
        If My.Settings.parntalcontrolbyepasspass = "" OrElse typed = dec.DecryptStringFromBase64String(My.Settings.parntalcontrolbyepasspass, "YRCG", dec.gkey(ospfcpanel.paskey)) Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Else
            MsgBox("The password is incorrect!", MsgBoxStyle.Critical)
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End If
        Me.Close()
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        TextBoxX1.Text = ""
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
End Namespace
