' Event handlers for an application settings form. Most of them are wired straight to controls,
' and each one either writes a value to My.Settings or opens another form. Cache clearing and
' proxy changes both hand off to reweb.exe in the startup folder and then exit the application, so
' those choices only take effect in a new process. The proxy combo box and LinkLabel2 work
' together: a custom proxy is committed only after its dialog returns OK, and a cancelled dialog
' puts the combo back to its earlier index.
Namespace RENRIVO
Partial Public Class appsettings
    Inherits DevComponents.DotNetBar.Metro.MetroForm

    Private Sub ListBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' The list position picks which stored settings text to show. Any other index, including
        ' -1 when the selection is cleared, leaves the RichTextBox unchanged, so items added to
        ' ListBox1 need a matching branch here.
        If ListBox1.SelectedIndex = 0 Then
            RichTextBox1.Text = My.Settings.awesomiumabout
        ElseIf ListBox1.SelectedIndex = 1 Then
            RichTextBox1.Text = My.Settings.dotnetbar01
        ElseIf ListBox1.SelectedIndex = 2 Then
            RichTextBox1.Text = My.Settings.fastcoloredtextbox
        ElseIf ListBox1.SelectedIndex = 3 Then
            RichTextBox1.Text = My.Settings.windowsaeroabout
        ElseIf ListBox1.SelectedIndex = 4 Then
            RichTextBox1.Text = My.Settings.aboutweblinkcore
        ElseIf ListBox1.SelectedIndex = 5 Then
            RichTextBox1.Text = My.Settings.diagnosisabout
        ElseIf ListBox1.SelectedIndex = 6 Then
            RichTextBox1.Text = My.Settings.softwareenginerapid8about
        ElseIf ListBox1.SelectedIndex = 7 Then
            RichTextBox1.Text = My.Settings.dataencryu
        ElseIf ListBox1.SelectedIndex = 8 Then
            RichTextBox1.Text = My.Settings.microsoftspeech
        End If
    End Sub


    Private Sub SwitchButton21_ValueChanged(sender As System.Object, e As System.EventArgs) Handles SwitchButton21.ValueChanged
    End Sub

    Private Sub SwitchButton22_ValueChanged(sender As System.Object, e As System.EventArgs) Handles SwitchButton22.ValueChanged
    End Sub

    Private Sub SwitchButton23_ValueChanged(sender As System.Object, e As System.EventArgs) Handles SwitchButton23.ValueChanged
    End Sub

    Private Sub SwitchButton24_ValueChanged(sender As System.Object, e As System.EventArgs) Handles SwitchButton24.ValueChanged
    End Sub

    Private Sub SwitchButton25_ValueChanged(sender As System.Object, e As System.EventArgs) Handles SwitchButton25.ValueChanged
    End Sub

    Private Sub SwitchButton27_ValueChanged(sender As System.Object, e As System.EventArgs) Handles SwitchButton27.ValueChanged
    End Sub

    Private Sub SwitchButton28_ValueChanged(sender As System.Object, e As System.EventArgs) Handles SwitchButton28.ValueChanged
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The popup gets the same WebSession object as stp.MyWebControl, so the page it loads uses
        ' the main browser's session state.
        Dim popup As New popup
        popup.popupcontrol.WebSession = stp.MyWebControl.WebSession
        popup.popupcontrol.Source = New System.Uri("http://docs.example/features/useragents.html")
        popup.Show()
    End Sub

    Private Sub ButtonX7_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX7.Click
        ' The panel is shown first and then switched to its second tab (index 1).
        ospfcpanel.Show()
        ospfcpanel.TabControl1.SelectedIndex = 1
    End Sub

    Private Sub ButtonX5_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX5.Click
        backupmanager.ShowDialog()
    End Sub

    Private Sub ComboBoxEx1_TextChanged(sender As System.Object, e As System.EventArgs) Handles ComboBoxEx1.TextChanged

    End Sub

    Private Sub ButtonX9_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX9.Click
        ' Clearing runs only after a Yes answer. A failure inside stp.clearcacheandcook is caught,
        ' and its message is shown in a critical-style box (style 16) instead of the information
        ' box (64).
        If MessageBox.Show("Are you sure you want to clear all the website specific cookies?" & vbNewLine & "This will erase all the data, login details, coupons, cookies etc", "DORRODEX Weblink", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = System.Windows.Forms.DialogResult.Yes Then
            Try
                stp.clearcacheandcook()
                MsgBox("All the cookies have been cleared!", 64)
            Catch ex As Exception
                MsgBox("Oops, an error occured." & vbNewLine & "Error Details: " & ex.Message, 16)
            End Try
        End If
    End Sub

    Private Sub ComboBoxEx2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBoxEx2.SelectedIndexChanged

    End Sub

    Private Sub ButtonX4_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX4.Click
        ' ComboBoxEx2 needs a selected item. Its index is used directly as the position in
        ' searchenginestringcollection, so both must list the providers in the same order. Save
        ' writes the choice to disk at once.
        My.Settings.currentsearchstring = My.Settings.searchenginestringcollection.Item(ComboBoxEx2.SelectedIndex).ToString
        My.Settings.Save()
        MsgBox("The search provider has been successfully changed!", 64)
    End Sub

    Private Sub ButtonX10_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX10.Click
        If MessageBox.Show("Are you sure you want to clear the entire cache, this will erase all the data like your facebook, twitter logins, website specific cookies etc?", "DORRODEX Weblink", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = System.Windows.Forms.DialogResult.Yes Then
            Dim Root As String = stp.cachepath
            ' Spaces in the cache path become "?" so the path stays a single command-line token.
            ' For example, "C:\My Cache" is passed as "MTNCE=C:\My?Cache".
            Dim per As String = Root.Replace(" ", "?")

            Dim pr As System.Diagnostics.Process = Nothing
            Dim si As New System.Diagnostics.ProcessStartInfo()
            si.FileName = Application.StartupPath & "\" & "reweb.exe"
            ' With UseShellExecute set to True, the "runas" verb asks Windows to start reweb.exe
            ' elevated, which can show a consent prompt.
            si.Verb = "runas"
            si.Arguments = "MTNCE=" + per
            si.WindowStyle = ProcessWindowStyle.Normal
            si.UseShellExecute = True

            form1.iscrash = True

            MsgBox("Application will now exit for clearing the cache!", 64)
            ' reweb.exe is started before Application.Exit, so it is running when this process
            ' shuts down.
            pr = System.Diagnostics.Process.Start(si)
            Application.Exit()
        Else

        End If
    End Sub

    Private Sub ButtonX11_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX11.Click
        siteblocker.ShowDialog()
    End Sub

    Private Sub PictureBox5_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox5.Click
        ' Each picture box opens the same touch keyboard, targeted at a different text box:
        ' TextBoxX1 here, cua and ua below.
        TouchKeyboard1.ShowKeyboard(TextBoxX1, CType(2, DevComponents.DotNetBar.Keyboard.TouchKeyboardStyle))
    End Sub

    Private Sub PictureBox2_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox2.Click
        TouchKeyboard1.ShowKeyboard(cua, CType(2, DevComponents.DotNetBar.Keyboard.TouchKeyboardStyle))
    End Sub

    Private Sub PictureBox3_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox3.Click
        TouchKeyboard1.ShowKeyboard(ua, CType(2, DevComponents.DotNetBar.Keyboard.TouchKeyboardStyle))
    End Sub

    Private Sub TextBoxX2_PreviewKeyDown(sender As System.Object, e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles TextBoxX2.PreviewKeyDown
        ' Only the Enter key stores the text in defdomainend and confirms it. Other keys just edit
        ' the box.
        If e.KeyCode = Keys.Enter Then
            My.Settings.defdomainend = TextBoxX2.Text
            MsgBox("Domain Label sucessfully updated!", 64)
        End If
    End Sub

    Private Sub TextBoxX2_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBoxX2.TextChanged

    End Sub

    Private Sub ComboBoxEx3_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBoxEx3.SelectedIndexChanged
        ' Choices 0 and 1 store proxyconfig right away and show ButtonX12 for the restart. Choice
        ' 2 only shows LinkLabel2, because value 2 is stored only after the proxy dialog returns
        ' OK.
        If ComboBoxEx3.SelectedIndex = 0 Then
            My.Settings.proxyconfig = 0
            LinkLabel2.Hide()
            ButtonX12.Show()
        ElseIf ComboBoxEx3.SelectedIndex = 1 Then
            My.Settings.proxyconfig = 1
            LinkLabel2.Hide()
            ButtonX12.Show()
        ElseIf ComboBoxEx3.SelectedIndex = 2 Then
            LinkLabel2.Show()
            ButtonX12.Hide()
        End If
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' The earlier value is kept for the cancel path. Example: proxyconfig is 1, the user picks
        ' 2 and then cancels the dialog. SelectedIndex goes back to 1, which runs
        ' ComboBoxEx3_SelectedIndexChanged again: it stores 1, hides LinkLabel2 and shows
        ' ButtonX12.
        Dim bkpref As Integer = My.Settings.proxyconfig
        Dim proxysettingspanel As New proxysettings
        If proxysettingspanel.ShowDialog = Windows.Forms.DialogResult.OK Then
            My.Settings.proxyconfig = 2
            ' The proxy address is stored as host and port joined by a colon. For example, host
            ' "proxyhost" with port 8080 becomes "proxyhost:8080".
            My.Settings.proxyurl = proxysettingspanel.TextBoxX1.Text & ":" & proxysettingspanel.IntegerInput1.Value.ToString
            MsgBox("Proxified, The browser will now reboot to run with this proxy settings!", 64)
            ' The browser restarts through reweb.exe with this fixed argument, and the current
            ' instance exits so the new proxy settings are read at startup.
            Process.Start(Application.StartupPath & "\" & "reweb.exe", "DORRODEX-APP-DIAG-SERVICESETTINGS-CHANGE")
            Application.Exit()
        Else
            ComboBoxEx3.SelectedIndex = bkpref
        End If

    End Sub

    Private Sub ButtonX12_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX12.Click
        ' This runs the same restart path as the OK branch of LinkLabel2, using the proxyconfig
        ' value already stored by ComboBoxEx3.
        MsgBox("Proxified, The browser will now reboot to run with this proxy settings!", 64)
        Process.Start(Application.StartupPath & "\" & "reweb.exe", "DORRODEX-APP-DIAG-SERVICESETTINGS-CHANGE")
        Application.Exit()
    End Sub
End Class
End Namespace
