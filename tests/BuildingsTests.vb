''' <summary>The gebäude window, opened from main's "Gebäude" button as the player does.</summary>
Public Class BuildingsTests
    Inherits GameTest

    ''' <summary>
    ''' Clicks main's button and runs one securitytimer tick, so every build button's Enabled state
    ''' is computed before a test reads it.
    ''' </summary>
    Private Shared Function OpenBuildings(main As Global.WarLegacy.main) As Global.WarLegacy.gebäude
        main.Button1.PerformClick()
        Dim gebäude = Forms.gebäude
        Tick(gebäude.securitytimer)
        Return gebäude
    End Function

    <Fact>
    Public Sub HouseBuildChargesTakesVillagerAndFinishesAfterHundredTicks()
        Dim main = ShowMain()
        Dim gebäude = OpenBuildings(main)
        Assert.True(gebäude.Visible)
        Assert.Contains("Wohnhaus", gebäude.wohnhausdesc.Text)

        ' A double click, both before the first tick: one build, charged once.
        gebäude.wohnhausbau.PerformClick()
        ' The second click comes before any tick, so the text is still "Bauen" but wohnhaustimer
        ' is already enabled, and the guard skips it. The charge is taken once: 300 - 49 = 251
        ' money and 500 - 56 = 444 wood.
        gebäude.wohnhausbau.PerformClick()
        Assert.Equal("251", main.geld.Text)
        Assert.Equal("444", main.holz.Text)
        ' The first tick shows "Abbruch" and, at value 1, takes the only free villager, so 1
        ' becomes 0.
        Tick(gebäude.wohnhaustimer)
        Assert.Equal("0", main.dorfmannanzahlmain.Text)
        Assert.Equal("Abbruch", gebäude.wohnhausbau.Text)

        ' 99 more ticks bring both bars to 100. The count goes from 1 to 2, max inhabitants from
        ' 25 to 50, the villager comes back and the timer stops.
        Tick(gebäude.wohnhaustimer, 99)
        Assert.False(gebäude.wohnhaustimer.Enabled)
        Assert.Equal("2", gebäude.wohnhausanzahl.Text)
        Assert.Equal("2", main.wohnhausanzahlmain.Text)
        Assert.Equal("50", main.maxeinwohner.Text)
        Assert.Equal("1", main.dorfmannanzahlmain.Text)
        Assert.Equal("Bauen", gebäude.wohnhausbau.Text)
        Assert.Contains("# Wohnhaus errichtet, +25 Max. Einwohner!", ReadData("logbox.wal"))
    End Sub

    <Fact>
    Public Sub CancelRefundsChargeAndVillagerAndResetsBothBars()
        Dim main = ShowMain()
        Dim gebäude = OpenBuildings(main)
        gebäude.mühlebau.PerformClick()
        ' After five ticks a villager has been taken and both bars stand at 5. The cancel below
        ' refunds 80 money and 100 wood, giving 300 and 500 again, and returns the villager.
        Tick(gebäude.mühletimer, 5)
        Assert.Equal(5, main.mühlestatusmain.Value)

        gebäude.mühlebau.PerformClick()
        Assert.Equal("300", main.geld.Text)
        Assert.Equal("500", main.holz.Text)
        Assert.Equal("1", main.dorfmannanzahlmain.Text)
        Assert.Equal(0, gebäude.mühlestatus.Value)
        Assert.Equal(0, main.mühlestatusmain.Value)
        Assert.False(gebäude.mühletimer.Enabled)
        Assert.Equal("Bauen", gebäude.mühlebau.Text)
    End Sub

    <Fact>
    Public Sub BuildButtonsFollowResourcesAndFreeVillagers()
        Dim main = ShowMain()
        Dim gebäude = OpenBuildings(main)
        Assert.True(gebäude.wohnhausbau.Enabled)
        Assert.False(gebäude.forschungbau.Enabled)

        ' Research needs three free villagers and 310 money, so raising both switches it on.
        main.dorfmannanzahlmain.Text = "3"
        main.geld.Text = "1000"
        Tick(gebäude.securitytimer)
        Assert.True(gebäude.forschungbau.Enabled)

        ' 48 is one below the house's 49, which disables the house button.
        main.geld.Text = "48"
        Tick(gebäude.securitytimer)
        Assert.False(gebäude.wohnhausbau.Enabled)

        main.geld.Text = "1000"
        ' 11 stone is one below the stone mine's 12. The wood building needs no stone, so it stays
        ' enabled.
        main.stein.Text = "11"
        Tick(gebäude.securitytimer)
        Assert.False(gebäude.steinminebau.Enabled)
        Assert.True(gebäude.holzbau.Enabled)
        main.stein.Text = "12"
        Tick(gebäude.securitytimer)
        Assert.True(gebäude.steinminebau.Enabled)
    End Sub

    <Fact>
    Public Sub EveryOtherBuildingRunsFromClickToCompletion()
        Dim main = ShowMain()
        Dim gebäude = OpenBuildings(main)
        main.geld.Text = "5000"
        main.holz.Text = "5000"
        main.stein.Text = "5000"
        main.dorfmannanzahlmain.Text = "3"
        Tick(gebäude.securitytimer)

        ' Each tuple holds the tab page, the build button, its timer, its count label in this
        ' window, its count label in main, and a main control that the finished build must make
        ' visible.
        Dim builds = {
            (gebäude.TabPage1, gebäude.mühlebau, gebäude.mühletimer, gebäude.mühlenanzahl, main.mühlenanzahlmain, CType(main.mühlepicmain, Control)),
            (gebäude.TabPage1, gebäude.goldminebau, gebäude.goldminetimer, gebäude.goldmineanzahl, main.goldmineabzahlmain, CType(main.goldminepicmain, Control)),
            (gebäude.TabPage1, gebäude.steinminebau, gebäude.steinminetimer, gebäude.steinmineanzahl, main.steinmineanzahlmain, CType(main.steinminepicmain, Control)),
            (gebäude.TabPage1, gebäude.holzbau, gebäude.holztimer, gebäude.holzanzahl, main.holzanzahlmain, CType(main.holzpicmain, Control)),
            (gebäude.TabPage2, gebäude.kasernebau, gebäude.kasernetimer, gebäude.kaserneanzahl, main.kaserneanzahlmain, CType(main.kasernebutton, Control)),
            (gebäude.TabPage3, gebäude.forschungbau, gebäude.forschungtimer, gebäude.forschunganzahl, main.forschunganzahlmain, CType(main.forschungbutton, Control)),
            (gebäude.TabPage3, gebäude.unibau, gebäude.unitimer, gebäude.unianzahl, main.unianzahlmain, CType(main.unibutton, Control))}
        For Each build In builds
            ' PerformClick raises Click only when the button can be selected, so its tab is shown
            ' first.
            gebäude.TabControl1.SelectedTab = build.Item1
            build.Item2.PerformClick()
            build.Item2.PerformClick()
            ' A hundred ticks finish the build. The villager taken at 1 is returned at 100, so the
            ' free count is back at 3 before the next build.
            Tick(build.Item3, 100)
            Assert.False(build.Item3.Enabled, build.Item2.Name)
            Assert.Equal("1", build.Item4.Text)
            Assert.Equal("1", build.Item5.Text)
            Assert.True(build.Item6.Visible, build.Item6.Name)
            Assert.Equal("3", main.dorfmannanzahlmain.Text)
        Next
        ' Each building's cost is subtracted once, which shows that the double click charged
        ' nothing extra.
        Assert.Equal(5000 - 80 - 84 - 72 - 19 - 120 - 310 - 544, CInt(main.geld.Text))
        Assert.Equal(5000 - 100 - 25 - 56 - 120 - 74, CInt(main.holz.Text))
        Assert.Equal(5000 - 54 - 12 - 86 - 198 - 120, CInt(main.stein.Text))
        Assert.True(main.dorfweibpicmain.Enabled)
        Assert.True(main.dorfmannpicmain.Enabled)
        main.TabControl1.SelectedTab = main.TabPage3
        Assert.True(main.einfacherfronkämpfermain.Visible)
    End Sub
End Class
