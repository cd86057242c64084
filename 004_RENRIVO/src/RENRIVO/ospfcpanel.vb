Namespace RENRIVO
''' <summary>
''' Safety panel: tab 0 the OSPFC Safe Site switch (My.Settings.ospfcssstatus), tab 1 the parental
''' control (parentalcontrolstatus, parentalcontrollevel "L", "M" or "S", and the bypass password
''' parntalcontrolbyepasspass, kept encrypted as siteblocker and byepasspc read it).
''' </summary>
Public Class ospfcpanel
    ''' <summary>
    ''' Passed through dec.gkey to produce the key of the stored parental password; the same key
    ''' as siteblocker's.
    ''' </summary>
    Friend Const paskey As String = "Lu6U0Q3dFvdcg7sSrPWb6qwcJq2b4GNeDMIn0hGGQHPmwtx7uU+RC4rtILot+eNipBvXQltgG2N0YyR2jL23Uw==                                       crvLWwMykijGZNaPTtEsogS98Wh+bpfY164LAZBKB+0=                                                                                   04QRLn2rtgnLYDJdAEQbU3cZZj8FRYL3D7rOsM+GhjD6L1tpTr1C0KEpGWs4PoJCvBZI93owZGxRGg2ZPBy5h3DX5n1oMrILpMwxz0fpKSq0XkIjT3NFUd9roRZxtrQMMj+3HdCz36cTuVmv9q3F2cMPKKU6G/39eRP87wzAZbQgdpCUNPd1C0pW6MisYxHrpDiq53+vkBfL/KLeuTpHrecBZT/dV9BxkdH9QDLuK9cinSvqyphyqU1NFO+aGKH9J28qHg/Xp2nVZnjjBk/1Xe+pRDs+EaIT92OywKODdYheXzj/+elbsNEFVGTjTRp61yaLKERS2+24tAXMBxLzNX8Q=="
    Dim dec As New DORRODEX_ENCY_SYSTEM.Crypto

    ''' <summary>
    ''' As in siteblocker, a stored password is asked for first; a wrong, empty or cancelled entry
    ''' closes the panel (once Show has returned).
    ''' </summary>
    Private Sub ospfcpanel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If My.Settings.parntalcontrolbyepasspass <> "" Then
            Dim d As New Dialog3
            If d.ShowDialog = Windows.Forms.DialogResult.OK AndAlso d.TextBoxX1.Text = dec.DecryptStringFromBase64String(My.Settings.parntalcontrolbyepasspass, "YRCG", dec.gkey(paskey)) Then
            Else
                If d.DialogResult = Windows.Forms.DialogResult.OK Then
                    MsgBox("The password is incorrect!", MsgBoxStyle.Critical)
                End If
                Me.BeginInvoke(New MethodInvoker(AddressOf Me.Close))
                Exit Sub
            End If
        End If
        CheckBox1.Checked = My.Settings.ospfcssstatus
        CheckBox2.Checked = My.Settings.parentalcontrolstatus
        If My.Settings.parentalcontrollevel = "L" Then
            RadioButton1.Checked = True
        ElseIf My.Settings.parentalcontrollevel = "M" Then
            RadioButton2.Checked = True
        Else
            RadioButton3.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Saves both tabs. An empty password box keeps the stored password.
    ''' </summary>
    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        My.Settings.ospfcssstatus = CheckBox1.Checked
        My.Settings.parentalcontrolstatus = CheckBox2.Checked
        If RadioButton1.Checked Then
            My.Settings.parentalcontrollevel = "L"
        ElseIf RadioButton2.Checked Then
            My.Settings.parentalcontrollevel = "M"
        Else
            My.Settings.parentalcontrollevel = "S"
        End If
        If TextBoxX1.Text <> "" Then
            My.Settings.parntalcontrolbyepasspass = dec.EncryptStringToBase64String(TextBoxX1.Text, dec.gkey(paskey))
        End If
        My.Settings.Save()
        Me.Close()
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        Me.Close()
    End Sub
End Class
End Namespace
