Namespace RENRIVO
''' <summary>
''' The welcome window, main form on the first start (My.Settings.firststart). Getting started
''' clears firststart and opens the browser the way MyApplication does on a start without
''' arguments: stp.start() opens form1 with a tab, and stp, the hidden engine host, is shown so
''' that it runs as it does when it is the main form.
''' </summary>
Public Class newstartup

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        My.Settings.firststart = False
        My.Settings.Save()
        stp.start()
        stp.Show()
        Me.Close()
    End Sub
End Class
End Namespace
