Namespace RENRIVO
''' <summary>
''' Shown when a page matches an entry of My.Settings.blockedsites. The caller goes back either
''' way; OK only goes back, Cancel also opens the site blocker to manage the list.
''' </summary>
Public Class siteblockedwarning

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
End Namespace
