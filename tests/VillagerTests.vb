''' <summary>Villagers: training in the Wohnhaus window, work in the building and work windows, income.</summary>
Public Class VillagerTests
    Inherits GameTest

    <Fact>
    Public Sub HouseTrainsFemaleAndMaleVillagersAndCancelRefunds()
        Dim main = ShowMain()
        Click(main.wohnhauspicmain)
        Dim wohnhaus = Forms.wohnhaus
        ' One securtimer tick before the buttons are used, as the window's own timer would give.
        Tick(wohnhaus.securtimer)

        ' A double click, both before the first tick: one villager, charged once.
        wohnhaus.dorfweibbau.PerformClick()
        wohnhaus.dorfweibbau.PerformClick()
        ' Charged once: 300 − 49 = 251 gold and 500 − 22 = 478 food.
        Assert.Equal("251", main.geld.Text)
        Assert.Equal("478", main.nahrung.Text)
        ' 100 ticks finish the training and stop weibtimer; inhabitants go from 3 to 4 and women
        ' from 2 to 3 in both windows.
        Tick(wohnhaus.weibtimer, 100)
        Assert.False(wohnhaus.weibtimer.Enabled)
        Assert.Equal("4", main.einwohner.Text)
        Assert.Equal("3", wohnhaus.dorfweibanzahl.Text)
        Assert.Equal("3", main.dorfweibanzahlmain.Text)
        Assert.Contains("# Weiblicher Dorfbewohner erschaffen", ReadData("logbox.wal"))

        ' Also clicked twice: one man for 49 gold and 52 food, taking gold from 251 to 202 and
        ' food from 478 to 426.
        wohnhaus.dorfmannbau.PerformClick()
        wohnhaus.dorfmannbau.PerformClick()
        Assert.Equal("202", main.geld.Text)
        Assert.Equal("426", main.nahrung.Text)
        ' Inhabitants go from 4 to 5 and men from 1 to 2.
        Tick(wohnhaus.manntimer, 100)
        Assert.Equal("5", main.einwohner.Text)
        Assert.Equal("2", wohnhaus.dorfmannanzahl.Text)
        Assert.Equal("2", main.dorfmannanzahlmain.Text)
        Assert.Contains("# Männlicher Dorfbewohner erschaffen", ReadData("logbox.wal"))

        ' A third man is started, and 3 ticks in the second click cancels him: the cost is
        ' refunded to 202 and 426, both progress bars are at 0 and the timer is off.
        wohnhaus.dorfmannbau.PerformClick()
        Tick(wohnhaus.manntimer, 3)
        wohnhaus.dorfmannbau.PerformClick()
        Assert.Equal("202", main.geld.Text)
        Assert.Equal("426", main.nahrung.Text)
        Assert.Equal(0, wohnhaus.dorfmannstatus.Value)
        Assert.Equal(0, main.dorfmannstatusmain.Value)
        Assert.False(wohnhaus.manntimer.Enabled)
    End Sub

    <Fact>
    Public Sub BuildingWindowsAssignAndWithdrawWorkers()
        Dim main = ShowMain()
        ' One of each building, with 5 women and 4 men free for work.
        main.mühlenanzahlmain.Text = "1"
        main.goldmineabzahlmain.Text = "1"
        main.steinmineanzahlmain.Text = "1"
        main.holzanzahlmain.Text = "1"
        main.dorfweibanzahlmain.Text = "5"
        main.dorfmannanzahlmain.Text = "4"

        ' Each worker yields 25: a second assignment does not multiply the output so far, and
        ' withdrawing leaves 25 for each worker who stays. Outputs of 100 and more count as numbers.
        Click(main.mühlepicmain)
        Dim mühle = Forms.mühle
        Assert.Contains("Mühle", mühle.mühledesc.Text)
        Tick(mühle.securetimer1)
        ' Two women go to the mill: free women drop from 5 to 3, food output is 2 × 25 = 50, and
        ' one message box appears.
        mühle.nahrungweibarbeitanzahl.Value = 2
        Assert.Equal(1, ClosingMessageBoxes(Sub() mühle.nahrungweibarbeitzuweisen.PerformClick()))
        Assert.Equal("2", main.weibarbeitnahrung.Text)
        Assert.Equal("3", main.dorfweibanzahlmain.Text)
        Assert.Equal("50", main.nahrungmenge.Text)
        Tick(mühle.securetimer1)
        ' A third woman gives 75, that is 3 × 25.
        mühle.nahrungweibarbeitanzahl.Value = 1
        ClosingMessageBoxes(Sub() mühle.nahrungweibarbeitzuweisen.PerformClick())
        Assert.Equal("75", main.nahrungmenge.Text)
        Tick(mühle.securetimer1)
        ' Withdrawing 2 of the 3 leaves 1 worker and 25 output, and free women become 2 + 2 = 4.
        mühle.nahrungweibarbeitweganzahl.Value = 2
        ClosingMessageBoxes(Sub() mühle.nahrungweibarbeitweg.PerformClick())
        Assert.Equal("1", main.weibarbeitnahrung.Text)
        Assert.Equal("4", main.dorfweibanzahlmain.Text)
        Assert.Equal("25", main.nahrungmenge.Text)

        Click(main.goldminepicmain)
        Dim goldmine = Forms.goldmine
        Assert.Contains("Gold", goldmine.goldminedesc.Text)
        Tick(goldmine.securetimer1)
        ' Two men go to the gold mine: free men drop from 4 to 2.
        goldmine.goldmannarbeitanzahl.Value = 2
        ClosingMessageBoxes(Sub() goldmine.goldmannarbeitzuweisen.PerformClick())
        Assert.Equal("2", main.mannarbeitgold.Text)
        Assert.Equal("2", main.dorfmannanzahlmain.Text)
        Tick(goldmine.securetimer1)
        ' Value is still 2, so two more go: 4 workers, 100 output and no free men; withdrawing 1
        ' then leaves 3 workers and 75.
        ClosingMessageBoxes(Sub() goldmine.goldmannarbeitzuweisen.PerformClick())
        Assert.Equal("100", main.goldmenge.Text)
        Tick(goldmine.securetimer1)
        goldmine.goldmannarbeitweganzahl.Value = 1
        ClosingMessageBoxes(Sub() goldmine.goldmannarbeitweg.PerformClick())
        Assert.Equal("3", main.mannarbeitgold.Text)
        Assert.Equal("1", main.dorfmannanzahlmain.Text)
        Assert.Equal("75", main.goldmenge.Text)

        ' The work window moves workers without changing the output; with no worker left the mine
        ' window has nothing to share out.
        Click(main.dorfmannpicmain)
        Dim mannarbeit = Forms.mannarbeit
        Tick(mannarbeit.securetimer)
        ' All 3 gold workers leave through the work window; the mine's own withdraw, with Value
        ' still 1, then finds none and leaves 75.
        mannarbeit.goldmannarbeitweganzahl.Value = 3
        ClosingMessageBoxes(Sub() mannarbeit.goldmannarbeitweg.PerformClick())
        Tick(goldmine.securetimer1)
        ClosingMessageBoxes(Sub() goldmine.goldmannarbeitweg.PerformClick())
        Assert.Equal("0", main.mannarbeitgold.Text)
        Assert.Equal("75", main.goldmenge.Text)

        Click(main.steinminepicmain)
        Dim steinmine = Forms.steinmine
        Assert.Contains("Stein", steinmine.steinminedesc.Text)
        Tick(steinmine.securetimer1)
        ' Stone repeats the gold steps with the 4 freed men: 2 then 4 workers, output 50 then 100,
        ' and 3 workers with 75 after one leaves.
        steinmine.steinmannarbeitanzahl.Value = 2
        ClosingMessageBoxes(Sub() steinmine.steinmannarbeitzuweisen.PerformClick())
        Assert.Equal("2", main.mannarbeitstein.Text)
        Assert.Equal("2", main.dorfmannanzahlmain.Text)
        Assert.Equal("50", main.steinmenge.Text)
        Tick(steinmine.securetimer1)
        ClosingMessageBoxes(Sub() steinmine.steinmannarbeitzuweisen.PerformClick())
        Assert.Equal("100", main.steinmenge.Text)
        Tick(steinmine.securetimer1)
        steinmine.steinmannarbeitweganzahl.Value = 1
        ClosingMessageBoxes(Sub() steinmine.steinmannarbeitweg.PerformClick())
        Assert.Equal("3", main.mannarbeitstein.Text)
        Assert.Equal("1", main.dorfmannanzahlmain.Text)
        Assert.Equal("75", main.steinmenge.Text)

        ' A fourth worker from the work window: 75 stones do not divide by 4.
        Tick(mannarbeit.securetimer)
        ' The work window adds a fourth stone worker; the mine's withdraw of 1 then leaves 3, and
        ' 54 matches 3 × 18, 18 being the whole part of 75 / 4.
        mannarbeit.steinmannarbeitanzahl.Value = 1
        ClosingMessageBoxes(Sub() mannarbeit.steinmannarbeitzuweisen.PerformClick())
        Tick(steinmine.securetimer1)
        ClosingMessageBoxes(Sub() steinmine.steinmannarbeitweg.PerformClick())
        Assert.Equal("3", main.mannarbeitstein.Text)
        Assert.Equal("54", main.steinmenge.Text)

        ' The mine window takes main's steininterval on its securetimer1 tick: 7 is set, one tick
        ' runs, and 7 is shown.
        main.steininterval.Value = 7
        Tick(steinmine.securetimer1)
        Assert.Equal(7, steinmine.steininterval.Value)

        Click(main.holzpicmain)
        Dim holz = Forms.holzfälleranlage
        Assert.Contains("Holz", holz.holzdesc.Text)
        Tick(holz.securetimer1)
        ' Wood repeats the pattern with the 4 free women: 2 then 4 workers, output 50 then 100,
        ' and 3 workers, 1 free woman and 75 after one leaves.
        holz.holzweibarbeitanzahl.Value = 2
        ClosingMessageBoxes(Sub() holz.holzweibarbeitzuweisen.PerformClick())
        Assert.Equal("2", main.weibarbeitholz.Text)
        Assert.Equal("2", main.dorfweibanzahlmain.Text)
        Assert.Equal("50", main.holzmenge.Text)
        Tick(holz.securetimer1)
        ClosingMessageBoxes(Sub() holz.holzweibarbeitzuweisen.PerformClick())
        Assert.Equal("100", main.holzmenge.Text)
        Tick(holz.securetimer1)
        holz.holzweibarbeitweganzahl.Value = 1
        ClosingMessageBoxes(Sub() holz.holzweibarbeitweg.PerformClick())
        Assert.Equal("3", main.weibarbeitholz.Text)
        Assert.Equal("1", main.dorfweibanzahlmain.Text)
        Assert.Equal("75", main.holzmenge.Text)
    End Sub

    <Fact>
    Public Sub WorkWindowsAssignAndWithdrawBothResources()
        Dim main = ShowMain()
        ' Buildings are present and 2 men are free; each resource gets one man from the work
        ' window and then gives him back, taking free men from 2 to 0 and back to 2.
        main.mühlenanzahlmain.Text = "1"
        main.goldmineabzahlmain.Text = "1"
        main.steinmineanzahlmain.Text = "1"
        main.holzanzahlmain.Text = "1"
        main.dorfmannanzahlmain.Text = "2"

        Click(main.dorfmannpicmain)
        Dim mannarbeit = Forms.mannarbeit
        Assert.True(mannarbeit.Visible)
        Tick(mannarbeit.securetimer)
        mannarbeit.goldmannarbeitanzahl.Value = 1
        ClosingMessageBoxes(Sub() mannarbeit.goldmannarbeitzuweisen.PerformClick())
        mannarbeit.steinmannarbeitanzahl.Value = 1
        ClosingMessageBoxes(Sub() mannarbeit.steinmannarbeitzuweisen.PerformClick())
        Assert.Equal("1", main.mannarbeitgold.Text)
        Assert.Equal("1", main.mannarbeitstein.Text)
        Assert.Equal("0", main.dorfmannanzahlmain.Text)
        Tick(mannarbeit.securetimer)
        mannarbeit.goldmannarbeitweganzahl.Value = 1
        ClosingMessageBoxes(Sub() mannarbeit.goldmannarbeitweg.PerformClick())
        mannarbeit.steinmannarbeitweganzahl.Value = 1
        ClosingMessageBoxes(Sub() mannarbeit.steinmannarbeitweg.PerformClick())
        Assert.Equal("0", main.mannarbeitgold.Text)
        Assert.Equal("0", main.mannarbeitstein.Text)
        Assert.Equal("2", main.dorfmannanzahlmain.Text)

        ' The same round for women, starting from main's 2 free women.
        Click(main.dorfweibpicmain)
        Dim weibarbeit = Forms.weibarbeit
        Assert.True(weibarbeit.Visible)
        Tick(weibarbeit.securetimer)
        weibarbeit.nahrungweibarbeitanzahl.Value = 1
        ClosingMessageBoxes(Sub() weibarbeit.nahrungweibarbeitzuweisen.PerformClick())
        weibarbeit.holzweibarbeitanzahl.Value = 1
        ClosingMessageBoxes(Sub() weibarbeit.holzweibarbeitzuweisen.PerformClick())
        Assert.Equal("1", main.weibarbeitnahrung.Text)
        Assert.Equal("1", main.weibarbeitholz.Text)
        Assert.Equal("0", main.dorfweibanzahlmain.Text)
        Tick(weibarbeit.securetimer)
        weibarbeit.nahrungweibarbeitweganzahl.Value = 1
        ClosingMessageBoxes(Sub() weibarbeit.nahrungweibarbeitweg.PerformClick())
        weibarbeit.holzweibarbeitweganzahl.Value = 1
        ClosingMessageBoxes(Sub() weibarbeit.holzweibarbeitweg.PerformClick())
        Assert.Equal("0", main.weibarbeitnahrung.Text)
        Assert.Equal("0", main.weibarbeitholz.Text)
        Assert.Equal("2", main.dorfweibanzahlmain.Text)
    End Sub

    <Fact>
    Public Sub RefresherRunsIncomeOnlyWithWorkersAndBuildingAndEveryTenthTickPays()
        ' Workers but no buildings: one refresher tick leaves nahrungtimer off.
        Dim main = ShowMain()
        main.weibarbeitnahrung.Text = "2"
        main.mannarbeitgold.Text = "2"
        main.mannarbeitstein.Text = "2"
        main.weibarbeitholz.Text = "2"
        Tick(main.refresher)
        Assert.False(main.nahrungtimer.Enabled)

        main.mühlenanzahlmain.Text = "1"
        main.goldmineabzahlmain.Text = "1"
        main.steinmineanzahlmain.Text = "1"
        main.holzanzahlmain.Text = "1"
        ' With one of each building, the next refresher tick enables all four income timers.
        Tick(main.refresher)
        Dim incomes = {
            (main.nahrungtimer, main.nahrung, "Nahrung erhalten!"),
            (main.goldtimer, main.geld, "Gold/Geld erhalten!"),
            (main.steintimer, main.stein, "Stein erhalten!"),
            (main.holztimer1, main.holz, "Holz erhalten!")}
        ' Each timer pays on its tenth tick: after 9 the amount is unchanged, and the 10th adds 25
        ' and logs "# +25" with the resource text.
        For Each income In incomes
            Assert.True(income.Item1.Enabled)
            Dim before = CInt(income.Item2.Text)
            Tick(income.Item1, 9)
            Assert.Equal(before, CInt(income.Item2.Text))
            Tick(income.Item1)
            Assert.Equal(before + 25, CInt(income.Item2.Text))
            Assert.Contains("# +25" & income.Item3, ReadData("logbox.wal"))
        Next
    End Sub
End Class
