''' <summary>
''' Displays error details on load, then on request runs a timed progress sequence that ends by
''' launching the Weblink executable from the application folder and closing. Load builds the text
''' from settings plus errorcode and errordescription, and ends any running Weblink processes.
''' Button1 disables the buttons and starts Timer1. Each tick advances the bar and then calls
''' startweblink.
''' </summary>
Public Class Form1
    Dim cmd As String

    ''' <summary>
    ''' Load reads both fields, so other code must set them before the form loads.
    ''' </summary>
    Friend errorcode As Integer = 0
    Friend errordescription As String = "Unknown Error Occured"

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        dowork()
    End Sub

    Private Sub dowork()
        ' Hiding the control box stops the window being closed mid-sequence.
        Me.ControlBox = False

        ProgressBar1.Show()

        status.Text = "Checking for solutions available..."
        Button2.Enabled = False
        Button1.Enabled = False
        Button3.Enabled = False
        Timer1.Enabled = True
        status.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        MsgBox("Not Available")
    End Sub

    Private Sub startweblink()
        ' Stopping the timer first prevents another tick from relaunching while the start or error
        ' box is pending.
        Timer1.Enabled = False
        Try
            Process.Start(IO.Path.Combine(Application.StartupPath, "DORRODEX Weblink.exe"), cmd)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "DORRODEX Self Diagnosis Service")
        End Try
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' From 0, ten ticks reach 100 and the eleventh launches. The text changes at 60 and at
        ' 100.
        If ProgressBar1.Value = 100 Then
            startweblink()
        Else
            ProgressBar1.Value = ProgressBar1.Value + 10
            If ProgressBar1.Value > 95 Then
                status.Text = "Starting Weblink with applied soultions..."
            ElseIf ProgressBar1.Value > 50 Then
                status.Text = "Applying solutions..."
            End If
        End If
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RichTextBox1.Text = My.Settings.softwareinfo & vbNewLine & errordescription & vbNewLine & vbNewLine & My.Settings.ending
        Label2.Text = "Error Code: #" & errorcode.ToString

        Dim localByName = System.Diagnostics.Process.GetProcessesByName("DORRODEX Weblink")
        For Each runningProcess In localByName
            runningProcess.Kill()
        Next
        Button1.Enabled = True
        Button2.Enabled = True
    End Sub
End Class
