Imports System.IO

''' <summary>main's other windows: settings, help, about, research, barracks, trade, new game.</summary>
Public Class WindowTests
    Inherits GameTest

    <Fact>
    Public Sub SettingsWriteTheFileAndSetTheMusicPlayers()
        Dim main = ShowMain()
        main.EinstellungenToolStripMenuItem1.PerformClick()
        Dim settings = Forms.settings
        settings.settingsanwenden1.PerformClick()
        ' Applying the settings with no changes writes settings.ini under the test folder's
        ' data/resources, so the asserted lines are the defaults the settings window starts with.
        Dim ini = File.ReadAllText(Path.Combine(Folder, "data", "resources", "settings.ini"))
        Assert.Contains("[Anzeige]", ini)
        Assert.Contains("Vollbild = Vollbild", ini)
        Assert.Contains("Auflösung = FULL", ini)
        Assert.Contains("[Audio]", ini)
        Assert.Contains("Volume = 4", ini)
        Assert.Contains("Soundeffekt = True", ini)

        settings.TabControl1.SelectedTab = settings.settingssound
        settings.audiovolume.Value = 7
        settings.soundeffekt.Checked = False
        settings.Button1.PerformClick()
        ' The slider value is scaled before it reaches the player: audiovolume 7 becomes bgmusic
        ' volume 70, just as the default 4 would give 40.
        Assert.Equal(70, main.bgmusic.settings.volume)
        Assert.False(main.effektsound1.Enabled)
        ' Re-enabling afterwards checks that the checkbox drives the effect player both ways, not
        ' just off.
        settings.soundeffekt.Checked = True
        settings.Button1.PerformClick()
        Assert.True(main.effektsound1.Enabled)

        settings.ComboBox1.Text = "Track03"
        ' The combo box text selects the track file: "Track03" maps to data/sound/tracknum3.mp3 on
        ' the background player.
        settings.Button2.PerformClick()
        Assert.Equal("data/sound/tracknum3.mp3", main.bgmusic.URL)
    End Sub

    <Fact>
    Public Sub MenuAndButtonWindowsOpenWithTheirContent()
        Dim main = ShowMain()
        main.HilfeToolStripMenuItem.PerformClick()
        Assert.Contains("vb_help", Forms.help.helpmain.Text)

        main.AboutToolStripMenuItem.PerformClick()
        Assert.True(Forms.about.Visible)
        Assert.Equal("War Legacy 2013", Forms.about.abouttitel.Text)

        main.forschunganzahlmain.Text = "1"
        main.kaserneanzahlmain.Text = "1"
        ' One refresher tick lets main take in the new research and barracks counts before their
        ' buttons are clicked.
        Tick(main.refresher)
        main.forschungbutton.PerformClick()
        Dim forschung = Forms.forschung
        Assert.True(forschung.Visible)
        Assert.Contains("Sägewerk", forschung.sägewerkdesc.Text)
        Assert.Contains("Energie", forschung.energieforschungdesc.Text)

        main.kasernebutton.PerformClick()
        Dim kaserne = Forms.kaserne
        Assert.True(kaserne.Visible)
        Assert.Equal("0", kaserne.einfacherfrontkämpferanzahl.Text)
        kaserne.kaserneclose.PerformClick()
        Assert.False(kaserne.Visible)

        main.HandelToolStripMenuItem.PerformClick()
        Dim handel = Forms.handelsfenster
        Assert.True(handel.Visible)
        handel.Button2.PerformClick()
        Assert.False(handel.Visible)
    End Sub

    <Fact>
    Public Sub NewGameClosesMainAndShowsAFreshOne()
        Dim main = ShowMain()
        ' Setting money to 1 makes the later "300" check prove the new window starts fresh rather
        ' than keeping old state.
        main.geld.Text = "1"
        main.NeuesSpielToolStripMenuItem.PerformClick()
        Assert.True(main.IsDisposed)

        Dim loading = Forms.newgameload
        ' The loading screen's timers are driven in this order: loadtimer until it stops, then
        ' waittimer, then 76 ticks of loadtimer2, after which a new main is visible.
        TickWhileEnabled(loading.loadtimer)
        TickWhileEnabled(loading.waittimer)
        Tick(loading.loadtimer2, 76)
        Assert.True(Forms.main.Visible)
        Assert.NotSame(main, Forms.main)
        Assert.Equal("300", Forms.main.geld.Text)
    End Sub
End Class
