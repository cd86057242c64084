' Hosts a secondary browser window around the popupcontrol web view. Page events keep the address
' box, the window caption and a loading spinner in step with the page. Failed loads are replaced
' by HTML strings from settings or by a toast. ShowContextMenu suppresses the control's built-in
' menu and picks one custom menu by what was clicked. It also stores the link URL or the image
' coordinates in fields that the menu's click handlers read later. Menu actions either call the
' web view's own commands or fill and show other forms of the program, and closing always passes
' through FormClosing, which can end the whole application.
Imports Awesomium.Core
Namespace RENRIVO
Public Class popup
   
    ''' <summary>
    ''' Link captured when the link menu is opened; the open-in-new-tab, save-link and copy-link
    ''' handlers all read it, so it holds whichever link was right-clicked last.
    ''' </summary>
    Dim targetlinkprocessor As Uri
    ''' <summary>
    ''' Mouse position of the last right-clicked image, in the web view's coordinates, kept so
    ''' copyimageclick can ask the control to copy the image at that point.
    ''' </summary>
    Dim imagex, imagey As Integer
#Region "LOADING FRAME"
    ''' <summary>
    ''' Refresh the Url Bar  
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub popupcontrol_DocumentReady(sender As Object, e As UrlEventArgs) Handles popupcontrol.DocumentReady
        ' The box is rewritten from the event's URL each time a document becomes ready, replacing
        ' any text the user had typed there.
        TextBox1.Text = e.Url.ToString

    End Sub

    Private Sub popupcontrol_LoadingFrame(sender As Object, e As LoadingFrameEventArgs) Handles popupcontrol.LoadingFrame
        ' The spinner starts whenever a frame begins loading; LoadingFrameComplete and
        ' LoadingFrameFailed are the handlers that stop it.
        CircularProgress1.IsRunning = True
    End Sub
    ''' <summary>
    ''' Adapt the color of the text within the box according to whether it is https or not
    ''' </summary>
    ''' <param name="address"></param>
    ''' <remarks></remarks>
    Private Sub detectsting(address As String)
        ' StartsWith here is case-sensitive, so an address beginning "https" turns green while one
        ' beginning "HTTPS" falls through to the gray branch; both secure schemes share the same
        ' color.
        If address.StartsWith("https") Then
            TextBox1.ForeColor = Color.ForestGreen
        ElseIf address.StartsWith("ftps") Then
            TextBox1.ForeColor = Color.ForestGreen
        Else
            TextBox1.ForeColor = Color.SlateGray
        End If
    End Sub
    ''' <summary>
    ''' Stops page loading animation
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub popupcontrol_LoadingFrameComplete(sender As Object, e As FrameEventArgs) Handles popupcontrol.LoadingFrameComplete
        CircularProgress1.IsRunning = False
    End Sub
    ''' <summary>
    ''' Change Browser Window Title
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub popupcontrol_TitleChanged(sender As Object, e As TitleChangedEventArgs) Handles popupcontrol.TitleChanged
        ' Example: a page titled "News" gives a window caption of "News - " followed by the fixed
        ' suffix.
        Me.Text = e.Title + " - " + "DORRODEX Weblink"
    End Sub

#End Region

#Region "SUPPORT PROCEDURES"
    Private Sub popup_Disposed(sender As Object, e As System.EventArgs) Handles Me.Disposed
        ' The web view is disposed together with the form so its resources are released when the
        ' window goes away.
        popupcontrol.Dispose()
    End Sub


    ''' <summary>
    ''' Exits the application when this popup is closed and no more than two forms are open
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub popup_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' OpenForms still counts this form while it is closing. With only the main window and this
        ' popup open the count is 2, so Application.Exit runs; with a third form open the count is
        ' 3 and only the popup closes.
        If Application.OpenForms.Count > 2 Then

        Else
            Application.Exit()
        End If

    End Sub

    Private Sub popup_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Focus goes to the web view on load so keyboard input and scrolling reach the page
        ' instead of the address box.
        popupcontrol.Focus()
    End Sub

    Private Sub TextBox1_GotFocus(sender As Object, e As EventArgs)

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Awesomium_Windows_Forms_WebControl_ShowCreatedWebView(sender As Object, e As ShowCreatedWebViewEventArgs) Handles popupcontrol.ShowCreatedWebView

    End Sub

    Private Sub popupcontrol_Leave(sender As Object, e As EventArgs) Handles popupcontrol.Leave

    End Sub
#End Region
#Region "ERROR CODES"
    ''' <summary>
    ''' Intercept the Error Codes when Page not loads
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub popupcontrol_LoadingFrameFailed(sender As Object, e As LoadingFrameFailedEventArgs) Handles popupcontrol.LoadingFrameFailed
        ' Stopped here as well so a failed load does not leave the spinner running.
        CircularProgress1.IsRunning = False
        ' Each recognised network error swaps the page for an HTML string stored in application
        ' settings, loaded straight into the same web view.
        If e.ErrorCode = NetError.INTERNET_DISCONNECTED Then
            popupcontrol.LoadHTML(My.Settings.dnsnotreslovedhtml)
        ElseIf e.ErrorCode = NetError.CONNECTION_TIMED_OUT Then
            popupcontrol.LoadHTML(My.Settings.requesttimedout)
        ElseIf e.ErrorCode = NetError.CACHE_OPEN_FAILURE Then
            popupcontrol.LoadHTML(My.Settings.notfoundhtml)
        ElseIf e.ErrorCode = NetError.NAME_NOT_RESOLVED Then
            popupcontrol.LoadHTML(My.Settings.sitenotfoundhtml)
        ElseIf e.ErrorCode = NetError.CACHE_READ_FAILURE Then
            popupcontrol.LoadHTML(My.Settings.cachereaderror)
        ElseIf e.ErrorCode = NetError.CACHE_MISS Then
            popupcontrol.LoadHTML(My.Settings.cachemisshtml)
        ElseIf e.ErrorCode = NetError.ABORTED Then
            If e.Url.ToString.StartsWith("http://") Then

            ElseIf e.Url.ToString.StartsWith("https://") Then

            ElseIf e.Url.ToString.StartsWith("ftps://") Then

            ElseIf e.Url.ToString.StartsWith("ftp://") Then

            ElseIf Not e.Url.IsAbsoluteUri OrElse e.Url.IsFile OrElse e.Url.IsUnc Then

            Else
                ' The URL is passed to Process.Start only after the user confirms Dialog4 with OK;
                ' Process.Start lets the operating system open it with whatever program is
                ' registered for that scheme.
                Dim aa = New Dialog4
                If aa.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Try
                        Process.Start(e.Url.ToString)
                    Catch ex As Exception
                        ' A missing handler or any other start failure is reported as a toast
                        ' rather than an error box.
                        shownotiffscreen("Oops! It seems that the app that handles this protocol is not installed on the PC or there is some error!")
                    End Try
                End If
            End If
        Else
            ' These ToastNotification properties are shared, so the position and colors set here
            ' stay in effect for later toasts, and the timeout, font and glow last set by
            ' shownotiffscreen also apply to this one.
            DevComponents.DotNetBar.ToastNotification.DefaultToastPosition = DevComponents.DotNetBar.eToastPosition.TopCenter
            DevComponents.DotNetBar.ToastNotification.ToastForeColor = Color.White
            DevComponents.DotNetBar.ToastNotification.ToastBackColor = Color.Black
            ' The message is the error code's name and its description run together, followed by a
            ' line break and a fixed hint.
            DevComponents.DotNetBar.ToastNotification.Show(popupcontrol, "" + e.ErrorCode.ToString + e.ErrorDescription + vbCrLf & "Try reloading the page or checking your Internet connection or Firewall settings")

        End If
    End Sub


#End Region

#Region "SHOW NOTIFIFICATIONS"
    ''' <summary>
    ''' Creates a popup notification on the Application Window
    ''' </summary>
    ''' <param name="notificationText"></param>
    ''' <remarks></remarks>
    Friend Sub shownotiffscreen(ByVal notificationText As String)
        Dim toastFont As New Font("Segoe UI", 11)
        Dim message As String = notificationText

        ' The interval is in milliseconds, so each toast stays about seven seconds; like the other
        ' properties set here it is shared and also governs the error toasts raised in
        ' LoadingFrameFailed.
        DevComponents.DotNetBar.ToastNotification.DefaultTimeoutInterval = 7000
        'Apply Modern Style Design for the Toast Styles
        DevComponents.DotNetBar.ToastNotification.DefaultToastGlowColor = DevComponents.DotNetBar.eToastGlowColor.Green
        DevComponents.DotNetBar.ToastNotification.ToastBackColor = Color.Black
        DevComponents.DotNetBar.ToastNotification.ToastFont = toastFont
        DevComponents.DotNetBar.ToastNotification.ToastForeColor = Color.White

        ' This toast is anchored to the form itself, while the error toast is anchored to the web
        ' view.
        DevComponents.DotNetBar.ToastNotification.Show(Me, message)
    End Sub

