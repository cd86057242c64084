' A dialog that closes with OK from Button1, with Yes after the byepasspc dialog returns OK and
' pstring is stored in the porncl setting, or with No otherwise.
Namespace RENRIVO
Public Class pfound
    ''' <summary>
    ''' Not assigned in this class; its value is the entry added to porncl.
    ''' </summary>
    Friend pstring As String
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If byepasspc.ShowDialog = Windows.Forms.DialogResult.OK Then
            My.Settings.porncl.Add(pstring)
            ' Save persists the new entry across restarts; without it the addition lives only in
            ' memory.
            My.Settings.Save()
            Me.DialogResult = Windows.Forms.DialogResult.Yes
            Me.Close()
        Else
            Me.DialogResult = Windows.Forms.DialogResult.No
            Me.Close()
        End If

    End Sub
End Class
End Namespace
