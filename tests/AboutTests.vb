''' <summary>
''' Runs the UpdateSite server on a background thread over a fresh temp folder and makes it the
''' default web proxy, so About's version check reads a local file while keeping the update site's
''' address. Three checks follow: one served version gives "up to date" with vNumber in black, a
''' later one gives the new-version text in red, and a proxy port with nothing listening gives the
''' error text in red. Dispose clears the proxy after FormsTest closes the forms, so later tests
''' request directly.
''' </summary>
Public Class AboutTests
    Inherits FormsTest

    Public Overrides Sub Dispose()
        MyBase.Dispose()
        Net.WebRequest.DefaultWebProxy = Nothing
    End Sub

    <Fact>
    Public Sub ComparesTheServedVersionWithTheLabelOrTellsOfAnError()
        ' Serve drops the path's leading slash and combines the rest with its folder, so the inner
        ' jubiho folder is where a request for /jubiho/version.xml is looked up.
        Dim site = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName(), "jubiho")).Parent.FullName
        Dim port = FreePort()
        ' Serve never returns, so the thread is marked background to let the test process end.
        Dim server As New Threading.Thread(Sub() UpdateSite.UpdateSite.Serve(site, port)) With {.IsBackground = True}
        server.Start()
        ' The update site's address stays; the stand-in is its proxy, as http_proxy makes it.
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("127.0.0.1", port)

        ' The server reads the file again on every request, so rewriting it changes what the next
        ' check sees.
        IO.File.WriteAllText(site & "/jubiho/version.xml", "<?xml version=""1.0""?>" & vbLf & "<Jubiho LastVersion=""Version 1.1"" />")
        Dim about = CheckedAbout()
        Assert.Equal("Jubiho is up to date", about.vInformation.Text)
        Assert.Equal(Color.Black, about.vNumber.ForeColor)

        IO.File.WriteAllText(site & "/jubiho/version.xml", "<?xml version=""1.0""?>" & vbLf & "<Jubiho LastVersion=""Version 1.2"" />")
        about = CheckedAbout()
        Assert.Equal("New version is out! Visit the Web site and download", about.vInformation.Text)
        Assert.Equal(Color.Red, about.vNumber.ForeColor)

        ' FreePort has already stopped its listener, so the proxy connection fails.
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("127.0.0.1", FreePort())
        about = CheckedAbout()
        Assert.Equal("An error occured while checking the update", about.vInformation.Text)
        Assert.Equal(Color.Red, about.vInformation.ForeColor)
    End Sub

    ' Opens About anew and waits for its check, which runs on its timer.
    Private Function CheckedAbout() As Global.Jubiho.About
        ' Disposing the previous About lets the default instance be created anew, so its check
        ' runs again.
        CloseForms()
        Dim about = Global.Jubiho.My.MyProject.Forms.About
        about.Show()
        Dim giveUp = DateTime.Now.AddSeconds(20)
        ' DoEvents lets About's timer tick on this thread; the 20-second limit turns a stalled
        ' check into failed asserts, not a hung test.
        Do While about.vInformation.Text = "Checking new versions..." AndAlso DateTime.Now < giveUp
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return about
    End Function

    Private Function FreePort() As Integer
        ' Port 0 lets the system pick an unused port, which is read back and then released.
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        FreePort = CType(listener.LocalEndpoint, Net.IPEndPoint).Port
        listener.Stop()
    End Function
End Class
