' Builds and routes the right-click and select-box menus for the embedded Awesomium web view.
' MyWebControl_ShowContextMenu inspects the clicked element in a fixed priority order: image
' inside a link, link, selection, editable field, plain image, then page. It stores the relevant
' URL, email address or text in shared fields and opens one of several WinForms context menus.
' Each menu item is bound to a small handler that reads those shared fields when the item is
' chosen. Select-box popups are replaced by lbSelect: its click handler sets itemSelected, while
' ShowPopupMenu pumps messages until a choice arrives.
Option Explicit On
Imports System.Drawing
Imports System.Net
Imports Awesomium.Core
Imports Awesomium.Windows.Forms
Imports DevComponents.DotNetBar
Imports System.Text.RegularExpressions

Namespace RENRIVO
Partial Public Class appinterface
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' The original popup selection menu is hidden and a list box is used instead
    ''' to show the items of a select box.
    ''' </summary>
    ''' <remarks></remarks>
    ''' 

    '''End intialize



    '''TextSelection Context Menu
    Private Sub textmenushow(a As Control, point As Point, text As String)
        ' Menu for plain selected text. Its label and actions work from the selectedtext field,
        ' which the dispatcher sets just before calling here.
        Dim contextmenu As New ContextMenu
        Dim copyitem As New MenuItem("&Copy", AddressOf copytexts)
        Dim saveasitem As New MenuItem("&Save Selection &As", AddressOf saveselectionasa)
        Dim termtype As String = "Term"

        ' A space in the selection switches the search label from Term to String. For example,
        ' "red apple" gives "Search for this String", while "apple" keeps "Term".
        If selectedtext.Contains(Chr(32)) Then
            'means its a string
            termtype = "String"
        Else
            termtype = "Term"
        End If

        Dim searchselection As New MenuItem("&Search for &this " & termtype, AddressOf searchtext)
        Dim dictateitem As New MenuItem("&Dictate Selected", AddressOf speakform1)


        contextmenu.MenuItems.Add(copyitem)

        contextmenu.MenuItems.Add("-")
        contextmenu.MenuItems.Add(searchselection)
        contextmenu.MenuItems.Add("-")
        contextmenu.MenuItems.Add(saveasitem)


        ' The dictate item is added in both cases and is only greyed out while isdictating is set,
        ' so a second dictation cannot be started from this menu during a running one.
        If isdictating Then

            dictateitem.Enabled = False
            contextmenu.MenuItems.Add(dictateitem)

        Else

            dictateitem.Enabled = True
            contextmenu.MenuItems.Add(dictateitem)
        End If

        contextmenu.Show(a, point)
    End Sub
    ''' <summary>
    ''' This is the RunWorkerCompleted handler wired in speakasync. It clears isdictating so the
    ''' text menu enables Dictate again, and it disposes the worker, which speakasync recreates on
    ''' every run.
    ''' </summary>
    Private Sub dictationfinished()
        isdictating = False
        dictaterservice.Dispose()
    End Sub
    Private Sub speakform1()
        ' The selection is copied onto form1 before its speakasync is started, so form1 works with
        ' the text chosen here.
        form1.selectedtext = selectedtext
        form1.speakasync()
    End Sub

    Private Sub speakasync()
        ' Runs speakthelines on a fresh BackgroundWorker so the speech work stays off the UI
        ' thread. The completion handler then resets the dictation state and disposes this worker.
        dictaterservice = New ComponentModel.BackgroundWorker
        AddHandler dictaterservice.DoWork, AddressOf speakthelines
        AddHandler dictaterservice.RunWorkerCompleted, AddressOf dictationfinished
        dictaterservice.RunWorkerAsync()
    End Sub
    Private Sub copytexts()
        MyWebControl.Copy()
    End Sub
    ''' <summary>
    ''' The clipboard serves as the transfer buffer: the web view copies its selection there, and
    ''' the text is read back once the dialog closes.
    ''' </summary>
    Private Sub saveselectionasa()
        'Get the selection
        MyWebControl.Copy()

        'Save the selection 
        SaveFileDialog1.InitialDirectory = "Desktop"
        ' The chosen filter only decides the file name's extension. The content written is the
        ' same plain clipboard text in every case.
        SaveFileDialog1.Filter = "Rich Text File |*.rtf|Notepad File|*.txt|Word File |*.doc"
        SaveFileDialog1.DefaultExt = "txt"

        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            ' WriteAllText with append set to False replaces any existing file at the chosen path.
            My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName.ToString(), Clipboard.GetText().ToString(), False)
        Else
            MsgBox("Export was cancelled by the User itself!", vbInformation)
        End If

    End Sub


    '''EditableContextMenu(TextField, SearchBox,Textarea)

    Private Sub editablemenushow(a As Control, point As Point)

        ' Menu for text fields, search boxes and text areas. Each editing item forwards straight
        ' to the matching web view command, and no item is enabled or disabled by state.
        Dim contextmenu As New ContextMenu
        Dim cutitem As New MenuItem("&Cut", AddressOf browsercut)
        Dim copyitem As New MenuItem("&Copy", AddressOf browsercopy)
        Dim pasteitem As New MenuItem("&Paste", AddressOf browserpaste)
        Dim undoitem As New MenuItem("&Undo", AddressOf browserundo)
        Dim redoitem As New MenuItem("&Redo", AddressOf browserredo)
        Dim reportitem As New MenuItem("&Report a Problem", AddressOf reportproblem)

        contextmenu.MenuItems.Add(cutitem)
        contextmenu.MenuItems.Add(copyitem)
        contextmenu.MenuItems.Add(pasteitem)
        contextmenu.MenuItems.Add(undoitem)
        contextmenu.MenuItems.Add(redoitem)
        contextmenu.MenuItems.Add("-")
        contextmenu.MenuItems.Add(reportitem)

        contextmenu.Show(a, point)

    End Sub
    'actions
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
            ' Launches report.exe with one '#'-joined argument, reportproblem#weblinkrc1. Any
            ' launch failure is shown as the exception message instead of escaping the menu
            ' handler.
            Dim ProcessStart As String = "report.exe"
            Dim argss As String = "reportproblem" & "#" & "weblinkrc1"
            Process.Start(ProcessStart, argss)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    '''ImageContextMenu
    'Image context menu covers the image that contains a wraper link which cannot be clicked to 
    'follow the link, so it has its own link menu, and other acctions

    Private Sub imagelinkstripshow(a As Control, point As Point)

        ' Used when the image sits inside a link, so it combines link actions with the image
        ' actions. The link handlers work with targetlinkprocessor, and the image handlers work
        ' with mediasourceurl and the stored image position.
        Dim contextmenu As New ContextMenu
        Dim copyimage As New MenuItem("&Copy Image", AddressOf copyimageclick)
        Dim copyimageaddr As New MenuItem("&Copy Image Address", AddressOf copyimageaddres)
        Dim linkcopy As New MenuItem("Copy Link &Location", AddressOf copylinkclick_Click)
        Dim openinnew As New MenuItem("Save Link &As", AddressOf savelinkas)
        Dim saveimage As New MenuItem("&Save Image As", AddressOf saveimageas)


        contextmenu.MenuItems.Add(openinnew)
        contextmenu.MenuItems.Add(linkcopy)
        contextmenu.MenuItems.Add("-")
        contextmenu.MenuItems.Add(copyimage)
        contextmenu.MenuItems.Add(copyimageaddr)
        contextmenu.MenuItems.Add("-")
        contextmenu.MenuItems.Add(saveimage)


        contextmenu.Show(a, point)
    End Sub

    ''' <summary>
    ''' Image-only variant of the menu above, without the link entries.
    ''' </summary>
    Private Sub imagestripshow(a As Control, point As Point)

        Dim contextmenu As New ContextMenu
        Dim copyimage As New MenuItem("&Copy Image", AddressOf copyimageclick)
        Dim copyimageaddr As New MenuItem("&Copy Image Address", AddressOf copyimageaddres)
        Dim saveimage As New MenuItem("&Save Image As", AddressOf saveimageas)


        contextmenu.MenuItems.Add(copyimage)
        contextmenu.MenuItems.Add(copyimageaddr)
        contextmenu.MenuItems.Add("-")
        contextmenu.MenuItems.Add(saveimage)

        contextmenu.Show(a, point)


    End Sub
    Private Sub copyimageaddres()
        ' mediasourceurl is set by the dispatcher from the element's source URL before either
        ' image menu is shown.
        Clipboard.SetText(mediasourceurl)
    End Sub

    ''' <summary>
    ''' Opens mediasourceurl in a new userinterface hosted on a freshly created tab, then moves the
    ''' tab selection forward.
    ''' </summary>
    Private Sub openinnewtab()
        Dim u As Uri = New Uri(mediasourceurl)
        Dim newuserinterface As New userinterface
        newuserinterface.hasurl = True
        newuserinterface.MyWebControl.Source = u
        form1.SuperTabControl1.CreateTab("New Tab").AttachedControl.Controls.Add(newuserinterface)
        form1.SuperTabControl1.SelectNextTab()
    End Sub

    Private Sub saveimageas()
        Dim newurl As String
        ' The address is cut at the last '?' to drop the query string, so "a.png?w=200" downloads
        ' "a.png". Without a '?', the address is used unchanged. Both branches then add a
        ' downloaditem row to the download manager's panel and show it.
        If mediasourceurl.Contains("?") Then
            'has more paramenters
            newurl = mediasourceurl
            newurl = newurl.Substring(0, newurl.LastIndexOf("?"))
            Dim newdownloader As New downloaditem
            newdownloader.initiatedownload(New Uri(newurl))
            downloadmanager.Panel2.Controls.Add(newdownloader)
            downloadmanager.Show()
            'download as expected
        Else
            'doesnt have other items
            Dim newdownloader As New downloaditem
            newdownloader.initiatedownload(New Uri(mediasourceurl))
            downloadmanager.Panel2.Controls.Add(newdownloader)
            downloadmanager.Show()
            'else download it as expected
        End If

    End Sub
    Private Sub copyimageclick()
        ' Copies the image found at the stored imagex and imagey position in the web view.
        MyWebControl.CopyImageAt(imagex, imagey)

    End Sub

    '''NormalContextMenu
    Private Sub safetystatus()
        ospfcpanel.Show()
    End Sub

    Private Sub transclick()
        ' The prompt receives the current address and, on OK, supplies newur, which becomes the
        ' new Source. Abort is treated as a silent cancel, and any other result, Cancel included,
        ' shows the error notice.
        Dim translatepage As New translationprompt
        translatepage.urltotranslate = MyWebControl.Source.ToString()
        If translatepage.ShowDialog() = DialogResult.OK Then

            Dim newuri As New Uri(translatepage.newur)
            MyWebControl.Source = newuri
            showNotiffscreen("The webpage has been successfully translated, Thanks to Google, We love you!")
        ElseIf translatepage.DialogResult = DialogResult.Abort Then
        Else
            showNotiffscreen("There was an error translating the webpage, try again later!")
        End If
    End Sub
    Private Sub normalmenushow(a As Control, point As Point)

        ' Page-level menu. Item enabled states are read from the web view at the moment the menu
        ' opens, so they reflect the state at the right-click.
        Dim contextmenu As New ContextMenu
        Dim backitem As New MenuItem("&Back", AddressOf backclick)
        Dim forwarditem As New MenuItem("&Forward", AddressOf forwardclick)
        Dim stopitem As New MenuItem("&Stop", AddressOf stopclick)
        Dim reloaditem As New MenuItem("&Reload", AddressOf reloadclick)
        Dim bkmitem As New MenuItem("&Bookmark this Page", AddressOf bkmclick)
        Dim saveself As New MenuItem("Save &Page As", AddressOf savepageasclick)
        Dim saveobject As New MenuItem("Save Object &As", AddressOf saveasclick)
        Dim showhistory As New MenuItem("Show &History", AddressOf showhstry)
        Dim aboutprogram As New MenuItem("&About", AddressOf aboutclick)
        Dim find As New MenuItem("&Find", AddressOf fndinpagestripitemclick)
        Dim viewsourceitemx As New MenuItem("&View Source", AddressOf viewsource)
        Dim pageinfo As New MenuItem("&View Page Information", AddressOf pageinfoclick)
        Dim saveasapp As New MenuItem("Save as &Application", AddressOf saveasapplicationclick)
        Dim appmanager As New MenuItem("&Appstore Manager", AddressOf appmanagerclick)
        Dim status As New MenuItem("&Safety Status", AddressOf safetystatus)
        Dim exportaspdf As New MenuItem("Export as &PDF File/Print", AddressOf exportaspdfclick)
        Dim translatethispage As New MenuItem("&Translate this Page", AddressOf transclick)
        If My.Settings.bkmcollection.Contains(MyWebControl.Source.AbsoluteUri.ToString) Then
            bkmitem.Enabled = False
        Else
            bkmitem.Enabled = True
        End If

        ' Stop and Reload exclude each other: exactly one is enabled, depending on whether a load
        ' is in progress.
        If MyWebControl.IsLoading = True Then
            stopitem.Enabled = True
            reloaditem.Enabled = False
        Else
            stopitem.Enabled = False
            reloaditem.Enabled = True
        End If

        ' Back and Forward follow the web view's own history availability, so they are disabled at
        ' either end of the history.
        If MyWebControl.CanGoBack = True Then
            backitem.Enabled = True
        Else
            backitem.Enabled = False
        End If

        If MyWebControl.CanGoForward = True Then
            forwarditem.Enabled = True
        Else
            forwarditem.Enabled = False
        End If

        contextmenu.MenuItems.Add(backitem)
        contextmenu.MenuItems.Add(forwarditem)
        contextmenu.MenuItems.Add(reloaditem)
        contextmenu.MenuItems.Add(stopitem)
        contextmenu.MenuItems.Add("-")
        contextmenu.MenuItems.Add(find)
        contextmenu.MenuItems.Add(bkmitem)
        contextmenu.MenuItems.Add(showhistory)
        contextmenu.MenuItems.Add(saveself)
        contextmenu.MenuItems.Add(saveobject)
        contextmenu.MenuItems.Add("-")
        contextmenu.MenuItems.Add(viewsourceitemx)
        contextmenu.MenuItems.Add(pageinfo)
        contextmenu.MenuItems.Add(saveasapp)
        contextmenu.MenuItems.Add(exportaspdf)
        contextmenu.MenuItems.Add(translatethispage)
        contextmenu.MenuItems.Add("-")
        contextmenu.MenuItems.Add(status)
        contextmenu.MenuItems.Add("-")
        contextmenu.MenuItems.Add(aboutprogram)
        contextmenu.Show(a, point)
    End Sub
    Private Sub backclick()

        MyWebControl.GoBack()
    End Sub
    Private Sub exportaspdfclick()
        Dim selectfile As New FolderBrowserDialog
        If selectfile.ShowDialog() = DialogResult.OK Then
            ' PrintToFile receives a folder, not a file name, so the output goes into the chosen
            ' directory using the default print configuration.
            MyWebControl.PrintToFile(selectfile.SelectedPath, PrintConfig.[Default])
        Else
            MsgBox("The Export was cancelled by the User itself!", vbInformation)
        End If
    End Sub
    Private Sub forwardclick()
        MyWebControl.GoForward()
    End Sub
    Private Sub reloadclick()

        ' Reload navigates to whatever is typed in ComboBox1, converted by Utilities.ToUri,
        ' instead of reloading the current Source. An edited address bar therefore changes what
        ' gets loaded.
        MyWebControl.Source = Utilities.ToUri(ComboBox1.Text)
    End Sub
    Private Sub stopclick()

        MyWebControl.[Stop]()
    End Sub
    Private Sub bkmclick()

        ' Each bookmark is a single string of the title, the "²²" separator and the absolute URL.
        ' Save persists the settings immediately so the bookmark survives a restart.
        My.Settings.bkmcollection.Add(MyWebControl.Title & "²²" & MyWebControl.Source.AbsoluteUri.ToString)
        My.Settings.Save()

    End Sub
    Private Sub showhstry()
        ' Tab 0 of the summary form is selected before the form is shown, so the history view
        ' opens first.
        summary.SuperTabControl1.SelectedTabIndex = 0
        summary.Show()
    End Sub

    Private Sub saveasclick()
        ' Save Object As hands the current page address to a new downloaditem in the download
        ' manager, rather than saving the rendered page.
        Dim dw As New downloaditem
        dw.initiatedownload(MyWebControl.Source)
        downloadmanager.Panel2.Controls.Add(dw)
        downloadmanager.Show()
    End Sub

    Private Sub savepageasclick()
        Try
            ' The page is fetched again with a WebClient, so the saved text is the server's
            ' response, not the live page as currently rendered. The download happens before the
            ' dialog opens, so a network error skips the dialog and only shows the exception
            ' message.
            Dim webc As New WebClient()
            Dim address As String = MyWebControl.Source.AbsoluteUri
            Dim s As String = webc.DownloadString(New Uri(address))

            Dim savedialog As New SaveFileDialog
            savedialog.Filter = "HTML Web Page |*.html|CSS File |*.css|Java Script Source Code|*.js"
            savedialog.Title = "Save Page As"
            ' Only an explicit Cancel skips writing. Any other dialog result writes the downloaded
            ' string to the chosen name, whatever filter was picked.
            If savedialog.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
            Else

                My.Computer.FileSystem.WriteAllText(savedialog.FileName, s, False)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        'open streams from remote
        'save streams to file

    End Sub
    Private Sub getsource(url As String)
        If (Not selectedurlcoontext.StartsWith("http://")) And (Not selectedurlcoontext.StartsWith("https://")) Then url = String.Concat("http://", url)
        Dim webc As New WebClient()
        Dim s As String = webc.DownloadString(New Uri(url))

        ' The viewer title names the current page's title and address, even when the source shown
        ' belongs to a selected URL.
        sourceviewer.Text = "View Source: " & MyWebControl.Title() & " (" & MyWebControl.Source.AbsoluteUri & ")"
        ' Highlighting is chosen from the URL's ending: .js, .php, .vb, .cs and .sql map to their
        ' languages, and anything else falls back to HTML. For example, a URL ending in app.js
        ' gets JS, while a page ending in .css gets HTML.
        If url.EndsWith(".js") Then
            sourceviewer.sourcev.Language = FastColoredTextBoxNS.Language.JS
        ElseIf url.EndsWith(".php") Then
            sourceviewer.sourcev.Language = FastColoredTextBoxNS.Language.PHP
        ElseIf url.EndsWith(".vb") Then
            sourceviewer.sourcev.Language = FastColoredTextBoxNS.Language.VB
        ElseIf url.EndsWith(".cs") Then
            sourceviewer.sourcev.Language = FastColoredTextBoxNS.Language.CSharp
        ElseIf url.EndsWith(".sql") Then
            sourceviewer.sourcev.Language = FastColoredTextBoxNS.Language.SQL
        Else
            sourceviewer.sourcev.Language = FastColoredTextBoxNS.Language.HTML
        End If
        sourceviewer.sourcev.Text = s
    End Sub
    Private Sub getsource()
        ' Same steps as the overload above, but for the page currently shown. Neither overload
        ' catches a download failure, so it propagates out through viewsource.
        Dim webc As New WebClient()
        Dim address As String = MyWebControl.Source.AbsoluteUri
        Dim s As String = webc.DownloadString(New Uri(address))

        sourceviewer.Text = "View Source: " & MyWebControl.Title() & " (" & MyWebControl.Source.AbsoluteUri & ")"
        If address.EndsWith(".js") Then
            sourceviewer.sourcev.Language = FastColoredTextBoxNS.Language.JS
        ElseIf address.EndsWith(".php") Then
            sourceviewer.sourcev.Language = FastColoredTextBoxNS.Language.PHP
        ElseIf address.EndsWith(".vb") Then
            sourceviewer.sourcev.Language = FastColoredTextBoxNS.Language.VB
        ElseIf address.EndsWith(".cs") Then
            sourceviewer.sourcev.Language = FastColoredTextBoxNS.Language.CSharp
        ElseIf address.EndsWith(".sql") Then
            sourceviewer.sourcev.Language = FastColoredTextBoxNS.Language.SQL
        Else
            sourceviewer.sourcev.Language = FastColoredTextBoxNS.Language.HTML
        End If
        sourceviewer.sourcev.Text = s
    End Sub
    Private Sub viewsource(url As String)
        getsource(url)
        ' The viewer is filled before it is shown, so it opens with the source already in place.
        sourceviewer.Show()
    End Sub
    Private Sub viewsource()
        getsource()
        sourceviewer.Show()
    End Sub
    Private Sub pageinfoclick()

        MyWebControl.RequestPageInfo()
    End Sub
    Private Sub saveasapplicationclick()

        ' Pre-fills the Saveasapp dialog with the page title, this executable's path, the desktop
        ' folder and the page URL, then shows it modally.
        Saveasapp.appname.Text = MyWebControl.Title
        Saveasapp.execpath.Text = Application.ExecutablePath
        Saveasapp.savepath.Text = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        Saveasapp.url.Text = MyWebControl.Source.AbsoluteUri
        Saveasapp.ShowDialog()

    End Sub
    Private Sub appmanagerclick()

    End Sub
    Private Sub aboutclick()
        ' Tab index 4 of the settings dialog is the one opened for About.
        appsettings.SuperTabControl1.SelectedTabIndex = 4
        appsettings.ShowDialog()
    End Sub

    '''Links context Menu : copy, save as, open in new tab, view source
    Public Function IsValidEmailFormat(ByVal s As String) As Boolean
        ' Matches the whole string only, so any text with surrounding words or spaces fails. The
        ' local part and each domain label must start and end with a letter or digit, at least one
        ' dot-ended label is required, and the ending is 2 to 9 letters. Because a label needs a
        ' distinct first and last character, a domain label "c" fails while "cd" passes.
        Return Regex.IsMatch(s, "^([0-9a-zA-Z]([-\.\w]*[0-9a-zA-Z])*@([0-9a-zA-Z][-\w]*[0-9a-zA-Z]\.)+[a-zA-Z]{2,9})$")
    End Function
    Private Sub textlinkmenushow(a As Control, point As Point, text As String)
        ' Menu for a selection that parsed as a URL. Its labels embed selectedurlcoontext, set by
        ' the dispatcher just before this call. Copy and Save reuse the plain-text handlers, since
        ' the URL is the selected text itself.
        Dim contextmenu As New ContextMenu
        Dim copyitem As New MenuItem("&Copy URL", AddressOf copytexts)
        Dim viewsourcelink As New MenuItem("&View Source of " & selectedurlcoontext.ToString, AddressOf viewsourceselection)
        Dim urlsaveitem As New MenuItem("&Save Selected URL &As", AddressOf saveselectionasa)
        Dim linknewtabitem As New MenuItem("&Open URL in New Tab (" & selectedurlcoontext.ToString & ")", AddressOf contextopenurlinnewtab)
        contextmenu.MenuItems.Add(linknewtabitem)
        contextmenu.MenuItems.Add(copyitem)
        contextmenu.MenuItems.Add("-")
        contextmenu.MenuItems.Add(urlsaveitem)
        contextmenu.MenuItems.Add(viewsourcelink)

        contextmenu.Show(a, point)
    End Sub
    Private Sub viewsourceselection()
        viewsource(selectedurlcoontext)
    End Sub
    Private Sub contextopenurlinnewtab()
        If (Not selectedurlcoontext.StartsWith("http://")) And (Not selectedurlcoontext.StartsWith("https://")) Then
            Dim newuserinterface As New userinterface
            newuserinterface.hasurl = True
            form1.inccount()
            newuserinterface.MyWebControl.Source = New Uri("http://" & selectedurlcoontext)
            form1.SuperTabControl1.CreateTab("New Tab").AttachedControl.Controls.Add(newuserinterface)
            form1.SuperTabControl1.SelectNextTab()
        Else
            Dim newuserinterface As New userinterface
            newuserinterface.hasurl = True
            form1.inccount()
            newuserinterface.MyWebControl.Source = New Uri(selectedurlcoontext)
            form1.SuperTabControl1.CreateTab("New Tab").AttachedControl.Controls.Add(newuserinterface)
            form1.SuperTabControl1.SelectNextTab()
        End If
    End Sub
    Private Sub emaillinkmenushow(a As Control, point As Point, text As String)
        ' Shown when the selection matched IsValidEmailFormat; selectedemailaddress is stored just
        ' before this call.
        Dim contextmenu As New ContextMenu
        Dim copyitem As New MenuItem("&Copy Email Address", AddressOf copytexts)
        Dim emailsaveitem As New MenuItem("&Save Email Address &As", AddressOf saveselectionasa)
        Dim mailtoitem As New MenuItem("&Mail to " & selectedemailaddress.ToString, AddressOf mailtofunc)
        contextmenu.MenuItems.Add(mailtoitem)
        contextmenu.MenuItems.Add(copyitem)
        contextmenu.MenuItems.Add("-")
        contextmenu.MenuItems.Add(emailsaveitem)
        contextmenu.Show(a, point)
    End Sub
    Private Sub mailtofunc()
        ' Navigates the web view to a mailto: URI built from the stored address, leaving it to the
        ' web view how that scheme is handled.
        MyWebControl.Source = New Uri("mailto:" + selectedemailaddress.ToString)
    End Sub
    Private Function isvalidurl(url As String)
        'Try checking if the url has any atribute
        If (Not url.StartsWith("http://")) And (Not url.StartsWith("https://")) Then
            ' When the scheme is missing, selectedurlcoontext is prefixed as well as the local
            ' url.
            selectedurlcoontext = "http://" + selectedurlcoontext
            url = "http://" + url
        End If
        '' Can successfully get the text from the control
        Try

            Dim ur As Uri = New Uri(url)

            Return True

        Catch ex As Exception

            Return False
        End Try
    End Function

    '''Image Context Menu , Copy Image, Copy Image Link, Save Image, Open Image in New Tab
    Private Sub MyWebControl_ShowContextMenu(sender As Object, e As Awesomium.Core.ContextMenuEventArgs) Handles MyWebControl.ShowContextMenu
        ' Handled is set first so Awesomium does not show its own menu. The branches are tested in
        ' order, so an image inside a link never reaches the plain link or plain image branches.
        e.Handled = True
        If (e.Info.HasLinkURL And e.Info.MediaType = Awesomium.Core.MediaType.Image) Then
            ' For a linked image, both addresses are kept: the link target for the link items and
            ' the image source for the image items.
            targetlinkprocessor = e.Info.LinkURL
            'this means a link has an image wrapper

            mediasourceurl = e.Info.SourceURL.ToString()

            getimageattributes(e.Info.MouseX, e.Info.MouseY)

            imagelinkstripshow(MyWebControl, New Point(e.Info.MouseX, e.Info.MouseY))

        ElseIf (e.Info.HasLinkURL) Then
            linkmenushow(MyWebControl, New Point(e.Info.MouseX, e.Info.MouseY))
            targetlinkprocessor = e.Info.LinkURL
            'this should depict a link
            'copy, save link as, open in new tab or window, copy link location
        ElseIf (e.Info.HasSelection) Then
            ' Selections are classified as email first, then URL, then plain text. An address that
            ' would also parse as a URL therefore gets the email menu.
            If (IsValidEmailFormat(e.Info.SelectionText)) Then

                selectedemailaddress = e.Info.SelectionText.ToString

                emaillinkmenushow(MyWebControl, New Point(e.Info.MouseX, e.Info.MouseY), e.Info.SelectionText)

            ElseIf isvalidurl(e.Info.SelectionText) Then
                selectedurlcoontext = e.Info.SelectionText
                textlinkmenushow(MyWebControl, New Point(e.Info.MouseX, e.Info.MouseY), e.Info.SelectionText)
            Else
                selectedtext = e.Info.SelectionText
                textmenushow(MyWebControl, New Point(e.Info.MouseX, e.Info.MouseY), e.Info.SelectionText)

            End If

        ElseIf (e.Info.IsEditable) Then
            editablemenushow(MyWebControl, New Point(e.Info.MouseX, e.Info.MouseY))
        ElseIf (e.Info.MediaType = MediaType.Image) Then

            mediasourceurl = e.Info.SourceURL.ToString()
            imagestripshow(MyWebControl, New Point(e.Info.MouseX, e.Info.MouseY))
            getimageattributes(e.Info.MouseX, e.Info.MouseY)
        Else

            normalmenushow(MyWebControl, New Point(e.Info.MouseX, e.Info.MouseY))

        End If

    End Sub

    '''PopupMenuSelector

    Private Sub lbSelect_MouseClick(sender As Object, e As MouseEventArgs)

        ' Only a left click records the choice. Setting itemSelected to anything other than -1 is
        ' what releases the wait loop in MyWebControl_ShowPopupMenu.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Store the index of item selected
            ' (Use this on a live view to see the list
            ' events populating a system array)
            itemSelected = lbSelect.SelectedIndex

        End If
    End Sub

    ''' <summary>
    ''' Replaces the native select-box popup with lbSelect, blocks until an item is picked, then
    ''' reports the index back to the web view.
    ''' </summary>
    Private Sub MyWebControl_ShowPopupMenu(sender As Object, e As PopupMenuEventArgs) Handles MyWebControl.ShowPopupMenu
        ' Create a variable to store the dimensions
        ' of the list
        Dim r As Rectangle = New Rectangle()

        ' Reset the itemSelected variable
        itemSelected = -1

        ' Ensure that the list box is clear when it needs
        ' to be displayed
        Me.lbSelect.Items.Clear()

        ' Find the item count
        Dim itemCount As Int32 = CInt(e.Info.Count)

        ' Place the list below the select list in the web
        ' view
        r.X = e.Info.Bounds.X
        ' The list is placed just under the select box. For example, bounds at Y 100 with height
        ' 20 put the list's top at Y 120.
        r.Y = e.Info.Bounds.Y + e.Info.Bounds.Height

        ' Set the height and width based on the number
        ' of items that will be dispalyed by the list
        r.Height = e.Info.ItemHeight * itemCount
        ' Height grows with the item count: 5 items of height 18 give a 90-pixel list, with no
        ' upper limit. The width matches the select box.
        r.Width = e.Info.Bounds.Width

        ' Resize the list to the needed space
        lbSelect.Bounds = r

        ' Add the items
        For i As Integer = 0 To itemCount - 1

            ' Add the item to the list
            lbSelect.Items.Add(e.Info(CUInt(i)).Label)
        Next

        ' Display the list box
        Me.lbSelect.Visible = True

        ' Wait until the user has selected an item
        Do
            ' DoEvents keeps the form processing messages, lbSelect's clicks included, while this
            ' handler loops. The loop ends only once itemSelected is no longer -1.
            System.Windows.Forms.Application.DoEvents()
        Loop While Me.itemSelected = -1

        ' Select the index
        e.Info.[Select](itemSelected)

        ' Hide the list box
        Me.lbSelect.Visible = False
    End Sub
End Class
End Namespace
