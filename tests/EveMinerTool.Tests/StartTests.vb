Imports System.Net.Sockets

Public Class StartTests

    <Fact>
    Public Sub StartShowsSplashThenMainWindowTitledWithVersionAndCopyright()
        ' The splash screen is created directly on the worker thread, outside Start, so it runs
        ' without the Var reset or the data file copy.
        Run(Sub()
                Dim Splash As New SplashScreen
                Splash.Show()
                Assert.Equal("Version 1.4.0.0", Splash.Version.Text)
                Assert.Equal("Copyright (c)2006-2008 BrateRen", Splash.Copyright.Text)
                Splash.Close()
            End Sub)
        Dim Main As frmMainMDI = Start(language:=LangFile)
        Assert.Equal("Eve Miner Tool  1.4.0.0   Copyright (c)2006-2008 BrateRen", Main.Text)
    End Sub

    <Fact>
    Public Sub AboutShowsProgramInformationAndCloses()
        Dim Main As frmMainMDI = Start(language:=LangFile)
        Run(Sub()
                Main.AboutToolStripMenuItem1.PerformClick()
                Dim About As frmAbout = Main.MdiChildren.OfType(Of frmAbout).Single
                Assert.Equal("Eve Miner Tool", About.lblProduct.Text)
                Assert.Equal("Version 1.4.0.0", About.lblVersion.Text)
                Assert.Equal("Copyright (c)2006-2008 BrateRen", About.lblCopyright.Text)
                Assert.NotEmpty(About.lblDescription.Text)
                About.OKButton.PerformClick()
                Assert.Empty(Main.MdiChildren.OfType(Of frmAbout))
            End Sub)
    End Sub

    ' Mono sends the program's web requests to the server in http_proxy; the site's stand-in
    ' listens there. The proxy is read once per process, so every case uses the same port.
    Private Shared ReadOnly SitePort As Integer = FreePort()

    ''' <summary>
    ''' Port 0 lets the system choose a free loopback port. The listener is stopped at once so
    ''' VersionSite can bind that port, and http_proxy points at it before any case sends a request.
    ''' </summary>
    Private Shared Function FreePort() As Integer
        Dim Probe As New TcpListener(Net.IPAddress.Loopback, 0)
        Probe.Start()
        FreePort = CType(Probe.LocalEndpoint, Net.IPEndPoint).Port
        Probe.Stop()
        Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & FreePort)
    End Function

    ''' <summary>
    ''' With published Nothing no site is started, so nothing listens on the proxy port and the
    ''' program's request fails.
    ''' </summary>
    Private Function CheckVersion(ByVal published As String) As frmcheckver
        Dim Site As Process = Nothing
        If published IsNot Nothing Then
            ' VersionSite is given the port and the version to publish as arguments; the path is
            ' quoted in case the folder holds spaces.
            Site = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(Folder, "VersionSite.exe") & """ " & SitePort & " " & published) With {.UseShellExecute = False})
            Dim Tries As Integer = 0
            Do
                Try
                    Using New TcpClient("127.0.0.1", SitePort)
                    End Using
                    Exit Do
                Catch ex As SocketException When Tries < 100
                    Tries += 1
                    Threading.Thread.Sleep(100)
                End Try
            Loop
        End If
        Try
            Dim Main As frmMainMDI = Start(language:=LangFile)
            Dim Check As frmcheckver = OpenChild(Of frmcheckver)(Main, Main.CheckForNewVersionToolStripMenuItem)
            Assert.Equal("Installed version : 1.4.0.0", Check.lblInstalled.Text)
            Return Check
        Finally
            ' This also runs when Start or an assertion throws, so no site process outlives its
            ' case.
            If Site IsNot Nothing Then Site.Kill()
        End Try
    End Function

    <Fact>
    Public Sub CheckForNewVersionFindsNewerPublishedVersion()
        Dim Check As frmcheckver = CheckVersion("1.5.0.0")
        Assert.Equal("Published version : 1.5.0.0", Check.lblPublished.Text)
        Assert.Equal("A newer version is available.", Check.lblResult.Text)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub CheckForNewVersionSaysCurrentWhenSameVersionIsPublished()
        Dim Check As frmcheckver = CheckVersion("1.4.0.0")
        Assert.Equal("Published version : 1.4.0.0", Check.lblPublished.Text)
        Assert.Equal("Eve Miner Tool is up to date.", Check.lblResult.Text)
    End Sub

    <Fact>
    Public Sub CheckForNewVersionSaysSiteCantBeReachedAndStaysOpen()
        Dim Check As frmcheckver = CheckVersion(Nothing)
        ' Assert.Single demands exactly one message box; only its opening is fixed, so any text
        ' after it may vary.
        Assert.StartsWith("The Eve Miner Tool site can't be reached.", Assert.Single(Messages))
        Assert.Equal("Published version : unknown", Check.lblPublished.Text)
        ' The check window must stay open after the error message has been closed.
        Assert.True(Check.Visible)
    End Sub
End Class
