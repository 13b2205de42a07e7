' Drives a build menu form. On load it fills description labels from text files, and a 10 ms timer
' keeps each build button enabled only while the main form's money, wood, stone and villager
' counters cover that building's cost, or while that build is running. Clicking a build button
' logs to a shared log file that is re-read into the main form's log box, then either charges the
' cost and starts that building's timer, or refunds and resets it if the button reads "Abbruch".
' Each building timer advances two progress bars in step, one here and one on the main form,
' borrows one villager for the build and grants the building's effect on the hundredth tick. All
' game values live in the Text of main-form controls and are converted to numbers implicitly on
' every read and write.
Imports System.IO

Partial Public Class gebäude
    Inherits System.Windows.Forms.Form

    Private Sub gebäude_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        '###### Formatierung #####
        securitytimer.Interval = "10"
        securitytimer.Start()
        '###### Formatierungsende #####

        '###### Texte Laden #####
        Dim wohnhausreader As New StreamReader("data\resources\german\build\economy\house.wal")
        wohnhausdesc.Text = wohnhausreader.ReadToEnd
        wohnhausreader.Close()
        wohnhausreader.Dispose()
        '###### Texte Laden #####
        Dim mühlereader As New StreamReader("data\resources\german\build\economy\muhle.wal")
        mühledesc.Text = mühlereader.ReadToEnd
        mühlereader.Close()
        mühlereader.Dispose()
        '###### Texte Laden #####
        Dim goldminereader As New StreamReader("data\resources\german\build\economy\goldmine.wal")
        goldminedesc.Text = goldminereader.ReadToEnd
        goldminereader.Close()
        goldminereader.Dispose()
        '###### Texte Laden #####
        Dim steinminereader As New StreamReader("data\resources\german\build\economy\stonemine.wal")
        steinminedesc.Text = steinminereader.ReadToEnd
        steinminereader.Close()
        steinminereader.Dispose()
        '###### Texte Laden #####
        Dim holzreader As New StreamReader("data\resources\german\build\economy\wood.wal")
        holzdesc.Text = holzreader.ReadToEnd
        holzreader.Close()
        holzreader.Dispose()
        '###### Texte Laden #####
        Dim kasernereader As New StreamReader("data\resources\german\build\military\kaserne.wal")
        kasernedesc.Text = kasernereader.ReadToEnd
        kasernereader.Close()
        kasernereader.Dispose()
        '###### Texte Laden #####
        Dim maschinereader As New StreamReader("data\resources\german\build\military\machine.wal")
        maschinedesc.Text = maschinereader.ReadToEnd
        maschinereader.Close()
        maschinereader.Dispose()
        '###### Texte Laden #####
        Dim airportreader As New StreamReader("data\resources\german\build\military\airport.wal")
        airportdesc.Text = airportreader.ReadToEnd
        airportreader.Close()
        airportreader.Dispose()
        '###### Texte Laden #####
        Dim forschungreader As New StreamReader("data\resources\german\build\social\forschung.wal")
        forschungdesc.Text = forschungreader.ReadToEnd
        forschungreader.Close()
        forschungreader.Dispose()
        '###### Texte Laden #####
        Dim unireader As New StreamReader("data\resources\german\build\social\uni.wal")
        unidesc.Text = unireader.ReadToEnd
        unireader.Close()
        unireader.Dispose()
        '###### Texte Laden #####
    End Sub

    ''' <summary>
    ''' Re-evaluates every build button every 10 ms. In each condition And binds tighter than Or, so
    ''' it reads (all costs met And a villager free) Or button shows "Abbruch". The second part
    ''' keeps a running build cancellable after its own cost has drained the stock below the
    ''' threshold. And does not short-circuit, so every Text operand is converted to a number on
    ''' each tick.
    ''' </summary>
    Private Sub securitytimer_Tick(sender As System.Object, e As System.EventArgs) Handles securitytimer.Tick
        ' Example: with geld 49, holz 56 and one villager the button is enabled. With geld 48 it
        ' is disabled unless it already reads "Abbruch". These thresholds match the amounts
        ' charged in wohnhausbau_Click.
        If main.geld.Text >= 49 And main.holz.Text >= 56 And main.dorfmannanzahlmain.Text > 0 Or wohnhausbau.Text = "Abbruch" Then
            wohnhausbau.Enabled = True
        Else
            wohnhausbau.Enabled = False
        End If

        If main.geld.Text >= 80 And main.holz.Text >= 100 And main.dorfmannanzahlmain.Text > 0 Or mühlebau.Text = "Abbruch" Then
            mühlebau.Enabled = True
        Else
            mühlebau.Enabled = False
        End If

        If main.geld.Text >= 84 And main.holz.Text >= 25 And main.stein.Text >= 54 And main.dorfmannanzahlmain.Text > 0 Or goldminebau.Text = "Abbruch" Then
            goldminebau.Enabled = True
        Else
            goldminebau.Enabled = False
        End If

        If main.geld.Text >= 72 And main.holz.Text >= 56 And main.stein.Text >= 12 And main.dorfmannanzahlmain.Text > 0 Or steinminebau.Text = "Abbruch" Then
            steinminebau.Enabled = True
        Else
            steinminebau.Enabled = False
        End If

        If main.geld.Text >= 19 And main.holz.Text >= 120 And main.dorfmannanzahlmain.Text > 0 Or holzbau.Text = "Abbruch" Then
            holzbau.Enabled = True
        Else
            holzbau.Enabled = False
        End If

        If main.geld.Text >= 120 And main.holz.Text >= 74 And main.stein.Text >= 86 And main.dorfmannanzahlmain.Text > 0 Or kasernebau.Text = "Abbruch" Then
            kasernebau.Enabled = True
        Else
            kasernebau.Enabled = False
        End If

        ' Research is the one build here that needs at least three free villagers rather than one.
        ' It needs no wood.
        If main.geld.Text >= 310 And main.stein.Text >= 198 And main.dorfmannanzahlmain.Text >= 3 Or forschungbau.Text = "Abbruch" Then
            forschungbau.Enabled = True
        Else
            forschungbau.Enabled = False
        End If

        ' The university needs only money, stone and one villager, no wood.
        If main.geld.Text >= 544 And main.stein.Text >= 120 And main.dorfmannanzahlmain.Text > 0 Or unibau.Text = "Abbruch" Then
            unibau.Enabled = True
        Else
            unibau.Enabled = False
        End If

    End Sub

    Private Sub gebäudeclose_Click(sender As System.Object, e As System.EventArgs) Handles gebäudeclose.Click
        ' Hiding instead of closing keeps this form and all its timers alive. Builds keep
        ' progressing and can still be cancelled when the menu is shown again.
        main.effektsound1.URL = "data/effekt/button04.mp3"
        Me.Hide()
    End Sub

    ''' <summary>
    ''' The button text is the state. "Bauen" means idle and a click charges and starts the build.
    ''' "Abbruch" means running and a click refunds and resets it. Until the first tick shows
    ''' "Abbruch", a further click starts nothing.
    ''' </summary>
    Private Sub wohnhausbau_Click(sender As System.Object, e As System.EventArgs) Handles wohnhausbau.Click
        ' The log line is written on every click, including a cancel, because it comes before the
        ' state check. The file is appended and then read back whole into the main log box, so the
        ' box mirrors the file. The extra vbCrLf after WriteLine leaves a blank line between
        ' entries.
        Dim logboxdatei = "data\logbox.wal"
        main.logbox.SelectionStart = main.logbox.Text.Length
        main.logbox.ScrollToCaret()
        Dim writer As StreamWriter = File.AppendText(logboxdatei)
        writer.WriteLine("# Wohnhaus wird gebaut!" & vbCrLf)
        writer.Flush()
        writer.Close()
        writer.Dispose()
        Dim reader As New StreamReader("data\logbox.wal")
        main.logbox.Text = reader.ReadToEnd
        reader.Close()
        reader.Dispose()
        main.logbox.SelectionStart = main.logbox.Text.Length
        main.logbox.ScrollToCaret()
        '##########################################################################################################

        If wohnhausbau.Text = "Bauen" AndAlso Not wohnhaustimer.Enabled Then

            ' The cost is taken at once. At 400 ms per tick, the 100 ticks to completion give a 40
            ' second build.
            main.effektsound1.URL = "data/effekt/build1.mp3"
            main.geld.Text = main.geld.Text - 49
            main.holz.Text = main.holz.Text - 56
            wohnhaustimer.Interval = "400"
            wohnhaustimer.Start()

        ElseIf wohnhausbau.Text = "Abbruch" Then

            ' The full cost is refunded, along with the villager taken on the first tick. This
            ' branch needs "Abbruch", which only a tick sets, so that villager has always been
            ' taken. Both bars are zeroed so the next build's two bars start together.
            main.effektsound1.URL = "data/effekt/build2.mp3"
            main.geld.Text = main.geld.Text + 49
            main.holz.Text = main.holz.Text + 56
            wohnhausstatus.Value = "0"
            main.wohnhausstatusmain.Value = "0"
            main.wohnhausstatusmain.Hide()
            main.dorfmannanzahlmain.Text = main.dorfmannanzahlmain.Text + 1
            wohnhausbau.Text = "Bauen"
            wohnhaustimer.Stop()
        End If

    End Sub

    ''' <summary>
    ''' Advances one build step every 400 ms. The button is set to "Abbruch" on every tick so
    ''' cancelling works from the first step, and the completion block sets it back to "Bauen".
    ''' Example: with two villagers free, tick 1 leaves one, and tick 100 restores two and raises
    ''' max population by 25.
    ''' </summary>
    Private Sub wohnhaustimer_Tick(sender As System.Object, e As System.EventArgs) Handles wohnhaustimer.Tick
        '############################
        wohnhausbau.Text = "Abbruch"
        wohnhausstatus.Value = wohnhausstatus.Value + 1

        ' The worker is taken only on the first step, so one villager is borrowed per build rather
        ' than per tick.
        If wohnhausstatus.Value = "1" Then
            main.dorfmannanzahlmain.Text = main.dorfmannanzahlmain.Text - 1
        End If

        If wohnhausstatus.Value = "100" Then
            main.dorfmannanzahlmain.Text = main.dorfmannanzahlmain.Text + 1
            main.maxeinwohner.Text = main.maxeinwohner.Text + 25
            wohnhausanzahl.Text = wohnhausanzahl.Text + 1
            wohnhausbau.Text = "Bauen"


            '############################
            Dim logboxdatei = "data\logbox.wal"
            main.logbox.SelectionStart = main.logbox.Text.Length
            main.logbox.ScrollToCaret()
            Dim writer As StreamWriter = File.AppendText(logboxdatei)
            writer.WriteLine("# Wohnhaus errichtet, +25 Max. Einwohner!" & vbCrLf)
            writer.Flush()
            writer.Close()
            writer.Dispose()
            Dim reader As New StreamReader("data\logbox.wal")
            main.logbox.Text = reader.ReadToEnd
            reader.Close()
            reader.Dispose()
            main.logbox.SelectionStart = main.logbox.Text.Length
            main.logbox.ScrollToCaret()

            '############################
        End If

        ' Stop and reset come after the completion block so that block still sees the value 100.
        ' The reset to 0 readies the bar for the next build.
        If wohnhausstatus.Value = "100" Then
            wohnhaustimer.Stop()
        End If

        If wohnhausstatus.Value = "100" Then
            wohnhausstatus.Value = "0"
        End If
        '####################################################################################################
        main.wohnhauspicmain.Show()
        main.wohnhausanzahlmain.Show()
        main.wohnhausstatusmain.Show()

        main.wohnhausstatusmain.Value = main.wohnhausstatusmain.Value + 1

        If main.wohnhausstatusmain.Value = "100" Then
            main.wohnhausanzahlmain.Text = main.wohnhausanzahlmain.Text + 1
        End If


        If main.wohnhausstatusmain.Value = "100" Then
            main.wohnhausstatusmain.Hide()
        End If
        If main.wohnhausstatusmain.Value = "100" Then
            main.wohnhausstatusmain.Value = "0"
        End If
    End Sub

    ''' <summary>
    ''' Follows the same pattern as wohnhausbau_Click, with a cost of 80 money and 100 wood. The log
    ''' line is written on every click, cancels included.
    ''' </summary>
    Private Sub mühlebau_Click(sender As System.Object, e As System.EventArgs) Handles mühlebau.Click
        Dim logboxdatei = "data\logbox.wal"
        main.logbox.SelectionStart = main.logbox.Text.Length
        main.logbox.ScrollToCaret()
        Dim writer As StreamWriter = File.AppendText(logboxdatei)
        writer.WriteLine("# Mühle wird gebaut!" & vbCrLf)
        writer.Flush()
        writer.Close()
        writer.Dispose()
        Dim reader As New StreamReader("data\logbox.wal")
        main.logbox.Text = reader.ReadToEnd
        reader.Close()
        reader.Dispose()
        main.logbox.SelectionStart = main.logbox.Text.Length
        main.logbox.ScrollToCaret()
        '##########################################################################################################

        If mühlebau.Text = "Bauen" AndAlso Not mühletimer.Enabled Then

            main.effektsound1.URL = "data/effekt/build1.mp3"
            main.holz.Text = main.holz.Text - 100
            main.geld.Text = main.geld.Text - 80
            mühletimer.Interval = "400"
            mühletimer.Start()

        ElseIf mühlebau.Text = "Abbruch" Then

            main.effektsound1.URL = "data/effekt/build2.mp3"
            main.geld.Text = main.geld.Text + 80
            main.holz.Text = main.holz.Text + 100
            mühlestatus.Value = "0"
            main.mühlestatusmain.Value = "0"
            main.mühlestatusmain.Hide()
            main.dorfmannanzahlmain.Text = main.dorfmannanzahlmain.Text + 1
            mühlebau.Text = "Bauen"
            mühletimer.Stop()

        End If

    End Sub


    ''' <summary>
    ''' Uses the same step logic as the house timer, but completion adds no population. On the
    ''' main-form bar's hundredth step it instead enables main.dorfweibpicmain.
    ''' </summary>
    Private Sub mühletimer_Tick(sender As System.Object, e As System.EventArgs) Handles mühletimer.Tick
        '############################
        mühlebau.Text = "Abbruch"
        mühlestatus.Value = mühlestatus.Value + 1

        If mühlestatus.Value = "1" Then
            main.dorfmannanzahlmain.Text = main.dorfmannanzahlmain.Text - 1
        End If

        If mühlestatus.Value = "100" Then
            main.dorfmannanzahlmain.Text = main.dorfmannanzahlmain.Text + 1
            mühlenanzahl.Text = mühlenanzahl.Text + 1
            mühlebau.Text = "Bauen"

            '############################
            Dim logboxdatei = "data\logbox.wal"
            main.logbox.SelectionStart = main.logbox.Text.Length
            main.logbox.ScrollToCaret()
            Dim writer As StreamWriter = File.AppendText(logboxdatei)
            writer.WriteLine("# Mühle errichtet, du kannst nun Weibliche Dorfbewohner Nahrung sammeln lassen, klicke dazu auf die Mühle!" & vbCrLf)
            writer.Flush()
            writer.Close()
            writer.Dispose()
            Dim reader As New StreamReader("data\logbox.wal")
            main.logbox.Text = reader.ReadToEnd
            reader.Close()
            reader.Dispose()
            main.logbox.SelectionStart = main.logbox.Text.Length
            main.logbox.ScrollToCaret()

            '############################
        End If

        If mühlestatus.Value = "100" Then
            mühletimer.Stop()
        End If

        If mühlestatus.Value = "100" Then
            mühlestatus.Value = "0"
        End If
        '####################################################################################################
        main.mühlepicmain.Show()
        main.mühlenanzahlmain.Show()
        main.mühlestatusmain.Show()

        main.mühlestatusmain.Value = main.mühlestatusmain.Value + 1

        If main.mühlestatusmain.Value = "100" Then
            main.mühlenanzahlmain.Text = main.mühlenanzahlmain.Text + 1
        End If


        If main.mühlestatusmain.Value = "100" Then
            main.mühlestatusmain.Hide()
        End If
        If main.mühlestatusmain.Value = "100" Then
            ' This runs before the bar is reset below, so the check still sees 100.
            main.dorfweibpicmain.Enabled = True
        End If
        If main.mühlestatusmain.Value = "100" Then
            main.mühlestatusmain.Value = "0"
        End If
    End Sub

    ''' <summary>
    ''' Follows the same pattern with a cost of 84 money, 25 wood and 54 stone, matching the
    ''' goldmine threshold in securitytimer_Tick.
    ''' </summary>
    Private Sub goldminebau_Click(sender As System.Object, e As System.EventArgs) Handles goldminebau.Click
        Dim logboxdatei = "data\logbox.wal"
        main.logbox.SelectionStart = main.logbox.Text.Length
        main.logbox.ScrollToCaret()
        Dim writer As StreamWriter = File.AppendText(logboxdatei)
        writer.WriteLine("# Goldmine wird gebaut!" & vbCrLf)
        writer.Flush()
        writer.Close()
        writer.Dispose()
        Dim reader As New StreamReader("data\logbox.wal")
        main.logbox.Text = reader.ReadToEnd
        reader.Close()
        reader.Dispose()
        main.logbox.SelectionStart = main.logbox.Text.Length
        main.logbox.ScrollToCaret()
        '##########################################################################################################

        If goldminebau.Text = "Bauen" AndAlso Not goldminetimer.Enabled Then

            main.effektsound1.URL = "data/effekt/build1.mp3"
            main.holz.Text = main.holz.Text - 25
            main.geld.Text = main.geld.Text - 84
            main.stein.Text = main.stein.Text - 54
            goldminetimer.Interval = "400"
            goldminetimer.Start()

        ElseIf goldminebau.Text = "Abbruch" Then

            ' A cancel refunds all three resources and the borrowed villager, and zeroes both
            ' goldmine bars.
            main.effektsound1.URL = "data/effekt/build2.mp3"
            main.holz.Text = main.holz.Text + 25
            main.geld.Text = main.geld.Text + 84
            main.stein.Text = main.stein.Text + 54
            goldminestatus.Value = "0"
            main.goldminestatusmain.Value = "0"
            main.goldminestatusmain.Hide()
            main.dorfmannanzahlmain.Text = main.dorfmannanzahlmain.Text + 1
            goldminebau.Text = "Bauen"
            goldminetimer.Stop()

        End If

    End Sub

End Class