#End Region

#Region "COPY PASTE RIGHT CLICK OPTIONS"
    ''' <summary>
    ''' Called just after the image menu is shown; the stored values are read only when Copy Image
    ''' is clicked.
    ''' </summary>
    Private Sub getimageattributes(x As Integer, y As Integer)
        imagex = x
        imagey = y
    End Sub
    Private Sub savelinkas()
        ' Each save creates a new downloaditem control, which starts the transfer for the stored
        ' link and is added as a child of the download manager's Panel2.
        Dim q As New downloaditem
        q.initiatedownload(targetlinkprocessor)
        downloadmanager.Panel2.Controls.Add(q)
        downloadmanager.Show()
    End Sub
    Private Sub openlinkinnewtab()
        ' The link opens in a new userinterface control inside a new tab of form1 rather than in
        ' this popup; hasurl is set before Source is assigned.
        Dim popup As New userinterface
        popup.hasurl = True
        popup.MyWebControl.Source = targetlinkprocessor
        form1.SuperTabControl1.CreateTab("New Tab").AttachedControl.Controls.Add(popup)
        ' SelectNextTab moves the selection one tab forward from the one currently selected.
        form1.SuperTabControl1.SelectNextTab()
    End Sub
    ''' <summary>
    ''' Show Menu related to the Links in the Browser
    ''' </summary>
    ''' <param name="a"></param>
    ''' <param name="menuPoint"></param>
    ''' <remarks></remarks>
    Private Sub linkmenushow(a As Control, menuPoint As Point)
        ' Menu order is open, copy, separator, save; item1 is built before item2 but added after
        ' it.
        Dim contextM As New ContextMenu()
        Dim item As New System.Windows.Forms.MenuItem("Open link in new tab", AddressOf openlinkinnewtab)
        Dim item1 As New MenuItem("Save Link as", AddressOf savelinkas)
        Dim item2 As New MenuItem("Copy Link Location", AddressOf copylinkclick_Click)
        contextM.MenuItems.Add(item)
        contextM.MenuItems.Add(item2)

        contextM.MenuItems.Add("-")
        contextM.MenuItems.Add(item1)

        contextM.Show(a, menuPoint)
    End Sub

    Private Sub copylinkclick_Click()
        ' Copies the link last stored by the context-menu handler, not the page's own address.
        Windows.Forms.Clipboard.SetText(targetlinkprocessor.ToString)
    End Sub

    ''' <summary>
    ''' Shows Menu for Selected Text
    ''' </summary>
    ''' <param name="a"></param>
    ''' <param name="menuPoint"></param>
    ''' <remarks></remarks>
    Private Sub textmenushow(a As Control, menuPoint As Point, selectedText As String)
        ' Both items act on the web view's current selection through its own Copy, not on a stored
        ' copy of the text.
        Dim contextM As New ContextMenu()
        Dim item As New MenuItem("&Copy", AddressOf copytexts)
        Dim item2 As New MenuItem("&Save Selection &As", AddressOf saveselectionasa)
        contextM.MenuItems.Add(item)
        contextM.MenuItems.Add("-")
        contextM.MenuItems.Add(item2)
        contextM.Show(a, menuPoint)
    End Sub
    ''' <summary>
    ''' Copy selected text to clipboard
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub copytexts()
        popupcontrol.Copy()
    End Sub
    ''' <summary>
    ''' Write the selection to the target file as chosen by the user!
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub saveselectionasa()
        ' The selection goes through the system clipboard, replacing whatever the user had copied,
        ' and the clipboard's plain text is what gets written.
        popupcontrol.Copy()
        SaveFileDialog1.InitialDirectory = "Desktop"
        SaveFileDialog1.Filter = "Rich Text File |*.rtf|Notepad File|*.txt|Word File |*.doc"
        SaveFileDialog1.DefaultExt = "txt"
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The False argument overwrites any existing file; plain text is written whatever
            ' extension the filter picks, so an .rtf or .doc target receives unformatted text.
            My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName.ToString, Windows.Forms.Clipboard.GetText.ToString, False)
        Else
            ' Cancelling only shows a message; the selection stays on the clipboard.
            MsgBox("Export was cancelled by the User itself!", vbInformation)
        End If
    End Sub
    ''' <summary>
    ''' Show Menu for Editable Fields in the Webpages!
    ''' </summary>
    ''' <param name="a"></param>
    ''' <param name="menuPoint"></param>
    ''' <remarks></remarks>
    Private Sub editablemenushow(a As Control, menuPoint As Point)
        ' The first five items map one-to-one onto the web view's editing commands, which act on
        ' the focused editable field; the last item launches the external report tool.
        Dim contextM As New ContextMenu()
        Dim item As New MenuItem("&Cut", AddressOf browsercut)
        Dim item2 As New MenuItem("&Copy", AddressOf browsercopy)
        Dim item3 As New MenuItem("&Paste", AddressOf browserpaste)
        Dim item4 As New MenuItem("&Undo", AddressOf browserundo)
        Dim item5 As New MenuItem("&Redo", AddressOf browserredo)
        Dim item6 As New MenuItem("&Report a Problem", AddressOf reportproblem)
        contextM.MenuItems.Add(item)
        contextM.MenuItems.Add(item2)
        contextM.MenuItems.Add(item3)
        contextM.MenuItems.Add(item4)
        contextM.MenuItems.Add(item5)
        contextM.MenuItems.Add("-")
        contextM.MenuItems.Add(item6)
        contextM.Show(a, menuPoint)
    End Sub
    ''' <summary>
    ''' Carry Cut Functions
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub browsercut()
        popupcontrol.Cut()
    End Sub

    ''' <summary>
    ''' Carry Copy Function
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub browsercopy()
        popupcontrol.Copy()
    End Sub

    ''' <summary>
    ''' Carry Paste Functions
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub browserpaste()
        popupcontrol.Paste()
    End Sub
    ''' <summary>
    ''' Carry Undo Function
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub browserundo()
        popupcontrol.Undo()
    End Sub

    ''' <summary>
    ''' Carry Redo on functions
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub browserredo()
        popupcontrol.Redo()
    End Sub
