<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class UpdtTests
    Shared ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "updt-tests")
    Shared ReadOnly Port As Integer = FreePort()
    ' Where Form1_Load downloads the text to.
    Shared ReadOnly Downloaded As String = Application.StartupPath & "\update.txt"

    Shared Sub New()
        IO.Directory.CreateDirectory(IO.Path.Combine(Folder, "app", "5"))
        ' Serve never returns, so it runs on a background thread that does not keep the test
        ' process alive. The shared constructor starts it once for all tests in the class.
        Dim server As New Thread(Sub() UpdateServer.Program.Serve(Folder, Port)) With {.IsBackground = True}
        server.Start()
    End Sub

    Private Shared Function FreePort() As Integer
        ' Port 0 makes the system pick a free port, which is read back and released so a listener
        ' can bind it later.
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
    End Function

    ' Shows Form1 while the update server answers text (Nothing: no server is reached); exited says
    ' whether the form was closed by Application.Exit.
    Private Shared Function Show(text As String, ByRef exited As Boolean) As updt.Form1
        IO.File.WriteAllText(IO.Path.Combine(Folder, "app", "5", "update.txt"), text)
        IO.File.Delete(Downloaded)
        ' With no text, the proxy points at a newly probed port that nothing listens on, so the
        ' download fails as if the server were unreachable.
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & If(text Is Nothing, FreePort(), Port))
        Dim form As New updt.Form1()
        Dim closedByExit As Boolean = False
        ' Attached before Show because the load that runs during Show may already call
        ' Application.Exit. The local copy is needed because a lambda cannot capture a ByRef
        ' parameter.
        AddHandler form.FormClosing, Sub(sender, e) closedByExit = e.CloseReason = CloseReason.ApplicationExitCall
        form.Show()
        exited = closedByExit
        Return form
    End Function

    <Fact>
    Public Sub OffersAnUpdateWhenTheTextSaysSo()
        Dim exited As Boolean
        Using form As updt.Form1 = Show("Version 6 is out", exited)
            Assert.False(exited)
            Assert.True(form.Opacity > 0)
            Assert.True(form.Button5.Visible)
            Assert.Equal("Update Is Available", form.Label1.Text)
            Assert.False(IO.File.Exists(Downloaded))
        End Using
    End Sub

    ' The updater lies beside the running program (here the test host), and is found there from
    ' another working folder.
    <Fact>
    Public Sub UpdateNowStartsTheUpdater()
        Dim exited As Boolean
        Dim ownFolder As String = Environment.CurrentDirectory
        Dim updater As String = IO.Path.Combine(Application.StartupPath, "Update - Hotspoter.exe")
        IO.File.Copy(IO.Path.Combine(ownFolder, "Update - Hotspoter.exe"), updater, True)
        Using form As updt.Form1 = Show("Version 6 is out", exited)
            Environment.CurrentDirectory = Folder
            Try
                IO.File.Delete("updater.log")
                form.Button5.PerformClick()
                ' Polls for up to 100 × 100 ms, ten seconds in all, since the updater runs as its
                ' own process and writes its log some time after the click.
                For wait As Integer = 1 To 100
                    If IO.File.Exists("updater.log") Then Exit For
                    Thread.Sleep(100)
                Next
                Assert.StartsWith("Updater started", IO.File.ReadAllText("updater.log"))
            Finally
                ' Runs even when the assertion fails, so later tests see the original working
                ' folder and no leftover updater copy.
                Environment.CurrentDirectory = ownFolder
                IO.File.Delete(updater)
            End Try
        End Using
    End Sub

    <Theory>
    <InlineData("Your Version Is Up To Date !")>
    <InlineData(Nothing)>
    Public Sub StaysHiddenAndExitsWhenUpToDateOrUnreachable(text As String)
        Dim exited As Boolean
        Using form As updt.Form1 = Show(text, exited)
            Assert.True(exited)
            Assert.Equal(0.0, form.Opacity)
            Assert.False(form.Button5.Visible)
            Assert.False(IO.File.Exists(Downloaded))
        End Using
    End Sub
End Class
