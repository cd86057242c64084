Namespace RENRIVO
''' <summary>
''' Asked by form1 before it closes with more than one tab; form1 fills LabelX1. OK closes all
''' the tabs, Cancel keeps the window open.
''' </summary>
Public Class dialogmultiplttabs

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
