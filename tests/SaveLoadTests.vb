Imports System.IO

''' <summary>Save and load through main's Game menu, slot 1.</summary>
Public Class SaveLoadTests
    Inherits GameTest

    ''' <summary>
    ''' Slot 1's save file inside this test's own copy of data, so each test starts without it.
    ''' </summary>
    Private ReadOnly saveFile As String = Path.Combine(Folder, "data", "saves", "slot1", "savegame.ini")

    ''' <summary>
    ''' Opens the save window from the menu, names the save and clicks save while message boxes are
    ''' closed; boxes receives how many opened, and the form is returned so callers can see whether
    ''' it closed.
    ''' </summary>
    Private Shared Function Save(main As Global.WarLegacy.main, name As String, ByRef boxes As Integer) As Global.WarLegacy.savegame
        main.SpielSpeichernToolStripMenuItem1.PerformClick()
        Dim savegame = Forms.savegame
        Assert.True(savegame.Visible)
        savegame.savename.Text = name
        boxes = ClosingMessageBoxes(Sub() savegame.gamesave.PerformClick())
        Return savegame
    End Function

    <Fact>
    Public Sub SaveWritesEverySectionLogsAndCloses()
        Dim main = ShowMain()
        Dim boxes = 0
        ' A named save shows one box and disposes the save window.
        Assert.True(Save(main, "Mein Dorf", boxes).IsDisposed)
        Assert.Equal(1, boxes)

        Dim text = File.ReadAllText(saveFile)
        For Each section In {"Resourcen", "Gebäudeanzahl Main", "Gebäudeanzahl Gebäude", "Dorfbewohner Main",
                             "Dorfbewohner Wohnhaus/Kaserne", "Resourcen Abbau Main", "Punkte und Spielzeit",
                             "Mühle", "Goldmine", "Holzfälleranlage", "Steinmine"}
            Assert.Contains("[" & section & "]", text)
        Next
        Assert.Contains("Speichername = Mein Dorf", text)
        Assert.Contains("# Spiel wurde im 'Speicherslot 1' gespeichert!", ReadData("logbox.wal"))
    End Sub

    <Fact>
    Public Sub SaveWithoutNameShowsErrorAndWritesNothing()
        Dim main = ShowMain()
        Dim boxes = 0
        ' An empty name also shows one box, but the window stays open and no file is written.
        Assert.True(Save(main, "", boxes).Visible)
        Assert.Equal(1, boxes)
        Assert.False(File.Exists(saveFile))
    End Sub

    <Fact>
    Public Sub LoadBringsBackEverySavedValue()
        Dim main = ShowMain()
        ' Distinct values in main and five other windows, so a loaded value cannot be mistaken for
        ' a default.
        main.geld.Text = "777"
        main.maxeinwohner.Text = "75"
        main.dorfmannanzahlmain.Text = "4"
        main.timeminute.Text = "12"
        Forms.gebäude.mühlenanzahl.Text = "2"
        Forms.wohnhaus.dorfmannanzahl.Text = "5"
        Forms.kaserne.einfacherfrontkämpferanzahl.Text = "6"
        Forms.mühle.anzahlarbeitermühle.Text = "3"
        Forms.goldmine.goldabbauzahl.Text = "75"
        Forms.holzfälleranlage.anzahlarbeiterholz.Text = "2"
        Forms.steinmine.steinabbauzahl.Text = "50"
        ' 0 is passed to the ByRef count, so the box count is discarded.
        Save(main, "Mein Dorf", 0)

        ' Every saved value is overwritten before loading, so only a real load can bring the saved
        ' values back.
        main.geld.Text = "1"
        main.maxeinwohner.Text = "25"
        main.dorfmannanzahlmain.Text = "0"
        main.timeminute.Text = "30"
        Forms.gebäude.mühlenanzahl.Text = "3"
        Forms.wohnhaus.dorfmannanzahl.Text = "0"
        Forms.kaserne.einfacherfrontkämpferanzahl.Text = "0"
        Forms.mühle.anzahlarbeitermühle.Text = "0"
        Forms.goldmine.goldabbauzahl.Text = "25"
        Forms.holzfälleranlage.anzahlarbeiterholz.Text = "0"
        Forms.steinmine.steinabbauzahl.Text = "25"

        main.SpielLadenToolStripMenuItem1.PerformClick()
        Dim loadgame = Forms.loadgame
        ' The slot is chosen by the combo text; gameload hides main and shows the loading screen.
        loadgame.loadslot.Text = "Speicherslot 1"
        loadgame.gameload.PerformClick()
        Dim screen = Forms.loadgamescreen
        Assert.True(screen.Visible)
        Assert.False(main.Visible)
        ' After 98 ticks nothing is loaded yet; the 99th tick applies the save, disposes the
        ' screen and shows main again.
        Tick(screen.loadtimer, 98)
        Assert.Equal("1", main.geld.Text)
        Tick(screen.loadtimer)

        Assert.True(screen.IsDisposed)
        Assert.True(main.Visible)
        Assert.Equal("777", main.geld.Text)
        Assert.Equal("75", main.maxeinwohner.Text)
        Assert.Equal("4", main.dorfmannanzahlmain.Text)
        Assert.Equal("12", main.timeminute.Text)
        Assert.Equal("2", Forms.gebäude.mühlenanzahl.Text)
        Assert.Equal("5", Forms.wohnhaus.dorfmannanzahl.Text)
        Assert.Equal("6", Forms.kaserne.einfacherfrontkämpferanzahl.Text)
        Assert.Equal("3", Forms.mühle.anzahlarbeitermühle.Text)
        Assert.Equal("75", Forms.goldmine.goldabbauzahl.Text)
        Assert.Equal("2", Forms.holzfälleranlage.anzahlarbeiterholz.Text)
        Assert.Equal("50", Forms.steinmine.steinabbauzahl.Text)
        Assert.Contains("# Spiel wurde aus 'Speicherslot 1' geladen!", ReadData("logbox.wal"))
    End Sub

    <Fact>
    Public Sub LoadWithoutASaveSaysSoAndShowsMainAgain()
        Dim main = ShowMain()
        main.SpielLadenToolStripMenuItem1.PerformClick()
        ' loadslot is left untouched and this folder has no save; the timer runs until it stops,
        ' one box is shown, and main keeps its starting 300 gold.
        Forms.loadgame.gameload.PerformClick()
        Dim screen = Forms.loadgamescreen
        Assert.Equal(1, ClosingMessageBoxes(Sub() TickWhileEnabled(screen.loadtimer)))
        Assert.True(screen.IsDisposed)
        Assert.True(main.Visible)
        Assert.Equal("300", main.geld.Text)
    End Sub
End Class
