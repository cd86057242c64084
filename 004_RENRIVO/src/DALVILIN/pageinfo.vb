' Dialog form whose OK and Cancel buttons each set the matching DialogResult, then close it; its
' Load handler does nothing.
Namespace DALVILIN
Public Class pageinfo

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' A caller using ShowDialog reads this value to learn which button closed the form.
        DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub pageinfo_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

    End Sub

End Class
End Namespace
