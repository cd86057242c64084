' Stand-in written for this project: a small working replacement for the FastColoredTextBox code
' editor control (FastColoredTextBoxNS), built on RichTextBox. It keeps the members the browser's
' source viewer uses: Language (no colouring is done), ReadOnly, Copy and real find and replace
' dialogs. The designer's look-only properties are kept as plain properties.
Imports System.Drawing
Imports System.Windows.Forms

Namespace FastColoredTextBoxNS

    Public Enum Language
        Custom
        CSharp
        VB
        HTML
        SQL
        PHP
        JS
    End Enum

    Public Class FastColoredTextBox
        Inherits RichTextBox

        Private finder As FindReplaceForm

        Public Sub New()
            WordWrap = False
            AcceptsTab = True
            DetectUrls = False
            Font = New Font(FontFamily.GenericMonospace, 9.75F)
        End Sub

        ''' <summary>The language of the text shown.</summary>
        Public Property Language As Language = Language.Custom

        Public Property Paddings As Padding
        Public Property BackBrush As Brush
        Public Property DisabledColor As Color
        ''' <summary>The colour of the selection band (not the colour of selected text).</summary>
        Public Shadows Property SelectionColor As Color

        ''' <summary>Kept for the designer: the text box scrolls by itself.</summary>
        Public Property AutoScrollMinSize As Size

        Public Sub ShowFindDialog()
            ShowFinder(False)
        End Sub

        Public Sub ShowReplaceDialog()
            ShowFinder(True)
        End Sub

        Private Sub ShowFinder(replace As Boolean)
            If finder Is Nothing OrElse finder.IsDisposed Then finder = New FindReplaceForm(Me)
            finder.SetMode(replace)
            If SelectionLength > 0 AndAlso Not SelectedText.Contains(vbLf) Then finder.FindText = SelectedText
            If finder.Visible Then
                finder.Activate()
            Else
                finder.Show(FindForm())
            End If
        End Sub

        ''' <summary>Selects the next match after the selection, wrapping round; False when there is none.</summary>
        Friend Function FindNext(what As String, matchCase As Boolean) As Boolean
            If what.Length = 0 Then Return False
            Dim kind As StringComparison = If(matchCase, StringComparison.Ordinal, StringComparison.OrdinalIgnoreCase)
            Dim from As Integer = Math.Min(SelectionStart + SelectionLength, TextLength)
            Dim at As Integer = Text.IndexOf(what, from, kind)
            If at < 0 Then at = Text.IndexOf(what, 0, kind)
            If at < 0 Then Return False
            [Select](at, what.Length)
            ScrollToCaret()
            Return True
        End Function

        ''' <summary>Replaces the selection when it is a match, then selects the next one.</summary>
        Friend Function ReplaceNext(what As String, withText As String, matchCase As Boolean) As Boolean
            If [ReadOnly] OrElse what.Length = 0 Then Return False
            If String.Compare(SelectedText, what, Not matchCase) = 0 AndAlso SelectionLength = what.Length Then SelectedText = withText
            Return FindNext(what, matchCase)
        End Function

        Friend Function ReplaceAll(what As String, withText As String, matchCase As Boolean) As Integer
            If [ReadOnly] OrElse what.Length = 0 Then Return 0
            Dim kind As StringComparison = If(matchCase, StringComparison.Ordinal, StringComparison.OrdinalIgnoreCase)
            Dim source As String = Text, result As New System.Text.StringBuilder, count As Integer, from As Integer
            Do
                Dim at As Integer = source.IndexOf(what, from, kind)
                If at < 0 Then Exit Do
                result.Append(source, from, at - from).Append(withText)
                from = at + what.Length
                count += 1
            Loop
            If count > 0 Then
                result.Append(source, from, source.Length - from)
                Text = result.ToString()
            End If
            Return count
        End Function
    End Class

    ''' <summary>The small find / replace window of the editor.</summary>
    Friend Class FindReplaceForm
        Inherits Form

        Private ReadOnly box As FastColoredTextBox
        Private ReadOnly findBox As New TextBox With {.Left = 90, .Top = 12, .Width = 200}
        Private ReadOnly replaceBox As New TextBox With {.Left = 90, .Top = 40, .Width = 200}
        Private ReadOnly replaceLabel As New Label With {.Text = "Replace with:", .Left = 8, .Top = 43, .AutoSize = True}
        Private ReadOnly matchCase As New CheckBox With {.Text = "Match case", .Left = 90, .Top = 68, .AutoSize = True}
        Private ReadOnly findButton As New Button With {.Text = "Find next", .Left = 300, .Top = 10, .Width = 90}
        Private ReadOnly replaceButton As New Button With {.Text = "Replace", .Left = 300, .Top = 38, .Width = 90}
        Private ReadOnly replaceAllButton As New Button With {.Text = "Replace all", .Left = 300, .Top = 66, .Width = 90}
        Private ReadOnly status As New Label With {.Left = 8, .Top = 96, .Width = 380}

        Public Sub New(box As FastColoredTextBox)
            Me.box = box
            FormBorderStyle = FormBorderStyle.FixedToolWindow
            ShowInTaskbar = False
            StartPosition = FormStartPosition.CenterParent
            ClientSize = New Size(400, 120)
            Controls.AddRange(New Control() {New Label With {.Text = "Find what:", .Left = 8, .Top = 15, .AutoSize = True},
                                              findBox, replaceLabel, replaceBox, matchCase, findButton, replaceButton, replaceAllButton, status})
            AcceptButton = findButton
            AddHandler findButton.Click, Sub() Report(box.FindNext(findBox.Text, matchCase.Checked))
            AddHandler replaceButton.Click, Sub() Report(box.ReplaceNext(findBox.Text, replaceBox.Text, matchCase.Checked))
            AddHandler replaceAllButton.Click, Sub() status.Text = box.ReplaceAll(findBox.Text, replaceBox.Text, matchCase.Checked) & " replaced"
        End Sub

        Public Property FindText As String
            Get
                Return findBox.Text
            End Get
            Set(value As String)
                findBox.Text = value
            End Set
        End Property

        Public Sub SetMode(replace As Boolean)
            Text = If(replace, "Replace", "Find")
            replaceLabel.Visible = replace
            replaceBox.Visible = replace
            replaceButton.Visible = replace
            replaceAllButton.Visible = replace
            status.Text = ""
        End Sub

        Private Sub Report(found As Boolean)
            status.Text = If(found, "", "Not found: """ & findBox.Text & """")
        End Sub

        Protected Overrides Sub OnFormClosing(e As FormClosingEventArgs)
            ' Closing only hides the window, so the next search keeps the last words.
            If e.CloseReason = CloseReason.UserClosing Then
                e.Cancel = True
                Hide()
            End If
            MyBase.OnFormClosing(e)
        End Sub
    End Class

End Namespace
