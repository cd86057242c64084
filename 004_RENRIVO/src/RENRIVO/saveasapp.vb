' Saves a wizard's settings as a Windows shortcut (.lnk) that relaunches this executable with the
' entered URL, and can then pin that shortcut to the taskbar. Clicking save locks the form's
' controls and starts Timer1, which advances ProgressBar1 by 5 per tick. When the bar reads
' exactly 55, the tick builds the shortcut with CreateShortCut and, on Windows 7 or 8 with
' CheckBox1 ticked, pins it with PinUnpinTaskBar. It then jumps the bar to 100 so that the same
' tick closes the form.
Imports Microsoft.Win32
Imports System.IO
Imports System.ComponentModel
Imports Microsoft.VisualBasic
Imports System.Runtime.InteropServices

Namespace RENRIVO
''' <summary>
''' Class that will Save an Application with the parameters and attributes set by the end-user in the Save App Wizard
''' </summary>
''' <remarks></remarks>
Public Class saveasapp    
    ''' <summary>
    ''' Icon used for the shortcut unless the user picks another one; Timer1_Tick replaces it with
    ''' iconpath.Text.
    ''' </summary>
    Dim iconurls As String = Application.ExecutablePath
    ''' <summary>
    ''' Runs the shell's own context-menu verb on the file rather than calling a pinning API, so
    ''' nothing happens when no matching verb is offered for that item.
    ''' </summary>
    Private Shared Sub PinUnpinTaskBar(ByVal filePath As String, ByVal pin As Boolean)
        Try
            ' create the shell application object
            Dim oShellApplication As Shell32.Shell = New Shell32.ShellClass


            Dim directoryName As String = Path.GetDirectoryName(filePath)
            Dim fileName As String = Path.GetFileName(filePath)

            Dim oShellFolder As Shell32.Folder = oShellApplication.NameSpace(directoryName)
            Dim oShellFileItem As Shell32.FolderItem = oShellFolder.ParseName(fileName)

            Dim oShellFileItemVerbs As Shell32.FolderItemVerbs = oShellFileItem.Verbs
            Dim oShellFileItemVerbsCount As Integer = oShellFileItemVerbs.Count()

            For verbCounter As Integer = 0 To oShellFileItemVerbsCount - 1
                Dim oShellLinkVerb As Shell32.FolderItemVerb = oShellFileItemVerbs.Item(verbCounter)
                ' Removes the "&" accelerator markers and lowercases the name, so "Pin to
                ' Tas&kbar" compares equal to "pin to taskbar".
                Dim verbName As String = oShellLinkVerb.Name.Replace("&", String.Empty).ToLower()
                ' AndAlso binds tighter than OrElse, so this reads as (pin and the pin verb) or
                ' (not pin and the unpin verb).
                If pin AndAlso verbName.Equals("pin to taskbar") OrElse Not pin AndAlso verbName.Equals("unpin from taskbar") Then
                    oShellLinkVerb.DoIt()
                End If
            Next

            oShellApplication = Nothing
        Catch ex As Exception
            ' Any shell failure, such as a missing folder that leaves oShellFolder as Nothing, is
            ' reported to the user and not rethrown.
            MsgBox(ex.Message, vbCritical + MsgBoxStyle.OkOnly)
        End Try
    End Sub
    ''' <summary>
    ''' Returns False when the user declines to create the folder or when any step throws. The .lnk
    ''' path built here must match the one Timer1_Tick passes to PinUnpinTaskBar.
    ''' </summary>
    Private Function CreateShortCut(ByVal url As String, ByVal shortcutName As String, ByVal creationDir As String, ByVal targetFullpath As String, ByVal workingDir As String, ByVal iconFile As String, ByVal iconNumber As Integer) As Boolean
        Try
            If Directory.Exists(creationDir) = False Then
                If MsgBox(creationDir & " does not exist. Do you wish to create it?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = DialogResult.Yes Then
                    Directory.CreateDirectory(creationDir)
                Else
                    Return False
                End If
            End If

            ' Late-bound Windows Script Host object; its shortcut is treated through the
            ' IWshShortcut interface.
            Dim shell As Object = CreateObject("WScript.Shell")
            Dim shortcut As IWshRuntimeLibrary.IWshShortcut
            shortcut = shell.CreateShortcut(creationDir & "\" & shortcutName & ".lnk")

            shortcut.TargetPath = targetFullpath
            shortcut.WindowStyle = 1
            shortcut.Arguments = "RENRIVO<APPVERSION_RC1><BROWSERAPP><ENGINE_R9>&var=" & url
            shortcut.Description = shortcutName
            shortcut.WindowStyle = 2
            shortcut.WorkingDirectory = workingDir

            ' A nonzero index uses the "file, index" form to select one icon inside a multi-icon
            ' file.
            If iconNumber = 0 Then
                shortcut.IconLocation = iconFile
            Else
                shortcut.IconLocation = iconFile & ", " & iconNumber
            End If
            shortcut.Save()
            Return True
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical + vbOKOnly)
            Return False
        End Try
    End Function    
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close() 'Closes the Window
    End Sub
    Dim resx As New DORRODEX_WEBLINK_BASE_DLL.Resourcemanager
    Private Sub saveasapp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PictureBox1.Image = resx.returnapplogo
        save.Focus()
    End Sub
    ''' <summary>
    ''' Disables every input so that the settings cannot change while the timer-driven save runs.
    ''' </summary>
    Private Sub dowork()
        Button1.Enabled = False
        Button2.Enabled = False
        save.Enabled = False
        Button3.Enabled = False
        CheckBox1.Enabled = False
        ProgressBar1.Show()
    End Sub
    Private Sub save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles save.Click
        dowork()
        Timer1.Enabled = True
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Openfile As New OpenFileDialog
        ' Starts browsing in the Store\media\icons folder under the startup path, and the filter
        ' shows only .ico files.
        Openfile.InitialDirectory = Application.StartupPath & "\Store\media\icons\"
        Openfile.Title = "Select an Icon"
        Openfile.Filter = "Windows Icon Files |*.ico"
        If Openfile.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        Else
            iconpath.Text = Openfile.FileName
        End If
    End Sub

    ''' <summary>
    ''' Has no declared return type, so it returns Object. The test is only a substring match on the
    ''' OS name.
    ''' </summary>
    Friend Function isplatformsupported()
        If My.Computer.Info.OSFullName.Contains("Windows 7") = True Then
            Return True
        ElseIf My.Computer.Info.OSFullName.Contains("Windows 8") = True Then
            Return True
        Else
            Return False
        End If
    End Function
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim saveFile As New FolderBrowserDialog
        If saveFile.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        Else
            savepath.Text = saveFile.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' If the bar starts at 0, the eleventh tick reaches 55 and does the save. Setting the value to
    ''' 100 there makes the check below close the form on that same tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If ProgressBar1.Value = 55 Then
            Dim message As String = "The Application has been succesfully saved!"
            ' "Default" keeps iconurls as the executable path, so the shortcut shows the
            ' application's own icon.
            If iconpath.Text = "Default" Then
            Else
                iconurls = iconpath.Text
            End If


            CreateShortCut(url.Text, appname.Text, savepath.Text, Application.ExecutablePath, Application.StartupPath, iconurls, 0)
            ProgressBar1.Value = 100
            Timer1.Enabled = False
            If isplatformsupported() = True Then
                If CheckBox1.CheckState = CheckState.Checked = True Then
                    ' Rebuilds the same savepath\appname.lnk path that CreateShortCut wrote.
                    Call PinUnpinTaskBar(savepath.Text & "\" & appname.Text & ".lnk", True)
                    message = "The Application has been succesfully saved & pinned to the taskbar!"
                End If
            End If
            MsgBox(message, MsgBoxStyle.Information)
        End If

        If ProgressBar1.Value = 100 Then
            Me.Close()
        Else
            ProgressBar1.Value += 5
        End If
    End Sub
End Class
End Namespace
