Public Class Form5

    ''' <summary>
    ''' The cache folder to clear; set before Show.
    ''' </summary>
    Friend path As String

    Private Sub Form5_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        status.Text = "Waiting for DORRODEX Weblink to close..."
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The browser asks for this and then exits; the cache is in use until no copy runs.
        If System.Diagnostics.Process.GetProcessesByName("DORRODEX Weblink").Length = 0 Then
            Timer1.Enabled = False
            clearcache()
            Button1.Enabled = True
        End If
    End Sub

    Private Sub clearcache()
        status.Text = "Clearing the cache..."
        Try
            For Each f As String In IO.Directory.GetFiles(path)
                IO.File.Delete(f)
            Next
            For Each d As String In IO.Directory.GetDirectories(path)
                IO.Directory.Delete(d, True)
            Next
            status.Text = "The cache has been cleared."
        Catch ex As Exception
            status.Text = "The cache could not be cleared: " & ex.Message
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
