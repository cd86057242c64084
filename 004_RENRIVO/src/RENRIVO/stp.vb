Imports Awesomium.Core
Imports Awesomium.Windows.Forms
Namespace RENRIVO
Public Class stp
    Private list As ListBox = New ListBox

    Sub New()
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

        ' this will check if the core is running or not
        If Awesomium.Core.WebCore.IsRunning Then
            ' Instance already running!
            Try
                Process.Start(Application.StartupPath & "\reweb.exe", "DORRODEX-APP-DIAG-SERVICEERROR-INIT-2546" & _
                              "The.Browser.process.is.already.running.and.two.different.browsers.cannot.use.same.cache.source." & _
                              ",.User.is.trying.to.reinitialize.the.web.core.!.Please.restart.the.app")
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        Else

            Dim myproxyconfig As String = "auto"
            If My.Settings.proxyconfig = 0 Then
                myproxyconfig = "none"
            ElseIf My.Settings.proxyconfig = 1 Then
                myproxyconfig = "auto"
            ElseIf My.Settings.proxyconfig = 2 Then
                myproxyconfig = My.Settings.proxyurl
            End If
            WebSessionProvider1.Preferences = New WebPreferences With {.SmoothScrolling = My.Settings.smoothscrolling, .ProxyConfig = myproxyconfig, .CanScriptsAccessClipboard = My.Settings.jvclipboard, .WebGL = My.Settings.webgl, .WebAudio = My.Settings.html5audio, .Databases = My.Settings.databases, .AppCache = My.Settings.appcache, .EnableGPUAcceleration = My.Settings.hardwareacceleration}
            Dim conf As WebConfig = New WebConfig With {.LogLevel = Awesomium.Core.LogLevel.None}
            If My.Settings.newua = "Mozilla/5.0 (# , DORRODEXSoftwareEngine/R9, Awesomium/1.7.1) AppleWebKit/537.15 (KHTML, like Gecko) Chrome/26.0 RenriVo/$ Safari/537.15 Firefox/20.0" Then
                Dim replaceme = My.Settings.newua
                Dim new1 = replaceme.Replace("#", "Windows NT " & My.Computer.Info.OSVersion.ToString())
                Dim new2 = new1.Replace("$", Application.ProductVersion.ToString())
                conf.UserAgent = new2
            ElseIf My.Settings.newua = "" Then
                Dim replaceme = "Mozilla/5.0 (# , DORRODEXSoftwareEngine/R9, Awesomium/1.7.1) AppleWebKit/537.15 (KHTML, like Gecko) Chrome/26.0 RenriVo/$ Safari/537.15 Firefox/20.0"
                Dim new1 = replaceme.Replace("#", "Windows NT " & My.Computer.Info.OSVersion.ToString())
                Dim new2 = new1.Replace("$", Application.ProductVersion.ToString())
                conf.UserAgent = new2
            Else
                conf.UserAgent = My.Settings.newua
            End If
            Awesomium.Core.WebCore.Initialize(conf)
            Dim myappdata As String = My.Computer.FileSystem.SpecialDirectories.AllUsersApplicationData
            Dim myappdata2 As String = myappdata.Replace(Application.ProductVersion, "TEMP65412515641")
            cachepath = myappdata2
            WebSessionProvider1.DataPath = myappdata2 & "\browser\app"

            myappdata2 = myappdata2.Replace("\TEMP65412515641", "\")
            myappdata2 = myappdata2.Replace("\DORRODEX Weblink", "")


        End If
        Me.Dock = DockStyle.Fill

    End Sub

    Private downloadurl As String

    ' when initialized from existing window
    Sub New(ByVal nativeView As IntPtr, ByVal url As Uri)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        MyWebControl.NativeView = nativeView
        MyWebControl.Source = url
        IWebViewBindingSource.DataSource = MyWebControl

    End Sub
    Friend downcount As Integer = -99
    Friend cachepath As String
    Private Sub stp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AddHandler WebCore.Download, AddressOf DownloadMethod
        AddHandler WebCore.DownloadBegin, AddressOf DownloadbeginMethod
        Me.WindowState = FormWindowState.Minimized
        Me.Hide()
        form1.StyleManager1.MetroColorParameters = My.Settings.colorparameters
        BackgroundWorker1.RunWorkerAsync()
    End Sub
    Dim webstringer As Net.WebClient = New Net.WebClient
    Private Sub DownloadbeginMethod(sender As Object, e As DownloadBeginEventArgs)
        Dim obj = New downloaditems
        obj.myindex = downcount
        obj.LabelX1.Text = e.Info.FileName
        obj.LabelX3.Text = "Initiating download request and checking token validity..."
        obj.LabelX2.Text = e.Info.Url.ToString

        downloadmanager.Panel2.Controls.Add(obj)
        downloadmanager.Show()
        obj.Timer1.Enabled = True
        obj.stpwatch.Start()
        My.Settings.downloadcollection.Add(e.Info.FileName.ToString & "²²" & e.Info.Url.ToString & "²²" & My.Computer.Clock.LocalTime.ToShortTimeString & " on " & My.Computer.Clock.LocalTime.ToShortDateString)
        My.Settings.Save()

    End Sub
    Private Sub DownloadMethod(ByVal sender As Object, ByVal e As DownloadEventArgs)

        If downcount < 0 Then
            downcount = 0
        Else
            downcount += 1
        End If
    End Sub

    Private Sub getdata()
        Try
            Dim webdata As Net.WebClient = New Net.WebClient
            Dim downloadedstring As String = webdata.DownloadString(New Uri("http://browser.example/ospfcsafesite/dataset.yhtml"))
            For Each letter In downloadedstring
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    Private Sub stp_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        MyWebControl.Dispose()
    End Sub

    Private Sub stp_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.TaskManagerClosing Or e.CloseReason = CloseReason.WindowsShutDown Then
            form1.issessiontype = True
            My.Settings.sessionrestorestatus = True
            form1.assignsessionurl()

        ElseIf e.CloseReason = CloseReason.UserClosing Then
            form1.issessiontype = False
            My.Settings.sessionrestorestatus = False

        End If
        Application.Exit()
    End Sub
    Private Function checknet()
        If My.Computer.Network.IsAvailable Then
            Return True
        Else

            Return False
        End If

    End Function
    Friend Sub start(ByVal link As String, ByVal notification As String)
        Dim obj = New userinterface
        obj.hasurl = True
        obj.MyWebControl.Source = New Uri(link)

        form1.tabcount += 1
        form1.SuperTabControl1.CreateTab("New Tab").AttachedControl.Controls.Add(obj)
        form1.SuperTabControl1.SelectNextTab()
        form1.SuperTabControl1.Focus()
        form1.Show()
        obj.shownotiffscreen(notification)

    End Sub
    Friend Sub start()
        Dim obj = New userinterface
        obj.hasurl = False
        form1.tabcount += 1
        form1.SuperTabControl1.CreateTab("New Tab").AttachedControl.Controls.Add(obj)
        form1.SuperTabControl1.SelectNextTab()
        form1.SuperTabControl1.Focus()
        form1.Show()

    End Sub
    Friend Sub start(ByVal link As String)
        Dim obj = New userinterface
        obj.hasurl = True
        obj.MyWebControl.Source = New Uri(link)
        form1.tabcount += 1
        form1.SuperTabControl1.CreateTab("New Tab").AttachedControl.Controls.Add(obj)
        form1.SuperTabControl1.SelectNextTab()
        form1.SuperTabControl1.Focus()
        form1.Show()
    End Sub
    Friend Sub applicationprotocol(ByVal url As String)
        Dim obj = New appinterface
        Dim obj2 = New applicationcontext
        obj.hasurl = True
        obj.MyWebControl.Source = New Uri(url)
        obj2.Controls.Add(obj)
        obj2.Show()

    End Sub
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If (Application.OpenForms.Count > 1) Then
        Else
            Application.Exit()
        End If
    End Sub


    Private downl As String

    Dim downloadedversion As String = 0
    Dim currentversion As String = Application.ProductVersion
    Private Sub check()
        If downloadedversion > currentversion Then
            updatenotif.Label1.Text = "Current Version: " & currentversion.ToString
            updatenotif.Label2.Text = "Available Version: " & downloadedversion.ToString
            updatenotif.downurl = downl
            updatenotif.Show()
        ElseIf downloadedversion = "" Then
        End If
    End Sub
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Try
            downloadedversion = webstringer.DownloadString("http://updates.example/weblink/updater/updateversion.txt")
            downl = webstringer.DownloadString("http://updates.example/weblink/updater/updateurl.txt")
        Catch ex As Exception
            downloadedversion = ""
        End Try



    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        check()
    End Sub

    Friend Sub clearcacheandcook() 'Clear the cookies of every view
        For Each iWebView As IWebView In WebSessionProvider1.Views
            iWebView.WebSession.ClearCookies()

        Next
    End Sub
    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If checknet() = False Then
            Timer2.Enabled = False
            Timer3.Enabled = True
            'show offline message
            If Application.OpenForms.OfType(Of Form).Contains(iavai) Then
            Else
                If iavai.ShowDialog = Windows.Forms.DialogResult.OK Then
                    form1.Text &= " - Offline Mode"
                Else

                End If

            End If
        Else

        End If
    End Sub


    Private Sub Timer3_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer3.Tick

        If checknet() Then
            Timer2.Enabled = True
            Timer3.Enabled = False
            iavai.Close()
        End If
    End Sub

    Private Sub Awesomium_Windows_Forms_WebControl_ShowCreatedWebView(ByVal sender As Object, ByVal e As Awesomium.Core.ShowCreatedWebViewEventArgs) Handles MyWebControl.ShowCreatedWebView
        ' open the requested address in this control
        If e.IsPopup = True Then
            MyWebControl.Source = e.TargetURL
        Else
            MyWebControl.Source = e.TargetURL
        End If
    End Sub


End Class
End Namespace
