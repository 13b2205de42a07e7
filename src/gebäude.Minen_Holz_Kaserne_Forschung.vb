' Runs the construction of village buildings from a build window. For four of them a click either
' charges wood, money and stone and starts that building's timer, or, during a build, refunds the
' same amounts and stops it. Each timer tick advances a progress value here and a mirror bar on
' Main. Over 100 ticks of 400 ms (about 40 seconds) a build holds one male villager from Main's
' count, then returns him, raises the building counter on both windows, reveals follow-up controls
' on Main and stops its timer. Each build step appends a line to data\logbox.wal and reloads the
' whole file into Main.logbox, while the button caption serves as the state flag: "Bauen" is idle
' and "Abbruch" is building.
Partial Public Class gebäude
    Inherits System.Windows.Forms.Form

    'Start Goldmine
    Private Sub goldminetimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles goldminetimer.Tick
        ' The caption becomes "Abbruch" on every tick, so from the first tick until tick 100 a
        ' click on the build button is read as an abort request.
        goldminebau.Text = "Abbruch"
        ' Value arithmetic and the comparisons with "1" and "100" rely on implicit conversion, so
        ' the strings are compared as numbers. One step per tick means the build finishes on the
        ' 100th tick after the value starts from 0.
        goldminestatus.Value = goldminestatus.Value + 1
        If goldminestatus.Value = "1" Then
            ' The first tick takes one villager by converting Main's count text to a number,
            ' subtracting and writing it back, e.g. "5" becomes "4". Text that is not numeric
            ' makes the conversion throw.
            Main.dorfmannanzahlmain.Text = Main.dorfmannanzahlmain.Text - 1
        End If
        ' Tick 100 gives that villager back, so a finished build leaves the count where it
        ' started.
        If goldminestatus.Value = "100" Then
            Main.dorfmannanzahlmain.Text = Main.dorfmannanzahlmain.Text + 1
        End If
        If goldminestatus.Value = "100" Then
            goldmineanzahl.Text = goldmineanzahl.Text + 1
        End If
        If goldminestatus.Value = "100" Then
            goldminebau.Text = "Bauen"
        End If
        If goldminestatus.Value = "100" Then
            ' The relative path is resolved against the process's current working directory, not
            ' the program folder.
            Dim logboxdatei As String = ("data\logbox.wal")
            Main.logbox.SelectionStart = Main.logbox.Text.Length
            Main.logbox.ScrollToCaret()
            Dim writer As IO.StreamWriter
            ' AppendText creates the file if needed and appends. WriteLine plus the extra CrLf
            ' leaves an empty line between entries. Closing the writer before the reader opens
            ' lets the read see the new line.
            writer = IO.File.AppendText(logboxdatei)
            writer.WriteLine("# Goldmine errichtet, du kannst nun Männliche Dorfbewohner Gold abbauen lassen, klicke dazu auf die Goldmine!" & ControlChars.CrLf)
            writer.Flush()
            writer.Close()
            writer.Dispose()
            Dim reader As New IO.StreamReader("data\logbox.wal")
            ' The box text is replaced with the whole file, so the box shows every entry written
            ' by any handler, in file order.
            Main.logbox.Text = reader.ReadToEnd
            reader.Close()
            reader.Dispose()
            ' The earlier scroll acted on the old text; moving the caret to the new end keeps the
            ' newest entry in view.
            Main.logbox.SelectionStart = Main.logbox.Text.Length
            Main.logbox.ScrollToCaret()
        End If
        If goldminestatus.Value = "100" Then
            ' Stop does not end this handler, so the Main mirror below still advances on this
            ' final tick.
            goldminetimer.Stop()
        End If
        If goldminestatus.Value = "100" Then
            ' The reset must stay after every check for 100 above. If it ran earlier, the later
            ' checks would see 0 and the counter, caption or log entry would be skipped.
            goldminestatus.Value = "0"
        End If

        ' Main's picture, counter and bar are shown on every tick, so they appear as soon as the
        ' first build starts, not only when it completes.
        Main.goldminepicmain.Show()
        Main.goldmineabzahlmain.Show()
        Main.goldminestatusmain.Show()
        ' The mirror advances in step with the local value. Both reach 100 on the same tick only
        ' while both start at 0, which the resets below and in the abort branches keep true.
        Main.goldminestatusmain.Value = Main.goldminestatusmain.Value + 1

        If Main.goldminestatusmain.Value = "100" Then
            Main.goldmineabzahlmain.Text = Main.goldmineabzahlmain.Text + 1
        End If
        If Main.goldminestatusmain.Value = "100" Then
            Main.goldminestatusmain.Hide()
        End If
        If Main.goldminestatusmain.Value = "100" Then
            ' A finished mine enables the male villager picture on Main.
            Main.dorfmannpicmain.Enabled = True
        End If
        If Main.goldminestatusmain.Value = "100" Then
            ' As with the local value, this reset comes after the other checks for 100 so they
            ' still fire.
            Main.goldminestatusmain.Value = "0"
        End If

    End Sub
    'Ende Goldmine

  
    'Start Steinmine
    Private Sub steinminebau_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles steinminebau.Click
        ' The "wird gebaut" entry is written before the caption is tested, so it is logged on
        ' every click. For example, a second click within the first 400 ms, when the timer is
        ' enabled but the caption still reads "Bauen", only logs and neither starts nor aborts.
        Dim logboxdatei As String = ("data\logbox.wal")
        Main.logbox.SelectionStart = Main.logbox.Text.Length
        Main.logbox.ScrollToCaret()
        Dim writer As IO.StreamWriter
        writer = IO.File.AppendText(logboxdatei)
        writer.WriteLine("# Steinmine wird gebaut!" & ControlChars.CrLf)
        writer.Flush()
        writer.Close()
        writer.Dispose()
        Dim reader As New IO.StreamReader("data\logbox.wal")
        Main.logbox.Text = reader.ReadToEnd
        reader.Close()
        reader.Dispose()
        Main.logbox.SelectionStart = Main.logbox.Text.Length
        Main.logbox.ScrollToCaret()
        ' The Enabled test covers the gap before the first tick changes the caption, so a build
        ' cannot be started or charged twice.
        If steinminebau.Text = "Bauen" AndAlso Not steinminetimer.Enabled Then
            Main.effektsound1.URL = "data/effekt/build1.mp3"
            ' The cost is 56 wood, 72 money and 12 stone, taken from Main's text counters; e.g.
            ' 100 wood becomes 44. The abort branch adds back exactly these amounts.
            Main.holz.Text = Main.holz.Text - 56
            Main.geld.Text = Main.geld.Text - 72
            Main.stein.Text = Main.stein.Text - 12
            ' 400 ms per tick times 100 ticks gives about 40 seconds per build.
            steinminetimer.Interval = "400"
            steinminetimer.Start()
        ElseIf steinminebau.Text = "Abbruch" Then
            Main.effektsound1.URL = "data/effekt/build2.mp3"
            Main.holz.Text = Main.holz.Text + 56
            Main.geld.Text = Main.geld.Text + 72
            Main.stein.Text = Main.stein.Text + 12
            ' Both bars return to 0 so the next build starts them in step.
            steinminestatus.Value = "0"
            Main.steinminestatusmain.Value = "0"
            Main.steinminestatusmain.Hide()
            Main.dorfmannanzahlmain.Text = Main.dorfmannanzahlmain.Text + 1
            steinminebau.Text = "Bauen"
            steinminetimer.Stop()
        End If
    End Sub
    'Ende Steinmine wird gebaut

    'Start Steinmine ist gebaut
    Private Sub steinminetimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles steinminetimer.Tick
        ' The tick follows the same cycle as the gold mine: a villager is taken on tick 1 and
        ' returned on tick 100. On that tick the counter, caption, log, timer and both bars are
        ' also finished.
        steinminebau.Text = "Abbruch"
        steinminestatus.Value = steinminestatus.Value + 1
        If steinminestatus.Value = "1" Then
            Main.dorfmannanzahlmain.Text = Main.dorfmannanzahlmain.Text - 1
        End If
        If steinminestatus.Value = "100" Then
            Main.dorfmannanzahlmain.Text = Main.dorfmannanzahlmain.Text + 1
        End If
        If steinminestatus.Value = "100" Then
            steinmineanzahl.Text = steinmineanzahl.Text + 1
        End If
        If steinminestatus.Value = "100" Then
            steinminebau.Text = "Bauen"
        End If
        If steinminestatus.Value = "100" Then
            Dim logboxdatei As String = ("data\logbox.wal")
            Main.logbox.SelectionStart = Main.logbox.Text.Length
            Main.logbox.ScrollToCaret()
            Dim writer As IO.StreamWriter
            writer = IO.File.AppendText(logboxdatei)
            writer.WriteLine("# Steinmine errichtet, du kannst nun Männliche Dorfbewohner Stein abbauen lassen, klicke dazu auf die Goldmine!" & ControlChars.CrLf)
            writer.Flush()
            writer.Close()
            writer.Dispose()
            Dim reader As New IO.StreamReader("data\logbox.wal")
            Main.logbox.Text = reader.ReadToEnd
            reader.Close()
            reader.Dispose()
            Main.logbox.SelectionStart = Main.logbox.Text.Length
            Main.logbox.ScrollToCaret()
        End If
        If steinminestatus.Value = "100" Then
            steinminetimer.Stop()
        End If
        If steinminestatus.Value = "100" Then
            ' This reset stays after every check for 100 so that each of them still sees the final
            ' value.
            steinminestatus.Value = "0"
        End If

        Main.steinminepicmain.Show()
        Main.steinmineanzahlmain.Show()
        Main.steinminestatusmain.Show()
        ' The mirror bar on Main advances in step with the local value and completes on the same
        ' tick.
        Main.steinminestatusmain.Value = Main.steinminestatusmain.Value + 1

        If Main.steinminestatusmain.Value = "100" Then
            Main.steinmineanzahlmain.Text = Main.steinmineanzahlmain.Text + 1
        End If
        If Main.steinminestatusmain.Value = "100" Then
            Main.steinminestatusmain.Hide()
        End If
        If Main.steinminestatusmain.Value = "100" Then
            ' A finished stone mine enables the same male villager picture as the gold mine.
            Main.dorfmannpicmain.Enabled = True
        End If
        If Main.steinminestatusmain.Value = "100" Then
            Main.steinminestatusmain.Value = "0"
        End If
    End Sub
    'Ende Steinmine ist gebaut

    'Start Holzfälleranlage wird gebaut
    Private Sub holzbau_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles holzbau.Click
        ' As with the stone mine, the log entry comes before the state test and is written on
        ' every click.
        Dim logboxdatei As String = ("data\logbox.wal")
        Main.logbox.SelectionStart = Main.logbox.Text.Length
        Main.logbox.ScrollToCaret()
        Dim writer As IO.StreamWriter
        writer = IO.File.AppendText(logboxdatei)
        writer.WriteLine("# Holzfälleranlage wird gebaut!" & ControlChars.CrLf)
        writer.Flush()
        writer.Close()
        writer.Dispose()
        Dim reader As New IO.StreamReader("data\logbox.wal")
        Main.logbox.Text = reader.ReadToEnd
        reader.Close()
        reader.Dispose()
        Main.logbox.SelectionStart = Main.logbox.Text.Length
        Main.logbox.ScrollToCaret()
        ' The lumber camp costs 120 wood and 19 money and no stone. The abort branch refunds the
        ' same two amounts.
        If holzbau.Text = "Bauen" AndAlso Not holztimer.Enabled Then
            Main.effektsound1.URL = "data/effekt/build1.mp3"
            Main.holz.Text = Main.holz.Text - 120
            Main.geld.Text = Main.geld.Text - 19
            holztimer.Interval = "400"
            holztimer.Start()
        ElseIf holzbau.Text = "Abbruch" Then
            Main.effektsound1.URL = "data/effekt/build2.mp3"
            Main.holz.Text = Main.holz.Text + 120
            Main.geld.Text = Main.geld.Text + 19
            holzstatus.Value = "0"
            Main.holzstatusmain.Value = "0"
            Main.holzstatusmain.Hide()
            ' Giving back one villager matches the one the first tick took, since "Abbruch" is
            ' only set after that tick.
            Main.dorfmannanzahlmain.Text = Main.dorfmannanzahlmain.Text + 1
            holzbau.Text = "Bauen"
            holztimer.Stop()
        End If
    End Sub
    'Ende Holzfälleranlage wird gebaut

    'Start Holzfälleranlage ist gebaut
    Private Sub holztimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles holztimer.Tick
        ' Same 100-tick cycle as the mines, including the loan of one male villager.
        holzbau.Text = "Abbruch"
        holzstatus.Value = holzstatus.Value + 1
        If holzstatus.Value = "1" Then
            Main.dorfmannanzahlmain.Text = Main.dorfmannanzahlmain.Text - 1
        End If
        If holzstatus.Value = "100" Then
            Main.dorfmannanzahlmain.Text = Main.dorfmannanzahlmain.Text + 1
        End If
        If holzstatus.Value = "100" Then
            holzanzahl.Text = holzanzahl.Text + 1
        End If
        If holzstatus.Value = "100" Then
            holzbau.Text = "Bauen"
        End If
        If holzstatus.Value = "100" Then
            Dim logboxdatei As String = ("data\logbox.wal")
            Main.logbox.SelectionStart = Main.logbox.Text.Length
            Main.logbox.ScrollToCaret()
            Dim writer As IO.StreamWriter
            writer = IO.File.AppendText(logboxdatei)
            writer.WriteLine("# Holzfälleranlage errichtet, du kannst nun Weibliche Dorfbewohner Holz hacken lassen, klicke dazu auf die Holzfälleranlage!" & ControlChars.CrLf)
            writer.Flush()
            writer.Close()
            writer.Dispose()
            Dim reader As New IO.StreamReader("data\logbox.wal")
            Main.logbox.Text = reader.ReadToEnd
            reader.Close()
            reader.Dispose()
            Main.logbox.SelectionStart = Main.logbox.Text.Length
            Main.logbox.ScrollToCaret()
        End If
        If holzstatus.Value = "100" Then
            holztimer.Stop()
        End If
        If holzstatus.Value = "100" Then
            holzstatus.Value = "0"
        End If

        Main.holzpicmain.Show()
        Main.holzanzahlmain.Show()
        Main.holzstatusmain.Show()
        ' The mirror reaches 100 together with the local value as long as both started at 0.
        Main.holzstatusmain.Value = Main.holzstatusmain.Value + 1

        If Main.holzstatusmain.Value = "100" Then
            Main.holzanzahlmain.Text = Main.holzanzahlmain.Text + 1
        End If
        If Main.holzstatusmain.Value = "100" Then
            Main.holzstatusmain.Hide()
        End If
        If Main.holzstatusmain.Value = "100" Then
            ' A finished lumber camp enables the female villager picture on Main, where the mines
            ' enable the male one.
            Main.dorfweibpicmain.Enabled = True
        End If
        If Main.holzstatusmain.Value = "100" Then
            Main.holzstatusmain.Value = "0"
        End If
    End Sub
    'Ende Holzfälleranlage ist gebaut

    'Start Button "Zurück1"
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Hide keeps the window and its timers alive, so running builds continue and the window
        ' can be shown again with progress intact.
        Me.Hide()
    End Sub
    'Ende Button "Zurück1"

    'Start Button "Zurück2"
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Same as the other back button: the window is only hidden.
        Me.Hide()
    End Sub
    'Ende Button "Zurück2"

    'Start Kaserne wird gebaut
    Private Sub kasernebau_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kasernebau.Click
        Dim logboxdatei As String = ("data\logbox.wal")
        Main.logbox.SelectionStart = Main.logbox.Text.Length
        Main.logbox.ScrollToCaret()
        Dim writer As IO.StreamWriter
        writer = IO.File.AppendText(logboxdatei)
        writer.WriteLine("# Kaserne wird gebaut!" & ControlChars.CrLf)
        writer.Flush()
        writer.Close()
        writer.Dispose()
        Dim reader As New IO.StreamReader("data\logbox.wal")
        Main.logbox.Text = reader.ReadToEnd
        reader.Close()
        reader.Dispose()
        Main.logbox.SelectionStart = Main.logbox.Text.Length
        Main.logbox.ScrollToCaret()
        ' The barracks cost 74 wood, 120 money and 86 stone. The Enabled test blocks a second
        ' start before the first tick.
        If kasernebau.Text = "Bauen" AndAlso Not kasernetimer.Enabled Then
            Main.effektsound1.URL = "data/effekt/build1.mp3"
            Main.holz.Text = Main.holz.Text - 74
            Main.geld.Text = Main.geld.Text - 120
            Main.stein.Text = Main.stein.Text - 86
            kasernetimer.Interval = "400"
            kasernetimer.Start()
        ElseIf kasernebau.Text = "Abbruch" Then
            Main.effektsound1.URL = "data/effekt/build2.mp3"
            Main.holz.Text = Main.holz.Text + 74
            Main.geld.Text = Main.geld.Text + 120
            Main.stein.Text = Main.stein.Text + 86
            kasernestatus.Value = "0"
            Main.kasernestatusmain.Value = "0"
            Main.kasernestatusmain.Hide()
            ' This returns the villager taken on tick 1, since the abort branch is reachable only
            ' after that tick.
            Main.dorfmannanzahlmain.Text = Main.dorfmannanzahlmain.Text + 1
            kasernebau.Text = "Bauen"
            kasernetimer.Stop()
        End If
    End Sub
    'Ende Kaserne wird gebaut

    'Start Kaserne ist gebaut
    Private Sub kasernetimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kasernetimer.Tick
        ' Same 100-tick cycle as the other buildings, with one villager held from tick 1 to tick
        ' 100.
        kasernebau.Text = "Abbruch"
        kasernestatus.Value = kasernestatus.Value + 1
        If kasernestatus.Value = "1" Then
            Main.dorfmannanzahlmain.Text = Main.dorfmannanzahlmain.Text - 1
        End If
        If kasernestatus.Value = "100" Then
            Main.dorfmannanzahlmain.Text = Main.dorfmannanzahlmain.Text + 1
        End If
        If kasernestatus.Value = "100" Then
            kaserneanzahl.Text = kaserneanzahl.Text + 1
        End If
        If kasernestatus.Value = "100" Then
            kasernebau.Text = "Bauen"
        End If
        If kasernestatus.Value = "100" Then
            Dim logboxdatei As String = ("data\logbox.wal")
            Main.logbox.SelectionStart = Main.logbox.Text.Length
            Main.logbox.ScrollToCaret()
            Dim writer As IO.StreamWriter
            writer = IO.File.AppendText(logboxdatei)
            writer.WriteLine("# Kaserne errichtet, du kannst nun Soldaten Ausbilden, klicke dazu unten im Game Interface auf Kaserne!" & ControlChars.CrLf)
            writer.Flush()
            writer.Close()
            writer.Dispose()
            Dim reader As New IO.StreamReader("data\logbox.wal")
            Main.logbox.Text = reader.ReadToEnd
            reader.Close()
            reader.Dispose()
            Main.logbox.SelectionStart = Main.logbox.Text.Length
            Main.logbox.ScrollToCaret()
        End If
        If kasernestatus.Value = "100" Then
            kasernetimer.Stop()
        End If
        If kasernestatus.Value = "100" Then
            kasernestatus.Value = "0"
        End If

        Main.kasernepicmain.Show()
        Main.kaserneanzahlmain.Show()
        Main.kasernestatusmain.Show()
        ' The mirror bar completes on the same tick as the local value while both start at 0.
        Main.kasernestatusmain.Value = Main.kasernestatusmain.Value + 1

        If Main.kasernestatusmain.Value = "100" Then
            Main.kaserneanzahlmain.Text = Main.kaserneanzahlmain.Text + 1
        End If
        If Main.kasernestatusmain.Value = "100" Then
            ' On completion the barracks button and einfacherfronkämpfermain are shown on Main. No
            ' villager picture is enabled here.
            Main.kasernebutton.Show()
        End If
        If Main.kasernestatusmain.Value = "100" Then
            Main.kasernestatusmain.Hide()
        End If
        If Main.kasernestatusmain.Value = "100" Then
            Main.einfacherfronkämpfermain.Show()
        End If
        If Main.kasernestatusmain.Value = "100" Then
            ' This reset comes after all checks for 100 so the button and control are shown before
            ' the value returns to 0.
            Main.kasernestatusmain.Value = "0"
        End If
    End Sub
    'Ende Kaserne ist gebaut

    'Start Forschungs Station wird gebaut
    Private Sub forschungbau_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles forschungbau.Click
        ' The entry is logged on every click, before the caption decides whether anything happens.
        Dim logboxdatei As String = ("data\logbox.wal")
        Main.logbox.SelectionStart = Main.logbox.Text.Length
        Main.logbox.ScrollToCaret()
        Dim writer As IO.StreamWriter
        writer = IO.File.AppendText(logboxdatei)
        writer.WriteLine("# Forschungs Station wird gebaut!" & ControlChars.CrLf)
        writer.Flush()
        writer.Close()
        writer.Dispose()
        Dim reader As New IO.StreamReader("data\logbox.wal")
        Main.logbox.Text = reader.ReadToEnd
        reader.Close()
        reader.Dispose()
        Main.logbox.SelectionStart = Main.logbox.Text.Length
        Main.logbox.ScrollToCaret()
        ' The research station costs 310 money and 198 stone and no wood. The abort branch refunds
        ' exactly these amounts.
        If forschungbau.Text = "Bauen" AndAlso Not forschungtimer.Enabled Then
            Main.effektsound1.URL = "data/effekt/build1.mp3"
            Main.geld.Text = Main.geld.Text - 310
            Main.stein.Text = Main.stein.Text - 198
            forschungtimer.Interval = "400"
            forschungtimer.Start()
        ElseIf forschungbau.Text = "Abbruch" Then
            Main.effektsound1.URL = "data/effekt/build2.mp3"
            Main.geld.Text = Main.geld.Text + 310
            Main.stein.Text = Main.stein.Text + 198
            forschungstatus.Value = "0"
            Main.forschungstatusmain.Value = "0"
            Main.forschungstatusmain.Hide()
            ' The villager taken on tick 1 is returned on abort, matching the other buildings.
            Main.dorfmannanzahlmain.Text = Main.dorfmannanzahlmain.Text + 1
            forschungbau.Text = "Bauen"
            forschungtimer.Stop()
        End If
    End Sub
    'Ende Forschungs Station wird gebaut

    'Start Forschungs Station ist gebaut
    Private Sub forschungtimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles forschungtimer.Tick
        ' Same cycle as the other timers: the villager is taken on tick 1, and tick 100 ends the
        ' build and resets the local value.
        forschungbau.Text = "Abbruch"
        forschungstatus.Value = forschungstatus.Value + 1
        If forschungstatus.Value = "1" Then
            Main.dorfmannanzahlmain.Text = Main.dorfmannanzahlmain.Text - 1
        End If
        If forschungstatus.Value = "100" Then
            Main.dorfmannanzahlmain.Text = Main.dorfmannanzahlmain.Text + 1
        End If
        If forschungstatus.Value = "100" Then
            forschunganzahl.Text = forschunganzahl.Text + 1
        End If
        If forschungstatus.Value = "100" Then
            forschungbau.Text = "Bauen"
        End If
        If forschungstatus.Value = "100" Then
            Dim logboxdatei As String = ("data\logbox.wal")
            Main.logbox.SelectionStart = Main.logbox.Text.Length
            Main.logbox.ScrollToCaret()
            Dim writer As IO.StreamWriter
            writer = IO.File.AppendText(logboxdatei)
            writer.WriteLine("# Forschungs Station errichtet, du kannst nun Forschung betreiben sofern du deine Dorfbewohner in der Universität ausbildest!" & ControlChars.CrLf)
            writer.Flush()
            writer.Close()
            writer.Dispose()
            Dim reader As New IO.StreamReader("data\logbox.wal")
            Main.logbox.Text = reader.ReadToEnd
            reader.Close()
            reader.Dispose()
            Main.logbox.SelectionStart = Main.logbox.Text.Length
            Main.logbox.ScrollToCaret()
        End If
        If forschungstatus.Value = "100" Then
            forschungtimer.Stop()
        End If
        If forschungstatus.Value = "100" Then
            forschungstatus.Value = "0"
        End If

        Main.forschungpicmain.Show()
        Main.forschunganzahlmain.Show()
        Main.forschungstatusmain.Show()
        ' The mirror bar advances in step with the local value and reaches 100 on the same tick.
        Main.forschungstatusmain.Value = Main.forschungstatusmain.Value + 1

        If Main.forschungstatusmain.Value = "100" Then
            Main.forschunganzahlmain.Text = Main.forschunganzahlmain.Text + 1
        End If
        If Main.forschungstatusmain.Value = "100" Then
            ' On completion only forschungbutton is revealed on Main.
            Main.forschungbutton.Show()
        End If
        If Main.forschungstatusmain.Value = "100" Then
            Main.forschungstatusmain.Hide()
        End If
        If Main.forschungstatusmain.Value = "100" Then
            ' The reset stays last so the button and the hide above see the value of 100 first.
            Main.forschungstatusmain.Value = "0"
        End If
    End Sub
    'Ende Forschungs Station ist gebaut

End Class
