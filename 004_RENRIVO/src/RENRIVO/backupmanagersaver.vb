' Builds an encrypted backup file of the browser's bookmarks, history and chosen settings, and
' drives the form that collects those choices. Button2 checks that something is selected, grows
' the form, asks for an optional passkey and starts Timer1. Each tick advances the progress bar,
' and once it reaches 98 or more the timer stops and the parameterless dowork writes the file.
' Both dowork overloads build the same list of lines in the writearray control, then encrypt each
' line with Crypto and write it to the path in TextBox1. The userpass field carries the passkey
' from the prompt into the file header, and enableall and disbleall switch the controls between
' the idle and running states.
Imports DORRODEX_ENCY_SYSTEM
Imports System.IO
Namespace RENRIVO
Public Class backupmanagersaver

#Region "Variables"
    Dim resx As DORRODEX_WEBLINK_BASE_DLL.Resourcemanager = New DORRODEX_WEBLINK_BASE_DLL.Resourcemanager
    ''' <summary>
    ''' The same key text is passed to gkey for every line of every backup. The user's passkey plays
    ''' no part in the encryption key; it is stored inside the file as the fourth line instead.
    ''' </summary>
    Dim paskey As String = "<BACKUP_ENCRYPTION_PASSKEY>"
    Private _crypto As DORRODEX_ENCY_SYSTEM.Crypto
    ''' <summary>
    ''' Set by Button2's prompt before the timer starts. An empty value means no passkey, and dowork
    ''' records it as the marker Nouserpass.
    ''' </summary>
    Protected Friend userpass As String
