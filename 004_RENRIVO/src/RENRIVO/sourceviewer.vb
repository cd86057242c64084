' Shows source text in the sourcev editor, which stays read-only until the user confirms edit
' mode, and offers Save As, copy, find, replace and an on-screen keyboard from the menu. The
' startedit and reqsave flags link the methods: the edit command sets both, a completed Save As
' clears reqsave, and FormClosing asks to save only while both are still true. On load, the menu
' caption is set from the editor's highlighting language.
Namespace RENRIVO
Public Class sourceviewer
    Dim start As Integer = 0
    Dim startedit As Boolean = False
    ''' <summary>
    ''' Set to True when edit mode is confirmed, not when text actually changes, so closing after
    ''' entering edit mode prompts even if nothing was typed.
    ''' </summary>
    Dim reqsave As Boolean = False
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' Selects tab index 4 before the modal ShowDialog, so the settings dialog opens on that
        ' tab.
        appsettings.SuperTabControl1.SelectedTabIndex = 4
        appsettings.ShowDialog()
    End Sub

    Private Sub OnlineHelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim popup As New popup
        ' The popup takes the WebSession of stp.MyWebControl before its Source is assigned.
        popup.popupcontrol.WebSession = stp.MyWebControl.WebSession
        popup.popupcontrol.Source = New System.Uri("http://help.example/?ref=viewsourcebar")
        popup.WindowState = FormWindowState.Maximized
        popup.Show()

    End Sub

    
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    
    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click
        Dim dlg As New SaveFileDialog
        dlg.Filter = "HTML File |*.html|PHP File|*.php|CSS Style Sheet|*.css|Java Script File|*.js"
        Try
            ' Cancelling returns before reqsave is cleared, so a later close still prompts to
            ' save.
            If dlg.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            Else
                ' The False argument overwrites any existing file instead of appending to it.
                My.Computer.FileSystem.WriteAllText(dlg.FileName, sourcev.Text, False)
            End If
            ' Reached only after a successful write, because a failed write jumps to the Catch
            ' with reqsave still True.
            reqsave = False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        sourcev.Copy()
    End Sub
    Dim indexOfSearchText As Integer = 0
    Private Sub RichTextBoxEx1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        start = 0
        indexOfSearchText = 0
    End Sub


    Private Sub FindToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindToolStripMenuItem.Click
        sourcev.ShowFindDialog()
    End Sub

    Private Sub sourceviewer_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Both flags are needed, so a form that never entered edit mode closes without asking, as
        ' does one saved through Save As.
        If startedit = True And reqsave = True Then
            Dim mb As Integer
            mb = MessageBox.Show("You have made changes to the code, do you want to save it?", "DORRODEX Weblink", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning)
            If mb = Windows.Forms.DialogResult.Yes Then
                Dim dlg As New SaveFileDialog
                dlg.Filter = "HTML File |*.html|PHP File|*.php|CSS Style Sheet|*.css|Java Script File|*.js"
                Try
                    ' Cancelling the file dialog leaves e.Cancel False, so the form still closes
                    ' without saving; the same happens when the write fails.
                    If dlg.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        Exit Sub
                    Else
                        My.Computer.FileSystem.WriteAllText(dlg.FileName, sourcev.Text, False)
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                End Try
            ElseIf mb = Windows.Forms.DialogResult.Cancel Then
                ' Only Cancel keeps the form open. No falls through, and the form closes with the
                ' edits discarded.
                e.Cancel = True
            End If

        End If
    End Sub

    Private Sub sourceviewer_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The caption follows the editor's highlighting language, and any language not tested
        ' here, HTML included, gets the HTML/CSS caption.
        If sourcev.Language = FastColoredTextBoxNS.Language.JS Then
            ThemeTextVersionToolStripMenuItem.Text = "Java Script Viewer"
        ElseIf sourcev.Language = FastColoredTextBoxNS.Language.CSharp Then
            ThemeTextVersionToolStripMenuItem.Text = "C# Source Code Viewer"
        ElseIf sourcev.Language = FastColoredTextBoxNS.Language.VB Then
            ThemeTextVersionToolStripMenuItem.Text = "Visual Basic Source Code Viewer"
        ElseIf sourcev.Language = FastColoredTextBoxNS.Language.PHP Then
            ThemeTextVersionToolStripMenuItem.Text = "PHP Source Code Viewer"
        ElseIf sourcev.Language = FastColoredTextBoxNS.Language.SQL Then
            ThemeTextVersionToolStripMenuItem.Text = "SQL Page Viewer"
        Else
            ThemeTextVersionToolStripMenuItem.Text = "HTML/CSS Source Code Viewer"
        End If

    End Sub

    Private Sub EditCodeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditCodeToolStripMenuItem.Click
        If MessageBox.Show("Are you sure you want to edit this code?" & vbNewLine & "Please Note: After editing you have to save the code to see the changes!", "DORRODEX Weblink", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
            ' ReadOnly is lifted only on Yes, and both flags are set together so FormClosing later
            ' treats the text as unsaved.
            sourcev.ReadOnly = False : startedit = True : reqsave = True
        End If
    End Sub

    Private Sub ReplaceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReplaceToolStripMenuItem.Click
        sourcev.ShowReplaceDialog()

    End Sub

    Private Sub EnableTouchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnableTouchToolStripMenuItem.Click
        ' Opens a floating touch keyboard that targets the sourcev editor.
        TouchKeyboard1.ShowKeyboard(sourcev, DevComponents.DotNetBar.Keyboard.TouchKeyboardStyle.Floating)
    End Sub
End Class
End Namespace
