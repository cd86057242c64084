Imports System.IO
Imports System.Reflection

Public Class RegisterServiceTests
    Private Shared ReadOnly Types As String() = {"html", "css", "htm", "js", "php", "yhtml", "yrcdat"}

    ''' <summary>
    ''' The program, started as a user starts it, registers the seven types to the browser in its
    ''' own folder and ends. Mono keeps the machine registry as files under MONO_REGISTRY_PATH.
    ''' </summary>
    <Fact>
    Public Sub StartRegistersEveryTypeAndEnds()
        Dim store = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Dim exe = GetType(OBNEZO.Form1).Assembly.Location
        Dim info As New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False}
        info.EnvironmentVariables("MONO_REGISTRY_PATH") = store
        Using p = Process.Start(info)
            Assert.True(p.WaitForExit(60000))
        End Using
        Dim command = Path.GetDirectoryName(exe) & "\DORRODEX Weblink.exe ""%l"" "
        For Each t In Types
            Assert.Contains(">" & t & "<", File.ReadAllText(Path.Combine(store, "ClassesRoot", "." & t, "values.xml")))
            Dim written = File.ReadAllText(Path.Combine(store, "ClassesRoot", t, "shell", "open", "command", "values.xml"))
            Assert.Contains(Security.SecurityElement.Escape(command), written)
        Next
    End Sub

    ''' <summary>
    ''' A write that throws stops the sequence and reports failure; what was written before stays.
    ''' </summary>
    <Fact>
    Public Sub FailedWriteReportsFailure()
        OnUiThread(Sub()
                       Dim store = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
                       Directory.CreateDirectory(Path.Combine(store, "ClassesRoot"))
                       ' A plain file where the "css" key must go makes its write throw.
                       File.WriteAllText(Path.Combine(store, "ClassesRoot", "css"), "")
                       Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", store)
                       Using form As New OBNEZO.Form1()
                           Dim registerprogram = GetType(OBNEZO.Form1).GetMethod("registerprogram", BindingFlags.NonPublic Or BindingFlags.Instance)
                           Assert.False(CBool(registerprogram.Invoke(form, Nothing)))
                       End Using
                       Assert.Equal("html", Microsoft.Win32.Registry.ClassesRoot.OpenSubKey(".html").GetValue(""))
                       Assert.Null(Microsoft.Win32.Registry.ClassesRoot.OpenSubKey(".htm"))
                   End Sub)
    End Sub
End Class
