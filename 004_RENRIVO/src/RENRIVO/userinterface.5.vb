' Handles page events and menu commands for one browser tab, which hosts an Awesomium WebControl
' inside the main form's DotNetBar tab strip. On each title change, the tab logs the address to
' the saved history, corrects its own tab position after another tab closes, and relabels its tab.
' Unless turbo mode is on, it also checks the address against the blocked-site list and the title
' against parental-control word lists. The address combo box is filled from that same History
' setting and shows a search hint when the typed text is not an address. Most other handlers pass
' menu commands straight to the web control or open other forms.
Imports Awesomium.Windows.Forms
Imports Awesomium.Core
Imports System
Imports System.IO
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.SuperGrid
Imports System.Media


Namespace RENRIVO
Partial Public Class userinterface
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Runs each time the web control reports a new title. Both branches log history and relabel
    ''' the tab. Only the branch with turbo mode off also fills pfound.pstring and runs the
    ''' blocked-site and parental-control checks, which may stop the page and navigate away before
    ''' the tab text is set.
    ''' </summary>
    Private Sub MyWebControl_TitleChanged(sender As Object, e As TitleChangedEventArgs) Handles MyWebControl.TitleChanged
        If My.Settings.turbomode = False Then
            ' Prepares the record pfound can show: the title, the address, and the local time and
            ' date, joined with the ²² separator. This is the same layout used for
            ' historycollection entries below.
            pfound.pstring = e.Title & "²²" & MyWebControl.Source.ToString & "²²" & My.Computer.Clock.LocalTime.ToShortTimeString & " on " & My.Computer.Clock.LocalTime.ToShortDateString

            ' data: addresses are not logged, so inline content never enters History or
            ' historycollection. Every other address is appended to both and saved at once:
            ' History holds bare URLs for the address box, and historycollection holds the
            ' title²²URL²²time record.
            If MyWebControl.Source.ToString.StartsWith("data:") Then
            Else
                My.Settings.History.Add(MyWebControl.Source.ToString)
                My.Settings.historycollection.Add(MyWebControl.Title & "²²" & MyWebControl.Source.ToString & "²²" & My.Computer.Clock.LocalTime.ToShortTimeString & " on " & My.Computer.Clock.LocalTime.ToShortDateString)
                My.Settings.Save()
            End If

            ' tabno is this tab's 1-based position. When a tab has closed (tabclosedcount above
            ' zero) at or before this position, the position drops by one. For example, with tabs
            ' 1 to 4, closing tab 2 turns tab 4 into tabno 3. The count is cleared either way, so
            ' after a close only the first tab whose title changes makes this adjustment.
            If form1.tabclosedcount > 0 Then
                If form1.closingtabnu <= tabno Then
                    tabno = tabno - 1
                    form1.tabclosedcount = 0
                Else
                    form1.tabclosedcount = 0
                End If

            End If

            ' The tab index is tabno - 1. If that index does not exist, the exception is caught
            ' and the selected tab gets the tooltip instead. Every tab text update below uses the
            ' same fallback.
            Try
                form1.SuperTabControl1.Tabs.Item(tabno - 1).Tooltip = e.Title
            Catch ex As Exception
                form1.SuperTabControl1.SelectedTab.Tooltip = e.Title
            End Try

            ' A blocked-site entry matches if it appears anywhere in the address as a substring.
            ' The page is stopped and taken back whatever the warning returns, and a result other
            ' than OK also opens siteblocker. The loop continues after a match, so each further
            ' matching entry repeats the warning.
            For Each criminal In My.Settings.blockedsites
                If MyWebControl.Source.ToString.Contains(criminal) Then

                    MyWebControl.Stop()
                    If siteblockedwarning.ShowDialog = Windows.Forms.DialogResult.OK Then
                        MyWebControl.GoBack()
                    Else
                        MyWebControl.GoBack()
                        siteblocker.ShowDialog()
                    End If

                End If
            Next

            ' Level L skips the word check, M uses the moderate word lists, and S or any other
            ' stored level uses the strict lists.
            If My.Settings.parentalcontrolstatus = True Then
                If My.Settings.parentalcontrollevel = "L" Then
                ElseIf My.Settings.parentalcontrollevel = "M" Then
                    ' The title is split on single spaces, and each word is looked up in the two
                    ' lists. A word counts once even if it is in both, because the second lookup
                    ' sits in an ElseIf.
                    Dim pdbtextcont As String = e.Title
                    Dim counter As String = 0
                    For Each pdbtext As String In pdbtextcont.Split(" ")
                        If My.Settings.porndbmoderatebigchars.Contains(pdbtext) Then
                            counter = counter + 1
                        ElseIf My.Settings.porndbmoderatesmall.Contains(pdbtext) Then

                            counter = counter + 1
                        End If

                    Next
                    ' With no hits the page is left alone. Five hits is the full scale: more than
                    ' five fills the bar at 100 of 100, otherwise the bar shows counter out of 5.
                    ' The label is counter / 5 * 100, so 3 hits give "60 %" and 8 hits give "160
                    ' %".
                    If counter > 0 Then
                        If counter > 5 Then
                            Me.MyWebControl.Stop()
                            pfound.ProgressBarX1.Maximum = 100
                            pfound.ProgressBarX1.Value = 100
                            pfound.Label3.Text = ((counter / 5) * 100).ToString & " %"
                            ' OK or No sends the tab to the home page, and Yes reloads the page.
                            ' Any other dialog result leaves the page stopped where it is.
                            If pfound.ShowDialog = Windows.Forms.DialogResult.OK Then
                                MyWebControl.GoToHome()
                            Else

                                If pfound.DialogResult = Windows.Forms.DialogResult.No Then
                                    MyWebControl.GoToHome()

                                ElseIf pfound.DialogResult = Windows.Forms.DialogResult.Yes Then
                                    MyWebControl.Reload(True)
                                End If
                            End If
                        Else

                            Me.MyWebControl.Stop()
                            pfound.ProgressBarX1.Maximum = 5
                            pfound.ProgressBarX1.Value = counter
                            pfound.Label3.Text = ((counter / 5) * 100).ToString & " %"
                            If pfound.ShowDialog = Windows.Forms.DialogResult.OK Then
                                MyWebControl.GoToHome()
                            Else

                                If pfound.DialogResult = Windows.Forms.DialogResult.No Then
                                    MyWebControl.GoToHome()

                                ElseIf pfound.DialogResult = Windows.Forms.DialogResult.Yes Then
                                    MyWebControl.Reload(True)
                                End If
                            End If




                        End If
                    End If

                ElseIf My.Settings.parentalcontrollevel = "S" Then
                    ' Same scoring and dialog handling as the moderate level, but against the
                    ' strict word lists.
                    Dim pdbtextcont As String = e.Title
                    Dim counter As String = 0
                    For Each pdbtext As String In pdbtextcont.Split(" ")
                        If My.Settings.porndbstrictbigchars.Contains(pdbtext) Then
                            counter = counter + 1
                        ElseIf My.Settings.porndbstrictsmallchars.Contains(pdbtext) Then

                            counter = counter + 1
                        End If

                    Next

                    If counter > 0 Then
                        If counter > 5 Then
                            Me.MyWebControl.Stop()
                            pfound.ProgressBarX1.Maximum = 100
                            pfound.ProgressBarX1.Value = 100
                            pfound.Label3.Text = ((counter / 5) * 100).ToString & " %"
                            If pfound.ShowDialog = Windows.Forms.DialogResult.OK Then
                                MyWebControl.GoToHome()
                            Else

                                If pfound.DialogResult = Windows.Forms.DialogResult.No Then
                                    MyWebControl.GoToHome()

                                ElseIf pfound.DialogResult = Windows.Forms.DialogResult.Yes Then
                                    MyWebControl.Reload(True)
                                End If
                            End If
                        Else

                            Me.MyWebControl.Stop()
                            pfound.ProgressBarX1.Maximum = 5
                            pfound.ProgressBarX1.Value = counter
                            pfound.Label3.Text = ((counter / 5) * 100).ToString & " %"
                            If pfound.ShowDialog = Windows.Forms.DialogResult.OK Then
                                MyWebControl.GoToHome()
                            Else

                                If pfound.DialogResult = Windows.Forms.DialogResult.No Then
                                    MyWebControl.GoToHome()

                                ElseIf pfound.DialogResult = Windows.Forms.DialogResult.Yes Then
                                    MyWebControl.Reload(True)
                                End If
                            End If




                        End If
                    End If


                Else
                    ' An unrecognised level falls through to the strict lists with the same
                    ' scoring.
                    Dim pdbtextcont As String = e.Title
                    Dim counter As String = 0
                    For Each pdbtext As String In pdbtextcont.Split(" ")
                        If My.Settings.porndbstrictbigchars.Contains(pdbtext) Then

                            counter = counter + 1
                        ElseIf My.Settings.porndbstrictsmallchars.Contains(pdbtext) Then

                            counter = counter + 1
                        End If

                    Next
                    If counter > 0 Then
                        If counter > 5 Then
                            Me.MyWebControl.Stop()
                            pfound.ProgressBarX1.Maximum = 100
                            pfound.ProgressBarX1.Value = 100
                            pfound.Label3.Text = ((counter / 5) * 100).ToString & " %"
                            If pfound.ShowDialog = Windows.Forms.DialogResult.OK Then
                                MyWebControl.GoToHome()
                            Else

                                If pfound.DialogResult = Windows.Forms.DialogResult.No Then
                                    MyWebControl.GoToHome()

                                ElseIf pfound.DialogResult = Windows.Forms.DialogResult.Yes Then
                                    MyWebControl.Reload(True)
                                End If
                            End If
                        Else

                            Me.MyWebControl.Stop()
                            pfound.ProgressBarX1.Maximum = 5
                            pfound.ProgressBarX1.Value = counter
                            pfound.Label3.Text = ((counter / 5) * 100).ToString & " %"
                            If pfound.ShowDialog = Windows.Forms.DialogResult.OK Then
                                MyWebControl.GoToHome()
                            Else

                                If pfound.DialogResult = Windows.Forms.DialogResult.No Then
                                    MyWebControl.GoToHome()

                                ElseIf pfound.DialogResult = Windows.Forms.DialogResult.Yes Then
                                    MyWebControl.Reload(True)
                                End If
                            End If




                        End If
                    End If
                End If

            End If

            ' Ampersands are doubled, which is the Windows Forms way of showing a literal & rather
            ' than a mnemonic underline. Text over 50 characters, counted after doubling, is cut
            ' to 47 characters plus "...". So a 60-character title becomes exactly 50 characters,
            ' which is kept in title and put on the tab.
            If e.Title.Contains("&") Then
                Dim tsplit As String = e.Title.Replace("&", "&&")
                If tsplit.Length > 50 Then
                    Dim titletruncated As String = tsplit.Substring(0, 47)
                    title = titletruncated & "..."
                    Try
                        form1.SuperTabControl1.Tabs.Item(tabno - 1).Text = title
                    Catch ex As Exception
                        form1.SuperTabControl1.SelectedTab.Text = title
                    End Try


                Else
                    title = tsplit
                    Try
                        form1.SuperTabControl1.Tabs.Item(tabno - 1).Text = title
                    Catch ex As Exception
                        form1.SuperTabControl1.SelectedTab.Text = title
                    End Try

                End If
            Else
                If e.Title.Length > 50 Then
                    Dim titletruncated As String = e.Title.Substring(0, 47)
                    title = titletruncated & "..."
                    Try
                        form1.SuperTabControl1.Tabs.Item(tabno - 1).Text = title
                    Catch ex As Exception
                        form1.SuperTabControl1.SelectedTab.Text = title
                    End Try
                Else
                    title = e.Title
                    Try
                        form1.SuperTabControl1.Tabs.Item(tabno - 1).Text = title
                    Catch ex As Exception
                        form1.SuperTabControl1.SelectedTab.Text = title
                    End Try
                End If
            End If

            ' Runs only after the tab label and title field have been updated for the new page.
            form1.changeapptitle()

        Else
            ' Turbo mode keeps history logging, the tab position correction, and the tooltip and
            ' label updates. It skips pfound.pstring, the blocked-site check and the
            ' parental-control check.
            If MyWebControl.Source.ToString.StartsWith("data:") Then
            Else
                My.Settings.History.Add(MyWebControl.Source.ToString)
                My.Settings.historycollection.Add(MyWebControl.Title & "²²" & MyWebControl.Source.ToString & "²²" & My.Computer.Clock.LocalTime.ToShortTimeString & " on " & My.Computer.Clock.LocalTime.ToShortDateString)
                My.Settings.Save()
            End If


            If form1.tabclosedcount > 0 Then
                If form1.closingtabnu <= tabno Then
                    tabno = tabno - 1
                    form1.tabclosedcount = 0
                Else
                    form1.tabclosedcount = 0
                End If

            End If


            Try
                form1.SuperTabControl1.Tabs.Item(tabno - 1).Tooltip = e.Title
            Catch ex As Exception
                form1.SuperTabControl1.SelectedTab.Tooltip = e.Title
            End Try

            If e.Title.Contains("&") Then
                Dim tsplit As String = e.Title.Replace("&", "&&")
                If tsplit.Length > 50 Then
                    Dim titletruncated As String = tsplit.Substring(0, 47)
                    title = titletruncated & "..."
                    Try
                        form1.SuperTabControl1.Tabs.Item(tabno - 1).Text = title
                    Catch ex As Exception
                        form1.SuperTabControl1.SelectedTab.Text = title
                    End Try
                Else
                    title = tsplit
                    Try
                        form1.SuperTabControl1.Tabs.Item(tabno - 1).Text = title
                    Catch ex As Exception
                        form1.SuperTabControl1.SelectedTab.Text = title
                    End Try
                End If
            Else
                If e.Title.Length > 50 Then
                    Dim titletruncated As String = e.Title.Substring(0, 47)
                    title = titletruncated & "..."
                    Try
                        form1.SuperTabControl1.Tabs.Item(tabno - 1).Text = title
                    Catch ex As Exception
                        form1.SuperTabControl1.SelectedTab.Text = title
                    End Try
                Else
                    title = e.Title
                    Try
                        form1.SuperTabControl1.Tabs.Item(tabno - 1).Text = title
                    Catch ex As Exception
                        form1.SuperTabControl1.SelectedTab.Text = title
                    End Try
                End If
            End If

            form1.changeapptitle()

        End If


    End Sub

    ''' <summary>
    ''' TextChanged greys typed text to dim gray; gaining focus resets it to black.
    ''' </summary>
    Private Sub ComboBox1_GotFocus(sender As Object, e As EventArgs)
        ComboBox1.ForeColor = Drawing.Color.Black


    End Sub

    Private Sub ComboBox1_LostFocus(sender As Object, e As EventArgs)
        ' Passes the loaded page's address, not the typed text, when the box loses focus.
        detectsting(MyWebControl.Source.AbsoluteUri)

    End Sub

    Private Sub StopToolStripMenuItem_Click(sender As Object, e As EventArgs)
        MyWebControl.Stop()
    End Sub

    Private Sub BackToolStripMenuItem_Click(sender As Object, e As EventArgs)
        MyWebControl.GoBack()
    End Sub

    Private Sub ForwardToolStripMenuItem_Click(sender As Object, e As EventArgs)
        MyWebControl.GoForward()
    End Sub

    Private Sub ReloadToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' Reloads with the argument True, the same call the parental-control dialog uses for its
        ' Yes result.
        MyWebControl.Reload(True)

    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' Selects the settings dialog's tab at index 4 before the modal ShowDialog call, so the
        ' dialog opens on that page.
        appsettings.SuperTabControl1.SelectedTabIndex = 4

        appsettings.ShowDialog()
    End Sub

    Private Sub OpenLinkInNMeToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' The new userinterface starts loading targetlinkprocessor and is placed in a tab labelled
        ' New Tab. Its own TitleChanged handler relabels that tab once the page reports a title.
        Dim newtab As New userinterface

        newtab.MyWebControl.Source = targetlinkprocessor


        form1.SuperTabControl1.CreateTab("New Tab").AttachedControl.Controls.Add(newtab)


        ' SelectNextTab moves the selection one step from the currently selected tab.
        form1.SuperTabControl1.SelectNextTab()
    End Sub

    Private Sub CopyLinkToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' Copies the link held in targetlinkprocessor, the same address the open-link handler
        ' above uses.
        Clipboard.SetText(targetlinkprocessor.ToString)
    End Sub

    Private Sub PasteToolStripMenuItem_Click(sender As Object, e As EventArgs)
        MyWebControl.Paste()
    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs)
        MyWebControl.Undo()
    End Sub

    Private Sub CopyToolStripMenuItem_Click(sender As Object, e As EventArgs)
        MyWebControl.Copy()
    End Sub

    Private Sub CutToolStripMenuItem_Click(sender As Object, e As EventArgs)
        MyWebControl.Cut()
    End Sub

    Private Sub RedoToolStripMenuItem_Click(sender As Object, e As EventArgs)
        MyWebControl.Redo()
    End Sub

    Private Sub ComboBox1_TextChanged(sender As Object, e As EventArgs) Handles ComboBox1.TextChanged
        ' Dim gray marks edited text; GotFocus sets it back to black.
        ComboBox1.ForeColor = Drawing.Color.DimGray
        ' Adds saved History URLs to the drop-down, skipping any already listed. Once History
        ' holds more than 500 entries, only indexes 0 to 499 are checked. Because History is
        ' appended to, entries past index 499 are not added here. The check runs on every text
        ' change.
        If My.Settings.History.Count <= 500 Then
            For Each historye As String In My.Settings.History
                If ComboBox1.Items.Contains(historye) Then
                Else
                    ComboBox1.Items.Add(historye)
                End If
            Next
        Else
            Dim flotter = 0
            Do Until flotter = 500
                If ComboBox1.Items.Contains(My.Settings.History.Item(flotter)) Then
                Else
                    ComboBox1.Items.Add(My.Settings.History.Item(flotter))

                End If
                flotter = flotter + 1
            Loop
        End If


        If ComboBox1.Text.Length > 0 Then


            If ComboBox1.Text.StartsWith("http://") Then
                searchenginespecifier.Hide()
            ElseIf ComboBox1.Text.StartsWith("www") Then
                searchenginespecifier.Hide()
            ElseIf ComboBox1.Text.StartsWith("https://") Then
                searchenginespecifier.Hide()
            ElseIf ComboBox1.Text.StartsWith("ftp://") Then
                searchenginespecifier.Hide()
            ElseIf ComboBox1.Text.StartsWith("ftps://") Then
                searchenginespecifier.Hide()
            ElseIf ComboBox1.Text.StartsWith("file://") Then
                searchenginespecifier.Hide()

            Else
                ' Names the engine from currentsearchengine, so the hint follows that setting.
                searchenginespecifier.Text = "Search " & My.Settings.currentsearchengine
                searchenginespecifier.Show()
            End If

        Else
            searchenginespecifier.Hide()
        End If

    End Sub

    Private Sub HistoryToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' Opens summary on its first tab with Show, which is modeless, unlike the ShowDialog used
        ' for the settings dialog.
        summary.SuperTabControl1.SelectedTabIndex = 0
        summary.Show()
    End Sub

    Private Sub BookmarkThisPageToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' Stores the current page's absolute URI in bkmcollection, with no check for duplicates.
        My.Settings.bkmcollection.Add(MyWebControl.Source.AbsoluteUri.ToString)
    End Sub
    Private Sub previewchanges()
        ' Loads form1.fullscreenreturnlink into this tab and then shows form1.
        MyWebControl.Source = form1.fullscreenreturnlink
        form1.Show()
    End Sub
    Private Sub getwindowsate()
        ' Encodes form1's window state into windowsstate: 2 for maximized, 1 for minimized, 0 for
        ' anything else.
        If form1.WindowState = FormWindowState.Maximized Then
            windowsstate = 2
        ElseIf form1.WindowState = FormWindowState.Minimized Then
            windowsstate = 1
        Else
            windowsstate = 0
        End If
    End Sub
    Private Sub dynamicnotiftimertick()

    End Sub

End Class
End Namespace
