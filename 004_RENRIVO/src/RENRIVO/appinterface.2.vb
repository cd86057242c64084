' Implements one browser tab as a user control around an Awesomium web view, with an address box
' that takes either addresses or typed commands. Input goes through navigatepropogate, which loads
' recognised schemes, runs a command, or searches with the default engine if that step throws. Web
' view events drive the status text, the address box colour and the error pages.
' LoadingFrameComplete must set hascerterror before detectsting reads it. Keyboard shortcuts, link
' menus, downloads, page search and speech all work on the same view and on shared state such as
' targetlinkprocessor and selectedtext.
Imports System.Runtime.InteropServices
Imports System.Threading
Imports Awesomium.Core
Imports DevComponents.DotNetBar
Imports DORRODEX_WEBLINK_BASE_DLL
Imports SpeechLib

Namespace RENRIVO
Partial Public Class appinterface
    Inherits System.Windows.Forms.UserControl

    Friend tabno As Integer = 0
    Dim isfullscreen As Boolean = False

    ''' <summary>
    ''' Speech voice declared WithEvents so its events can be handled in this class; speakthelines
    ''' reads the current selection aloud with it.
    ''' </summary>
    Public WithEvents vox As SpeechLib.SpVoice = New SpVoice

    ''' <summary>
    ''' Set on each LoadingFrameComplete from the view's certificate state and read by detectsting
    ''' to pick the address box colour.
    ''' </summary>
    Dim hascerterror As Boolean = False
    ''' <summary>
    ''' Set to True when reading aloud starts in speakthelines.
    ''' </summary>
    Friend isdictating As Boolean = False
    Public RateOfSpeech As Integer = 2
    Dim resx As Resourcemanager = New Resourcemanager

    Dim itemSelected As Integer = -1

    Private Sub allocate()
        ' Shows the resource manager's placeholder image in the favicon box.
        faviconholder.Image = resx.returnfaviconholder()
    End Sub

    Private Sub navigatepropogate(userinput As String)
        ' Input is matched by prefix in order, so the first branch that matches wins, and any
        ' command word with extra text after it (for example "settings now") still runs. Input
        ' that matches no branch does nothing. If any branch throws, such as a malformed address,
        ' the Catch below runs a search instead.
        Try
            If userinput.StartsWith("http://") Then
                MyWebControl.Source = New Uri(userinput)
            ElseIf userinput.StartsWith("https://") Then
                MyWebControl.Source = New Uri(userinput)
            ElseIf userinput.StartsWith("file://") Then
                MyWebControl.Source = New Uri(userinput)
            ElseIf userinput.StartsWith("ping:") Then
                ' Puts the current page address back into the box so the command text does not
                ' stay there after it runs.
                ComboBox1.Text = MyWebControl.Source.AbsoluteUri
                ' Drops the five-character "ping:" prefix and surrounding spaces, so "ping:
                ' example.org" becomes "example.org".
                Dim pinghost As String = userinput.Substring(5).Trim()
                ' Only a host name or IP address that CheckHostName recognises is passed on to the
                ' command line; anything else is ignored silently.
                If Uri.CheckHostName(pinghost) <> UriHostNameType.Unknown Then
                    ' The /k switch keeps the console window open after ping finishes so the
                    ' results stay visible.
                    Process.Start("cmd.exe", "/k ping " & pinghost)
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
                ' The -r switch of shutdown.exe restarts the machine.
                Process.Start("shutdown.exe", "-r")
            ElseIf userinput.StartsWith("settings") Then
                ComboBox1.Text = MyWebControl.Source.AbsoluteUri
                ' Modal: the tab waits here until the settings dialog closes.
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
                ' The -l switch of shutdown.exe logs off the current user.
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
                ' Locks the Windows session; the browser itself keeps running.
                LockWorkStation()
            ElseIf userinput.StartsWith("shutdown") Then
                ComboBox1.Text = MyWebControl.Source.AbsoluteUri
                ' The -s switch of shutdown.exe shuts the machine down.
                Process.Start("shutdown.exe", "-s")
            ElseIf userinput.StartsWith("downloads") Then
                ComboBox1.Text = MyWebControl.Source.AbsoluteUri
                downloadmanager.ShowDialog()
            ElseIf userinput.StartsWith("home") Then
                ' Loads the home page set for this web view.
                MyWebControl.GoToHome()
            ElseIf userinput.StartsWith("bookmarks") Then
                ComboBox1.Text = MyWebControl.Source.AbsoluteUri
                ' Tab index 1 of the summary window is the one this class opens for bookmarks, and
                ' Ctrl+Alt+B opens the same one.
                summary.SuperTabControl1.SelectedTabIndex = 1
                summary.Show()
            ElseIf userinput.StartsWith("new tab") Then
                ComboBox1.Text = MyWebControl.Source.AbsoluteUri
                ' Increments the shared tab counter on form1 before the tab is created.
                increasecount()
                ' The new tab hosts a fresh userinterface control, not another appinterface.
                form1.SuperTabControl1.CreateTab("New Tab").AttachedControl.Controls.Add(New userinterface)
                form1.SuperTabControl1.SelectNextTab()
            ElseIf userinput.StartsWith("exit") Then
                ComboBox1.Text = MyWebControl.Source.AbsoluteUri
                Application.Exit()
            ElseIf userinput.StartsWith("cmds") Then
                ComboBox1.Text = MyWebControl.Source.AbsoluteUri
                Dim cmdlist As String = "'settings' - Opens application settings" & vbNewLine &
                    "'downloads' - Opens download manager" & vbNewLine &
                    "'bookmarks' - Opens bookmarks manager" & vbNewLine &
                    "'taskmanager' - Opens the windows task manager" & vbNewLine &
                    "'new tab' - Adds new tab to the browser" & vbNewLine &
                    "'exit' - Closes the Application" & vbNewLine &
                    "'reboot' - Restarts the computer" & vbNewLine &
                    "'shutdown' - Shuts down the computer" & vbNewLine &
                    "'logoff' - Logs off the computer" & vbNewLine &
                    "'lock' - Locks the computer" & vbNewLine &
                    "'control' - Opens the control panel" & vbNewLine &
                    "'ping:websitename' pings the website"
                ' The command list is built by hand, so it has to be updated whenever a branch
                ' above is added or renamed.
                MsgBox("Command Line Arguments for faster execution:" & vbNewLine & vbNewLine & cmdlist, MsgBoxStyle.Information)
            End If
        Catch ex As Exception
            MyWebControl.Source = Utilities.ToUri(My.Settings.searchenginestringcollection(0) & ComboBox1.Text & "&browser=DORRODEX Weblink&version=" & Application.ProductVersion.ToString)
        End Try
    End Sub

    Private Sub ComboBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles ComboBox1.KeyDown

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles Picturebox1.Click
        ' Moves back only when the view has history, so the click does nothing on the first page.
        If MyWebControl.CanGoBack Then
            MyWebControl.GoBack()
        End If
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles Picturebox2.Click
        If MyWebControl.CanGoForward Then
            MyWebControl.GoForward()
        End If
    End Sub

    Private Sub increasecount()
        ' Reads and writes the tab counter directly; PictureBox4_Click uses form1.inccount for the
        ' same purpose.
        form1.count = form1.count + 1
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs)
        Dim newinterface As userinterface = New userinterface
        form1.inccount()
        form1.SuperTabControl1.CreateTab("New Tab").AttachedControl.Controls.Add(newinterface)
        form1.SuperTabControl1.SelectNextTab()
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs)
        appsettings.ShowDialog()
    End Sub

    Public Sub New()
        InitializeComponent()
        ' Copies the data path and preferences from stp's session provider so this tab uses the
        ' same profile storage and settings. This has to come after InitializeComponent, which
        ' creates WebSessionProvider1.
        WebSessionProvider1.DataPath = stp.WebSessionProvider1.DataPath
        WebSessionProvider1.Preferences = stp.WebSessionProvider1.Preferences

        ' Fills the tab page the control is added to.
        Dock = DockStyle.Fill

    End Sub

    ''' <summary>
    ''' Used to host a view that already exists: the given native view is attached first, then
    ''' navigated to url.
    ''' </summary>
    Public Sub New(ByVal nativeView As IntPtr, ByVal url As Uri)
        ' Initialize the user interface component
        InitializeComponent()


        ' Set the NativeView property to the provide view instance
        MyWebControl.NativeView = nativeView
        MyWebControl.Source = url
        ' Points the binding source at the web view so controls bound through it follow the view's
        ' properties.
        IWebViewBindingSource.DataSource = MyWebControl
    End Sub

    Private Sub detectsting(str As String)
        ' "https" and "ftps" addresses turn green, or dark red when the last loaded frame had a
        ' certificate error. Every other address turns slate gray, whatever the certificate state.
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

    Private Sub MyWebControl_AddressChanged(sender As Object, e As UrlEventArgs) Handles MyWebControl.AddressChanged

    End Sub

    Private Sub MyWebControl_BackgroundImageChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub MyWebControl_BeginNavigation(sender As Object, e As UrlEventArgs)
        ' Status text names the host of the current Source.
        targeturlandprocessingshower.Text = " Connecting to " & MyWebControl.Source.Host & " .... "
        targeturlandprocessingshower.Show()
    End Sub

    Private Sub MyWebControl_Click(sender As Object, e As EventArgs)
        MyWebControl.Focus()
    End Sub

    Private Sub MyWebControl_ControlAdded(sender As Object, e As ControlEventArgs)

    End Sub

    Private Sub MyWebControl_Crashed(sender As Object, e As CrashedEventArgs) Handles MyWebControl.Crashed
        Try
            ' Launches reweb.exe from the application folder with a fixed argument string. If it
            ' cannot be started, the error is shown in a message box.
            Process.Start(Application.StartupPath & "\reweb.exe", "DORRODEX-APP-DIAG-SERVICEERROR-INIT-2545Browser.Plugin.has.been.crahsed.because.of.an.unwanted.activity.noticed.in.the.web.browser")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub MyWebControl_CreateSurface(sender As Object, e As CreateSurfaceEventArgs)

    End Sub

    Private Sub MyWebControl_CursorChanged(sender As Object, e As CursorChangedEventArgs)
        If e.CursorType = CursorType.ZoomIn Then

        End If

    End Sub

    Private Sub MyWebControl_CursorChanged1(sender As Object, e As EventArgs) Handles MyWebControl.CursorChanged
        ' Every cursor change on the view is answered by forcing the wait cursor onto the control.
        MyWebControl.Cursor = Cursors.WaitCursor
    End Sub

    Private Sub MyWebControl_CursorChanged2(sender As Object, e As EventArgs) Handles MyWebControl.CursorChanged

    End Sub

    Private Sub MyWebControl_Disposed(sender As Object, e As EventArgs) Handles MyWebControl.Disposed

    End Sub

    Private Sub mywebcontrollogin(data As String)
        Dim username As String = "user.name"
        Dim password As String = "PASSWORD_PLACEHOLDER"

        ' Fills the first element named "Email" by running script in the page; if the page has no
        ' such element, the script fails in the page and nothing is filled.
        MyWebControl.ExecuteJavascriptWithResult(String.Format("document.getElementsByName('Email')[0].value = '{0}';", username))
        ' Same approach for the first element named "Passwd".
        MyWebControl.ExecuteJavascriptWithResult(String.Format("document.getElementsByName('Passwd')[0].value = '{0}';", password))
    End Sub

    Private Sub MyWebControl_DocumentReady(sender As Object, e As UrlEventArgs) Handles MyWebControl.DocumentReady
        Dim sas As Boolean = BackgroundWorker1.IsBusy
        ' RunWorkerAsync throws InvalidOperationException while the worker is still running, so it
        ' is started only when it is idle.
        If sas Then

        Else
            BackgroundWorker1.RunWorkerAsync()
        End If

        ' data: addresses are not copied into the address box, so it keeps the last real address.
        ' The F5 handler relies on this when it re-navigates from the box.
        If e.Url.ToString.StartsWith("data:") Then
            Exit Sub
        End If

        ComboBox1.Text = e.Url.ToString()
    End Sub

    Private Sub createdownloadmanager(filename As String, url As String, totalsize As Long,
                                      completedsize As Long, downloadid As String,
                                      currentspeed As Long)

    End Sub

    Private Function calcspeed(speed As Long)
        ' Converts to kilobytes and rounds to the nearest whole number; Convert.ToInt32 rounds
        ' halves to the even number. For example, 2560 gives 2.5, which becomes "2 Kbps", while
        ' 3584 gives 3.5, which becomes "4 Kbps". With no declared return type, the function
        ' returns Object.
        Return Convert.ToInt32(speed / 1024.0).ToString & " Kbps"
    End Function

    Private Sub MyWebControl_DragOver(sender As Object, e As DragEventArgs)
        e.Data.GetData(DataFormats.FileDrop)
    End Sub

    Private Sub MyWebControl_HandleCreated(sender As Object, e As EventArgs)

    End Sub

    Private Sub MyWebControl_HelpRequested(sender As Object, hlpevent As HelpEventArgs)

    End Sub


    Private Sub MyWebControl_KeyDown(sender As Object, e As KeyEventArgs)

    End Sub

    Private Sub MyWebControl_LoadingFrame(sender As Object, e As LoadingFrameEventArgs) Handles MyWebControl.LoadingFrame
        ' Shown while frames load and hidden again by LoadingFrameComplete or LoadingFrameFailed.
        targeturlandprocessingshower.Text = " Transferring data from " & MyWebControl.Source.Host & " via Internet... "
        targeturlandprocessingshower.Show()

    End Sub

    Private Sub MyWebControl_LoadingFrameComplete(sender As Object, e As FrameEventArgs) Handles MyWebControl.LoadingFrameComplete


        ' Collapses the expandable side panel each time a frame finishes loading.
        ExpandableSplitter1.Expanded = False

        ' Must be set before detectsting below, which colours the address box from this flag.
        If MyWebControl.HasCertificateError Then
            hascerterror = True
        Else
            hascerterror = False
        End If

        detectsting(e.Url.ToString())

        ' Moves focus back to the page so keyboard shortcuts in PreviewKeyDown reach the view.
        MyWebControl.Focus()
        targeturlandprocessingshower.Hide()

        If MyWebControl.Source.AbsoluteUri.StartsWith("https://") Then

        End If

    End Sub

    Private Sub MyWebControl_LoadingFrameFailed(sender As Object, e As LoadingFrameFailedEventArgs) Handles MyWebControl.LoadingFrameFailed
        targeturlandprocessingshower.Hide()

        ' Each listed error code is answered by loading the HTML page stored in the named
        ' application setting in place of the failed page.
        If e.ErrorCode = -106 Then
            MyWebControl.LoadHTML(My.Settings.dnsnotreslovedhtml)

        ElseIf e.ErrorCode = -118 Then 'This means the connection was timed out
            MyWebControl.LoadHTML(My.Settings.requesttimedout)

        ElseIf (e.ErrorCode = -404) Then
            MyWebControl.LoadHTML(My.Settings.notfoundhtml)

        ElseIf (e.ErrorCode = -401) Then
            MyWebControl.LoadHTML(My.Settings.cachereaderror)

        ElseIf (e.ErrorCode = -105) Then
            MyWebControl.LoadHTML(My.Settings.sitenotfoundhtml)

        ElseIf (e.ErrorCode = -400) Then
            MyWebControl.LoadHTML(My.Settings.cachemisshtml)

        ElseIf (e.ErrorCode = -3) Then
            If e.Url.ToString.StartsWith("http://") Then

            ElseIf e.Url.ToString.StartsWith("https://") Then

            ElseIf e.Url.ToString.StartsWith("ftps://") Then

            ElseIf e.Url.ToString.StartsWith("ftp://") Then

            ElseIf e.Url.IsFile OrElse e.Url.IsUnc Then

            Else
                Dim sct As Dialog4 = New Dialog4
                ' Only on OK is the address handed to the shell, which opens it with the program
                ' registered for that scheme; a failure is reported through shownotiffscreen.
                If sct.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Try
                        Process.Start(e.Url.AbsoluteUri)
                    Catch ex As Exception
                        shownotiffscreen("Oops! It seems that the app that handles this protocol is not installed on the PC or there is some error!")
                    End Try
                End If
            End If

            'STRING CONDITIONS END HERE

        Else
            ' Every other error code shows a toast at the top centre of the view.
            ToastNotification.DefaultToastPosition = eToastPosition.TopCenter
            ToastNotification.ToastForeColor = Color.DarkGray
            ToastNotification.ToastBackColor = Color.White

            ' The code and the description are joined with no separator, followed by fixed advice
            ' on a new line.
            ToastNotification.Show(MyWebControl, "" & e.ErrorCode.ToString & e.ErrorDescription & vbNewLine & "Try reloading the page or checking your Internet connection or Firewall settings")
        End If
    End Sub

    Private Sub knowmoreabouterrorcodes()
        ' Saves the main window's state in windowsstate before minimising it, for use by
        ' popupclosing, which handles the popup's FormClosing event.
        windowsstate = form1.WindowState

        Dim sjs As popup = New popup
        AddHandler sjs.FormClosing, AddressOf popupclosing
        ' The popup shares this tab's web session, so it uses the same cookies and cache.
        sjs.popupcontrol.WebSession = MyWebControl.WebSession
        sjs.popupcontrol.Source = New Uri("http://weblink.example/errorcodes.html")
        sjs.WindowState = FormWindowState.Maximized
        form1.WindowState = FormWindowState.Minimized
        sjs.Show()
    End Sub


    Private Sub MyWebControl_PreviewKeyDown(sender As Object, e As PreviewKeyDownEventArgs) Handles MyWebControl.PreviewKeyDown
        ' Branch order matters: combinations with more modifier keys are tested before their
        ' subsets. Ctrl+Alt+S has to come before Ctrl+S and Ctrl+Alt+H before Ctrl+H, or the
        ' shorter combination would catch them first.
        If e.KeyCode = Keys.F5 Then
            ' Pages whose address starts with "data" are reloaded by navigating to the address box
            ' text; other pages are reloaded with Reload(True).
            If MyWebControl.Source.ToString.StartsWith("data") Then
                MyWebControl.Source = Utilities.ToUri(ComboBox1.Text)
            Else
                MyWebControl.Reload(True)
            End If

        ElseIf e.Control And e.KeyCode = (Keys.F) Then
            If search.ShowDialog = Windows.Forms.DialogResult.Yes Then
                ' Backslashes are escaped before double quotes so the search text stays inside the
                ' JavaScript string. For example, a"b becomes a\"b; escaping in the other order
                ' would double the backslash just added. The checkbox value becomes the lowercase
                ' "true" or "false" for the case-sensitive flag, and the search always runs
                ' forwards.
                MyWebControl.ExecuteJavascript("window.find(""" & search.searchtext.Text.Replace("\", "\\").Replace("""", "\""") & """, " & search.CheckBoxX1.Checked.ToString.ToLower & ", false);")
            End If

        ElseIf e.Control And e.Alt And e.KeyCode = Keys.O Then
            ospfcpanel.Show()

        ElseIf e.Control And e.Alt And e.Shift And e.KeyCode = (Keys.P) Then
            ' Ctrl+Alt+Shift+P opens settings on their second tab; Ctrl+Alt+S opens them on
            ' whatever tab was last selected.
            appsettings.SuperTabControl1.SelectedTabIndex = 1
            appsettings.ShowDialog()

        ElseIf e.Control And e.Alt And e.KeyCode = (Keys.S) Then
            appsettings.ShowDialog()
        ElseIf (e.Control And e.KeyCode = (Keys.S)) Then
            savepageasclick()
        ElseIf e.KeyCode = Keys.F11 Then
            gofullscreen()
        ElseIf e.Control And e.Alt And e.KeyCode = Keys.B Then
            summary.SuperTabControl1.SelectedTabIndex = 1
            summary.Show()
        ElseIf e.Control And e.Shift And e.KeyCode = Keys.B Then
            backupmanager.ShowDialog()

        ElseIf e.Control And e.Alt And e.KeyCode = Keys.H Then
            MyWebControl.GoToHome()

        ElseIf e.Control And e.KeyCode = (Keys.J) Then
            ' Ctrl+J, Ctrl+Alt+B and Ctrl+H each open the summary window on a different tab: 2, 1
            ' and 0 respectively.
            summary.SuperTabControl1.SelectedTabIndex = 2
            summary.Show()

        ElseIf e.Control And e.KeyCode = Keys.H Then
            summary.SuperTabControl1.SelectedTabIndex = 0
            summary.Show()


        ElseIf e.Alt And e.KeyCode = Keys.E Then
            exportaspdfclick()
        End If

    End Sub

    Private Sub MyWebControl_PrintComplete(sender As Object, e As PrintCompleteEventArgs)
        MsgBox("Export is complete!", MsgBoxStyle.Information)
    End Sub

    Private Sub MyWebControl_PrintFailed(sender As Object, e As PrintOperationEventArgs)
        MsgBox("The files cannot be exported, due to an unknown reason!", MsgBoxStyle.Critical)
    End Sub

    Private Sub MyWebControl_PrintRequest(sender As Object, e As PrintRequestEventArgs)

    End Sub

    Private Sub MyWebControl_SelectionChanged(sender As Object, e As WebSelectionEventArgs)

    End Sub

    Private Sub getimageattributes(x As Integer, y As Integer)
        ' Stores the coordinates in class fields for later image actions.
        imagex = x
        imagey = y
    End Sub


    Private Sub savelinkas()

        If targetlinkprocessor.ToString.Contains("?") Then
            Dim input As String = targetlinkprocessor.ToString
            Dim result As String = input.Substring(0, input.LastIndexOf("?"))
            Dim item As downloaditem = New downloaditem
            item.initiatedownload(New Uri(result))
            ' Each download gets its own item control in the download manager's panel, and the
            ' manager is shown without blocking this tab.
            downloadmanager.Panel2.Controls.Add(item)
            downloadmanager.Show()
        Else

            Dim item As downloaditem = New downloaditem
            item.initiatedownload(targetlinkprocessor)
            downloadmanager.Panel2.Controls.Add(item)
            downloadmanager.Show()
        End If

    End Sub

    Private Sub openlinkinnewtab()
        Dim actualinterface As userinterface = New userinterface
        form1.inccount()
        ' The flag and the Source are both set before the control is added to its new tab.
        actualinterface.hasurl = True
        actualinterface.MyWebControl.Source = targetlinkprocessor
        form1.SuperTabControl1.CreateTab("New Tab").AttachedControl.Controls.Add(actualinterface)
        form1.SuperTabControl1.SelectNextTab()
    End Sub

    Private Sub linkmenushow(a As Control, point As Point)

        Dim linkmenu As ContextMenu = New ContextMenu
        ' savelinkas takes no parameters; Visual Basic's relaxed delegate conversion lets it serve
        ' as an EventHandler all the same, and copylinkclick_Click below works the same way.
        Dim saveitem As MenuItem = New MenuItem("&Save Link as", New EventHandler(AddressOf savelinkas))
        Dim copyitem As MenuItem = New MenuItem("Copy Link &Location", New EventHandler(AddressOf copylinkclick_Click))
        linkmenu.MenuItems.Add(copyitem)
        linkmenu.MenuItems.Add("-")
        linkmenu.MenuItems.Add(saveitem)
        ' The menu opens at point, measured relative to control a.
        linkmenu.Show(a, point)
    End Sub

    'LINK RELATED OPERATIONS END HERE
    Private Sub copylinkclick_Click()
        ' Copies the link currently stored in targetlinkprocessor to the clipboard.
        Clipboard.SetText(targetlinkprocessor.ToString)
    End Sub

    Private Sub searchtext()
        Dim popupformenlarge As popup = New popup
        popupformenlarge.WindowState = FormWindowState.Maximized
        ' Searches for the selected text with the current search string prefix in a maximised
        ' modal popup.
        popupformenlarge.popupcontrol.Source = Utilities.ToUri(My.Settings.currentsearchstring & selectedtext)
        popupformenlarge.popupcontrol.Focus()
        popupformenlarge.ShowDialog()
    End Sub

    Private Sub speakthelines()
        isdictating = True
        ' With default flags, SpVoice.Speak is synchronous, so this call returns only after the
        ' whole selection has been spoken.
        vox.Speak(selectedtext)
    End Sub


End Class
End Namespace
