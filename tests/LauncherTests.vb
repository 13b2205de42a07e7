Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Threading

''' <summary>The update server stand-in, run for the launcher tests and reached through http_proxy.</summary>
Public Class UpdateServerFixture
    Implements IDisposable

    ''' <summary>
    ''' Root folder handed to UpdateServer.exe; the version file and the 4 MiB patch are written
    ''' under its warlegacy subfolder, and tests rename or rewrite them there.
    ''' </summary>
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "warlegacy-server-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly server As Process

    Public Sub New()
        Directory.CreateDirectory(Path.Combine(Folder, "warlegacy", "patch"))
        ' A patch large enough that its download reports progress more than once.
        File.WriteAllBytes(Path.Combine(Folder, "warlegacy", "patch", "wl106a.exe"), New Byte(4 * 1024 * 1024 - 1) {})
        ' Listening on port 0 lets the system pick a free loopback port; the listener is stopped
        ' at once so the server process can bind that port.
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "UpdateServer.exe")
        server = Process.Start(New ProcessStartInfo(exe, $"{port} ""{Folder}""") With {.UseShellExecute = False})
        ' Set for the whole process, so every launcher created afterwards sends its HTTP requests
        ' to the local server.
        Environment.SetEnvironmentVariable("http_proxy", $"http://127.0.0.1:{port}")
        ' Up to 100 connect attempts 100 ms apart, about ten seconds; the loop ends on the first
        ' successful connect, and a server that never listens only shows up as failing tests.
        For i = 1 To 100
            Try
                Using client As New TcpClient("127.0.0.1", port)
                End Using
                Exit For
            Catch ex As SocketException
                Thread.Sleep(100)
            End Try
        Next
    End Sub

    ''' <summary>
    ''' The version the server reports; OpenLauncher writes it before each launcher is created.
    ''' </summary>
    Public Sub SetVersion(version As String)
        File.WriteAllText(Path.Combine(Folder, "warlegacy", "version"), version)
    End Sub

    ''' <summary>
    ''' Waits for the killed process to end before its folder is deleted.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        server.Kill()
        server.WaitForExit()
        Directory.Delete(Folder, True)
    End Sub
End Class

