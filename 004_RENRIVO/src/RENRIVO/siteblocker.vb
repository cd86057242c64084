' Lets a user view, add and remove the entries of the blockedsites setting, which holds the
' addresses to block. On load the form first asks for the parental-control password if one is
' stored, then fills the list box from the setting through dowork. Every edit handler calls dowork
' again afterwards, so the list and the count label follow the setting. New entries come either
' from a typed address or from the page open in form1's selected tab.
Namespace RENRIVO
Public Class siteblocker
    ''' <summary>
    ''' Key material passed to dec.gkey to derive the key that decrypts the stored bypass password
    ''' in authentify.
    ''' </summary>
    Dim paskey As String = "Lu6U0Q3dFvdcg7sSrPWb6qwcJq2b4GNeDMIn0hGGQHPmwtx7uU+RC4rtILot+eNipBvXQltgG2N0YyR2jL23Uw==                                       crvLWwMykijGZNaPTtEsogS98Wh+bpfY164LAZBKB+0=                                                                                   04QRLn2rtgnLYDJdAEQbU3cZZj8FRYL3D7rOsM+GhjD6L1tpTr1C0KEpGWs4PoJCvBZI93owZGxRGg2ZPBy5h3DX5n1oMrILpMwxz0fpKSq0XkIjT3NFUd9roRZxtrQMMj+3HdCz36cTuVmv9q3F2cMPKKU6G/39eRP87wzAZbQgdpCUNPd1C0pW6MisYxHrpDiq53+vkBfL/KLeuTpHrecBZT/dV9BxkdH9QDLuK9cinSvqyphyqU1NFO+aGKH9J28qHg/Xp2nVZnjjBk/1Xe+pRDs+EaIT92OywKODdYheXzj/+elbsNEFVGTjTRp61yaLKERS2+24tAXMBxLzNX8Q=="
    Dim dec As New DORRODEX_ENCY_SYSTEM.Crypto
    ''' <summary>
    ''' authentify runs before dowork, so the password check comes before the list is shown.
    ''' </summary>
    Private Sub siteblocker_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        authentify()
        dowork()

    End Sub
    ''' <summary>
    ''' Rebuilds the list box from scratch on each call, so calling it after any change leaves no
    ''' stale or doubled rows; the label shows the setting's count, e.g. three stored sites give
    ''' "Number of Sites blocked: 3".
    ''' </summary>
    Private Sub dowork()
        ListBox1.Items.Clear()
        For Each x As String In My.Settings.blockedsites
            ListBox1.Items.Add(x)

        Next
        LabelX1.Text = "Number of Sites blocked: " + My.Settings.blockedsites.Count.ToString
    End Sub
    Private Sub authentify()
        ' An empty stored password means no check is made at all.
        If My.Settings.parntalcontrolbyepasspass <> "" Then
            Dim f As Integer
            ' Every branch sets f to 1 and leaves the loop, so the dialog appears once per load.
            While f <> 1
                Dim d As New Dialog3
                If d.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' The stored value is decrypted and compared with the typed text exactly, case
                    ' included.
                    If d.TextBoxX1.Text = dec.DecryptStringFromBase64String(My.Settings.parntalcontrolbyepasspass, "YRCG", dec.gkey(paskey)) Then
                        f = 1
                        Exit While
                    ElseIf d.TextBoxX1.Text = "" Then
                        MsgBox("The password is incorrect!", MsgBoxStyle.Critical)
                        Me.Close()

                        f = 1
                        Exit While
                    Else
                        MsgBox("The password is incorrect!", MsgBoxStyle.Critical)
                        Me.Close()

                        f = 1
                        Exit While
                    End If

                Else
                    ' Cancelling the dialog closes the form without a message.
                    Me.Close()
                    f = 1
                    Exit While
                End If
            End While
        End If

    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        Dim url As String = InputBox("Please provide a new website url to block:", "Website Blocker", "http://", -1, -1)
        If url = String.Empty Then
            MsgBox("Please input a valid URL.", MsgBoxStyle.Critical)
        Else
            If url <> "http://" Then
                My.Settings.blockedsites.Add(url)
                My.Settings.Save()
                dowork()

            Else
                MsgBox("Please input a valid URL.", MsgBoxStyle.Critical)
            End If

        End If

    End Sub

    Private Sub ButtonItem3_Click(sender As Object, e As EventArgs) Handles ButtonItem3.Click
        ' Same steps as ButtonX2_Click, reached from a menu item.
        Dim url As String = InputBox("Please provide a new website url to block:", "Website Blocker", "http://", -1, -1)
        If url = String.Empty Then
            MsgBox("Please input a valid URL.", MsgBoxStyle.Critical)
        Else
            If url <> "http://" Then
                My.Settings.blockedsites.Add(url)
                My.Settings.Save()
                dowork()

            Else
                MsgBox("Please input a valid URL.", MsgBoxStyle.Critical)
            End If

        End If
    End Sub

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        ' Removes the stored entry equal to the selected list item, then refreshes the list.
        My.Settings.blockedsites.Remove(ListBox1.SelectedItem)
        MsgBox("Site has been removed from blocked sites!", MsgBoxStyle.Information)
        dowork()

    End Sub

    Private Sub ButtonItem4_Click(sender As Object, e As EventArgs) Handles ButtonItem4.Click
        ' When a control in form1's selected tab is a userinterface, the children of the tab's
        ' first control are searched, and each web control's source address is added as a blocked
        ' site.
        For Each UCX As Object In form1.SuperTabControl1.SelectedTab.AttachedControl.Controls
            If TypeOf (UCX) Is userinterface Then
                For Each newobj As Object In form1.SuperTabControl1.SelectedTab.AttachedControl.Controls(0).Controls
                    If TypeOf (newobj) Is Awesomium.Windows.Forms.WebControl Then
                        My.Settings.blockedsites.Add(newobj.source.ToString)
                        dowork()


                    End If
                Next
            End If
        Next
    End Sub

    Private Sub ButtonItem1_Click(sender As Object, e As EventArgs) Handles ButtonItem1.Click
        My.Settings.blockedsites.Remove(ListBox1.SelectedItem)
        MsgBox("Site has been removed from blocked sites!", MsgBoxStyle.Information)
        dowork()

    End Sub

    Private Sub ButtonItem2_Click(sender As Object, e As EventArgs) Handles ButtonItem2.Click
        ' Empties the whole list at once, without asking for confirmation.
        My.Settings.blockedsites.Clear()
        MsgBox("All sites has been removed from blocked sites!", MsgBoxStyle.Information)
        dowork()

    End Sub
End Class
End Namespace
