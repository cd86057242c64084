Imports DORRODEX_ENCY_SYSTEM
Imports System.IO
Namespace RENRIVO
Public Class backupmanageropener

#Region "Variables"
    Dim resx As DORRODEX_WEBLINK_BASE_DLL.Resourcemanager = New DORRODEX_WEBLINK_BASE_DLL.Resourcemanager
    ' The same key backupmanagersaver encrypts every line with.
    Dim paskey As String = "<BACKUP_ENCRYPTION_PASSKEY>"
    Private _crypto As DORRODEX_ENCY_SYSTEM.Crypto
    ' The user's passkey for a protected backup: asked by checkbackup, or set by the caller.
    Protected Friend passkey As String
#End Region

    Private Sub backupmanageropener_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Application.OpenForms.OfType(Of Form)().Contains(form1) Then
            If backupmanager.windowsstate = 0 Then
                form1.WindowState = FormWindowState.Normal
            ElseIf backupmanager.windowsstate = 1 Then
                form1.WindowState = FormWindowState.Minimized
            Else
                form1.WindowState = FormWindowState.Maximized
            End If
        End If
    End Sub

    Private Sub backupmanageropener_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        PictureBox1.Image = resx.returnapplogo
    End Sub

    ''' <summary>
    ''' Decrypts a backup file line by line. Lines 0-4 are the header the saver writes: date,
    ''' time, OS, the user's passkey (or "Nouserpass") and the version.
    ''' </summary>
    Private Function readbackup(ByVal path As String) As List(Of String)
        Dim lines As New List(Of String)
        _crypto = New DORRODEX_ENCY_SYSTEM.Crypto
        For Each line As String In File.ReadAllLines(path)
            If line.Length > 0 Then lines.Add(_crypto.DecryptStringFromBase64String(line, "YRCG", _crypto.gkey(paskey)))
        Next
        If lines.Count < 5 Then Throw New InvalidDataException("The selected file is not a valid DORRODEX backup file!")
        Return lines
    End Function

    ''' <summary>The items of each &lt;Section&gt;...&lt;/Section&gt; after the header, by section name.</summary>
    Private Function readsections(ByVal lines As List(Of String)) As Dictionary(Of String, List(Of String))
        Dim sections As New Dictionary(Of String, List(Of String))
        Dim current As String = Nothing
        For i As Integer = 5 To lines.Count - 1
            Dim line As String = lines(i)
            If current Is Nothing Then
                If line.StartsWith("<") AndAlso line.EndsWith(">") Then
                    current = line.Substring(1, line.Length - 2)
                    sections(current) = New List(Of String)
                End If
            ElseIf line = "</" & current & ">" Then
                current = Nothing
            Else
                sections(current).Add(line)
            End If
        Next
        Return sections
    End Function

    Protected Friend Sub checkbackup()
        Button2.Enabled = False
        Try
            Dim lines As List(Of String) = readbackup(TextBox1.Text)
            If lines(3) <> "Nouserpass" Then
                passkey = InputBox("This backup is protected by a passkey." & vbCrLf & vbCrLf & "Please enter the passkey given at the time of backup:", "Backup Security Pass:")
                If passkey <> lines(3) Then
                    MsgBox("The passkey you entered is incorrect, Cannot continue restoration!", MsgBoxStyle.Critical)
                    Exit Sub
                End If
            End If
            Dim sections As Dictionary(Of String, List(Of String)) = readsections(lines)
            CheckBox1.Enabled = sections.ContainsKey("Bookmarks")
            CheckBox2.Enabled = sections.ContainsKey("History")
            CheckBox3.Enabled = sections.ContainsKey("Homepage")
            ' The saver writes no section for form information.
            CheckBox4.Enabled = False
            CheckBox1.Checked = CheckBox1.Enabled
            CheckBox2.Checked = CheckBox2.Enabled
            CheckBox3.Checked = CheckBox3.Enabled
            CheckBox4.Checked = False
            LabelX5.Text = "Backup made on " & lines(0) & " at " & lines(1) & vbCrLf & "Operating System: " & lines(2) & vbCrLf & "Version: " & lines(4)
            Button2.Enabled = True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the sections chosen by CheckBox1-3 back into My.Settings and saves them. Returns
    ''' False (after a message) when the file can't be read or the passkey doesn't match.
    ''' </summary>
    Protected Friend Function restore(ByVal path As String) As Boolean
        Try
            Dim lines As List(Of String) = readbackup(path)
            If lines(3) <> "Nouserpass" AndAlso lines(3) <> passkey Then
                Throw New UnauthorizedAccessException("The passkey is incorrect, Cannot continue restoration!")
            End If
            Dim sections As Dictionary(Of String, List(Of String)) = readsections(lines)
            If CheckBox1.CheckState = CheckState.Checked AndAlso sections.ContainsKey("Bookmarks") Then
                For Each item As String In sections("Bookmarks")
                    If Not My.Settings.bkmcollection.Contains(item) Then My.Settings.bkmcollection.Add(item)
                Next
            End If
            If CheckBox2.CheckState = CheckState.Checked AndAlso sections.ContainsKey("History") Then
                For Each item As String In sections("History")
                    If Not My.Settings.historycollection.Contains(item) Then My.Settings.historycollection.Add(item)
                Next
            End If
            If CheckBox3.CheckState = CheckState.Checked Then
                If sections.ContainsKey("Searchengineurl") AndAlso sections("Searchengineurl").Count > 0 Then
                    Dim url As String = sections("Searchengineurl")(0)
                    My.Settings.currentsearchstring = url
                    Dim i As Integer = My.Settings.searchenginestringcollection.IndexOf(url)
                    If i >= 0 AndAlso i < My.Settings.searchprovidordb.Count Then My.Settings.currentsearchengine = My.Settings.searchprovidordb.Item(i)
                End If
                If sections.ContainsKey("Popupblocker") AndAlso sections("Popupblocker").Count > 0 Then My.Settings.popupblocker = CBool(sections("Popupblocker")(0))
                If sections.ContainsKey("Homepage") AndAlso sections("Homepage").Count > 0 Then My.Settings.homepage = sections("Homepage")(0)
                If sections.ContainsKey("Useragent") AndAlso sections("Useragent").Count > 0 Then My.Settings.newua = sections("Useragent")(0)
            End If
            My.Settings.Save()
            Return True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Return False
        End Try
    End Function

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim op As New OpenFileDialog
        op.Title = "Open Backup"
        op.Filter = "DORRODEX Backup File(*.yrcbck)|*.yrcbck"
        If op.ShowDialog = DialogResult.Cancel Then Exit Sub
        TextBox1.Text = op.FileName
        checkbackup()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        If CheckBox1.CheckState = CheckState.Unchecked And CheckBox2.CheckState = CheckState.Unchecked And CheckBox3.CheckState = CheckState.Unchecked And CheckBox4.CheckState = CheckState.Unchecked Then
            MsgBox("Please select one or more information to restore!", MsgBoxStyle.Critical)
        ElseIf restore(TextBox1.Text) Then
            MsgBox("Restoration process successfully completed!" & vbCrLf & "Backup restored from File:" & vbCrLf & TextBox1.Text, MsgBoxStyle.Information)
            Me.Close()
        End If
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

End Class
End Namespace
