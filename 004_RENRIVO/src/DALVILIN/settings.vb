' Holds a settings class that handles the Load event of Settingsui1.
Namespace DALVILIN
Public Class settings

    ''' <summary>
    ''' The handler's body is empty, so loading changes no state.
    ''' </summary>
    Private Sub Settingsui1_Load(sender As Object, e As EventArgs) Handles Settingsui1.Load

    End Sub
End Class
End Namespace
