' Backs a privacy settings dialog. On load, its switches and text box are filled from My.Settings.
' Some changes go straight into My.Settings, while others wait for a button. SwitchButton4 enables
' or disables the user-agent controls, and CheckBox1 among them in turn enables Button1, so a new
' agent can only be applied once both are on. Button2 persists settings and closes with OK, and
' Button3 closes with Cancel. The link labels either open help pages in a popup sharing the stp
' form's web session or show explanatory message boxes.
Imports DevComponents.DotNetBar.Controls
Namespace DALVILIN
Public Class privacyprotect

    ''' <summary>
    ''' Button1 follows the check box exactly, and the box is usable only while SwitchButton4 has
    ''' the user-agent controls enabled, so it acts as a confirmation step before applying a new
    ''' agent.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.CheckState = CheckState.Checked Then
            Button1.Enabled = True
        Else
            Button1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Save writes every pending setting, including the SwitchButton1 value stored the moment it
    ''' was toggled; Button3 does not reset that in-memory value.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        My.Settings.Save()
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


    ''' <summary>
    ''' Written on every change, including when Load sets the switch from the saved value, which
    ''' just writes the same value back.
    ''' </summary>
    Private Sub SwitchButton1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwitchButton1.ValueChanged
        My.Settings.ospfcpassstatus = SwitchButton1.Value
    End Sub

    Private Sub SwitchButton2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwitchButton2.ValueChanged

    End Sub

    Private Sub SwitchButton3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwitchButton3.ValueChanged

    End Sub

    ''' <summary>
    ''' These two helpers toggle the same five controls together, so a control added to one belongs
    ''' in the other too.
    ''' </summary>
    Private Sub enableuseragentchange()
        TextBox1.Enabled = True
        TextBox2.Enabled = True
        CheckBox1.Enabled = True
        LinkLabel1.Enabled = True
        LinkLabel2.Enabled = True
    End Sub
    Private Sub disableuseragentchange()
        TextBox1.Enabled = False
        TextBox2.Enabled = False
        CheckBox1.Enabled = False
        LinkLabel1.Enabled = False
        LinkLabel2.Enabled = False

    End Sub

    Private Sub SwitchButton4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwitchButton4.ValueChanged
        If SwitchButton4.Value = True Then
            enableuseragentchange()
        Else
            disableuseragentchange()
        End If
    End Sub

    ''' <summary>
    ''' The user-agent controls are first set from the switch's current value, and only then is the
    ''' switch set from the saved useragentchange flag.
    ''' </summary>
    Private Sub privacyprotect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' TextBox1 shows the current agent, while Button1_Click reads the replacement from
        ' TextBox2.
        TextBox1.Text = My.Settings.useragent

        If SwitchButton4.Value = True Then
            enableuseragentchange()
        Else
            disableuseragentchange()
        End If
        If My.Settings.useragentchange = True Then
            SwitchButton4.Value = True
        Else
            SwitchButton4.Value = False
        End If

        If My.Settings.ospfcpassstatus = True Then
            SwitchButton1.Value = True
        Else
            SwitchButton1.Value = False
        End If
    End Sub

    ''' <summary>
    ''' Stores TextBox2's text as the agent without calling My.Settings.Save, launches reweb.exe
    ''' from the startup folder with a fixed argument, then exits. Any exception, such as a missing
    ''' executable, is shown as a critical message and the form stays open; if it comes from
    ''' Process.Start, the agent setting has already been changed in memory.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            My.Settings.useragent = TextBox2.Text
            MsgBox("User agent has been succesfully changed!", MsgBoxStyle.Information)
            System.Diagnostics.Process.Start(Application.StartupPath & "\" & "reweb.exe", "DORRODEX-APP-DIAG-SERVICESETTINGS-CHANGE")
            Application.Exit()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Each click builds a new popup, and giving it stp's WebSession means the help page shares
        ' that session's state.
        Dim popup As New popup
        popup.popupcontrol.WebSession = My.Forms.stp.MyWebControl.WebSession
        popup.popupcontrol.Source = New Uri("http://weblink.example/features/useragents.html")
        popup.Show()

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim popup As New popup
        popup.popupcontrol.WebSession = My.Forms.stp.MyWebControl.WebSession
        popup.popupcontrol.Source = New Uri("http://weblink.example/legal/useragentchange.html")
        popup.Show()

    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        MsgBox("OSPFC Safe Surfing doesn't work with Release Candidates, Please upgrade to Version 1.0 or above for the same.")
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        MsgBox("This fearure is not available for Release Candidate Versions" & vbCrLf & "Please upgrade to Final Versions for the same.", MsgBoxStyle.Information)
    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        MsgBox("It enables Weblink to ignore SSL certificate errors, But Weblink still takes care of your security!", MsgBoxStyle.Information)

    End Sub

    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        MsgBox("A User Agent is a term which a webbrowser returns to the webpage as an identity. Changing User Agents may result in change of Browser Identity.", MsgBoxStyle.Information)
    End Sub
End Class
End Namespace