''' <summary>The launcher (updater form), with the update server stand-in running.</summary>
Public Class LauncherTests
    Inherits GameTest
    Implements IClassFixture(Of UpdateServerFixture)

    ''' <summary>
    ''' One fixture is shared by every test in this class, so a test that changes its files or the
    ''' proxy variable must put them back.
    ''' </summary>
    Private ReadOnly server As UpdateServerFixture
    Private ReadOnly oldCulture As CultureInfo = Thread.CurrentThread.CurrentCulture

    Public Sub New(server As UpdateServerFixture)
        Me.server = server
        ' Each test runs under de-DE unless it sets otherwise; Dispose restores the culture the
        ' thread had before.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
        ' The launcher keeps the server's version in the user's application data folder.
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", Folder)
    End Sub

    Public Overrides Sub Dispose()
        Thread.CurrentThread.CurrentCulture = oldCulture
        MyBase.Dispose()
    End Sub

    ''' <summary>
    ''' Reads a non-public instance property of the form by name; an unknown name makes GetProperty
    ''' return Nothing, and GetValue then throws NullReferenceException.
    ''' </summary>
    Private Shared Function Member(Of T)(launcher As Form, name As String) As T
        Return CType(launcher.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(launcher), T)
    End Function

    ''' <summary>
    ''' The version is written before the updater is constructed and shown, so its check sees it;
    ''' the caller owns and disposes the form.
    ''' </summary>
    Private Function OpenLauncher(version As String) As Form
        server.SetVersion(version)
        Dim launcher As New Global.WarLegacy.updater()
        launcher.Show()
        Return launcher
    End Function

    <Fact>
    Public Sub VersionCheckOffersUpdateOnlyForAHigherServerVersion()
        ' 1.0.6 counts as newer than the game and 1.0.5 does not, so the button becomes "Updaten!"
        ' or stays "Start".
        Using launcher = OpenLauncher("1.0.6")
            Assert.Equal("Update verfügbar...", Member(Of Label)(launcher, "check1").Text)
            Assert.Equal("Updaten!", Member(Of Button)(launcher, "startgame").Text)
        End Using
        Using launcher = OpenLauncher("1.0.5")
            Assert.Equal("Das Spiel ist auf der aktuellsten Version!", Member(Of Label)(launcher, "check1").Text)
            Assert.Equal("Start", Member(Of Button)(launcher, "startgame").Text)
        End Using
    End Sub

    ''' <summary>Clicks Start and checks that the launcher closed and started the game (ended here).</summary>
    Private Sub StartGame(launcher As Form)
        Dim game = Path.Combine(Folder, "War Legacy 2013.exe")
        ' The game is copied into the test folder, which is the working directory, and its full
        ' path is what the process search below looks for.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "War Legacy 2013.exe"), game)
        Member(Of Button)(launcher, "startgame").PerformClick()
        Assert.True(launcher.IsDisposed)

        ' Searches /proc for processes whose command line holds the copied path; exactly one must
        ' exist, and it is killed so the game does not outlive the test.
        Dim started = Directory.GetDirectories("/proc").Where(Function(d) File.Exists(Path.Combine(d, "cmdline")) AndAlso
                                                     File.ReadAllText(Path.Combine(d, "cmdline")).Contains(game)).ToList()
        Assert.Single(started)
        Process.GetProcessById(CInt(Path.GetFileName(started(0)))).Kill()
    End Sub

    <Fact>
    Public Sub StartRunsTheGameFromTheCurrentFolderAndCloses()
        StartGame(OpenLauncher("1.0.5"))
    End Sub

    <Fact>
    Public Sub VersionCheckWorksInAnyCultureAndStartWorksWithoutTheServer()
        ' Invariant culture: the version comparison must reach the same answer outside de-DE.
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        Using launcher = OpenLauncher("1.0.6")
            Assert.Equal("Updaten!", Member(Of Button)(launcher, "startgame").Text)
        End Using

        ' No version has been downloaded into this folder, and nothing listens on the proxy's port.
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", Path.Combine(Folder, "leer"))
        ' The proxy is pointed at a port freed right after binding, so no server answers; Finally
        ' restores the shared proxy for later tests.
        Dim proxy = Environment.GetEnvironmentVariable("http_proxy")
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Environment.SetEnvironmentVariable("http_proxy", $"http://127.0.0.1:{CType(probe.LocalEndpoint, IPEndPoint).Port}")
        probe.Stop()
        Try
            ' Not in Using, since StartGame expects the click to dispose the form.
            Dim launcher = OpenLauncher("1.0.6")
            Assert.Equal("Der Update-Server ist nicht erreichbar.", Member(Of Label)(launcher, "check1").Text)
            Assert.Equal("Start", Member(Of Button)(launcher, "startgame").Text)
            StartGame(launcher)
        Finally
            Environment.SetEnvironmentVariable("http_proxy", proxy)
        End Try
    End Sub

    <Fact>
    Public Sub UpdateDownloadsThePatchIntoTheCurrentFolderWithAMovingBar()
        Using launcher = OpenLauncher("1.0.6")
            Dim bar = Member(Of ProgressBar)(launcher, "ProgressBar1")
            Member(Of Button)(launcher, "startgame").PerformClick()
            ' The completion handler ends the program, so it is taken off the web client here;
            ' that part is checked by use.
            Dim client = Member(Of WebClient)(launcher, "httpclient")
            ' Nulls the private DownloadFileCompleted backing field, dropping every completion
            ' handler at once.
            GetType(WebClient).GetField("DownloadFileCompleted", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(client, Nothing)
            Dim deadline = DateTime.Now.AddSeconds(30)
            ' Pumps messages so progress events reach the bar, until the client is idle and the
            ' bar is full, or until 30 seconds pass.
            Do While (client.IsBusy OrElse bar.Value < 100) AndAlso DateTime.Now < deadline
                Application.DoEvents()
                Thread.Sleep(10)
            Loop
            Assert.Equal(100, bar.Value)
            Assert.Contains("MB von", Member(Of Label)(launcher, "Label1").Text)
            Assert.Equal(4 * 1024 * 1024, New FileInfo(Path.Combine(Folder, "wl106a.exe")).Length)
        End Using
    End Sub

    <Fact>
    Public Sub FailedDownloadShowsTheErrorAndRunsNothing()
        Dim patch = Path.Combine(server.Folder, "warlegacy", "patch", "wl106a.exe")
        ' Without the patch the server has nothing to serve; Finally renames it back because the
        ' fixture is shared.
        File.Move(patch, patch & ".weg")
        Try
            Using launcher = OpenLauncher("1.0.6")
                Dim titles As New List(Of String)
                ClosingMessageBoxes(
                    Sub()
                        Member(Of Button)(launcher, "startgame").PerformClick()
                        Dim client = Member(Of WebClient)(launcher, "httpclient")
                        Dim deadline = DateTime.Now.AddSeconds(30)
                        Do While client.IsBusy AndAlso DateTime.Now < deadline
                            Application.DoEvents()
                            Thread.Sleep(10)
                        Loop
                        ' One more pass after IsBusy drops, so the completion handler and its
                        ' message box run while the closer timer is still alive.
                        Application.DoEvents()
                    End Sub, titles)
                ' Exactly one box appears, the launcher stays open, and it still offers the
                ' update.
                Assert.Equal({"Es ist ein Fehler aufgetreten!"}, titles)
                Assert.False(launcher.IsDisposed)
                Assert.Equal("Updaten!", Member(Of Button)(launcher, "startgame").Text)
            End Using
        Finally
            File.Move(patch & ".weg", patch)
        End Try
    End Sub
End Class
