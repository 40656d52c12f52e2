Imports System.IO
Imports System.Net
Imports System.Threading

Public Class VendorTests

    ' Answers each request that arrives through the proxy setting with the given body (with no
    ' body nothing listens), clicks "Ověřit aktualizace" the given number of times and returns the
    ' last message box's text and the address that was asked for.
    Private Shared Function CheckForUpdate(body As String, Optional clicks As Integer = 1) As String()
        ' Binding a TcpListener to port 0 makes the OS pick a free loopback port. It is stopped at
        ' once so that HttpListener can take that number.
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Dim requested As String = Nothing
        Dim listener As New HttpListener()
        ' The "*" host prefix accepts any Host header, so requests the proxy forwards for a remote
        ' name still arrive here.
        listener.Prefixes.Add("http://*:" & port & "/")
        ' With no body the listener is never started, so the proxy port refuses connections and
        ' GetContext throws, which ends the thread at once.
        If body IsNot Nothing Then listener.Start()
        Dim server As New Thread(
            Sub()
                Try
                    While True
                        Dim context = listener.GetContext()
                        ' Requests sent through a proxy carry the absolute URL, so Url.Host is the
                        ' site the app asked for, not localhost. Each request overwrites this, so
                        ' only the last one is kept.
                        requested = context.Request.Url.Host & context.Request.Url.AbsolutePath
                        Dim bytes = Text.Encoding.UTF8.GetBytes(body)
                        context.Response.ContentLength64 = bytes.Length
                        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
                        ' Closing each response lets the loop serve further clicks. The loop ends
                        ' only when Stop in the Finally makes GetContext throw, and the empty
                        ' Catch absorbs that.
                        context.Response.Close()
                    End While
                Catch ex As Exception
                End Try
            End Sub)
        server.Start()
        Dim savedProxy = WebRequest.DefaultWebProxy
        ' DefaultWebProxy is process-wide, which is why the previous value is saved above and
        ' restored in Finally.
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & port)
        Try
            Using form As New WindowsApp2.Form1()
                form.Show()
                ' Button.PerformClick does nothing unless the button can be selected, and a
                ' control on an unselected tab page is not visible, so this tab must be shown
                ' first.
                form.TabControl1.SelectedTab = form.TabPage3
                Dim message As String = Nothing
                For click = 1 To clicks
                    message = ClickAndReadMessage(form.Button1)
                Next
                Return {message, requested}
            End Using
        Finally
            WebRequest.DefaultWebProxy = savedProxy
            listener.Stop()
            ' Join returns once Stop has made the server thread's GetContext throw.
            server.Join()
        End Try
    End Function

    ' MsgBox opens a modal box; a timer started before the click reads its text and closes it.
    Private Shared Function ClickAndReadMessage(button As Button) As String
        Dim message As String = Nothing
        ' A Forms timer ticks on the UI thread, and the modal box keeps pumping messages, so Tick
        ' runs while PerformClick is still inside MsgBox.
        Using timer As New System.Windows.Forms.Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    For Each open As Form In Application.OpenForms
                        ' Only a form whose type declares a non-public instance field with this
                        ' name is read and closed. If none ever opens, message stays Nothing.
                        Dim field = open.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                        If field IsNot Nothing Then
                            message = CStr(field.GetValue(open))
                            timer.Stop()
                            open.Close()
                            Exit For
                        End If
                    Next
                End Sub
            timer.Start()
            button.PerformClick()
        End Using
        Return message
    End Function

    Private Shared Function Stubs(ParamArray parts As String()) As String
        ' This climbs five folders up from the test output folder to "stubs". For example,
        ' Stubs("browser") gives the full path of stubs/browser.
        Return Path.GetFullPath(Path.Combine({AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "stubs"}.Concat(parts).ToArray()))
    End Function

    <Fact>
    Public Sub UpdateCheckSaysCurrentWithTheVendorStandInsVersionFile()
        ' The expected reply is the stub file's own text. The second element checks the host and
        ' path that the app requested.
        Assert.Equal({"Používáte aktuální verzi aplikace", "www.vendor-site.example/x.txt"},
                     CheckForUpdate(File.ReadAllText(Stubs("vendor-site", "http:", "www.vendor-site.example", "x.txt"))))
    End Sub

    <Fact>
    Public Sub UpdateCheckSaysNewVersionWhenVendorNamesAnother()
        Assert.Equal("Nová verze aplikace je k dispozici na www.vendor-site.example", CheckForUpdate("Current version: 2019.8")(0))
    End Sub

    <Fact>
    Public Sub UpdateCheckStillAnswersOnTheThirdClick()
        ' Three clicks check that the server keeps answering and that each click still shows a
        ' box.
        Assert.Equal("Používáte aktuální verzi aplikace", CheckForUpdate("Current version: 2019.9", 3)(0))
    End Sub

    <Fact>
    Public Sub UpdateCheckReportsNoConnectionWhenVendorCannotBeReached()
        Assert.Equal("Žádné připojeni k internetu!", CheckForUpdate(Nothing)(0))
    End Sub

    <Fact>
    Public Sub LinkOnMTabOpensLampVendorInBrowserStandIn()
        Dim log = Path.GetTempFileName()
        Dim savedPath = Environment.GetEnvironmentVariable("PATH")
        ' Putting stubs/browser first on PATH makes a program started by name resolve there first.
        Environment.SetEnvironmentVariable("PATH", Stubs("browser") & Path.PathSeparator & savedPath)
        Environment.SetEnvironmentVariable("BROWSER_STUB_LOG", log)
        Try
            Using form As New WindowsApp2.Form1()
                ' OnLinkClicked is protected, so reflection raises LinkClicked for the first link
                ' without showing the form.
                Dim onLinkClicked = GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                onLinkClicked.Invoke(form.LinkLabel1, {New LinkLabelLinkClickedEventArgs(form.LinkLabel1.Links(0))})
            End Using
            ' The launched process writes the log on its own, so the log is polled every 100 ms
            ' for up to 10 seconds. If it is still empty after that, the Assert fails.
            Dim deadline = Date.Now.AddSeconds(10)
            While File.ReadAllText(log) = "" AndAlso Date.Now < deadline
                Thread.Sleep(100)
            End While
            Assert.Equal("browser stand-in: open http://www.lamp-vendor.example", File.ReadAllText(log).Trim())
        Finally
            Environment.SetEnvironmentVariable("PATH", savedPath)
            Environment.SetEnvironmentVariable("BROWSER_STUB_LOG", Nothing)
            File.Delete(log)
        End Try
    End Sub
End Class
