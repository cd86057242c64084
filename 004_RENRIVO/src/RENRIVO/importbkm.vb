Imports System.IO
Namespace RENRIVO
Public Class importbkm
    ' The entries read from the .yrcbkm file, each "title²²url" like My.Settings.bkmcollection.
    Dim bookmarks As New List(Of String)

    ''' <summary>
    ''' Reads the bookmark file named in TextBox1: one bookmark a line, "title²²url".
    ''' Lines without the separator are passed over.
    ''' </summary>
    Protected Friend Sub readbkm()
        bookmarks.Clear()
        ListBox1.Items.Clear()
        Button1.Enabled = False
        Try
            For Each line As String In File.ReadAllLines(TextBox1.Text)
                Dim parts() As String = line.Split(New String() {"²²"}, StringSplitOptions.None)
                If parts.Length >= 2 AndAlso parts(1).Length > 0 Then
                    bookmarks.Add(parts(0) & "²²" & parts(1))
                    ListBox1.Items.Add(parts(0) & " - " & parts(1))
                End If
            Next
            LabelX1.Text = bookmarks.Count.ToString & " bookmark(s) found in the file. Press Import to add them to your bookmarks."
            Button1.Enabled = bookmarks.Count > 0
        Catch ex As Exception
            LabelX1.Text = "The bookmark file could not be read."
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim count As Integer = 0
        For Each item As String In bookmarks
            If Not My.Settings.bkmcollection.Contains(item) Then
                My.Settings.bkmcollection.Add(item)
                count += 1
            End If
        Next
        My.Settings.Save()
        MsgBox(count.ToString & " bookmark(s) imported successfully!", MsgBoxStyle.Information)
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
End Namespace
