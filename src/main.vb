''' <summary>
''' Runs the main game screen. On load it starts the background music, the play clock and a
''' six-second refresher, then adds a welcome line to the log file. The refresher reads worker and
''' building counts from labels and starts or stops four production timers for food, gold, stone and
''' wood. Each production timer counts its own ticks, and on every tenth tick it adds an amount
''' label to a stock label, appends a line to data\logbox.wal and reloads the whole file into
''' logbox. Game state lives in control Text and Value properties, and every opened window first
''' gets this form through its main member.
''' </summary>
Public Class main
    Friend loadgamescreen As main
    Private Sub main_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'refresher start
        refresher.Interval = "6000"
        refresher.Start()

        'Starte Background music

        bgmusic.settings.volume = 40
        ' Loop mode makes the background track repeat instead of stopping after one play.
        bgmusic.settings.setMode("loop", True)
        'Effektsound on
        effektsound1.settings.volume = 60
        'close intro
        intro.Close()

        'Startzeit & Zähler
        spielzeittimer.Interval = "1000"
        ' One-second ticks drive the hour/minute/second labels in spielzeittimer_Tick.
        spielzeittimer.Start()
        '==========================================================

        Dim path As String = "data\logbox.wal"
        logbox.SelectionStart = logbox.Text.Length
        logbox.ScrollToCaret()
        Dim sw As System.IO.StreamWriter
        ' AppendText creates the file if it is missing and otherwise writes at its end, so a
        ' welcome line is added on every load after whatever the file already holds.
        sw = System.IO.File.AppendText(path)
        sw.WriteLine("# Herzlich Willkommen bei War Legacy!" & vbCrLf)
        sw.Flush()
        sw.Close()
        sw.Dispose()

        'verlassen von logtext

        Dim sr As New System.IO.StreamReader("data\logbox.wal")
        ' The whole file is read back, so logbox always mirrors the file rather than only the
        ' newest line.
        logbox.Text = sr.ReadToEnd()
        sr.Close()
        sr.Dispose()
        ' The caret is moved to the end and scrolled to, so the newest entry is the visible one.
        logbox.SelectionStart = logbox.Text.Length
        logbox.ScrollToCaret()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        effektsound1.URL = "data/effekt/button01.mp3"
        ' Each opener in this class sets the target form's main member to this form before Show,
        ' so the opened window holds a reference back to this screen.
        gebäude.main = Me
        gebäude.Show()

    End Sub

    Private Sub forschungbutton_Click(sender As Object, e As EventArgs) Handles forschungbutton.Click
        effektsound1.URL = "data/effekt/button01.mp3"
        forschung.main = Me
        forschung.Show()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click

    End Sub

    Private Sub kasernebutton_Click(sender As Object, e As EventArgs) Handles kasernebutton.Click
        effektsound1.URL = "data/effekt/button01.mp3"
        kaserne.main = Me
        kaserne.Show()

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        effektsound1.URL = "data/effekt/button01.mp3"
        fabrik.main = Me
        fabrik.Show()
    End Sub

    Private Sub wohnhauspicmain_Click(sender As Object, e As EventArgs) Handles wohnhauspicmain.Click
        effektsound1.URL = "data/effekt/button01.mp3"
        wohnhaus.main = Me
        wohnhaus.Show()


    End Sub

    Private Sub wohnhausanzahlmain_Click(sender As Object, e As EventArgs) Handles wohnhausanzahlmain.Click
        effektsound1.URL = "data/effekt/button01.mp3"
        gebäude.main = Me
        gebäude.Show()
    End Sub

    Private Sub wohnhausstatusmain_Click(sender As Object, e As EventArgs) Handles wohnhausstatusmain.Click
        effektsound1.URL = "data/effekt/button01.mp3"
        gebäude.main = Me
        gebäude.Show()
    End Sub

    Private Sub ResourcenMonitorToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub refresher_Tick(sender As Object, e As EventArgs) Handles refresher.Tick
        ' Both sides are strings, so this is a text comparison: "1", "5" and "12" pass, while "0"
        ' and "" do not.
        If weibarbeitnahrung.Text >= "1" Then
            ' Ten ticks of 2100 ms each make one payout every 21000 ms, that is every 21 seconds.
            nahrungtimer.Interval = "2100"
            nahrungtimer.Start()
            mühlepicmain.Show()
            mühlenanzahlmain.Show()
        Else
            nahrungtimer.Stop()
        End If


        If mannarbeitgold.Text >= "1" Then
            goldtimer.Interval = "2100"
            goldtimer.Start()
            goldminepicmain.Show()
            goldmineabzahlmain.Show()

        Else
            goldtimer.Stop()
        End If

        If mannarbeitstein.Text >= "1" Then
            steintimer.Interval = "2100"
            steintimer.Start()
            steinminepicmain.Show()
            steinmineanzahlmain.Show()
        Else
            steintimer.Stop()
        End If

        If weibarbeitholz.Text >= "1" Then
            holztimer1.Interval = "2100"
            holztimer1.Start()
            holzpicmain.Show()
            holzanzahlmain.Show()
        Else
            holztimer1.Stop()
        End If

        ' These blocks only show controls and have no Else, so nothing in this handler hides them
        ' again.
        If forschunganzahlmain.Text >= "1" Then
            forschunganzahlmain.Show()
            forschungbutton.Show()
            forschungpicmain.Show()
        End If

        If kaserneanzahlmain.Text >= "1" Then

            kaserneanzahlmain.Show()
            kasernebutton.Show()
            kasernepicmain.Show()


        End If
        If unianzahlmain.Text >= "1" Then
            unianzahlmain.Show()
            unibutton.Show()
            unipicmain.Show()
        End If

        ' This second group runs after the worker checks in the same tick, so it can undo them.
        ' With weibarbeitnahrung "3" and mühlenanzahlmain "0", nahrungtimer is started above and
        ' stopped here.
        If mühlenanzahlmain.Text >= "1" Then
            mühlepicmain.Show()
            mühlenanzahlmain.Show()
        Else
            nahrungtimer.Stop()
        End If

        If goldmineabzahlmain.Text >= "1" Then

            goldminepicmain.Show()
            goldmineabzahlmain.Show()
        Else
            goldtimer.Stop()
        End If

        If steinmineanzahlmain.Text >= "1" Then

            steinminepicmain.Show()

            steinmineanzahlmain.Show()
        Else

            steintimer.Stop()
        End If

        If holzanzahlmain.Text >= "1" Then
            holzpicmain.Show()
            holzanzahlmain.Show()

        Else
            holztimer1.Stop()
        End If
    End Sub

    Private Sub nahrungtimer_Tick(sender As Object, e As EventArgs) Handles nahrungtimer.Tick
        ' Both labels are parsed on every tick, before the counter moves. Integer.Parse throws if
        ' either text is empty or not a whole number.
        Dim zahl1 As Integer = Integer.Parse(nahrung.Text)
        Dim zahl As Integer = Integer.Parse(nahrungmenge.Text)
        ' The counter climbs 1 through 10. The payout and the log line happen only at 10, and the
        ' reset below returns it to 0.
        nahrunginterval.Value = nahrunginterval.Value + 1
        If nahrunginterval.Value = "10" Then
            ' The Integer sum converts implicitly to text, so stock 120 plus amount 15 becomes
            ' "135".
            nahrung.Text = zahl1 + zahl
        End If

        If nahrunginterval.Value = "10" Then
            Dim path As String = "data\logbox.wal"
            logbox.SelectionStart = logbox.Text.Length
            logbox.ScrollToCaret()
            Dim sw As System.IO.StreamWriter
            sw = System.IO.File.AppendText(path)
            ' The amount is joined directly to the word, giving "# +15Nahrung erhalten!". Because
            ' vbCrLf is written before WriteLine's own line break, an empty line follows each
            ' entry.
            sw.WriteLine("# +" & nahrungmenge.Text & "Nahrung erhalten!" & vbCrLf)
            sw.Flush()
            sw.Close()
            sw.Dispose()

            'verlassen von logtext

            Dim sr As New System.IO.StreamReader("data\logbox.wal")
            logbox.Text = sr.ReadToEnd()
            sr.Close()
            sr.Dispose()
            logbox.SelectionStart = logbox.Text.Length
            logbox.ScrollToCaret()
        End If
        ' The reset has to come after both checks at 10. Resetting earlier would skip both the
        ' payout and the log line.
        If nahrunginterval.Value = "10" Then nahrunginterval.Value = "0"


    End Sub

    ''' <summary>
    ''' Same ten-tick cycle as food, but it adds goldmenge to geld.
    ''' </summary>
    Private Sub goldtimer_Tick(sender As Object, e As EventArgs) Handles goldtimer.Tick
        Dim zahl1 As Integer = Integer.Parse(geld.Text)
        Dim zahl As Integer = Integer.Parse(goldmenge.Text)
        goldinterval.Value = goldinterval.Value + 1
        If goldinterval.Value = "10" Then
            geld.Text = zahl1 + zahl
        End If


        If goldinterval.Value = "10" Then
            Dim path As String = "data\logbox.wal"
            logbox.SelectionStart = logbox.Text.Length
            logbox.ScrollToCaret()
            Dim sw As System.IO.StreamWriter
            sw = System.IO.File.AppendText(path)
            sw.WriteLine("# +" & goldmenge.Text & "Gold/Geld erhalten!" & vbCrLf)
            sw.Flush()
            sw.Close()
            sw.Dispose()

            'verlassen von logtext

            Dim sr As New System.IO.StreamReader("data\logbox.wal")
            logbox.Text = sr.ReadToEnd()
            sr.Close()
            sr.Dispose()
            logbox.SelectionStart = logbox.Text.Length
            logbox.ScrollToCaret()
        End If
        If goldinterval.Value = "10" Then goldinterval.Value = "0"
    End Sub

    ''' <summary>
    ''' Same ten-tick cycle as food, but it adds steinmenge to stein.
    ''' </summary>
    Private Sub steintimer_Tick(sender As Object, e As EventArgs) Handles steintimer.Tick
        Dim zahl1 As Integer = Integer.Parse(stein.Text)
        Dim zahl As Integer = Integer.Parse(steinmenge.Text)
        steininterval.Value = steininterval.Value + 1
        If steininterval.Value = "10" Then
            stein.Text = zahl1 + zahl
        End If

        If steininterval.Value = "10" Then
            Dim path As String = "data\logbox.wal"
            logbox.SelectionStart = logbox.Text.Length
            logbox.ScrollToCaret()
            Dim sw As System.IO.StreamWriter
            sw = System.IO.File.AppendText(path)
            sw.WriteLine("# +" & steinmenge.Text & "Stein erhalten!" & vbCrLf)
            sw.Flush()
            sw.Close()
            sw.Dispose()

            'verlassen von logtext

            Dim sr As New System.IO.StreamReader("data\logbox.wal")
            logbox.Text = sr.ReadToEnd()
            sr.Close()
            sr.Dispose()
            logbox.SelectionStart = logbox.Text.Length
            logbox.ScrollToCaret()
        End If
        If steininterval.Value = "10" Then steininterval.Value = "0"
    End Sub

    ''' <summary>
    ''' Same ten-tick cycle as food, but it adds holzmenge to holz.
    ''' </summary>
    Private Sub holztimer1_Tick(sender As Object, e As EventArgs) Handles holztimer1.Tick
        Dim zahl1 As Integer = Integer.Parse(holz.Text)
        Dim zahl As Integer = Integer.Parse(holzmenge.Text)
        holzinterval.Value = holzinterval.Value + 1
        If holzinterval.Value = "10" Then
            holz.Text = zahl1 + zahl
        End If

        If holzinterval.Value = "10" Then
            Dim path As String = "data\logbox.wal"
            logbox.SelectionStart = logbox.Text.Length
            logbox.ScrollToCaret()
            Dim sw As System.IO.StreamWriter
            sw = System.IO.File.AppendText(path)
            sw.WriteLine("# +" & holzmenge.Text & "Holz erhalten!" & vbCrLf)
            sw.Flush()
            sw.Close()
            sw.Dispose()

            'verlassen von logtext

            Dim sr As New System.IO.StreamReader("data\logbox.wal")
            logbox.Text = sr.ReadToEnd()
            sr.Close()
            sr.Dispose()
            logbox.SelectionStart = logbox.Text.Length
            logbox.ScrollToCaret()
        End If
        If holzinterval.Value = "10" Then holzinterval.Value = "0"
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs)
        effektsound1.URL = "data/effekt/button01.mp3"
        kaserne.main = Me
        kaserne.Show()
    End Sub

    Private Sub DieWeltToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DieWeltToolStripMenuItem.Click

    End Sub

    Private Sub HandelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HandelToolStripMenuItem.Click
        handelsfenster.main = Me
        handelsfenster.Show()
    End Sub

    Private Sub MilitärAktionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MilitärAktionToolStripMenuItem.Click

    End Sub

    Private Sub einwohner_TextChanged(sender As Object, e As EventArgs) Handles einwohner.TextChanged

    End Sub

    Private Sub dorfweibpicmain_Click(sender As Object, e As EventArgs) Handles dorfweibpicmain.Click
        effektsound1.URL = "data/effekt/button01.mp3"
        weibarbeit.main = Me
        weibarbeit.Show()
    End Sub

    Private Sub CheatToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CheatToolStripMenuItem.Click

    End Sub

    Private Sub dorfmannpicmain_Click(sender As Object, e As EventArgs) Handles dorfmannpicmain.Click
        effektsound1.URL = "data/effekt/button01.mp3"
        mannarbeit.main = Me
        mannarbeit.Show()
    End Sub

    Private Sub einfacherfrontkämpferstatusmain_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub NeuesSpielToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NeuesSpielToolStripMenuItem.Click
        ' Shows the new-game setup window and then closes this screen.
        newgameload.Show()
        Me.Close()
    End Sub

    Private Sub SpielSpeichernToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SpielSpeichernToolStripMenuItem1.Click
        savegame.main = Me
        savegame.Show()
    End Sub

    Private Sub BeendenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BeendenToolStripMenuItem.Click

        Dim path As String = "data\console.wal"
        ' ReadAllLines throws if data\console.wal does not exist, and it does so before the file
        ' is opened for writing.
        Dim lines() As String = System.IO.File.ReadAllLines(path)
        ' A StreamWriter with append set to False truncates the file when it opens, and nothing is
        ' written to it, so the file is empty once the writer closes.
        Dim sw As New System.IO.StreamWriter(path, False)

        For i As Integer = 0 To lines.Length - 1

        Next

        sw.Close()
        sw.Dispose()

        Dim path1 As String = "data\logbox.wal"
        Dim lines1() As String = System.IO.File.ReadAllLines(path1)
        ' The log file is emptied the same way, so the next load starts it again with only the
        ' welcome line.
        Dim sw1 As New System.IO.StreamWriter(path1, False)

        For a As Integer = 0 To lines1.Length - 1

        Next

        sw1.Close()
        sw1.Dispose()


        Close()
        End
    End Sub

    Private Sub EinstellungenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EinstellungenToolStripMenuItem.Click
        settings.main = Me
        settings.Show()
    End Sub

    Private Sub ConsoleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ConsoleToolStripMenuItem.Click
        Console.main = Me
        Console.Show()
    End Sub

    Private Sub EinstellungenToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles EinstellungenToolStripMenuItem1.Click
        settings.main = Me
        settings.Show()
    End Sub

    Private Sub HilfeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HilfeToolStripMenuItem.Click
        help.main = Me
        help.Show()

    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs)
        about.main = Me
        about.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        effektsound1.URL = "data/effekt/button01.mp3"
    End Sub

    Private Sub unibutton_Click(sender As Object, e As EventArgs) Handles unibutton.Click
        effektsound1.URL = "data/effekt/button01.mp3"
    End Sub

    Private Sub goldminepicmain_Click(sender As Object, e As EventArgs) Handles goldminepicmain.Click
        effektsound1.URL = "data/effekt/button01.mp3"
        goldmine.main = Me

        goldmine.Show()

    End Sub

    Private Sub AboutToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        ' Unlike the other openers, this one shows about without setting its main member.
        about.Show()
    End Sub

    Private Sub GroupBox4_Enter(sender As Object, e As EventArgs)

    End Sub

    Private Sub goldinterval_Click(sender As Object, e As EventArgs) Handles goldinterval.Click

    End Sub

    Private Sub mühlepicmain_Click(sender As Object, e As EventArgs) Handles mühlepicmain.Click
        effektsound1.URL = "data/effekt/button01.mp3"
        mühle.main = Me
        mühle.Show()

    End Sub

    Private Sub steinminepicmain_Click(sender As Object, e As EventArgs) Handles steinminepicmain.Click
        effektsound1.URL = "data/effekt/button01.mp3"
        steinmine.main = Me
        steinmine.Show()
    End Sub

    Private Sub holzpicmain_Click(sender As Object, e As EventArgs) Handles holzpicmain.Click
        effektsound1.URL = "data/effekt/button01.mp3"
        holzfälleranlage.main = Me
        holzfälleranlage.Show()
    End Sub

    Private Sub logbox_TextChanged(sender As Object, e As EventArgs) Handles logbox.TextChanged

    End Sub

    Private Sub spielzeittimer_Tick(sender As Object, e As EventArgs) Handles spielzeittimer.Tick
        ' The text is converted with CDbl, incremented and turned back into text, so "59" becomes
        ' "60" and the check below rolls it over.
        timesecond.Text = CDbl(timesecond.Text) + 1

        If timesecond.Text = "60" Then
            timeminute.Text = CDbl(timeminute.Text) + 1


            timesecond.Text = "0"


        End If
        ' This check runs after the seconds rollover in the same tick. At 0:59:59 one tick sets
        ' seconds to 0 and minutes to 60, then raises hours by one and resets minutes to 0.
        If timeminute.Text = "60" Then
            timehour.Text = CDbl(timehour.Text) + 1
            timeminute.Text = "0"
        End If


    End Sub

    Private Sub SpielLadenToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SpielLadenToolStripMenuItem1.Click
        loadgame.Show()


    End Sub


    Private Sub MenuStrip1_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub
End Class
