' Hosts a tabbed browser window in which each tab is a new userinterface control placed on a
' freshly created SuperTabControl page and pointed at either the saved homepage or a given link.
' Ctrl+T on the form or the tab strip, the menu item, the right-click tab-strip menu and callurL
' all lead to tab creation. When the window closes, it first asks downloadmanager whether a
' download is running and may end the whole application. Link labels open fixed pages in separate
' popup windows.
Imports Awesomium.Core
Imports Awesomium.Windows.Forms
Imports Microsoft.WindowsAPICodePack
Imports DevComponents.DotNetBar
Imports System.Windows.Forms.Form


Namespace DALVILIN
Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend cma As String
    ''' <summary>
    ''' Renames the currently selected tab, which is not necessarily the tab whose page produced the
    ''' title; a Nothing title becomes "No Title".
    ''' </summary>
    Public Sub changetitle(ByVal title As String, ByVal count As Integer)
        If title Is Nothing Then
            Me.SuperTabControl1.SelectedPanel.TabItem.Text = "No Title"
        Else
            Me.SuperTabControl1.SelectedPanel.TabItem.Text = title
        End If

    End Sub
    Friend fullscreenreturnlink As Uri
    Public Sub New()

        InitializeComponent()
    End Sub
    Public count As Integer = 0
    ''' <summary>
    ''' The binding source is pointed at MyWebControl only after InitializeComponent, because the
    ''' designer creates both objects there.
    ''' </summary>
    Public Sub New(ByVal nativeView As IntPtr, ByVal url As Uri)

        InitializeComponent()

        Me.IWebViewBindingSource.DataSource = Me.MyWebControl
    End Sub


    ''' <summary>
    ''' Reads the homepage setting on every call, so a changed setting applies to the next tab. New
    ''' Uri throws UriFormatException if the setting is not an absolute address.
    ''' </summary>
    Friend Sub start()

        Dim form As New userinterface()
        Awesomium.Core.WebCore.HomeURL = New Uri(My.Settings.homepage)
        form.MyWebControl.Source = WebCore.HomeURL
        Me.SuperTabControl1.CreateTab("New Tab").AttachedControl.Controls.Add(form)
        ' Moves the selection forward by one from the current tab rather than selecting the
        ' created tab directly.
        SuperTabControl1.SelectNextTab()
    End Sub
    ''' <summary>
    ''' Opens the caller's link without touching WebCore.HomeURL; the link must be an absolute
    ''' address or the Uri constructor throws.
    ''' </summary>
    Friend Sub start(ByVal link As String)

        Dim form As New userinterface()
        form.MyWebControl.Source = New Uri(link)
        Me.SuperTabControl1.CreateTab("New Tab").AttachedControl.Controls.Add(form)
        SuperTabControl1.SelectNextTab()
    End Sub
    Private Sub Form1_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        Me.Controls.Remove(Me.MyWebControl)
    End Sub

    Private Sub Form1_DragEnter(sender As Object, e As DragEventArgs) Handles Me.DragEnter

    End Sub
    ''' <summary>
    ''' Without active downloads, this closes only this form while more than two forms are open. For
    ''' example, with the main form and the about window open (two forms), the application exits.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If downloadmanager.isdownloading Then

            ' If downloads are running, the dialog decides the outcome. OK lets the close go ahead
            ' without calling Exit, Cancel keeps the window open, and any other result ends the
            ' application.
            If downloadsactive.ShowDialog = Windows.Forms.DialogResult.OK Then
            Else
                If downloadsactive.DialogResult = Windows.Forms.DialogResult.Cancel Then
                    e.Cancel = True
                Else
                    Application.Exit()

                End If

            End If
        Else
            If Application.OpenForms.Count > 2 Then
                Return
            End If
            Application.Exit()

        End If

    End Sub

    Private Sub Form1_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Comparison binds tighter than And, so this reads as Control held And (KeyCode = T).
        If e.Control And e.KeyCode = Keys.T Then
            start()


        End If

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub SuperTabControl1_BeforeTabDisplay(sender As Object, e As SuperTabStripBeforeTabDisplayEventArgs) Handles SuperTabControl1.BeforeTabDisplay

    End Sub

    Private Sub SuperTabControl1_KeyDown(sender As Object, e As KeyEventArgs) Handles SuperTabControl1.KeyDown
        If e.Control And e.KeyCode = Keys.T Then
            start()


        End If

    End Sub

    Private Sub SuperTabControl1_SelectedTabChanged(sender As Object, e As SuperTabStripSelectedTabChangedEventArgs) Handles SuperTabControl1.SelectedTabChanged

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        Dim eulalink As New Uri("http://w3.vendor.example/license/weblink/?refid=YRCWEBRC1&show=updated")
        Dim form As New popup
        ' The popup is shown modelessly and kept off the taskbar, so it doesn't block this window.
        form.popupcontrol.Source = eulalink
        form.ShowInTaskbar = False
        form.Show()
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        Dim eulalink As New Uri("http://www.vendor.example/tandc.html?refid=YRCWEBRC1&show=updated")
        Dim form As New popup
        form.popupcontrol.Source = eulalink
        form.ShowInTaskbar = False
        form.Show()
    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        Dim eulalink As New Uri("http://www.vendor.example/privacy.html?refid=YRCWEBRC1&show=updated")
        Dim form As New popup
        form.popupcontrol.Source = eulalink
        form.ShowInTaskbar = False
        form.Show()
    End Sub
    Friend Sub callurL(ByVal urla As String)

        ' Count here is the LINQ character count, so an empty string falls back to the homepage
        ' tab; a Nothing argument makes Count throw ArgumentNullException.
        If urla.Count > 0 Then
            start(urla)

        Else
            start()
        End If
    End Sub
    Private Sub AddNewTabToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddNewTabToolStripMenuItem.Click
        start()
    End Sub


    Private Sub SuperTabControl1_TabItemOpen(sender As Object, e As SuperTabStripTabItemOpenEventArgs) Handles SuperTabControl1.TabItemOpen

    End Sub

    Private Sub SuperTabControl1_TabStripMouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles SuperTabControl1.TabStripMouseClick
        ' The context menu is rebuilt on every right-click and shown at the click point relative
        ' to SuperTabControl1.
        If e.Button = Windows.Forms.MouseButtons.Right Then

            Dim u As New ContextMenu()
            Dim menuItem1add As New MenuItem(("Add New Tab"))
            AddHandler menuItem1add.Click, New EventHandler(AddressOf menuItem1add_Click)
            Dim menuItem2copy As New MenuItem("Open & Save as App")
            Dim menuItem3close As New MenuItem("Close Tab")
            AddHandler menuItem3close.Click, New EventHandler(AddressOf menuItem3close_Click)
            u.MenuItems.Add(menuItem1add)

            u.MenuItems.Add(menuItem3close)
            u.Show(Me.SuperTabControl1, New Point(e.X, e.Y))
        End If
    End Sub
    ''' <summary>
    ''' Unlike start, this sets no Source, so the new tab keeps whatever address userinterface loads
    ''' on its own. The parameterless signature still matches EventHandler through VB relaxed
    ''' delegate conversion.
    ''' </summary>
    Private Sub menuItem1add_Click()
        Dim form As New userinterface()
        Me.SuperTabControl1.CreateTab("New Tab").AttachedControl.Controls.Add(form)
        SuperTabControl1.SelectNextTab()

    End Sub
    Private Sub menuItem3close_Click()
        ' Closes the selected tab, which may not be the tab under the right-click.
        SuperTabControl1.SelectedTab.Close()
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs)


    End Sub


    Private Sub LinkLabel1_LinkClicked_1(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim rpop As New popup()
        rpop.popupcontrol.Source = New Uri("http://www.vendor.example/w3/license/weblink/")

        ' Opens the popup maximized and modeless, with the default taskbar button.
        rpop.WindowState = FormWindowState.Maximized
        rpop.Show()
    End Sub

    Private Sub LinkLabel4_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        ' Uses the default form instance, so repeated clicks show the same about window.
        about.Show()

    End Sub

    Private Sub LinkLabel2_LinkClicked_1(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Dim rpop As New popup()
        rpop.popupcontrol.Source = New Uri("http://feedback.vendor.example")

        rpop.WindowState = FormWindowState.Maximized
        rpop.Show()
    End Sub

    Private Sub LinkLabel3_LinkClicked_1(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Dim rpop As New popup()
        rpop.popupcontrol.Source = New Uri("http://www.vendor.example/tandc.html")

        rpop.WindowState = FormWindowState.Maximized
        rpop.Show()
    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub
End Class
End Namespace
