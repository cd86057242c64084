' Main browser window that hosts web pages in SuperTabControl1 tabs, each tab holding a
' userinterface control that contains a WebControl. It reads the selected text aloud with a SAPI
' SpVoice on a BackgroundWorker, showing dictatorcontrol while speech runs. On closing it asks for
' confirmation when several tabs are open or downloads are active. When Windows or Task Manager
' ends the app, it records the selected tab's URL in My.Settings for session restore.
Imports Awesomium.Core
Imports Awesomium.Windows.Forms
Imports SpeechLib
Imports DevComponents.DotNetBar
Imports System.Windows.Forms
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic.Devices

Namespace RENRIVO
Public Class form1
    Friend tabcount As Integer = 0
    Friend tabclosedcount As Integer = 0
    Friend closingtabnu As Integer  'close tab

    ''' <summary>
    ''' One voice shared by speakthelines, voxplay and voxpause, so pausing or resuming affects
    ''' whatever speech speakasync started.
    ''' </summary>
    Public WithEvents vox As New SpeechLib.SpVoice
    Friend issessiontype As Boolean = False
    Friend selectedtext As String
    ''' <summary>
    ''' True while speech is running or resumed; pausing and worker completion set it back to False.
    ''' </summary>
    Friend isdictating As Boolean = False
    ''' <summary>
    ''' Created anew by each speakasync call and disposed in dictationfinished once speech ends.
    ''' </summary>
    Dim dictaterservice As BackgroundWorker
    Friend iscrash As Boolean = False
    Public RateOfSpeech As Integer = 2
    Friend cma As String
    Friend fullscreenreturnlink As Uri
    Friend count As Integer = 0

    Friend Sub inccount()
        tabcount = tabcount + 1
    End Sub

    ''' <summary>
    ''' Renames the currently selected tab, not necessarily the tab whose page changed, using "No
    ''' Title" when title is Nothing.
    ''' </summary>
    Sub changetitle(ByVal title As String, ByVal count As Integer)
        If title Is Nothing Then
            SuperTabControl1.SelectedPanel.TabItem.Text = "No Title"
        Else
            SuperTabControl1.SelectedPanel.TabItem.Text = title
        End If
    End Sub

    Friend Sub voxplay()
        isdictating = True
        vox.Resume()

    End Sub

    Friend Sub voxpause()
        isdictating = False
        vox.Pause()

    End Sub

    Friend Sub voxstoop()

    End Sub
    ''' <summary>
    ''' RunWorkerCompleted handler; the worker was created on the UI thread, so it runs there and
    ''' can safely close the dictatorcontrol window.
    ''' </summary>
    Private Sub dictationfinished()
        isdictating = False
        dictatorcontrol.Close()
        dictaterservice.Dispose()
    End Sub

    ''' <summary>
    ''' DoWork handler running on a pool thread; Speak with default flags returns only when the text
    ''' is finished, which is what makes completion mean speech ended. selectedtext must be set
    ''' before speakasync is called.
    ''' </summary>
    Private Sub speakthelines()
        isdictating = True

        vox.Speak(selectedtext)

    End Sub

    ''' <summary>
    ''' Handlers are attached before RunWorkerAsync so the completion event cannot be missed.
    ''' </summary>
    Friend Sub speakasync()
        dictaterservice = New BackgroundWorker()
        AddHandler dictaterservice.DoWork, AddressOf speakthelines
        AddHandler dictaterservice.RunWorkerCompleted, AddressOf dictationfinished
        dictaterservice.RunWorkerAsync()
        dictatorcontrol.TopMost = True
        dictatorcontrol.Show()
    End Sub

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub


    ''' <summary>
    ''' Nothing is checked when iscrash is True, so the form closes without prompts or session
    ''' saving.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If iscrash = False Then
            If SuperTabControl1.Tabs.Count > 1 Then

                ' For example, with 3 tabs the label reads "There are currently 3 tabs active in
                ' this session." followed by the question.
                dialogmultiplttabs.LabelX1.Text = "There are currently " & SuperTabControl1.Tabs.Count & " tabs active in this session." & vbNewLine & "Are you sure you want to close all the tabs?"
                If dialogmultiplttabs.ShowDialog() = DialogResult.Cancel Then
                    e.Cancel = True
                    Exit Sub
                End If
            End If

            ' Only these two reasons mark the session for restore. A user close clears it, and any
            ' other reason leaves the stored flag unchanged.
            If e.CloseReason = CloseReason.TaskManagerClosing Or e.CloseReason = CloseReason.WindowsShutDown Then
                issessiontype = True
                My.Settings.sessionrestorestatus = True
                assignsessionurl()
            ElseIf e.CloseReason = CloseReason.UserClosing Then
                issessiontype = False
                My.Settings.sessionrestorestatus = False
            End If
            ' OK lets the close continue, Cancel keeps the form open, and any other dialog result
            ' exits the application.
            If downloadmanager.isdownloading Then
                If downloadsactive.ShowDialog() = DialogResult.OK Then

                ElseIf downloadsactive.DialogResult = DialogResult.Cancel Then
                    e.Cancel = True

                Else
                    Application.Exit()

                End If

            End If
        Else


        End If

    End Sub


    Private Sub Form1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' A new tab gets a fresh userinterface and is sent to its home page; tabcount is only ever
        ' increased here and in inccount.
        If e.Control And e.KeyCode = Keys.T Then

            Dim ui As New userinterface
            tabcount = tabcount + 1
            SuperTabControl1.CreateTab("New Tab").AttachedControl.Controls.Add(ui)
            SuperTabControl1.SelectNextTab()
            SuperTabControl1.Focus()
            Me.Show()
            ui.MyWebControl.GoToHome()
        End If

    End Sub

    Friend Sub changeapptitle()
        Me.Text = "DORRODEX Weblink" & " - " & SuperTabControl1.SelectedTab.Text


    End Sub


    Private Sub SuperTabControl1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.Control And e.KeyCode = Keys.T Then
            stp.start()
        End If
    End Sub

    ''' <summary>
    ''' Switching tabs also stores the new tab's URL, so sessionrestoreurl always reflects the most
    ''' recently selected page.
    ''' </summary>
    Private Sub SuperTabControl1_SelectedTabChanged(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.SuperTabStripSelectedTabChangedEventArgs) Handles SuperTabControl1.SelectedTabChanged
        Me.Text = "DORRODEX Weblink" & " - " & e.NewValue.Text
        For Each a In SuperTabControl1.SelectedTab.AttachedControl.Controls
            If TypeOf a Is userinterface Then
                ' Only Controls(0) is searched, so the userinterface must be the first control in
                ' the tab's panel.
                For Each b In SuperTabControl1.SelectedTab.AttachedControl.Controls(0).Controls
                    If TypeOf b Is WebControl Then

                        My.Settings.sessionrestoreurl = b.source.ToString
                        b.focus()

                    End If
                Next
            End If
        Next

    End Sub

    ''' <summary>
    ''' Same lookup as on tab change, but without focusing. It saves only the selected tab's URL,
    ''' not every open tab.
    ''' </summary>
    Friend Sub assignsessionurl()
        For Each a In SuperTabControl1.SelectedTab.AttachedControl.Controls
            If TypeOf a Is userinterface Then
                For Each b In SuperTabControl1.SelectedTab.AttachedControl.Controls(0).Controls
                    If TypeOf b Is WebControl Then

                        My.Settings.sessionrestoreurl = b.source.ToString

                    End If
                Next
            End If
        Next
    End Sub

    Private Sub newdownload()
        downloadmanager.linkckicl()


    End Sub

    Private Sub SuperTabControl1_TabStripMouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles SuperTabControl1.TabStripMouseClick

        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim cm As New Windows.Forms.ContextMenu
            Dim downl As New Windows.Forms.MenuItem("&Add New Download", AddressOf newdownload)

            Dim m1 As New Windows.Forms.MenuItem("&Add New Tab")
            AddHandler m1.Click, AddressOf menuItem1add_Click

            Dim m4 As New Windows.Forms.MenuItem("&Save as App")
            Dim m3 As New Windows.Forms.MenuItem("&Close Tab")
            AddHandler m3.Click, AddressOf menuItem3close_Click
            cm.MenuItems.Add(m1)
            cm.MenuItems.Add(downl)
            cm.MenuItems.Add(m3)
            ' The menu appears at the click point, given in SuperTabControl1 coordinates.
            cm.Show(Me.SuperTabControl1, New Point(e.X, e.Y))
        Else

        End If
    End Sub
    ''' <summary>
    ''' Unlike Ctrl+T, the new tab is not navigated home or focused.
    ''' </summary>
    Private Sub menuItem1add_Click()
        Dim ui As New userinterface
        inccount()
        SuperTabControl1.CreateTab("New Tab").AttachedControl.Controls.Add(ui)
        SuperTabControl1.SelectNextTab()
    End Sub
    Private Sub menuItem3close_Click()
        ' Closes the selected tab, which may differ from the tab under the right-click.
        SuperTabControl1.SelectedTab.Close()
    End Sub
  
    Private Sub form1_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

    End Sub
End Class
End Namespace
