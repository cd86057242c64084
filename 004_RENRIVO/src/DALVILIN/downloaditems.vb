' Tracks one file download inside a user control. A caller passes a Uri to initiatedownload, which
' points the embedded Awesomium web control at it so that the control raises its download events.
' The Download handler fills the file-name and URL labels, each progress event updates the bar and
' a size-and-speed line, and completion stores the saved path, removes the web control and runs
' complete(). The shared downloadmanager.isdownloading flag is set by progress events and cleared
' by completion or cancellation.
Imports Awesomium.Core
Imports System.IO
Imports System.IO.Path
Namespace DALVILIN
Public Class downloaditems
    ''' <summary>
    ''' Only sets the source; the label, progress and completion updates all come from the web
    ''' control's download events that follow.
    ''' </summary>
    Friend Sub initiatedownload(ByVal dest As Uri)
        '---Initialize the WebControl with the Uri requested---
        MyWebControl.Source = dest
    End Sub
    ''' <summary>
    ''' Assigned only in the DownloadComplete handler, so opening the file works only after
    ''' completion.
    ''' </summary>
    Dim path As String  'path where file is being stored
    Dim currenturi As Uri

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Process.Start(path) 'open the downloaded file with default application
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical) 'catch error
        End Try
    End Sub
    Private Sub MyWebControl_Download(ByVal sender As Object, ByVal e As Awesomium.Core.DownloadEventArgs) Handles MyWebControl.Download

        '--initialize download item and set the file name and url---
        LabelX1.Text = e.SuggestedFileName
        LabelX2.Text = e.Url.ToString
        LabelX3.Text = "Processing File"
    End Sub
    Private Sub complete()
        downloadmanager.NotifyIcon1.ShowBalloonTip(5000, "Download Complete", LabelX1.Text & " has completed downloading." & vbCrLf & "Press open button to execute file.", ToolTipIcon.Info)
        ' A CheckState of 1 is Checked, so shutdown and auto-open each run only when their box is
        ' ticked.
        If CheckBox1.CheckState = 1 Then
            Try
                Process.Start("shutdown.exe", "-s")
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
        If CheckBox2.CheckState = 1 Then
            Try
                Process.Start(path)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
        CheckBox1.Hide()
        ProgressBar1.Hide()
        ' Completion and cancellation both shrink the control by the same 27 pixels after hiding
        ' their parts.
        Me.Height -= 27
        LabelX3.Text = "Done on " & My.Computer.Clock.LocalTime.DayOfWeek.ToString & " " & My.Computer.Clock.LocalTime.Day.ToString & " at " & My.Computer.Clock.LocalTime.TimeOfDay.Hours.ToString & ":" & My.Computer.Clock.LocalTime.TimeOfDay.Minutes.ToString
        LabelX3.ForeColor = Drawing.Color.Green
        Button2.Enabled = True
        Button1.Enabled = False
    End Sub
    Private Sub MyWebControl_DownloadComplete(ByVal sender As Object, ByVal e As Awesomium.Core.DownloadCompleteEventArgs) Handles MyWebControl.DownloadComplete
        ' Cleared before the path is read and complete() runs, so the manager sees the download as
        ' finished while the balloon shows.
        downloadmanager.isdownloading = False
        path = e.SavedPath
        Me.Controls.Remove(MyWebControl)
        Call complete()
    End Sub
    ''' <summary>
    ''' Returns the progress line. The divisions give Doubles that are rounded into Integers. For
    ''' example, done = 1,572,864 bytes is 1.5 and rounds to 2, total = 3,145,728 bytes gives 3, and
    ''' a speed of 51,200 gives 50, producing "2Mb done out of 3Mb @ 50Kbps".
    ''' </summary>
    Private Function calcspped(ByVal spped As Long, ByVal totalsize As Long, ByVal done As Long)

        Dim txt As String

        Dim donemb As Integer = done / 1048576 'convert bytes to mb (approx .9 mb=1 Mb)
        Dim totalmb As Integer = totalsize / 1048576 'convert bytes to mb (approx .9 mb=1 Mb)
        Dim speedMbps As Integer = spped / 1024 'convert bytes to kb (approx .9 kb=1 Kb)

        txt = donemb.ToString & "Mb done out of " & totalmb.ToString & "Mb @ " & speedMbps.ToString & "Kbps" 'build text with Mb done, total Mb and current speed
        Return txt
    End Function
    Private Sub MyWebControl_DownloadProgress(ByVal sender As Object, ByVal e As Awesomium.Core.DownloadProgressEventArgs) Handles MyWebControl.DownloadProgress
        downloadmanager.isdownloading = True
        LabelX3.ForeColor = Drawing.Color.DimGray
        ' Skips the bar when the total size is unknown (zero or less), which avoids dividing by
        ' zero, and keeps the value at 100 or below. For example, 512 of 2048 bytes gives 25.
        If e.TotalBytes > 0 AndAlso e.ReceivedBytes <= e.TotalBytes Then
            ProgressBar1.Value = ((e.ReceivedBytes / e.TotalBytes) * 100) 'report percentage
        End If
        ' Runs even when the size is unknown, so the text can still show the speed.
        LabelX3.Text = calcspped(e.CurrentSpeed, e.TotalBytes, e.ReceivedBytes) 'report calculations
    End Sub
    Private Sub downloaditems_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Dock = DockStyle.Top
        '--Reset the display---
        ProgressBar1.Value = 0
        LabelX1.Text = ""
        LabelX2.Text = ""
        LabelX3.Text = ""
    End Sub
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' Only hides the control; an active download keeps running.
        Me.Hide()
    End Sub

    Private Sub LabelX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX2.Click
        Clipboard.SetText(LabelX2.Text)
        MsgBox("Link has been copied!", MsgBoxStyle.Information)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim dialogresult As Integer = MsgBox("Are you sure you want to cancel this download. You may have to start from the beginning next time?", MsgBoxStyle.YesNo, "DORRODEX Weblink")
        ' A result of 6 means Yes; any other answer leaves the download running.
        If dialogresult = 6 Then
            downloadmanager.isdownloading = False
            MyWebControl.Stop()
            Me.Controls.Remove(MyWebControl)
            Me.Height -= 27
            ProgressBar1.Hide()
            LabelX3.Text = "Download aborted by User on " & My.Computer.Clock.LocalTime.DayOfWeek.ToString & " " & My.Computer.Clock.LocalTime.Day.ToString & " at " & My.Computer.Clock.LocalTime.TimeOfDay.Hours.ToString & ":" & My.Computer.Clock.LocalTime.TimeOfDay.Minutes.ToString
            LabelX3.ForeColor = Drawing.Color.Red
        End If
    End Sub

End Class
End Namespace
