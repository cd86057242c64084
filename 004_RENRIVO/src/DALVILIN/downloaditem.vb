' Shows one file download as a panel docked to the top of its parent. initiatedownload asks the
' user for a folder, queues the single URL on a FileDownloader and starts it; the downloader's
' events then drive the labels, progress bar and buttons. Cancel, failure and success each set
' downloadmanager.isdownloading to False and shrink the panel by 27 pixels, while each progress
' tick sets the flag back to True. Button4 restarts the still-queued file at full height, Button3
' toggles pause and resume, and Button2 opens the saved file by joining LocalDirectory and the
' current file name.
Imports DALVILIN.Bn.Classes.FileDownloader
Namespace RENRIVO
Public Class downloaditem
    ''' <summary>
    ''' WithEvents is what lets the Handles clauses below bind to this downloader's events.
    ''' </summary>
    Private WithEvents downloader As New DALVILIN.Bn.Classes.FileDownloader(False)
    Dim path As String
    Dim currenturi As Uri
    ''' <summary>
    ''' New Uri throws on a malformed string before initiatedownload's Try is reached, so that error
    ''' goes to the caller.
    ''' </summary>
    Friend Sub updatesoftw(ByVal url As String)
        initiatedownload(New Uri(url))
    End Sub
Friend Sub initiatedownload(ByVal dest As Uri)
    Try
        currenturi = dest
        ''get the location of the folder
        Dim dlg As New FolderBrowserDialog
        With Me.downloader
            ' If the user cancels the folder dialog, the downloader is left untouched and nothing
            ' starts.
            If dlg.ShowDialog() = DialogResult.OK Then
                ' Clearing first keeps the queue to this one URL, so CurrentFile in the event
                ' handlers refers to it.
                .Files.Clear()
                .LocalDirectory = dlg.SelectedPath
                .Files.Add(New DALVILIN.Bn.Classes.FileDownloader.FileInfo(dest.ToString))
                .Start()
            End If
        End With
    Catch ex As Exception
        ' Errors from the dialog, the queue or Start are shown to the user rather than passed on.
        MsgBox(ex.Message, MsgBoxStyle.Critical)
    End Try
End Sub
Private Sub downloader_Canceled(ByVal sender As Object, ByVal e As EventArgs) Handles downloader.Canceled
    downloadmanager.isdownloading = False
    ' Each ending shrinks the panel by 27 pixels, and Button4 sets the height back to 159.
    Me.Height -= 27
    Me.ProgressBar1.Hide()
    ' Minutes are not zero-padded, so 9:07 on a Tuesday the 5th reads "Tuesday 5 at 9:7".
    Me.LabelX3.Text = "Download aborted by User on " + My.Computer.Clock.LocalTime.DayOfWeek.ToString + " " + My.Computer.Clock.LocalTime.Day.ToString + " at " + My.Computer.Clock.LocalTime.TimeOfDay.Hours.ToString + ":" + My.Computer.Clock.LocalTime.TimeOfDay.Minutes.ToString
    Me.LabelX3.ForeColor = Color.Red
End Sub
Private Sub downloader_FileDownloadAttempting(ByVal sender As Object, ByVal e As EventArgs) Handles downloader.FileDownloadAttempting
    LabelX1.Text = downloader.CurrentFile.Name
    LabelX2.Text = downloader.CurrentFile.Path
End Sub
Private Sub downloader_FileDownloadFailed(ByVal sender As Object, ByVal e As Exception) Handles downloader.FileDownloadFailed
    downloadmanager.isdownloading = False
    Me.Height -= 27
    Me.LabelX3.Text = "Download failed on " + My.Computer.Clock.LocalTime.DayOfWeek.ToString + " " + My.Computer.Clock.LocalTime.Day.ToString + " at " + My.Computer.Clock.LocalTime.TimeOfDay.Hours.ToString + ":" + My.Computer.Clock.LocalTime.TimeOfDay.Minutes.ToString
    Me.LabelX3.ForeColor = Color.Red
    ' After a failure, Button4 is the only one of the four buttons left visible, which lets the
    ' user retry.
    Me.Button2.Hide()
    Me.Button3.Hide()
    Me.Button4.Show()
    Me.Button1.Hide()
End Sub
Private Sub downloader_FileDownloadSucceeded(ByVal sender As Object, ByVal e As EventArgs) Handles downloader.FileDownloadSucceeded
    downloadmanager.isdownloading = False
    ' Hiding the check boxes keeps their CheckState, so the checks further down still read the
    ' user's choice.
    CheckBox1.Hide()
    CheckBox2.Hide()
    Me.LabelX3.Text = "Done on " + My.Computer.Clock.LocalTime.DayOfWeek.ToString + " " + My.Computer.Clock.LocalTime.Day.ToString + " at " + My.Computer.Clock.LocalTime.TimeOfDay.Hours.ToString + ":" + My.Computer.Clock.LocalTime.TimeOfDay.Minutes.ToString
    Me.LabelX3.ForeColor = Color.Green
    Me.Height -= 27
    Me.ProgressBar1.Hide()
    ' The balloon tip is shown for 5000 milliseconds.
    downloadmanager.NotifyIcon1.ShowBalloonTip(5000, "Download Complete", downloader.CurrentFile.Name + " has completed downloading." + vbNewLine + "Press open button to execute the file.", ToolTipIcon.Info)
    Me.ProgressBar1.Hide()
    Me.Button2.Enabled = True
    Me.Button3.Hide()
    Me.Button1.Enabled = False
    If CheckBox1.CheckState = CheckState.Checked Then
        Try
            ' With CheckBox1 ticked, shutdown.exe is run with -s once the download succeeds.
            System.Diagnostics.Process.Start("shutdown.exe", "-s")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    Else

    End If
    If Me.CheckBox2.CheckState = CheckState.Checked Then
        Try
            ' With CheckBox2 ticked, the saved file is opened through the shell, using the same
            ' path that Button2 builds.
            System.Diagnostics.Process.Start(downloader.LocalDirectory + "\" + downloader.CurrentFile.Name)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    Else

    End If
End Sub
Private Sub downloader_Paused(ByVal sender As Object, ByVal e As EventArgs) Handles downloader.Paused
    Me.Button3.Text = "&Resume"
End Sub
Private Sub downloader_ProgressChanged(ByVal sender As Object, ByVal e As EventArgs) Handles downloader.ProgressChanged
    ' The flag is set on every progress tick, so it stays True while data is arriving.
    downloadmanager.isdownloading = True
    Me.LabelX3.ForeColor = Color.DimGray
    ' From here on, any error skips its statement; for example, a percentage outside the bar's
    ' range leaves the bar as it was while the text still updates.
    On Error Resume Next
    Me.ProgressBar1.Value = downloader.CurrentFilePercentage
    ' Builds text of the form "Downloaded A of B (P%) - S/s", formatting each size with two
    ' decimals.
    LabelX3.Text = String.Format("Downloaded {0} of {1} ({2}%)", _
       FormatSizeBinary(downloader.CurrentFileProgress, 2), _
       FormatSizeBinary(downloader.CurrentFileSize, 2), _
       downloader.CurrentFilePercentage) & _
       String.Format(" - {0}/s", _
       FormatSizeBinary(downloader.DownloadSpeed, 2))
End Sub
Private Sub downloader_Resumed(ByVal sender As Object, ByVal e As EventArgs) Handles downloader.Resumed
    Me.Button3.Text = "&Pause"
End Sub
Private Sub downloader_Started(ByVal sender As Object, ByVal e As EventArgs) Handles downloader.Started
    Me.ProgressBar1.Show()
    Me.Button3.Enabled = True
End Sub
Private Sub downloader_StateChanged(ByVal sender As Object, ByVal e As EventArgs) Handles downloader.StateChanged
End Sub
Private Sub downloadprovidor_Download(ByVal sender As Object, ByVal e As Awesomium.Core.DownloadEventArgs)
    LabelX1.Text = e.SuggestedFileName
    LabelX3.Text = e.Url.ToString
End Sub
Private Sub downloadprovidor_DownloadComplete(ByVal sender As Object, ByVal e As Awesomium.Core.DownloadCompleteEventArgs)
    path = e.SavedPath
    If ProgressBar1.Value = ProgressBar1.Maximum Then
        If Me.CheckBox1.CheckState = CheckState.Checked Then
            Process.Start("shutdown.exe")
        Else

        End If
        downloadmanager.NotifyIcon1.ShowBalloonTip(5000, "Download Complete", "The file named " + LabelX1.Text + " has completed downloading.", ToolTipIcon.Info)
        Button2.Enabled = True
        Button1.Enabled = False
        LabelX2.Text = "Done"
    End If
End Sub
Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
    Dim y As Integer = MsgBox("Are you sure you want to cancel this download. You may have to start from the beginning next time?", MsgBoxStyle.YesNo, "DORRODEX Weblink")
    ' 6 is the value MsgBox returns for Yes; any other answer leaves the download running.
    If y = 6 Then
        ' After stopping, only Button4 remains visible, so the user can restart the download.
        Me.downloader.Stop()
        Me.Button2.Hide()
        Me.Button3.Hide()
        Me.Button4.Show()
        Me.Button1.Hide()
    Else

    End If
End Sub
Private Sub downloaditem_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
    Me.Dock = DockStyle.Top
    LabelX1.Text = ""
    LabelX2.Text = ""
    LabelX3.Text = ""
    ProgressBar1.Value = 0
End Sub

Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
    Try
        System.Diagnostics.Process.Start(downloader.LocalDirectory + "\" + downloader.CurrentFile.Name)
    Catch ex As Exception
        MsgBox(ex.Message, MsgBoxStyle.Critical, "DORRODEX Weblink")
    End Try
End Sub

Private Sub PictureBox2_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox2.Click
    ' Disposing the control removes the whole panel from its parent.
    Me.Dispose()
End Sub

Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
    ' The Paused and Resumed handlers update Button3's caption to match.
    If downloader.IsPaused Then
        downloader.Resume()
    Else
        downloader.Pause()
    End If
End Sub
Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
    ' 159 is the full height that the ending handlers reduce by 27; Start reuses the file queued
    ' by initiatedownload.
    Me.Height = 159
    Me.ProgressBar1.Show()
    downloader.Start()
    Me.Button2.Show()
    Me.Button3.Show()
    Me.Button4.Hide()
    Me.Button1.Show()
End Sub
Private Sub LabelX2_Click(sender As System.Object, e As System.EventArgs) Handles LabelX2.Click
    ' LabelX2 holds the path of the current file, which downloader_FileDownloadAttempting copied
    ' from CurrentFile.
    Clipboard.SetText(Me.LabelX2.Text)
    MsgBox("Link copied!", MsgBoxStyle.Information)
End Sub
End Class
End Namespace
