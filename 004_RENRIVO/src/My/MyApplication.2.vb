' Sets up a single-instance, Windows-authenticated application whose main form is stp, and routes
' command-line arguments both at first launch and when a later launch is forwarded to the running
' instance. Arguments that carry the protocol prefix go to stp.applicationprotocol. Other
' first-launch arguments go to stp.start, while later ones open as URLs in new tabs of Form1. A
' launch without arguments calls stp.start with no argument, or, in an instance that is already
' running, shows the multipleinstance dialog.
Imports DALVILIN
Imports DALVILIN.RENRIVODOWNLOADMANAGER.RENRIVOUPDATED

Namespace My

Partial Friend Class MyApplication

    <Global.System.Diagnostics.DebuggerStepThrough()>
    Public Sub New()
        MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
        ' With single-instance mode on, a second launch raises StartupNextInstance in the running
        ' process instead of starting a new one.
        Me.IsSingleInstance = True
        Me.EnableVisualStyles = True
        Me.SaveMySettingsOnExit = True
        ' The application ends only after every open form closes, not when stp closes.
        Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterAllFormsClose
    End Sub

    <Global.System.Diagnostics.DebuggerStepThrough()>
    Protected Overrides Sub OnCreateMainForm()
        Me.MainForm = My.Forms.stp
    End Sub

    Private Sub MyApplication_Shutdown(sender As Object, e As System.EventArgs) Handles Me.Shutdown
        downloadmanager.NotifyIcon1.Icon = Nothing

    End Sub

    Private Sub MyApplication_Startup(sender As Object, e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
        If e.CommandLine.Count > 0 Then
            ' Each argument is handled separately, so several arguments can each call stp.start or
            ' stp.applicationprotocol in turn.
            For Each v As String In e.CommandLine
                If v = "YRCG_SOFTWARE_RUN_EXE.Register(Variable.mod{445});Regserver=vendor.example&getprocess=awesomium;architecture=456" Then
                    Try


                    Catch ex As Exception
                    End Try
                ElseIf v.StartsWith("RENRIVO<APPVERSION_RC1><BROWSERAPP><ENGINE_R8>&var=") Then
                    ' 54 is the length of the
                    ' "RENRIVO<APPVERSION_RC1><BROWSERAPP><ENGINE_R8>&var=" prefix
                    ' (10+16+12+11+5), so only the value after "&var=" reaches
                    ' applicationprotocol.
                    Dim s = v.Remove(0, 54)
                    stp.applicationprotocol(s)
                Else
                    stp.start(v)
                End If


            Next

        Else
            stp.start()
        End If

    End Sub

    Private Sub MyApplication_StartupNextInstance(sender As Object, e As Microsoft.VisualBasic.ApplicationServices.StartupNextInstanceEventArgs) Handles Me.StartupNextInstance
        ' Button1 is enabled only when Form1 is open, and Button2 only when it is not.
        If My.Application.OpenForms.OfType(Of Form)().Contains(Form1) = True Then
            multipleinstance.Button2.Enabled = False
            multipleinstance.Button1.Enabled = True
        Else
            multipleinstance.Button1.Enabled = False
            multipleinstance.Button2.Enabled = True
        End If
        If e.CommandLine.Count > 0 Then


            For Each v As String In e.CommandLine
                If v.StartsWith("RENRIVO<APPVERSION_RC1><BROWSERAPP><ENGINE_R8>&var=") Then

                    Dim s = v.Remove(0, 54)
                    stp.applicationprotocol(s)

                Else

                    Dim ui As New userinterface
                    ui.hasurl = True
                    ' The Uri constructor throws on an argument that is not an absolute URI, and
                    ' this handler does not catch it.
                    ui.MyWebControl.Source = New System.Uri(v)

                    Form1.SuperTabControl1.CreateTab("New Tab").AttachedControl.Controls.Add(ui)
                    Form1.SuperTabControl1.SelectNextTab()

                    Form1.SuperTabControl1.Focus()
                    ' Show makes Form1 visible in case the forwarded arguments arrive while it is
                    ' not displayed.
                    Form1.Show()
                End If
            Next
        Else
            multipleinstance.ShowDialog()
        End If
    End Sub
End Class
End Namespace
