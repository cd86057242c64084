Imports System.Collections.ObjectModel
Imports System.Drawing
Imports System.Net
Imports System.Reflection
Imports System.Reflection.Emit
Imports Microsoft.VisualBasic.ApplicationServices

' Forms of several parts are made in one process: one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests of several parts share: stand-in programs, a local web site and a UI thread.
''' </summary>
Friend Module TestSupport
    Friend Function PumpUntil(condition As Func(Of Boolean), seconds As Double) As Boolean
        Dim limit As DateTime = DateTime.Now.AddSeconds(seconds)
        While Not condition() AndAlso DateTime.Now < limit
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Return condition()
    End Function

    ''' <summary>
    ''' Runs a program's Startup handler with args, as its application framework raises it;
    ''' returns the main form the program has then, and whether the start was cancelled.
    ''' </summary>
    Friend Function RunStartup(app As WindowsFormsApplicationBase, ByRef cancelled As Boolean, args As String()) As Form
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        Dim e As New StartupEventArgs(New ReadOnlyCollection(Of String)(args))
        app.GetType().GetMethod("MyApplication_Startup", flags).Invoke(app, {app, e})
        cancelled = e.Cancel
        Return CType(GetType(WindowsFormsApplicationBase).GetProperty("MainForm", flags).GetValue(app), Form)
    End Function

    ''' <summary>Saves a managed program <paramref name="name"/>.exe into folder that writes its arguments to marker.</summary>
    Friend Sub WriteStandIn(folder As String, name As String, marker As String)
        Dim ab As AssemblyBuilder = AppDomain.CurrentDomain.DefineDynamicAssembly(New AssemblyName(name), AssemblyBuilderAccess.Save, folder)
        Dim tb As TypeBuilder = ab.DefineDynamicModule(name, name & ".exe").DefineType("StandIn", TypeAttributes.Public)
        Dim main As MethodBuilder = tb.DefineMethod("Main", MethodAttributes.Public Or MethodAttributes.Static, Nothing, {GetType(String())})
        Dim il As ILGenerator = main.GetILGenerator()
        il.Emit(OpCodes.Ldstr, marker)
        il.Emit(OpCodes.Ldstr, " ")
        il.Emit(OpCodes.Ldarg_0)
        il.Emit(OpCodes.Call, GetType(String).GetMethod("Join", {GetType(String), GetType(String())}))
        il.Emit(OpCodes.Call, GetType(IO.File).GetMethod("WriteAllText", {GetType(String), GetType(String)}))
        il.Emit(OpCodes.Ret)
        tb.CreateType()
        ab.SetEntryPoint(main, PEFileKinds.ConsoleApplication)
        ab.Save(name & ".exe")
    End Sub

    Private site As String

    ''' <summary>
    ''' A web site on 127.0.0.1 whose every page is titled after its path: /home gives "Page home".
    ''' It answers on its own thread, one request at a time.
    ''' </summary>
    Friend Function LocalSite() As String
        If site Is Nothing Then
            Dim listener As New Sockets.TcpListener(IPAddress.Loopback, 0)
            listener.Start()
            Dim serve As New Threading.Thread(
                Sub()
                    While True
                        Using client As Sockets.TcpClient = listener.AcceptTcpClient(), stream As IO.Stream = client.GetStream()
                            Dim reader As New IO.StreamReader(stream)
                            Dim path As String = reader.ReadLine().Split(" "c)(1)
                            While reader.ReadLine() <> ""
                            End While
                            Dim body As String = "<html><head><title>Page " & path.Trim("/"c) & "</title></head><body>local</body></html>"
                            Dim page As Byte() = System.Text.Encoding.UTF8.GetBytes("HTTP/1.0 200 OK" & vbCrLf & "Content-Type: text/html" & vbCrLf & "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf & body)
                            stream.Write(page, 0, page.Length)
                        End Using
                    End While
                End Sub) With {.IsBackground = True}
            serve.Start()
            site = "http://127.0.0.1:" & CType(listener.LocalEndpoint, IPEndPoint).Port
        End If
        Return site
    End Function

    Private ui As Form

    ''' <summary>
    ''' Runs body on one long-lived thread with its own message loop, as a program's forms run.
    ''' The loop's own window, off screen, stays open as another program window would.
    ''' </summary>
    Friend Sub OnUiThread(body As Action)
        If ui Is Nothing Then
            Dim ready As New Threading.ManualResetEvent(False)
            Dim loopThread As New Threading.Thread(
                Sub()
                    ui = New Form With {.ShowInTaskbar = False, .StartPosition = FormStartPosition.Manual, .Location = New Point(-2000, -2000)}
                    AddHandler ui.Shown, Sub() ready.Set()
                    Application.Run(ui)
                End Sub) With {.IsBackground = True}
            loopThread.SetApartmentState(Threading.ApartmentState.STA)
            loopThread.Start()
            ready.WaitOne()
        End If
        Dim failure As Exception = Nothing
        ui.Invoke(Sub()
                      Try
                          body()
                      Catch ex As Exception
                          failure = ex
                      End Try
                  End Sub)
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub
End Module
