' Provides the keyboard shortcuts, right-click menus and menu actions for one browser tab, all
' acting on MyWebControl and on forms held elsewhere (downloadmanager, summary, appsettings,
' sourceviewer, form1). The menu builders only create MenuItem objects wired to handler methods.
' Those handlers read fields such as targetlinkprocessor, mediasourceurl, selectedtext,
' selectedurlcoontext and imagex/imagey when the item is clicked, so the fields must already hold
' the right-clicked target before a menu is shown. Downloads go through a new downloaditem added
' to downloadmanager.Panel2. Source viewing fetches the text again with WebClient rather than
' reading it from the view.
Imports System
Imports Awesomium.Core
Imports Awesomium.Windows.Forms
Imports SpeechLib

Namespace RENRIVO
Partial Public Class userinterface
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' The branches are tested in order and the first match wins, so combinations with more
    ''' modifiers must come before their subsets. Ctrl+Alt+S is tested before Ctrl+S and Ctrl+Alt+H
    ''' before Ctrl+H. Branches that do not test a modifier still fire when it is held: Ctrl+Alt+J
    ''' opens the same tab as Ctrl+J, and Ctrl+Alt+Shift+B matches Ctrl+Alt+B first.
    ''' </summary>
    Private Sub MyWebControl_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles MyWebControl.PreviewKeyDown
        If e.KeyCode = Keys.F5 Then
            ' A page loaded from a data: URI is not reloaded. Instead the address typed in
            ' ComboBox1 is loaded, and Exit Sub skips the Reload below.
            If MyWebControl.Source.ToString.StartsWith("data") Then
                MyWebControl.Source = Utilities.ToUri(CType(Me.ComboBox1, System.Windows.Forms.ComboBox).Text)
                Exit Sub
            End If
            MyWebControl.Reload(True)
        ElseIf e.Control And e.Alt And e.KeyCode = Keys.K Then
            siteblocker.ShowDialog()
        ElseIf e.Control And e.KeyCode = Keys.F Then
            ' The search dialog reports Yes when a search should run. The script becomes
            ' window.find("text", caseFlag, false), where the checkbox value is lower-cased into a
            ' JavaScript true/false literal and the last false means search forward. For example,
            ' foo with the box checked gives window.find("foo", true, false).
            If search.ShowDialog() = Windows.Forms.DialogResult.Yes Then
                MyWebControl.ExecuteJavascript("window.find(" & Chr(34) & search.searchtext.Text & Chr(34) & ", " & search.CheckBoxX1.Checked.ToString.ToLower & ", false);")
            End If
        ElseIf e.Control And e.Alt And e.KeyCode = Keys.O Then
            ospfcpanel.Show()
        ElseIf e.Control And e.Alt And e.Shift And e.KeyCode = Keys.P Then
            ' The tab index is set before ShowDialog, so the dialog opens on that page. Ctrl+Alt+S
            ' shows whichever tab was left selected.
            appsettings.SuperTabControl1.SelectedTabIndex = 1
            appsettings.ShowDialog()
        ElseIf e.Control And e.Alt And e.KeyCode = Keys.S Then
            appsettings.ShowDialog()
        ElseIf e.Control And e.KeyCode = Keys.S Then
            savepageasclick()
        ElseIf e.KeyCode = Keys.F11 Then
            gofullscreen()
        ElseIf e.Control And e.Alt And e.KeyCode = Keys.B Then
            ' summary is shown modelessly on a chosen tab. Tab 0 is the same one the Show History
            ' menu item uses.
            summary.SuperTabControl1.SelectedTabIndex = 1
            summary.Show()
        ElseIf e.Control And e.Shift And e.KeyCode = Keys.B Then
            backupmanager.ShowDialog()
        ElseIf e.Control And e.Alt And e.KeyCode = Keys.H Then
            MyWebControl.GoToHome()
        ElseIf e.Control And e.KeyCode = Keys.J Then
            summary.SuperTabControl1.SelectedTabIndex = 2
            summary.Show()
        ElseIf e.Control And e.KeyCode = Keys.H Then
            summary.SuperTabControl1.SelectedTabIndex = 0
            summary.Show()
        ElseIf e.Alt And e.KeyCode = Keys.E Then
            exportaspdfclick()
        End If
    End Sub

    ''' <summary>
    ''' These handlers have no Handles clause, so they run only when attached with AddHandler. They
    ''' report the outcome of PrintToFile started in exportaspdfclick.
    ''' </summary>
    Private Sub MyWebControl_PrintComplete(ByVal sender As Object, ByVal e As Awesomium.Core.PrintCompleteEventArgs)
        MsgBox("Export is complete!", MsgBoxStyle.Information)
    End Sub

    Private Sub MyWebControl_PrintFailed(ByVal sender As System.Object, ByVal e As Awesomium.Core.PrintOperationEventArgs)
        MsgBox("The files cannot be exported, due to an unknown reason!", MsgBoxStyle.Critical)
    End Sub
    Private Sub MyWebControl_PrintRequest(ByVal sender As System.Object, ByVal e As Awesomium.Core.PrintRequestEventArgs)

    End Sub
    Private Sub MyWebControl_SelectionChanged(ByVal sender As System.Object, ByVal e As Awesomium.Core.WebSelectionEventArgs)

    End Sub
    ''' <summary>
    ''' Records the image position that copyimageclick later passes to CopyImageAt. It must run
    ''' before the image menu's Copy Image is clicked.
    ''' </summary>
    Private Sub getimageattributes(ByVal x As Integer, ByVal y As Integer)
        imagex = x
        imagey = y
    End Sub
    Private Sub savelinkas()
        If targetlinkprocessor.ToString.Contains("?") Then
            Dim m As String = targetlinkprocessor.ToString
            Dim n As String = m.Substring(0, m.LastIndexOf("?"))
            Dim item As New downloaditem
            item.initiatedownload(New Uri(n))
            downloadmanager.Panel2.Controls.Add(item)
            downloadmanager.Show()
            Exit Sub
        End If
        Dim item1 As New downloaditem
        item1.initiatedownload(targetlinkprocessor)
        downloadmanager.Panel2.Controls.Add(item1)
        downloadmanager.Show()
    End Sub
    ''' <summary>
    ''' Builds a fresh userinterface and sets hasurl before Source, then places it in a new tab.
    ''' SelectNextTab moves the selection one tab forward from the current one.
    ''' </summary>
    Private Sub openlinkinnewtab()
        Dim airspace As New userinterface
        form1.inccount()
        airspace.hasurl = True
        airspace.MyWebControl.Source = targetlinkprocessor
        form1.SuperTabControl1.CreateTab("New Tab").AttachedControl.Controls.Add(airspace)
        form1.SuperTabControl1.SelectNextTab()
    End Sub
    ''' <summary>
    ''' Menu for a plain link: open, copy the address, a separator, then save. All three items act
    ''' on targetlinkprocessor.
    ''' </summary>
    Private Sub linkmenushow(ByVal a As Control, point As Point)
        Dim cmenu As New ContextMenu
        Dim openlink As New MenuItem("&Open Link in New Tab", AddressOf openlinkinnewtab)
        Dim savezas As New MenuItem("&Save Link as", AddressOf savelinkas)
        Dim copylinklocation As New MenuItem("Copy Link &Location", AddressOf copylinkclick_Click)
        cmenu.MenuItems.Add(openlink)
        cmenu.MenuItems.Add(copylinklocation)
        cmenu.MenuItems.Add("-")
        cmenu.MenuItems.Add(savezas)
        cmenu.Show(a, point)
    End Sub
    Private Sub copylinkclick_Click()
        Clipboard.SetText(targetlinkprocessor.ToString)
    End Sub
    ''' <summary>
    ''' The search address is the currentsearchstring setting with the selection appended directly.
    ''' For example, a setting ending in ?q= and the selection cats gives ...?q=cats. The popup
    ''' opens maximized and modal.
    ''' </summary>
    Private Sub searchtext()
        Dim action As New popup
        action.WindowState = FormWindowState.Maximized
        action.popupcontrol.Source = Utilities.ToUri(My.Settings.currentsearchstring & selectedtext)
        action.popupcontrol.Focus()
        action.ShowDialog()
    End Sub
    ''' <summary>
    ''' Runs on the BackgroundWorker created in speakasync. isdictating stays True until
    ''' dictationfinished clears it, and textmenushow reads it to grey out the dictate item.
    ''' </summary>
    Private Sub speakthelines()
        isdictating = True
        vox.Speak(selectedtext)
    End Sub
    ''' <summary>
    ''' The search caption depends on whether the selection contains a space. For example, "hello
    ''' world" gives "Search for this String", while "hello" gives "Term". The dictate item is
    ''' always added but is enabled only while no dictation is running.
    ''' </summary>
    Private Sub textmenushow(ByVal a As Control, point As Point, text As String)
        Dim cmenu As New ContextMenu
        Dim typex As String = "Term"
        Dim copyo As New MenuItem("&Copy", AddressOf copytexts)
        Dim saveas As New MenuItem("&Save Selection &As", AddressOf saveselectionasa)
        If selectedtext.Contains(" ") Then
            typex = "String"
        Else
            typex = "Term"
        End If

        Dim searchfors As New MenuItem("&Search for &this " & typex, AddressOf searchtext)

        ' Dictation is handed to form1, which receives its own copy of the selection before its
        ' speakasync is called.
        Dim speakselx As New MenuItem("&Dictate Selected", AddressOf speakform1)

        cmenu.MenuItems.Add(copyo)
        cmenu.MenuItems.Add("-")
        cmenu.MenuItems.Add(searchfors)
        cmenu.MenuItems.Add("-")
        cmenu.MenuItems.Add(saveas)

        If isdictating Then
            speakselx.Enabled = False
            cmenu.MenuItems.Add(speakselx)
        Else
            speakselx.Enabled = True
            cmenu.MenuItems.Add(speakselx)
        End If
        cmenu.Show(a, point)
    End Sub
    ''' <summary>
    ''' Runs on RunWorkerCompleted. It clears the flag so the dictate menu item becomes clickable
    ''' again and disposes the worker, which speakasync recreates on every call.
    ''' </summary>
    Private Sub dictationfinished()
        isdictating = False
        dictaterservice.Dispose()
    End Sub
    Private Sub speakform1()
        form1.selectedtext = selectedtext
        form1.speakasync()
    End Sub
    ''' <summary>
    ''' A new worker is built each time, and both handlers are attached before RunWorkerAsync so the
    ''' completion event cannot be missed.
    ''' </summary>
    Private Sub speakasync()
        dictaterservice = New System.ComponentModel.BackgroundWorker()
        AddHandler dictaterservice.DoWork, AddressOf speakthelines
        AddHandler dictaterservice.RunWorkerCompleted, AddressOf dictationfinished
        dictaterservice.RunWorkerAsync()
    End Sub
    Private Sub copytexts()
        MyWebControl.Copy()
    End Sub
    ''' <summary>
    ''' The selection reaches the file through the clipboard: Copy puts it there, then the clipboard
    ''' text is written as-is, replacing any existing file, whichever extension was picked.
    ''' Cancelling only shows a message.
    ''' </summary>
    Private Sub saveselectionasa()
        MyWebControl.Copy()
        SaveFileDialog1.InitialDirectory = "Desktop"
        SaveFileDialog1.Filter = "Rich Text File |*.rtf|Notepad File|*.txt|Word File |*.doc"
        SaveFileDialog1.DefaultExt = "txt"
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName.ToString, Clipboard.GetText.ToString, False)
        Else
            MsgBox("Export was cancelled by the User itself!", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' Menu for editable fields. Each entry forwards to the matching MyWebControl editing command.
    ''' </summary>
    Private Sub editablemenushow(ByVal a As Control, point As Point)
        Dim cmenu As New ContextMenu
        Dim cut As New MenuItem("&Cut", AddressOf browsercut)
        Dim copyo As New MenuItem("&Copy", AddressOf browsercopy)
        Dim paste As New MenuItem("&Paste", AddressOf browserpaste)
        Dim uni As New MenuItem("&Undo", AddressOf browserundo)
        Dim redo As New MenuItem("&Redo", AddressOf browserredo)
        Dim bug As New MenuItem("&Report a Problem", AddressOf reportproblem)
        cmenu.MenuItems.Add(cut)
        cmenu.MenuItems.Add(copyo)
        cmenu.MenuItems.Add(paste)
        cmenu.MenuItems.Add(uni)
        cmenu.MenuItems.Add(redo)
        cmenu.MenuItems.Add("-")
        cmenu.MenuItems.Add(bug)
        cmenu.Show(a, point)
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
    ''' A failure to start report.exe, such as the file being absent, is shown as a message instead
    ''' of propagating.
    ''' </summary>
    Private Sub reportproblem()
        Try
            Process.Start("report.exe", "reportproblem#weblinkrc1")
        Catch x As Exception
            MsgBox(x.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    ''' <summary>
    ''' A linked image combines the link actions, which use targetlinkprocessor, with the image
    ''' actions, which use mediasourceurl. The local variable savelinkas hides the method of the
    ''' same name, so Me.savelinkas is needed to reference the method.
    ''' </summary>
    Private Sub imagelinkstripshow(ThisControl As Control, thePoint As Point)
        Dim StripMenu As New ContextMenu
        Dim Copyimage11 As New MenuItem("&Copy Image", AddressOf copyimageclick)
        Dim CoppyimageA As New MenuItem("&Copy Image Address", AddressOf copyimageaddres)
        Dim openimageinnewtab As New MenuItem("Open &Image in New Tab", AddressOf openinnewtab)

        Dim saveimageass As New MenuItem("&Save Image As", AddressOf saveimageas)

        Dim opennewtabb As New MenuItem("&Open Link in New Tab", AddressOf openlinkinnewtab)
        Dim savelinkas As New MenuItem("Save Link &As", AddressOf Me.savelinkas)


        Dim copylink As New MenuItem("Copy Link &Location", AddressOf copylinkclick_Click)

        StripMenu.MenuItems.Add(opennewtabb)
        StripMenu.MenuItems.Add(savelinkas)

        StripMenu.MenuItems.Add(copylink)
        StripMenu.MenuItems.Add("-")
        StripMenu.MenuItems.Add(Copyimage11)
        StripMenu.MenuItems.Add(CoppyimageA)
        StripMenu.MenuItems.Add("-")
        StripMenu.MenuItems.Add(openimageinnewtab)
        StripMenu.MenuItems.Add(saveimageass)
        StripMenu.Show(ThisControl, thePoint)
    End Sub

    ''' <summary>
    ''' The local saveImageAs matches the method name under VB's case-insensitive lookup, hence
    ''' Me.saveimageas.
    ''' </summary>
    Private Sub imagestripshow(thiscontrol As Control, theLocation As Point)
        Dim stripmenu As New ContextMenu
        Dim DCopyimage As New MenuItem("&Copy Image", AddressOf copyimageclick)
        Dim CopyImageAdd As New MenuItem("&Copy Image Address", AddressOf copyimageaddres)
        Dim openimageNewtab As New MenuItem("Open &Image in New Tab", AddressOf openinnewtab)
        Dim saveImageAs As New MenuItem("&Save Image As", AddressOf Me.saveimageas)
        stripmenu.MenuItems.Add(DCopyimage)
        stripmenu.MenuItems.Add(CopyImageAdd)
        stripmenu.MenuItems.Add("-")
        stripmenu.MenuItems.Add(openimageNewtab)
        stripmenu.MenuItems.Add(saveImageAs)
        stripmenu.Show(thiscontrol, theLocation)
    End Sub
    Private Sub copyimageaddres()
        Clipboard.SetText(mediasourceurl)
    End Sub
    ''' <summary>
    ''' new Uri throws UriFormatException when mediasourceurl is not an absolute URI, and the
    ''' exception is not caught here.
    ''' </summary>
    Private Sub openinnewtab()
        Dim url As New Uri(mediasourceurl)
        Dim ax As New userinterface
        ax.hasurl = True
        ax.MyWebControl.Source = url
        form1.SuperTabControl1.CreateTab("New Tab").AttachedControl.Controls.Add(ax)
        form1.SuperTabControl1.SelectNextTab()

    End Sub
    Private Sub saveimageas()
        If mediasourceurl.Contains("?") Then
            Dim m As String = mediasourceurl
            Dim n As String = m.Substring(0, m.LastIndexOf("?"))
            Dim item As New downloaditem
            item.initiatedownload(New Uri(n))
            downloadmanager.Panel2.Controls.Add(item)
            downloadmanager.Show()
            Exit Sub
        End If

        Dim item1 As New downloaditem
        item1.initiatedownload(New Uri(mediasourceurl))
        downloadmanager.Panel2.Controls.Add(item1)
        downloadmanager.Show()
    End Sub
    Private Sub copyimageclick()
        MyWebControl.CopyImageAt(imagex, imagey)
    End Sub

    Private Sub safetystatus()
        ospfcpanel.Show()
    End Sub

    ''' <summary>
    ''' The prompt receives the current URL. OK navigates to the address it returns and announces
    ''' success. Abort exits silently. Any other result announces an error.
    ''' </summary>
    Private Sub transclick()
        Dim asx As New translationprompt
        asx.urltotranslate = MyWebControl.Source.ToString
        If asx.ShowDialog() = DialogResult.OK Then
            Dim r As New Uri(asx.newur)
            MyWebControl.Source = r
            shownotiffscreen("The webpage has been successfully translated, Thanks to Google, We love you!")
        Else
            If asx.DialogResult = DialogResult.Abort Then
                Exit Sub
            End If
            shownotiffscreen("There was an error translating the webpage, try again later!")
        End If
    End Sub
    ''' <summary>
    ''' Item states follow the view's state before display. Bookmark is disabled when bkmcollection
    ''' contains the page's absolute URI. Stop and Reload are mutually exclusive, depending on
    ''' IsLoading. Back and Forward follow CanGoBack and CanGoForward. The local saveasclick hides
    ''' the method, so Me.saveasclick is required.
    ''' </summary>
    Private Sub normalmenushow(ByVal thiscontrol As Control, ByVal theLocation As Point)
        Dim standardstrip As New ContextMenu
        Dim backstrip As New MenuItem("&Back", AddressOf backclick)
        Dim forwardstrip As New MenuItem("&Forward", AddressOf forwardclick)

        Dim reloadstrp As New MenuItem("&Reload", AddressOf reloadclick)
        Dim stopp As New MenuItem("&Stop", AddressOf stopclick)
        Dim bkm As New MenuItem("&Bookmark this Page", AddressOf bkmclick)
        Dim shwhstry As New MenuItem("Show &History", AddressOf showhstry)
        Dim saveasclick As New MenuItem("Save &Page As", AddressOf savepageasclick)

        Dim saveasclick1 As New MenuItem("Save Object &As", AddressOf Me.saveasclick)
        Dim translatestrip As New MenuItem("&Translate this Page", AddressOf transclick)
        Dim abouttab As New MenuItem("&About", AddressOf aboutclick)
        Dim ostripfind As New MenuItem("&Find", AddressOf find)
        Dim viewpgstrip As New MenuItem("&View Page Information", AddressOf pageinfoclick)

        Dim viewsourcestrip As New MenuItem("&View Source", AddressOf viewsource)
        Dim applicationstrip As New MenuItem("Save as &Application", AddressOf saveasapplicationclick)
        Dim asdfas As New MenuItem("&Appstore Manager", AddressOf appmanagerclick)
        Dim safetystrip As New MenuItem("&Safety Status", AddressOf safetystatus)
        Dim exportaspdfstrip As New MenuItem("Export as &PDF File/Print", AddressOf exportaspdfclick)

        If My.Settings.bkmcollection.Contains(MyWebControl.Source.AbsoluteUri.ToString) Then
            bkm.Enabled = False
        Else
            bkm.Enabled = True
        End If
        If MyWebControl.IsLoading Then
            stopp.Enabled = True
            reloadstrp.Enabled = False
        Else
            stopp.Enabled = False
            reloadstrp.Enabled = True
        End If
        If MyWebControl.CanGoBack Then
            backstrip.Enabled = True
        Else
            backstrip.Enabled = False
        End If
        If MyWebControl.CanGoForward Then
            forwardstrip.Enabled = True
        Else
            forwardstrip.Enabled = False
        End If
        standardstrip.MenuItems.Add(backstrip)
        standardstrip.MenuItems.Add(forwardstrip)
        standardstrip.MenuItems.Add(reloadstrp)
        standardstrip.MenuItems.Add(stopp)
        standardstrip.MenuItems.Add("-")
        standardstrip.MenuItems.Add(ostripfind)
        standardstrip.MenuItems.Add(bkm)
        standardstrip.MenuItems.Add(shwhstry)
        standardstrip.MenuItems.Add(saveasclick)
        standardstrip.MenuItems.Add(saveasclick1)
        standardstrip.MenuItems.Add("-")
        standardstrip.MenuItems.Add(viewsourcestrip)
        standardstrip.MenuItems.Add(viewpgstrip)
        standardstrip.MenuItems.Add(applicationstrip)
        standardstrip.MenuItems.Add(exportaspdfstrip)
        standardstrip.MenuItems.Add(translatestrip)
        standardstrip.MenuItems.Add("-")
        standardstrip.MenuItems.Add(safetystrip)
        standardstrip.MenuItems.Add("-")
        standardstrip.MenuItems.Add(abouttab)
        standardstrip.Show(thiscontrol, theLocation)
    End Sub
    Private Sub backclick()
        MyWebControl.GoBack()
    End Sub
    ''' <summary>
    ''' Only a destination folder is chosen. PrintToFile writes there with the default
    ''' configuration, and completion or failure arrives later through the print event handlers.
    ''' </summary>
    Private Sub exportaspdfclick()
        Dim dialogx As New FolderBrowserDialog
        If dialogx.ShowDialog() = Windows.Forms.DialogResult.OK Then
            MyWebControl.PrintToFile(dialogx.SelectedPath, PrintConfig.Default)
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
    Private Sub bkmclick()
        My.Settings.bkmcollection.Add(MyWebControl.Title & "²²" & MyWebControl.Source.AbsoluteUri.ToString)
        My.Settings.Save()
    End Sub
    Private Sub showhstry()
        summary.SuperTabControl1.SelectedTabIndex = 0
        summary.Show()
    End Sub
    ''' <summary>
    ''' Downloads the current Source as-is, without the query stripping used for links and images.
    ''' </summary>
    Private Sub saveasclick()
        Dim item As New downloaditem
        item.initiatedownload(MyWebControl.Source)
        downloadmanager.Panel2.Controls.Add(item)
        downloadmanager.Show()
    End Sub
    ''' <summary>
    ''' The page is fetched before the dialog appears, so a network error is reported through the
    ''' Catch without the dialog ever opening. ShowDialog returning 2 is DialogResult.Cancel. Any
    ''' other result writes the downloaded text, regardless of the filter chosen.
    ''' </summary>
    Private Sub savepageasclick()
        Try
            Dim downloader As New System.Net.WebClient
            Dim current As String = MyWebControl.Source.AbsoluteUri
            Dim streamsource As String = downloader.DownloadString(New Uri(current))
            Dim saver As New SaveFileDialog
            saver.Filter = "HTML Web Page |*.html|CSS File |*.css|Java Script Source Code|*.js"
            saver.Title = "Save Page As"
            If saver.ShowDialog = 2 Then
            Else
                My.Computer.FileSystem.WriteAllText(saver.FileName, streamsource, False)
            End If
        Catch x As Exception
            MsgBox(x.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    Private Sub getsource(url As String)
            If Not selectedurlcoontext.StartsWith("http://") And Not selectedurlcoontext.StartsWith("https://") Then
                url = "http://" & url
            End If
            Dim downloader As New System.Net.WebClient
            Dim streamsource As String = downloader.DownloadString(New Uri(url))
            sourceviewer.Text = "View Source: " & MyWebControl.Title & " (" & MyWebControl.Source.AbsoluteUri & ")"

            ' Highlighting is chosen by the ending of the URL. Anything that does not match,
            ' including an address with a query such as a.js?v=1, falls back to HTML.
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
            sourceviewer.sourcev.Text = streamsource
    End Sub
    ''' <summary>
    ''' Same as the overload above, but for the current page's absolute URI, which already carries a
    ''' scheme.
    ''' </summary>
    Private Sub getsource( )
            Dim downloader As New System.Net.WebClient
            Dim current As String = MyWebControl.Source.AbsoluteUri
            Dim streamsource As String = downloader.DownloadString(New Uri(current))
            sourceviewer.Text = "View Source: " & MyWebControl.Title & " (" & MyWebControl.Source.AbsoluteUri & ")"
        If current.EndsWith(".js") Then
            sourceviewer.sourcev.Language = FastColoredTextBoxNS.Language.JS
        ElseIf current.EndsWith(".php") Then
            sourceviewer.sourcev.Language = FastColoredTextBoxNS.Language.PHP
        ElseIf current.EndsWith(".vb") Then
            sourceviewer.sourcev.Language = FastColoredTextBoxNS.Language.VB
        ElseIf current.EndsWith(".cs") Then
            sourceviewer.sourcev.Language = FastColoredTextBoxNS.Language.CSharp
        ElseIf current.EndsWith(".sql") Then
            sourceviewer.sourcev.Language = FastColoredTextBoxNS.Language.SQL
        Else
            sourceviewer.sourcev.Language = FastColoredTextBoxNS.Language.HTML
        End If
            sourceviewer.sourcev.Text = streamsource
    End Sub
    ''' <summary>
    ''' Fills sourceviewer first, so a download error propagates before the window is shown.
    ''' </summary>
    Private Sub viewsource(url As String)
        getsource(url)
        sourceviewer.Show()
    End Sub
    Private Sub viewsource()
        getsource()
        sourceviewer.Show()
    End Sub
    Private Sub pageinfoclick()
        MyWebControl.RequestPageInfo()
    End Sub
    ''' <summary>
    ''' Pre-fills the save-as-application dialog with the page title, this executable's path, the
    ''' Desktop folder and the current URL before showing it modally.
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
        appsettings.SuperTabControl1.SelectedTabIndex = 4
        appsettings.ShowDialog()
    End Sub
    Function IsValidEmailFormat(s As String) As Boolean
        Return System.Text.RegularExpressions.Regex.IsMatch(s, "^([0-9a-zA-Z]([-\.\w]*[0-9a-zA-Z])*@([0-9a-zA-Z][-\w]*[0-9a-zA-Z]\.)+[a-zA-Z]{2,9})$")
    End Function
    ''' <summary>
    ''' Used when the selected text is treated as a URL. Copy and Save act on the selection itself
    ''' through copytexts and saveselectionasa, and the captions show selectedurlcoontext.
    ''' </summary>
    Private Sub textlinkmenushow(ByVal thiscontrol As Control, theLocation As Point, text As String)
        Dim linksmenu As New ContextMenu
        Dim copylink As New MenuItem("&Copy URL", AddressOf copytexts)

        Dim openlink As New MenuItem("&Open URL in New Tab (" & selectedurlcoontext.ToString & ")", AddressOf contextopenurlinnewtab)
        Dim savelink As New MenuItem("&Save Selected URL &As", AddressOf saveselectionasa)
        Dim viewsourecs As New MenuItem("&View Source of " & selectedurlcoontext.ToString, AddressOf viewsourceselection)
        linksmenu.MenuItems.Add(openlink)
        linksmenu.MenuItems.Add(copylink)
        linksmenu.MenuItems.Add("-")
        linksmenu.MenuItems.Add(savelink)
        linksmenu.MenuItems.Add(viewsourecs)
        linksmenu.Show(thiscontrol, theLocation)
    End Sub
    Private Sub viewsourceselection()
        viewsource(selectedurlcoontext)
    End Sub
End Class
End Namespace
