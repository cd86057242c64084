Imports Awesomium.Windows.Forms
Imports Awesomium.Core
Imports System.Text.RegularExpressions

Namespace RENRIVO
Partial Public Class userinterface
    Inherits System.Windows.Forms.UserControl

    Private Sub contextopenurlinnewtab()
        If selectedurlcoontext.StartsWith("http://") = False And selectedurlcoontext.StartsWith("https://") = False Then
            Dim userinterfaceinstance As New userinterface
            userinterfaceinstance.hasurl = True
            form1.inccount()
            userinterfaceinstance.MyWebControl.Source = New Uri("http://" + selectedurlcoontext)
            form1.SuperTabControl1.CreateTab("New Tab").AttachedControl.Controls.Add(userinterfaceinstance)
            form1.SuperTabControl1.SelectNextTab()
        Else
            Dim userinterfaceinstance As New userinterface
            userinterfaceinstance.hasurl = True
            form1.inccount()
            userinterfaceinstance.MyWebControl.Source = New Uri(selectedurlcoontext)
            form1.SuperTabControl1.CreateTab("New Tab").AttachedControl.Controls.Add(userinterfaceinstance)
            form1.SuperTabControl1.SelectNextTab()
        End If
    End Sub
    Private Sub emaillinkmenushow(ByVal a As Control, ByVal point As Point, ByVal text As String)
        'Email Selection Link
        Dim ContextMenu1 As New ContextMenu, MenuItem1 As New MenuItem("&Copy Email Address", AddressOf copytexts), MenuItem3 As MenuItem, MenuItem4 As New MenuItem("&Save Email Address &As", AddressOf saveselectionasa)
        MenuItem3 = New MenuItem("&Mail to " + selectedemailaddress.ToString(), AddressOf mailtofunc)
        ContextMenu1.MenuItems.Add(MenuItem3)
        ContextMenu1.MenuItems.Add(MenuItem1)
        ContextMenu1.MenuItems.Add("-")
        ContextMenu1.MenuItems.Add(MenuItem4)
        ContextMenu1.Show(a, point)
    End Sub
    Private Sub mailtofunc()
        MyWebControl.Source = New Uri("mailto:" + selectedemailaddress.ToString())
    End Sub
    Private Function isvalidurl(ByVal url As String)
        ' Text with no http or https scheme is tested as an http address, so a bare host name
        ' counts as a URL. This also changes selectedurlcoontext, not just the local copy.
        If Not url.StartsWith("http://") And Not url.StartsWith("https://") Then
            selectedurlcoontext = "http://" + selectedurlcoontext
            url = "http://" + url
        End If
        Try
            Dim uriResult As New Uri(url)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    Private Sub MyWebControl_ShowContextMenu(ByVal sender As Object, ByVal e As Awesomium.Core.ContextMenuEventArgs) Handles MyWebControl.ShowContextMenu
        ' Marking the event handled means only the menus built below appear, not the control's own
        ' menu.
        e.Handled = True
        If e.Info.HasLinkURL And e.Info.MediaType = MediaType.Image Then
            'Its an image link
            targetlinkprocessor = (e.Info.LinkURL)
            mediasourceurl = e.Info.SourceURL.ToString
            getimageattributes(e.Info.MouseX, e.Info.MouseY)
            imagelinkstripshow(MyWebControl, New Point(e.Info.MouseX, e.Info.MouseY))
        ElseIf e.Info.HasLinkURL Then
            'Its a text link
            linkmenushow(MyWebControl, New Point(e.Info.MouseX, e.Info.MouseY))
            targetlinkprocessor = (e.Info.LinkURL)
        ElseIf e.Info.HasSelection Then
            'display text edit menu below screen
            If IsValidEmailFormat(e.Info.SelectionText) Then
                'Email link
                selectedemailaddress = e.Info.SelectionText.ToString()
                emaillinkmenushow(MyWebControl, New Point(e.Info.MouseX, e.Info.MouseY), e.Info.SelectionText)
            ElseIf isvalidurl(e.Info.SelectionText) Then
                'URL link
                selectedurlcoontext = e.Info.SelectionText
                textlinkmenushow(MyWebControl, New Point(e.Info.MouseX, e.Info.MouseY), e.Info.SelectionText)
            Else
                selectedtext = e.Info.SelectionText
                textmenushow(MyWebControl, New Point(e.Info.MouseX, e.Info.MouseY), e.Info.SelectionText)
            End If
        ElseIf e.Info.IsEditable Then
            editablemenushow(MyWebControl, New Point(e.Info.MouseX, e.Info.MouseY))
        ElseIf e.Info.MediaType = MediaType.Image Then
            mediasourceurl = (e.Info.SourceURL.ToString)
            imagestripshow(MyWebControl, New Point(e.Info.MouseX, e.Info.MouseY))
            getimageattributes(e.Info.MouseX, e.Info.MouseY)
        Else
            normalmenushow(MyWebControl, New Point(e.Info.MouseX, e.Info.MouseY))
        End If

    End Sub
    Private Sub lbSelect_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            ' A click on the list's empty area gives SelectedIndex -1, which keeps the wait loop
            ' running. Right and middle clicks never end it.
            Me.itemSelected = Me.lbSelect.SelectedIndex
        End If

    End Sub
    Private Sub MyWebControl_ShowPopupMenu(ByVal sender As Object, ByVal e As Awesomium.Core.PopupMenuEventArgs) Handles MyWebControl.ShowPopupMenu
        Dim count As Integer
        Dim rect As New Rectangle()


        ' Reset before the list is shown so that a choice left over from the last drop-down cannot
        ' end the wait loop below at once.
        itemSelected = -1

        ' Clear the data from the selection list.


        lbSelect.Items.Clear()

        count = CInt(e.Info.Count)

        ' Change the bounds of the selection list to match the element.

        rect.X = e.Info.Bounds.X
        ' The list opens just under the element. For example, bounds Y 100 and height 20 with 5
        ' items of height 18 give a list at Y 120 that is 90 high.
        rect.Y = e.Info.Bounds.Y + e.Info.Bounds.Height
        rect.Height = e.Info.ItemHeight * count
        rect.Width = e.Info.Bounds.Width

        lbSelect.Bounds = rect


        ' Add the data for the list in the popup.

        For i As Integer = 0 To count - 1
            lbSelect.Items.Add(e.Info(CUInt(i)).Label)
        Next i

        ' Make the selection list visible and active.
        lbSelect.Visible = True

        'Wait In our main loop for the user to select an
        '     item. When the user selects an item or clicks
        '     outside the list we will either get a valid
        '     selection or a -1 value meaning nothing was
        '     selected.

        Do
            ' DoEvents pumps the message queue so clicks can reach the list, which means other
            ' events, including another popup, can run before this handler returns.
            Application.DoEvents()
        Loop While itemSelected = -1

        'Make sure to hide the selection list before closing
        '     the popup menu. If the list is still visible and
        '     the popup menu is closing it will also close the
        '     list automatically but will not fire a -1
        '     selection event. If that happens the user will
        '     have to click again to Get the UI back.
        e.Info.Select(itemSelected)
        lbSelect.Visible = False
    End Sub
    Private Sub MyWebControl_TargetURLChanged(ByVal sender As Object, ByVal e As Awesomium.Core.UrlEventArgs) Handles MyWebControl.TargetURLChanged
        If MyWebControl.HasTargetURL Then
            Try
                ' IsFile and IsUnc are reached only for relative URIs. They throw for those, and
                ' the catch then leaves the label as it was.
                If e.Url.IsAbsoluteUri Then
                    targeturlandprocessingshower.Text = "Link: " + e.Url.ToString + " "
                    targeturlandprocessingshower.Show()
                ElseIf e.Url.IsFile Then
                    targeturlandprocessingshower.Text = "File: " + e.Url.ToString + " "
                    targeturlandprocessingshower.Show()
                ElseIf e.Url.IsUnc Then
                    targeturlandprocessingshower.Text = "UNC: " + e.Url.ToString + " "
                    targeturlandprocessingshower.Show()
                End If
            Catch ex As Exception
            End Try
        Else
            ' The label shows only while the pointer is over a link.
            targeturlandprocessingshower.Hide()
        End If
    End Sub

End Class
End Namespace
