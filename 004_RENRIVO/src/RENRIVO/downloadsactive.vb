Namespace RENRIVO
''' <summary>
''' Asked by form1 before it closes while downloadmanager is downloading. OK closes the window and
''' leaves the downloads running in the download manager, Cancel keeps the window open, Abort lets
''' form1 exit the application, which ends the downloads.
''' </summary>
Public Class downloadsactive

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        Me.DialogResult = Windows.Forms.DialogResult.Abort
        Me.Close()
    End Sub

    Private Sub ButtonX3_Click(sender As Object, e As EventArgs) Handles ButtonX3.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
End Namespace
