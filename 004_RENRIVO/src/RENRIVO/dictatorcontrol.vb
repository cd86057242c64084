Namespace RENRIVO
''' <summary>
''' Small status window shown by form1.speakasync while the selected text is read aloud, and
''' closed by form1 when the reading finishes. Pause and Resume act on form1's voice.
''' </summary>
Public Class dictatorcontrol

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        form1.voxpause()
        LabelX1.Text = "Reading paused"
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        form1.voxplay()
        LabelX1.Text = "Reading the text aloud..."
    End Sub
End Class
End Namespace
