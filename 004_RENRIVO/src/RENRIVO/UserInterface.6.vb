' Hosts one browser tab: an Awesomium web control plus its address box, toolbar buttons, menus and
' status icons, all living inside the main form's tab strip. Page events from the web control
' (popups, new windows, certificate errors, page info, close requests) are answered by dialogs or
' by new tabs and popup forms. The main form's window state is shared through windowsstate between
' the fullscreen and popup paths. Two timers poll the control: one for the loading spinner and the
' stop/reload icon, one as a watchdog on WebCore. A background worker fetches the site icon off
' the UI thread and hands it to the UI thread through favi.
Imports Awesomium.Core
Imports Awesomium.Windows.Forms
Imports DORRODEX_WEBLINK_BASE_DLL
Imports DevComponents.DotNetBar
Imports System.ComponentModel
Imports System.Net
Imports System.Drawing.Imaging
Imports DevComponents.DotNetBar.Controls
Imports System.IO
Imports System.Windows

Namespace RENRIVO
Partial Public Class userinterface
    Inherits System.Windows.Forms.UserControl


    ''' <summary>
    ''' Sets the shared ToastNotification defaults (7000 ms timeout, green glow, white on black,
    ''' Segoe UI 11) before each show, so these values also apply to any later toast that does not
    ''' set its own.
    ''' </summary>
    Friend Sub shownotiffscreen(ByVal text As String)
        Dim notiffont = New Font("Segoe UI", 11, FontStyle.Regular)

        Dim message As String = text

        DevComponents.DotNetBar.ToastNotification.DefaultTimeoutInterval = 7000
        DevComponents.DotNetBar.ToastNotification.DefaultToastGlowColor =
            DevComponents.DotNetBar.eToastGlowColor.Green
        DevComponents.DotNetBar.ToastNotification.ToastForeColor = Color.White
        DevComponents.DotNetBar.ToastNotification.ToastBackColor = Color.Black
        DevComponents.DotNetBar.ToastNotification.ToastFont = notiffont
        DevComponents.DotNetBar.ToastNotification.Show(Me, message)

    End Sub

    ''' <summary>
    ''' Maps the saved windowsstate back onto the main form; any state other than Maximized or
    ''' Minimized falls back to Normal.
    ''' </summary>
    Private Sub restorewindowstate()
        If windowsstate = FormWindowState.Maximized Then
            form1.WindowState = FormWindowState.Maximized
        ElseIf windowsstate = FormWindowState.Minimized Then
            form1.WindowState = FormWindowState.Minimized
        Else
            form1.WindowState = FormWindowState.Normal
        End If
    End Sub
    ''' <summary>
    ''' Toggles borderless, topmost fullscreen. isfullscreen records which way the next call goes,
    ''' and the menu caption is flipped to match.
    ''' </summary>
    Private Sub gofullscreen()
        If isfullscreen Then
            isfullscreen = False
            form1.FormBorderStyle = FormBorderStyle.Sizable
            restorewindowstate()
            form1.TopMost = False
            ButtonItem3.Text = "Go Fullscreen"

        Else
            ' The state is read before the form is changed, so that leaving fullscreen restores
            ' the state the user had, not the forced Maximized.
            getwindowsate()
            ' Dropping to Normal before removing the border and maximizing again makes the
            ' borderless window re-maximize over the whole screen rather than keep the old
            ' maximized bounds.
            form1.WindowState = FormWindowState.Normal
            isfullscreen = True
            form1.FormBorderStyle = FormBorderStyle.None
            form1.WindowState = FormWindowState.Maximized
            form1.TopMost = True
            shownotiffscreen(" You've gone fullscreen, press F11 to return to simple screen browsing.")
            ButtonItem3.Text = "Exit Fullscreen"
        End If
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As Object, ByVal e As EventArgs)
        gofullscreen()
    End Sub

    ''' <summary>
    ''' Bookmarks are stored as "title²²url" strings, so this toggles that exact entry. The same URL
    ''' saved under a different title counts as a separate entry.
    ''' </summary>
    Private Sub bookmarksnotif_Click(ByVal sender As Object, ByVal e As EventArgs)
        ''bookmark the page

        If My.Settings.bkmcollection.Contains(MyWebControl.Title & "²²" & MyWebControl.Source.ToString) Then
            My.Settings.bkmcollection.Remove(MyWebControl.Title & "²²" & MyWebControl.Source.ToString)

        Else
            My.Settings.bkmcollection.Add(MyWebControl.Title & "²²" & MyWebControl.Source.ToString)

        End If
    End Sub
    ''' <summary>
    ''' Polls the loading state so that the spinner and the stop/reload icon match what
    ''' stopnotif_Click will do on the next click.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        If MyWebControl.IsLoading Then
            CircularProgress1.IsRunning = True
            stopnotif.Image = resx.returnstop()
        Else
            stopnotif.Image = resx.returnreload()
            CircularProgress1.IsRunning = False
        End If
    End Sub

    Private Sub stopnotif_Click(ByVal sender As Object, ByVal e As EventArgs) Handles stopnotif.Click
        If MyWebControl.IsLoading Then
            MyWebControl.Stop()

        Else
            ' A data: source holds no address that can be reloaded, so the address box text is
            ' navigated to instead of reloading.
            If MyWebControl.Source.ToString.StartsWith("data") Then
                MyWebControl.Source = Awesomium.Core.Utilities.ToUri(Me.ComboBox1.Text)
            Else
                MyWebControl.Reload(True)


            End If

        End If

    End Sub

    ''' <summary>
    ''' Restores the main form when the store popup closes, using the FormWindowState values (0
    ''' Normal, 1 Minimized, otherwise Maximized) saved in visitappstoreclick.
    ''' </summary>
    Private Sub popupclosing()
        If windowsstate = 0 Then
            form1.WindowState = FormWindowState.Normal
        ElseIf windowsstate = 1 Then
            form1.WindowState = FormWindowState.Minimized
        Else
            form1.WindowState = FormWindowState.Maximized
        End If
    End Sub
    Private Sub visitappstoreclick()

        ' Saved before minimizing, so popupclosing can bring back the earlier state.
        windowsstate = form1.WindowState


        Dim popups As New popup
        popups.popupcontrol.Source = New Uri("http://appstore.example/?get=windows&ver=surgxp++&getvar=weblinkRC1&varid=notifpanel&show=apps")
        popups.WindowState = FormWindowState.Maximized

        form1.WindowState = FormWindowState.Minimized
        AddHandler popups.FormClosing, AddressOf popupclosing

        popups.Show()

    End Sub


    Private Sub PictureBox7_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' Records the index only for left clicks; other buttons leave itemSelected unchanged.
    ''' </summary>
    Private Sub lbSelect_MouseClick1(ByVal sender As Object, ByVal e As MouseEventArgs) Handles lbSelect.MouseClick
        If e.Button = MouseButtons.Left Then
            itemSelected = lbSelect.SelectedIndex


        End If
    End Sub

    Private Sub searchenginespecifier_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles searchenginespecifier.MouseEnter
        ToolTip1.SetToolTip(searchenginespecifier, searchenginespecifier.Text)
    End Sub

    Private Sub userinterface_Disposed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Disposed
        MyWebControl.Dispose()
    End Sub

    ''' <summary>
    ''' When several files are dropped, each pass overwrites the address box, so it ends up holding
    ''' only the last path.
    ''' </summary>
    Private Sub userinterface_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles Me.DragDrop

        Dim s() As [String]
        s = CType(e.Data.GetData(DataFormats.FileDrop), [String]())


        For i As Integer = 0 To s.Length - 1
            Me.ComboBox1.Text = s(i)

        Next
    End Sub

    Private Sub userinterface_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Me.GotFocus

    End Sub

    ''' <summary>
    ''' tabno is taken from the form's counter at load time; MyWebControl_Disposed1 later reports it
    ''' back as closingtabnu.
    ''' </summary>
    Private Sub userinterface_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        tabno = form1.tabcount


        allocate()

        If (My.Settings.turbomode = True) Then
            turbo.BackColor = System.Drawing.Color.LawnGreen
            turbo.Tooltip = "Turno Mode - On"
        Else
            turbo.BackColor = Picturebox4.BackColor
            turbo.Tooltip = "Turno Mode - Off"
        End If
        WebCore.HomeURL = New Uri(My.Settings.homepage)
        ' hasurl is set by ShowCreatedWebView before the control is added to a tab, which is what
        ' raises Load. A tab opened for a target URL therefore skips the home page.
        If Not (hasurl) Then
            MyWebControl.GoToHome()
        End If
    End Sub

    ''' <summary>
    ''' Performs a full request and returns True only if a response arrives. A malformed URI, a DNS
    ''' failure or an error status raises an exception and gives False. The result is a boxed
    ''' Boolean, compared with True by callers.
    ''' </summary>
    Private Function IsURLValid(ByVal urls As String) As Object
        Try
            Dim u As New Uri(urls)
            Dim ur As WebRequest = WebRequest.Create(u)
            Dim wre As WebResponse = ur.GetResponse
            wre.Close()
            ur = Nothing
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Tries three icon locations in order (http .ico, http .png, https .png) and stops at the
    ''' first that answers. Each one is requested twice: once to check it, once to download it.
    ''' Hosts that are not DNS names, such as IP addresses, are skipped. Any failure leaves favi
    ''' unchanged, so the previous icon stays.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork


        If IsURLValid("http://" & MyWebControl.Source.Host & "/favicon.ico") = True Then
            Try
                Dim siteName As Uri = New Uri(MyWebControl.Source.AbsoluteUri)
                If siteName.HostNameType = UriHostNameType.Dns Then
                    Dim imageURL As String = "http://" & siteName.Host & "/favicon.ico"
                    Dim wr As WebRequest = WebRequest.Create(imageURL)
                    Dim wrr As HttpWebResponse = wr.GetResponse
                    Dim i As Stream = wrr.GetResponseStream
                    favi = Image.FromStream(i)


                End If
            Catch ex As Exception

            End Try
        ElseIf IsURLValid("http://" & MyWebControl.Source.Host & "/favicon.png") = True Then
            Try
                Dim siteName As Uri = New Uri(MyWebControl.Source.AbsoluteUri)
                If siteName.HostNameType = UriHostNameType.Dns Then
                    Dim imageURL As String = "http://" & siteName.Host & "/favicon.png"
                    Dim wr As WebRequest = WebRequest.Create(imageURL)
                    Dim wrr As HttpWebResponse = wr.GetResponse
                    Dim i As Stream = wrr.GetResponseStream
                    favi = Image.FromStream(i)

                End If
            Catch ex As Exception

            End Try
        ElseIf IsURLValid("https://" & MyWebControl.Source.Host & "/favicon.png") = True Then
            Try
                Dim siteName As Uri = New Uri(MyWebControl.Source.AbsoluteUri)
                If siteName.HostNameType = UriHostNameType.Dns Then
                    Dim imageURL As String = "https://" & siteName.Host & "/favicon.png"
                    Dim wr As WebRequest = WebRequest.Create(imageURL)
                    Dim wrr As HttpWebResponse = wr.GetResponse
                    Dim i As Stream = wrr.GetResponseStream
                    favi = Image.FromStream(i)


                End If
            Catch ex As Exception
            End Try

        Else
        End If


    End Sub

    ''' <summary>
    ''' Runs on the UI thread, so the image fetched by DoWork is only assigned to the control here.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        PictureBox6.Image = favi
    End Sub
    Private Sub userinterface_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseDown
        Me.DoDragDrop(Me, DragDropEffects.Copy)
    End Sub
    Private Sub PictureBox6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox6.Click
        MyWebControl.RequestPageInfo()


    End Sub

    ''' <summary>
    ''' Watchdog: if the WebCore has stopped, the crash flag is set and a helper executable in the
    ''' startup folder is launched with "CRASH#" plus the current URL, so it can reopen that page.
    ''' Then the application exits.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer2.Tick

        If WebCore.IsRunning Then

        Else
            form1.iscrash = True
            Process.Start(Application.StartupPath & "\reweb.exe", "CRASH" & "#" & MyWebControl.Source.AbsoluteUri)
            Application.Exit()

            Timer2.Enabled = False
        End If
    End Sub

    Private Sub PictureBox8_Click(ByVal sender As Object, ByVal e As EventArgs)
        MyWebControl.GoToHome()
    End Sub

    Private Sub PictureBox8_Click_1(ByVal sender As Object, ByVal e As EventArgs)
        MyWebControl.GoToHome()
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub
    Private Sub BackgroundWorker2_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs)

    End Sub


    ''' <summary>
    ''' Every branch sets e.Cancel, so Awesomium never shows its own view and the target URL is
    ''' always reopened in a form or tab owned here.
    ''' </summary>
    Private Sub Awesomium_Windows_Forms_WebControl_ShowCreatedWebView(ByVal sender As Object, ByVal e As ShowCreatedWebViewEventArgs) Handles MyWebControl.ShowCreatedWebView
        Dim popups As New popup

        If e.IsPopup Then
            ' With the blocker on, the popup opens only if the user confirms the dialog; otherwise
            ' it is cancelled and dropped.
            If My.Settings.popupblocker = True Then
                'retrieved the host
                Try
                    ' The opener may be absent, so failures while filling the dialog are ignored
                    ' and it is shown anyway.
                    popupblocker.hostname.Text = e.OpenerURL.Host
                    popupblocker.url.Text = e.TargetURL.ToString
                Catch ex As Exception

                End Try

                If popupblocker.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    Dim popupSpecs = e.Specs
                    ' The requested popup rectangle sets the form's client size, with 42 added to
                    ' the height.
                    Dim popuprect As System.Drawing.Rectangle = popupSpecs.InitialPosition.ToRectangle()

                    'sets the new webview data(sessions and data)
                    popups.popupcontrol.WebSession = MyWebControl.WebSession
                    popups.popupcontrol.Source = e.TargetURL


                    popups.ShowInTaskbar = True
                    popuprect.Height = popuprect.Height + 42
                    popups.ClientSize = popuprect.Size

                    popups.Show()

                    e.Cancel = True
                Else
                    e.Cancel = True
                End If
            Else
                Dim popupSpecs = e.Specs
                Dim popuprect As System.Drawing.Rectangle = popupSpecs.InitialPosition.ToRectangle()

                'sets the new webview data(sessions and data)
                popups.popupcontrol.WebSession = MyWebControl.WebSession
                popups.popupcontrol.Source = e.TargetURL


                popups.ShowInTaskbar = True
                popuprect.Height = popuprect.Height + 42
                popups.ClientSize = popuprect.Size

                popups.Show()

                e.Cancel = True
            End If
        Else
            ' A non-popup new window becomes a new tab. hasurl is set before Controls.Add so the
            ' new tab's Load does not navigate home over the target URL.
            Dim tu As New userinterface
            tu.MyWebControl.Source = e.TargetURL
            form1.inccount()
            tu.hasurl = True
            form1.SuperTabControl1.CreateTab("New Tab").AttachedControl.Controls.Add(tu)
            form1.SuperTabControl1.SelectNextTab()
            e.Cancel = True


        End If



    End Sub


    Private Sub MyWebControl_ShowJavascriptDialog(ByVal sender As Object, ByVal e As JavascriptDialogEventArgs) Handles MyWebControl.ShowJavascriptDialog

    End Sub

    Private Sub MyWebControl_NativeViewInitialized(ByVal sender As Object, ByVal e As WebViewEventArgs) Handles MyWebControl.NativeViewInitialized

    End Sub

    ''' <summary>
    ''' A Yes in the security dialog overrides the certificate error and continues. Any other answer
    ''' replaces the page with the HTML kept in the certerror setting.
    ''' </summary>
    Private Sub MyWebControl_CertificateError(ByVal sender As Object, ByVal e As CertificateErrorEventArgs) Handles MyWebControl.CertificateError

        If Not e.Error = (CertError.None) Then
            Dim c As New security
            c.Text = c.Text & " - " & e.Error.ToString
            c.errorname.Text = e.Error.ToString
            c.ignorable.Text = e.IsOverridable.ToString
            c.TextBox1.Text = e.Url.ToString
            If c.ShowDialog() = DialogResult.Yes Then
                e.Handled = EventHandling.Modal
                e.Ignore = True

            Else
                MyWebControl.LoadHTML(My.Settings.certerror)

            End If

        End If

    End Sub

    ''' <summary>
    ''' Fills the page-info dialog. An empty certificate issuer is taken to mean no certificate, and
    ''' the issuer and subject labels are overwritten with a placeholder. The certificate error and
    ''' the filter settings each choose their own line.
    ''' </summary>
    Private Sub MyWebControl_ShowPageInfo(ByVal sender As Object, ByVal e As PageInfoEventArgs) Handles MyWebControl.ShowPageInfo

        pageinfobar.LabelX11.Text = e.Info.PageURL.Host.ToString
        pageinfobar.LabelX4.Text = e.Info.CertIssuer.ToString
        pageinfobar.LabelX6.Text = e.Info.CertSubject.ToString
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

        If e.Info.CertError = CertError.None Then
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

        If My.Settings.parentalcontrolstatus = True Then
            ' Level "S" is strict and "L" is lenient; any other stored value is reported as
            ' moderate.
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

        ' Places the dialog just below and left of the favicon holder (18 left, 22 down in screen
        ' coordinates) before showing it modally.
        Dim pos = New Point(Me.PointToScreen(Me.faviconholder.Location))
        pageinfobar.Location = New Point(pos.X - 18, pos.Y + 22)


        pageinfobar.ShowDialog()
    End Sub

    Private Sub MyWebControl_Click1(ByVal sender As Object, ByVal e As EventArgs) Handles MyWebControl.Click
        MyWebControl.Focus()
    End Sub

    ''' <summary>
    ''' After confirmation, closes whichever tab is currently selected in the main form.
    ''' </summary>
    Private Sub MyWebControl_WindowClose(ByVal sender As Object, ByVal e As WindowCloseEventArgs) Handles MyWebControl.WindowClose
        If MessageBox.Show("This page is requesting to close this tab. Are you sure you want to close this tab?", "DORRODEX Weblink", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = System.Windows.Forms.DialogResult.Yes Then
            form1.SuperTabControl1.SelectedTab.Close()
        Else

        End If
    End Sub

    Private Sub MyWebControl_Disposed1(ByVal sender As Object, ByVal e As EventArgs) Handles MyWebControl.Disposed
        form1.closingtabnu = tabno + 1
    End Sub


    ''' <summary>
    ''' Starts the helper executable by a bare relative name with no arguments; a failure to start
    ''' it is swallowed.
    ''' </summary>
    Private Sub MyWebControl_Crashed1(ByVal sender As Object, ByVal e As CrashedEventArgs)
        Try
            Process.Start("reweb.exe", "")
        Catch ex As Exception

        End Try

    End Sub

    Private Sub ComboBox1_PreviewKeyDown(ByVal sender As Object, ByVal e As PreviewKeyDownEventArgs) Handles ComboBox1.PreviewKeyDown

        If e.Control And e.KeyCode = System.Windows.Forms.Keys.Enter Then
            Me.searchenginespecifier.Hide()
            navigatepropogate("http://" & Me.ComboBox1.Text & My.Settings.defdomainend)
            shownotiffscreen("We have automatically redirected you to the website." & vbNewLine &
                             "To change the default domain label (" & My.Settings.defdomainend & ") at settings.")
            MyWebControl.Focus()
        ElseIf e.KeyCode = System.Windows.Forms.Keys.Enter Then
            Me.searchenginespecifier.Hide()

            navigatepropogate(Me.ComboBox1.Text)

            MyWebControl.Focus()
        ElseIf e.Control And e.KeyCode = System.Windows.Forms.Keys.A Then
            Me.ComboBox1.SelectAll()
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged_1(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' The slider value is a percentage: 150 shows "150%" and sets the page zoom to 150.
    ''' </summary>
    Private Sub SliderItem1_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SliderItem1.ValueChanged
        SliderItem1.Text = SliderItem1.Value.ToString & "%"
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

    ''' <summary>
    ''' Opens the settings dialog on its fifth tab (index 4).
    ''' </summary>
    Private Sub ButtonItem6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonItem6.Click
        appsettings.SuperTabControl1.SelectedTabIndex = 4
        appsettings.ShowDialog()
    End Sub

    ''' <summary>
    ''' ButtonItem9, 10 and 11 all open the same summary form, on tabs 0, 1 and 2.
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

    ''' <summary>
    ''' Same toggle as bookmarksnotif_Click. The caption names the action the next click will take.
    ''' </summary>
    Private Sub ButtonItem4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonItem4.Click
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

    Private Sub ButtonItem13_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonItem13.Click
        downloadmanager.linkckicl()
        downloadmanager.Show()

    End Sub

    Private Sub ButtonItem12_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonItem12.Click
        stp.start()
    End Sub

    Private Sub Picturebox4_Click1(ByVal sender As Object, ByVal e As EventArgs) Handles Picturebox4.Click
        stp.start()
    End Sub


    Private Sub searchenginespecifier_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles searchenginespecifier.Click

    End Sub
    ''' <summary>
    ''' Backslashes are escaped before quotes so the backslashes added for quotes are not doubled:
    ''' a"b\c becomes "a\"b\\c" inside the JavaScript string. The checkbox supplies the
    ''' case-sensitivity argument of window.find.
    ''' </summary>
    Private Sub find()
        If search.ShowDialog = Windows.Forms.DialogResult.Yes Then
            MyWebControl.ExecuteJavascript("window.find(""" & search.searchtext.Text.Replace("\", "\\").Replace("""", "\""") & """, " & search.CheckBoxX1.Checked.ToString.ToLower & ", false);")
        End If

    End Sub

    Private Sub ButtonItem14_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonItem14.Click
        find()
    End Sub

    Private Sub PictureBox3_Click_1(ByVal sender As Object, ByVal e As EventArgs)
        gofullscreen()
    End Sub

    ''' <summary>
    ''' The touch keyboard types into the page if the web control has focus, otherwise into the
    ''' address box.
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
