' Implements one browser tab as a user control built around an Awesomium web control. Text from
' the address combo box goes to navigatepropogate, which does one of three things: loads it as a
' URL, runs a keyword command that starts a system tool or another form, or searches for it by
' prefixing the configured search string. Web control events then update the interface: address
' and document-ready events rewrite the combo box, and frame loading events show and hide a status
' label. On each completed frame the address is coloured by its scheme and certificate state.
' hascerterror links those two steps and must be refreshed before detectsting reads it, while
' failed loads become stored HTML error pages or a toast.
Imports DevComponents.DotNetBar
Imports Awesomium.Core
Imports Awesomium.Windows.Forms
Imports System.IO
Imports System.Security.Cryptography.X509Certificates
Imports DORRODEX_WEBLINK_BASE_DLL
Imports System.Runtime.InteropServices
Imports DevComponents.DotNetBar.Controls

Namespace RENRIVO
Partial Public Class userinterface
    Inherits System.Windows.Forms.UserControl

    Friend tabno As Integer = 0
    Dim isfullscreen As Boolean = False
    Public WithEvents vox As New SpeechLib.SpVoice
    ''' <summary>
    ''' Overwritten on every completed frame load from the control's certificate flag, so it
    ''' reflects the most recent frame rather than the whole page.
    ''' </summary>
    Dim hascerterror As Boolean = False
    Friend isdictating As Boolean = False
    Public RateOfSpeech As Integer = 2
    Dim resx As New Resourcemanager
    Dim itemSelected As Integer = -1

    Private Sub allocate()

        faviconholder.Image = resx.returnfaviconholder

    End Sub

    ''' <summary>
    ''' Input is tested against prefixes in the order written and the first match wins, so a keyword
    ''' catches any input that merely begins with it; for example 'homework' takes the home branch.
    ''' Command branches first reset the combo box to the current address so the typed keyword does
    ''' not stay in it.
    ''' </summary>
    Private Sub navigatepropogate(ByVal userinput As String)
        Try
            If userinput.StartsWith("http://") Then

                MyWebControl.Source = New Uri(userinput)

            ElseIf userinput.StartsWith("https://") Then

                MyWebControl.Source = New Uri(userinput)

            ElseIf userinput.StartsWith("file://") Then

                MyWebControl.Source = New Uri(userinput)

            ElseIf userinput.StartsWith("ping:") Then
                ComboBox1.Text = MyWebControl.Source.AbsoluteUri
                ' Drops the five-character 'ping:' prefix and pings only when CheckHostName
                ' recognises a DNS name or IP address; for example 'ping:localhost' runs 'ping
                ' localhost', while 'ping:a b' does nothing.
                If Uri.CheckHostName(userinput.Substring(5)) <> UriHostNameType.Unknown Then
                    ' The /k switch keeps the console open after ping ends, so its output stays
                    ' readable.
                    Process.Start("cmd.exe", "/k ping " & userinput.Substring(5))
                End If

            ElseIf userinput.StartsWith("ftps://") Then

                MyWebControl.Source = New Uri(userinput)

            ElseIf userinput.StartsWith("ftp://") Then

                MyWebControl.Source = New Uri(userinput)

            ElseIf userinput.StartsWith("w3.") Then


            ElseIf userinput.StartsWith("file://") Then
                MyWebControl.Source = New Uri(userinput)
            ElseIf userinput.StartsWith("reboot") Then
                ComboBox1.Text = MyWebControl.Source.AbsoluteUri
                ' shutdown.exe -r restarts Windows; the logoff and shutdown keywords below pass -l
                ' and -s in the same way.
                Process.Start("shutdown.exe", "-r")
            ElseIf userinput.StartsWith("settings") Then
                ComboBox1.Text = MyWebControl.Source.AbsoluteUri
                appsettings.ShowDialog()
            ElseIf userinput.StartsWith("control") Then
                ComboBox1.Text = MyWebControl.Source.AbsoluteUri
                Try
                    Process.Start("control.exe")
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                End Try
            ElseIf userinput.StartsWith("logoff") Then
                ComboBox1.Text = MyWebControl.Source.AbsoluteUri
                Process.Start("shutdown.exe", "-l")
            ElseIf userinput.StartsWith("taskmanager") Then
                ComboBox1.Text = MyWebControl.Source.AbsoluteUri
                Try
                    Process.Start("taskmgr.exe")
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                End Try
            ElseIf userinput.StartsWith("help") Then
                Try
                    ComboBox1.Text = MyWebControl.Source.AbsoluteUri
                    Process.Start(Application.StartupPath & "\webhelp.exe")
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                End Try
            ElseIf userinput.StartsWith("shortcuts") Then
                ComboBox1.Text = MyWebControl.Source.AbsoluteUri
                MsgBox(My.Settings.shrts, MsgBoxStyle.Information)
            ElseIf userinput.StartsWith("lock") Then
                ComboBox1.Text = MyWebControl.Source.AbsoluteUri
                LockWorkStation()
            ElseIf userinput.StartsWith("shutdown") Then
                ComboBox1.Text = MyWebControl.Source.AbsoluteUri
                Process.Start("shutdown.exe", "-s")
            ElseIf userinput.StartsWith("downloads") Then
                ComboBox1.Text = MyWebControl.Source.AbsoluteUri
                downloadmanager.ShowDialog()
            ElseIf userinput.StartsWith("home") Then
                MyWebControl.GoToHome()
            ElseIf userinput.StartsWith("bookmarks") Then

                ComboBox1.Text = MyWebControl.Source.AbsoluteUri
                ' Selects the tab at index 1 of summary's tab control before showing the form.
                summary.SuperTabControl1.SelectedTabIndex = 1
                summary.Show()
            ElseIf userinput.StartsWith("new tab") Then
                ComboBox1.Text = MyWebControl.Source.AbsoluteUri
                ' The shared tab counter on form1 is raised before the tab exists, then a fresh
                ' userinterface is placed in the new tab's attached control, and SelectNextTab
                ' moves the selection forward one tab.
                increasecount()
                form1.SuperTabControl1.CreateTab("New Tab").AttachedControl.Controls.Add(New userinterface())
                form1.SuperTabControl1.SelectNextTab()

            ElseIf userinput.StartsWith("exit") Then
                ComboBox1.Text = MyWebControl.Source.AbsoluteUri
                Application.Exit()
            ElseIf userinput.StartsWith("cmds") Then
                ComboBox1.Text = MyWebControl.Source.AbsoluteUri
                Dim str As String = "'settings' - Opens application settings" & vbNewLine & _
                    "'downloads' - Opens download manager" & vbNewLine & _
                    "'bookmarks' - Opens bookmarks manager" & vbNewLine & _
                    "'taskmanager' - Opens the windows task manager" & vbNewLine & _
                    "'new tab' - Adds new tab to the browser" & vbNewLine & _
                    "'exit' - Closes the Application" & vbNewLine & _
                    "'reboot' - Restarts the computer" & vbNewLine & _
                    "'shutdown' - Shuts down the computer" & vbNewLine & _
                    "'logoff' - Logs off the computer" & vbNewLine & _
                    "'lock' - Locks the computer" & vbNewLine & _
                    "'control' - Opens the control panel" & vbNewLine & _
                    "'ping:websitename' pings the website"
                MsgBox("Command Line Arguments for faster execution:" & vbNewLine & vbNewLine & str, MsgBoxStyle.Information)
            ElseIf ComboBox1.Text.Contains(".") And ComboBox1.Text.Contains(" ") Then
                MyWebControl.Source = Utilities.ToUri(My.Settings.currentsearchstring & ComboBox1.Text)
            ElseIf ComboBox1.Text.Contains(".") Then
                MyWebControl.Source = Utilities.ToUri("http://" & userinput)

            Else
                MyWebControl.Source = Utilities.ToUri(My.Settings.currentsearchstring & ComboBox1.Text)
            End If
        Catch ex As Exception
            ' Any exception in the branches above, such as a UriFormatException from New Uri on
            ' malformed input, ends in a search for the combo box text.
            MyWebControl.Source = Utilities.ToUri(My.Settings.currentsearchstring & ComboBox1.Text)
        End Try

    End Sub

    Private Sub ComboBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox1.KeyDown

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picturebox1.Click
        If MyWebControl.CanGoBack Then
            MyWebControl.GoBack()
        End If
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picturebox2.Click
        If MyWebControl.CanGoForward Then
            MyWebControl.GoForward()
        End If
    End Sub

    Private Sub increasecount()
        form1.count = form1.count + 1
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim newtab As New userinterface
        form1.inccount()
        form1.SuperTabControl1.CreateTab("New Tab").AttachedControl.Controls.Add(newtab)
        form1.SuperTabControl1.SelectNextTab()
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        appsettings.ShowDialog()
    End Sub

    Public Sub New()
        InitializeComponent()
        ' The data path and preferences are copied from stp's session provider right after
        ' InitializeComponent, so this tab's provider points at the same data path and settings.
        WebSessionProvider1.DataPath = stp.WebSessionProvider1.DataPath
        WebSessionProvider1.Preferences = stp.WebSessionProvider1.Preferences
        Me.Dock = DockStyle.Fill
    End Sub

    'We are going to be using a different WebView
    'for our pop-up windows, but otherwise have the 
    'same basic functionality.


    Public Sub New(ByVal nativeView As IntPtr, ByVal url As Uri)
        InitializeComponent()
        ' NativeView is assigned before Source, so the URL goes to the view passed in by the
        ' caller. Unlike the parameterless constructor, this one leaves the session provider and
        ' docking untouched.
        MyWebControl.NativeView = nativeView
        MyWebControl.Source = url
        IWebViewBindingSource.DataSource = MyWebControl
    End Sub

    ''' <summary>
    ''' Colours the address by its prefix. 'https' and 'ftps' give ForestGreen, or DarkRed while
    ''' hascerterror is True, and every other scheme gives SlateGray.
    ''' </summary>
    Private Sub detectsting(ByVal str As String)
        If str.StartsWith("https") Then
            If hascerterror = True Then
                ComboBox1.ForeColor = Color.DarkRed
            Else
                ComboBox1.ForeColor = Color.ForestGreen
            End If
        ElseIf str.StartsWith("ftps") Then
            If hascerterror = True Then
                ComboBox1.ForeColor = Color.DarkRed
            Else
                ComboBox1.ForeColor = Color.ForestGreen
            End If
        Else
            ComboBox1.ForeColor = Color.SlateGray
        End If
    End Sub

    Private Sub MyWebControl_AddressChanged(ByVal sender As System.Object, ByVal e As Awesomium.Core.UrlEventArgs) Handles MyWebControl.AddressChanged
        ' Addresses beginning with 'data:' are kept out of the combo box, so the last real address
        ' stays shown; this test reads Source rather than e.Url.
        If MyWebControl.Source.ToString.StartsWith("data:") Then

            Exit Sub
        End If
        ComboBox1.Text = e.Url.ToString
    End Sub

    Private Sub MyWebControl_BackgroundImageChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MyWebControl_BeginNavigation(ByVal sender As System.Object, ByVal e As Awesomium.Core.UrlEventArgs)
        targeturlandprocessingshower.Text = " Connecting to " & MyWebControl.Source.Host & " .... "
        targeturlandprocessingshower.Show()

    End Sub

    Private Sub MyWebControl_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MyWebControl.Focus()
    End Sub

    Private Sub MyWebControl_ControlAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.ControlEventArgs)

    End Sub

    Private Sub MyWebControl_Crashed(ByVal sender As System.Object, ByVal e As Awesomium.Core.CrashedEventArgs) Handles MyWebControl.Crashed
        Try
            ' If reweb.exe cannot be started from the application folder, its exception message is
            ' shown instead.
            Process.Start(Application.StartupPath & "\reweb.exe", "DORRODEX-APP-DIAG-SERVICEERROR-INIT-2545Browser.Plugin.has.been.crahsed.because.of.an.unwanted.activity.noticed.in.the.web.browser")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub MyWebControl_CreateSurface(ByVal sender As Object, ByVal e As Awesomium.Core.CreateSurfaceEventArgs)

    End Sub

    Private Sub MyWebControl_CursorChanged(ByVal sender As System.Object, ByVal e As Awesomium.Core.CursorChangedEventArgs)
        If e.CursorType = CType(39, CursorType) Then
        End If

    End Sub

    Private Sub MyWebControl_CursorChanged1(sender As System.Object, e As System.EventArgs) Handles MyWebControl.CursorChanged
        ' Every cursor change on the control forces the wait cursor; CursorChanged2 handles the
        ' same event but does nothing.
        MyWebControl.Cursor = Cursors.WaitCursor
    End Sub

    Private Sub MyWebControl_CursorChanged2(sender As Object, e As EventArgs) Handles MyWebControl.CursorChanged

    End Sub

    Private Sub MyWebControl_Disposed(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub mywebcontrollogin(ByVal data As String)
        Dim username, password As String
        Dim result As Object
        username = "sample.user"
        password = "PASSWORD_PLACEHOLDER"
        ' The values are spliced into script with String.Format and written into the first element
        ' named 'Email' and the first named 'Passwd'.
        result = MyWebControl.ExecuteJavascriptWithResult(String.Format("document.getElementsByName('Email')[0].value = '{0}';", username))
        result = MyWebControl.ExecuteJavascriptWithResult(String.Format("document.getElementsByName('Passwd')[0].value = '{0}';", password))
    End Sub

    Private Sub checkforusernameandpass()
        ' Four fields are read by id, and each result is compared with the text 'undefined', which
        ' the code treats as the field being absent.
        Dim email As String = MyWebControl.ExecuteJavascriptWithResult("document.getElementById('Email').value;").ToString
        Dim yahoopass As String
        Dim uname As String = MyWebControl.ExecuteJavascriptWithResult("document.getElementById('Username').value;").ToString
        Dim pass As String = MyWebControl.ExecuteJavascriptWithResult("document.getElementById('Passwd').value;").ToString
        yahoopass = MyWebControl.ExecuteJavascriptWithResult("document.getElementById('Password').value;").ToString

        If email <> "undefined" Or uname <> "undefined" Then
            Dim usrnm As String
            Dim passd As String
            If email = "undefined" Then
                usrnm = uname
            Else
                usrnm = email
            End If
            If pass = "undefined" Then
                passd = yahoopass
            Else
                passd = pass
            End If

            ' Nothing checks for an existing entry, so each call on the same page appends another
            ' copy to formfilldata.
            My.Settings.formfilldata.Add(MyWebControl.Source.ToString & "$$" & usrnm & "$$" & passd)
        End If
    End Sub

    Private Sub MyWebControl_DocumentReady(ByVal sender As System.Object, ByVal e As Awesomium.Core.UrlEventArgs) Handles MyWebControl.DocumentReady
        ' RunWorkerAsync throws InvalidOperationException on a busy worker, so the worker is only
        ' started when idle.
        If BackgroundWorker1.IsBusy Then
        Else
            BackgroundWorker1.RunWorkerAsync()
        End If
        ' Unlike AddressChanged, this 'data:' test reads the event URL, not Source.
        If e.Url.ToString.StartsWith("data:") Then
            Exit Sub
        End If
        ComboBox1.Text = e.Url.ToString
    End Sub

    Private Function calcspeed(ByVal speed As Long)
        ' In VB, / is floating division, and Convert.ToInt32 rounds half to even; for example 2560
        ' bytes gives 2.5, which becomes '2 Kbps'. With no As clause the return type is Object.
        Return Convert.ToInt32(speed / 1024).ToString & " Kbps"
    End Function

    Private Sub MyWebControl_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs)
        Dim data As Object = e.Data.GetData(DataFormats.FileDrop)

    End Sub

    Private Sub MyWebControl_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MyWebControl_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs)

    End Sub

    Private Sub MyWebControl_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub MyWebControl_LoadingFrame(ByVal sender As System.Object, ByVal e As Awesomium.Core.LoadingFrameEventArgs) Handles MyWebControl.LoadingFrame
        ' Raised as each frame starts loading, sub-frames included, so the label can reappear
        ' after the main page has loaded. It is hidden again on completion or failure.
        targeturlandprocessingshower.Text = " Transferring data from " & MyWebControl.Source.Host & " via Internet... "
        targeturlandprocessingshower.Show()

    End Sub

    Private Sub MyWebControl_LoadingFrameComplete(ByVal sender As System.Object, ByVal e As Awesomium.Core.FrameEventArgs) Handles MyWebControl.LoadingFrameComplete
        ' The certificate flag must be refreshed before detectsting reads it. e.Url is the
        ' completed frame's URL, so a sub-frame can recolour the address.
        If MyWebControl.HasCertificateError = True Then
            hascerterror = True
        Else
            hascerterror = False
        End If
        detectsting(e.Url.ToString)
        MyWebControl.Focus()
        targeturlandprocessingshower.Hide()
        If MyWebControl.Source.AbsoluteUri.StartsWith("https://") Then

        End If


    End Sub

    Private Sub changebaricon(ByVal str As String)

    End Sub

    'This event will get fired every time a sub-frame 
    'fails to complete loading.

    Private Sub MyWebControl_LoadingFrameFailed(ByVal sender As System.Object, ByVal e As Awesomium.Core.LoadingFrameFailedEventArgs) Handles MyWebControl.LoadingFrameFailed
        ' The label is hidden first, then specific error codes each load an HTML page stored in
        ' settings in place of the failed page.
        targeturlandprocessingshower.Hide()
        If e.ErrorCode = CType(-106, WebErrorCode) Then
            MyWebControl.LoadHTML(My.Settings.dnsnotreslovedhtml)
        ElseIf e.ErrorCode = CType(-118, WebErrorCode) Then
            MyWebControl.LoadHTML(My.Settings.requesttimedout)
        ElseIf e.ErrorCode = CType(-404, WebErrorCode) Then
            MyWebControl.LoadHTML(My.Settings.notfoundhtml)
        ElseIf e.ErrorCode = CType(-105, WebErrorCode) Then
            MyWebControl.LoadHTML(My.Settings.sitenotfoundhtml)
        ElseIf e.ErrorCode = CType(-401, WebErrorCode) Then
            MyWebControl.LoadHTML(My.Settings.cachereaderror)
        ElseIf e.ErrorCode = CType(-400, WebErrorCode) Then
            MyWebControl.LoadHTML(My.Settings.cachemisshtml)
        ElseIf e.ErrorCode = CType(-3, WebErrorCode) Then
            ' For this code, http, https, ftp and ftps URLs are left alone. Any other scheme, such
            ' as a 'mailto:' link, goes to Process.Start only after Dialog4 returns OK, which
            ' hands it to the program registered for that scheme.
            If e.Url.ToString.StartsWith("http://") Then

            ElseIf e.Url.ToString.StartsWith("https://") Then

            ElseIf e.Url.ToString.StartsWith("ftps://") Then

            ElseIf e.Url.ToString.StartsWith("ftp://") Then

            Else
                Dim di As New Dialog4
                If di.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                    Try
                        Process.Start(e.Url.ToString)
                    Catch ex As Exception
                        shownotiffscreen("Oops! It seems that the app that handles this protocol is not installed on the PC or there is some error!")
                    End Try
                End If
            End If
        Else
            ' The position and colours are shared DotNetBar settings, so they also apply to later
            ' toasts elsewhere. The message joins the error code name directly to its description,
            ' followed by a hint line.
            ToastNotification.DefaultToastPosition = CType(1, eToastPosition)
            ToastNotification.ToastForeColor = Color.White
            ToastNotification.ToastBackColor = Color.Black
            ToastNotification.Show(MyWebControl, "" & e.ErrorCode.ToString & e.ErrorDescription & vbNewLine & _
"Try reloading the page or checking your Internet connection or Firewall settings")

        End If
    End Sub

    Private Sub knowmoreabouterrorcodes()
        ' form1's window state is stored in windowsstate before form1 is minimised. The popup
        ' shares this tab's WebSession, has popupclosing attached to its FormClosing, and is shown
        ' maximised without blocking.
        windowsstate = form1.WindowState
        Dim pu As New popup
        AddHandler pu.FormClosing, AddressOf popupclosing
        pu.popupcontrol.WebSession = MyWebControl.WebSession
        pu.popupcontrol.Source = New Uri("http://weblink.example/errorcodes.html")
        pu.WindowState = FormWindowState.Maximized
        form1.WindowState = FormWindowState.Minimized
        pu.Show()
    End Sub

End Class
End Namespace