#End Region

#Region "REDIRECT BUG SUBMISSION TO THE REPORT APP!"
    ''' <summary>
    ''' Run Report.exe file to configure and submit bug!
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub reportproblem()
        Try
            ' report.exe is named without a folder; any failure to start it, such as the file not
            ' being found, lands in the Catch and is shown as a critical message box.
            Process.Start("report.exe", "reportproblem#weblinkrc1") 'configured with report.exe
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try


    End Sub
#End Region

#Region "NORMAL RIGHT CLICK COPY LINK SAVE AS BOX"

    ''' <summary>
    ''' Copy Image works through copyimageclick, using the coordinates that the context-menu handler
    ''' stores after this menu is shown.
    ''' </summary>
    Private Sub imagestripshow(a As Control, menuPoint As Point)
        Dim contextM As New ContextMenu()
        Dim item As New MenuItem("&Copy Image", AddressOf copyimageclick)
        Dim item2 As New MenuItem("&Copy Image Address", AddressOf copyimageaddres)
        Dim item3 As New MenuItem("Open &Image in New Tab", AddressOf openinnewtab)
        Dim item4 As New MenuItem("&Save Image As", AddressOf saveimageas)
      
        contextM.MenuItems.Add(item)
        contextM.MenuItems.Add(item2)

        contextM.MenuItems.Add("-")
        contextM.MenuItems.Add(item3)
        contextM.MenuItems.Add(item4)
        contextM.Show(a, menuPoint)
    End Sub
    Private Sub copyimageaddres()

    End Sub
    Private Sub openinnewtab()

    End Sub
    Private Sub saveimageas()

    End Sub
    Private Sub copyimageclick()
        ' Uses the coordinates stored from the last image right-click, so it copies the image
        ' under that point, not under the current mouse position.
        popupcontrol.CopyImageAt(imagex, imagey)
    End Sub
    Private Sub popupcontrol_ShowContextMenu(sender As Object, e As ContextMenuEventArgs) Handles popupcontrol.ShowContextMenu

        e.Handled = True ' Do not show the Awesomium context menu

        ' Checks run in priority order and exactly one menu is shown: a link wins over everything,
        ' so an image inside a link gets the link menu; selected text wins over editable fields;
        ' the image menu appears only when none of the earlier cases match; anything else gets the
        ' page menu.
        If e.Info.HasLinkURL Then
            linkmenushow(popupcontrol, New Point(e.Info.MouseX, e.Info.MouseY))
            targetlinkprocessor = e.Info.LinkURL
        ElseIf e.Info.HasSelection Then
            textmenushow(popupcontrol, New Point(e.Info.MouseX, e.Info.MouseY), e.Info.SelectionText)
        ElseIf e.Info.IsEditable Then
            editablemenushow(popupcontrol, New Point(e.Info.MouseX, e.Info.MouseY))
        ElseIf e.Info.MediaType = MediaType.Image Then
            imagestripshow(popupcontrol, New Point(e.Info.MouseX, e.Info.MouseY))
            getimageattributes(e.Info.MouseX, e.Info.MouseY)
        Else
            normalmenushow(popupcontrol, New Point(e.Info.MouseX, e.Info.MouseY))
        End If
    End Sub

    Private Sub normalmenushow(a As Control, menuPoint As Point)
        Dim contextM As New ContextMenu()
        Dim item As New MenuItem("&Back", AddressOf backclick)
        Dim item2 As New MenuItem("&Forward", AddressOf forwardclick)
        Dim item3 As New MenuItem("&Reload", AddressOf reloadclick)

        Dim item4 As New MenuItem("&Stop", AddressOf stopclick)
        Dim item5 As New MenuItem("&Bookmark this Page", AddressOf bkmclick)
        Dim item6 As New MenuItem("Show &History", AddressOf showhstry)
        Dim item7 As New MenuItem("Save &Page As", AddressOf savepageasclick)
        Dim item8 As New MenuItem("Save Object &As", AddressOf saveasclick)
        Dim item9 As New MenuItem("&About", AddressOf aboutclick)
        Dim item10 As New MenuItem("&View Page Information", AddressOf pageinfoclick)
        Dim item11 As New MenuItem("&View Source", AddressOf viewsource)
        Dim item12 As New MenuItem("Save as &Application", AddressOf saveasapplicationclick)
        Dim item13 As New MenuItem("&Appstore Manager", AddressOf appmanagerclick)
        Dim item14 As New MenuItem("Export as &PDF File/Print", AddressOf exportaspdfclick)
        ' The bookmark item is disabled when the exact AbsoluteUri string is already in
        ' bkmcollection; the match is exact, so the same page with a different query or fragment
        ' counts as new.
        If My.Settings.bkmcollection.Contains(popupcontrol.Source.AbsoluteUri.ToString) Then
            item5.Enabled = False
        Else
            item5.Enabled = True
        End If
        ' Stop and Reload exclude each other: while loading only Stop is enabled, otherwise only
        ' Reload.
        If popupcontrol.IsLoading Then
            item4.Enabled = True
            item3.Enabled = False
        Else
            item4.Enabled = False
            item3.Enabled = True
        End If
        If popupcontrol.CanGoBack Then
            item.Enabled = True
        Else
            item.Enabled = False
        End If

        If popupcontrol.CanGoForward Then
            item2.Enabled = True
        Else
            item2.Enabled = False
        End If

        contextM.MenuItems.Add(item)
        contextM.MenuItems.Add(item2)
        contextM.MenuItems.Add(item3)
        contextM.MenuItems.Add(item4)
        contextM.MenuItems.Add("-")
        contextM.MenuItems.Add(item5)
        contextM.MenuItems.Add(item6)
        contextM.MenuItems.Add(item7)
        contextM.MenuItems.Add(item8)
        contextM.MenuItems.Add("-")
        contextM.MenuItems.Add(item11)
        contextM.MenuItems.Add(item10)
        contextM.MenuItems.Add(item12)
        contextM.MenuItems.Add(item14)
        contextM.MenuItems.Add("-")
        contextM.MenuItems.Add(item9)
        contextM.Show(a, menuPoint)
    End Sub
    Private Sub backclick()
        popupcontrol.GoBack()
    End Sub
    Private Sub exportaspdfclick()
        Dim folderDialog As New FolderBrowserDialog
        If folderDialog.ShowDialog = DialogResult.OK Then
            ' PrintToFile takes an output folder, which is why a folder dialog is used instead of
            ' a save-file dialog; the default print configuration is applied.
            popupcontrol.PrintToFile(folderDialog.SelectedPath, PrintConfig.Default)
        Else
            MsgBox("The Export was cancelled by the User itself!", MsgBoxStyle.Information)

        End If
    End Sub
    Private Sub forwardclick()
        popupcontrol.GoForward()
    End Sub
    Private Sub reloadclick()
        ' True asks the web view to reload while bypassing its cache.
        popupcontrol.Reload(True)
    End Sub
    Private Sub stopclick()
        popupcontrol.Stop()
    End Sub
    Private Sub bkmclick()
        ' Stores the full address in the settings collection; duplicates are kept out only by the
        ' Contains check that disables this item in normalmenushow.
        My.Settings.bkmcollection.Add(popupcontrol.Source.AbsoluteUri.ToString)
    End Sub
    Private Sub showhstry()
        ' Tab index 0 of the summary form is selected before showing, so the form opens on the tab
        ' this menu labels history.
        summary.SuperTabControl1.SelectedTabIndex = 0
        summary.Show()
    End Sub
    Private Sub saveasclick()
        Dim q As New downloaditem
        ' Same download path as savelinkas, but with the current page address.
        q.initiatedownload(popupcontrol.Source)
        downloadmanager.Panel2.Controls.Add(q)
        downloadmanager.Show()
    End Sub

    Private Sub savepageasclick()

        Try
            ' A separate WebClient downloads the page again, so the saved file is the server's raw
            ' response to a fresh request, not the rendered page; the download happens before the
            ' dialog, so cancelling still costs a fetch.
            Dim client As New System.Net.WebClient()
            Dim link As String = popupcontrol.Source.AbsoluteUri
            Dim file As String = client.DownloadString(New Uri(link))
            Dim saveDialog As New SaveFileDialog
            saveDialog.Filter = "HTML Web Page |*.html|CSS File |*.css|Java Script Source Code|*.js"
            saveDialog.Title = "Save Page As"
            If saveDialog.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            Else

                My.Computer.FileSystem.WriteAllText(saveDialog.FileName, file, False)
            End If
        Catch ex As Exception
            ' Any failure in the download, the dialog or the file write ends up here as a critical
            ' message box.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub getsource()
        ' Same fresh WebClient download as savepageasclick; a failed request throws to the caller,
        ' viewsource, before the viewer is shown.
        Dim client As New System.Net.WebClient()
        Dim link As String = popupcontrol.Source.AbsoluteUri
        Dim file As String = client.DownloadString(New Uri(link))
        ' The caption is a fixed prefix, then the page title, then the full address in brackets.
        sourceviewer.Text = "View Source: " + popupcontrol.Title + " (" + popupcontrol.Source.AbsoluteUri + ")"
        sourceviewer.sourcev.Text = file
      
    End Sub
    Private Sub viewsource()
        ' The source text is filled first so the viewer opens with the current page's source
        ' already in place.
        getsource()
        sourceviewer.Show()
    End Sub
    Private Sub pageinfoclick()
        ' The other version's page information dialog (DALVILIN/popup.vb) fills this item.
        DALVILIN.pageinfo.LabelX1.Text = popupcontrol.Title
        DALVILIN.pageinfo.protocol.Text = "Hyper Text Transfer Protocol"
        DALVILIN.pageinfo.cookies.Text = "Maybe"
        DALVILIN.pageinfo.hostname.Text = popupcontrol.Source.Host
        ' HostNameType gives the kind of host, for example Dns for a domain name or IPv4 for a
        ' numeric address.
        DALVILIN.pageinfo.type.Text = popupcontrol.Source.HostNameType.ToString
        DALVILIN.pageinfo.pageadd.Text = popupcontrol.Source.AbsoluteUri.ToString
        DALVILIN.pageinfo.ency.Text = "No"
        DALVILIN.pageinfo.ShowDialog()
    End Sub
    Private Sub saveasapplicationclick()
        ' The dialog is prefilled with the page title, this program's executable path, the desktop
        ' folder and the page address, then shown modally.
        saveasapp.appname.Text = popupcontrol.Title
        saveasapp.execpath.Text = Application.ExecutablePath
        saveasapp.savepath.Text = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        saveasapp.url.Text = popupcontrol.Source.AbsoluteUri
        saveasapp.ShowDialog()
    End Sub
    Private Sub appmanagerclick()

    End Sub
    Private Sub aboutclick()
        ' Tab index 4 of the settings form is selected before it opens; this menu labels that tab
        ' About.
        appsettings.SuperTabControl1.SelectedTabIndex = 4
        appsettings.ShowDialog()
    End Sub


    ''' <summary>
    ''' Close the popup window when the page asks to close it
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub popupcontrol_WindowClose(sender As Object, e As WindowCloseEventArgs) Handles popupcontrol.WindowClose
        ' Closing here passes through popup_FormClosing, so a page that closes its own window can
        ' end the application when at most two forms are open.
        Me.Close()

    End Sub

#End Region
End Class
End Namespace
