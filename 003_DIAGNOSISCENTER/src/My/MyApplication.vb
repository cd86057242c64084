' Picks the startup form from command-line arguments by their prefix. A service prefix carries
' either an error code and description, which go to Form1, or a settings-change request for Form2.
' "CRASH#" passes a URL to Form3, "DIAGAPP" selects Form4, and "MTNCE=" passes a path to Form5.
' With no arguments, or any unrecognised one, startup is cancelled.
Namespace My
    Partial Friend Class MyApplication

        Private Sub MyApplication_Startup(sender As Object, e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            If e.CommandLine.Count > 0 Then
                For Each s As String In e.CommandLine
                    If s.StartsWith("DORRODEX-APP-DIAG-SERVICE") Then
                        ' Removes the 25-character service prefix.
                        Dim parse As String = s.Remove(0, 25)
                        If parse.StartsWith("ERROR-INIT") Then
                            ' Skips "ERROR-INIT" plus one separator character. Then four digits
                            ' and a dotted description follow, so "0042Disk.full" gives code 42
                            ' and "Disk full".
                            Dim c As String = parse.Remove(0, 11)
                            Dim i As Integer = Convert.ToInt32(c.Substring(0, 4))
                            Dim d As String = c.Remove(0, 4)
                            Dim t As String = d.Replace(".", " ")
                            Form1.errorcode = i
                            Form1.errordescription = t
                            Me.MainForm = Form1
                            Form1.Show()
                        ElseIf parse.StartsWith("SETTINGS-CHANGE") Then
                            Me.MainForm = Form2
                            Form2.Show()
                        End If
                    ElseIf s.StartsWith("CRASH#") Then
                        Dim ur As String = s.Substring(6)
                        Me.MainForm = Form3
                        Form3.url.Text = ur
                        Form3.Show()
                    ElseIf s.StartsWith("DIAGAPP") Then
                        Me.MainForm = Form4
                    ElseIf s.StartsWith("MTNCE=") Then
                        Form5.path = s.Remove(0, 6)
                        ' A "?" in the argument stands for a space in the path.
                        Form5.path = Form5.path.Replace("?", " ")
                        Me.MainForm = Form5
                        Form5.Show()
                    Else
                        ' Any unmatched argument cancels startup, even if an earlier argument
                        ' already matched.
                        e.Cancel = True
                    End If
                Next
            Else
                e.Cancel = True
            End If
        End Sub

        Private Sub MyApplication_StartupNextInstance(sender As Object, e As Microsoft.VisualBasic.ApplicationServices.StartupNextInstanceEventArgs) Handles Me.StartupNextInstance

        End Sub
    End Class
End Namespace
