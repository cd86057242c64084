Imports System.Collections.Specialized
Imports System.Reflection
Imports RENRIVO

''' <summary>
''' Part 004 (the browser): the rules its backups and downloads rest on, and their error paths.
''' </summary>
Public Class Part004DataTests
    Private ReadOnly settings As Global.My.MySettings = Global.My.MySettings.Default

    ''' <summary>
    ''' A passkey-protected backup made by the saver holds none of its text in the clear, and the
    ''' opener, given that passkey, brings back every setting the saver wrote.
    ''' </summary>
    <Fact>
    Public Sub BackupWithPasskeyRestoresTheSavedSettings()
        Dim names As String() = {"bkmcollection", "historycollection", "homepage", "popupblocker", "newua", "currentsearchengine", "currentsearchstring"}
        Dim before As Dictionary(Of String, Object) = names.ToDictionary(Function(n) n, Function(n) settings(n))
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName() & ".yrcbck")
        Try
            settings.bkmcollection = New StringCollection From {LocalSite() & "/bookmark"}
            settings.historycollection = New StringCollection From {LocalSite() & "/visited"}
            settings.homepage = LocalSite() & "/saved-home"
            settings.popupblocker = True
            settings.newua = "SavedAgent/1.0"
            settings.currentsearchengine = "Bing"
            OnUiThread(Sub()
                           Using saver As New backupmanagersaver
                               saver.userpass = "s3cret-pass"
                               For Each box As CheckBox In {saver.CheckBox1, saver.CheckBox2, saver.CheckBox3}
                                   box.Checked = True
                               Next
                               saver.dowork(file)
                           End Using
                       End Sub)
            Dim written As String = IO.File.ReadAllText(file)
            Assert.DoesNotContain("s3cret-pass", written)
            Assert.DoesNotContain("saved-home", written)

            settings.bkmcollection = New StringCollection
            settings.historycollection = New StringCollection
            settings.homepage = LocalSite() & "/changed"
            settings.popupblocker = False
            settings.newua = ""
            settings.currentsearchengine = "Google"
            Dim restored As Boolean
            OnUiThread(Sub()
                           Using opener As New backupmanageropener
                               opener.passkey = "s3cret-pass"
                               For Each box As CheckBox In {opener.CheckBox1, opener.CheckBox2, opener.CheckBox3}
                                   box.Checked = True
                               Next
                               restored = opener.restore(file)
                           End Using
                       End Sub)
            Assert.True(restored)
            Assert.Equal({LocalSite() & "/bookmark"}, settings.bkmcollection.Cast(Of String))
            Assert.Equal({LocalSite() & "/visited"}, settings.historycollection.Cast(Of String))
            Assert.Equal(LocalSite() & "/saved-home", settings.homepage)
            Assert.True(settings.popupblocker)
            Assert.Equal("SavedAgent/1.0", settings.newua)
            Assert.Equal("Bing", settings.currentsearchengine)
        Finally
            For Each n As String In names
                settings(n) = before(n)
            Next
            settings.Save()
            IO.File.Delete(file)
        End Try
    End Sub

    ''' <summary>Text encrypted under one key is not given back under another.</summary>
    <Fact>
    Public Sub CryptoWithAWrongKeyDoesNotGiveBackTheText()
        Dim crypto As New DORRODEX_ENCY_SYSTEM.Crypto
        Dim sealed As String = crypto.EncryptStringToBase64String("bookmark list", crypto.gkey("right key"))
        Assert.Equal("bookmark list", crypto.DecryptStringFromBase64String(sealed, "YRCG", crypto.gkey("right key")))
        Dim opened As String = Nothing
        Try
            opened = crypto.DecryptStringFromBase64String(sealed, "YRCG", crypto.gkey("wrong key"))
        Catch ex As System.Security.Cryptography.CryptographicException
        End Try
        Assert.NotEqual("bookmark list", opened)
    End Sub

    ''' <summary>
    ''' Starts a download as the browser's callers do, answering the folder dialog the item asks
    ''' with folder (through Mono's dialog form, whose owner is the FolderBrowserDialog); any other
    ''' modal box still open after 10 s is cancelled so that the test fails rather than waits.
    ''' </summary>
    Private Shared Function StartDownload(url As String, folder As String) As downloaditem
        Dim answer As New Timer With {.Interval = 50}
        Dim giveUp As DateTime = DateTime.Now.AddSeconds(10)
        AddHandler answer.Tick, Sub()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        Dim owner As FieldInfo = f.GetType().GetField("owner", BindingFlags.Instance Or BindingFlags.NonPublic)
                                        Dim dialog = TryCast(owner?.GetValue(f), FolderBrowserDialog)
                                        If dialog IsNot Nothing Then
                                            answer.Stop()
                                            dialog.SelectedPath = folder
                                            f.DialogResult = DialogResult.OK
                                        ElseIf f.Modal AndAlso DateTime.Now > giveUp Then
                                            f.DialogResult = DialogResult.Cancel
                                        End If
                                    Next
                                End Sub
        answer.Start()
        Dim item As New downloaditem
        item.initiatedownload(New Uri(url))
        answer.Dispose()
        Global.My.MyProject.Forms.downloadmanager.Panel2.Controls.Add(item)
        Global.My.MyProject.Forms.downloadmanager.Show()
        Return item
    End Function

    ''' <summary>
    ''' Closes the download manager. Mono's NotifyIcon(container) does not join the container, so
    ''' the form's Dispose leaves its tray icon, whose balloon would fail when finalized at exit.
    ''' </summary>
    Private Shared Sub CloseDownloadManager()
        OnUiThread(Sub()
                       Global.My.MyProject.Forms.downloadmanager.NotifyIcon1.Dispose()
                       Global.My.MyProject.Forms.downloadmanager = Nothing
                   End Sub)
    End Sub

    ''' <summary>A download lands in the chosen folder with the bytes served, and the item says it is done.</summary>
    <Fact>
    Public Sub DownloadLandsInTheChosenFolderAndReportsDone()
        Dim folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        Dim served As Byte() = New Net.WebClient().DownloadData(LocalSite() & "/file.bin")
        Try
            OnUiThread(Sub()
                           Dim item As downloaditem = StartDownload(LocalSite() & "/file.bin", folder)
                           Assert.True(PumpUntil(Function() item.LabelX3.Text.StartsWith("Done on"), 20), item.LabelX3.Text)
                           Assert.True(item.Button2.Enabled)
                           Assert.False(Global.My.MyProject.Forms.downloadmanager.isdownloading)
                       End Sub)
            Assert.Equal(served, IO.File.ReadAllBytes(IO.Path.Combine(folder, "file.bin")))
        Finally
            CloseDownloadManager()
            IO.Directory.Delete(folder, True)
        End Try
    End Sub

    ''' <summary>A download that can't be fetched says it failed, offers a retry and leaves no file.</summary>
    <Fact>
    Public Sub DownloadFromANoServerAddressReportsFailure()
        Dim folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        Try
            OnUiThread(Sub()
                           Dim item As downloaditem = StartDownload("http://127.0.0.1:1/missing.bin", folder)
                           Assert.True(PumpUntil(Function() item.LabelX3.Text.StartsWith("Download failed"), 20), item.LabelX3.Text)
                           Assert.True(item.Button4.Visible)
                       End Sub)
            Assert.Empty(IO.Directory.GetFiles(folder))
        Finally
            CloseDownloadManager()
            IO.Directory.Delete(folder, True)
        End Try
    End Sub
End Class
