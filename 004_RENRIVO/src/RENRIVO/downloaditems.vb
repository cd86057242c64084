' A row control that follows one Awesomium download, picked by index, on a timer. It shows
' progress, speed and time left, then switches to a finished or aborted look and disposes itself.
' Timer1_Tick drives everything. While the download runs, it fills the progress bar and builds the
' status text from clclspeed, calctime and calcspped. When the download finishes it calls
' complete, and when it is cancelled it calls canceltaskperform. The speed and time figures use
' stpwatch's elapsed time, and this class only ever stops that stopwatch.
Imports System.Threading
Imports System.IO
Namespace RENRIVO
Public Class downloaditems
    Dim path As String
    ''' <summary>
    ''' Its elapsed seconds are the divisor for average speed and the basis of the time-left
    ''' estimate. It is stopped on completion or cancel.
    ''' </summary>
    Friend stpwatch As New Stopwatch 'timer
    ''' <summary>
    ''' Index into WebCore.Downloads; every handler reaches the download through it.
    ''' </summary>
    Friend myindex As Integer
    Dim resx As New DORRODEX_WEBLINK_BASE_DLL.Resourcemanager
    Dim currenturi As Uri
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Awesomium.Core.WebCore.Downloads(Me.myindex).OpenDownloadedFileFolder()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, Nothing)

        End Try
    End Sub

    ''' <summary>
    ''' Called from Timer1_Tick once IsComplete is true. It stops the timer, turns LabelX1 into a
    ''' clickable link and shows a balloon, then carries out the shutdown and auto-open options
    ''' before collapsing the row.
    ''' </summary>
    Private Sub complete()
        Button1.BackColor = Color.WhiteSmoke
        Timer1.Enabled = False
        ToolTip1.SetToolTip(Me.LabelX1, "Click here to open the downloaded file")
        LabelX1.Cursor = Cursors.Hand
        LabelX1.ForeColor = Color.Navy
        downloadmanager.NotifyIcon1.ShowBalloonTip(5000, "Download Complete", Me.LabelX1.Text & " has completed downloading." + vbNewLine + "Press open button to execute file.", ToolTipIcon.Info)

        If (CheckBox1.CheckState = CheckState.Checked) Then


            Try
                ' shutdown.exe with -s asks Windows to shut the machine down.
                Process.Start("shutdown.exe", "-s")
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, Nothing)
            End Try
           
        End If
        If (CheckBox2.CheckState = CheckState.Checked) Then


            Try
                Awesomium.Core.WebCore.Downloads(Me.myindex).OpenDownloadedFile()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, Nothing)
            End Try
         

        End If
        CheckBox1.Hide()
        CheckBox2.Hide()
        ProgressBar1.Hide()
        ' Shrinks the row by 27 pixels after hiding the progress bar and checkboxes;
        ' canceltaskperform does the same.
        Me.Height = Me.Height - 27
        ' Minutes are not zero-padded, so 9:05 shows as 9:5.
        Me.LabelX3.Text = "Done on " & My.Computer.Clock.LocalTime.DayOfWeek.ToString() + " " + My.Computer.Clock.LocalTime.Day.ToString() & " at " & My.Computer.Clock.LocalTime.TimeOfDay.Hours.ToString() & ":" & My.Computer.Clock.LocalTime.TimeOfDay.Minutes.ToString()
        Me.LabelX3.ForeColor = Color.Green
        Button2.Enabled = True
        Button1.Enabled = False
    End Sub

    Private Function clclspeed()

        Dim curSpeedString As String


        ' Average speed since the stopwatch started, in KB/s: 5,242,880 bytes over 10 s gives
        ' 5,242,880 / (10 × 1024) = 512.
        Dim curSpeed As Double = CDbl(Awesomium.Core.WebCore.Downloads(Me.myindex).ReceivedBytes) / (stpwatch.Elapsed.TotalSeconds * 1024)


        ' At 1024 KB/s or more it switches unit: 2048 KB/s becomes "2.00 MB/s".
        If (curSpeed < 1024) Then
            curSpeedString = String.Format("{0:0.00} KB/s", curSpeed)
        Else
            curSpeedString = String.Format("{0:0.00} MB/s", curSpeed / 1024)
        End If
        Return curSpeedString
    End Function

    Private Function calctime()

        Dim esttime As String
        Dim time As TimeSpan


        ' Timer1_Tick sets ProgressBar1.Value from ReceivedBytes just before calling this, so zero
        ' here means nothing has been received yet. That also keeps the division below off zero.
        If (ProgressBar1.Value = 0) Then
            esttime = "Estimating time "
        Else
            Dim mathz As Long = Awesomium.Core.WebCore.Downloads(Me.myindex).TotalBytes - Awesomium.Core.WebCore.Downloads(Me.myindex).ReceivedBytes
            ' Remaining seconds, assuming the average rate holds: bytes left × elapsed / bytes
            ' received. With 30 MB left and 10 MB received in 20 s, that is 30 × 20 / 10 = 60 s.
            Dim mathz2 As Double = (mathz * (Me.stpwatch.Elapsed.TotalSeconds)) / Awesomium.Core.WebCore.Downloads(Me.myindex).ReceivedBytes

            time = TimeSpan.FromSeconds(mathz2)


            ' Timer1_Tick overwrites LabelX3 with calcspped's result right after this returns.
            Me.LabelX3.Text = String.Format(" {0}:{1}:{2}", time.Hours, time.Minutes, time.Seconds)
            Dim min = mathz2
            ' Picks the format by total seconds: 3,725 s is past an hour, so it reads " 1 hours 2
            ' min 5 sec".
            Select Case min
                Case Is < 60
                    esttime = String.Format(" {0} sec", time.Seconds)
                Case Is < 60 * 60
                    esttime = String.Format(" {0} min {1} sec", time.Minutes, time.Seconds)
                Case Is < 60 * 60 * 24
                    esttime = String.Format(" {0} hours {1} min {2} sec", time.Hours, time.Minutes, time.Seconds)
                Case Else
                    esttime = String.Format(" {0} days {1} hours {2} min {3} sec", time.Days, time.Hours, time.Minutes, time.Seconds)
            End Select
        End If
        Return esttime
    End Function

    ''' <summary>
    ''' Converts bytes to megabytes by dividing by 1024², rounds to two places and joins them with
    ''' the speed and time strings. For example, 5,242,880 of 20,971,520 bytes gives "5 Mb done out
    ''' of 20 Mb at …".
    ''' </summary>
    Private Function calcspped(ByVal spped As String, ByVal timeleft As String, ByVal totalsize As Long, ByVal done As Long)
        Dim kk As Single = done / 1024 ^ 2
        Dim tt As Single = totalsize / 1024 ^ 2
        Dim speedmetric As String = ((Math.Round(kk, 2).ToString + " Mb done out of " + Math.Round(tt, 2).ToString + " Mb at " + spped.ToString) + " -" + timeleft.ToString) + " left"


        Return speedmetric

    End Function


    Private Sub downloaditems_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Docking to the top stacks successive rows in their container.
        Me.Dock = DockStyle.Top
    End Sub


    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


        Me.Hide()
    End Sub

    Private Sub LabelX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX2.Click
     
        Clipboard.SetText(Me.LabelX2.Text)
        MsgBox("Link has been copied!", MsgBoxStyle.Information, Nothing)

    End Sub

    ''' <summary>
    ''' Only asks Awesomium to cancel; the row changes on the next tick, when IsCanceled is seen.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim result As Integer = MessageBox.Show("Are you sure you want to cancel this active download?", "DORRODEX Weblink", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)

        If (result = DialogResult.Yes) Then
            Awesomium.Core.WebCore.Downloads(Me.myindex).Cancel()

        End If


    End Sub
    Private Sub canceltaskperform()
        Me.Height = Me.Height - 27
        CheckBox1.Hide()
        CheckBox2.Hide()
        ProgressBar1.Hide()
        Me.LabelX3.Text = "Download aborted by User on " & My.Computer.Clock.LocalTime.DayOfWeek.ToString() + " " + My.Computer.Clock.LocalTime.Day.ToString() & " at " & My.Computer.Clock.LocalTime.TimeOfDay.Hours.ToString() & ":" & My.Computer.Clock.LocalTime.TimeOfDay.Minutes.ToString()
        Me.LabelX3.ForeColor = Color.Red


    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Checks completion first, then cancellation; any other state counts as still downloading.
        If (Awesomium.Core.WebCore.Downloads(Me.myindex).IsComplete = True) Then


            downloadmanager.isdownloading = False
            stpwatch.Stop()
            complete()
            Try
                If My.Settings.voicenotification = True Then


                    form1.selectedtext = "The file has completed downloading!, Switch to Summary for more information!"
                    form1.speakasync()
                End If
            Catch ex As Exception

            End Try

            ' The control disposes itself right after showing its final state.
            Me.Dispose()


        ElseIf Awesomium.Core.WebCore.Downloads(Me.myindex).IsCanceled = True Then
            downloadmanager.isdownloading = False
            Timer1.Enabled = False
            stpwatch.Stop()
            canceltaskperform()
            Try
                If My.Settings.voicenotification = True Then


                    form1.selectedtext = "The file download was aborted!, Switch to Summary for more information!"
                    form1.speakasync()
                End If
            Catch ex As Exception

            End Try
            ' Same pattern as the completion branch: show the aborted state, optionally speak,
            ' then dispose.
            Me.Dispose()


        Else

            downloadmanager.isdownloading = True


            ' Maximum is set before Value so the new received count stays inside the bar's range.
            ProgressBar1.Maximum = CInt(Awesomium.Core.WebCore.Downloads(Me.myindex).TotalBytes)
            ProgressBar1.Value = CInt(Awesomium.Core.WebCore.Downloads(Me.myindex).ReceivedBytes)

            ' Both helper results are computed on this tick, and the byte counts are read again
            ' here for the megabyte figures.
            LabelX3.Text = calcspped(clclspeed(), calctime(), Awesomium.Core.WebCore.Downloads(Me.myindex).TotalBytes, Awesomium.Core.WebCore.Downloads(Me.myindex).ReceivedBytes)

        End If


    End Sub

    Private Sub LabelX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX1.Click
        Try
            ' The file is opened only when Awesomium reports it can be; any error is shown in a
            ' message box.
            If (Awesomium.Core.WebCore.Downloads(Me.myindex).CanOpenDownloadedFile) Then

                Awesomium.Core.WebCore.Downloads(Me.myindex).OpenDownloadedFile()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, Nothing)

        End Try

    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    

        ' Lowers stp.downcount before the row disposes itself.
        stp.downcount -= 1
        Me.Dispose()
      
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        ' Prompts only when the box becomes checked and the file name ends in ".exe", compared
        ' case-sensitively. Answering No unchecks it, which raises this event again with Checked
        ' false, so the prompt is skipped that time.
        If Me.CheckBox2.Checked AndAlso Awesomium.Core.WebCore.Downloads(Me.myindex).FileName.EndsWith(".exe") Then

            If MessageBox.Show("The file you are currently downloading is an Windows Executable File, these type of files may contain harmful code or viruses, Are you sure you want to set auto open for this file?", "DORRODEX Weblink", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                Me.CheckBox2.CheckState = CheckState.Checked

            Else
                Me.CheckBox2.CheckState = CheckState.Unchecked
            End If

        End If
    End Sub
End Class
End Namespace
