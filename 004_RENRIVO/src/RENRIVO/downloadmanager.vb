Namespace RENRIVO
Public Class downloadmanager
    ' True while any download in the list is running (set by the download items).
    Friend isdownloading As Boolean

    ''' <summary>Asks for a link and starts downloading it as a new item of the list.</summary>
    Protected Friend Sub linkckicl()
        Dim link As String = InputBox("Please enter the link of the file you want to download:", "New Download")
        If link.Length <= 0 Then Exit Sub
        Try
            Dim item As New downloaditem
            item.initiatedownload(New Uri(link))
            Panel2.Controls.Add(item)
            Me.Show()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
End Class
End Namespace
