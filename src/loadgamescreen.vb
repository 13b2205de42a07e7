' Shows a timed loading screen that, once its progress bar reaches 99, reads save slot 1 from an
' INI file and copies the stored values as text into controls on main and on the gebäude,
' wohnhaus, kaserne, mühle, goldmine, holzfälleranlage and steinmine objects. The Load handler
' starts a 60 ms timer and copies the chosen slot name into loadslot. Each tick raises the bar by
' one and swaps a status text, and only the tick at 99 reads the save. On success it shows main,
' appends a line to the log file, reloads the log box from that file and closes. Otherwise it
' reports an empty slot, shows main again and closes.
Imports System.IO
Imports INILib
Public Class loadgamescreen

    ''' <summary>
    ''' Runs once when the screen opens. The Show/Hide pair makes main's default instance exist with
    ''' its window created before the tick handler writes into its controls. Focus then returns
    ''' focus to this screen.
    ''' </summary>
    Private Sub loadgamescreen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The string is converted to the integer 60, so the timer ticks about every 60 ms. With
        ' one step per tick the bar reaches 99 after 99 ticks, roughly 99 × 60 = 5940 ms or about
        ' six seconds.
        loadtimer.Interval = "60"
        loadtimer.Start()
        main.Show()
        main.Hide()
        Me.Focus()
        ' The saved slot name is copied into loadslot, which the tick at 99 compares against the
        ' one slot text that is supported.
        loadslot.Text = My.Settings.speicherslot
    End Sub

    Private Sub loadtimer_Tick(sender As Object, e As EventArgs) Handles loadtimer.Tick
        ' Each tick adds exactly one, so every threshold below matches on exactly one tick. That
        ' is why the checks can be equalities rather than ranges.
        loadingprogress.Value += 1

        ' These status texts only change the label, and no file is touched before 99, so their
        ' order and spacing can change without affecting what is loaded. The string literals are
        ' converted to numbers for the comparison.
        If loadingprogress.Value = "5" Then
            loadingdatatext.Text = "Speicherstand wird geladen..."
        End If

        If loadingprogress.Value = "25" Then
            loadingdatatext.Text = "Resourcen werden übertragen..."
        End If

        If loadingprogress.Value = "35" Then
            loadingdatatext.Text = "Gebäudeindex wird geladen..."
        End If

        If loadingprogress.Value = "45" Then
            loadingdatatext.Text = "Gebäudeindex wird geschrieben..."
        End If

        If loadingprogress.Value = "55" Then
            loadingdatatext.Text = "Dorfbewohnerindex wird geladen..."
        End If

        If loadingprogress.Value = "65" Then
            loadingdatatext.Text = "Dorfbewohnerindex wird geschrieben..."
        End If

        If loadingprogress.Value = "70" Then
            loadingdatatext.Text = "Resourcenabbau wird Initialisiert..."
        End If

        If loadingprogress.Value = "75" Then
            loadingdatatext.Text = "Punkte und Spielzeit werden übertragen..."
        End If

        If loadingprogress.Value = "80" Then
            loadingdatatext.Text = "Spiel und GUI wird Initialisiert..."
        End If

        ' All loading happens on this single tick. The nested Ifs decide between the success path,
        ' which stops the timer, and the fallback further down, which runs when the timer is still
        ' enabled.
        If loadingprogress.Value = "99" Then
            ' Only the exact text "Speicherslot 1" is loaded; any other value loads nothing.
            If loadslot.Text = "Speicherslot 1" Then
                ' Relative path, resolved against the working directory, which the start sets to the
                ' program folder. Built with Path.Combine, since Mono's File.Exists does not map
                ' backslashes even under MONO_IOMAP=all.
                If File.Exists(Path.Combine("data", "saves", "slot1", "savegame.ini")) Then
                    Dim ini As New IniFile
                    ' LoadFile parses the file into named sections of key/value pairs, which are
                    ' queried below through Sections and KeyValues.
                    ini.LoadFile("data\saves\slot1\savegame.ini")

                    ' Every section and key is optional, and a missing one leaves the target
                    ' control's current text in place, so a partial file yields a mix of loaded
                    ' and existing values. Values are copied as raw strings: a line Gold=1500 sets
                    ' main.geld.Text to "1500" with no numeric check.
                    If (ini.Sections.Contains("Resourcen")) Then

                        Dim sect = ini.Sections("Resourcen")

                        If (sect.KeyValues.Contains("Gold")) Then
                            main.geld.Text = sect.KeyValues("Gold").Value
                        End If

                        If (sect.KeyValues.Contains("Holz")) Then
                            main.holz.Text = sect.KeyValues("Holz").Value
                        End If

                        If (sect.KeyValues.Contains("Stein")) Then
                            main.stein.Text = sect.KeyValues("Stein").Value
                        End If

                        If (sect.KeyValues.Contains("Eisen")) Then
                            main.eisen.Text = sect.KeyValues("Eisen").Value
                        End If

                        If (sect.KeyValues.Contains("Kohle")) Then
                            main.kohle.Text = sect.KeyValues("Kohle").Value
                        End If

                        If (sect.KeyValues.Contains("Energie")) Then
                            main.energie.Text = sect.KeyValues("Energie").Value
                        End If

                        If (sect.KeyValues.Contains("Nahrung")) Then
                            main.nahrung.Text = sect.KeyValues("Nahrung").Value
                        End If

                    End If

                    ' Building counts are stored twice, once here for main's summary labels and
                    ' once under "Gebäudeanzahl Gebäude" for gebäude's labels. The two sections
                    ' are read independently, so only the file decides whether they agree.
                    If (ini.Sections.Contains("Gebäudeanzahl Main")) Then

                        Dim sect = ini.Sections("Gebäudeanzahl Main")

                        If (sect.KeyValues.Contains("Wohnhaus")) Then
                            main.wohnhausanzahlmain.Text = sect.KeyValues("Wohnhaus").Value
                        End If

                        If (sect.KeyValues.Contains("Mühle")) Then
                            main.mühlenanzahlmain.Text = sect.KeyValues("Mühle").Value
                        End If

                        If (sect.KeyValues.Contains("Goldmine")) Then
                            main.goldmineabzahlmain.Text = sect.KeyValues("Goldmine").Value
                        End If

                        If (sect.KeyValues.Contains("Steinmine")) Then
                            main.steinmineanzahlmain.Text = sect.KeyValues("Steinmine").Value
                        End If

                        If (sect.KeyValues.Contains("Holzfälleranlage")) Then
                            main.holzanzahlmain.Text = sect.KeyValues("Holzfälleranlage").Value
                        End If

                        If (sect.KeyValues.Contains("Kaserne")) Then
                            main.kaserneanzahlmain.Text = sect.KeyValues("Kaserne").Value
                        End If

                        If (sect.KeyValues.Contains("Forschungsstation")) Then
                            main.forschunganzahlmain.Text = sect.KeyValues("Forschungsstation").Value
                        End If

                        If (sect.KeyValues.Contains("Universität")) Then
                            main.unianzahlmain.Text = sect.KeyValues("Universität").Value
                        End If

                    End If

                    If (ini.Sections.Contains("Gebäudeanzahl Gebäude")) Then

                        Dim sect = ini.Sections("Gebäudeanzahl Gebäude")

                        If (sect.KeyValues.Contains("Wohnhaus")) Then
                            gebäude.wohnhausanzahl.Text = sect.KeyValues("Wohnhaus").Value
                        End If

                        If (sect.KeyValues.Contains("Mühle")) Then
                            gebäude.mühlenanzahl.Text = sect.KeyValues("Mühle").Value
                        End If

                        If (sect.KeyValues.Contains("Goldmine")) Then
                            gebäude.goldmineanzahl.Text = sect.KeyValues("Goldmine").Value
                        End If

                        If (sect.KeyValues.Contains("Steinmine")) Then
                            gebäude.steinmineanzahl.Text = sect.KeyValues("Steinmine").Value
                        End If

                        If (sect.KeyValues.Contains("Holzfälleranlage")) Then
                            gebäude.holzanzahl.Text = sect.KeyValues("Holzfälleranlage").Value
                        End If

                        If (sect.KeyValues.Contains("Kaserne")) Then
                            gebäude.kaserneanzahl.Text = sect.KeyValues("Kaserne").Value
                        End If

                        If (sect.KeyValues.Contains("Forschungsstation")) Then
                            gebäude.forschunganzahl.Text = sect.KeyValues("Forschungsstation").Value
                        End If

                        If (sect.KeyValues.Contains("Universität")) Then
                            gebäude.unianzahl.Text = sect.KeyValues("Universität").Value
                        End If

                    End If

                    ' Villager counts shown on main, including current and maximum inhabitants and
                    ' the researcher and Frontkämpfer counts.
                    If (ini.Sections.Contains("Dorfbewohner Main")) Then

                        Dim sect = ini.Sections("Dorfbewohner Main")

                        If (sect.KeyValues.Contains("Weiblich")) Then
                            main.dorfweibanzahlmain.Text = sect.KeyValues("Weiblich").Value
                        End If

                        If (sect.KeyValues.Contains("Männlich")) Then
                            main.dorfmannanzahlmain.Text = sect.KeyValues("Männlich").Value
                        End If

                        If (sect.KeyValues.Contains("Einwohner")) Then
                            main.einwohner.Text = sect.KeyValues("Einwohner").Value
                        End If

                        If (sect.KeyValues.Contains("Max. Einwohner")) Then
                            main.maxeinwohner.Text = sect.KeyValues("Max. Einwohner").Value
                        End If

                        If (sect.KeyValues.Contains("Forscher")) Then
                            main.dorfforscheranzahlmain.Text = sect.KeyValues("Forscher").Value
                        End If

                        If (sect.KeyValues.Contains("Frontkämpfer")) Then
                            main.einfacherfronkämpferanzahlmain.Text = sect.KeyValues("Frontkämpfer").Value
                        End If

                    End If

                    ' This one section feeds two targets: women, men and researchers go to
                    ' wohnhaus, while Frontkämpfer goes to kaserne.
                    If (ini.Sections.Contains("Dorfbewohner Wohnhaus/Kaserne")) Then

                        Dim sect = ini.Sections("Dorfbewohner Wohnhaus/Kaserne")

                        If (sect.KeyValues.Contains("Weiblich")) Then
                            wohnhaus.dorfweibanzahl.Text = sect.KeyValues("Weiblich").Value
                        End If

                        If (sect.KeyValues.Contains("Männlich")) Then
                            wohnhaus.dorfmannanzahl.Text = sect.KeyValues("Männlich").Value
                        End If

                        If (sect.KeyValues.Contains("Forscher")) Then
                            wohnhaus.dorfforscheranzahl.Text = sect.KeyValues("Forscher").Value
                        End If

                        If (sect.KeyValues.Contains("Frontkämpfer")) Then
                            kaserne.einfacherfrontkämpferanzahl.Text = sect.KeyValues("Frontkämpfer").Value
                        End If

                    End If

                    ' Values come in pairs per resource, a worker count followed by a mining
                    ' amount, for food, wood, gold and stone. The keys starting with Weib fill
                    ' food and wood, and those starting with Mann fill gold and stone.
                    If (ini.Sections.Contains("Resourcen Abbau Main")) Then

                        Dim sect = ini.Sections("Resourcen Abbau Main")

                        If (sect.KeyValues.Contains("Weibarbeitnahrung")) Then
                            main.weibarbeitnahrung.Text = sect.KeyValues("Weibarbeitnahrung").Value
                        End If

                        If (sect.KeyValues.Contains("Abbaumengenahrung")) Then
                            main.nahrungmenge.Text = sect.KeyValues("Abbaumengenahrung").Value
                        End If

                        If (sect.KeyValues.Contains("Weibarbeitholz")) Then
                            main.weibarbeitholz.Text = sect.KeyValues("Weibarbeitholz").Value
                        End If

                        If (sect.KeyValues.Contains("Abbaumengeholz")) Then
                            main.holzmenge.Text = sect.KeyValues("Abbaumengeholz").Value
                        End If

                        If (sect.KeyValues.Contains("Mannarbeitgold")) Then
                            main.mannarbeitgold.Text = sect.KeyValues("Mannarbeitgold").Value
                        End If

                        If (sect.KeyValues.Contains("Abbaumengegold")) Then
                            main.goldmenge.Text = sect.KeyValues("Abbaumengegold").Value
                        End If

                        If (sect.KeyValues.Contains("Mannarbeitstein")) Then
                            main.mannarbeitstein.Text = sect.KeyValues("Mannarbeitstein").Value
                        End If

                        If (sect.KeyValues.Contains("Abbaumengestein")) Then
                            main.steinmenge.Text = sect.KeyValues("Abbaumengestein").Value
                        End If
                    End If

                    ' Play time is kept as three separate fields for seconds, minutes and hours.
                    ' Each is copied on its own, with nothing carried over between them.
                    If (ini.Sections.Contains("Punkte und Spielzeit")) Then

                        Dim sect = ini.Sections("Punkte und Spielzeit")

                        If (sect.KeyValues.Contains("Punkte")) Then
                            main.points.Text = sect.KeyValues("Punkte").Value
                        End If

                        If (sect.KeyValues.Contains("ZeitSekunden")) Then
                            main.timesecond.Text = sect.KeyValues("ZeitSekunden").Value
                        End If

                        If (sect.KeyValues.Contains("ZeitMinuten")) Then
                            main.timeminute.Text = sect.KeyValues("ZeitMinuten").Value
                        End If

                        If (sect.KeyValues.Contains("ZeitStunden")) Then
                            main.timehour.Text = sect.KeyValues("ZeitStunden").Value
                        End If

                    End If

                    ' The four building sections from here on share one layout: a count, available
                    ' workers, current workers under DerzeitArbeiter, and a production amount,
                    ' each written to the matching building's controls.
                    If (ini.Sections.Contains("Mühle")) Then

                        Dim sect = ini.Sections("Mühle")

                        If (sect.KeyValues.Contains("Mühlenanzahl")) Then
                            mühle.anzahlmühledesc.Text = sect.KeyValues("Mühlenanzahl").Value
                        End If

                        If (sect.KeyValues.Contains("VerfügbareArbeiter")) Then
                            mühle.verfügbarearbeiter.Text = sect.KeyValues("VerfügbareArbeiter").Value
                        End If

                        If (sect.KeyValues.Contains("DerzeitArbeiter")) Then
                            mühle.anzahlarbeitermühle.Text = sect.KeyValues("DerzeitArbeiter").Value
                        End If

                        If (sect.KeyValues.Contains("Nahrungabbau")) Then
                            mühle.mühleabbauzahl.Text = sect.KeyValues("Nahrungabbau").Value
                        End If

                    End If

                    If (ini.Sections.Contains("Goldmine")) Then

                        Dim sect = ini.Sections("Goldmine")

                        If (sect.KeyValues.Contains("Goldminenanzahl")) Then
                            goldmine.anzahlgoldminedesc.Text = sect.KeyValues("Goldminenanzahl").Value
                        End If

                        If (sect.KeyValues.Contains("VerfügbareArbeiter")) Then
                            goldmine.verfügbarearbeiter.Text = sect.KeyValues("VerfügbareArbeiter").Value
                        End If

                        If (sect.KeyValues.Contains("DerzeitArbeiter")) Then
                            goldmine.anzahlarbeitergoldmine.Text = sect.KeyValues("DerzeitArbeiter").Value
                        End If

                        If (sect.KeyValues.Contains("Goldabbau")) Then
                            goldmine.goldabbauzahl.Text = sect.KeyValues("Goldabbau").Value
                        End If

                    End If

                    If (ini.Sections.Contains("Holzfälleranlage")) Then

                        Dim sect = ini.Sections("Holzfälleranlage")

                        If (sect.KeyValues.Contains("Holzanzahl")) Then
                            holzfälleranlage.anzahlholzdesc.Text = sect.KeyValues("Holzanzahl").Value
                        End If

                        If (sect.KeyValues.Contains("VerfügbareArbeiter")) Then
                            holzfälleranlage.verfügbarearbeiter.Text = sect.KeyValues("VerfügbareArbeiter").Value
                        End If

                        If (sect.KeyValues.Contains("DerzeitArbeiter")) Then
                            holzfälleranlage.anzahlarbeiterholz.Text = sect.KeyValues("DerzeitArbeiter").Value
                        End If

                        If (sect.KeyValues.Contains("Holzabbau")) Then
                            holzfälleranlage.holzabbauzahl.Text = sect.KeyValues("Holzabbau").Value
                        End If

                    End If

                    If (ini.Sections.Contains("Steinmine")) Then

                        Dim sect = ini.Sections("Steinmine")

                        If (sect.KeyValues.Contains("Steinmineanzahl")) Then
                            steinmine.anzahlsteinminedesc.Text = sect.KeyValues("Steinmineanzahl").Value
                        End If

                        ' The key is read as "VerfügbareAbreiter", unlike the "VerfügbareArbeiter"
                        ' of the other three building sections. A save file must use exactly this
                        ' spelling for the value to load.
                        If (sect.KeyValues.Contains("VerfügbareAbreiter")) Then
                            steinmine.verfügbarearbeiter.Text = sect.KeyValues("VerfügbareAbreiter").Value
                        End If

                        If (sect.KeyValues.Contains("DerzeitArbeiter")) Then
                            steinmine.anzahlarbeitersteinmine.Text = sect.KeyValues("DerzeitArbeiter").Value
                        End If

                        If (sect.KeyValues.Contains("Steinabbau")) Then
                            steinmine.steinabbauzahl.Text = sect.KeyValues("Steinabbau").Value
                        End If

                    End If


                    ' main is shown again here because the Load handler left it hidden.
                    main.Show()
                    ' The log path is relative to the working directory, like the save path.
                    Dim sFile As String = "data\logbox.wal"
                    Dim newSw As StreamWriter
                    Dim sReader As StreamReader

                    main.logbox.SelectionStart = main.logbox.Text.Length
                    main.logbox.ScrollToCaret()

                    ' AppendText opens the file for appending and creates it if it does not exist.
                    ' The written text already ends in vbNewLine and WriteLine adds another, so
                    ' each entry is followed by an empty line.
                    newSw = File.AppendText(sFile)
                    newSw.WriteLine("# Spiel wurde aus 'Speicherslot 1' geladen!" & vbNewLine)
                    newSw.Flush()
                    newSw.Close()
                    newSw.Dispose()

                    ' Re-reading the whole file replaces the log box's text, so the box mirrors
                    ' the file, including the entry just written. The writer is closed first so
                    ' the new line is flushed before the file is read.
                    sReader = New StreamReader("data\logbox.wal")
                    main.logbox.Text = sReader.ReadToEnd()
                    sReader.Close()
                    sReader.Dispose()

                    ' Moving the caret to the end and scrolling keeps the newest entry in view.
                    main.logbox.SelectionStart = main.logbox.Text.Length
                    main.logbox.ScrollToCaret()

                    ' Stopping the timer keeps later ticks from pushing the bar past its maximum.
                    Me.Close()
                    ' The check below reads Enabled turning False as success, so this Stop must
                    ' stay on the success path ahead of that check. Otherwise the empty-slot
                    ' message would also appear after a good load.
                    loadtimer.Stop()

                End If
            End If

            ' Without a save in the chosen slot nothing is loaded, and the game goes on as it was.
            If loadtimer.Enabled Then
                ' The timer is stopped before the message box because timer ticks are still
                ' delivered while the modal box runs its message loop. Without this, the bar would
                ' keep advancing behind the box.
                loadtimer.Stop()
                ' Reached both when loadslot holds any text other than "Speicherslot 1" and when
                ' that slot's file is missing, so both cases show the same message.
                MessageBox.Show("In diesem Speicherslot ist kein Spielstand vorhanden!")
                ' main is shown again since the Load handler hid it, and the values it already
                ' held stay unchanged.
                main.Show()
                Me.Close()
            End If

        End If

    End Sub

End Class
