' Backs a settings window for the browser. On load it fills the controls from My.Settings, and on
' close it writes the switch values back and saves. The homepage, user agent and theme each have
' their own button that saves at once. An update check runs in two steps: BackgroundWorker1
' fetches the latest version string, and updatesoftware compares it with currentversion. If the
' user agrees, BackgroundWorker2 fetches a download URL and passes it to downloadmanager. Changing
' the user agent saves the setting, starts reweb.exe and exits the application.
Imports System
Imports System.ComponentModel
Imports System.IO
Imports Microsoft.Win32
Imports Awesomium.Windows.Forms
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Metro.ColorTables

Namespace RENRIVO
Partial Public Class appsettings
    Inherits DevComponents.DotNetBar.Metro.MetroForm

    ''' <summary>
    ''' Adds up the byte lengths of the files in dPath, optionally including every subfolder, and
    ''' returns the total in whole megabytes. For example, 1,572,864 bytes is 1.5 MB, which CLng
    ''' rounds to 2. Any exception, such as a missing folder or a denied subfolder, gives -1.
    ''' </summary>
    Public Function GetFolderSize(dPath As String, includeSubFolders As Boolean) As Long
        Try
            Dim total As Long = 0
            Dim dInfo As New IO.DirectoryInfo(dPath)
            Dim lFiles() As FileInfo
            If includeSubFolders = True Then
                lFiles = dInfo.GetFiles("*", SearchOption.AllDirectories)
            Else
                lFiles = dInfo.GetFiles("*", SearchOption.TopDirectoryOnly)
            End If

            For Each fileS As FileInfo In lFiles
                total += fileS.Length
            Next
            ' Assigning to the function name sets the return value, so control leaves through End
            ' Function with the rounded megabyte count.
            GetFolderSize = CLng(BytesToMegabytes(total))
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Divides by 1024 twice, so 5,242,880 bytes gives 5.0; the fractional part is kept for the
    ''' caller to round.
    ''' </summary>
    Public Function BytesToMegabytes(ByVal Bytes As Double) As Double
        Dim MB As Double
        MB = Bytes / 1024 / 1024
        Return MB
    End Function
#Region "Settings Load"
    ''' <summary>
    ''' Runs from Form1_Load and copies each stored setting into its control; settings_FormClosing
    ''' writes the switch values back.
    ''' </summary>
    Private Sub loadsettings()
        ' Only proxyconfig values 0, 1 and 2 select an entry; any other value leaves ComboBoxEx3
        ' at its current selection.
        If My.Settings.proxyconfig = 0 Then
            ComboBoxEx3.SelectedIndex = 0
        ElseIf My.Settings.proxyconfig = 1 Then
            ComboBoxEx3.SelectedIndex = 1
        ElseIf My.Settings.proxyconfig = 2 Then
            ComboBoxEx3.SelectedIndex = 2
        End If
        LinkLabel2.BackColor = ExpandablePanel4.CanvasColor
        LabelX49.BackColor = ExpandablePanel4.CanvasColor
        TextBoxX2.Text = My.Settings.defdomainend
        myversion.Text = Application.ProductVersion.ToString
        popupblockerstats.Value = My.Settings.popupblocker
        ComboBoxEx2.Text = My.Settings.currentsearchengine
        SwitchButton10.Value = My.Settings.rememberhistory
        SwitchButton13.Value = My.Settings.ospfcssstatus
        SwitchButton21.Value = My.Settings.smoothscrolling
        SwitchButton22.Value = My.Settings.hardwareacceleration
        SwitchButton23.Value = My.Settings.webgl
        SwitchButton24.Value = My.Settings.html5audio
        SwitchButton25.Value = My.Settings.jvclipboard
        SwitchButton27.Value = My.Settings.appcache
        SwitchButton28.Value = My.Settings.databases
        TextBoxX1.Text = My.Settings.homepage
        voicenotif.Value = My.Settings.voicenotification
        ' Scans the whole cache folder tree while the form loads; if the scan fails, the label
        ' reads "-1 Mb".
        LabelX46.Text = "Clear entire cache (" & GetFolderSize(stp.cachepath, True) & " Mb)"
        ' A stored agent equal to the built-in string is shown as "Application Default" instead of
        ' the raw text; changeuseragent_Click stores this same string when the field is left
        ' empty.
        If My.Settings.newua = "Mozilla/5.0 (# , DORRODEXSoftwareEngine/R9, Awesomium/1.7.1) AppleWebKit/537.15 (KHTML, like Gecko) Chrome/26.0 RenriVo/$ Safari/537.15 Firefox/20.0" Then
            cua.Text = "Application Default"
        Else
            cua.Text = My.Settings.newua
        End If
        ' Lists the names of every predefined Metro theme; ComboBoxEx1_SelectedIndexChanged
        ' matches a chosen name back to its parameters.
        Dim array As MetroColorGeneratorParameters() = Metro.ColorTables.MetroColorGeneratorParameters.GetAllPredefinedThemes()
        For Each param As MetroColorGeneratorParameters In array
            ComboBoxEx1.Items.Add(param.ThemeName)
        Next


    End Sub
    ''' <summary>
    ''' Writes back the switch and combo values on every close, then saves them; the homepage, user
    ''' agent and theme are saved only by their own buttons.
    ''' </summary>
    Private Sub settings_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.popupblocker = popupblockerstats.Value
        My.Settings.currentsearchengine = ComboBoxEx2.Text
        My.Settings.rememberhistory = SwitchButton10.Value
        My.Settings.ospfcssstatus = SwitchButton13.Value
        My.Settings.smoothscrolling = SwitchButton21.Value
        My.Settings.hardwareacceleration = SwitchButton22.Value
        My.Settings.webgl = SwitchButton23.Value
        My.Settings.html5audio = SwitchButton24.Value
        My.Settings.jvclipboard = SwitchButton25.Value
        My.Settings.appcache = SwitchButton27.Value
        My.Settings.databases = SwitchButton28.Value
        My.Settings.voicenotification = voicenotif.Value
        My.Settings.Save()
    End Sub
    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        loadsettings()

    End Sub
#End Region
#Region "DORRODEX Weblink Updates"
    ''' <summary>
    ''' Starts the version download only if BackgroundWorker1 is idle, so repeated clicks do not
    ''' start a second run, although the spinner is set running either way.
    ''' </summary>
    Private Sub check()
        CircularProgress1.IsRunning = True
        If BackgroundWorker1.IsBusy <> True Then
            ' Start the asynchronous operation.
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub
    Private Sub ButtonX8_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX8.Click
        check()
        CircularProgress1.Show()
        CircularProgress1.IsRunning = True
        updatestatusnotif.Show()
    End Sub
    Private Sub SwitchButton1_ValueChanged(sender As Object, e As EventArgs) Handles popupblockerstats.ValueChanged

    End Sub
    ''' <summary>
    ''' Enables the user agent field, its display and its apply button only while SwitchButton11 is
    ''' on.
    ''' </summary>
    Private Sub SwitchButton11_ValueChanged(sender As System.Object, e As System.EventArgs) Handles SwitchButton11.ValueChanged
        If SwitchButton11.Value = True Then
            ua.Enabled = True
            cua.Enabled = True
            changeuseragent.Enabled = True
        Else
            ua.Enabled = False
            cua.Enabled = False
            changeuseragent.Enabled = False
        End If
    End Sub
    Private Sub changeuseragent_Click(sender As System.Object, e As System.EventArgs) Handles changeuseragent.Click
        Try
            ' An empty field resets to the built-in agent string; either branch saves, launches
            ' reweb.exe with the same argument and exits.
            If ua.Text.Length = 0 Then
                My.Settings.newua = "Mozilla/5.0 (# , DORRODEXSoftwareEngine/R9, Awesomium/1.7.1) AppleWebKit/537.15 (KHTML, like Gecko) Chrome/26.0 RenriVo/$ Safari/537.15 Firefox/20.0"
                ' Saved before Application.Exit so the new agent is stored when the process ends.
                My.Settings.Save()
                MsgBox("User agent has been succesfully changed!" + vbCrLf + "The browser will automatically reboot!", MsgBoxStyle.Information)
                form1.iscrash = True
                Process.Start(Application.StartupPath & "\reweb.exe", "DORRODEX-APP-DIAG-SERVICESETTINGS-CHANGE")
                Application.Exit()
            Else
                My.Settings.newua = ua.Text
                My.Settings.Save()
                MsgBox("User agent has been succesfully changed!" & vbCrLf & "The browser will automatically reboot!", MsgBoxStyle.Information)
                form1.iscrash = True
                Process.Start(Application.StartupPath & "\reweb.exe", "DORRODEX-APP-DIAG-SERVICESETTINGS-CHANGE")
                Application.Exit()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    Private Sub SwitchButton13_ValueChanged(sender As System.Object, e As System.EventArgs) Handles SwitchButton13.ValueChanged


    End Sub
    Private Sub TextBoxX1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBoxX1.TextChanged


    End Sub
    ''' <summary>
    ''' The URI counts as valid when the Uri constructor does not throw. It can also change the
    ''' shared homapeg field, which ButtonX1_Click then stores.
    ''' </summary>
    Private Function isvalidurl(ByVal url As String)
        If url.StartsWith("http://") = False Or url.StartsWith("https://") = False Then
            homapeg = "http://" & homapeg
            url = "http://" & url
        Else
        End If

        Try
            Dim uriResult As Uri
            uriResult = New Uri(url)
            Return True

        Catch ex As Exception
            Return False
        End Try
    End Function
    Private Sub ButtonX1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX1.Click
        If TextBoxX1.Text.StartsWith("http://") = True Then
            TextBoxX1.Text = TextBoxX1.Text.Remove(0, 7)
        ElseIf TextBoxX1.Text.StartsWith("https://") = True Then
            TextBoxX1.Text = TextBoxX1.Text.Remove(0, 8)
        End If
        homapeg = TextBoxX1.Text
        If isvalidurl(homapeg) = True Then
            My.Settings.homepage = homapeg
            TextBoxX1.Text = My.Settings.homepage
        Else
            MsgBox("The url you provided is not a valid URI Identifer", MsgBoxStyle.Critical)
        End If
        My.Settings.popupblocker = False

    End Sub
    ''' <summary>
    ''' Looks for a userinterface control in the selected tab and copies the Source of the
    ''' WebControl found among the first attached control's children into the homepage box.
    ''' </summary>
    Private Sub ButtonItem3_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem3.Click
        For Each item In form1.SuperTabControl1.SelectedTab.AttachedControl.Controls
            If TypeOf item Is userinterface Then
                For Each browser In form1.SuperTabControl1.SelectedTab.AttachedControl.Controls(0).Controls
                    If TypeOf browser Is WebControl Then
                        TextBoxX1.Text = browser.source.ToString()
                    End If
                Next
            End If
        Next
    End Sub
    Private Sub SwitchButton10_ValueChanged(sender As System.Object, e As System.EventArgs) Handles SwitchButton10.ValueChanged


    End Sub
    Private Sub ButtonX6_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX6.Click
        Dim donateframe As New popup
        donateframe.popupcontrol.Source = New Uri("http://donate.example/pleasedonate.html?refid=weblinksettings")
        donateframe.ShowDialog()
    End Sub
    ''' <summary>
    ''' Stores the downloaded version text in downloadedversion; on failure it sets it to an empty
    ''' string, which updatesoftware treats as a connection failure.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Try
            downloadedversion = webstringer.DownloadString("http://www.updates.example/weblink/updater/updateversion.txt")
        Catch ex As Exception
            downloadedversion = ""
            CircularProgress1.Hide()
            updatestatusnotif.Text = "There was an error connecting to server. Try after some time."
        End Try
    End Sub
    ''' <summary>
    ''' Runs after DoWork finishes, stops and hides the spinner, then acts on the downloaded
    ''' version.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        CircularProgress1.IsRunning = False
        CircularProgress1.Hide()
        updatesoftware()
    End Sub
    Private Sub equal()
        updatestatusnotif.Text = "Your Version is up to date!"

    End Sub
    Private Sub updateavailable()
        updatestatusnotif.Text = "An update is available!"
        ' Only a Yes answer starts BackgroundWorker2; No leaves the status text as "An update is
        ' available!".
        If (MessageBox.Show("An update to current release is available." & vbCrLf & "Do you want to update?" & vbCrLf & vbCrLf & "Please Note: Updates are important for application as well as your security, we recommend to update this software.", "DORRODEX Weblink", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes) Then
            BackgroundWorker2.RunWorkerAsync()
        Else

        End If

    End Sub
    ''' <summary>
    ''' Compares currentversion with downloadedversion as strings. When they are equal it reports up
    ''' to date, when the current one is greater it reports a beta build and hides the status, and
    ''' when it is smaller it offers the update.
    ''' </summary>
    Private Sub updatesoftware()
        If downloadedversion.Length > 0 Then
            If currentversion = downloadedversion Then
                equal()
            ElseIf currentversion > downloadedversion Then
                MsgBox("You are using a Beta Version of the new upcoming release. Updates do not apply to this type of release!", MsgBoxStyle.Information, "DORRODEX Weblink")
                updatestatusnotif.Hide()
            ElseIf currentversion < downloadedversion Then
                updateavailable()
            End If
        Else
            MsgBox("Oops, Cannot connect to server!" + vbCrLf + "Try after 5-10 Mins", MsgBoxStyle.Critical)
            equal()
        End If
    End Sub
    ''' <summary>
    ''' Fetches the installer address into downloadurl, which the completion handler turns into a
    ''' Uri.
    ''' </summary>
    Private Sub BackgroundWorker2_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        downloadurl = webstringer.DownloadString("http://www.updates.example/weblink/updater/updateurl.txt")
    End Sub
    ''' <summary>
    ''' Creates a downloaditem for downloadurl, adds it to the download manager's panel and shows
    ''' the manager, so the user can keep working while the update downloads.
    ''' </summary>
    Private Sub BackgroundWorker2_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        Dim link As New downloaditem
        link.initiatedownload(New Uri(downloadurl))
        downloadmanager.Panel2.Controls.Add(link)
        downloadmanager.Show()
        MsgBox("The update has been added to the downloader, You can continue your work until download completes." + vbCrLf + "After you finish with your work you can manually start the update.", MsgBoxStyle.Information)

    End Sub
