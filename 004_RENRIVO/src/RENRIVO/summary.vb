Namespace RENRIVO
Public Class summary

    Private Sub summary_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        fill(ListView1, My.Settings.historycollection)
        fill(ListView2, My.Settings.bkmcollection)
        fill(ListView3, My.Settings.downloadcollection)
    End Sub

    ''' <summary>Each entry holds its columns joined by "²²" (e.g. "title²²url²²time on date").</summary>
    Private Sub fill(ByVal list As ListView, ByVal items As System.Collections.Specialized.StringCollection)
        list.Items.Clear()
        If items Is Nothing Then Exit Sub
        For Each entry As String In items
            list.Items.Add(New ListViewItem(entry.Split(New String() {"²²"}, StringSplitOptions.None)))
        Next
    End Sub

    ''' <summary>Shown by appsettings' "Choose from Bookmarks": puts the chosen bookmark's address in its homepage box.</summary>
    Private Sub ButtonX1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX1.Click
        If ListView2.SelectedItems.Count = 0 OrElse ListView2.SelectedItems(0).SubItems.Count < 2 Then
            MsgBox("Please select a bookmark!", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        appsettings.TextBoxX1.Text = ListView2.SelectedItems(0).SubItems(1).Text
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub
End Class
End Namespace
