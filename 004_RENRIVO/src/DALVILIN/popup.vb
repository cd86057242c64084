' Popup browser window built around an Awesomium web control, popupcontrol, whose events drive the
' address box, caption, progress spinner, error pages and downloads. A right-click goes through
' popupcontrol_ShowContextMenu, which picks one of five menu builders. Each builder makes a new
' ContextMenu whose items call small handlers acting on the control. The link and image menus
' depend on state that handler stores first: targetlinkprocessor for link actions and
' imagex/imagey for copying an image. Downloads and saves go to other forms (downloadselect,
' downloadmanager, sourceviewer, pageinfo, saveasapp), whose fields are filled before they are
' shown.
Imports Awesomium.Core

Namespace DALVILIN
Public Class popup
    'Events
    Private Sub popupcontrol_DocumentReady(sender As Object, e As Awesomium.Core.UrlEventArgs) Handles popupcontrol.DocumentReady
        ' Once a document is ready, the address box shows the URL that actually loaded, so it
        ' follows redirects and in-page navigation rather than what was typed.
        TextBox1.Text = e.Url.ToString
    End Sub
    Private Sub popupcontrol_LoadingFrame(sender As Object, e As Awesomium.Core.LoadingFrameEventArgs) Handles popupcontrol.LoadingFrame
        ' The spinner starts on every frame load and is stopped by either LoadingFrameComplete or
        ' LoadingFrameFailed, so both of those handlers must keep resetting it.
        CircularProgress1.IsRunning = True
    End Sub
    Private Sub detectsting(ByVal str As String)
        ' Both secure prefixes give the same green; any other string, including plain http or an
        ' empty string, falls through to slate gray.
        If str.StartsWith("https") Then
            TextBox1.ForeColor = Color.ForestGreen
        ElseIf str.StartsWith("ftps") Then
            TextBox1.ForeColor = Color.ForestGreen
        Else
            TextBox1.ForeColor = Color.SlateGray
        End If
    End Sub
    Private Sub popupcontrol_LoadingFrameComplete(sender As Object, e As Awesomium.Core.FrameEventArgs) Handles popupcontrol.LoadingFrameComplete
        CircularProgress1.IsRunning = False
    End Sub
    Private Sub popupcontrol_TitleChanged(sender As Object, e As Awesomium.Core.TitleChangedEventArgs) Handles popupcontrol.TitleChanged
        ' The window caption is the page title followed by a fixed suffix, rebuilt on every title
        ' change.
        Me.Text = e.Title & " - DORRODEX Weblink"

    End Sub

    Private Sub popup_Disposed(sender As Object, e As System.EventArgs) Handles Me.Disposed
        Me.Controls.Remove(popupcontrol)
    End Sub

    Private Sub popup_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The check counts all open forms in the application, not just this one. With exactly two
        ' open (this popup and one other), closing the popup calls Application.Exit and ends the
        ' whole program; with three or more it only closes itself.
        If Application.OpenForms.Count > 2 Then
            Exit Sub
        Else
            Application.Exit()
        End If
    End Sub

    Private Sub popup_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        ' Focusing the web control on load sends keyboard input to the page instead of the address
        ' box.
        popupcontrol.Focus()
    End Sub

    Private Sub TextBox1_GotFocus(sender As Object, e As System.EventArgs) Handles TextBox1.GotFocus

    End Sub

    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub Awesomium_Windows_Forms_WebControl_ShowCreatedWebView(sender As Object, e As Awesomium.Core.ShowCreatedWebViewEventArgs) Handles popupcontrol.ShowCreatedWebView

    End Sub

    Private Sub popupcontrol_Download(sender As Object, e As Awesomium.Core.DownloadEventArgs) Handles popupcontrol.Download
        If e.Url.OriginalString().StartsWith("https://") Then
            downloadselect.Button1.Enabled = False
        Else
            downloadselect.Button1.Enabled = True
        End If
        downloadselect.filename.Text = e.SuggestedFileName
        downloadselect.host.Text = popupcontrol.Source.Host
        ' Cancelling the control's own download stops Awesomium from handling the file itself; the
        ' file is fetched again below by whichever download item the user picks.
        e.Cancel = True
        downloadselect.ShowDialog()


        ' OK uses downloaditems, which is given this control's WebSession so it shares the popup's
        ' session. Yes uses downloaditem, which gets only the URL. Cancel, or any other result,
        ' starts nothing.
        If downloadselect.DialogResult = Windows.Forms.DialogResult.OK Then
            Dim item3 As New downloaditems
            item3.MyWebControl.WebSession = popupcontrol.WebSession
            item3.initiatedownload(e.Url)
            downloadmanager.Panel2.Controls.Add(item3)
            downloadmanager.Show()
        ElseIf downloadselect.DialogResult = Windows.Forms.DialogResult.Yes Then
            Dim item2 As New downloaditem
            item2.initiatedownload(e.Url)
            downloadmanager.Panel2.Controls.Add(item2)
            downloadmanager.Show()
        ElseIf downloadselect.DialogResult = Windows.Forms.DialogResult.Cancel Then

        End If
    End Sub
    Private Sub popupcontrol_Leave(sender As Object, e As System.EventArgs) Handles popupcontrol.Leave

    End Sub

    Private Sub popupcontrol_LoadingFrameFailed(sender As Object, e As Awesomium.Core.LoadingFrameFailedEventArgs) Handles popupcontrol.LoadingFrameFailed
        CircularProgress1.IsRunning = False
        Dim result11 As Windows.Forms.DialogResult
        ' Each recognised error code loads a stored HTML page from My.Settings into the same
        ' control in place of the failed page. Any code not listed here is only shown as a number
        ' in a message box.
        If e.ErrorCode = -106 Then
            popupcontrol.LoadHTML(My.Settings.dnsnotreslovedhtml)

        ElseIf e.ErrorCode = -404 Then
            popupcontrol.LoadHTML(My.Settings.notfoundhtml)

        ElseIf e.ErrorCode = -105 Then
            popupcontrol.LoadHTML(My.Settings.sitenotfoundhtml)

        ElseIf e.ErrorCode = -3 Then
            ' The four handled schemes do nothing here. Any other scheme (for example "mailto:")
            ' triggers the prompt, and on Yes it is passed to the shell through Process.Start only
            ' if it is an absolute URI that is neither a file path nor a UNC path.
            If e.Url.ToString.StartsWith("http://") Then
            ElseIf e.Url.ToString.StartsWith("https://") Then
            ElseIf e.Url.ToString.StartsWith("ftps://") Then
            ElseIf e.Url.ToString.StartsWith("ftp://") Then
            Else
                result11 = MessageBox.Show("This protocol/proxy is not defined in Weblink's Database." + vbNewLine + _
                "Weblink needs to open an external program to open it," + vbNewLine + _
                "Are you sure you want to open it?", "DORRODEX Weblink", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
                If result11 = Windows.Forms.DialogResult.Yes Then
                    If e.Url.IsAbsoluteUri AndAlso Not e.Url.IsFile AndAlso Not e.Url.IsUnc Then
                        Process.Start(e.Url.AbsoluteUri)
                    End If
                Else
                End If
            End If

        Else
            MsgBox(e.ErrorCode)
        End If

    End Sub
    ''' <summary>
    ''' Mouse position of the last right-click on an image, stored by getimageattributes and read by
    ''' copyimageclick for CopyImageAt.
    ''' </summary>
    Private imagex As Integer
    Private imagey As Integer
    ''' <summary>
    ''' Link under the last right-click, set in popupcontrol_ShowContextMenu and read by savelinkas,
    ''' openlinkinnewtab and copylinkclick_Click.
    ''' </summary>
    Private targetlinkprocessor As Uri
    Private Sub getimageattributes(ByVal x As Integer, ByVal y As Integer)
        imagex = x
        imagey = y
    End Sub

    Private Sub savelinkas()
        Dim down10 As New downloaditem
        ' The saved link goes through the download manager as a downloaditem, like the Yes choice
        ' in popupcontrol_Download.
        down10.initiatedownload(targetlinkprocessor)
        downloadmanager.Panel2.Controls.Add(down10)
        downloadmanager.Show()
    End Sub

    Private Sub openlinkinnewtab()
        Dim intf As New userinterface
        ' hasurl is set before Source is assigned, and the new userinterface control is then
        ' placed inside a new tab on Form1's tab strip.
        intf.hasurl = True
        intf.MyWebControl.Source = targetlinkprocessor
        Form1.SuperTabControl1.CreateTab("New Tab").AttachedControl.Controls.Add(intf)
        Form1.SuperTabControl1.SelectNextTab()

    End Sub
    Private Sub linkmenushow(ByVal a As Control, ByVal point As System.Drawing.Point)
        Dim Menu As New ContextMenu

        Dim openitemt As New MenuItem("Open link in new tab", AddressOf openlinkinnewtab)

        Dim saveitem As New MenuItem("Save Link as", AddressOf savelinkas)

        Dim copyitem As New MenuItem("Copy Link Location", AddressOf copylinkclick_Click)
        Menu.MenuItems.Add(openitemt)
        Menu.MenuItems.Add(copyitem)
        Menu.MenuItems.Add("-")
        Menu.MenuItems.Add(saveitem)

        Menu.Show(a, point)

    End Sub

    Private Sub copylinkclick_Click()
        ' The clipboard gets the full URI text of the stored link.
        Clipboard.SetText(targetlinkprocessor.ToString)
    End Sub
    Private Sub textmenushow(ByVal a As Control, ByVal point As System.Drawing.Point, ByVal text As String)
        Dim Menu As New ContextMenu

        Dim itemcopy As New MenuItem("&Copy", AddressOf copytexts)
        Dim itemsature As New MenuItem("&Save Selection &As", AddressOf saveselectionasa)
        Menu.MenuItems.Add(itemcopy)
        Menu.MenuItems.Add("-")
        Menu.MenuItems.Add(itemsature)
        Menu.Show(a, point)

    End Sub
    Private Sub copytexts()
        popupcontrol.Copy()
    End Sub
    Private Sub saveselectionasa()
        ' The selection is copied first so that the clipboard text read below is the page
        ' selection.
        popupcontrol.Copy()
        Me.SaveFileDialog1.InitialDirectory = "Desktop"

        Me.SaveFileDialog1.Filter = "Rich Text File |*.rtf|Notepad File|*.txt|Word File |*.doc"
        Me.SaveFileDialog1.DefaultExt = "txt"

        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Whichever filter is chosen, the file holds the clipboard's plain text, and False
            ' overwrites any existing file instead of appending.
            My.Computer.FileSystem.WriteAllText( _
                SaveFileDialog1.FileName.ToString, _
                Clipboard.GetText.ToString, False)
        Else
            MsgBox("Export was cancelled by the User itself!", vbInformation)

        End If
    End Sub
    Private Sub editablemenushow(ByVal a As Control, ByVal point As System.Drawing.Point)
        Dim Menu As New ContextMenu
        Dim iteclick As New MenuItem("&Cut", AddressOf browsercut)
        Dim itemcopy As New MenuItem("&Copy", AddressOf browsercopy)
        Dim itempaste As New MenuItem("&Paste", AddressOf browserpaste)
        Dim itemundo As New MenuItem("&Undo", AddressOf browserundo)
        Dim itemredo As New MenuItem("&Redo", AddressOf browserredo)
        Dim reportitem As New MenuItem("&Report a Problem", AddressOf reportproblem)
        Menu.MenuItems.Add(iteclick)
        Menu.MenuItems.Add(itemcopy)
        Menu.MenuItems.Add(itempaste)
        Menu.MenuItems.Add(itemundo)
        Menu.MenuItems.Add(itemredo)
        Menu.MenuItems.Add("-")
        Menu.MenuItems.Add(reportitem)

        Menu.Show(a, point)

    End Sub
    Private Sub browsercut()
        popupcontrol.Cut()
    End Sub

    Private Sub browsercopy()
        popupcontrol.Copy()
    End Sub

    Private Sub browserpaste()
        popupcontrol.Paste()
    End Sub

    Private Sub browserundo()
        popupcontrol.Undo()
    End Sub

    Private Sub browserredo()
        popupcontrol.Redo()
    End Sub

    Private Sub reportproblem()
        Try
            ' Any failure to start the external program, such as the executable not being found,
            ' is caught and shown as a critical message instead of crashing the menu handler.
            Process.Start("report.exe", "reportproblem#weblinkrc1")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)

        End Try
    End Sub
    Private Sub imagestripshow(ByVal a As Control, ByVal point As System.Drawing.Point)
        Dim Menu As New ContextMenu
        Dim itemAddress As New MenuItem("&Copy Image", AddressOf copyimageclick)
        Dim itemimageaddres As New MenuItem("&Copy Image Address", AddressOf copyimageaddres)
        Dim itemopenin As New MenuItem("Open &Image in New Tab", AddressOf openinnewtab)
        Dim itemsaveas As New MenuItem("&Save Image As", AddressOf saveimageas)
        Menu.MenuItems.Add(itemAddress)
        Menu.MenuItems.Add(itemimageaddres)
        Menu.MenuItems.Add("-")
        Menu.MenuItems.Add(itemopenin)
        Menu.MenuItems.Add(itemsaveas)

        Menu.Show(a, point)

    End Sub
    Private Sub copyimageaddres()

    End Sub
    Private Sub openinnewtab()

    End Sub
    Private Sub saveimageas()

    End Sub

    Private Sub copyimageclick()
        ' Uses the coordinates stored when the image menu was opened, not the current mouse
        ' position.
        popupcontrol.CopyImageAt(imagex, imagey)
    End Sub

    Private Sub popupcontrol_ShowContextMenu(sender As Object, e As Awesomium.Core.ContextMenuEventArgs) Handles popupcontrol.ShowContextMenu
        Dim a As WebContextMenuInfo = e.Info

        ' Order matters: a link wins over a selection, a selection over an editable field, and an
        ' editable field over an image. So an image wrapped in a link gets the link menu, and only
        ' the final branch gets the page menu.
        If a.HasLinkURL = True Then
            linkmenushow(popupcontrol, New System.Drawing.Point(e.Info.MouseX, e.Info.MouseY))
            ' The link handlers read this field, so it must hold the URL from this right-click;
            ' the other branches leave it unchanged.
            targetlinkprocessor = e.Info.LinkURL

        ElseIf e.Info.HasSelection = True Then
            textmenushow(popupcontrol, New System.Drawing.Point(e.Info.MouseX, e.Info.MouseY), e.Info.SelectionText)
        ElseIf e.Info.IsEditable = True Then
            editablemenushow(popupcontrol, New System.Drawing.Point(e.Info.MouseX, e.Info.MouseY))
        ElseIf e.Info.MediaType = Awesomium.Core.MediaType.Image Then
            imagestripshow(popupcontrol, New System.Drawing.Point(e.Info.MouseX, e.Info.MouseY))
            ' Coordinates are kept so that the Copy Image item can copy the image at the point
            ' that was clicked.
            getimageattributes(e.Info.MouseX, e.Info.MouseY)
        Else
            normalmenushow(popupcontrol, New System.Drawing.Point(e.Info.MouseX, e.Info.MouseY))
        End If
    End Sub

    Private Sub normalmenushow(ByVal a As Control, ByVal point As System.Drawing.Point)

        Dim stript As New ContextMenu
        Dim backitem As New MenuItem("&Back", AddressOf backclick)
        Dim forwarditem As New MenuItem("&Forward", AddressOf forwardclick)
        Dim refreshitem As New MenuItem("&Reload", AddressOf reloadclick)
        Dim stopitem As New MenuItem("&Stop", AddressOf stopclick)
        Dim sep As New MenuItem("&Bookmark this Page", AddressOf bkmclick)
        Dim showhistoryitem As New MenuItem("Show &History", AddressOf showhstry)
        Dim saveaspageitem As New MenuItem("Save &Page As", AddressOf savepageasclick)
        Dim saveobjectas As New MenuItem("Save Object &As", AddressOf saveasclick)
        Dim showaboutur As New MenuItem("&About", AddressOf aboutclick)
        Dim pageinfoitem As New MenuItem("&View Page Information", AddressOf pageinfoclick)
        Dim viewsourceitem As New MenuItem("&View Source", AddressOf viewsource)
        Dim saveasapp As New MenuItem("Save as &Application", AddressOf saveasapplicationclick)
        Dim appmanager As New MenuItem("&Appstore Manager", AddressOf appmanagerclick)
        Dim saveaspdf As New MenuItem("Export as &PDF File/Print", AddressOf exportaspdfclick)
        ' The bookmark item is disabled when the exact absolute URI is already stored, so this
        ' menu cannot add the same page twice.
        If My.Settings.Bookmarks.Contains(popupcontrol.Source.AbsoluteUri.ToString) Then
            sep.Enabled = False
        Else
            sep.Enabled = True
        End If

        ' Stop and Reload are mutually exclusive: while loading only Stop is enabled, otherwise
        ' only Reload.
        If popupcontrol.IsLoading = True Then
            stopitem.Enabled = True
            refreshitem.Enabled = False
        Else
            stopitem.Enabled = False
            refreshitem.Enabled = True

        End If
        If popupcontrol.CanGoBack = True Then
            backitem.Enabled = True
        Else
            backitem.Enabled = False
        End If
        If popupcontrol.CanGoForward = True Then
            forwarditem.Enabled = True
        Else
            forwarditem.Enabled = False
        End If
        stript.MenuItems.Add(backitem)
        stript.MenuItems.Add(forwarditem)
        stript.MenuItems.Add(refreshitem)
        stript.MenuItems.Add(stopitem)
        stript.MenuItems.Add("-")
        stript.MenuItems.Add(sep)
        stript.MenuItems.Add(showhistoryitem)
        stript.MenuItems.Add(saveaspageitem)
        stript.MenuItems.Add(saveobjectas)
        stript.MenuItems.Add("-")
        stript.MenuItems.Add(viewsourceitem)
        stript.MenuItems.Add(pageinfoitem)
        stript.MenuItems.Add(saveasapp)
        stript.MenuItems.Add(saveaspdf)
        stript.MenuItems.Add("-")
        stript.MenuItems.Add(showaboutur)

        stript.Show(a, point)

    End Sub
    Private Sub backclick()
        popupcontrol.GoBack()
    End Sub

    Private Sub exportaspdfclick()
        Dim export As New FolderBrowserDialog()
        If export.ShowDialog() = DialogResult.OK Then
            ' PrintToFile is given the chosen folder, not a file name, together with the default
            ' print settings.
            popupcontrol.PrintToFile(export.SelectedPath, PrintConfig.Default)
        Else
            MsgBox("The Export was cancelled by the User itself!", vbInformation)
        End If
    End Sub
    Private Sub forwardclick()
        popupcontrol.GoForward()
    End Sub

    Private Sub reloadclick()
        popupcontrol.Reload(True)
    End Sub

    Private Sub stopclick()
        popupcontrol.Stop()

    End Sub
    Private Sub bkmclick()
        ' Appends the current absolute URI to the settings collection; the duplicate check lives
        ' in normalmenushow.
        My.Settings.Bookmarks.Add(popupcontrol.Source.AbsoluteUri.ToString)

    End Sub

    Private Sub showhstry()
        history.Show()
    End Sub

    Private Sub saveasclick()

        Dim Itemdo As New downloaditem
        ' "Save Object As" downloads the current page address through the download manager, the
        ' same path as savelinkas.
        Itemdo.initiatedownload(popupcontrol.Source)
        downloadmanager.Panel2.Controls.Add(Itemdo)
        downloadmanager.Show()

    End Sub
    Private Sub savepageasclick()
        Try
            Dim wcs As New Net.WebClient
            Dim urls As String = popupcontrol.Source.AbsoluteUri
            ' The page is fetched again with a separate WebClient, outside the web control's
            ' session, so the saved text is the server's response and not the rendered page. The
            ' fetch runs before the dialog, so it happens even if the user cancels.
            Dim html As String = wcs.DownloadString(New Uri(urls))
            Dim save As New SaveFileDialog
            save.Filter = "HTML Web Page |*.html|CSS File |*.css|Java Script Source Code|*.js"
            save.Title = "Save Page As"
            If save.ShowDialog = Windows.Forms.DialogResult.Cancel Then

            Else
                ' The fetched text is written unchanged whatever filter is chosen; errors from
                ' either the fetch or the write go to the Catch below.
                My.Computer.FileSystem.WriteAllText(save.FileName, html, False)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub getsource()
        Dim wcs As New Net.WebClient
        Dim urls As String = popupcontrol.Source.AbsoluteUri
        ' Like savepageasclick, this is a fresh WebClient request for the current URL, so the
        ' source shown may differ from what the control displays.
        Dim html As String = wcs.DownloadString(New Uri(urls))
        sourceviewer.Text = "View Source: " + popupcontrol.Title + " (" + popupcontrol.Source.AbsoluteUri + ")"
        sourceviewer.rtb.Text = html
    End Sub
    Private Sub viewsource()
        ' The source viewer's caption and text are filled before it is shown, so it always
        ' reflects the page at the moment of the click.
        getsource()
        sourceviewer.Show()
    End Sub
    Private Sub pageinfoclick()
        pageinfo.LabelX1.Text = popupcontrol.Title
        ' The protocol, cookie and encryption labels are fixed text; only the title, host, host
        ' name type and address come from the current page.
        pageinfo.protocol.Text = "Hyper Text Transfer Protocol"
        pageinfo.cookies.Text = "Maybe"
        pageinfo.hostname.Text = popupcontrol.Source.Host
        pageinfo.type.Text = popupcontrol.Source.HostNameType.ToString
        pageinfo.pageadd.Text = popupcontrol.Source.AbsoluteUri.ToString
        pageinfo.ency.Text = "No"
        pageinfo.ShowDialog()
    End Sub
    Private Sub saveasapplicationclick()
        ' The title, this program's executable path, the desktop folder and the page URL are
        ' filled in before the modal dialog opens.
        saveasapp.appname.Text = popupcontrol.Title
        saveasapp.execpath.Text = Application.ExecutablePath
        saveasapp.savepath.Text = System.Environment.GetFolderPath(System.Environment.SpecialFolder.Desktop)
        saveasapp.url.Text = popupcontrol.Source.AbsoluteUri
        saveasapp.ShowDialog()
    End Sub
    Private Sub appmanagerclick()

    End Sub
    Private Sub aboutclick()
        about.ShowDialog()
    End Sub
End Class
End Namespace