#End Region
    Private Sub ButtonX2_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX2.Click

    End Sub
    ''' <summary>
    ''' Opens the summary dialog on its second tab with ButtonX1 shown.
    ''' </summary>
    Private Sub ButtonItem4_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem4.Click
        summary.SuperTabControl1.SelectedTabIndex = 1
        summary.ButtonX1.Show()
        summary.ShowDialog()
    End Sub
    ''' <summary>
    ''' Applies the matching predefined theme to the main form at once; the choice is stored only
    ''' when ButtonX3 is clicked.
    ''' </summary>
    Private Sub ComboBoxEx1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBoxEx1.SelectedIndexChanged
        Dim array As MetroColorGeneratorParameters() = Metro.ColorTables.MetroColorGeneratorParameters.GetAllPredefinedThemes()
        For Each param As MetroColorGeneratorParameters In array
            If param.ThemeName = ComboBoxEx1.SelectedItem Then
                form1.StyleManager1.MetroColorParameters = param
            End If
        Next
    End Sub
    ''' <summary>
    ''' Persists whatever theme parameters the main form's style manager holds at the moment of the
    ''' click.
    ''' </summary>
    Private Sub ButtonX3_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX3.Click
        My.Settings.colorparameters = form1.StyleManager1.MetroColorParameters
        My.Settings.Save()
        MsgBox("The User Interface theme has been changed.")


    End Sub
End Class
End Namespace