#End Region

    ''' <summary>
    ''' This is an untyped Function, so the version string comes back as Object.
    ''' </summary>
    Friend Function returnappvers()
        Return Application.ProductVersion
    End Function
    ''' <summary>
    ''' Runs the parameterless dowork, which writes to the path already in TextBox1 and shows the
    ''' completion message.
    ''' </summary>
    Friend Sub doworkbeforeupdate(ByVal path As String)
        Call dowork()
    End Sub


    ''' <summary>
    ''' Gives form1 back a window state only if form1 is still open: 0 maps to Normal, 1 to
    ''' Minimized, and any other value of backupmanager.windowsstate to Maximized.
    ''' </summary>
    Private Sub backupmanagersaver_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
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

    ''' <summary>
    ''' Starts the form at height 527, which incheight later grows. The bookmark and history boxes
    ''' are enabled only when their collections hold at least one entry. The default target is
    ''' backup-day-month-year.yrcbck on the desktop, built from local time with no zero padding. The
    ''' file header uses the GMT date, so the two can differ near midnight.
    ''' </summary>
    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        PictureBox1.Image = resx.returnapplogo
        Me.Height = 527
        If My.Settings.bkmcollection.Count > 0 Then
            CheckBox1.Enabled = True
        Else
            CheckBox1.Enabled = False
        End If
        If My.Settings.historycollection.Count > 0 Then
            CheckBox2.Enabled = True
        Else
            CheckBox2.Enabled = False
        End If

        TextBox1.Text = My.Computer.FileSystem.SpecialDirectories.Desktop & "\backup-" & (My.Computer.Clock.LocalTime.Date.Day.ToString) & "-" & (My.Computer.Clock.LocalTime.Date.Month.ToString) & "-" & (My.Computer.Clock.LocalTime.Date.Year.ToString) & ".yrcbck"

    End Sub
    ''' <summary>
    ''' Produces the same output as the parameterless dowork, with two differences. The target path
    ''' comes from the argument and is copied into TextBox1 first, and no completion message is
    ''' shown, so a caller only sees the error box on failure.
    ''' </summary>
    Protected Friend Sub dowork(ByVal path As String)
        TextBox1.Text = path
        Dim dayz As String = (My.Computer.Clock.GmtTime.Date.Day.ToString) & "-" & (My.Computer.Clock.GmtTime.Date.Month.ToString) & "-" & (My.Computer.Clock.GmtTime.Date.Year.ToString)
        Dim timez As String = Date.Now.ToLongTimeString
        Dim OS As String = My.Computer.Info.OSFullName.ToString
        Dim appvers As String = Application.ProductVersion.ToString
        Dim count As Integer = 0

        Try
            writearray.Items.Clear()
            ' The first five lines are always the GMT date as day-month-year, the local long time,
            ' the OS name, the passkey or the Nouserpass marker, and the product version. Tagged
            ' sections follow only for checked boxes.
            writearray.Items.Add(dayz)
            writearray.Items.Add(timez)
            writearray.Items.Add(OS)
            If userpass = "" Then
                writearray.Items.Add("Nouserpass")
            Else
                writearray.Items.Add(userpass)
            End If

            writearray.Items.Add(appvers)
            ' A section is written only if its box is checked and its collection is non-empty, so
            ' a checked but empty collection leaves no tags at all.
            If CheckBox1.CheckState = CheckState.Checked Then
                If My.Settings.bkmcollection.Count > 0 Then
                    writearray.Items.Add("<Bookmarks>")
                    For Each item As String In My.Settings.bkmcollection
                        writearray.Items.Add(item)
                    Next
                    writearray.Items.Add("</Bookmarks>")
                End If

            End If
            count = 0
            If CheckBox2.CheckState = CheckState.Checked Then
                If My.Settings.historycollection.Count > 0 Then
                    writearray.Items.Add("<History>")
                    For Each item As String In My.Settings.historycollection
                        writearray.Items.Add(item)
                    Next
                    writearray.Items.Add("</History>")
                End If

            End If

            If CheckBox3.CheckState = CheckState.Checked Then
                writearray.Items.Add("<Searchengineurl>")
                ' searchprovidordb and searchenginestringcollection are parallel by index. Every
                ' index whose provider name equals currentsearchengine adds the URL at that index,
                ' so no match gives an empty section and two matches give two lines. A shorter URL
                ' collection raises an error that lands in the Catch.
                For i As Integer = 0 To My.Settings.searchprovidordb.Count - 1
                    If My.Settings.searchprovidordb.Item(i).ToString = My.Settings.currentsearchengine.ToString Then
                        writearray.Items.Add(My.Settings.searchenginestringcollection.Item(i).ToString)
                    End If
                Next
                writearray.Items.Add("</Searchengineurl>")
                'writing homepage and popblocker on codes

                writearray.Items.Add("<Popupblocker>")
                writearray.Items.Add(My.Settings.popupblocker.ToString)
                writearray.Items.Add("</Popupblocker>")
                writearray.Items.Add("<Homepage>")

                'This function will prevent writing error(Unable to write to file)!
                If My.Settings.homepage.Length <= 0 Then
                    writearray.Items.Add("about:blank")
                Else
                    writearray.Items.Add(My.Settings.homepage.ToString)
                End If
                writearray.Items.Add("</Homepage>")
                writearray.Items.Add("<Useragent>")
                ' An empty stored user agent is replaced by a fixed default string, so this
                ' section always holds one line.
                If My.Settings.newua.Length <= 0 Then writearray.Items.Add("Mozilla/5.0 (# , DORRODEXSoftwareEngine/R9, Awesomium/1.7.1) AppleWebKit/537.15 (KHTML, like Gecko) Chrome/26.0 RenriVo/$ Safari/537.15 Firefox/20.0") Else writearray.Items.Add(My.Settings.newua)
                writearray.Items.Add("</Useragent>")
            End If

            ' CreateText creates or overwrites the file at TextBox1's path. A bad or inaccessible
            ' path throws, and the Catch reports it in a message box.
            Dim file As System.IO.StreamWriter = System.IO.File.CreateText((TextBox1.Text))

            ' Each writearray item is encrypted on its own to a Base64 string with the key from
            ' gkey(paskey) and written as its own line, in the same order the items were added.
            For Each item As String In writearray.Items
                _crypto = New DORRODEX_ENCY_SYSTEM.Crypto
                Dim encryptedstring As String = _crypto.EncryptStringToBase64String(item, _crypto.gkey(paskey))
                file.WriteLine(encryptedstring)
            Next
            file.Close()
            enableall()
            decheght()
            ProgressBar1.Hide()
            Label1.Hide()
        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Critical)

        End Try
    End Sub

    ''' <summary>
    ''' Called from the last Timer1 tick and from doworkbeforeupdate, and writes to TextBox1's path.
    ''' Unlike the overload that takes a path, it writes the homepage as stored even when empty. On
    ''' success it shows a message listing the file, the GMT date, the local time and the version.
    ''' </summary>
    Private Sub dowork()
        Dim dayz As String = (My.Computer.Clock.GmtTime.Date.Day.ToString) & "-" & (My.Computer.Clock.GmtTime.Date.Month.ToString) & "-" & (My.Computer.Clock.GmtTime.Date.Year.ToString)
        Dim timez As String = Date.Now.ToLongTimeString
        Dim OS As String = My.Computer.Info.OSFullName.ToString
        Dim appvers As String = Application.ProductVersion.ToString
        Dim count As Integer = 0
        Try
            writearray.Items.Clear()
            writearray.Items.Add(dayz)
            writearray.Items.Add(timez)
            writearray.Items.Add(OS)
            If userpass = "" Then
                writearray.Items.Add("Nouserpass")
            Else
                writearray.Items.Add(userpass)
            End If

            writearray.Items.Add(appvers)
            If CheckBox1.CheckState = CheckState.Checked Then
                If My.Settings.bkmcollection.Count > 0 Then
                    writearray.Items.Add("<Bookmarks>")
                    For Each item As String In My.Settings.bkmcollection
                        writearray.Items.Add(item)
                    Next
                    writearray.Items.Add("</Bookmarks>")
                End If

            End If
            count = 0
            If CheckBox2.CheckState = CheckState.Checked Then
                If My.Settings.historycollection.Count > 0 Then
                    writearray.Items.Add("<History>")
                    For Each item As String In My.Settings.historycollection
                        writearray.Items.Add(item)
                    Next
                    writearray.Items.Add("</History>")
                End If

            End If

            If CheckBox3.CheckState = CheckState.Checked Then
                writearray.Items.Add("<Searchengineurl>")
                For i As Integer = 0 To My.Settings.searchprovidordb.Count - 1
                    If My.Settings.searchprovidordb.Item(i).ToString = My.Settings.currentsearchengine.ToString Then
                        writearray.Items.Add(My.Settings.searchenginestringcollection.Item(i).ToString)
                    End If
                Next
                writearray.Items.Add("</Searchengineurl>")
                'writing homepage and popblocker on codes

                writearray.Items.Add("<Popupblocker>")
                writearray.Items.Add(My.Settings.popupblocker.ToString)
                writearray.Items.Add("</Popupblocker>")
                writearray.Items.Add("<Homepage>")
                writearray.Items.Add(My.Settings.homepage.ToString)
                writearray.Items.Add("</Homepage>")
                writearray.Items.Add("<Useragent>")
                If My.Settings.newua.Length <= 0 Then writearray.Items.Add("Mozilla/5.0 (# , DORRODEXSoftwareEngine/R9, Awesomium/1.7.1) AppleWebKit/537.15 (KHTML, like Gecko) Chrome/26.0 RenriVo/$ Safari/537.15 Firefox/20.0") Else writearray.Items.Add(My.Settings.newua)
                writearray.Items.Add("</Useragent>")
            End If

            Dim file As System.IO.StreamWriter = System.IO.File.CreateText((TextBox1.Text))

            For Each item As String In writearray.Items
                _crypto = New DORRODEX_ENCY_SYSTEM.Crypto
                Dim encryptedstring As String = _crypto.EncryptStringToBase64String(item, _crypto.gkey(paskey))
                file.WriteLine(encryptedstring)
            Next
            file.Close()
            MsgBox("Backup process successfully completed!" & vbCrLf & "Backup Synced to File:" & vbCrLf & (TextBox1.Text) & vbCrLf & vbCrLf & "Backup Synced on: " & dayz & " at " & timez & vbCrLf & vbCrLf & "Backup Maker: DORRODEX Backup Manager" & vbCrLf & "Ver: " & appvers, MsgBoxStyle.Information)
            enableall()
            decheght()
            ProgressBar1.Hide()
            Label1.Hide()


        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Critical)


        End Try
    End Sub
    ''' <summary>
    ''' Grows the form 3 pixels per pass until its height exceeds 573. From Load's 527, fifteen
    ''' passes reach 572, which is not enough, and the sixteenth stops at 575.
    ''' </summary>
    Private Sub incheight()
        Button2.Hide()
        Button3.Hide()
        Do Until Me.Height > 573

            Me.Height += 3


        Loop
        Button2.Show()
        Button3.Show()
    End Sub
    Private Sub decheght()
        Button2.Hide()
        Button3.Hide()


        Button2.Show()
        Button3.Show()
    End Sub
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' CheckBox4 counts toward the selection check here.
        If CheckBox1.CheckState = CheckState.Unchecked And CheckBox2.CheckState = CheckState.Unchecked And CheckBox3.CheckState = CheckState.Unchecked And CheckBox4.CheckState = CheckState.Unchecked Then

            MsgBox("Please select one or more information to backup!", MsgBoxStyle.Critical)

        Else
            Call incheight()

            ProgressBar1.Show()
            Label1.Show()
            disbleall()
            ' InputBox returns an empty string on Cancel as well as on a blank entry, so both lead
            ' to the Nouserpass marker. The prompt is modal, so Timer1 starts only after it
            ' closes.
            userpass = InputBox("Please enter a strong passkey to protect backup from unauthorised access. This passkey will be asked at the time of restoration." & vbCrLf & vbCrLf & "Leave it blank if you don't want to add a passkey!", "Backup Security Pass:")
            Timer1.Enabled = True

        End If
    End Sub
    ''' <summary>
    ''' Idle state: the choices and Start are usable and Stop is disabled. disbleall sets the exact
    ''' opposite while a backup runs.
    ''' </summary>
    Private Sub enableall()
        Panel2.Enabled = True
        Panel3.Enabled = True

        Button2.Enabled = True
        Button3.Enabled = False
    End Sub
    Private Sub disbleall()

        Panel2.Enabled = False
        Panel3.Enabled = False

        Button2.Enabled = False
        Button3.Enabled = True

    End Sub
    ''' <summary>
    ''' Stopping only has an effect while Timer1 is still counting, because dowork runs inside the
    ''' final tick. Resetting the bar to 0 makes the next run count from the start.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Dim answer As Integer
        answer = MsgBox("Are you sure you want to stop the backup process?", MsgBoxStyle.YesNo)
        If answer = vbYes Then
            ProgressBar1.Hide()
            Label1.Hide()
            decheght()
            enableall()
            Timer1.Enabled = False
            ProgressBar1.Value = 0
        End If
    End Sub


    ''' <summary>
    ''' TextBox1 changes only when the user confirms; Cancel keeps the previous path. The suggested
    ''' name uses the local date, like the Load default.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim op As New SaveFileDialog
        op.Title = "Save Backup As"
        op.Filter = "DORRODEX Backup File(*.yrcbck)|*.yrcbck"
        op.FileName = "backup-" & (My.Computer.Clock.LocalTime.Date.Day.ToString) & "-" & (My.Computer.Clock.LocalTime.Date.Month.ToString) & "-" & (My.Computer.Clock.LocalTime.Date.Year.ToString)
        If op.ShowDialog = DialogResult.Cancel Then Exit Sub
        TextBox1.Text = op.FileName
    End Sub

    ''' <summary>
    ''' From 0 the value climbs 4 per tick and reaches 100 after 25 ticks. The next tick sees 100
    ''' &gt;= 98, stops the timer and runs dowork.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        If ProgressBar1.Value >= 98 Then
            Timer1.Enabled = False
            Call dowork()
        Else
            ProgressBar1.Value += 4

        End If
        ' The status text depends on the value alone, checking the highest threshold first, so 100
        ' reads "Finishing Backup..." and 4 reads "Collecting information on backup algorythm...".
        ' Values below 2 leave the label unchanged.
        If ProgressBar1.Value > 95 Then
            Label1.Text = "Finishing Backup..."
        ElseIf ProgressBar1.Value > 85 Then
            Label1.Text = "Writing to file..."
        ElseIf ProgressBar1.Value > 77 Then
            Label1.Text = "Signing the packets..."
        ElseIf ProgressBar1.Value > 62 Then
            Label1.Text = "Encrypting the packets..."
        ElseIf ProgressBar1.Value > 50 Then
            Label1.Text = "Tagging the bundles..."
        ElseIf ProgressBar1.Value > 43 Then
            Label1.Text = "Classifying information into bundles..."
        ElseIf ProgressBar1.Value > 35 Then
            Label1.Text = "Sorting the stack..."
        ElseIf ProgressBar1.Value > 26 Then
            Label1.Text = "Making neccessary adjustments..."
        ElseIf ProgressBar1.Value > 15 Then
            Label1.Text = "Copying item(s) to be copied..."
        ElseIf ProgressBar1.Value > 5 Then
            Label1.Text = "Checking PC strength..."
        ElseIf ProgressBar1.Value > 1 Then
            Label1.Text = "Collecting information on backup algorythm..."
        End If
    End Sub

End Class
End Namespace
