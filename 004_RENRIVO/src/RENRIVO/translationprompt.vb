' Lets the user pick a source and a target language from two combo boxes and builds a Google
' Translate address that wraps urltotranslate, storing it in newur. Both boxes are filled in the
' same order from My.Settings.transl, and the source box gets one extra "Auto Detect" entry at the
' end. The SelectedIndexChanged handlers copy each box's index into a field as it changes. The
' first button then turns those indices into language codes, builds the address, sets DialogResult
' and closes the form. The second button closes with Abort instead. In this class, urltotranslate
' is only read and newur is only written.
Namespace RENRIVO
Public Class translationprompt
    ''' <summary>
    ''' Target language code chosen by calculatelangvar. If the cached index is outside 0 to 64, no
    ''' branch matches and the field keeps its earlier value, which is Nothing on a fresh form.
    ''' </summary>
    Dim translangcode As String

    ''' <summary>
    ''' Page address to translate. It is appended verbatim after "&amp;u=" when newur is built, with
    ''' no encoding in this class.
    ''' </summary>
    Friend urltotranslate As String

    ''' <summary>
    ''' calculatelangvar sets DialogResult to OK or Cancel and closes the form itself. This handler
    ''' only starts that step.
    ''' </summary>
    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        calculatelangvar()
        Me.Close()
    End Sub
    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        ' Abort sets a cancel by the user apart from OK (address built) and Cancel (building threw
        ' an exception) inside calculatelangvar.
        Me.DialogResult = Windows.Forms.DialogResult.Abort

        Me.Close()
    End Sub
    ''' <summary>
    ''' Both boxes must receive the settings entries in the same order, because calculatelangvar
    ''' maps an index to a code with one fixed table for each box. For example, index 15 is "en" in
    ''' either box.
    ''' </summary>
    Private Sub translationprompt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim item As String

        ' The loop fills both boxes in lockstep, so a given index names the same language in each.
        ' The code tables expect the order af, sq, ar, and so on, up to yi at index 64.
        For Each item In My.Settings.transl

            ComboBoxEx2.Items.Add(item)
            ComboBoxEx1.Items.Add(item)
        Next
        ' "Auto Detect" goes only to the source box, after the settings entries. With 65 entries
        ' in transl it lands at index 65, which is the index calculatelangvar maps to "auto".
        ComboBoxEx1.Items.Add("Auto Detect")
        ' Selecting 65 assumes transl holds exactly 65 items, so that this is the Auto Detect
        ' entry. Setting SelectedIndex here raises SelectedIndexChanged, which is how
        ' c1selectedindex gets its first value.
        ComboBoxEx1.SelectedIndex = 65
        ' Index 15 is "en" in calculatelangvar's target table, so English is the default target.
        ' This assignment also seeds c2selectedindex through the change handler.
        ComboBoxEx2.SelectedIndex = 15

    End Sub
    ''' <summary>
    ''' Shows the current index of each box in two message boxes, source first and then target.
    ''' </summary>
    Private Sub info()
        MsgBox(ComboBoxEx1.SelectedIndex.ToString)
        MsgBox(ComboBoxEx2.SelectedIndex.ToString)
    End Sub
    ''' <summary>
    ''' Cached box indices, written only by the two SelectedIndexChanged handlers. calculatelangvar
    ''' reads these fields instead of the boxes. A field left at its default of 0 maps to "af".
    ''' </summary>
    Private c1selectedindex As Integer
    Private c2selectedindex As Integer
    ''' <summary>
    ''' Source code chosen by calculatelangvar, or "auto" for index 65. As with translangcode, an
    ''' unmatched index leaves the previous value in place.
    ''' </summary>
    Private sourcelangcode As String

    ''' <summary>
    ''' Translation address built from the source code, the target code and urltotranslate. It is
    ''' set only when calculatelangvar runs.
    ''' </summary>
    Friend newur As String
    Private Sub calculatelangvar()

        ' Target table for indices 0 to 64. It has no entry for 65 because the target box has no
        ' Auto Detect item.
        If c2selectedindex = 0 Then
            translangcode = "af"
        ElseIf c2selectedindex = 1 Then
            translangcode = "sq"
        ElseIf c2selectedindex = 2 Then
            translangcode = "ar"
        ElseIf c2selectedindex = 3 Then
            translangcode = "hy"
        ElseIf c2selectedindex = 4 Then
            translangcode = "az"
        ElseIf c2selectedindex = 5 Then
            translangcode = "eu"
        ElseIf c2selectedindex = 6 Then
            translangcode = "be"
        ElseIf c2selectedindex = 7 Then
            translangcode = "bn"
        ElseIf c2selectedindex = 8 Then
            translangcode = "bg"
        ElseIf c2selectedindex = 9 Then
            translangcode = "ca"
        ElseIf c2selectedindex = 10 Then
            translangcode = "zh-CN"
        ElseIf c2selectedindex = 11 Then
            translangcode = "hr"
        ElseIf c2selectedindex = 12 Then
            translangcode = "cs"
        ElseIf c2selectedindex = 13 Then
            translangcode = "da"
        ElseIf c2selectedindex = 14 Then
            translangcode = "nl"
        ElseIf c2selectedindex = 15 Then
            translangcode = "en"
        ElseIf c2selectedindex = 16 Then
            translangcode = "eo"
        ElseIf c2selectedindex = 17 Then
            translangcode = "et"
        ElseIf c2selectedindex = 18 Then
            translangcode = "tl"
        ElseIf c2selectedindex = 19 Then
            translangcode = "fi"
        ElseIf c2selectedindex = 20 Then
            translangcode = "fr"
        ElseIf c2selectedindex = 21 Then
            translangcode = "gl"
        ElseIf c2selectedindex = 22 Then
            translangcode = "ka"
        ElseIf c2selectedindex = 23 Then
            translangcode = "de"
        ElseIf c2selectedindex = 24 Then
            translangcode = "el"
        ElseIf c2selectedindex = 25 Then
            translangcode = "gu"
        ElseIf c2selectedindex = 26 Then
            translangcode = "ht"
        ElseIf c2selectedindex = 27 Then
            translangcode = "iw"
        ElseIf c2selectedindex = 28 Then
            translangcode = "hi"
        ElseIf c2selectedindex = 29 Then
            translangcode = "hu"
        ElseIf c2selectedindex = 30 Then
            translangcode = "is"
        ElseIf c2selectedindex = 31 Then
            translangcode = "id"
        ElseIf c2selectedindex = 32 Then
            translangcode = "ga"
        ElseIf c2selectedindex = 33 Then
            translangcode = "it"
        ElseIf c2selectedindex = 34 Then
            translangcode = "ja"
        ElseIf c2selectedindex = 35 Then
            translangcode = "kn"
        ElseIf c2selectedindex = 36 Then
            translangcode = "ko"
        ElseIf c2selectedindex = 37 Then
            translangcode = "lo"
        ElseIf c2selectedindex = 38 Then
            translangcode = "la"
        ElseIf c2selectedindex = 39 Then
            translangcode = "lv"
        ElseIf c2selectedindex = 40 Then
            translangcode = "lt"
        ElseIf c2selectedindex = 41 Then
            translangcode = "mk"
        ElseIf c2selectedindex = 42 Then
            translangcode = "ms"
        ElseIf c2selectedindex = 43 Then
            translangcode = "mt"
        ElseIf c2selectedindex = 44 Then
            translangcode = "no"
        ElseIf c2selectedindex = 45 Then
            translangcode = "fa"
        ElseIf c2selectedindex = 46 Then
            translangcode = "pl"
        ElseIf c2selectedindex = 47 Then
            translangcode = "pt"
        ElseIf c2selectedindex = 48 Then
            translangcode = "ro"
        ElseIf c2selectedindex = 49 Then
            translangcode = "ru"
        ElseIf c2selectedindex = 50 Then
            translangcode = "sr"
        ElseIf c2selectedindex = 51 Then
            translangcode = "sk"
        ElseIf c2selectedindex = 52 Then
            translangcode = "sl"
        ElseIf c2selectedindex = 53 Then
            translangcode = "es"
        ElseIf c2selectedindex = 54 Then
            translangcode = "sw"
        ElseIf c2selectedindex = 55 Then
            translangcode = "sv"
        ElseIf c2selectedindex = 56 Then
            translangcode = "ta"
        ElseIf c2selectedindex = 57 Then
            translangcode = "te"
        ElseIf c2selectedindex = 58 Then
            translangcode = "th"
        ElseIf c2selectedindex = 59 Then
            translangcode = "tr"
        ElseIf c2selectedindex = 60 Then
            translangcode = "uk"
        ElseIf c2selectedindex = 61 Then
            translangcode = "ur"
        ElseIf c2selectedindex = 62 Then
            translangcode = "vi"
        ElseIf c2selectedindex = 63 Then
            translangcode = "cy"
        ElseIf c2selectedindex = 64 Then
            translangcode = "yi"
        End If


        ' Source table, the same as the target table for 0 to 64, plus 65 for the Auto Detect
        ' entry added in Load.
        If c1selectedindex = 0 Then
            sourcelangcode = "af"
        ElseIf c1selectedindex = 1 Then
            sourcelangcode = "sq"
        ElseIf c1selectedindex = 2 Then
            sourcelangcode = "ar"
        ElseIf c1selectedindex = 3 Then
            sourcelangcode = "hy"
        ElseIf c1selectedindex = 4 Then
            sourcelangcode = "az"
        ElseIf c1selectedindex = 5 Then
            sourcelangcode = "eu"
        ElseIf c1selectedindex = 6 Then
            sourcelangcode = "be"
        ElseIf c1selectedindex = 7 Then
            sourcelangcode = "bn"
        ElseIf c1selectedindex = 8 Then
            sourcelangcode = "bg"
        ElseIf c1selectedindex = 9 Then
            sourcelangcode = "ca"
        ElseIf c1selectedindex = 10 Then
            sourcelangcode = "zh-CN"
        ElseIf c1selectedindex = 11 Then
            sourcelangcode = "hr"
        ElseIf c1selectedindex = 12 Then
            sourcelangcode = "cs"
        ElseIf c1selectedindex = 13 Then
            sourcelangcode = "da"
        ElseIf c1selectedindex = 14 Then
            sourcelangcode = "nl"
        ElseIf c1selectedindex = 15 Then
            sourcelangcode = "en"
        ElseIf c1selectedindex = 16 Then
            sourcelangcode = "eo"
        ElseIf c1selectedindex = 17 Then
            sourcelangcode = "et"
        ElseIf c1selectedindex = 18 Then
            sourcelangcode = "tl"
        ElseIf c1selectedindex = 19 Then
            sourcelangcode = "fi"
        ElseIf c1selectedindex = 20 Then
            sourcelangcode = "fr"
        ElseIf c1selectedindex = 21 Then
            sourcelangcode = "gl"
        ElseIf c1selectedindex = 22 Then
            sourcelangcode = "ka"
        ElseIf c1selectedindex = 23 Then
            sourcelangcode = "de"
        ElseIf c1selectedindex = 24 Then
            sourcelangcode = "el"
        ElseIf c1selectedindex = 25 Then
            sourcelangcode = "gu"
        ElseIf c1selectedindex = 26 Then
            sourcelangcode = "ht"
        ElseIf c1selectedindex = 27 Then
            sourcelangcode = "iw"
        ElseIf c1selectedindex = 28 Then
            sourcelangcode = "hi"
        ElseIf c1selectedindex = 29 Then
            sourcelangcode = "hu"
        ElseIf c1selectedindex = 30 Then
            sourcelangcode = "is"
        ElseIf c1selectedindex = 31 Then
            sourcelangcode = "id"
        ElseIf c1selectedindex = 32 Then
            sourcelangcode = "ga"
        ElseIf c1selectedindex = 33 Then
            sourcelangcode = "it"
        ElseIf c1selectedindex = 34 Then
            sourcelangcode = "ja"
        ElseIf c1selectedindex = 35 Then
            sourcelangcode = "kn"
        ElseIf c1selectedindex = 36 Then
            sourcelangcode = "ko"
        ElseIf c1selectedindex = 37 Then
            sourcelangcode = "lo"
        ElseIf c1selectedindex = 38 Then
            sourcelangcode = "la"
        ElseIf c1selectedindex = 39 Then
            sourcelangcode = "lv"
        ElseIf c1selectedindex = 40 Then
            sourcelangcode = "lt"
        ElseIf c1selectedindex = 41 Then
            sourcelangcode = "mk"
        ElseIf c1selectedindex = 42 Then
            sourcelangcode = "ms"
        ElseIf c1selectedindex = 43 Then
            sourcelangcode = "mt"
        ElseIf c1selectedindex = 44 Then
            sourcelangcode = "no"
        ElseIf c1selectedindex = 45 Then
            sourcelangcode = "fa"
        ElseIf c1selectedindex = 46 Then
            sourcelangcode = "pl"
        ElseIf c1selectedindex = 47 Then
            sourcelangcode = "pt"
        ElseIf c1selectedindex = 48 Then
            sourcelangcode = "ro"
        ElseIf c1selectedindex = 49 Then
            sourcelangcode = "ru"
        ElseIf c1selectedindex = 50 Then
            sourcelangcode = "sr"
        ElseIf c1selectedindex = 51 Then
            sourcelangcode = "sk"
        ElseIf c1selectedindex = 52 Then
            sourcelangcode = "sl"
        ElseIf c1selectedindex = 53 Then
            sourcelangcode = "es"
        ElseIf c1selectedindex = 54 Then
            sourcelangcode = "sw"
        ElseIf c1selectedindex = 55 Then
            sourcelangcode = "sv"
        ElseIf c1selectedindex = 56 Then
            sourcelangcode = "ta"
        ElseIf c1selectedindex = 57 Then
            sourcelangcode = "te"
        ElseIf c1selectedindex = 58 Then
            sourcelangcode = "th"
        ElseIf c1selectedindex = 59 Then
            sourcelangcode = "tr"
        ElseIf c1selectedindex = 60 Then
            sourcelangcode = "uk"
        ElseIf c1selectedindex = 61 Then
            sourcelangcode = "ur"
        ElseIf c1selectedindex = 62 Then
            sourcelangcode = "vi"
        ElseIf c1selectedindex = 63 Then
            sourcelangcode = "cy"
        ElseIf c1selectedindex = 64 Then
            sourcelangcode = "yi"
        ElseIf c1selectedindex = 65 Then
            sourcelangcode = "auto"
        End If
        ' Any exception while building the address is shown to the user, and the dialog reports
        ' Cancel instead of OK.
        Try
            ' Plain string concatenation. A code that was never set contributes an empty string,
            ' so the parameter appears with no value.
            newur = ("http://translate.google.com/translate?sl=" & sourcelangcode & "&tl=" & translangcode & "&u=" & urltotranslate)
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Catch err As Exception
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            MsgBox(err.Message)
        End Try
        ' The form closes whichever branch set DialogResult, so the result is always OK or Cancel
        ' when this method finishes.
        Me.Close()

    End Sub
    Private Sub dotranslate()

    End Sub

    ''' <summary>
    ''' Fires both when the user picks an entry and when Load sets SelectedIndex, which keeps
    ''' c1selectedindex in step with the box.
    ''' </summary>
    Private Sub ComboBoxEx1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxEx1.SelectedIndexChanged
        c1selectedindex = ComboBoxEx1.SelectedIndex
    End Sub

    ''' <summary>
    ''' Same caching for the target box. Its index feeds the translangcode table in
    ''' calculatelangvar.
    ''' </summary>
    Private Sub ComboBoxEx2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxEx2.SelectedIndexChanged
        c2selectedindex = ComboBoxEx2.SelectedIndex

    End Sub

End Class
End Namespace
