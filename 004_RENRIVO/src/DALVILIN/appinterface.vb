' A browser-tab user control built around an Awesomium web control. Text typed in the address
' combo box goes to navigatepropogate, which either sets the control's Source, runs a keyword
' command (system actions, dialogs, a new tab) or falls back to a search URL. Web control events
' then drive the UI: the address box and history, status text, the lock icon, error pages, the
' download chooser, context menus, select-element popups and new-window requests. Each
' DocumentReady starts a BackgroundWorker that probes the host for a favicon, and its completion
' handler sets the parent form's icon. Fields such as targetlinkprocessor, imagex/imagey and
' windowsstate carry values from the event that opens a menu or popup to the later handler that
' uses them.
Imports Awesomium.Core
Imports System.Net
Imports System.Collections.Specialized


Namespace DALVILIN
Public Class appinterface
    ''' <summary>
    ''' Written by BackgroundWorker1_DoWork and read in RunWorkerCompleted; it is True once a
    ''' favicon probe got a response, even if decoding the image then failed.
    ''' </summary>
    Private hasfavicon As Boolean
    ''' <summary>
    ''' Decoded favicon image. It is assigned only when both the fetch and Image.FromStream succeed,
    ''' so it can still hold the previous page's image, or Nothing, while hasfavicon is True.
    ''' </summary>
    Private favi As Drawing.Image
    Dim urlret, myBool As Boolean
    ''' <summary>
    ''' Set to True on new userinterface instances that are created with a preset Source (link in
    ''' new tab, new-window requests).
    ''' </summary>
    Friend hasurl As Boolean
    ''' <summary>
    ''' -1 is the "nothing chosen yet" sentinel. MyWebControl_ShowPopupMenu resets it to -1 and
    ''' pumps messages until a lbSelect click handler stores a real index.
    ''' </summary>
    Private itemSelected As Integer = -1
    ''' <summary>
    ''' Win32 import used by the "lock" keyword to lock the session without leaving the application.
    ''' </summary>
    Private Declare Function LockWorkStation Lib "user32.dll" () As Long
    Friend title As String
    Private Sub navigatepropogate(ByVal userinput As String)
        Try
            ' Text that already carries a scheme is handed to the control unchanged as a Uri.
            If userinput.StartsWith("http://") Then
                MyWebControl.Source = New Uri(userinput)
            ElseIf userinput.StartsWith("https://") Then
                MyWebControl.Source = New Uri(userinput)
            ElseIf userinput.StartsWith("file://") Then
                MyWebControl.Source = New Uri(userinput)
            ElseIf userinput.StartsWith("ftps://") Then
                MyWebControl.Source = New Uri(userinput)
            ElseIf userinput.StartsWith("ftp://") Then
                MyWebControl.Source = New Uri(userinput)
            ElseIf userinput.StartsWith("w3.") Then

            ElseIf userinput.StartsWith("file://") Then
                MyWebControl.Source = New Uri(userinput)
            ElseIf userinput.StartsWith("reboot") Then
                ' Each command branch first puts the current page address back into the box, so
                ' the typed keyword does not stay there after it runs.
                ComboBox1.Text = MyWebControl.Source.AbsoluteUri

                ' shutdown.exe with -r restarts the machine; -l (logoff) and -s (shutdown) below
                ' use the same tool.
                Process.Start("shutdown.exe", "-r")
            ElseIf userinput.StartsWith("settings") Then
                ComboBox1.Text = MyWebControl.Source.AbsoluteUri
                settings.ShowDialog()
            ElseIf userinput.StartsWith("control") Then
                ComboBox1.Text = MyWebControl.Source.AbsoluteUri
                Process.Start("control.exe")
            ElseIf userinput.StartsWith("logoff") Then
                ComboBox1.Text = MyWebControl.Source.AbsoluteUri
                Process.Start("shutdown.exe", "-l")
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
                ' The box is not reset here; AddressChanged overwrites it once the home page
                ' starts loading.
                MyWebControl.GoToHome()
            ElseIf userinput.StartsWith("bookmarks") Then
                ComboBox1.Text = MyWebControl.Source.AbsoluteUri
                bkm.ShowDialog()
            ElseIf userinput.StartsWith("new tab") Then
                ComboBox1.Text = MyWebControl.Source.AbsoluteUri
                ' Form1.count is bumped before the tab is created, matching the toolbar new-tab
                ' button in PictureBox4_Click.
                increasecount()
                Dim t As New userinterface
                ' CreateTab returns the new tab, whose AttachedControl panel receives a fresh
                ' userinterface. SelectNextTab then moves the selection forward from the current
                ' tab.
                Form1.SuperTabControl1.CreateTab("New Tab").AttachedControl.Controls.Add(t)
                Form1.SuperTabControl1.SelectNextTab()

            ElseIf userinput.StartsWith("exit") Then
                ComboBox1.Text = MyWebControl.Source.AbsoluteUri
                Application.Exit()
            ElseIf userinput.StartsWith("cmds") Then
                ComboBox1.Text = MyWebControl.Source.AbsoluteUri
                Dim helpme As String
                ' Help text for the "cmds" keyword. It lists the keyword branches above, so it
                ' must be edited together with them.
                helpme = "'settings' - Opens application settings" & vbCrLf & _
                         "'downloads' - Opens download manager" & vbCrLf & _
                         "'bookmarks' - Opens bookmarks manager" & vbCrLf & _
                         "'new tab' - Adds new tab to the browser" & vbCrLf & _
                         "'exit' - Closes the Application" & vbCrLf & _
                         "'reboot' - Restarts the computer" & vbCrLf & _
                         "'shutdown' - Shuts down the computer" & vbCrLf & _
                         "'logoff' - Logs off the computer" & vbCrLf & _
                         "'lock' - Locks the computer" & vbCrLf & _
                         "'control' - Opens the control panel"
                MsgBox("Command Line Arguments for faster execution:" + vbCrLf + vbCrLf + helpme, MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
            ElseIf ComboBox1.Text.Contains(".") Then
                MyWebControl.Source = Utilities.ToUri("http://" + userinput)
            ElseIf My.Settings.currentsearchengine = "Google" Then
                ' The search URL is provider string 0, then the box text exactly as typed, then a
                ' fixed query suffix.
                MyWebControl.Source = Utilities.ToUri(My.Settings.searchengineprovidorstring(0) & ComboBox1.Text & "&browser=DORRODEX Weblink&version=1.0.0.1")
            ElseIf My.Settings.currentsearchengine = "Yahoo" Then

            End If
        Catch ex As Exception
            ' The fallback always uses provider string 0, whatever engine is currently selected.
            MyWebControl.Source = Utilities.ToUri(My.Settings.searchengineprovidorstring(0) & ComboBox1.Text & "&browser=DORRODEX Weblink&version=1.0.0.1")
        End Try
    End Sub
    ''' <summary>
    ''' Enter shows notifpanel, navigates and then moves focus to the page, so the next keystrokes
    ''' go to the page. Ctrl+A selects the whole box text.
    ''' </summary>
    Private Sub ComboBox1_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            notifpanel.Show()
            navigatepropogate(ComboBox1.Text)
            MyWebControl.Focus()
        ElseIf e.Control And e.KeyCode = Keys.A Then
            ComboBox1.SelectAll()
        End If
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs)
        ' The CanGoBack/CanGoForward guards make the toolbar buttons do nothing at either end of
        ' the history.
        If MyWebControl.CanGoBack() Then
            MyWebControl.GoBack()
        End If
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs)
        If MyWebControl.CanGoForward() Then
            MyWebControl.GoForward()
        End If
    End Sub
    ''' <summary>
    ''' Form1.count is a counter shared by every tab. It goes up each time this control opens a new
    ''' tab.
    ''' </summary>
    Private Sub increasecount()
        Form1.count += 1
    End Sub
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs)
        increasecount()
        Dim t As New userinterface
        Form1.SuperTabControl1.CreateTab("New Tab").AttachedControl.Controls.Add(t)
        Form1.SuperTabControl1.SelectNextTab()
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs)
        settings.ShowDialog()
    End Sub
    ''' <summary>
    ''' The session of stp.MyWebControl is reused, so this tab shares that control's cookies and
    ''' cache. Dock Fill makes the tab fill its host panel.
    ''' </summary>
    Public Sub New()

        InitializeComponent()
        MyWebControl.WebSession = stp.MyWebControl.WebSession
        Me.Dock = DockStyle.Fill
    End Sub

    ''' <summary>
    ''' Wraps a native view that the engine has already created and binds IWebViewBindingSource to
    ''' the control. Unlike the parameterless constructor, it sets neither the session nor Dock.
    ''' </summary>
    Public Sub New(ByVal nativeView As IntPtr, ByVal url As System.Uri)
        ' This call is required by the designer.
        InitializeComponent()
        MyWebControl.NativeView = nativeView
        MyWebControl.Source = url
        IWebViewBindingSource.DataSource = MyWebControl

    End Sub
    Private Sub detectsting(ByVal str As String)
        If str.StartsWith("https") Then
            ComboBox1.ForeColor = Color.ForestGreen
        ElseIf str.StartsWith("ftps") Then
            ComboBox1.ForeColor = Color.ForestGreen
        Else
            ComboBox1.ForeColor = Color.SlateGray
        End If
    End Sub
    ''' <summary>
    ''' data: URLs are skipped, so they never appear in the box or in History. Every other address
    ''' is appended to My.Settings.History without a duplicate check, so revisits add repeated
    ''' entries.
    ''' </summary>
    Private Sub MyWebControl_AddressChanged(ByVal sender As Object, ByVal e As Awesomium.Core.UrlEventArgs) Handles MyWebControl.AddressChanged
        If e.Url.ToString.StartsWith("data:") Then
            Exit Sub
        End If
        ComboBox1.Text = e.Url.ToString
        ' The value recorded is MyWebControl.Source at this moment, not e.Url.
        My.Settings.History.Add(MyWebControl.Source.ToString)
    End Sub

    Private Sub MyWebControl_BackgroundImageChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Return

    End Sub

    Private Sub MyWebControl_BeginNavigation(ByVal sender As Object, ByVal e As Awesomium.Core.UrlEventArgs) Handles MyWebControl.BeginNavigation
        ' Uses the host of the current Source, which can still be the previous page while the new
        ' navigation begins.
        targeturlandprocessingshower.Text = " Connecting to " & MyWebControl.Source.Host & " ...."
        targeturlandprocessingshower.Show()
    End Sub

    Private Sub MyWebControl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyWebControl.Click
        MyWebControl.Focus()
    End Sub

    Private Sub MyWebControl_ControlAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.ControlEventArgs)
        Return

    End Sub

    ''' <summary>
    ''' Starts reweb.exe from the startup folder with the argument "webbrowsercrashed", then exits.
    ''' If Process.Start throws, for example because the file is missing, the message is shown and
    ''' the application keeps running.
    ''' </summary>
    Private Sub MyWebControl_Crashed(ByVal sender As Object, ByVal e As Awesomium.Core.CrashedEventArgs) Handles MyWebControl.Crashed
        Try
            Process.Start(Application.StartupPath & "\reweb.exe", "webbrowsercrashed")
            Application.Exit()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub MyWebControl_CreateSurface(ByVal sender As System.Object, ByVal e As Awesomium.Core.CreateSurfaceEventArgs)
        Return

    End Sub
    Private Sub MyWebControl_CursorChanged(sender As Object, e As CursorChangedEventArgs)
        If e.CursorType = CType(39, Awesomium.Core.CursorType) Then

        End If
    End Sub
    ''' <summary>
    ''' Several methods handle CursorChanged and each of them runs; this is the only one with a
    ''' body, and it sets WaitCursor on every cursor change.
    ''' </summary>
    Private Sub MyWebControl_CursorChanged1(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyWebControl.CursorChanged
        MyWebControl.Cursor = Cursors.WaitCursor
    End Sub
    Private Sub MyWebControl_CursorChanged2(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyWebControl.CursorChanged

    End Sub
    Private Sub MyWebControl_Disposed(ByVal sender As Object, ByVal e As System.EventArgs)
        Return

    End Sub

    ''' <summary>
    ''' RunWorkerAsync throws while the worker is busy, so this guard is needed. A page that
    ''' finishes during a running probe gets no probe of its own.
    ''' </summary>
    Private Sub MyWebControl_DocumentReady(ByVal sender As Object, ByVal e As Awesomium.Core.UrlEventArgs) Handles MyWebControl.DocumentReady
        If BackgroundWorker1.IsBusy Then
            Exit Sub
        End If
        BackgroundWorker1.RunWorkerAsync()

    End Sub
    ''' <summary>
    ''' Divides a byte count by 1024, and Convert.ToInt32 rounds half to even: 1536 gives 1.5 and "2
    ''' Kbps", while 2560 gives 2.5 and also "2 Kbps". With no As clause the return type is Object.
    ''' </summary>
    Private Function calcspeed(ByVal speed As Long)
        Dim chk As Int32
        chk = Convert.ToInt32(speed / 1024)
        Return chk.ToString & " Kbps"

    End Function
    ''' <summary>
    ''' The engine's own download is cancelled and the downloadselect dialog decides what happens.
    ''' OK creates a downloaditems that reuses this control's session, Yes creates a downloaditem,
    ''' and Cancel does nothing. For https URLs Button1 is disabled, so that option cannot be
    ''' picked.
    ''' </summary>
    Private Sub MyWebControl_Download(ByVal sender As Object, ByVal e As Awesomium.Core.DownloadEventArgs) Handles MyWebControl.Download
        Dim itm As downloaditems, itm1 As downloaditem
        If e.Url.OriginalString.StartsWith("https://") Then
            downloadselect.Button1.Enabled = False
        Else
            downloadselect.Button1.Enabled = True
        End If
        downloadselect.filename.Text = e.SuggestedFileName
        downloadselect.host.Text = MyWebControl.Source.Host
        ' Cancel is set before the modal dialog opens, so the engine never starts its own transfer
        ' while the user is choosing.
        e.Cancel = True
        downloadselect.ShowDialog()
        If downloadselect.DialogResult = Windows.Forms.DialogResult.OK Then
            itm = New downloaditems
            ' Giving the download view this session means it sends the same cookies as the page
            ' that triggered the download.
            itm.MyWebControl.WebSession = MyWebControl.WebSession
            itm.initiatedownload(e.Url)
            downloadmanager.Panel2.Controls.Add(itm)
            downloadmanager.Show()
        ElseIf downloadselect.DialogResult = Windows.Forms.DialogResult.Yes Then
            itm1 = New downloaditem
            itm1.initiatedownload(e.Url)
            downloadmanager.Panel2.Controls.Add(itm1)
            downloadmanager.Show()
        ElseIf downloadselect.DialogResult = Windows.Forms.DialogResult.Cancel Then

        End If
    End Sub
    Private Sub MyWebControl_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs)
        Dim o As Object
        o = e.Data.GetData(DataFormats.FileDrop)

    End Sub

    Private Sub MyWebControl_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs)
        Return

    End Sub

    Private Sub MyWebControl_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub
    Private Sub MyWebControl_LoadingFrame(sender As Object, e As LoadingFrameEventArgs) Handles MyWebControl.LoadingFrame
        ' LoadingFrame and LoadingFrameComplete/Failed switch the spinner on and off, and the
        ' Complete and Failed handlers hide the status text again.
        CircularProgress1.IsRunning = True
        targeturlandprocessingshower.Text = " Transferring data from " & MyWebControl.Source.Host & " via Internet..."
        targeturlandprocessingshower.Show()
    End Sub
    ''' <summary>
    ''' The text colour follows the frame's e.Url, while the lock icon below follows the main
    ''' Source, so the two can differ when a subframe loads.
    ''' </summary>
    Private Sub MyWebControl_LoadingFrameComplete(sender As Object, e As FrameEventArgs) Handles MyWebControl.LoadingFrameComplete
        CircularProgress1.IsRunning = False

        detectsting(e.Url.ToString)
        MyWebControl.Focus()
        targeturlandprocessingshower.Hide()
        If MyWebControl.Source.AbsoluteUri.StartsWith("https://") Then
            securebox.Image = My.Resources.locked
            ToolTip1.SetToolTip(securebox, "Your connection to " & MyWebControl.Source.Host & " is secure with 16-256 Bit Encryption")
        Else
            securebox.Image = My.Resources.unlocked
            ToolTip1.SetToolTip(securebox, "Your connection to " & MyWebControl.Source.Host & " is not encrypted.")
        End If

    End Sub
    Private Sub changebaricon(ByVal str As String)
    End Sub

    ''' <summary>
    ''' Error codes -106, -404 and -105 replace the page with HTML kept in settings. -3 is handled
    ''' by URL scheme, and any other code shows a warning bar over the page.
    ''' </summary>
    Private Sub MyWebControl_LoadingFrameFailed(ByVal sender As Object, ByVal e As Awesomium.Core.LoadingFrameFailedEventArgs) Handles MyWebControl.LoadingFrameFailed
        targeturlandprocessingshower.Hide()
        CircularProgress1.IsRunning = False
        If e.ErrorCode = -106 Then
            MyWebControl.LoadHTML(My.Settings.dnsnotreslovedhtml)
        ElseIf e.ErrorCode = -404 Then
            MyWebControl.LoadHTML(My.Settings.notfoundhtml)
        ElseIf e.ErrorCode = -105 Then
            MyWebControl.LoadHTML(My.Settings.sitenotfoundhtml)
        ElseIf e.ErrorCode = -3 Then

            ' For -3 the four known schemes are ignored. Any other absolute URL that is neither a
            ' file nor a UNC path prompts the user, and on Yes it is handed to the shell through
            ' Process.Start.
            If e.Url.ToString.StartsWith("http://") Then

            ElseIf e.Url.ToString.StartsWith("https://") Then

            ElseIf e.Url.ToString.StartsWith("ftps://") Then

            ElseIf e.Url.ToString.StartsWith("ftp://") Then

            ElseIf e.Url.IsAbsoluteUri AndAlso Not e.Url.IsFile AndAlso Not e.Url.IsUnc Then
                ' Button2 (No) is the default, so pressing Enter declines opening the external
                ' program.
                Dim result As DialogResult = MessageBox.Show("This protocol/proxy is not defined in Weblink's Database." & vbCrLf & "Weblink needs to open an external program to open it," & vbCrLf & e.Url.AbsoluteUri & vbCrLf & "Are you sure you want to open it?", "DORRODEX Weblink", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                If result = System.Windows.Forms.DialogResult.Yes Then
                    Process.Start(e.Url.AbsoluteUri)
                Else

                End If
            End If
        Else

            ' The warning bar is parented to the web control, docked at the bottom and closes
            ' itself after AutoCloseTimeout. Its Know More option opens knowmoreabouterrorcodes.
            Dim chk As New DevComponents.DotNetBar.Controls.WarningBox
            AddHandler chk.OptionsClick, AddressOf knowmoreabouterrorcodes
            chk.WordWrap = True
            chk.Dock = DockStyle.Bottom
            chk.Text = "   The browser returned the error code " & (e.ErrorCode).ToString + e.ErrorDescription + " , Try reloading the page or checking your Internet connection or Firewall settings, To know more about error codes please click on Know More...!"
            chk.CloseButtonVisible = False
            chk.OptionsText = "Know More"
            chk.Parent = MyWebControl
            chk.AutoCloseTimeout = 10
            chk.Show()
        End If

    End Sub
    ''' <summary>
    ''' Saves Form1.WindowState in windowsstate before minimising Form1. The popup's FormClosing
    ''' runs popupclosing, which restores that state. The popup shares this session.
    ''' </summary>
    Private Sub knowmoreabouterrorcodes()
        windowsstate = Form1.WindowState
        Dim p As New popup
        AddHandler p.FormClosing, AddressOf popupclosing
        p.popupcontrol.WebSession = MyWebControl.WebSession
        p.popupcontrol.Source = New System.Uri("http://weblink.example/errorcodes.html")
        p.WindowState = FormWindowState.Maximized
        Form1.WindowState = FormWindowState.Minimized
        p.Show()

    End Sub
    ''' <summary>
    ''' Checks run in order. Plain F5 and F11 need no modifier; Ctrl+Alt+S/B, Ctrl+J/H and Alt+E
    ''' cover settings, bookmarks, downloads, history and PDF export.
    ''' </summary>
    Private Sub MyWebControl_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles MyWebControl.PreviewKeyDown
        If e.KeyCode = Keys.F5 Then
            MyWebControl.Reload(True)
        ElseIf e.Control And e.Alt And e.KeyCode = Keys.S Then
            settings.ShowDialog()
        ElseIf e.KeyCode = Keys.F11 Then
            gofullscreen()
        ElseIf e.Control And e.Alt And e.KeyCode = Keys.B Then
            bkm.ShowDialog()
        ElseIf e.Control And e.KeyCode = Keys.J Then
            downloadmanager.Show()
        ElseIf e.Control And e.KeyCode = Keys.H Then
            history.Show()
        ElseIf e.Alt And e.KeyCode = Keys.E Then
            exportaspdfclick()
        End If

    End Sub
    ''' <summary>
    ''' PrintComplete and PrintFailed report the result of the PrintToFile call started in
    ''' exportaspdfclick. The export finishes asynchronously, so the result arrives here and not at
    ''' the call site.
    ''' </summary>
    Private Sub MyWebControl_PrintComplete(ByVal sender As Object, ByVal e As Awesomium.Core.PrintCompleteEventArgs) Handles MyWebControl.PrintComplete

        MsgBox("Export is complete!", MsgBoxStyle.OkOnly + MsgBoxStyle.Information)

    End Sub
    Private Sub MyWebControl_PrintFailed(ByVal sender As Object, ByVal e As Awesomium.Core.PrintOperationEventArgs) Handles MyWebControl.PrintFailed
        MsgBox("The files cannot be exported, due to an unknown reason!", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
    End Sub

    Private Sub MyWebControl_SelectionChanged(ByVal sender As Object, ByVal e As Awesomium.Core.WebSelectionEventArgs)

    End Sub
    ''' <summary>
    ''' Stores the right-click position for copyimageclick, which copies the image at those
    ''' coordinates.
    ''' </summary>
    Private Sub getimageattributes(ByVal x As Integer, ByVal y As Integer)
        imagex = x
        imagey = y
    End Sub
    ''' <summary>
    ''' Downloads targetlinkprocessor, the link URL stored by MyWebControl_ShowContextMenu, through
    ''' a new downloaditem and shows the download manager.
    ''' </summary>
    Private Sub savelinkas()
        Dim chk As New downloaditem
        chk.initiatedownload(targetlinkprocessor)
        downloadmanager.Panel2.Controls.Add(chk)
        downloadmanager.Show()
    End Sub
    ''' <summary>
    ''' Same tab creation as the "new tab" keyword, except the new view starts at the stored link
    ''' and is marked with hasurl.
    ''' </summary>
    Private Sub openlinkinnewtab()
        Dim c As New userinterface
        c.hasurl = True
        c.MyWebControl.Source = targetlinkprocessor
        Form1.SuperTabControl1.CreateTab("New Tab").AttachedControl.Controls.Add(c)
        Form1.SuperTabControl1.SelectNextTab()
    End Sub
    ''' <summary>
    ''' Each link menu is built fresh for every right-click: Copy Link Location, a separator, then
    ''' Save Link as.
    ''' </summary>
    Private Sub linkmenushow(ByVal a As Control, ByVal point As System.Drawing.Point)
        Dim cmnu As New ContextMenu
        Dim itm As New MenuItem("Save Link as", AddressOf savelinkas)
        Dim itm2 As New MenuItem("Copy Link Location", AddressOf copylinkclick_Click)
        cmnu.MenuItems.Add(itm2)
        cmnu.MenuItems.Add("-")
        cmnu.MenuItems.Add(itm)
        cmnu.Show(a, point)
    End Sub
    Private Sub copylinkclick_Click()
        Clipboard.SetText(targetlinkprocessor.ToString)
    End Sub
    ''' <summary>
    ''' Both items act on the page's live selection through MyWebControl.Copy.
    ''' </summary>
    Private Sub textmenushow(ByVal a As Control, ByVal point As System.Drawing.Point, ByVal text As String)
        Dim cmnu As New ContextMenu
        Dim itm1 As New MenuItem("&Copy", AddressOf copytexts)
        Dim itm5 As New MenuItem("&Save Selection &As", AddressOf saveselectionasa)
        cmnu.MenuItems.Add(itm1)

        cmnu.MenuItems.Add("-")
        cmnu.MenuItems.Add(itm5)
        cmnu.Show(a, point)
    End Sub
    Private Sub copytexts()
        MyWebControl.Copy()
    End Sub
    ''' <summary>
    ''' Copies the selection to the clipboard, then writes the clipboard text to the chosen file,
    ''' replacing any existing content (append is False). Plain text is written whichever filter is
    ''' picked. Cancelling shows a notice and writes nothing.
    ''' </summary>
    Private Sub saveselectionasa()
        MyWebControl.Copy()
        SaveFileDialog1.InitialDirectory = "Desktop"
        SaveFileDialog1.Filter = "Rich Text File |*.rtf|Notepad File|*.txt|Word File |*.doc"
        SaveFileDialog1.DefaultExt = "txt"
        If SaveFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName.ToString, Clipboard.GetText.ToString, False)
        Else
            MsgBox("Export was cancelled by the User itself!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
        End If

    End Sub
    ''' <summary>
    ''' Menu for editable fields. Each item forwards to the matching web control edit command
    ''' through the browser* methods below.
    ''' </summary>
    Private Sub editablemenushow(ByVal a As Control, ByVal point As System.Drawing.Point)
        Dim cmnu As New ContextMenu
        Dim itm As New MenuItem("&Cut", AddressOf browsercut)
        Dim itm1 As New MenuItem("&Copy", AddressOf browsercopy)
        Dim itm2 As New MenuItem("&Paste", AddressOf browserpaste)
        Dim itm3 As New MenuItem("&Undo", AddressOf browserundo)
        Dim itm4 As New MenuItem("&Redo", AddressOf browserredo)
        Dim itm5 As New MenuItem("&Report a Problem", AddressOf reportproblem)
        cmnu.MenuItems.Add(itm)
        cmnu.MenuItems.Add(itm1)
        cmnu.MenuItems.Add(itm2)
        cmnu.MenuItems.Add(itm3)

        cmnu.MenuItems.Add(itm4)
        cmnu.MenuItems.Add("-")
        cmnu.MenuItems.Add(itm5)
        cmnu.Show(a, point)
    End Sub
    Private Sub browsercut()
        MyWebControl.Cut()
    End Sub
    Private Sub browsercopy()
        MyWebControl.Copy()
    End Sub
    Private Sub browserpaste()
        MyWebControl.Paste()
    End Sub

    Private Sub browserundo()
        MyWebControl.Undo()
    End Sub
    Private Sub browserredo()
        MyWebControl.Redo()
    End Sub
    ''' <summary>
    ''' Opens a fixed report page in a new popup. Unlike knowmoreabouterrorcodes, it neither shares
    ''' the session nor changes Form1's window state.
    ''' </summary>
    Private Sub reportproblem()
        Dim c As New popup
        c.popupcontrol.Source = Utilities.ToUri("http://weblink.example/?report&refid=system.app&greatstatus=true")
        c.Show()

    End Sub
    ''' <summary>
    ''' Of these items, only Copy Image does any work; it relies on imagex/imagey set by
    ''' getimageattributes.
    ''' </summary>
    Private Sub imagestripshow(ByVal a As Control, ByVal point As System.Drawing.Point)
        Dim cmnu As New ContextMenu
        Dim itm As New MenuItem("&Copy Image", AddressOf copyimageclick)
        Dim itm1 As New MenuItem("&Copy Image Address", AddressOf copyimageaddres)
        Dim itm2 As New MenuItem("Open &Image in New Tab", AddressOf openinnewtab)
        Dim itm3 As New MenuItem("&Save Image As", AddressOf saveimageas)
        cmnu.MenuItems.Add(itm)
        cmnu.MenuItems.Add(itm1)
        cmnu.MenuItems.Add("-")
        cmnu.MenuItems.Add(itm2)
        cmnu.MenuItems.Add(itm3)
        cmnu.Show(a, point)
    End Sub
    Private Sub copyimageaddres()
        Exit Sub
    End Sub
    Private Sub openinnewtab()
        Exit Sub
    End Sub
    Private Sub saveimageas()
        Exit Sub
    End Sub
    Private Sub copyimageclick()
        MyWebControl.CopyImageAt(imagex, imagey)
    End Sub
    ''' <summary>
    ''' Enabled states are computed from the page at the moment of the click. Bookmark is off when
    ''' the URL is already in Bookmarks, Stop is on only while loading and Reload only when idle,
    ''' and Back/Forward follow CanGoBack/CanGoForward.
    ''' </summary>
    Private Sub normalmenushow(ByVal a As System.Windows.Forms.Control, ByVal point As System.Drawing.Point)
        Dim itm, itm1, itm2, itm6 As MenuItem
        Dim cmnu As New ContextMenu

        itm2 = New MenuItem("&Back", AddressOf backclick)

        itm = New MenuItem("&Forward", AddressOf forwardclick)
        itm1 = New MenuItem("&Reload", AddressOf reloadclick)
        itm6 = New MenuItem("&Stop", AddressOf stopclick)
        Dim itm10 As New MenuItem("&Bookmark this Page", AddressOf bkmclick)

        Dim itm7 As New MenuItem("&Find", AddressOf findclick)
        Dim itm4 As New MenuItem("&Print", AddressOf doprintclick)
        Dim itm8 As New MenuItem("Save Object &As", AddressOf saveasclick)
        Dim itm9 As New MenuItem("&About", AddressOf aboutclick)
        Dim itm13 As New MenuItem("&View Page Information", AddressOf pageinfoclick)
        Dim itm12 As New MenuItem("&View Source", AddressOf viewsource)
        Dim itm41 As New MenuItem("&Appstore Manager", AddressOf appmanagerclick)
        Dim itm15 As New MenuItem("Export as &PDF File", AddressOf exportaspdfclick)
        If My.Settings.Bookmarks.Contains(MyWebControl.Source.AbsoluteUri.ToString) Then
            itm10.Enabled = False
        Else
            itm10.Enabled = True
        End If
        If MyWebControl.IsLoading Then
            itm6.Enabled = True
            itm1.Enabled = False
        Else
            itm6.Enabled = False
            itm1.Enabled = True
        End If
        If MyWebControl.CanGoBack Then
            itm2.Enabled = True
        Else
            itm2.Enabled = False
        End If
        If MyWebControl.CanGoForward Then
            itm.Enabled = True
        Else
            itm.Enabled = False
        End If
        cmnu.MenuItems.Add(itm2)

        cmnu.MenuItems.Add(itm)
        cmnu.MenuItems.Add(itm1)
        cmnu.MenuItems.Add(itm6)
        cmnu.MenuItems.Add("-")
        cmnu.MenuItems.Add(itm10)
        cmnu.MenuItems.Add(itm7)
        cmnu.MenuItems.Add(itm4)
        cmnu.MenuItems.Add(itm8)
        cmnu.MenuItems.Add("-")
        cmnu.MenuItems.Add(itm12)
        cmnu.MenuItems.Add(itm13)
        cmnu.MenuItems.Add(itm15)
        cmnu.MenuItems.Add("-")
        cmnu.MenuItems.Add(itm9)
        cmnu.Show(a, point)

    End Sub
    ''' <summary>
    ''' There is no CanGoBack check here; the menu item is disabled in that case instead.
    ''' </summary>
    Private Sub backclick()
        MyWebControl.GoBack()

    End Sub
    ''' <summary>
    ''' PrintToFile writes into the chosen folder with the default print settings. The outcome is
    ''' reported later by PrintComplete or PrintFailed.
    ''' </summary>
    Private Sub exportaspdfclick()
        Dim fbd As FolderBrowserDialog = New FolderBrowserDialog()
        Dim result As DialogResult = fbd.ShowDialog()
        If result = Windows.Forms.DialogResult.OK Then
            MyWebControl.PrintToFile(fbd.SelectedPath, PrintConfig.Default)
        Else
            MsgBox("The Export was cancelled by the User itself!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
        End If
    End Sub
    Private Sub forwardclick()
        MyWebControl.GoForward()
    End Sub
    Private Sub reloadclick()
        MyWebControl.Reload(True)
    End Sub
    Private Sub stopclick()
        MyWebControl.Stop()
    End Sub
    Private Sub bkmclick()
        ' Adds without a Contains check. The normal menu avoids duplicates by disabling the item,
        ' and bookmarksnotif_Click toggles the entry instead.
        My.Settings.Bookmarks.Add(MyWebControl.Source.AbsoluteUri.ToString)
    End Sub
    Private Sub showhstry()
        history.Show()
    End Sub
    Private Sub findclick()
        Return

    End Sub
    Private Sub doprintclick()
        Return

    End Sub
    Private Sub saveasclick()
        ' Downloads the current page URL itself through the download manager.
        Dim itm As New downloaditem
        itm.initiatedownload(MyWebControl.Source)
        downloadmanager.Panel2.Controls.Add(itm)
        downloadmanager.Show()
        Return

    End Sub
    ''' <summary>
    ''' Fetches the page again with a separate WebClient, synchronously on the calling thread. The
    ''' text is the server's raw response, not the rendered document, and the browser session's
    ''' cookies are not sent. Any exception reaches the caller.
    ''' </summary>
    Private Sub getsource()
        Dim mywebclient As WebClient = New WebClient()
        Dim curr As String
        curr = MyWebControl.Source.AbsoluteUri
        Dim result As String = mywebclient.DownloadString(New Uri(curr))
        sourceviewer.rtb.Text = result
    End Sub
    Private Sub viewsource()
        ' getsource runs first, so the viewer already holds the text when it is shown.
        getsource()
        sourceviewer.Show()

    End Sub
    ''' <summary>
    ''' Title, host, host type and address come from the page. The protocol, cookie and encryption
    ''' labels are fixed strings that are the same for every page.
    ''' </summary>
    Private Sub pageinfoclick()
        pageinfo.LabelX1.Text = MyWebControl.Title
        pageinfo.protocol.Text = "Hyper Text Transfer Protocol"
        pageinfo.cookies.Text = "Maybe"
        pageinfo.hostname.Text = MyWebControl.Source.Host
        pageinfo.type.Text = MyWebControl.Source.HostNameType.ToString
        pageinfo.pageadd.Text = MyWebControl.Source.AbsoluteUri.ToString
        pageinfo.ency.Text = "No"
        pageinfo.ShowDialog()

    End Sub
    ''' <summary>
    ''' Prefills the saveasapp dialog with the page title, this executable, the desktop folder and
    ''' the current URL.
    ''' </summary>
    Private Sub saveasapplicationclick()
        saveasapp.appname.Text = MyWebControl.Title
        saveasapp.execpath.Text = Application.ExecutablePath
        saveasapp.savepath.Text = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        saveasapp.url.Text = MyWebControl.Source.AbsoluteUri
        saveasapp.ShowDialog()
    End Sub
    Private Sub appmanagerclick()
        Return

    End Sub
    Private Sub aboutclick()
        about.ShowDialog()
    End Sub
    ''' <summary>
    ''' The link URL under the last right-click, set by MyWebControl_ShowContextMenu. The link menu
    ''' items and the toolbar link handlers read it.
    ''' </summary>
    Private targetlinkprocessor As Uri
    Private imagex, imagey As Integer
    ''' <summary>
    ''' Stores Form1.WindowState as an Integer. popupclosing maps it back using the FormWindowState
    ''' values Normal = 0, Minimized = 1 and Maximized = 2.
    ''' </summary>
    Private windowsstate As Integer
    Private fullscreenreturnlink As Uri
    ''' <summary>
    ''' Priority is link, then selection, then editable field, then image, then page, so a linked
    ''' image gets the link menu. Menus are shown at the engine-reported mouse position relative to
    ''' the web control.
    ''' </summary>
    Private Sub MyWebControl_ShowContextMenu(ByVal sender As Object, ByVal e As Awesomium.Core.ContextMenuEventArgs) Handles MyWebControl.ShowContextMenu
        If e.Info.HasLinkURL Then
            linkmenushow(MyWebControl, New System.Drawing.Point((e.Info.MouseX), e.Info.MouseY))
            targetlinkprocessor = e.Info.LinkURL
        ElseIf e.Info.HasSelection Then
            textmenushow(MyWebControl, New Drawing.Point(e.Info.MouseX, e.Info.MouseY), e.Info.SelectionText)
        ElseIf e.Info.IsEditable Then
            editablemenushow(MyWebControl, New Drawing.Point(e.Info.MouseX, e.Info.MouseY))
        ElseIf e.Info.MediaType = Awesomium.Core.MediaType.Image Then
            imagestripshow(MyWebControl, New Drawing.Point(e.Info.MouseX, e.Info.MouseY))
            getimageattributes(e.Info.MouseX, e.Info.MouseY)
        Else
            normalmenushow(MyWebControl, New Drawing.Point(e.Info.MouseX, e.Info.MouseY))
        End If
    End Sub

    Private Sub MyWebControl_ShowCreatedWebView(ByVal sender As Object, ByVal e As Awesomium.Core.ShowCreatedWebViewEventArgs) Handles MyWebControl.ShowCreatedWebView

    End Sub

    Private Sub lbSelect_MouseClick(sender As Object, e As MouseEventArgs) Handles lbSelect.MouseClick
        ' Only a left click counts. Storing SelectedIndex ends the wait loop in
        ' MyWebControl_ShowPopupMenu, but a click on empty list space gives -1 and the loop keeps
        ' waiting.
        If e.Button <> Windows.Forms.MouseButtons.Left Then Return

        itemSelected = lbSelect.SelectedIndex
    End Sub

    ''' <summary>
    ''' Draws the select element's options as lbSelect just below the element: X = Bounds.X, Y =
    ''' Bounds.Y + Bounds.Height, Height = ItemHeight × count, same width. For example, bounds (10,
    ''' 20, 100, 24) with 5 items of 18 px give (10, 44, 100, 90). The handler does not return until
    ''' an item is clicked.
    ''' </summary>
    Private Sub MyWebControl_ShowPopupMenu(ByVal sender As Object, ByVal e As Awesomium.Core.PopupMenuEventArgs) Handles MyWebControl.ShowPopupMenu
        Dim i As Integer
        Dim rect As Rectangle = New Rectangle()
        itemSelected = -1
        lbSelect.Items.Clear()
        i = e.Info.Items.Count

        rect.X = e.Info.Bounds.X
        rect.Y = e.Info.Bounds.Y + e.Info.Bounds.Height

        rect.Height = e.Info.ItemHeight * i
        rect.Width = e.Info.Bounds.Width

        lbSelect.Bounds = rect

        ' The upper bound i - 1 is evaluated once, from the item count, before i is reset to 0, so
        ' the loop runs once for each item.
        For i = 0 To i - 1
            lbSelect.Items.Add(e.Info.Items.Item(i).Label)
        Next

        lbSelect.Visible = True

        ' DoEvents keeps the UI responsive while waiting, so other events, including this
        ' control's own, can run inside this handler.
        Do
            System.Windows.Forms.Application.DoEvents()
        Loop Until itemSelected <> -1

        ' Passes the chosen index back to the engine, which applies it to the select element.
        e.Info.Select(itemSelected)
        lbSelect.Visible = False
    End Sub


    Private Sub MyWebControl_TargetURLChanged(ByVal sender As Object, ByVal e As Awesomium.Core.UrlEventArgs) Handles MyWebControl.TargetURLChanged
        If MyWebControl.HasTargetURL Then
            Try
                ' IsAbsoluteUri is tested first, so absolute file: and UNC URIs also show as
                ' "Link:". For a relative URI, IsFile throws InvalidOperationException; the empty
                ' Catch swallows it and the status stays as it was.
                If e.Url.IsAbsoluteUri Then
                    targeturlandprocessingshower.Text = "Link: " & e.Url.ToString
                    targeturlandprocessingshower.Show()
                ElseIf e.Url.IsFile Then
                    targeturlandprocessingshower.Text = "File: " & e.Url.ToString
                    targeturlandprocessingshower.Show()
                ElseIf e.Url.IsUnc Then
                    targeturlandprocessingshower.Text = "UNC: " & e.Url.ToString
                    targeturlandprocessingshower.Show()
                End If
            Catch ex As Exception
            End Try

        Else
            targeturlandprocessingshower.Hide()
        End If
    End Sub

    Private Sub MyWebControl_TitleChanged(ByVal sender As Object, ByVal e As Awesomium.Core.TitleChangedEventArgs) Handles MyWebControl.TitleChanged
        ' Writes to the parent's Text, which is the tab panel this control is docked into, with "
        ' App" appended.
        Me.Parent.Text = e.Title & "  App"
    End Sub


    ''' <summary>
    ''' The text turns black while the box has focus; on leaving, detectsting recolours it from the
    ''' current page address.
    ''' </summary>
    Private Sub ComboBox1_GotFocus(sender As Object, e As EventArgs)
        ComboBox1.ForeColor = Drawing.Color.Black
    End Sub
    Private Sub ComboBox1_LostFocus(sender As Object, e As EventArgs)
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
        MyWebControl.Reload(True)
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs)
        about.ShowDialog()
    End Sub

    Private Sub OpenLinkInNMeToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Dim c As New userinterface
        c.MyWebControl.Source = targetlinkprocessor
        Form1.SuperTabControl1.CreateTab("New Tab").AttachedControl.Controls.Add(c)
        Form1.SuperTabControl1.SelectNextTab()
    End Sub

    Private Sub CopyLinkToolStripMenuItem_Click(sender As Object, e As EventArgs)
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


    ''' <summary>
    ''' Adds each History entry to the drop-down once, skipping entries already present; the list is
    ''' scanned again on every text change.
    ''' </summary>
    Private Sub ComboBox1_TextChanged(sender As Object, e As EventArgs)
        Dim strr As String
        Dim stre As StringCollection = My.Settings.History

        For Each strr In stre
            If ComboBox1.Items.Contains(strr) Then
            Else
                ComboBox1.Items.Add(strr)
            End If
        Next
    End Sub

    Private Sub HistoryToolStripMenuItem_Click(sender As Object, e As EventArgs)
        history.Show()
    End Sub

    Private Sub BookmarkThisPageToolStripMenuItem_Click(sender As Object, e As EventArgs)
        My.Settings.Bookmarks.Add(MyWebControl.Source.AbsoluteUri.ToString)

    End Sub
    ''' <summary>
    ''' Runs when the fullscreen form closes. It navigates this tab to Form1.fullscreenreturnlink
    ''' and shows Form1 again, which gofullscreen had hidden.
    ''' </summary>
    Private Sub previewchanges()
        MyWebControl.Source = Form1.fullscreenreturnlink
        Form1.Show()

    End Sub
    ''' <summary>
    ''' Opens a borderless, maximised, topmost form on the same session and URL, then hides Form1
    ''' until previewchanges runs on close.
    ''' </summary>
    Private Sub gofullscreen()
        Dim futial As New fullscrn
        AddHandler futial.FormClosing, AddressOf previewchanges
        futial.MyWebControl.WebSession = MyWebControl.WebSession
        futial.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        futial.WindowState = FormWindowState.Maximized
        futial.TopMost = True
        futial.MyWebControl.Source = MyWebControl.Source
        futial.Show()
        Form1.Hide()


    End Sub
    Private Sub PictureBox5_Click(sender As Object, e As EventArgs)
        gofullscreen()
    End Sub

    ''' <summary>
    ''' Toggles the current URL in Bookmarks. Timer1_Tick reads the same list to choose the icon and
    ''' tooltip.
    ''' </summary>
    Private Sub bookmarksnotif_Click(sender As Object, e As EventArgs)
        If My.Settings.Bookmarks.Contains(MyWebControl.Source.AbsoluteUri.ToString) Then
            My.Settings.Bookmarks.Remove(MyWebControl.Source.AbsoluteUri.ToString)
        Else
            My.Settings.Bookmarks.Add(MyWebControl.Source.AbsoluteUri.ToString)
        End If
    End Sub

    ''' <summary>
    ''' Shows Stop while loading and Reload otherwise, and picks the bookmark icon from whether the
    ''' exact current URL is in Bookmarks.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs)
        If MyWebControl.IsLoading Then
            stopnotif.Image = My.Resources._stop
            ToolTip1.SetToolTip(stopnotif, "Stop")
        Else
            stopnotif.Image = My.Resources.reload
            ToolTip1.SetToolTip(stopnotif, "Reload")
        End If
        If My.Settings.Bookmarks.Contains(MyWebControl.Source.AbsoluteUri.ToString) Then
            bookmarksnotif.Image = My.Resources.isalreadybookmarked
            ToolTip1.SetToolTip(bookmarksnotif, "Remove from Bookmarks!")
        Else
            bookmarksnotif.Image = My.Resources.Bookmark
            ToolTip1.SetToolTip(bookmarksnotif, "Bookmark this page!")
        End If


    End Sub

    ''' <summary>
    ''' One button acting as Stop while loading and as Reload otherwise, matching the icon set in
    ''' Timer1_Tick.
    ''' </summary>
    Private Sub stopnotif_Click(sender As Object, e As EventArgs)
        If MyWebControl.IsLoading Then
            MyWebControl.Stop()
        Else
            MyWebControl.Reload(True)
        End If
    End Sub
    ''' <summary>
    ''' Restores the state saved by knowmoreabouterrorcodes or visitappstoreclick; any value other
    ''' than 0 or 1 restores Maximized.
    ''' </summary>
    Private Sub popupclosing()
        If windowsstate = 0 Then
            Form1.WindowState = FormWindowState.Normal
        ElseIf windowsstate = 1 Then
            Form1.WindowState = FormWindowState.Minimized
        Else
            Form1.WindowState = FormWindowState.Maximized
        End If
    End Sub
    ''' <summary>
    ''' Same save-minimise-restore pattern as knowmoreabouterrorcodes, but this popup gets no shared
    ''' session.
    ''' </summary>
    Private Sub visitappstoreclick()
        windowsstate = Form1.WindowState
        Dim popupz As New popup
        popupz.popupcontrol.Source = New System.Uri("http://appstore.weblink.example/?get=windows&ver=surgxp++&getvar=weblinkRC1&varid=notifpanel&show=apps")
        popupz.WindowState = FormWindowState.Maximized
        Form1.WindowState = FormWindowState.Minimized
        AddHandler popupz.FormClosing, AddressOf popupclosing
        popupz.Show()
    End Sub
    Private Sub PictureBox7_Click(sender As Object, e As EventArgs)
        ' The warning bar names the page title and host, and its option opens visitappstoreclick;
        ' 1047 builds the same bar.
        Dim chk As New DevComponents.DotNetBar.Controls.WarningBox
        AddHandler chk.OptionsClick, AddressOf visitappstoreclick
        chk.WordWrap = True
        chk.Image = My.Resources.Bookmark
        chk.Text = "  Hmm! There are no apps connected with " & MyWebControl.Title & "(" & MyWebControl.Source.Host & ") To get apps please visit the Weblink App Store"
        chk.CloseButtonVisible = False
        chk.OptionsText = "Visit App Store"
        chk.Parent = MyWebControl
        chk.Dock = DockStyle.Bottom
        chk.AutoCloseTimeout = 10
        chk.Show()

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub lbSelect_MouseClick1(sender As Object, e As MouseEventArgs)
        If e.Button <> Windows.Forms.MouseButtons.Left Then Return
        itemSelected = lbSelect.SelectedIndex
    End Sub
    ''' <summary>
    ''' Returns True only if GetResponse completes. Any exception, such as a 404, a DNS failure or a
    ''' refused connection, returns False. The Uri is built outside the Try, so a malformed string
    ''' throws to the caller. With no As clause the result is an Object.
    ''' </summary>
    Private Function IsURLValid(ByVal urls As String)
        Dim myuri As New Uri(urls)
        ' Create the web request.
        Dim myreq As WebRequest = WebRequest.Create(myuri)
        Dim resp As WebResponse

        Try
            'Get the response.

            resp = myreq.GetResponse()

            resp.Close()

            myreq = Nothing
            Return True
        Catch Ex As Exception

            myreq = Nothing
            Return False
        End Try
    End Function
    ''' <summary>
    ''' For popups with popupblocker on, the user is asked first; when allowed, or when blocking is
    ''' off, a popup form sharing this session opens and the engine's own view is cancelled. For
    ''' other new-view requests, appopennewtab asks, and on OK a new tab opens.
    ''' </summary>
    Private Sub Awesomium_Windows_Forms_WebControl_ShowCreatedWebView(sender As Object, e As ShowCreatedWebViewEventArgs) Handles MyWebControl.ShowCreatedWebView
        Dim chk As New Form1(e.NewViewInstance, e.TargetURL)
        Dim t As New popup

        If e.IsPopup Then
            If My.Settings.popupblocker = True Then

                If popupblocker.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Dim m As Drawing.Rectangle = Awesomium.Windows.Forms.Utilities.ToRectangle(e.InitialPos)

                    t.popupcontrol.WebSession = MyWebControl.WebSession
                    t.popupcontrol.Source = e.TargetURL
                    t.ShowInTaskbar = True
                    ' 42 px is added to the requested height before it becomes ClientSize, so a
                    ' 400×300 request gives a 400×342 client area.
                    m.Height = m.Height + 42
                    t.ClientSize = m.Size

                    t.Show()
                    e.Cancel = True
                Else

                End If

            Else
                Dim m As Drawing.Rectangle = Awesomium.Windows.Forms.Utilities.ToRectangle(e.InitialPos)

                t.popupcontrol.WebSession = MyWebControl.WebSession
                t.popupcontrol.Source = e.TargetURL
                t.ShowInTaskbar = True
                m.Height = m.Height + 42
                t.ClientSize = m.Size

                t.Show()
                e.Cancel = True
            End If
        Else
            If appopennewtab.ShowDialog = Windows.Forms.DialogResult.OK Then

                Dim t1 As New userinterface
                t1.MyWebControl.Source = e.TargetURL
                t1.hasurl = True
                Form1.SuperTabControl1.CreateTab("New Tab").AttachedControl.Controls.Add(t1)
                Form1.SuperTabControl1.SelectNextTab()
                Form1.Show()
            End If

            ' Set whether or not the user accepted, so the engine never shows its own window for
            ' non-popup requests.
            e.Cancel = True
        End If
    End Sub
    Private Sub MyWebControl_CursorChanged1(ByVal sender As Object, e As CursorChangedEventArgs) Handles MyWebControl.CursorChanged

    End Sub

    ''' <summary>
    ''' Removes the web control from this control's child list when the control is disposed.
    ''' </summary>
    Private Sub appinterface_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Me.Controls.Remove(MyWebControl)
    End Sub

    Private Sub appinterface_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub Timer1_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Runs on every tick and copies the current address into the box, so text the user is
        ' still typing is replaced on the next tick.
        ComboBox1.Text = MyWebControl.Source.AbsoluteUri

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    Private Sub ComboBox1_TextChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.TextChanged

    End Sub

    Private Sub ComboBox1_TextUpdate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.TextUpdate

    End Sub
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        'If url has favicon true if not false
        If IsURLValid("http://" & MyWebControl.Source.Host & "/favicon.ico") = True Then
            hasfavicon = True
            Try
                Dim url As New Uri(MyWebControl.Source.AbsoluteUri)
                ' Only DNS host names are fetched. For an IP-address host, hasfavicon stays True
                ' but favi is not replaced.
                If url.HostNameType = UriHostNameType.Dns Then
                    ' full path to our favicon
                    Dim iconUrl As String = "http://" + url.Host + "/favicon.ico"

                    ' Fetch our icon as a stream and create an icon for use in our application
                    Dim request As System.Net.WebRequest = System.Net.WebRequest.Create(iconUrl)
                    ' The response is cast to HttpWebResponse, so a non-HTTP response throws here
                    ' and the empty Catch leaves favi unchanged.
                    Dim responce As System.Net.HttpWebResponse = CType(request.GetResponse(), System.Net.HttpWebResponse)
                    Dim st As System.IO.Stream = responce.GetResponseStream
                    favi = Image.FromStream(st)
                End If
            Catch ex As Exception
            End Try
        ElseIf IsURLValid("http://" & MyWebControl.Source.Host & "/favicon.png") = True Then
            hasfavicon = True
            Try
                ' Same for PNG Format
                Dim url As New Uri(MyWebControl.Source.AbsoluteUri)
                If url.HostNameType = UriHostNameType.Dns Then
                    ' full path to our favicon
                    Dim iconUrl As String = "http://" + url.Host + "/favicon.png"

                    ' Fetch our icon as a stream and create an icon for use in our application
                    Dim request As System.Net.WebRequest = System.Net.WebRequest.Create(iconUrl)
                    Dim responce As System.Net.HttpWebResponse = CType(request.GetResponse(), System.Net.HttpWebResponse)
                    Dim st As System.IO.Stream = responce.GetResponseStream
                    favi = Image.FromStream(st)
                End If
            Catch ex As Exception
            End Try
        Else
            hasfavicon = False
        End If
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted

        ' Converts favi to a Bitmap, turns its HICON into an Icon for the parent form, and shows
        ' the image in appicon. Nothing changes when no favicon was found.
        If hasfavicon Then
            Dim IconDimension As Short = 1
            Dim icoBMP As New Bitmap(favi)
            Dim IconChar As Icon = Icon.FromHandle(icoBMP.GetHicon())
            ' ParentForm is the form hosting this control, so the icon applies to that whole
            ' window.
            CType(Me.ParentForm, Form).Icon = IconChar
            appicon.Image = favi

        Else

        End If
    End Sub

    Private Sub ExpandableSplitter1_ExpandedChanged(ByVal sender As Object, ByVal e As DevComponents.DotNetBar.ExpandedChangeEventArgs) Handles ExpandableSplitter1.ExpandedChanged

    End Sub

    Private Sub PictureBox5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        Dim chk As New DevComponents.DotNetBar.Controls.WarningBox
        AddHandler chk.OptionsClick, AddressOf visitappstoreclick
        chk.WordWrap = True
        chk.Image = My.Resources.Bookmark
        chk.Text = "  Hmm! There are no apps connected with " & MyWebControl.Title & "(" & MyWebControl.Source.Host & ") To get apps please visit the Weblink App Store"
        chk.CloseButtonVisible = False
        chk.OptionsText = "Visit App Store"
        chk.Parent = MyWebControl
        chk.Dock = DockStyle.Bottom
        chk.AutoCloseTimeout = 10
        chk.Show()
    End Sub
End Class
End Namespace
