Namespace RENRIVO
''' <summary>
''' Certificate error warning: the caller fills errorname, ignorable and TextBox1 (the address);
''' Yes (ButtonX1) goes on to the site, No (ButtonX2) goes back.
''' </summary>
Public Class security

    Private Sub security_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' An error the engine reports as not overridable can't be ignored.
        ButtonX1.Enabled = (ignorable.Text <> "False")
    End Sub
End Class
End Namespace
