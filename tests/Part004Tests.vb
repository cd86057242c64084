Imports System.Collections.ObjectModel
Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices
Imports RENRIVO

''' <summary>
''' Part 004 (the browser): each way it is started, through its own Startup and
''' StartupNextInstance handlers, on one UI thread, with pages from a local site.
''' </summary>
Public Class Part004Tests
    Implements IDisposable

    Private ReadOnly settings As Global.My.MySettings = Global.My.MySettings.Default

    Public Sub New()
        settings.requireupdate = False
        settings.firststart = False
        settings.sessionrestorestatus = False
        settings.homepage = LocalSite() & "/home"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        OnUiThread(Sub()
                       For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                           If Not TypeOf f Is stp AndAlso f.Name <> "" Then f.Dispose()
                       Next
                       Global.My.MyProject.Forms.form1 = Nothing
                   End Sub)
    End Sub

    ''' <summary>
    ''' Starts the browser as its application framework does: the main form is made, the Startup
    ''' handler runs with args and, unless it cancelled, the main form it chose is shown.
    ''' </summary>
    Private Shared Function Start(ByRef cancelled As Boolean, ParamArray args As String()) As Form
        Dim app As New Global.My.MyApplication()
        GetType(Global.My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Dim main As Form = RunStartup(app, cancelled, args)
        If Not cancelled Then main.Show()
        Return main
    End Function

    ''' <summary>A second start while the browser runs hands its arguments to the first.</summary>
    Private Shared Sub StartAgain(ParamArray args As String())
        Dim app As New Global.My.MyApplication()
        Dim e As New StartupNextInstanceEventArgs(New ReadOnlyCollection(Of String)(args), True)
        GetType(Global.My.MyApplication).GetMethod("MyApplication_StartupNextInstance", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, {app, e})
    End Sub

    Private Shared Function Tabs() As DevComponents.DotNetBar.SuperTabControl
        Return Global.My.MyProject.Forms.form1.SuperTabControl1
    End Function

    <Fact>
    Public Sub NoArgumentOpensOneTabAtTheHomePage()
        OnUiThread(Sub()
                       Dim cancelled As Boolean
                       Start(cancelled)
                       Assert.False(cancelled)
                       Assert.True(PumpUntil(Function() Tabs().SelectedTab.Text = "Page home", 20))
                       Assert.Equal(1, Tabs().Tabs.Count)
                       Assert.True(Global.My.MyProject.Forms.form1.Visible)
                   End Sub)
    End Sub

    <Fact>
    Public Sub UrlArgumentOpensATabAndASecondStartAddsOne()
        OnUiThread(Sub()
                       Dim cancelled As Boolean
                       Start(cancelled, LocalSite() & "/first")
                       Assert.True(PumpUntil(Function() Tabs().SelectedTab.Text = "Page first", 20))
                       StartAgain(LocalSite() & "/second")
                       Assert.True(PumpUntil(Function() Tabs().SelectedTab.Text = "Page second", 20))
                       Assert.Equal(2, Tabs().Tabs.Count)
                   End Sub)
    End Sub

    <Fact>
    Public Sub SecondStartWithoutArgumentShowsMultipleInstance()
        OnUiThread(Sub()
                       Dim cancelled As Boolean
                       Start(cancelled)
                       Dim shown As Boolean, newTabEnabled As Boolean
                       Dim dialog As Form = Global.My.MyProject.Forms.multipleinstance
                       AddHandler dialog.Shown, Sub()
                                                    shown = True
                                                    newTabEnabled = Global.My.MyProject.Forms.multipleinstance.Button1.Enabled
                                                    dialog.Close()
                                                End Sub
                       StartAgain()
                       Assert.True(shown)
                       Assert.True(newTabEnabled)
                   End Sub)
    End Sub

    <Fact>
    Public Sub StartAfterACrashRestoresTheSessionWithTheNotice()
        OnUiThread(Sub()
                       settings.sessionrestorestatus = True
                       settings.sessionrestoreurl = LocalSite() & "/left"
                       Dim cancelled As Boolean
                       Start(cancelled)
                       Assert.True(PumpUntil(Function() Tabs().SelectedTab.Text = "Page left", 20))
                       Assert.Contains(Application.OpenForms.Cast(Of Form), Function(f) f.Controls.OfType(Of Label).Any(Function(l) l.Text.Contains("We have restored your session")))
                   End Sub)
    End Sub

    <Fact>
    Public Sub FirstStartShowsNewStartup()
        settings.firststart = True
        OnUiThread(Sub()
                       Dim cancelled As Boolean
                       Assert.IsType(Of newstartup)(Start(cancelled, LocalSite() & "/ignored"))
                       Assert.Null(Global.My.MyProject.Forms.m_form1)
                   End Sub)
    End Sub

    <Fact>
    Public Sub RequireUpdateUpgradesAndHandsOverToTheDiagnosisService()
        Dim folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        Dim marker As String = IO.Path.Combine(folder, "reweb.txt")
        WriteStandIn(folder, "reweb", marker)
        settings.requireupdate = True
        settings.firststart = True
        Dim before As String = Environment.CurrentDirectory
        Environment.CurrentDirectory = folder
        Try
            OnUiThread(Sub()
                           Dim cancelled As Boolean
                           Start(cancelled)
                           Assert.True(cancelled)
                       End Sub)
        Finally
            Environment.CurrentDirectory = before
        End Try
        Assert.False(settings.requireupdate)
        Assert.True(PumpUntil(Function() IO.File.Exists(marker), 20))
        Assert.Equal("DORRODEX-APP-DIAG-SERVICESETTINGS-CHANGE", IO.File.ReadAllText(marker))
    End Sub

    <Fact>
    Public Sub ShortcutArgumentOpensTheAppWindowAtTheExactUrl()
        OnUiThread(Sub()
                       Dim url As String = LocalSite() & "/app?q=1"
                       Dim cancelled As Boolean
                       Start(cancelled, "RENRIVO<APPVERSION_RC1><BROWSERAPP><ENGINE_R9>&var=" & url)
                       Dim window As applicationcontext = Application.OpenForms.OfType(Of applicationcontext).Single()
                       Dim app As appinterface = window.Controls.OfType(Of appinterface).Single()
                       Assert.Equal(url, app.MyWebControl.Source.ToString())
                   End Sub)
    End Sub

    <Theory>
    <InlineData(".php", FastColoredTextBoxNS.Language.PHP)>
    <InlineData(".js", FastColoredTextBoxNS.Language.JS)>
    <InlineData(".css", FastColoredTextBoxNS.Language.HTML)>
    <InlineData(".jss", FastColoredTextBoxNS.Language.JS)>
    <InlineData(".yrcdat", FastColoredTextBoxNS.Language.SQL)>
    <InlineData(".vb", FastColoredTextBoxNS.Language.VB)>
    <InlineData(".cs", FastColoredTextBoxNS.Language.CSharp)>
    <InlineData(".sql", FastColoredTextBoxNS.Language.SQL)>
    <InlineData(".xml", FastColoredTextBoxNS.Language.HTML)>
    <InlineData(".aspx", FastColoredTextBoxNS.Language.HTML)>
    <InlineData(".xaml", FastColoredTextBoxNS.Language.VB)>
    Public Sub SourceFileOpensInTheViewerWithItsLanguage(extension As String, language As FastColoredTextBoxNS.Language)
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName() & extension)
        IO.File.WriteAllText(file, "source " & extension)
        OnUiThread(Sub()
                       Dim cancelled As Boolean
                       Start(cancelled, file)
                       Dim viewer As sourceviewer = Application.OpenForms.OfType(Of sourceviewer).Single()
                       Assert.Equal(language, viewer.sourcev.Language)
                       Assert.Equal("source " & extension, viewer.sourcev.Text)
                       Assert.EndsWith("(file://" & file & ")", viewer.TitleText)
                   End Sub)
    End Sub
End Class
