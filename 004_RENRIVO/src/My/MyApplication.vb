' Routes launch arguments to the program's windows: the first launch goes through Startup, and
' later launches are delivered to the running instance through StartupNextInstance. Each argument
' is tested in turn against a protocol prefix, a set of source-file extensions shown read-only in
' a syntax-highlighting sourceviewer, backup and bookmark files, and named switches; anything else
' is treated as an address to browse. Startup either picks MainForm or cancels startup, based on
' the switch and the requireupdate and firststart settings, while StartupNextInstance works on
' forms that already exist, such as form1. UnhandledException sets sessionrestorestatus, and
' Startup reads it to reopen the saved session when it gets no arguments.
Imports RENRIVO

Namespace My
    Partial Friend Class MyApplication

        ''' <summary>
        ''' Runs in the instance that is already open when the program is launched again, with that
        ''' launch's command line in e.CommandLine.
        ''' </summary>
        Private Sub MyApplication_StartupNextInstance(sender As Object, e As Microsoft.VisualBasic.ApplicationServices.StartupNextInstanceEventArgs) Handles Me.StartupNextInstance
            ' Before any argument is handled, the multipleinstance dialog is set up so that only
            ' one of its two buttons is enabled: Button1 when form1 is already open, Button2
            ' otherwise.
            If Application.OpenForms.OfType(Of Form)().Contains(form1) Then
                multipleinstance.Button2.Enabled = False
                multipleinstance.Button1.Enabled = True
            Else
                multipleinstance.Button1.Enabled = False
                multipleinstance.Button2.Enabled = True
            End If
            ' With no arguments, the loop is skipped and only the multipleinstance dialog is
            ' shown, modally.
            If e.CommandLine.Count > 0 Then
                For Each args In e.CommandLine
                    ' The protocol prefix is tested before the extension checks, so a protocol
                    ' argument ending in ".php" is dispatched as protocol here, whereas Startup
                    ' tests extensions first and would open it as a file.
                    If args.StartsWith("RENRIVO<APPVERSION_RC1><BROWSERAPP><ENGINE_R9>&var=") OrElse args.StartsWith("RENRIVO<APPVERSION_RC1><BROWSERAPP><ENGINE_R8>&var=") Then
                        ' Both prefixes are 51 characters; everything after them is passed on
                        ' as the protocol value.
                        Dim varcache As String = args.Remove(0, 51)
                        stp.applicationprotocol(varcache)
                    ElseIf args.EndsWith(".php") Then
                        ' Each extension branch reads the whole file into a new, separate
                        ' sourceviewer window, so opening two files gives two windows. String
                        ' EndsWith is case-sensitive, so "page.PHP" matches none of these branches
                        ' and falls through to the final URL branch.
                        Dim dgv As New sourceviewer()
                        ' The ".js" and ".jss" tests do not overlap, because "a.jss" does not end
                        ' in ".js"; the same holds for ".cs" against ".css" and ".xml" against
                        ' ".xaml".
                        dgv.sourcev.Language = FastColoredTextBoxNS.Language.PHP
                        dgv.sourcev.Text = My.Computer.FileSystem.ReadAllText(args)
                        dgv.Show()
                        dgv.TitleText &= "(file://" & args.ToString & ")"
                    ElseIf args.EndsWith(".js") Then
                        Dim dgv As New sourceviewer()
                        dgv.sourcev.Language = FastColoredTextBoxNS.Language.JS
                        dgv.sourcev.Text = My.Computer.FileSystem.ReadAllText(args)
                        dgv.Show()
                        dgv.TitleText &= "(file://" & args.ToString & ")"
                    ElseIf args.EndsWith(".css") Then
                        Dim dgv As New sourceviewer()
                        ' There is no separate CSS highlighter in use here, so stylesheets, like
                        ' .xml and .aspx files below, are coloured with the HTML language.
                        dgv.sourcev.Language = FastColoredTextBoxNS.Language.HTML
                        dgv.sourcev.Text = My.Computer.FileSystem.ReadAllText(args)
                        dgv.Show()
                        dgv.TitleText &= "(file://" & args.ToString & ")"
                    ElseIf args.EndsWith(".jss") Then
                        Dim dgv As New sourceviewer()
                        dgv.sourcev.Language = FastColoredTextBoxNS.Language.JS
                        dgv.sourcev.Text = My.Computer.FileSystem.ReadAllText(args)
                        dgv.Show()
                        dgv.TitleText &= "(file://" & args.ToString & ")"
                    ElseIf args.EndsWith(".yrcdat") Then
                        Dim dgv As New sourceviewer()
                        ' The .yrcdat files are coloured as SQL, the same as .sql files.
                        dgv.sourcev.Language = FastColoredTextBoxNS.Language.SQL
                        dgv.sourcev.Text = My.Computer.FileSystem.ReadAllText(args)
                        dgv.Show()
                        dgv.TitleText &= "(file://" & args.ToString & ")"
                    ElseIf args.EndsWith(".vb") Then
                        Dim dgv As New sourceviewer()
                        dgv.sourcev.Language = FastColoredTextBoxNS.Language.VB
                        dgv.sourcev.Text = My.Computer.FileSystem.ReadAllText(args)
                        ' Only this branch sets the title before Show; the others change it after
                        ' the window is already visible.
                        dgv.TitleText &= "(file://" & args.ToString & ")"
                        dgv.Show()
                    ElseIf args.EndsWith(".cs") Then
                        Dim dgv As New sourceviewer()
                        dgv.sourcev.Language = FastColoredTextBoxNS.Language.CSharp
                        dgv.sourcev.Text = My.Computer.FileSystem.ReadAllText(args)
                        dgv.Show()
                        dgv.TitleText &= "(file://" & args.ToString & ")"
                    ElseIf args.EndsWith(".sql") Then
                        Dim dgv As New sourceviewer()
                        dgv.sourcev.Language = FastColoredTextBoxNS.Language.SQL
                        dgv.sourcev.Text = My.Computer.FileSystem.ReadAllText(args)
                        dgv.Show()
                        dgv.TitleText &= "(file://" & args.ToString & ")"
                    ElseIf args.EndsWith(".xml") Then
                        Dim dgv As New sourceviewer()
                        dgv.sourcev.Language = FastColoredTextBoxNS.Language.HTML
                        dgv.sourcev.Text = My.Computer.FileSystem.ReadAllText(args)
                        dgv.Show()
                        dgv.TitleText &= "(file://" & args.ToString & ")"
                    ElseIf args.EndsWith(".aspx") Then
                        Dim dgv As New sourceviewer()
                        dgv.sourcev.Language = FastColoredTextBoxNS.Language.HTML
                        dgv.sourcev.Text = My.Computer.FileSystem.ReadAllText(args)
                        dgv.Show()
                        dgv.TitleText &= "(file://" & args.ToString & ")"
                    ElseIf args.EndsWith(".xaml") Then
                        Dim dgv As New sourceviewer()
                        ' XAML files are coloured with the VB language setting rather than HTML.
                        dgv.sourcev.Language = FastColoredTextBoxNS.Language.VB
                        dgv.sourcev.Text = My.Computer.FileSystem.ReadAllText(args)
                        dgv.Show()
                        dgv.TitleText &= "(file://" & args.ToString & ")"
                    ElseIf args = "-settingsappletcontrolpanel" Then
                        appsettings.Show()
                    ElseIf args = "-upbkm" Then
                        ' MsgBox returns a MsgBoxResult, and comparing it with 6 tests for Yes.
                        ' Answering No runs End, which stops the whole running process at once.
                        Dim shall_b_back As Integer = MsgBox("You have requested to update DORRODEX Weblink to a new version!" & vbNewLine & "Would you like to make a backup of the current information in this version." & vbNewLine & "After creating backup you will be able to continue with the new version with same information!", MsgBoxStyle.YesNo)
                        If shall_b_back = 6 Then
                            MainForm = My.Forms.backupmanagersaver
                        Else
                            End
                        End If
                    ElseIf args = "-backupupdate" Then

                    ElseIf args = "-restoreupdate" Then

                    ElseIf args = "newtab" Then
                        ' Opens a blank browser tab: a new userinterface control is placed in a
                        ' tab named "New Tab", and SelectNextTab moves the selection onto it.
                        form1.SuperTabControl1.CreateTab("New Tab").AttachedControl.Controls.Add(New userinterface)
                        form1.SuperTabControl1.SelectNextTab()
                    ElseIf args = "newdownload" Then
                        ' The download manager is shown first, and linkckicl is then called on it.
                        downloadmanager.Show()
                        downloadmanager.linkckicl()
                    ElseIf args = "newsearch" Then

                    ElseIf args.EndsWith(".yrcbck") Then
                        ' The backup path is put into TextBox1 before checkbackup is called, so
                        ' that checkbackup has the file to work on.
                        backupmanageropener.TextBox1.Text = args
                        backupmanageropener.Show()
                        backupmanageropener.checkbackup()
                    ElseIf args.EndsWith(".yrcbkm") Then
                        ' Here readbkm runs before the window is shown, and focus then goes to
                        ' Button1.
                        importbkm.TextBox1.Text = args
                        importbkm.readbkm()
                        importbkm.Show()
                        importbkm.Button1.Focus()
                    Else
                        ' The fallback case: any argument not matched above opens in a new browser
                        ' tab of form1.
                        Dim commandline As New userinterface()
                        commandline.hasurl = True
                        form1.inccount()
                        ' New Uri accepts only absolute addresses, so a relative path or free text
                        ' makes this line throw, before the tab is created.
                        commandline.MyWebControl.Source = New Uri(args)
                        form1.SuperTabControl1.CreateTab("New Tab").AttachedControl.Controls.Add(commandline)
                        form1.SuperTabControl1.SelectNextTab()
                        form1.SuperTabControl1.Focus()
                        ' A minimized form1 is first restored to Normal so the new tab can be
                        ' seen. In both cases the form is then shown and focused.
                        If form1.WindowState = FormWindowState.Minimized Then
                            form1.WindowState = FormWindowState.Normal
                            form1.Show()
                            form1.Focus()
                        Else
                            form1.Show()
                            form1.Focus()
                        End If
                    End If
                Next
            Else
                ' Modal, so this handler does not return until the multipleinstance dialog is
                ' closed.
                multipleinstance.ShowDialog()
            End If
        End Sub

        ''' <summary>
        ''' Runs once on the first launch, before the main form is created. Setting e.Cancel to True
        ''' stops the application from starting, but only after this handler has finished.
        ''' </summary>
        Private Sub MyApplication_Startup(sender As Object, e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            ' After an update, Upgrade copies settings values from the previous version. The flag
            ' is then cleared and saved so that the upgrade runs only once, reweb.exe is started
            ' with a fixed argument, and this instance cancels its own startup.
            If My.Settings.requireupdate Then
                My.Settings.Upgrade()
                My.Settings.requireupdate = False
                My.Settings.Save()
                Process.Start("reweb.exe", "DORRODEX-APP-DIAG-SERVICESETTINGS-CHANGE")
                ' The handler does not return here, so the firststart and argument checks below
                ' still run before the cancellation takes effect.
                e.Cancel = True
            End If
            ' While firststart is True, all arguments are ignored and only the newstartup form
            ' runs.
            If My.Settings.firststart = False Then
                If e.CommandLine.Count > 0 Then
                    For Each args In e.CommandLine
                        ' Here the settings form becomes the main window, so closing it ends the
                        ' application.
                        If args = "-settingsappletcontrolpanel" Then
                            MainForm = appsettings
                        ElseIf args.EndsWith(".php") Then
                            Dim dgv As New sourceviewer()
                            dgv.sourcev.Language = FastColoredTextBoxNS.Language.PHP
                            dgv.sourcev.Text = My.Computer.FileSystem.ReadAllText(args)
                            dgv.Show()
                            dgv.TitleText &= "(file://" & args.ToString & ")"
                        ElseIf args.EndsWith(".js") Then
                            Dim dgv As New sourceviewer()
                            dgv.sourcev.Language = FastColoredTextBoxNS.Language.JS
                            dgv.sourcev.Text = My.Computer.FileSystem.ReadAllText(args)
                            dgv.Show()
                            dgv.TitleText &= "(file://" & args.ToString & ")"
                        ElseIf args.EndsWith(".css") Then
                            Dim dgv As New sourceviewer()
                            dgv.sourcev.Language = FastColoredTextBoxNS.Language.HTML
                            dgv.sourcev.Text = My.Computer.FileSystem.ReadAllText(args)
                            dgv.Show()
                            dgv.TitleText &= "(file://" & args.ToString & ")"
                        ElseIf args.EndsWith(".jss") Then
                            Dim dgv As New sourceviewer()
                            dgv.sourcev.Language = FastColoredTextBoxNS.Language.JS
                            dgv.sourcev.Text = My.Computer.FileSystem.ReadAllText(args)
                            dgv.Show()
                            dgv.TitleText &= "(file://" & args.ToString & ")"
                        ElseIf args.EndsWith(".yrcdat") Then
                            Dim dgv As New sourceviewer()
                            dgv.sourcev.Language = FastColoredTextBoxNS.Language.SQL
                            dgv.sourcev.Text = My.Computer.FileSystem.ReadAllText(args)
                            dgv.Show()
                            dgv.TitleText &= "(file://" & args.ToString & ")"
                        ElseIf args.EndsWith(".vb") Then
                            Dim dgv As New sourceviewer()
                            dgv.sourcev.Language = FastColoredTextBoxNS.Language.VB
                            dgv.sourcev.Text = My.Computer.FileSystem.ReadAllText(args)
                            dgv.TitleText &= "(file://" & args.ToString & ")"
                            dgv.Show()
                        ElseIf args.EndsWith(".cs") Then
                            Dim dgv As New sourceviewer()
                            dgv.sourcev.Language = FastColoredTextBoxNS.Language.CSharp
                            dgv.sourcev.Text = My.Computer.FileSystem.ReadAllText(args)
                            dgv.Show()
                            dgv.TitleText &= "(file://" & args.ToString & ")"
                        ElseIf args.EndsWith(".sql") Then
                            Dim dgv As New sourceviewer()
                            dgv.sourcev.Language = FastColoredTextBoxNS.Language.SQL
                            dgv.sourcev.Text = My.Computer.FileSystem.ReadAllText(args)
                            dgv.Show()
                            dgv.TitleText &= "(file://" & args.ToString & ")"
                        ElseIf args.EndsWith(".xml") Then
                            Dim dgv As New sourceviewer()
                            dgv.sourcev.Language = FastColoredTextBoxNS.Language.HTML
                            dgv.sourcev.Text = My.Computer.FileSystem.ReadAllText(args)
                            dgv.Show()
                            dgv.TitleText &= "(file://" & args.ToString & ")"
                        ElseIf args.EndsWith(".aspx") Then
                            Dim dgv As New sourceviewer()
                            dgv.sourcev.Language = FastColoredTextBoxNS.Language.HTML
                            dgv.sourcev.Text = My.Computer.FileSystem.ReadAllText(args)
                            dgv.Show()
                            dgv.TitleText &= "(file://" & args.ToString & ")"
                        ElseIf args.EndsWith(".xaml") Then
                            Dim dgv As New sourceviewer()
                            dgv.sourcev.Language = FastColoredTextBoxNS.Language.VB
                            dgv.sourcev.Text = My.Computer.FileSystem.ReadAllText(args)
                            dgv.Show()
                            dgv.TitleText &= "(file://" & args.ToString & ")"
                        ElseIf args = "-backupupdate" Then
                            ' Silent automatic backup: the saver form is made the main form but
                            ' kept hidden, and the startup is cancelled once the backup has been
                            ' written.
                            MainForm = backupmanagersaver
                            backupmanagersaver.Visible = False
                            Dim del_sp_dir As String = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData
                            ' CStr turns whatever returnappvers returns into text before it is
                            ' removed from the path.
                            del_sp_dir = del_sp_dir.Replace(CStr(backupmanagersaver.returnappvers()), "")
                            del_sp_dir &= "AutoBackups\"
                            If My.Computer.FileSystem.DirectoryExists(del_sp_dir) = False Then
                                My.Computer.FileSystem.CreateDirectory(del_sp_dir)
                            End If
                            ' This appends to a path that already ends in a backslash, so the file
                            ' name comes after a doubled separator.
                            del_sp_dir &= "\backup.yrcbck"
                            ' The fixed passkey and the four checked boxes are set before dowork,
                            ' so the backup is written without asking the user anything.
                            backupmanagersaver.userpass = "<AUTO_BACKUP_PASSKEY>"
                            backupmanagersaver.CheckBox1.CheckState = CheckState.Checked
                            backupmanagersaver.CheckBox2.CheckState = CheckState.Checked
                            backupmanagersaver.CheckBox3.CheckState = CheckState.Checked
                            backupmanagersaver.CheckBox4.CheckState = CheckState.Checked
                            backupmanagersaver.dowork(del_sp_dir)
                            ' The backup runs inside the Startup handler, and startup is then
                            ' cancelled, so no window stays open.
                            e.Cancel = True
                        ElseIf args = "-restoreupdate" Then
                            ' This restore counterpart rebuilds the same folder path. It uses
                            ' backupmanagersaver.returnappvers, as the backup does, so both point
                            ' to one location.
                            MainForm = backupmanageropener
                            backupmanageropener.Visible = False
                            Dim del_sp_dir As String = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData
                            del_sp_dir = del_sp_dir.Replace(CStr(backupmanagersaver.returnappvers()), "")
                            del_sp_dir &= "AutoBackups\"
                            If My.Computer.FileSystem.DirectoryExists(del_sp_dir) = False Then
                                ' Unlike the backup branch, a missing folder is not created here;
                                ' the exception ends the restore before any file is opened.
                                Throw New ArgumentException("Cannot find the autosaved backup archieve," & vbNewLine & "Cannot continue restoration!")
                            End If
                            del_sp_dir &= "\backup.yrcbck"
                            ' The passkey must be the same string the backup branch used, or the
                            ' archive it wrote cannot be opened here.
                            backupmanageropener.passkey = "<AUTO_BACKUP_PASSKEY>"
                            backupmanageropener.CheckBox1.CheckState = CheckState.Checked
                            backupmanageropener.CheckBox2.CheckState = CheckState.Checked
                            backupmanageropener.CheckBox3.CheckState = CheckState.Checked
                            backupmanageropener.CheckBox4.CheckState = CheckState.Checked
                            ' End stops the process right after restore returns, so any arguments
                            ' after this one are never handled.
                            backupmanageropener.restore(del_sp_dir)
                            End
                        ElseIf args = "-upbkm" Then
                            ' Same prompt as in StartupNextInstance, but here No only cancels
                            ' startup, and Yes makes the backup saver the main form.
                            Dim shall_b_back As Integer = MsgBox("You have requested to update DORRODEX Weblink to a new version!" & vbNewLine & "Would you like to make a backup of the current information in this version." & vbNewLine & "After creating backup you will be able to continue with the new version with same information!", MsgBoxStyle.YesNo)
                            If shall_b_back = 6 Then
                                MainForm = My.Forms.backupmanagersaver
                            Else
                                e.Cancel = True
                            End If
                        ElseIf args = "newtab" Then
                            ' "newtab" at first launch starts normally with no address, the same
                            ' as launching with no arguments.
                            stp.start()
                        ElseIf args = "newdownload" Then
                            ' The download manager becomes the main window, and linkckicl is
                            ' called before it is shown.
                            MainForm = downloadmanager
                            downloadmanager.linkckicl()
                        ElseIf args = "newsearch" Then

                        ElseIf args.EndsWith(".yrcbck") Then
                            ' Here the opener is both MainForm and shown directly, then
                            ' checkbackup runs on the path placed in TextBox1.
                            MainForm = backupmanageropener
                            backupmanageropener.TextBox1.Text = args
                            backupmanageropener.Show()
                            backupmanageropener.checkbackup()
                        ElseIf args.EndsWith(".yrcbkm") Then
                            ' Unlike in StartupNextInstance, Show is not called here; the form
                            ' appears because it is MainForm.
                            MainForm = importbkm
                            importbkm.TextBox1.Text = args
                            importbkm.readbkm()
                        ElseIf args.StartsWith("RENRIVO<APPVERSION_RC1><BROWSERAPP><ENGINE_R9>&var=") OrElse args.StartsWith("RENRIVO<APPVERSION_RC1><BROWSERAPP><ENGINE_R8>&var=") Then
                            ' As in StartupNextInstance, this drops the 51-character prefix.
                            Dim varcache As String = args.Remove(0, 51)
                            stp.applicationprotocol(varcache)
                        ElseIf args = "YRCG_SOFTWARE_RUN_EXE.Register(Variable.mod{445});Regserver=vendor.example&getprocess=awesomium;architecture=456" Then

                        Else
                            ' Anything unmatched is passed whole to stp.start. With several
                            ' arguments, each unmatched one triggers its own call.
                            stp.start(args)
                        End If
                    Next
                Else
                    ' With no arguments, a pending session restore (set by UnhandledException)
                    ' reopens the saved URL with a message. Otherwise a plain start runs.
                    If My.Settings.sessionrestorestatus = True Then
                        stp.start(My.Settings.sessionrestoreurl, "The application was not closed successfully," & vbNewLine & "We have restored your session to where you left off!")
                    Else
                        stp.start()
                    End If
                End If
            Else
                'first start dialog
                MainForm = newstartup
            End If
        End Sub

        ''' <summary>
        ''' form1.assignsessionurl runs before the dialog, so the current address is recorded even
        ''' if the user closes the prompt.
        ''' </summary>
        Private Sub MyApplication_UnhandledException(sender As Object, e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            form1.assignsessionurl()
            ' MessageBox.Show returns a DialogResult, and 6 is Yes.
            Dim shallfix As Integer = MessageBox.Show("The application has encountered an error!" & vbNewLine & "Error Message: " & e.Exception.Message & vbNewLine & vbNewLine & "Would you like to run an auto diagnosis service to fix the app?", "DORRODEX Weblink", MessageBoxButtons.YesNo, MessageBoxIcon.Error)
            If shallfix = 6 Then
                ' Both answers set sessionrestorestatus to True, so the next launch with no
                ' arguments goes to the session-restore path in Startup.
                My.Settings.sessionrestorestatus = True
            Else
                My.Settings.sessionrestorestatus = True
            End If
        End Sub

        ''' <summary>
        ''' Clearing the tray icon on shutdown keeps it from staying in the notification area, since
        ''' a NotifyIcon with no icon is not shown.
        ''' </summary>
        Private Sub MyApplication_Shutdown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shutdown
            downloadmanager.NotifyIcon1.Icon = Nothing
        End Sub
        ''' <summary>
        ''' Gives True for a fixed set of bare, lower-case extension names and False for anything
        ''' else. The match is exact and case-sensitive, so "php" gives True but ".php" and "PHP"
        ''' give False. The set includes "yhtml" and "customlang", which have no branch in the
        ''' handlers above.
        ''' </summary>
        Private Function isdeveloperlang(ByVal lang As String) As Boolean
            If lang = "css" Then
                Return True
            ElseIf lang = "php" Then
                Return True
            ElseIf lang = "yhtml" Then
                Return True
            ElseIf lang = "js" Then
                Return True
            ElseIf lang = "xaml" Then
                Return True
            ElseIf lang = "xml" Then
                Return True
            ElseIf lang = "jss" Then
                Return True
            ElseIf lang = "vb" Then
                Return True
            ElseIf lang = "yrcdat" Then
                Return True
            ElseIf lang = "aspx" Then
                Return True
            ElseIf lang = "cs" Then
                Return True
            ElseIf lang = "customlang" Then
                Return True
            Else
                Return False
            End If
        End Function
    End Class
End Namespace
