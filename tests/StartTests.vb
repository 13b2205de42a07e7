''' <summary>
''' Checks how a new game starts. The first test drives the intro and loading screen by hand: it
''' ticks loadtimer until it stops, when the progress bar reads 24, then ticks waittimer until it
''' stops. After that, 74 ticks of loadtimer2 are enough to show main, and 2 more dispose the
''' loading screen. Main must then hold the starting resources, and the welcome line must appear in
''' both logbox.wal and its log box. The second test copies the executable and its DLLs beside the
''' test's data folder and starts it under mono from an empty subfolder. It waits up to 60 seconds
''' for the welcome line in that data folder's log and kills the process afterwards.
''' </summary>
Public Class StartTests
    Inherits GameTest

    <Fact>
    Public Sub StartShowsIntroThenLoadingScreenThenMainWithStartingValues()
        Forms.intro.Show()
        Dim loading = Forms.newgameload
        Assert.True(loading.Visible)

        TickWhileEnabled(loading.loadtimer)
        Assert.Equal(24, loading.loadingprogress.Value)
        TickWhileEnabled(loading.waittimer)
        Tick(loading.loadtimer2, 74)
        Dim main = Forms.main
        Assert.True(main.Visible)
        Assert.True(Forms.intro.IsDisposed OrElse Not Forms.intro.Visible)
        Tick(loading.loadtimer2, 2)
        Assert.True(loading.IsDisposed)

        Assert.Equal("300", main.geld.Text)
        Assert.Equal("500", main.holz.Text)
        Assert.Equal("500", main.stein.Text)
        Assert.Equal("500", main.nahrung.Text)
        Assert.Equal("3", main.einwohner.Text)
        Assert.Contains("# Herzlich Willkommen bei War Legacy!", ReadData("logbox.wal"))
        Assert.Contains("# Herzlich Willkommen bei War Legacy!", main.logbox.Text)
    End Sub

    <Fact>
    Public Sub StartFromAnotherFolderFindsTheProgramsData()
        ' A copy of the program beside the test's data folder, started from a folder without data.
        For Each file In IO.Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory).Where(Function(f) f.EndsWith(".dll") OrElse f.Contains("War Legacy 2013.exe"))
            IO.File.Copy(file, IO.Path.Combine(Folder, IO.Path.GetFileName(file)))
        Next
        Dim elsewhere = IO.Directory.CreateDirectory(IO.Path.Combine(Folder, "anderswo")).FullName
        Dim log = IO.Path.Combine(Folder, "data", "logbox.wal")
        Using game = Process.Start(New ProcessStartInfo("mono", $"""{IO.Path.Combine(Folder, "War Legacy 2013.exe")}""") With {.UseShellExecute = False, .WorkingDirectory = elsewhere})
            Try
                Dim deadline = DateTime.Now.AddSeconds(60)
                Do Until (IO.File.Exists(log) AndAlso IO.File.ReadAllText(log).Contains("Willkommen")) OrElse game.HasExited OrElse DateTime.Now > deadline
                    Threading.Thread.Sleep(250)
                Loop
                Assert.Contains("# Herzlich Willkommen bei War Legacy!", ReadData("logbox.wal"))
            Finally
                If Not game.HasExited Then game.Kill()
            End Try
        End Using
    End Sub
End Class
