' Event handlers for a browser tab that wraps an Awesomium web control in a DotNetBar toolbar with
' an address combo box. Title changes drive most of the work: unless turbo mode is on, each new
' title is logged to the saved history, the address is checked against the blocked-site list, and
' the title words are scored against the parental-control word lists before the tab caption is
' set. Two timers poll the control. One mirrors loading state and the address into the toolbar;
' the other launches reweb.exe and exits once the web core stops running. The shared windowsstate
' field carries the window state across fullscreen toggles and the popup window, and bookmarks are
' kept in settings as title and address joined by ²².
Imports DORRODEX_WEBLINK_BASE_DLL
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Namespace RENRIVO
Partial Public Class appinterface
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Shows the address under the pointer in the status label while the control reports a target
    ''' URL, and hides the label when it reports none. Any exception raised while reading the URL is
    ''' swallowed, which leaves the label as it was.
    ''' </summary>
    Private Sub MyWebControl_TargetURLChanged(ByVal sender As Object, ByVal e As Awesomium.Core.UrlEventArgs) Handles MyWebControl.TargetURLChanged
        If MyWebControl.HasTargetURL = True Then
            Try
                If e.Url.IsAbsoluteUri = True Then
                    targeturlandprocessingshower.Text = "Link: " & e.Url.ToString() & " "
                    targeturlandprocessingshower.Show()
                ElseIf e.Url.IsFile = True Then
                    targeturlandprocessingshower.Text = "File: " & e.Url.ToString() & " "
                    targeturlandprocessingshower.Show()
                ElseIf e.Url.IsUnc = True Then
                    targeturlandprocessingshower.Text = "UNC: " & e.Url.ToString() & " "
                    targeturlandprocessingshower.Show()
                End If

            Catch ex As Exception
            End Try

        Else
            targeturlandprocessingshower.Hide()
        End If

    End Sub
    ''' <summary>
    ''' Runs on every title change and does the per-page bookkeeping. With turbo mode off it records
    ''' history, checks blocked sites and parental control, then sets the tab caption; with turbo
    ''' mode on it only records history and sets the caption. The dialogs run inside this handler,
    ''' so the navigation they start (GoBack, GoToHome, Reload) can raise later title changes that
    ''' run this handler again.
    ''' </summary>
    Private Sub MyWebControl_TitleChanged(ByVal sender As Object, ByVal e As Awesomium.Core.TitleChangedEventArgs) Handles MyWebControl.TitleChanged
        If My.Settings.turbomode = False Then
            ' pfound receives the title, address and local time joined by ²² before any check
            ' runs, so the dialog has the page details even for data: pages, which are kept out of
            ' history.
            pfound.pstring = e.Title + "²²" + MyWebControl.Source.ToString + "²²" + My.Computer.Clock.LocalTime.ToShortTimeString + " on " + My.Computer.Clock.LocalTime.ToShortDateString
            ' data: pages, such as the certificate error HTML loaded through LoadHTML, are not
            ' recorded. Every other page is appended to both the plain address list and the
            ' detailed title²²address²²time on date list, and the settings are saved at once.
            If MyWebControl.Source.ToString.StartsWith("data:") = True Then
            Else
                My.Settings.History.Add(MyWebControl.Source.ToString)
                My.Settings.historycollection.Add(MyWebControl.Title + "²²" + MyWebControl.Source.ToString + "²²" + My.Computer.Clock.LocalTime.ToShortTimeString + " on " + My.Computer.Clock.LocalTime.ToShortDateString)
                My.Settings.Save()
            End If
            'scan for undesired sites
            For Each currentstringx As String In My.Settings.blockedsites
                ' Each blocked entry is matched as a substring of the full address. Every matching
                ' entry stops loading, shows the warning and goes back, and the loop keeps going,
                ' so an address matching two entries shows the warning twice. The page goes back
                ' whatever the answer; any answer other than OK also opens the site blocker.
                If MyWebControl.Source.ToString.Contains(currentstringx) Then
                    MyWebControl.Stop()
                    If siteblockedwarning.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        MyWebControl.GoBack()
                    Else
                        MyWebControl.GoBack()
                        siteblocker.ShowDialog()
                    End If
                End If
            Next
            ' Level L does no checking and M uses the moderate word lists; S and any other stored
            ' level use the strict lists.
            If My.Settings.parentalcontrolstatus = True Then
                If My.Settings.parentalcontrollevel = "L" Then

                ElseIf My.Settings.parentalcontrollevel = "M" Then
                    'Moderate level protection using porndb default
                    Dim results As String
                    Dim counter As String
                    results = e.Title
                    counter = 0
                    ' The title is split on single spaces and each word is looked up whole in the
                    ' two moderate lists. A word found in the first list is not counted again for
                    ' the second. For example, the title a b c with b and c listed gives a counter
                    ' of 2.
                    For Each horo As String In results.Split(New Char() {" "c})
                        If My.Settings.porndbmoderatebigchars.Contains(horo) Then
                            counter = counter + 1
                        ElseIf My.Settings.porndbmoderatesmall.Contains(horo) Then
                            counter = counter + 1
                        End If
                    Next
                    ' Any match stops loading and shows pfound. Above five matches the bar is
                    ' shown full, and the label is counter divided by five as a percentage, so
                    ' seven matches read 140 %. From one to five matches the bar's maximum is
                    ' five, so three matches fill three fifths and read 60 %.
                    If CDbl(counter) > 0 Then
                        If CDbl(counter) > 5 Then
                            MyWebControl.Stop()
                            pfound.ProgressBarX1.Maximum = 100
                            pfound.ProgressBarX1.Value = 100
                            pfound.Label3.Text = (CDbl(counter) / 5 * 100).ToString & " %"
                            ' OK and No both send the tab to the home page and Yes reloads the
                            ' page. Any other result leaves the page stopped where it is.
                            If pfound.ShowDialog() = Windows.Forms.DialogResult.OK Then
                                MyWebControl.GoToHome()
                            ElseIf pfound.DialogResult = Windows.Forms.DialogResult.No Then
                                MyWebControl.GoToHome()
                            ElseIf pfound.DialogResult = Windows.Forms.DialogResult.Yes Then
                                MyWebControl.Reload(True)
                            End If
                        Else
                            MyWebControl.Stop()
                            pfound.ProgressBarX1.Maximum = 5
                            pfound.ProgressBarX1.Value = counter
                            pfound.Label3.Text = (CDbl(counter) / 5 * 100).ToString & " %"
                            If pfound.ShowDialog() = Windows.Forms.DialogResult.OK Then
                                MyWebControl.GoToHome()
                            ElseIf pfound.DialogResult = Windows.Forms.DialogResult.No Then
                                MyWebControl.GoToHome()
                            ElseIf pfound.DialogResult = Windows.Forms.DialogResult.Yes Then
                                MyWebControl.Reload(True)
                            End If
                        End If
                    End If
                ElseIf My.Settings.parentalcontrollevel = "S" Then
                    'strict level protection
                    Dim netresults As String
                    Dim netcounter As String
                    netresults = e.Title
                    netcounter = 0
                    ' Scores the title exactly as the moderate level does, but against the strict
                    ' lists, with the same thresholds and dialog handling.
                    For Each canaty As String In netresults.Split(New Char() {" "c})
                        If My.Settings.porndbstrictbigchars.Contains(canaty) Then
                            netcounter = netcounter + 1
                        ElseIf My.Settings.porndbstrictsmallchars.Contains(canaty) Then
                            netcounter = netcounter + 1
                        End If
                    Next
                    If CDbl(netcounter) > 0 Then
                        If CDbl(netcounter) > 5 Then
                            MyWebControl.Stop()
                            pfound.ProgressBarX1.Maximum = 100
                            pfound.ProgressBarX1.Value = 100
                            pfound.Label3.Text = (CDbl(netcounter) / 5 * 100).ToString & " %"
                            If pfound.ShowDialog() = Windows.Forms.DialogResult.OK Then
                                MyWebControl.GoToHome()
                            ElseIf pfound.DialogResult = Windows.Forms.DialogResult.No Then
                                MyWebControl.GoToHome()
                            ElseIf pfound.DialogResult = Windows.Forms.DialogResult.Yes Then
                                MyWebControl.Reload(True)
                            End If
                        Else
                            MyWebControl.Stop()
                            pfound.ProgressBarX1.Maximum = 5
                            pfound.ProgressBarX1.Value = netcounter
                            pfound.Label3.Text = (CDbl(netcounter) / 5 * 100).ToString & " %"
                            If pfound.ShowDialog() = Windows.Forms.DialogResult.OK Then
                                MyWebControl.GoToHome()
                            ElseIf pfound.DialogResult = Windows.Forms.DialogResult.No Then
                                MyWebControl.GoToHome()
                            ElseIf pfound.DialogResult = Windows.Forms.DialogResult.Yes Then
                                MyWebControl.Reload(True)
                            End If
                        End If
                    End If
                Else
                    'secure dependent option refer to default protection level
                    Dim netresults As String
                    Dim netcounter As String
                    netresults = e.Title
                    netcounter = 0
                    ' Used when the stored level is none of L, M or S; the scoring and dialog
                    ' handling match level S.
                    For Each canaty As String In netresults.Split(New Char() {" "c})
                        If My.Settings.porndbstrictbigchars.Contains(canaty) Then
                            netcounter = netcounter + 1
                        ElseIf My.Settings.porndbstrictsmallchars.Contains(canaty) Then
                            netcounter = netcounter + 1
                        End If
                    Next
                    If CDbl(netcounter) > 0 Then
                        If CDbl(netcounter) > 5 Then
                            MyWebControl.Stop()
                            pfound.ProgressBarX1.Maximum = 100
                            pfound.ProgressBarX1.Value = 100
                            pfound.Label3.Text = (CDbl(netcounter) / 5 * 100).ToString & " %"
                            If pfound.ShowDialog() = Windows.Forms.DialogResult.OK Then
                                MyWebControl.GoToHome()
                            ElseIf pfound.DialogResult = Windows.Forms.DialogResult.No Then
                                MyWebControl.GoToHome()
                            ElseIf pfound.DialogResult = Windows.Forms.DialogResult.Yes Then
                                MyWebControl.Reload(True)
                            End If
                        Else
                            MyWebControl.Stop()
                            pfound.ProgressBarX1.Maximum = 5
                            pfound.ProgressBarX1.Value = netcounter
                            pfound.Label3.Text = (CDbl(netcounter) / 5 * 100).ToString & " %"
                            If pfound.ShowDialog() = Windows.Forms.DialogResult.OK Then
                                MyWebControl.GoToHome()
                            ElseIf pfound.DialogResult = Windows.Forms.DialogResult.No Then
                                MyWebControl.GoToHome()
                            ElseIf pfound.DialogResult = Windows.Forms.DialogResult.Yes Then
                                MyWebControl.Reload(True)
                            End If
                        End If
                    End If
                End If
            End If
            ' The caption is capped at 50 characters: longer text keeps its first 47 and gets ...,
            ' so a 60-character title becomes 47 characters plus ... for 50 in total. Ampersands
            ' are doubled first and the cap is applied to the doubled string, so each & in the
            ' title uses two of the 50. The title field keeps the same text as the caption.
            If e.Title.Contains("&") = True Then
                Dim indexto As String = e.Title.Replace("&", "&&")
                If indexto.Length > 50 Then
                    Dim normal As String = indexto.Substring(0, 47)
                    title = normal + "..."
                    Me.Parent.Text = title
                Else
                    title = indexto
                    Me.Parent.Text = title
                End If
            Else
                If e.Title.Length > 50 Then
                    Dim normal As String = e.Title.Substring(0, 47)
                    title = normal + "..."
                    Me.Parent.Text = title
                Else
                    title = e.Title
                    Me.Parent.Text = title
                End If
            End If

        Else
            'turbo mode
            If MyWebControl.Source.ToString.StartsWith("data:") = True Then
            Else
                My.Settings.History.Add(MyWebControl.Source.ToString)
                My.Settings.historycollection.Add(MyWebControl.Title + "²²" + MyWebControl.Source.ToString + "²²" + My.Computer.Clock.LocalTime.ToShortTimeString + " on " + My.Computer.Clock.LocalTime.ToShortDateString)
                My.Settings.Save()
            End If
            If e.Title.Contains("&") = True Then
                Dim indexto As String = e.Title.Replace("&", "&&")
                If indexto.Length > 50 Then
                    Dim normal As String = indexto.Substring(0, 47)
                    title = normal + "..."
                    Me.Parent.Text = title
                Else
                    title = indexto
                    Me.Parent.Text = title
                End If
            Else
                If e.Title.Length > 50 Then
                    Dim normal As String = e.Title.Substring(0, 47)
                    title = normal + "..."
                    Me.Parent.Text = title
                Else
                    title = e.Title
                    Me.Parent.Text = title
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Focus turns the address text black, but any later change to the text sets it back to gray
    ''' through ComboBox1_TextChanged.
    ''' </summary>
    Private Sub ComboBox1_GotFocus(ByVal sender As Object, ByVal e As EventArgs)
        ComboBox1.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Leaving the box passes the current page's absolute address to detectsting, not the typed
    ''' text.
    ''' </summary>
    Private Sub ComboBox1_LostFocus(ByVal sender As Object, ByVal e As EventArgs)
        detectsting(MyWebControl.Source.AbsoluteUri)
    End Sub


    ''' <summary>
    ''' These menu handlers pass straight through to the web control's navigation and edit commands.
    ''' </summary>
    Private Sub StopToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        MyWebControl.Stop()
    End Sub

    Private Sub BackToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        MyWebControl.GoBack()
    End Sub

    Private Sub ForwardToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        MyWebControl.GoForward()
    End Sub

    Private Sub ReloadToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        MyWebControl.Reload(True)
    End Sub

    ''' <summary>
    ''' Opens the settings dialog modally on its fifth tab (index 4), the same view ButtonItem6
    ''' opens.
    ''' </summary>
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        appsettings.SuperTabControl1.SelectedTabIndex = 4
        appsettings.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens targetlinkprocessor in a new userinterface placed in a new tab of form1, then selects
    ''' the tab after the current one.
    ''' </summary>
    Private Sub OpenLinkInNMeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim instanceofuserinterface As New userinterface
        instanceofuserinterface.MyWebControl.Source = targetlinkprocessor
        form1.SuperTabControl1.CreateTab("New Tab").AttachedControl.Controls.Add(instanceofuserinterface)
        form1.SuperTabControl1.SelectNextTab()
    End Sub

    ''' <summary>
    ''' Copies targetlinkprocessor as text, the same address OpenLinkInNMeToolStripMenuItem opens in
    ''' a new tab.
    ''' </summary>
    Private Sub CopyLinkToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Clipboard.SetText(targetlinkprocessor.ToString)
    End Sub


    Private Sub PasteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        MyWebControl.Paste()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs)
        MyWebControl.Undo()
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        MyWebControl.Copy()
    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        MyWebControl.Cut()
    End Sub

    Private Sub RedoToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        MyWebControl.Redo()
    End Sub

    ''' <summary>
    ''' Refills the address drop-down from saved history on every text change. Once history holds
    ''' more than 500 entries, only the first 500 (indices 0 to 499) are offered. Entries already in
    ''' the list are skipped, so repeated visits to one address appear once.
    ''' </summary>
    Private Sub ComboBox1_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox1.TextChanged
        ComboBox1.ForeColor = Color.DimGray
        If My.Settings.History.Count > 500 Then
            For idex As Integer = 0 To 499
                If ComboBox1.Items.Contains(My.Settings.History(idex)) Then
                Else
                    ComboBox1.Items.Add(My.Settings.History(idex))
                End If
            Next
        Else
            For Each li As String In My.Settings.History
                If ComboBox1.Items.Contains(li) Then
                Else
                    ComboBox1.Items.Add(li)
                End If
            Next
        End If
        If ComboBox1.Text.Length > 0 Then
        End If
    End Sub

    ''' <summary>
    ''' Shows the summary window modelessly on its first tab.
    ''' </summary>
    Private Sub HistoryToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        summary.SuperTabControl1.SelectedTabIndex = 0
        summary.Show()
    End Sub

    ''' <summary>
    ''' Stores the bare absolute address with no title part, unlike the title²²address entries that
    ''' bookmarksnotif and ButtonItem4 add and remove, so those toggles do not find this entry.
    ''' </summary>
    Private Sub BookmarkThisPageToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        My.Settings.bkmcollection.Add(MyWebControl.Source.AbsoluteUri.ToString)
    End Sub

    ''' <summary>
    ''' Navigates to form1.fullscreenreturnlink and then shows form1.
    ''' </summary>
    Private Sub previewchanges()
        MyWebControl.Source = form1.fullscreenreturnlink
        form1.Show()
    End Sub

    ''' <summary>
    ''' Saves form1's state in windowsstate as 2 for maximized, 1 for minimized and 0 for normal;
    ''' restorewindowstate reads back the same codes.
    ''' </summary>
    Private Sub getwindowsate()
        If form1.WindowState = FormWindowState.Maximized Then
            windowsstate = 2
        ElseIf form1.WindowState = FormWindowState.Minimized Then
            windowsstate = 1
        Else
            windowsstate = 0
        End If
    End Sub

    ''' <summary>
    ''' The toast settings are shared defaults for every later toast. They are set on each call
    ''' before the text is shown over this control for 7000 ms.
    ''' </summary>
    Friend Sub shownotiffscreen(text As String)
        Dim Font As New Font("Segoe UI", 11, FontStyle.Regular)
        Dim notiftext As String = text
        ToastNotification.DefaultTimeoutInterval = 7000
        ToastNotification.DefaultToastGlowColor = eToastGlowColor.Green
        ToastNotification.ToastBackColor = Color.Black
        ToastNotification.ToastFont = Font
        ToastNotification.ToastForeColor = Color.White
        ToastNotification.Show(Me, notiftext)
    End Sub

    Private Sub restorewindowstate()
        If windowsstate = 2 Then
            Me.ParentForm.WindowState = FormWindowState.Maximized
        ElseIf windowsstate = 1 Then
            Me.ParentForm.WindowState = FormWindowState.Minimized
        Else
            Me.ParentForm.WindowState = FormWindowState.Normal
        End If
    End Sub

    ''' <summary>
    ''' Toggles fullscreen on the parent form, using isfullscreen to decide the direction. Entering
    ''' saves the current state through getwindowsate, sets Normal, removes the border, then
    ''' maximizes and keeps the form on top. Leaving restores the border and the state saved on
    ''' entry. The button text always names the action the next click will take.
    ''' </summary>
    Private Sub gofullscreen()
        If isfullscreen = True Then
            isfullscreen = False
            Me.ParentForm.FormBorderStyle = FormBorderStyle.Sizable
            restorewindowstate()
            Me.ParentForm.TopMost = False
            ButtonItem3.Text = "Go Fullscreen"
        Else
            getwindowsate()
            Me.ParentForm.WindowState = FormWindowState.Normal
            isfullscreen = True
            Me.ParentForm.FormBorderStyle = FormBorderStyle.None
            Me.ParentForm.WindowState = FormWindowState.Maximized
            Me.ParentForm.TopMost = True
            shownotiffscreen(" You've gone fullscreen, press F11 to return to simple screen browsing.")
            ButtonItem3.Text = "Exit Fullscreen"
        End If

    End Sub

    Private Sub PictureBox5_Click(ByVal sender As Object, ByVal e As EventArgs)
        gofullscreen()
    End Sub

    ''' <summary>
    ''' Toggles a title²²address bookmark for the current page: an existing entry is removed and a
    ''' missing one is added.
    ''' </summary>
    Private Sub bookmarksnotif_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim bookmarkentry As String = MyWebControl.Title + "²²" + MyWebControl.Source.ToString
        If My.Settings.bkmcollection.Contains(bookmarkentry) Then
            My.Settings.bkmcollection.Remove(bookmarkentry)
        Else
            My.Settings.bkmcollection.Add(bookmarkentry)
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the loading state on each tick: the spinner runs and the stop image shows while
    ''' loading, otherwise the reload image shows. The address box is overwritten with the current
    ''' address on every tick except on data: pages.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        If MyWebControl.IsLoading Then
            CircularProgress1.IsRunning = True
            stopnotif.Image = resx.returnstop()
        Else
            stopnotif.Image = resx.returnreload()
            CircularProgress1.IsRunning = False
        End If

        If MyWebControl.Source.ToString.StartsWith("data:") = True Then

        Else
            ComboBox1.Text = MyWebControl.Source.ToString
        End If

    End Sub

    ''' <summary>
    ''' While loading, the button stops the page. Otherwise a page whose address starts with data
    ''' navigates to the text in the address box, and any other page reloads. On a data: page, such
    ''' as the certificate error HTML, the box still holds the last real address because Timer1
    ''' leaves it untouched there.
    ''' </summary>
    Private Sub stopnotif_Click(sender As Object, e As System.EventArgs) Handles stopnotif.Click
        If MyWebControl.IsLoading = True Then
            MyWebControl.Stop()
        Else
            If MyWebControl.Source.ToString.StartsWith("data") = True Then
                MyWebControl.Source = Awesomium.Core.Utilities.ToUri(ComboBox1.Text)
            Else
                MyWebControl.Reload(True)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Restores the main window when the popup closes, reading windowsstate as 0 normal, 1
    ''' minimized and any other value maximized.
    ''' </summary>
    Private Sub popupclosing()
        If windowsstate = 0 Then
            Me.ParentForm.WindowState = FormWindowState.Normal
        ElseIf windowsstate = 1 Then
            Me.ParentForm.WindowState = FormWindowState.Minimized
        Else
            Me.ParentForm.WindowState = FormWindowState.Maximized
        End If
    End Sub


    ''' <summary>
    ''' windowsstate takes form1's state as its enum value. FormWindowState numbers Normal 0,
    ''' Minimized 1 and Maximized 2, which match the codes popupclosing reads. The popup opens
    ''' maximized while this form is minimized, and popupclosing runs as the popup starts closing.
    ''' </summary>
    Private Sub visitappstoreclick()
        windowsstate = form1.WindowState
        Dim thisinstance As New popup
        thisinstance.popupcontrol.Source = New Uri("http://appstore.example/?get=windows&ver=surgxp++&getvar=weblinkRC1&varid=notifpanel&show=apps")
        thisinstance.WindowState = FormWindowState.Maximized
        Me.ParentForm.WindowState = FormWindowState.Minimized
        AddHandler thisinstance.FormClosing, AddressOf popupclosing
        thisinstance.Show()
    End Sub

    Private Sub PictureBox7_Click(sender As Object, e As System.EventArgs)

    End Sub


    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Records the selected list index in itemSelected on a left click; other buttons leave it
    ''' unchanged.
    ''' </summary>
    Private Sub lbSelect_MouseClick1(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lbSelect.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Left Then
            itemSelected = lbSelect.SelectedIndex
        End If
    End Sub

    Private Sub searchenginespecifier_MouseEnter(sender As Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The web control is disposed together with this control.
    ''' </summary>
    Private Sub userinterface_Disposed(sender As System.Object, e As System.EventArgs) Handles Me.Disposed
        MyWebControl.Dispose()
    End Sub


    ''' <summary>
    ''' Each dropped file path is written to the address box in turn, so only the last one remains;
    ''' no navigation happens here.
    ''' </summary>
    Private Sub userinterface_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles Me.DragDrop
        Dim Files As Array = CType(e.Data.GetData(DataFormats.FileDrop), Array)

        For index As Integer = 0 To Files.Length - 1
            ComboBox1.Text = Files(index)
        Next

    End Sub

    Private Sub userinterface_GotFocus(sender As Object, e As System.EventArgs) Handles Me.GotFocus

    End Sub

    ''' <summary>
    ''' Any mouse press on the control itself starts a copy drag that carries this control.
    ''' </summary>
    Private Sub userinterface_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseDown
        Me.DoDragDrop(Me, DragDropEffects.Copy)
    End Sub

    Private Sub PictureBox6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox6.Click
        MyWebControl.RequestPageInfo()
    End Sub

    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer2.Tick
        If Awesomium.Core.WebCore.IsRunning Then
        Else
            form1.iscrash = True
            Process.Start(Application.StartupPath & "\reweb.exe", "CRASH" & "#" & MyWebControl.Source.AbsoluteUri)
            Application.Exit()
            ' Application.Exit returns here, so the timer is stopped to keep a later tick from
            ' starting reweb.exe again.
            Timer2.Enabled = False
        End If
    End Sub

    Private Sub MyWebControl_ShowJavascriptDialog(ByVal sender As Object, ByVal e As Awesomium.Core.JavascriptDialogEventArgs) Handles MyWebControl.ShowJavascriptDialog

    End Sub

    Private Sub MyWebControl_NativeViewInitialized(ByVal sender As Object, ByVal e As Awesomium.Core.WebViewEventArgs) Handles MyWebControl.NativeViewInitialized

    End Sub

    Private Sub MyWebControl_CertificateError(ByVal sender As Object, ByVal e As Awesomium.Core.CertificateErrorEventArgs) Handles MyWebControl.CertificateError
        ' Yes continues to the site; any other answer replaces the page with the stored error HTML.
        If Not e.Error = Awesomium.Core.CertError.None Then
            ' Only a real certificate error opens the dialog. Its title gets the error name
            ' appended, and the override flag is shown as the text True or False.
            Dim c As New security
            c.Text = c.Text & " - " & e.Error.ToString
            c.errorname.Text = e.Error.ToString
            c.ignorable.Text = e.IsOverridable.ToString
            c.TextBox1.Text = e.Url.ToString
            If c.ShowDialog() = DialogResult.Yes Then
                e.Handled = Awesomium.Core.EventHandling.Modal
                e.Ignore = True
            Else
                MyWebControl.LoadHTML(My.Settings.certerror)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills pageinfobar from the page info the control returns after RequestPageInfo, then shows
    ''' the bar modally next to the favicon.
    ''' </summary>
    Private Sub MyWebControl_ShowPageInfo(ByVal sender As Object, ByVal e As Awesomium.Core.PageInfoEventArgs) Handles MyWebControl.ShowPageInfo
        pageinfobar.LabelX11.Text = e.Info.PageURL.Host.ToString
        pageinfobar.LabelX4.Text = e.Info.CertIssuer.ToString
        pageinfobar.LabelX6.Text = e.Info.CertSubject.ToString
        ' An empty issuer counts as an unencrypted connection and overwrites the labels above.
        If e.Info.CertIssuer.Length > 0 Then
            pageinfobar.LabelX1.Text = "This website has supplied a security certificate which is listed below."
            pageinfobar.LabelX10.Text = "The connection is encrypted"
            pageinfobar.issuedtoimage.Image = resx.returnapproval()
            pageinfobar.issuerimage.Image = resx.returnapproval()
            pageinfobar.locked.Image = resx.returnlock()
        Else
            pageinfobar.LabelX1.Text = "This website has not supplied any security certificate or information."
            pageinfobar.LabelX4.Text = "No Certificate Present"
            pageinfobar.LabelX6.Text = "No Certificate Present"
            pageinfobar.LabelX10.Text = "The connection is not encrypted"
            pageinfobar.issuedtoimage.Image = resx.returndelshield()
            pageinfobar.issuerimage.Image = resx.returndelshield()
            pageinfobar.locked.Image = resx.returnunlock()
        End If

        ' The error row depends only on CertError, separately from whether a certificate issuer
        ' was supplied.
        If e.Info.CertError = Awesomium.Core.CertError.None Then
            pageinfobar.LabelX8.Text = "No security errors present"
            pageinfobar.serrors.Image = resx.returnapproval()
        Else
            pageinfobar.LabelX8.Text = "Some security errors are present"
            pageinfobar.serrors.Image = resx.returnwarningshield()
        End If

        If My.Settings.ospfcssstatus = True Then
            pageinfobar.LabelX13.Text = "OSPFC Safe Site is on"
        Else
            pageinfobar.LabelX13.Text = "OSPFC Safe Site is off"
        End If

        ' Any parental level other than S or L is shown as moderate, although ComboBox1's
        ' neighbour handler TitleChanged scores unknown levels with the strict lists.
        If My.Settings.parentalcontrolstatus = True Then
            If My.Settings.parentalcontrollevel = "S" Then
                pageinfobar.LabelX14.Text = "The parental control is strict"
            ElseIf My.Settings.parentalcontrollevel = "L" Then
                pageinfobar.LabelX14.Text = "The parental control is linient"
            Else
                pageinfobar.LabelX14.Text = "The parental control is moderate"
            End If
        Else
            pageinfobar.LabelX14.Text = "The parental control is off"
        End If

        ' The bar opens 18 pixels left of and 22 pixels below the favicon's position converted to
        ' screen coordinates.
        Dim pos = New Point(Me.PointToScreen(Me.faviconholder.Location))
        pageinfobar.Location = New Point(pos.X - 18, pos.Y + 22)
        pageinfobar.ShowDialog()
    End Sub

    Private Sub MyWebControl_WindowClose(ByVal sender As Object, ByVal e As Awesomium.Core.WindowCloseEventArgs) Handles MyWebControl.WindowClose
        ' This control fills its own window, so the page's request closes that window.
        If MessageBox.Show("This page is requesting to close this window. Are you sure you want to close this window?", "DORRODEX Weblink", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = System.Windows.Forms.DialogResult.Yes Then
            Me.ParentForm.Close()
        End If
    End Sub

    Private Sub ComboBox1_PreviewKeyDown(ByVal sender As Object, ByVal e As PreviewKeyDownEventArgs) Handles ComboBox1.PreviewKeyDown
        If e.Control And e.KeyCode = Keys.Enter Then
            navigatepropogate("http://" & ComboBox1.Text & My.Settings.defdomainend)
            shownotiffscreen("We have automatically redirected you to the website." & vbNewLine &
                             "To change the default domain label (" & My.Settings.defdomainend & ") at settings.")
            MyWebControl.Focus()
        ElseIf e.KeyCode = Keys.Enter Then
            navigatepropogate(ComboBox1.Text)
            MyWebControl.Focus()
        ElseIf e.Control And e.KeyCode = Keys.A Then
            ComboBox1.SelectAll()
        End If
    End Sub

    Private Sub SliderItem1_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SliderItem1.ValueChanged
        ' The label shows the slider value with a percent sign, for example 150%.
        SliderItem1.Text = SliderItem1.Value.ToString & "%"
        ' The slider value is the zoom percentage.
        MyWebControl.Zoom = SliderItem1.Value
    End Sub

    Private Sub ButtonItem3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonItem3.Click
        gofullscreen()
    End Sub

    Private Sub ButtonItem2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonItem2.Click
        MyWebControl.RequestPageInfo()
    End Sub

    Private Sub ButtonItem8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonItem8.Click
        Application.Exit()
    End Sub

    Private Sub ButtonItem6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonItem6.Click
        appsettings.SuperTabControl1.SelectedTabIndex = 4
        appsettings.ShowDialog()
    End Sub

    ''' <summary>
    ''' ButtonItem10, ButtonItem9 and ButtonItem11 open the summary window modelessly on tabs 1, 0
    ''' and 2; HistoryToolStripMenuItem also uses tab 0.
    ''' </summary>
    Private Sub ButtonItem10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonItem10.Click
        summary.SuperTabControl1.SelectedTabIndex = 1
        summary.Show()
    End Sub

    Private Sub ButtonItem9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonItem9.Click
        summary.SuperTabControl1.SelectedTabIndex = 0
        summary.Show()
    End Sub

    Private Sub ButtonItem11_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonItem11.Click
        summary.SuperTabControl1.SelectedTabIndex = 2
        summary.Show()
    End Sub

    Private Sub ButtonItem4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonItem4.Click
        ' The button text shows the action available after this toggle.
        If My.Settings.bkmcollection.Contains(MyWebControl.Title & "²²" & MyWebControl.Source.ToString) Then
            ButtonItem4.Text = "Bookmark It"
            My.Settings.bkmcollection.Remove(MyWebControl.Title & "²²" & MyWebControl.Source.ToString)
        Else
            ButtonItem4.Text = "Unbookmark It"
            My.Settings.bkmcollection.Add(MyWebControl.Title & "²²" & MyWebControl.Source.ToString)
        End If
    End Sub

    Private Sub ButtonItem7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonItem7.Click
        appsettings.ShowDialog()
    End Sub

    Private Sub Picturebox4_Click1(ByVal sender As Object, ByVal e As EventArgs) Handles Picturebox4.Click
        stp.start()
    End Sub

    ''' <summary>
    ''' Runs a find in the page only when the search dialog returns Yes. window.find receives the
    ''' text, the checkbox as its case-sensitivity argument, and false so the search runs forward.
    ''' </summary>
    Private Sub fndinpagestripitemclick()
        If search.ShowDialog = Windows.Forms.DialogResult.Yes Then
            ' Backslashes are escaped before quotes; the checkbox value is passed as the
            ' JavaScript literal true or false.
            MyWebControl.ExecuteJavascript("window.find(""" & search.searchtext.Text.Replace("\", "\\").Replace("""", "\""") & """, " & search.CheckBoxX1.Checked.ToString.ToLower & ", false);")
        End If
    End Sub

    Private Sub ButtonItem14_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonItem14.Click
        fndinpagestripitemclick()
    End Sub

    ''' <summary>
    ''' The touch keyboard types into the web control when it has focus, otherwise into the address
    ''' box.
    ''' </summary>
    Private Sub PictureBox3_Click_2(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox3.Click
        If MyWebControl.Focused = True Then
            TouchKeyboard1.ShowKeyboard(MyWebControl, DevComponents.DotNetBar.Keyboard.TouchKeyboardStyle.Floating)
        Else
            TouchKeyboard1.ShowKeyboard(ComboBox1, DevComponents.DotNetBar.Keyboard.TouchKeyboardStyle.Floating)
        End If
    End Sub

    Private Sub turbo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles turbo.Click
        turboprompt.ShowDialog()
    End Sub
End Class
End Namespace
