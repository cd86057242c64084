' Runs an about window that shows component descriptions and checks for updates. A check shrinks
' the form to the update panel and starts BackgroundWorker1, which fetches the published version
' string. Its completion handler compares that string with the running version and then reports up
' to date, warns about a newer local build, or starts BackgroundWorker2 to fetch the download
' address. The update button hands that address to a new downloaditem placed in downloadmanager.
' The form height, the two panels and the shared downloadedversion and downloadurl fields carry
' state between these steps.
Namespace DALVILIN
Public Class about
    Friend downloadurl As String


    ''' <summary>
    ''' Both workers share one WebClient; they never overlap because BackgroundWorker2 is started
    ''' only from BackgroundWorker1's completion path.
    ''' </summary>
    Dim webstringer As New Net.WebClient
    ''' <summary>
    ''' BackgroundWorker1 overwrites this before updatesoftware reads it; an empty string marks a
    ''' failed fetch.
    ''' </summary>
    Dim downloadedversion As String = 0
    Dim currentversion As String = Application.ProductVersion
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Try
            downloadedversion = webstringer.DownloadString("http://updates.example/weblink/updater/updateversion.txt")
        Catch ex As Exception
            ' Clearing the value sends updatesoftware to its empty branch, which restores the info
            ' panel.
            downloadedversion = ""
            MsgBox(ex.Message, MsgBoxStyle.Critical, "DORRODEX Weblink Updator Service")
        End Try

    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' Indexes 0 to 10 each map to one setting string; with no selection (-1) or a higher index
        ' the text stays as it was.
        If ListBox1.SelectedIndex = 0 Then
            RichTextBox1.Text = My.Settings.aboutweblinkcore
        ElseIf ListBox1.SelectedIndex = 1 Then
            RichTextBox1.Text = My.Settings.softwareenginerapid8about
        ElseIf ListBox1.SelectedIndex = 2 Then
            RichTextBox1.Text = My.Settings.appstoreabout
        ElseIf ListBox1.SelectedIndex = 3 Then
            RichTextBox1.Text = My.Settings.notificationmanagerabout
        ElseIf ListBox1.SelectedIndex = 4 Then
            RichTextBox1.Text = My.Settings.datasyncabout
        ElseIf ListBox1.SelectedIndex = 5 Then
            RichTextBox1.Text = My.Settings.downloaderabout
        ElseIf ListBox1.SelectedIndex = 6 Then
            RichTextBox1.Text = My.Settings.browserstringabout
        ElseIf ListBox1.SelectedIndex = 7 Then
            RichTextBox1.Text = My.Settings.yrcprotocolabout
        ElseIf ListBox1.SelectedIndex = 8 Then
            RichTextBox1.Text = My.Settings.netabout
        ElseIf ListBox1.SelectedIndex = 9 Then
            RichTextBox1.Text = My.Settings.windowsaeroabout
        ElseIf ListBox1.SelectedIndex = 10 Then
            RichTextBox1.Text = My.Settings.awesomiumabout
        End If
    End Sub
    Private Sub equal()
        LabelX1.Text = "Your Version is up to date!"
        Button3.Show()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Close()
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub checkcomplete()
        LabelX1.Text = "Your Weblink is upto date with version 1.0"
        ControlBox = True
        CircularProgress1.IsRunning = False
        ' Grows in steps of 5 until past 300; from the 295 left by showupdatepanel it stops at
        ' 305.
        While Height <= 300
            Height = Height + 5
        End While

        Button3.Show()
    End Sub

    Private Sub about_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = "DORRODEX Weblink Web Browser Application" & vbNewLine & "Version " & Application.ProductVersion & " (RC1)" & vbNewLine & "Initial Release Date: 16 December 2012" & vbNewLine & "Software Engine : Rapid 8"
        Height = 545
        updatepanel.Hide()
    End Sub
    Private Sub check()
        showupdatepanel()
        CircularProgress1.IsRunning = True
        ' The spinner keeps running until RunWorkerCompleted stops it on the UI thread.
        BackgroundWorker1.RunWorkerAsync()

    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        check()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        checkcomplete()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        updatepanel.Hide()
        showinfopanel()
        ' Disabling the check button stops a second check from starting once the form is back on
        ' the info panel.
        Button2.Enabled = False
    End Sub
    Private Sub showinfopanel()
        ' Adds 15 per pass until the height exceeds 540; from 295 that ends at 550.
        While Height <= 540
            Height = Height + 15
        End While
        infopanel.Show()
    End Sub
    Private Sub showupdatepanel()
        infopanel.Hide()
        ' Subtracts 10 while the height is at least 300; from the 545 set on load it ends at 295.
        While Height >= 300
            Height = Height - 10
        End While
        ControlBox = False
        updatepanel.Show()

    End Sub
    Private Sub updatesoftware()
        If downloadedversion.Length > 0 Then
            If currentversion = downloadedversion Then
                equal()

            ElseIf currentversion > downloadedversion Then
                MsgBox("You are using a Beta Version of the new upcoming release. Updates do not apply to this type of application!", MsgBoxStyle.Information, "DORRODEX Weblink")
                showinfopanel()
            ElseIf currentversion < downloadedversion Then
                updateavailable()

            End If
        Else
            showinfopanel()
        End If
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        CircularProgress1.IsRunning = False
        updatesoftware()
    End Sub
    Private Sub updateavailable()
        ' The download address is fetched in the background, and the button stays disabled and
        ' labelled working until BackgroundWorker2 completes.
        BackgroundWorker2.RunWorkerAsync()
        updatebt.Enabled = False
        LabelX1.Text = "There is an Update available to this software" + vbNewLine + "Press update to download the update!"
        updatebt.Text = "working"
        updatebt.Show()
    End Sub

    Private Sub update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles updatebt.Click
        Dim downloadur As New downloaditem
        ' downloadurl holds the text fetched by BackgroundWorker2, which must have completed for
        ' this button to be enabled.
        downloadur.initiatedownload(New Uri(downloadurl))
        downloadmanager.Panel2.Controls.Add(downloadur)
        downloadmanager.Show()
        showinfopanel()
    End Sub

    Private Sub BackgroundWorker2_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        downloadurl = webstringer.DownloadString("http://updates.example/weblink/updater/updateurl.txt")
    End Sub

    Private Sub BackgroundWorker2_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        updatebt.Text = "Update"
        updatebt.Enabled = True
        LinkLabel1.Show()
        Button4.Show()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim popup As New popup
        ' The popup loads the release notes page directly from the update server.
        popup.popupcontrol.Source = New Uri("http://updates.example/weblink/updater/updateinfo.txt")
        popup.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        showinfopanel()
        ' As with Button3, the check button is disabled so the update check cannot be restarted
        ' from this window.
        Button2.Enabled = False
    End Sub
End Class
End Namespace
