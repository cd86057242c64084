Imports app.data.sync

Public Class ClearaskTests
    ''' <summary>
    ''' A caller shows the dialog and learns which button was chosen.
    ''' </summary>
    <Theory>
    <InlineData("OK_Button", DialogResult.OK)>
    <InlineData("Button1", DialogResult.Yes)>
    <InlineData("Button2", DialogResult.No)>
    <InlineData("Button3", DialogResult.Ignore)>
    <InlineData("Cancel_Button", DialogResult.Cancel)>
    Public Sub EachButtonHandsItsOwnResultToTheCaller(button As String, expected As DialogResult)
        OnUiThread(Sub()
                       Using dialog As New clearask()
                           AddHandler dialog.Shown, Sub() CType(dialog.Controls.Find(button, True)(0), Button).PerformClick()
                           Assert.Equal(expected, dialog.ShowDialog())
                       End Using
                   End Sub)
    End Sub
End Class
