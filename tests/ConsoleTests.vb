''' <summary>The console, opened from main's Game menu.</summary>
Public Class ConsoleTests
    Inherits GameTest

    ''' <summary>
    ''' Clicks main's console menu item and hands back the default Console instance from Forms, so
    ''' the test drives the very form the click opened.
    ''' </summary>
    Private Shared Function OpenConsole(main As Global.WarLegacy.main) As Global.WarLegacy.Console
        main.ConsoleToolStripMenuItem.PerformClick()
        Return Forms.Console
    End Function

    ''' <summary>
    ''' Fills the command line, presses the enter button, then raises one Timer1 tick so anything
    ''' the console does on its timer has run before the caller asserts.
    ''' </summary>
    Private Shared Sub Enter(console As Global.WarLegacy.Console, command As String)
        console.commandline.Text = command
        console.commandenter.PerformClick()
        Tick(console.Timer1)
    End Sub

    <Fact>
    Public Sub HelpListsCommandsAndGiveCommandsNeedCheats()
        Dim main = ShowMain()
        Dim console = OpenConsole(main)

        ' vb_help writes the command list to console.wal, shows its header in the log box and
        ' clears the command line.
        Enter(console, "vb_help")
        Assert.Contains("vb_givegold 100 - Add +100 Gold", ReadData("console.wal"))
        Assert.Contains("Help - All Commands Show", console.logbox.Text)
        Assert.Equal("", console.commandline.Text)

        ' Cheats start off, so this give is refused: gold stays at the starting 300 and the
        ' refusal is written to console.wal.
        Enter(console, "vb_givegold 100")
        Assert.Equal("300", main.geld.Text)
        Assert.Contains("Cheats Disabled", ReadData("console.wal"))

        ' Once vb_cheat 1 is entered, each give adds 100: gold goes from 300 to 400, and wood,
        ' stone and food go from 500 to 600.
        Enter(console, "vb_cheat 1")
        Enter(console, "vb_givegold 100")
        Enter(console, "vb_givewood 100")
        Enter(console, "vb_givestone 100")
        Enter(console, "vb_givefood 100")
        Assert.Equal("400", main.geld.Text)
        Assert.Equal("600", main.holz.Text)
        Assert.Equal("600", main.stein.Text)
        Assert.Equal("600", main.nahrung.Text)
    End Sub

    <Fact>
    Public Sub ShowAndHideCommandsUnknownCommandAndClose()
        Dim main = ShowMain()
        Dim console = OpenConsole(main)

        ' Before any command has been logged the file may not exist.
        IO.File.Delete(IO.Path.Combine(Folder, "data", "console.wal"))
        Enter(console, "vb_unknown")
        Assert.Equal("", console.logbox.Text)

        Enter(console, "vb_resourcetiming_show")
        Assert.True(main.nahrunginterval.Visible)
        Assert.True(main.weibarbeitholz.Visible)
        Enter(console, "vb_resourcetiming_hide")
        Assert.False(main.nahrunginterval.Visible)

        Enter(console, "vb_show_uni")
        Assert.True(main.unipicmain.Visible)
        Enter(console, "vb_hide_uni")
        Assert.False(main.unipicmain.Visible)

        Enter(console, "vb_kaserne_show")
        Assert.True(Forms.kaserne.Visible)
        Enter(console, "vb_kaserne_hide")
        Assert.False(Forms.kaserne.Visible)

        Enter(console, "vb_buildings_show")
        Dim gebäude = Forms.gebäude
        Assert.True(gebäude.Visible)
        ' wohnhausbau is only checked after one securitytimer tick of the buildings window.
        Tick(gebäude.securitytimer)
        Assert.True(gebäude.wohnhausbau.Enabled)
        Enter(console, "vb_buildings_hide")
        Assert.False(gebäude.Visible)

        ' With the log now present, an unknown command stays in the command line and leaves
        ' console.wal exactly as it was.
        Dim logged = ReadData("console.wal")
        Enter(console, "vb_unknown")
        Assert.Equal("vb_unknown", console.commandline.Text)
        Assert.Equal(logged, ReadData("console.wal"))

        Enter(console, "vb_cclose")
        Assert.True(console.IsDisposed)
    End Sub
End Class
