Namespace RENRIVO
''' <summary>Manual proxy: host in TextBoxX1, port in IntegerInput1; OK keeps them.</summary>
Public Class proxysettings

    Private Sub proxysettings_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The caller saves the proxy as "host:port"; show the saved one.
        Dim saved As String = My.Settings.proxyurl
        Dim colon As Integer = If(saved Is Nothing, -1, saved.LastIndexOf(":"))
        If colon > 0 AndAlso IsNumeric(saved.Substring(colon + 1)) Then
            TextBoxX1.Text = saved.Substring(0, colon)
            IntegerInput1.Value = CInt(saved.Substring(colon + 1))
        End If
    End Sub
End Class
End Namespace
