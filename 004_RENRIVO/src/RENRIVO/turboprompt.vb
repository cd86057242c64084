Namespace RENRIVO
''' <summary>
''' Opened by the turbo button of a tab: shows whether My.Settings.turbomode is on and switches
''' it. A tab reads the setting when it loads.
''' </summary>
Public Class turboprompt

    ''' <summary>
    ''' The default instance is hidden, not disposed, when the dialog closes, so the texts are
    ''' refreshed each time it is shown.
    ''' </summary>
    Private Sub turboprompt_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            If My.Settings.turbomode = True Then
                LabelX3.Text = "Turbo Mode is currently on."
                ButtonX1.Text = "Turn &Off"
            Else
                LabelX3.Text = "Turbo Mode is currently off."
                ButtonX1.Text = "Turn &On"
            End If
        End If
    End Sub

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        My.Settings.turbomode = Not My.Settings.turbomode
        My.Settings.Save()
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
End Namespace
