' Hosts one browser tab: an Awesomium WebControl with an address box (ComboBox1), toolbar pictures
' and a status label, placed inside a tab of Form1.SuperTabControl1. Text typed in the box goes
' through navigatepropogate on Enter, which either sets MyWebControl.Source, runs a keyword
' command, or builds a search address from My.Settings. WebControl events flow back into the UI:
' address and title changes update the box and the tab caption, frame loads drive the status label
' and lock icon, DocumentReady starts a background favicon fetch, and context-menu events choose
' one of several ContextMenu builders. Fields such as targetlinkprocessor, imagex/imagey,
' itemSelected and windowsstate carry state from one event to a handler that runs later, while
' Timer1 and Timer2 poll loading, bookmark and WebCore state.
Imports Awesomium.Core
Imports Awesomium.Windows.Forms
Imports System.Threading.Thread
Imports System.Threading
Imports System
Imports System.Runtime.InteropServices
Imports System.Net
Imports System.IO

Imports System.Security.Permissions
Imports System.Text.RegularExpressions
Imports Microsoft.WindowsAPICodePack.Taskbar
Imports DevComponents.DotNetBar
Imports System.ComponentModel
Namespace DALVILIN
Public Class userinterface
#Region "Declarations"
    ''' <summary>
    ''' Written by BackgroundWorker1_DoWork on the worker thread and read by RunWorkerCompleted on
    ''' the UI thread, which copies it into PictureBox6.
    ''' </summary>
    Private favi As Image
    ''' <summary>
    ''' Win32 import used by the "lock" keyword in navigatepropogate; its return value is not read.
    ''' </summary>
    Private Declare Function LockWorkStation Lib "user32.dll" Alias "LockWorkStation" () As Long
    Dim myBool As Boolean
    ''' <summary>
    ''' Set to True by code that creates a tab with its Source already assigned, so that
    ''' userinterface_Load does not replace that address with the home page.
    ''' </summary>
    Friend hasurl As Boolean
    ''' <summary>
    ''' -1 means no choice has been made yet; MyWebControl_ShowPopupMenu keeps pumping messages
    ''' until lbSelect_MouseClick1 stores a real index here.
    ''' </summary>
    Dim itemSelected As Integer = -1
    ''' <summary>
    ''' The last tab caption sent to Form1.changetitle, after ampersand escaping and truncation in
    ''' MyWebControl_TitleChanged.
    ''' </summary>
    Friend title As String
    ''' <summary>
    ''' Link address captured when a link context menu opens; the open-in-tab, save-link and
    ''' copy-link handlers all read it.
    ''' </summary>
    Dim targetlinkprocessor As Uri
    ''' <summary>
    ''' imagex and imagey keep the mouse position of the last image context menu so copyimageclick
    ''' can ask the control for the image at that spot.
    ''' </summary>
    Private imagex As Integer
    Private imagey As Integer
    ''' <summary>
    ''' Holds Form1.WindowState as its integer value (0 Normal, 1 Minimized, 2 Maximized) before a
    ''' popup minimizes Form1; popupclosing maps it back.
    ''' </summary>
    Private windowsstate As Integer
    Dim fullscreenreturnlink As Uri
#End Region
#Region "Custom Subs"
    ''' <summary>
    ''' The order of the tests decides the outcome: scheme prefixes first, then keywords, then the
    ''' dot and space heuristics. Keywords match by prefix, so "lockers" also runs the lock branch
    ''' and "homework" navigates home. Most keyword branches first put the current page address back
    ''' into the box so the typed command does not stay there. The final branches test
    ''' ComboBox1.Text rather than userinput; the Enter handler passes ComboBox1.Text, so both hold
    ''' the same text on that path.
    ''' </summary>
    Private Sub navigatepropogate(ByVal userinput As String)
        Try
            ' Input that already carries a scheme is passed straight to Uri; a malformed address
            ' makes the constructor throw, and the Catch below turns the text into a search
            ' instead.
            If userinput.StartsWith("http://") Then
                MyWebControl.Source = New Uri(userinput)
            ElseIf userinput.StartsWith("https://") Then
                MyWebControl.Source = New Uri(userinput)
            ElseIf userinput.StartsWith("file://") Then
                MyWebControl.Source = New Uri(userinput)
            ElseIf userinput.StartsWith("ping:") Then
                ComboBox1.Text = MyWebControl.Source.AbsoluteUri
                ' Only the text after the five characters of "ping:" is used, and it must consist
                ' of letters, digits, dots, colons, hyphens and spaces before it reaches cmd.exe.
                ' For example "ping:example.com" runs "ping example.com" in a console that /k
                ' keeps open, while "ping:a&b" fails the pattern and nothing starts.
                If Regex.IsMatch(userinput.Substring(5), "^[A-Za-z0-9.:\- ]+$") Then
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
                ' shutdown.exe with -r restarts Windows; the logoff and shutdown keywords below
                ' use -l and -s in the same way.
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
                ' Unlike the other keywords this one leaves the box alone; AddressChanged writes
                ' the home address into it once navigation starts.
                MyWebControl.GoToHome()
            ElseIf userinput.StartsWith("bookmarks") Then
                ComboBox1.Text = MyWebControl.Source.AbsoluteUri
                bkm.ShowDialog()
            ElseIf userinput.StartsWith("new tab") Then
                ComboBox1.Text = MyWebControl.Source.AbsoluteUri
                ' Form1.count is the shared tab counter that MyWebControl_TitleChanged passes to
                ' Form1.changetitle, so it is increased before the new tab exists.
                Call increasecount()
                Dim usss As New userinterface()

                ' CreateTab returns a tab whose AttachedControl hosts the new control; the
                ' parameterless constructor already sets Dock to Fill, so it fills that tab page,
                ' and SelectNextTab then moves the selection one tab forward.
                Form1.SuperTabControl1.CreateTab("New Tab").AttachedControl.Controls.Add(usss)
                Form1.SuperTabControl1.SelectNextTab()
            ElseIf userinput.StartsWith("exit") Then
                ComboBox1.Text = MyWebControl.Source.AbsoluteUri

                Application.Exit()
            ElseIf userinput.StartsWith("cmds") Then
                ComboBox1.Text = MyWebControl.Source.AbsoluteUri
                ' Help text shown by the "cmds" keyword; it is plain display text and does not
                ' drive the keyword matching above.
                Dim cmdstring As String = "'settings' - Opens application settings" & vbNewLine & _
                "'downloads' - Opens download manager" & vbNewLine & _
                "'bookmarks' - Opens bookmarks manager" & vbNewLine & _
                "'new tab' - Adds new tab to the browser" & vbNewLine & _
                "'exit' - Closes the Application" & vbNewLine & _
                "'reboot' - Restarts the computer" & vbNewLine & _
                "'shutdown' - Shuts down the computer" & vbNewLine & _
                "'logoff' - Logs off the computer" & vbNewLine & _
                "'lock' - Locks the computer" & vbNewLine & _
                "'control' - Opens the control panel" & vbNewLine & _
                "'ping:websitename' pings the website"
                MsgBox("Command Line Arguments for faster execution:" & vbNewLine & vbNewLine & cmdstring, MsgBoxStyle.Information)
            ElseIf ComboBox1.Text.Contains(".") And ComboBox1.Text.Contains(" ") Then
                If My.Settings.currentsearchengine = "Google" Then
                    ' The search address is provider string 0 from settings, followed by the box
                    ' text as typed, followed by a fixed query suffix; for the text "cats dogs"
                    ' the phrase sits between the provider prefix and that suffix.
                    MyWebControl.Source = Awesomium.Core.Utilities.ToUri(My.Settings.searchengineprovidorstring(0) & ComboBox1.Text & "&browser=DORRODEX Weblink&version=1.0.0.1")
                ElseIf My.Settings.currentsearchengine = "Yahoo" Then

                End If
            ElseIf ComboBox1.Text.Contains(".") Then
                MyWebControl.Source = Awesomium.Core.Utilities.ToUri("http://" & userinput)
            Else
                ' Text with no dot at all, such as "weather", is searched in the same way as the
                ' dot-and-space case.
                If My.Settings.currentsearchengine = "Google" Then
                    MyWebControl.Source = Awesomium.Core.Utilities.ToUri(My.Settings.searchengineprovidorstring(0) & ComboBox1.Text & "&browser=DORRODEX Weblink&version=1.0.0.1")
                ElseIf My.Settings.currentsearchengine = "Yahoo" Then

                End If
            End If
        Catch ex As Exception

            ' Any exception above, such as a malformed Uri or a keyword run while Source is
            ' Nothing, ends here and searches with provider string 0 whatever the engine setting
            ' is.
            MyWebControl.Source = Awesomium.Core.Utilities.ToUri(My.Settings.searchengineprovidorstring(0) & ComboBox1.Text & "&browser=DORRODEX Weblink&version=1.0.0.1")

        End Try
    End Sub
    ''' <summary>
    ''' Enter hides the search hint, shows notifpanel, navigates and then gives focus to the page so
    ''' further keystrokes reach it. Ctrl+A selects all of the box text; Exit Sub keeps the two
    ''' cases apart.
    ''' </summary>
    Private Sub ComboBox1_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles ComboBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            Call searchenginespecifier.Hide()
            notifpanel.Show()
            Call navigatepropogate(ComboBox1.Text)
            MyWebControl.Focus()
            Exit Sub
        End If
        If e.Control And e.KeyCode = Keys.A Then
            ComboBox1.SelectAll()

            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' The CanGoBack guard turns a click with no history into a no-op; the forward button below
    ''' uses CanGoForward the same way.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        If MyWebControl.CanGoBack() Then
            MyWebControl.GoBack()
        End If

    End Sub
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        If MyWebControl.CanGoForward() Then
            MyWebControl.GoForward()
        End If

    End Sub
    ''' <summary>
    ''' Increments the counter shared through Form1, which every new-tab path calls before creating
    ''' its tab.
    ''' </summary>
    Private Sub increasecount()
        Form1.count = Form1.count + 1
    End Sub
    ''' <summary>
    ''' Toolbar new-tab button; it repeats the "new tab" keyword path, and the new control loads the
    ''' home page because hasurl stays False.
    ''' </summary>
    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        Call increasecount()
        Dim nuser As New userinterface()
        Form1.SuperTabControl1.CreateTab("New Tab").AttachedControl.Controls.Add(nuser)
        Form1.SuperTabControl1.SelectNextTab()
    End Sub
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        settings.ShowDialog()
    End Sub

    ''' <summary>
    ''' Each tab built this way takes its WebSession from stp.MyWebControl, so these tabs share one
    ''' session; Dock Fill makes the control fill the tab page that receives it.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        MyWebControl.WebSession = stp.MyWebControl.WebSession
        Me.Dock = DockStyle.Fill

    End Sub
    ''' <summary>
    ''' Wraps a view the engine has already created: the native view and its address are attached
    ''' directly and IWebViewBindingSource is bound to the control. This path sets neither
    ''' WebSession nor Dock.
    ''' </summary>
    Public Sub New(ByVal nativeView As IntPtr, ByVal url As Uri)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        MyWebControl.NativeView = nativeView
        MyWebControl.Source = url
        IWebViewBindingSource.DataSource = MyWebControl
        nativeView.ToString()


    End Sub
    ''' <summary>
    ''' Colours the address text: ForestGreen when the address starts with "https" or "ftps",
    ''' SlateGray otherwise. It runs after each frame loads and when the box loses focus; GotFocus
    ''' switches the text to black while the user edits.
    ''' </summary>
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
    ''' Addresses starting with data: or about: are neither shown nor recorded. Every other change
    ''' overwrites the box and appends to My.Settings.History, duplicates included;
    ''' ComboBox1_TextChanged later copies that history into the drop-down list without repeats.
    ''' </summary>
    Private Sub MyWebControl_AddressChanged(sender As Object, e As Awesomium.Core.UrlEventArgs) Handles MyWebControl.AddressChanged
        If MyWebControl.Source.ToString.StartsWith("data:") Then
            Exit Sub
        End If
        If MyWebControl.Source.ToString.StartsWith("about:") Then
            Exit Sub
        End If
        ComboBox1.Text = e.Url.ToString
        My.Settings.History.Add(MyWebControl.Source.ToString)

    End Sub

    Private Sub MyWebControl_BackgroundImageChanged(sender As Object, e As System.EventArgs) Handles MyWebControl.BackgroundImageChanged

    End Sub

    ''' <summary>
    ''' Shows the "Connecting to" text with the current Source host; LoadingFrame replaces it, and
    ''' LoadingFrameComplete or LoadingFrameFailed hides it.
    ''' </summary>
    Private Sub MyWebControl_BeginNavigation(sender As Object, e As Awesomium.Core.UrlEventArgs) Handles MyWebControl.BeginNavigation

        targeturlandprocessingshower.Text = " Connecting to " & MyWebControl.Source.Host & " ...."
        targeturlandprocessingshower.Show()
    End Sub

    ''' <summary>
    ''' Clicking the page pulls keyboard focus off the address box so typing goes to the page.
    ''' </summary>
    Private Sub MyWebControl_Click(sender As Object, e As System.EventArgs) Handles MyWebControl.Click
        MyWebControl.Focus()
    End Sub

    Private Sub MyWebControl_ControlAdded(sender As Object, e As System.Windows.Forms.ControlEventArgs) Handles MyWebControl.ControlAdded

    End Sub

    ''' <summary>
    ''' When the web view crashes, reweb.exe is started from the application folder with a fixed
    ''' argument; if that process cannot start, for example because the file is missing, its message
    ''' is shown instead.
    ''' </summary>
    Private Sub MyWebControl_Crashed(sender As Object, e As Awesomium.Core.CrashedEventArgs) Handles MyWebControl.Crashed


        Try

            Dim reweb As String = Application.StartupPath & "\" & "reweb.exe"

            System.Diagnostics.Process.Start(reweb, "DORRODEX-APP-DIAG-SERVICEERROR-INIT-2545Browser.Plugin.has.been.crahsed.because.of.an.unwanted.activity.noticed.in.the.web.browser")

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)

        End Try


    End Sub

    Private Sub MyWebControl_CreateSurface(sender As Object, e As Awesomium.Core.CreateSurfaceEventArgs) Handles MyWebControl.CreateSurface

    End Sub

    Private Sub MyWebControl_CursorChanged(sender As Object, e As Awesomium.Core.CursorChangedEventArgs) Handles MyWebControl.CursorChanged
        If e.CursorType = CursorType.ZoomIn Then

        End If
    End Sub

    Private Sub MyWebControl_CursorChanged1(sender As Object, e As System.EventArgs) Handles MyWebControl.CursorChanged
        ' Every cursor change reported by the control sets the wait cursor on it.
        Me.MyWebControl.Cursor = Cursors.WaitCursor
    End Sub

    Private Sub MyWebControl_CursorChanged2(sender As Object, e As System.EventArgs) Handles MyWebControl.CursorChanged

    End Sub

    Private Sub MyWebControl_Disposed(sender As Object, e As System.EventArgs) Handles MyWebControl.Disposed

    End Sub

    ''' <summary>
    ''' RunWorkerAsync throws if the worker is still running, so a DocumentReady that arrives during
    ''' an earlier favicon fetch skips the refresh for its page. data: documents do not overwrite
    ''' the address box.
    ''' </summary>
    Private Sub MyWebControl_DocumentReady(sender As Object, e As Awesomium.Core.UrlEventArgs) Handles MyWebControl.DocumentReady


        If BackgroundWorker1.IsBusy Then

        Else
            BackgroundWorker1.RunWorkerAsync()

        End If
        If e.Url.ToString.StartsWith("data:") Then
            Exit Sub
        End If
        ComboBox1.Text = e.Url.ToString

    End Sub
    Private Sub createdownloadmanager(ByVal filename As String, ByVal url As String, ByVal totalsize As Long, ByVal completedsize As Long, ByVal downloadid As String, currentspeed As Long)

    End Sub

    ''' <summary>
    ''' Divides a byte count by 1024 and rounds to the nearest whole number, ties going to even:
    ''' 1536 gives 2 and 2560 also gives 2, returned as "2 Kbps". With no As clause the result comes
    ''' back as Object.
    ''' </summary>
    Private Function calcspeed(ByVal speed As Long)
        Dim spd As String = Convert.ToInt32(speed / 1024).ToString
        Return spd + " Kbps"

    End Function
    ''' <summary>
    ''' e.Cancel is set before the dialog opens, so the engine never downloads the file itself
    ''' whatever the user picks. OK hands the URL to a downloaditems control that shares this tab's
    ''' WebSession, Yes uses a downloaditem, and Cancel does nothing. For https addresses,
    ''' downloadselect.Button1 is disabled before the dialog is shown.
    ''' </summary>
    Private Sub MyWebControl_Download(sender As Object, e As Awesomium.Core.DownloadEventArgs) Handles MyWebControl.Download

        If e.Url.OriginalString.StartsWith("https://") Then
            downloadselect.Button1.Enabled = False
        Else
            downloadselect.Button1.Enabled = True
        End If

        downloadselect.filename.Text = e.SuggestedFileName
        downloadselect.host.Text = MyWebControl.Source.Host
        e.Cancel = True
        downloadselect.ShowDialog()
        If downloadselect.DialogResult = Windows.Forms.DialogResult.OK Then
            Dim di As New downloaditems()


            di.MyWebControl.WebSession = MyWebControl.WebSession
            di.initiatedownload(e.Url)
            downloadmanager.Panel2.Controls.Add(di)
            downloadmanager.Show()
        ElseIf downloadselect.DialogResult = Windows.Forms.DialogResult.Yes Then
            Dim di As New downloaditem()
            di.initiatedownload(e.Url)
            downloadmanager.Panel2.Controls.Add(di)
            downloadmanager.Show()
        ElseIf downloadselect.DialogResult = Windows.Forms.DialogResult.Cancel Then

        End If


    End Sub

    Private Sub MyWebControl_DragOver(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles MyWebControl.DragOver

        e.Data.GetData(DataFormats.FileDrop)

    End Sub

    Private Sub MyWebControl_HandleCreated(sender As Object, e As System.EventArgs) Handles MyWebControl.HandleCreated

    End Sub
    Private Sub MyWebControl_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyWebControl.KeyDown

    End Sub

    ''' <summary>
    ''' Fires for each frame, so pages with many frames keep rewriting the status text until the
    ''' last frame completes.
    ''' </summary>
    Private Sub MyWebControl_LoadingFrame(sender As Object, e As Awesomium.Core.LoadingFrameEventArgs) Handles MyWebControl.LoadingFrame
        targeturlandprocessingshower.Text = " Transferring data from " & MyWebControl.Source.Host & " via Internet..."
        targeturlandprocessingshower.Show()

    End Sub
    Private Sub MyWebControl_LoadingFrameComplete(sender As Object, e As Awesomium.Core.FrameEventArgs) Handles MyWebControl.LoadingFrameComplete
        detectsting(e.Url.ToString)

        MyWebControl.Focus()
        targeturlandprocessingshower.Hide()

        If MyWebControl.Source.AbsoluteUri.StartsWith("https://") Then
            securebox.Image = My.Resources.locked
            Me.ToolTip1.SetToolTip(securebox, "Your connection to " & MyWebControl.Source.Host & " is secure with 16-256 Bit Encryption")
        Else
            securebox.Image = My.Resources.unlocked
            Me.ToolTip1.SetToolTip(securebox, "Your connection to " & MyWebControl.Source.Host & " is not encrypted.")
        End If

    End Sub
    Private Sub changebaricon(ByVal str As String)
    End Sub

    ''' <summary>
    ''' Each known error code from the engine gets its own HTML page taken from My.Settings. Code -3
    ''' is treated as an address the browser does not handle itself, and every other code raises a
    ''' warning strip at the bottom of the page.
    ''' </summary>
    Private Sub MyWebControl_LoadingFrameFailed(sender As Object, e As Awesomium.Core.LoadingFrameFailedEventArgs) Handles MyWebControl.LoadingFrameFailed
        targeturlandprocessingshower.Hide()
        Dim selection As DialogResult


        If e.ErrorCode = -106 Then
            MyWebControl.LoadHTML(My.Settings.dnsnotreslovedhtml)
        ElseIf e.ErrorCode = -118 Then
            MyWebControl.LoadHTML(My.Settings.requesttimedout)

        ElseIf e.ErrorCode = -404 Then
            MyWebControl.LoadHTML(My.Settings.notfoundhtml)

        ElseIf e.ErrorCode = -105 Then
            MyWebControl.LoadHTML(My.Settings.sitenotfoundhtml)



        ElseIf e.ErrorCode = -3 Then
            ' For http, https, ftp and ftps the -3 code is left without any action. Another
            ' well-formed absolute scheme that is not a file or UNC path is offered to the
            ' operating system, after a Yes/No prompt whose default button is No.
            If e.Url.ToString.StartsWith("http://") Then

            ElseIf e.Url.ToString.StartsWith("https://") Then

            ElseIf e.Url.ToString.StartsWith("ftps://") Then

            ElseIf e.Url.ToString.StartsWith("ftp://") Then

            ElseIf e.Url IsNot Nothing AndAlso e.Url.IsAbsoluteUri AndAlso Not e.Url.IsFile AndAlso Not e.Url.IsUnc AndAlso Uri.CheckSchemeName(e.Url.Scheme) Then
                selection = MessageBox.Show("This protocol/proxy (" & e.Url.Scheme & ":) is not defined in Weblink's Database." + vbNewLine + "Weblink needs to open an external program to open it," + vbNewLine + "Are you sure you want to open it?", "DORRODEX Weblink", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                If selection = Windows.Forms.DialogResult.Yes Then
                    ' Process.Start on the absolute URI lets Windows open it with the program
                    ' registered for that scheme.
                    Process.Start(e.Url.AbsoluteUri)
                Else

                End If
            End If


        Else
            ' The strip is parented to the web control and docked at its bottom, so it overlays
            ' the page. Its Know More button calls knowmoreabouterrorcodes, and AutoCloseTimeout
            ' closes it without the hidden close button.
            Dim wb As New DevComponents.DotNetBar.Controls.WarningBox
            AddHandler wb.OptionsClick, AddressOf knowmoreabouterrorcodes

            wb.WordWrap = True
            wb.Dock = DockStyle.Bottom
            wb.Text = "   The browser returned the error code " & e.ErrorCode.ToString & e.ErrorDescription & " , Try reloading the page or checking your Internet connection or Firewall settings, To know more about error codes please click on Know More...!"
            wb.CloseButtonVisible = False
            wb.OptionsText = "Know More"
            wb.Parent = Me.MyWebControl

            wb.AutoCloseTimeout = 10

            wb.Show()
        End If
    End Sub


    ''' <summary>
    ''' Saves Form1's window state, opens a maximized popup in this tab's session and minimizes
    ''' Form1. The FormClosing handler is attached before Show so that popupclosing can restore the
    ''' saved state when the popup closes.
    ''' </summary>
    Private Sub knowmoreabouterrorcodes()
        windowsstate = Form1.WindowState
        Dim img As New popup

        AddHandler img.FormClosing, AddressOf popupclosing
        img.popupcontrol.WebSession = MyWebControl.WebSession
        img.popupcontrol.Source = New Uri("http://browser.example/errorcodes.html")
        img.WindowState = FormWindowState.Maximized
        Form1.WindowState = FormWindowState.Minimized

        img.Show()
    End Sub

    ''' <summary>
    ''' The order of the tests matters because modifier checks are inclusive: Ctrl+Alt+S is tested
    ''' before Ctrl+S and Ctrl+Alt+H before Ctrl+H, so the longer chord wins. Shift is not checked
    ''' outside the P chord, so Ctrl+Alt+Shift+S still opens settings.
    ''' </summary>
    Private Sub MyWebControl_PreviewKeyDown(sender As Object, e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles MyWebControl.PreviewKeyDown
        If e.KeyCode = Keys.F5 Then
            Me.MyWebControl.Reload(True)
        ElseIf e.Control And e.Alt And e.Shift And e.KeyCode = Keys.P Then
            privacyprotect.ShowDialog()
        ElseIf e.Control And e.Alt And e.KeyCode = Keys.S Then
            settings.ShowDialog()
        ElseIf e.Control And e.KeyCode = Keys.S Then
            savepageasclick()
        ElseIf e.KeyCode = Keys.F11 Then
            gofullscreen()
        ElseIf e.Control And e.Alt And e.KeyCode = Keys.B Then
            bkm.ShowDialog()
        ElseIf e.Control And e.Alt And e.KeyCode = Keys.H Then
            MyWebControl.GoToHome()
        ElseIf e.Control And e.KeyCode = Keys.J Then
            downloadmanager.Show()
        ElseIf e.Control And e.KeyCode = Keys.H Then
            history.Show()

        ElseIf e.Alt And e.KeyCode = Keys.E Then
            exportaspdfclick()
        End If
    End Sub

    ''' <summary>
    ''' PrintComplete and PrintFailed report the asynchronous PrintToFile started by
    ''' exportaspdfclick.
    ''' </summary>
    Private Sub MyWebControl_PrintComplete(sender As Object, e As Awesomium.Core.PrintCompleteEventArgs) Handles MyWebControl.PrintComplete
        MsgBox("Export is complete!", MsgBoxStyle.Information)
    End Sub

    Private Sub MyWebControl_PrintFailed(sender As Object, e As Awesomium.Core.PrintOperationEventArgs) Handles MyWebControl.PrintFailed
        MsgBox("The files cannot be exported, due to an unknown reason!", MsgBoxStyle.Critical)

    End Sub

    Private Sub MyWebControl_SelectionChanged(sender As Object, e As Awesomium.Core.WebSelectionEventArgs) Handles MyWebControl.SelectionChanged

    End Sub
    Private Sub getimageattributes(ByVal x As Integer, ByVal y As Integer)
        imagex = x
        imagey = y
    End Sub
    ''' <summary>
    ''' Downloads whatever link was captured by the last link context menu and adds the download
    ''' control to the download manager's Panel2.
    ''' </summary>
    Private Sub savelinkas()

        Dim down As New downloaditem

        down.initiatedownload(targetlinkprocessor)
        downloadmanager.Panel2.Controls.Add(down)
        downloadmanager.Show()
    End Sub
    ''' <summary>
    ''' hasurl must be set before the control loads, because userinterface_Load would otherwise send
    ''' it to the home page.
    ''' </summary>
    Private Sub openlinkinnewtab()
        Dim kk As New userinterface()
        kk.hasurl = True
        kk.MyWebControl.Source = targetlinkprocessor

        Form1.SuperTabControl1.CreateTab("New Tab").AttachedControl.Controls.Add(kk)
        Form1.SuperTabControl1.SelectNextTab()
    End Sub
    ''' <summary>
    ''' A "-" caption in a MenuItems.Add call becomes a separator line in a WinForms ContextMenu.
    ''' </summary>
    Private Sub linkmenushow(ByVal a As Control, ByVal point As Point)
        Dim menu As New ContextMenu


        Dim openlinkinnewtabitem As New MenuItem("Open link in new tab", AddressOf openlinkinnewtab)
        Dim savelinkasitem As New MenuItem("Save Link as", AddressOf savelinkas)
        Dim copylinkclick As New MenuItem("Copy Link Location", AddressOf copylinkclick_Click)

        menu.MenuItems.Add(openlinkinnewtabitem)
        menu.MenuItems.Add(copylinkclick)
        menu.MenuItems.Add("-")
        menu.MenuItems.Add(savelinkasitem)
        menu.Show(a, point)

    End Sub
    Private Sub copylinkclick_Click()
        Clipboard.SetText(targetlinkprocessor.ToString)
    End Sub

    ''' <summary>
    ''' The menu text shown is fixed; the two items act on the page's current selection through
    ''' MyWebControl.
    ''' </summary>
    Private Sub textmenushow(ByVal a As Control, ByVal point As Point, ByVal text As String)
        Dim menu As New ContextMenu


        Dim copytextsitem As New MenuItem("&Copy", AddressOf copytexts)
        Dim saveselectionasaitem As New MenuItem("&Save Selection &As", AddressOf saveselectionasa)

        menu.MenuItems.Add(copytextsitem)
        menu.MenuItems.Add("-")

        menu.MenuItems.Add(saveselectionasaitem)
        menu.Show(a, point)
    End Sub
    Private Sub copytexts()
        MyWebControl.Copy()
    End Sub
    ''' <summary>
    ''' The selection reaches the file through the clipboard, so the user's clipboard content is
    ''' replaced. Whatever filter is chosen, plain text is written, and the third argument False
    ''' overwrites an existing file.
    ''' </summary>
    Private Sub saveselectionasa()
        MyWebControl.Copy()
        SaveFileDialog1.InitialDirectory = "Desktop"
        SaveFileDialog1.Filter = "Rich Text File |*.rtf|Notepad File|*.txt|Word File |*.doc"
        SaveFileDialog1.DefaultExt = "txt"
        If SaveFileDialog1.ShowDialog = DialogResult.OK Then
            My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName.ToString, Clipboard.GetText.ToString, False)
        Else
            MsgBox("Export was cancelled by the User itself!", MsgBoxStyle.Information)
        End If

    End Sub
    ''' <summary>
    ''' Menu for editable fields; each item forwards to the matching edit command on MyWebControl.
    ''' </summary>
    Private Sub editablemenushow(ByVal a As Control, ByVal point As Point)
        Dim menu As New ContextMenu


        Dim browsercutitem As New MenuItem("&Cut", AddressOf browsercut)
        Dim browsercopyitem As New MenuItem("&Copy", AddressOf browsercopy)
        Dim browserpasteitem As New MenuItem("&Paste", AddressOf browserpaste)
        Dim browserundoitem As New MenuItem("&Undo", AddressOf browserundo)
        Dim browserredoitem As New MenuItem("&Redo", AddressOf browserredo)


        Dim reportproblemitem As New MenuItem("&Report a Problem", AddressOf reportproblem)

        menu.MenuItems.Add(browsercutitem)
        menu.MenuItems.Add(browsercopyitem)
        menu.MenuItems.Add(browserpasteitem)
        menu.MenuItems.Add(browserundoitem)
        menu.MenuItems.Add(browserredoitem)
        menu.MenuItems.Add("-")
        menu.MenuItems.Add(reportproblemitem)
        menu.Show(a, point)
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
    Private Sub reportproblem()
        Try
            ' Starts report.exe with a fixed argument; if it cannot start, the exception message
            ' is shown in a critical box.
            Process.Start("report.exe", "reportproblem#weblinkrc1")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    ''' <summary>
    ''' Image menu; Copy Image uses the position that ShowContextMenu stores through
    ''' getimageattributes.
    ''' </summary>
    Private Sub imagestripshow(ByVal a As Control, ByVal point As Point)
        Dim menu As New ContextMenu

        Dim copyimageclickitem As New MenuItem("&Copy Image", AddressOf copyimageclick)

        Dim copyimageaddress As New MenuItem("&Copy Image Address", AddressOf copyimageaddres)
        Dim openinnewtabitem As New MenuItem("Open &Image in New Tab", AddressOf openinnewtab)
        Dim saveimageasitem As New MenuItem("&Save Image As", AddressOf saveimageas)

        menu.MenuItems.Add(copyimageclickitem)
        menu.MenuItems.Add(copyimageaddress)
        menu.MenuItems.Add("-")
        menu.MenuItems.Add(openinnewtabitem)
        menu.MenuItems.Add(saveimageasitem)
        menu.Show(a, point)
    End Sub
    Private Sub copyimageaddres()

    End Sub
    Private Sub openinnewtab()

    End Sub
    Private Sub saveimageas()

    End Sub
    Private Sub copyimageclick()

        MyWebControl.CopyImageAt(imagex, imagey)
    End Sub
    ''' <summary>
    ''' Item states follow the page: Bookmark is disabled when the current address is already in
    ''' My.Settings.Bookmarks, Stop and Reload swap with IsLoading, and Back and Forward follow
    ''' CanGoBack and CanGoForward. While a page loads, Stop is enabled and Reload greyed out.
    ''' </summary>
    Private Sub normalmenushow(ByVal a As Control, ByVal point As Point)
        Dim menu As New ContextMenu
        Dim backclickitem As New MenuItem("&Back", AddressOf backclick)

        Dim forwardclickitem As New MenuItem("&Forward", AddressOf forwardclick)

        Dim reloadclickitem As New MenuItem("&Reload", AddressOf reloadclick)
        Dim stopclickitem As New MenuItem("&Stop", AddressOf stopclick)

        Dim bookmarkthisclick As New MenuItem("&Bookmark this Page", AddressOf bkmclick)
        Dim showhistory As New MenuItem("Show &History", AddressOf showhstry)
        Dim saveaspageclick As New MenuItem("Save &Page As", AddressOf savepageasclick)
        Dim saveasobjectclick As New MenuItem("Save Object &As", AddressOf saveasclick)

        Dim aboutclickitem As New MenuItem("&About", AddressOf aboutclick)
        Dim pageinfoclickitem As New MenuItem("&View Page Information", AddressOf pageinfoclick)
        Dim viewsourceclick As New MenuItem("&View Source", AddressOf viewsource)
        Dim saveasaplicationclick As New MenuItem("Save as &Application", AddressOf saveasapplicationclick)
        Dim appstoremanagerclick As New MenuItem("&Appstore Manager", AddressOf appmanagerclick)
        Dim exportaspdfclickitem As New MenuItem("Export as &PDF File/Print", AddressOf exportaspdfclick)
        If My.Settings.Bookmarks.Contains(MyWebControl.Source.AbsoluteUri.ToString) Then
            bookmarkthisclick.Enabled = False
        Else
            bookmarkthisclick.Enabled = True

        End If

        If MyWebControl.IsLoading Then
            stopclickitem.Enabled = True
            reloadclickitem.Enabled = False
        Else
            stopclickitem.Enabled = False
            reloadclickitem.Enabled = True
        End If
        If (MyWebControl.CanGoBack()) Then
            backclickitem.Enabled = True
        Else
            backclickitem.Enabled = False
        End If

        If (MyWebControl.CanGoForward()) Then
            forwardclickitem.Enabled = True
        Else
            forwardclickitem.Enabled = False
        End If


        menu.MenuItems.Add(backclickitem)
        menu.MenuItems.Add(forwardclickitem)
        menu.MenuItems.Add(reloadclickitem)

        menu.MenuItems.Add(stopclickitem)
        menu.MenuItems.Add("-")
        menu.MenuItems.Add(bookmarkthisclick)
        menu.MenuItems.Add(showhistory)
        menu.MenuItems.Add(saveaspageclick)
        menu.MenuItems.Add(saveasobjectclick)
        menu.MenuItems.Add("-")
        menu.MenuItems.Add(viewsourceclick)
        menu.MenuItems.Add(pageinfoclickitem)
        menu.MenuItems.Add(saveasaplicationclick)
        menu.MenuItems.Add(exportaspdfclickitem)
        menu.MenuItems.Add("-")
        menu.MenuItems.Add(aboutclickitem)

        menu.Show(a, point)
    End Sub

    Private Sub backclick()
        MyWebControl.GoBack()
    End Sub
    ''' <summary>
    ''' PrintToFile writes into the chosen folder and returns before the export finishes; the result
    ''' arrives later in PrintComplete or PrintFailed.
    ''' </summary>
    Private Sub exportaspdfclick()

        Dim fdm As New FolderBrowserDialog
        If fdm.ShowDialog = DialogResult.OK Then
            MyWebControl.PrintToFile(fdm.SelectedPath, PrintConfig.Default)
        Else
            MsgBox("The Export was cancelled by the User itself!", MsgBoxStyle.Information)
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
    ''' <summary>
    ''' Adds the current address as given; duplicates are kept out only because normalmenushow
    ''' disables this item when the address is already stored.
    ''' </summary>
    Private Sub bkmclick()

        My.Settings.Bookmarks.Add(MyWebControl.Source.AbsoluteUri.ToString)

    End Sub
    Private Sub showhstry()

        history.Show()
    End Sub
    ''' <summary>
    ''' Saves the current page address as a download via downloaditem, the same path savelinkas uses
    ''' for links.
    ''' </summary>
    Private Sub saveasclick()
        Dim down As New downloaditem

        down.initiatedownload(MyWebControl.Source)
        downloadmanager.Panel2.Controls.Add(down)
        downloadmanager.Show()
    End Sub

    ''' <summary>
    ''' The page is fetched again with WebClient before the save dialog opens, so a failed fetch
    ''' shows its error and no dialog. Cancelling returns without writing anything; otherwise the
    ''' text is written as downloaded whatever filter is chosen.
    ''' </summary>
    Private Sub savepageasclick()
        Try
            Dim web As New WebClient

            Dim url As String = MyWebControl.Source.AbsoluteUri
            Dim str As String = web.DownloadString(New Uri(url))

            Dim file As New SaveFileDialog
            file.Filter = "HTML Web Page |*.html|CSS File |*.css|Java Script Source Code|*.js"
            file.Title = "Save Page As"
            If file.ShowDialog = DialogResult.Cancel Then
                Exit Sub
            Else
                My.Computer.FileSystem.WriteAllText(file.FileName, str, False)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub
    ''' <summary>
    ''' Fetches the current address with WebClient and fills sourceviewer's caption and text box;
    ''' viewsource shows the form only after this returns.
    ''' </summary>
    Private Sub getsource()
        Dim web As New WebClient

        Dim url As String = MyWebControl.Source.AbsoluteUri
        Dim str As String = web.DownloadString(New Uri(url))


        sourceviewer.Text = "View Source: " & MyWebControl.Title & " (" & MyWebControl.Source.AbsoluteUri & ")"
        sourceviewer.rtb.Text = str
    End Sub
    Private Sub viewsource()
        getsource()
        sourceviewer.Show()
    End Sub
    ''' <summary>
    ''' Title, favicon image, host and host name type come from the live page. The protocol, cookies
    ''' and encryption fields are fixed strings whatever the page is.
    ''' </summary>
    Private Sub pageinfoclick()
        pageinfo.LabelX1.Text = MyWebControl.Title
        pageinfo.PictureBox6.Image = PictureBox6.Image
        pageinfo.protocol.Text = "Hyper Text Transfer Protocol"

        pageinfo.cookies.Text = "Maybe"
        pageinfo.hostname.Text = MyWebControl.Source.Host


        pageinfo.type.Text = MyWebControl.Source.HostNameType.ToString
        pageinfo.pageadd.Text = MyWebControl.Source.AbsoluteUri.ToString
        pageinfo.ency.Text = "No"
        pageinfo.ShowDialog()
    End Sub
    ''' <summary>
    ''' Pre-fills the save-as-application dialog with the page title and address, this executable's
    ''' path and the user's Desktop folder.
    ''' </summary>
    Private Sub saveasapplicationclick()
        saveasapp.appname.Text = MyWebControl.Title
        saveasapp.execpath.Text = Application.ExecutablePath
        saveasapp.savepath.Text = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        saveasapp.url.Text = MyWebControl.Source.AbsoluteUri
        saveasapp.ShowDialog()
    End Sub
    Private Sub appmanagerclick()
    End Sub
    Private Sub aboutclick()
        about.ShowDialog()
    End Sub
#End Region

    ''' <summary>
    ''' The first matching case wins: link, then text selection, then editable field, then image,
    ''' then the general page menu. An image inside a link therefore gets the link menu.
    ''' </summary>
    Private Sub MyWebControl_ShowContextMenu(sender As Object, e As Awesomium.Core.ContextMenuEventArgs) Handles MyWebControl.ShowContextMenu
        Dim cm As WebContextMenuInfo = e.Info

        If cm.HasLinkURL Then
            Call linkmenushow(MyWebControl, New Point(e.Info.MouseX, e.Info.MouseY))
            targetlinkprocessor = e.Info.LinkURL
        ElseIf e.Info.HasSelection Then
            Call textmenushow(MyWebControl, New Point(e.Info.MouseX, cm.MouseY), e.Info.SelectionText)
        ElseIf e.Info.IsEditable Then
            Call editablemenushow(MyWebControl, New Point(e.Info.MouseX, e.Info.MouseY))
        ElseIf e.Info.MediaType = Awesomium.Core.MediaType.Image Then
            Call imagestripshow(MyWebControl, New Point(e.Info.MouseX, e.Info.MouseY))
            getimageattributes(e.Info.MouseX, e.Info.MouseY)
        Else
            Call normalmenushow(MyWebControl, New Point(e.Info.MouseX, e.Info.MouseY))
        End If


    End Sub

    ''' <summary>
    ''' Popups are not shown in the engine-created view: e.Cancel is set and a popup form loads
    ''' TargetURL in this tab's WebSession. Other new windows become a new tab with hasurl set, so
    ''' Load does not send it home.
    ''' </summary>
    Private Sub MyWebControl_ShowCreatedWebView(sender As Object, e As Awesomium.Core.ShowCreatedWebViewEventArgs) Handles MyWebControl.ShowCreatedWebView

        Dim nfr As New Form1(e.NewViewInstance, e.TargetURL)
        Dim img As New popup

        If e.IsPopup Then
            If My.Settings.popupblocker Then
                ' OpenerURL can be Nothing for some popups; the empty Catch then leaves the
                ' blocker dialog with whatever text it held.
                Try
                    popupblocker.hostname.Text = e.OpenerURL.Host

                    popupblocker.url.Text = e.TargetURL.ToString

                Catch ex As Exception

                End Try

                If popupblocker.ShowDialog = Windows.Forms.DialogResult.OK Then

                    ' The form gets the page's requested size plus 42 pixels of height for the
                    ' popup form's own controls above or below the page: an initial rectangle of
                    ' 400 by 300 becomes a client size of 400 by 342.
                    Dim poppoint As Rectangle = Awesomium.Windows.Forms.Utilities.ToRectangle(e.InitialPos)
                    img.popupcontrol.WebSession = MyWebControl.WebSession
                    img.popupcontrol.Source = e.TargetURL
                    img.ShowInTaskbar = True
                    poppoint.Height += 42
                    img.ClientSize = poppoint.Size


                    img.Show()
                    e.Cancel = True
                Else
                    Dim poppoint As Rectangle = Awesomium.Windows.Forms.Utilities.ToRectangle(e.InitialPos)
                    img.popupcontrol.WebSession = MyWebControl.WebSession
                    img.popupcontrol.Source = e.TargetURL
                    img.ShowInTaskbar = True
                    poppoint.Height += 42
                    img.ClientSize = poppoint.Size


                    img.Show()
                    e.Cancel = True
                End If
            Else
                Dim poppoint As Rectangle = Awesomium.Windows.Forms.Utilities.ToRectangle(e.InitialPos)
                img.popupcontrol.WebSession = MyWebControl.WebSession
                img.popupcontrol.Source = e.TargetURL
                img.ShowInTaskbar = True
                poppoint.Height += 42
                img.ClientSize = poppoint.Size


                img.Show()
                e.Cancel = True
            End If

        Else

            Dim nuser As New userinterface()

            nuser.MyWebControl.Source = e.TargetURL
            nuser.hasurl = True
            Form1.SuperTabControl1.CreateTab("New Tab").AttachedControl.Controls.Add(nuser)
            Form1.SuperTabControl1.SelectNextTab()
            e.Cancel = True
        End If

    End Sub

    Private Sub lbSelect_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            itemSelected = lbSelect.SelectedIndex
        End If
    End Sub
    ''' <summary>
    ''' Replaces the page's native select drop-down with lbSelect: it sits just under the element,
    ''' is as wide as the element and as tall as the item height times the item count. Bounds at
    ''' (10, 20) with width 120 and height 18, and five items of height 16, give a list at (10, 38)
    ''' sized 120 by 80.
    ''' </summary>
    Private Sub MyWebControl_ShowPopupMenu(sender As Object, e As Awesomium.Core.PopupMenuEventArgs) Handles MyWebControl.ShowPopupMenu

        Dim count As Integer
        Dim I As Integer
        Dim R As New Rectangle

        ' Clear previous selections and items
        itemSelected = -1
        lbSelect.Items.Clear()

        ' Cache the number of items in the list
        count = e.Info.Items.Count

        ' Update the position to below the <select> element and adjust the size to fit
        ' all menu items. Also, the width of the ListBox is set to match the width of
        ' the <select> element.
        R.X = e.Info.Bounds.X
        R.Y = e.Info.Bounds.Y + e.Info.Bounds.Height
        R.Height = e.Info.ItemHeight * count
        R.Width = e.Info.Bounds.Width
        lbSelect.Bounds = R

        ' Add the menu items to our ListBox
        For I = 0 To count - 1
            lbSelect.Items.Add(e.Info.Items(I).Label)
        Next I

        ' Make our ListBox visible --this pushes it to the top of the Z-order
        lbSelect.Visible = True

        ' Wait for the user to select an item from the list
        Do

            ' The DoEvents loop blocks this handler while other events run nested inside it. It
            ' ends only when lbSelect_MouseClick1 stores a left-click index; a click on empty list
            ' space yields -1 and keeps it waiting.
            System.Windows.Forms.Application.DoEvents()

        Loop While itemSelected = -1

        ' Select the item they chose
        e.Info.Select(itemSelected)

        ' Hide our ListBox
        lbSelect.Visible = False

    End Sub



    Private Sub MyWebControl_TargetURLChanged(sender As Object, e As Awesomium.Core.UrlEventArgs) Handles MyWebControl.TargetURLChanged

        If MyWebControl.HasTargetURL Then
            Try
                ' Display the file as an absolute URI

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
    ''' <summary>
    ''' Ampersands are doubled so the caption shows a literal &amp; instead of a mnemonic underline,
    ''' and anything over 50 characters is cut to 47 plus "...", giving exactly 50. "Q &amp; A"
    ''' becomes "Q &amp;&amp; A". The caption goes to Form1.changetitle together with the current
    ''' Form1.count.
    ''' </summary>
    Private Sub MyWebControl_TitleChanged(sender As Object, e As Awesomium.Core.TitleChangedEventArgs) Handles MyWebControl.TitleChanged


        If e.Title.Contains("&") Then
            Dim repl As String = e.Title.Replace("&", "&&")
            If repl.Length > 50 Then
                Dim s As String = (repl.Substring(0, 47))
                title = s + "..."
                Form1.changetitle(title, Form1.count)
            Else
                title = repl
                Form1.changetitle(title, Form1.count)
            End If

        Else
            If e.Title.Length > 50 Then
                Dim s As String = (e.Title.Substring(0, 47))
                title = s + "..."
                Form1.changetitle(title, Form1.count)
            Else
                title = e.Title
                Form1.changetitle(title, Form1.count)
            End If
        End If



    End Sub
    Private Sub ComboBox1_GotFocus(sender As Object, e As System.EventArgs) Handles ComboBox1.GotFocus
        ComboBox1.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' When the box loses focus, its colour is taken again from the page address rather than from
    ''' what the user typed.
    ''' </summary>
    Private Sub ComboBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.LostFocus
        detectsting(MyWebControl.Source.AbsoluteUri)
    End Sub
    Private Sub StopToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyWebControl.Stop()
    End Sub

    Private Sub BackToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        MyWebControl.GoBack()
    End Sub

    Private Sub ForwardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyWebControl.GoForward()
    End Sub
    Private Sub ReloadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyWebControl.Reload(True)
    End Sub
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        about.ShowDialog()
    End Sub

    Private Sub OpenLinkInNMeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim kk As New userinterface()
        kk.MyWebControl.Source = targetlinkprocessor

        Form1.SuperTabControl1.CreateTab("New Tab").AttachedControl.Controls.Add(kk)
        Form1.SuperTabControl1.SelectNextTab()

    End Sub

    Private Sub CopyLinkToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Clipboard.SetText(targetlinkprocessor.ToString)
    End Sub


    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyWebControl.Paste()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyWebControl.Undo()
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyWebControl.Copy()
    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyWebControl.Cut()
    End Sub

    Private Sub RedoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyWebControl.Redo()
    End Sub


    ''' <summary>
    ''' Each change of text merges every history entry not already in the list into ComboBox1.Items,
    ''' so the work grows with the history size. The search hint is hidden for empty text and for
    ''' text starting with a known scheme or "www"; for "weather" with engine "Google" it reads
    ''' "Search Google".
    ''' </summary>
    Private Sub ComboBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.TextChanged
        Dim sCurrentHistory As String

        For Each sCurrentHistory In My.Settings.History
            If ComboBox1.Items.Contains(sCurrentHistory) Then

            Else
                ComboBox1.Items.Add(sCurrentHistory)
            End If
        Next

        If ComboBox1.Text.Length > 0 Then
            If ComboBox1.Text.StartsWith("http://") Then
                Call searchenginespecifier.Hide()
            ElseIf ComboBox1.Text.StartsWith("www") Then
                Call searchenginespecifier.Hide()
            ElseIf ComboBox1.Text.StartsWith("https://") Then
                Call searchenginespecifier.Hide()
            ElseIf ComboBox1.Text.StartsWith("ftp://") Then
                Call searchenginespecifier.Hide()
            ElseIf ComboBox1.Text.StartsWith("ftps://") Then
                Call searchenginespecifier.Hide()
            ElseIf ComboBox1.Text.StartsWith("file://") Then
                Call searchenginespecifier.Hide()
            Else
                searchenginespecifier.Text = "Search " & My.Settings.currentsearchengine
                Call searchenginespecifier.Show()

            End If
        Else
            Call searchenginespecifier.Hide()
        End If

    End Sub

    Private Sub HistoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        history.Show()
    End Sub
    Private Sub BookmarkThisPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        My.Settings.Bookmarks.Add(MyWebControl.Source.AbsoluteUri.ToString)
    End Sub
    ''' <summary>
    ''' Runs when the fullscreen form closes: this tab loads Form1.fullscreenreturnlink and Form1,
    ''' hidden by gofullscreen, is shown again.
    ''' </summary>
    Private Sub previewchanges()
        MyWebControl.Source = Form1.fullscreenreturnlink
        Form1.Show()
    End Sub
    ''' <summary>
    ''' Opens a borderless, maximized, TopMost form in this tab's session at the same address, then
    ''' hides Form1. previewchanges is attached to FormClosing before Show so leaving fullscreen
    ''' brings Form1 back.
    ''' </summary>
    Private Sub gofullscreen()
        Dim fscrn As New fullscrn
        AddHandler fscrn.FormClosing, AddressOf previewchanges
        fscrn.MyWebControl.WebSession = MyWebControl.WebSession
        fscrn.FormBorderStyle = FormBorderStyle.None
        fscrn.WindowState = FormWindowState.Maximized
        fscrn.TopMost = True
        fscrn.MyWebControl.Source = MyWebControl.Source
        fscrn.Show()

        Form1.Hide()

    End Sub
    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        gofullscreen()

    End Sub

    ''' <summary>
    ''' Toggles the current address in My.Settings.Bookmarks; Timer1 updates the star icon and
    ''' tooltip on its next tick.
    ''' </summary>
    Private Sub bookmarksnotif_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bookmarksnotif.Click

        If My.Settings.Bookmarks.Contains(MyWebControl.Source.AbsoluteUri.ToString) Then
            My.Settings.Bookmarks.Remove(MyWebControl.Source.AbsoluteUri.ToString)
        Else
            My.Settings.Bookmarks.Add(MyWebControl.Source.AbsoluteUri.ToString)
        End If

    End Sub

    ''' <summary>
    ''' Polls instead of reacting to events. While loading, the taskbar shows indeterminate progress
    ''' (on platforms that support it), the spinner runs and the button shows Stop; otherwise
    ''' Reload. The bookmark icon is refreshed on each tick as well.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If MyWebControl.IsLoading Then
            If TaskbarManager.IsPlatformSupported Then
                TaskbarManager.Instance.SetProgressState(TaskbarProgressBarState.Indeterminate)
            Else
                ' Sorry TaskBarProgressbar Api isn't supported on your platform!
            End If
            CircularProgress1.IsRunning = True
            stopnotif.Image = My.Resources._stop
            Me.ToolTip1.SetToolTip(stopnotif, "Stop Loading")

        Else
            Me.ToolTip1.SetToolTip(stopnotif, "Reload Page")

            stopnotif.Image = My.Resources.reload
            If TaskbarManager.IsPlatformSupported Then
                TaskbarManager.Instance.SetProgressState(TaskbarProgressBarState.NoProgress)
            Else
                ' Sorry TaskBarProgressbar Api isn't supported on your platform!
            End If
            CircularProgress1.IsRunning = False
        End If

        If My.Settings.Bookmarks.Contains(MyWebControl.Source.AbsoluteUri.ToString) Then
            bookmarksnotif.Image = My.Resources.isalreadybookmarked
            Me.ToolTip1.SetToolTip(bookmarksnotif, "Remove from Bookmarks!")
        Else
            bookmarksnotif.Image = My.Resources.Bookmark
            Me.ToolTip1.SetToolTip(bookmarksnotif, "Bookmark this page!")
        End If
    End Sub

    ''' <summary>
    ''' Uses the same IsLoading test as Timer1, so the action matches the icon the timer last set.
    ''' </summary>
    Private Sub stopnotif_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stopnotif.Click
        If MyWebControl.IsLoading Then
            MyWebControl.Stop()
        Else
            MyWebControl.Reload(True)
        End If
    End Sub
    ''' <summary>
    ''' Any saved value other than 0 or 1 restores Maximized, matching the third FormWindowState
    ''' value.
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
    ''' Same minimize-and-restore flow as knowmoreabouterrorcodes, but the popup keeps its own
    ''' WebSession instead of this tab's.
    ''' </summary>
    Private Sub visitappstoreclick()
        windowsstate = Form1.WindowState
        Dim img As New popup


        img.popupcontrol.Source = New Uri("http://appstore.example/?get=windows&ver=surgxp++&getvar=weblinkRC1&varid=notifpanel&show=apps")
        img.WindowState = FormWindowState.Maximized
        Form1.WindowState = FormWindowState.Minimized
        AddHandler img.FormClosing, AddressOf popupclosing

        img.Show()
    End Sub
    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click


        ' Strip at the bottom of the page naming the page title and host; its button opens the
        ' app-store popup through visitappstoreclick and it closes itself after its
        ' AutoCloseTimeout.
        Dim wb As New DevComponents.DotNetBar.Controls.WarningBox
        AddHandler wb.OptionsClick, AddressOf visitappstoreclick
        wb.WordWrap = True
        wb.Image = My.Resources.Bookmark
        wb.Text = "  Hmm! There are no apps connected with " & MyWebControl.Title & "(" & MyWebControl.Source.Host & ") To get apps please visit the Weblink App Store"
        wb.CloseButtonVisible = False
        wb.OptionsText = "Visit App Store"
        wb.Parent = MyWebControl
        wb.Dock = DockStyle.Bottom
        wb.AutoCloseTimeout = 10
        wb.Show()


    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' The handler wired to lbSelect; a left click writes SelectedIndex into itemSelected, which
    ''' ends the wait loop in MyWebControl_ShowPopupMenu.
    ''' </summary>
    Private Sub lbSelect_MouseClick1(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lbSelect.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Left Then
            itemSelected = lbSelect.SelectedIndex
        End If
    End Sub

    Private Sub lbSelect_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles lbSelect.SelectedIndexChanged

    End Sub

    Private Sub searchenginespecifier_Click(sender As System.Object, e As System.EventArgs) Handles searchenginespecifier.Click

    End Sub

    Private Sub searchenginespecifier_MouseEnter(sender As Object, e As System.EventArgs) Handles searchenginespecifier.MouseEnter
        ToolTip1.SetToolTip(searchenginespecifier, searchenginespecifier.Text)
    End Sub

    ''' <summary>
    ''' Detaches the web control from this control's Controls collection when the tab control is
    ''' disposed.
    ''' </summary>
    Private Sub userinterface_Disposed(sender As System.Object, e As System.EventArgs) Handles Me.Disposed
        Me.Controls.Remove(MyWebControl)
    End Sub

    Private Sub userinterface_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles Me.DragDrop

        ' Every dropped path is written into the box in turn, so after dropping a.txt and b.txt
        ' only b.txt's path remains. Nothing navigates; only TextChanged runs.
        Dim filelist As Array = e.Data.GetData(DataFormats.FileDrop)
        Dim s2 As Integer
        For s2 = 0 To filelist.Length - 1
            ComboBox1.Text = filelist(s2)
        Next


    End Sub

    Private Sub userinterface_DragEnter(sender As System.Object, e As System.Windows.Forms.DragEventArgs) Handles Me.DragEnter
        ' Accepts any dragged data as a copy, which also lets the drag started in
        ' userinterface_MouseDown drop back onto a tab.
        e.Effect = DragDropEffects.Copy
    End Sub

    ''' <summary>
    ''' AllowDrop enables the drag handlers above. HomeURL lives on WebCore and is shared by every
    ''' view, so later GoToHome calls from any tab use the homepage setting read here.
    ''' </summary>
    Private Sub userinterface_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

        Me.AllowDrop = True
        If hasurl = True Then
        Else
            MyWebControl.GoToHome()

        End If

        WebCore.HomeURL = New Uri(My.Settings.homepage)

    End Sub
    ''' <summary>
    ''' Any exception, such as DNS failure, an error status raised as WebException or a malformed
    ''' address, gives False. Success needs a full response, which is closed at once. Without an As
    ''' clause the Boolean comes back as Object, which callers compare with True.
    ''' </summary>
    Private Function IsURLValid(ByVal urls As String)
        Try
            Dim fileURL As New Uri(urls)
            Dim req As System.Net.WebRequest = System.Net.WebRequest.Create(fileURL)
            Dim resp As System.Net.WebResponse = req.GetResponse
            resp.Close()
            req = Nothing
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Tries http favicon.ico, then http favicon.png, then https favicon.png, and otherwise uses
    ''' the built-in globe image. Each found icon is requested twice, once by IsURLValid and once to
    ''' read it. When the page host is not a DNS name, such as an IP address, the branch leaves favi
    ''' unchanged.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork


        If IsURLValid("http://" & MyWebControl.Source.Host & "/favicon.ico") = True Then
            Try
                Dim fileURL As New Uri(MyWebControl.Source.AbsoluteUri)

                If fileURL.HostNameType = UriHostNameType.Dns Then
                    Dim urls As String = "http://" & fileURL.Host & "/favicon.ico"

                    Dim request As WebRequest = WebRequest.Create(urls)
                    Dim response As HttpWebResponse = request.GetResponse

                    Dim stream As Stream = response.GetResponseStream

                    favi = Image.FromStream(stream)
                End If


            Catch ex As Exception
                favi = My.Resources.Internet_Blue
            End Try
        ElseIf IsURLValid("http://" & MyWebControl.Source.Host & "/favicon.png") = True Then
            Try
                Dim fileURL As New Uri(MyWebControl.Source.AbsoluteUri)

                If fileURL.HostNameType = UriHostNameType.Dns Then
                    Dim urls As String = "http://" & fileURL.Host & "/favicon.png"

                    Dim request As WebRequest = WebRequest.Create(urls)
                    Dim response As HttpWebResponse = request.GetResponse

                    Dim stream As Stream = response.GetResponseStream

                    favi = Image.FromStream(stream)
                End If


            Catch ex As Exception
                favi = My.Resources.Internet_Blue
            End Try
        ElseIf IsURLValid("https://" & MyWebControl.Source.Host & "/favicon.png") = True Then
            Try
                Dim fileURL As New Uri(MyWebControl.Source.AbsoluteUri)

                If fileURL.HostNameType = UriHostNameType.Dns Then
                    Dim urls As String = "https://" & fileURL.Host & "/favicon.png"

                    Dim request As WebRequest = WebRequest.Create(urls)
                    Dim response As HttpWebResponse = request.GetResponse

                    Dim stream As Stream = response.GetResponseStream

                    favi = Image.FromStream(stream)
                End If


            Catch ex As Exception
                favi = My.Resources.Internet_Blue
            End Try

        Else

            favi = My.Resources.Internet_Blue

        End If
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after DoWork, so the image can be assigned to PictureBox6 without
    ''' marshalling.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        PictureBox6.Image = favi

    End Sub
    Private Sub userinterface_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' Any mouse press on the control's own surface starts a drag of the control itself with
        ' the Copy effect.
        Me.DoDragDrop(Me, DragDropEffects.Copy)
    End Sub

    Private Sub PictureBox6_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox6.Click

    End Sub

    ''' <summary>
    ''' Watchdog: once WebCore stops running, reweb.exe starts with "CRASH#" plus the current
    ''' address and the application exits. Application.Exit returns to this method, so Timer2 is
    ''' still disabled afterwards to stop further ticks from launching another process.
    ''' </summary>
    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
        If WebCore.IsRunning = True Then

        Else
            Process.Start(Application.StartupPath & "\" & "reweb.exe", "CRASH#" & MyWebControl.Source.AbsoluteUri)
            Application.Exit()
            Timer2.Enabled = False
        End If
    End Sub

    Private Sub PictureBox8_Click(sender As System.Object, e As System.EventArgs)
        MyWebControl.GoToHome()
    End Sub

    ''' <summary>
    ''' The handler wired to PictureBox8; it sends this tab to WebCore's home address.
    ''' </summary>
    Private Sub PictureBox8_Click_1(sender As System.Object, e As System.EventArgs) Handles PictureBox8.Click
        MyWebControl.GoToHome()
    End Sub
End Class
End Namespace
