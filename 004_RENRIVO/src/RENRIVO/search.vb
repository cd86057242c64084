Namespace RENRIVO
''' <summary>
''' Find on page. Yes means search: the caller runs window.find with searchtext.Text, and
''' CheckBoxX1 is the case-sensitive flag.
''' </summary>
Public Class search

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        Me.DialogResult = Windows.Forms.DialogResult.Yes
        Me.Close()
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
End Namespace
