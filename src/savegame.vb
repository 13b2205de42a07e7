' Saves the running game into one slot as an INI file. When the save button is clicked with a name
' entered and the first slot chosen, the handler reads the current Text of many controls on main
' and on several other game windows, groups them into named sections, and writes the file. It then
' appends a line to a log file, reloads that whole file into main's logbox, scrolls it to the end
' and closes this window. The main field must be set before any click, because every resource,
' count and time value is read through it.
Imports INILib

Public Class savegame

	''' <summary>
	''' Assigned from outside this class; it is dereferenced on every save path, so a click while it
	''' is still Nothing throws a NullReferenceException.
	''' </summary>
	Friend main As main

    Private Sub savegame_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Does all of its work in a single pass: it validates the input, builds the INI document,
    ''' saves it, logs the save, refreshes main's log view and closes the form.
    ''' </summary>
    Private Sub gamesave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gamesave.Click

        ' Only a truly empty name is rejected; a name made of spaces passes and is saved as typed.
        If savename.Text = "" Then

            MsgBox("ERROR  - Kein name angegeben.", vbCritical)

        Else

            ' Only this exact slot text leads to a save; any other value ends the handler without
            ' writing, logging, showing a message or closing the form.
            If saveslot.Text = "Speicherslot 1" Then


                ' A fresh, empty document is built, so nothing from an earlier save in this slot
                ' is read or merged in.
                Dim Ini As New IniFile

                ' Create Sections
                Dim Resourcen = New IniFileSection(Ini, "Resourcen")
                Resourcen.KeyValues.Add(New IniFileKeyValuePair(Resourcen, "Speichername", savename.Text))
                ' Values are stored as the displayed Text, never parsed, so a label showing
                ' "1.250" is written as "1.250", and whatever loads this file must parse that same
                ' format.
                Resourcen.KeyValues.Add(New IniFileKeyValuePair(Resourcen, "Gold", main.geld.Text))
                Resourcen.KeyValues.Add(New IniFileKeyValuePair(Resourcen, "Holz", main.holz.Text))
                Resourcen.KeyValues.Add(New IniFileKeyValuePair(Resourcen, "Stein", main.stein.Text))
                Resourcen.KeyValues.Add(New IniFileKeyValuePair(Resourcen, "Eisen", main.eisen.Text))
                Resourcen.KeyValues.Add(New IniFileKeyValuePair(Resourcen, "Kohle", main.kohle.Text))
                Resourcen.KeyValues.Add(New IniFileKeyValuePair(Resourcen, "Energie", main.energie.Text))
                Resourcen.KeyValues.Add(New IniFileKeyValuePair(Resourcen, "Nahrung", main.nahrung.Text))
				' Every section ends with a pair built from only the section and an empty string,
				' after its keyed entries.
				Resourcen.KeyValues.Add(New IniFileKeyValuePair(Resourcen, ""))

				Dim Gebäudeanzahlmain = New IniFileSection(Ini, "Gebäudeanzahl Main")
                Gebäudeanzahlmain.KeyValues.Add(New IniFileKeyValuePair(Gebäudeanzahlmain, "Wohnhaus", main.wohnhausanzahlmain.Text))
                Gebäudeanzahlmain.KeyValues.Add(New IniFileKeyValuePair(Gebäudeanzahlmain, "Mühle", main.mühlenanzahlmain.Text))
                Gebäudeanzahlmain.KeyValues.Add(New IniFileKeyValuePair(Gebäudeanzahlmain, "Goldmine", main.goldmineabzahlmain.Text))
                Gebäudeanzahlmain.KeyValues.Add(New IniFileKeyValuePair(Gebäudeanzahlmain, "Steinmine", main.steinmineanzahlmain.Text))
                Gebäudeanzahlmain.KeyValues.Add(New IniFileKeyValuePair(Gebäudeanzahlmain, "Holzfälleranlage", main.holzanzahlmain.Text))
                Gebäudeanzahlmain.KeyValues.Add(New IniFileKeyValuePair(Gebäudeanzahlmain, "Kaserne", main.kaserneanzahlmain.Text))
                Gebäudeanzahlmain.KeyValues.Add(New IniFileKeyValuePair(Gebäudeanzahlmain, "Forschungsstation", main.forschunganzahlmain.Text))
                Gebäudeanzahlmain.KeyValues.Add(New IniFileKeyValuePair(Gebäudeanzahlmain, "Universität", main.unianzahlmain.Text))
				Gebäudeanzahlmain.KeyValues.Add(New IniFileKeyValuePair(Gebäudeanzahlmain, ""))

				Dim Gebäudeanzahl = New IniFileSection(Ini, "Gebäudeanzahl Gebäude")
                ' These counts come from gebäude, not main, under the same key names as the
                ' section above, so only the section name tells the two sets apart.
                Gebäudeanzahl.KeyValues.Add(New IniFileKeyValuePair(Gebäudeanzahl, "Wohnhaus", gebäude.wohnhausanzahl.Text))
                Gebäudeanzahl.KeyValues.Add(New IniFileKeyValuePair(Gebäudeanzahl, "Mühle", gebäude.mühlenanzahl.Text))
                Gebäudeanzahl.KeyValues.Add(New IniFileKeyValuePair(Gebäudeanzahl, "Goldmine", gebäude.goldmineanzahl.Text))
                Gebäudeanzahl.KeyValues.Add(New IniFileKeyValuePair(Gebäudeanzahl, "Steinmine", gebäude.steinmineanzahl.Text))
                Gebäudeanzahl.KeyValues.Add(New IniFileKeyValuePair(Gebäudeanzahl, "Holzfälleranlage", gebäude.holzanzahl.Text))
                Gebäudeanzahl.KeyValues.Add(New IniFileKeyValuePair(Gebäudeanzahl, "Kaserne", gebäude.kaserneanzahl.Text))
                Gebäudeanzahl.KeyValues.Add(New IniFileKeyValuePair(Gebäudeanzahl, "Forschungsstation", gebäude.forschunganzahl.Text))
                Gebäudeanzahl.KeyValues.Add(New IniFileKeyValuePair(Gebäudeanzahl, "Universität", gebäude.unianzahl.Text))
                Gebäudeanzahl.KeyValues.Add(New IniFileKeyValuePair(Gebäudeanzahl, ""))

                Dim Dorfbewohnermain = New IniFileSection(Ini, "Dorfbewohner Main")
                ' Section names reuse "Main" to mark values read from main, while the next section
                ' takes its values from wohnhaus and kaserne.
                Dorfbewohnermain.KeyValues.Add(New IniFileKeyValuePair(Dorfbewohnermain, "Weiblich", main.dorfweibanzahlmain.Text))
                Dorfbewohnermain.KeyValues.Add(New IniFileKeyValuePair(Dorfbewohnermain, "Männlich", main.dorfmannanzahlmain.Text))
                Dorfbewohnermain.KeyValues.Add(New IniFileKeyValuePair(Dorfbewohnermain, "Einwohner", main.einwohner.Text))
                Dorfbewohnermain.KeyValues.Add(New IniFileKeyValuePair(Dorfbewohnermain, "Max. Einwohner", main.maxeinwohner.Text))
                Dorfbewohnermain.KeyValues.Add(New IniFileKeyValuePair(Dorfbewohnermain, "Forscher", main.dorfforscheranzahlmain.Text))
                Dorfbewohnermain.KeyValues.Add(New IniFileKeyValuePair(Dorfbewohnermain, "Frontkämpfer", main.einfacherfronkämpferanzahlmain.Text))
				Dorfbewohnermain.KeyValues.Add(New IniFileKeyValuePair(Dorfbewohnermain, ""))

				Dim Dorfbewohner = New IniFileSection(Ini, "Dorfbewohner Wohnhaus/Kaserne")
                Dorfbewohner.KeyValues.Add(New IniFileKeyValuePair(Dorfbewohner, "Weiblich", wohnhaus.dorfweibanzahl.Text))
                Dorfbewohner.KeyValues.Add(New IniFileKeyValuePair(Dorfbewohner, "Männlich", wohnhaus.dorfmannanzahl.Text))
                Dorfbewohner.KeyValues.Add(New IniFileKeyValuePair(Dorfbewohner, "Forscher", wohnhaus.dorfforscheranzahl.Text))
                ' Frontkämpfer is the one value in this section taken from kaserne; the other
                ' three come from wohnhaus.
                Dorfbewohner.KeyValues.Add(New IniFileKeyValuePair(Dorfbewohner, "Frontkämpfer", kaserne.einfacherfrontkämpferanzahl.Text))
				Dorfbewohner.KeyValues.Add(New IniFileKeyValuePair(Dorfbewohner, ""))

				Dim Resourcenabbaumain = New IniFileSection(Ini, "Resourcen Abbau Main")
                ' Keys come in pairs of a worker field and the amount it yields, for food, wood,
                ' gold and stone in that order.
                Resourcenabbaumain.KeyValues.Add(New IniFileKeyValuePair(Resourcenabbaumain, "Weibarbeitnahrung", main.weibarbeitnahrung.Text))
                Resourcenabbaumain.KeyValues.Add(New IniFileKeyValuePair(Resourcenabbaumain, "Abbaumengenahrung", main.nahrungmenge.Text))
                Resourcenabbaumain.KeyValues.Add(New IniFileKeyValuePair(Resourcenabbaumain, "Weibarbeitholz", main.weibarbeitholz.Text))
                Resourcenabbaumain.KeyValues.Add(New IniFileKeyValuePair(Resourcenabbaumain, "Abbaumengeholz", main.holzmenge.Text))
                Resourcenabbaumain.KeyValues.Add(New IniFileKeyValuePair(Resourcenabbaumain, "Mannarbeitgold", main.mannarbeitgold.Text))
                Resourcenabbaumain.KeyValues.Add(New IniFileKeyValuePair(Resourcenabbaumain, "Abbaumengegold", main.goldmenge.Text))
                Resourcenabbaumain.KeyValues.Add(New IniFileKeyValuePair(Resourcenabbaumain, "Mannarbeitstein", main.mannarbeitstein.Text))
                Resourcenabbaumain.KeyValues.Add(New IniFileKeyValuePair(Resourcenabbaumain, "Abbaumengestein", main.steinmenge.Text))
				Resourcenabbaumain.KeyValues.Add(New IniFileKeyValuePair(Resourcenabbaumain, ""))

				Dim PunkteSpielzeit = New IniFileSection(Ini, "Punkte und Spielzeit")
                PunkteSpielzeit.KeyValues.Add(New IniFileKeyValuePair(PunkteSpielzeit, "Punkte", main.points.Text))
                ' Play time is kept as three separate fields for seconds, minutes and hours, not
                ' as one total.
                PunkteSpielzeit.KeyValues.Add(New IniFileKeyValuePair(PunkteSpielzeit, "ZeitSekunden", main.timesecond.Text))
                PunkteSpielzeit.KeyValues.Add(New IniFileKeyValuePair(PunkteSpielzeit, "ZeitMinuten", main.timeminute.Text))
                PunkteSpielzeit.KeyValues.Add(New IniFileKeyValuePair(PunkteSpielzeit, "ZeitStunden", main.timehour.Text))
				PunkteSpielzeit.KeyValues.Add(New IniFileKeyValuePair(PunkteSpielzeit, ""))

				Dim Mühleninfo = New IniFileSection(Ini, "Mühle")
                ' Each building section below has the same four kinds of entry: the count, the
                ' available workers, the workers currently assigned and the output.
                Mühleninfo.KeyValues.Add(New IniFileKeyValuePair(Mühleninfo, "Mühlenanzahl", mühle.anzahlmühledesc.Text))
                Mühleninfo.KeyValues.Add(New IniFileKeyValuePair(Mühleninfo, "VerfügbareArbeiter", mühle.verfügbarearbeiter.Text))
                Mühleninfo.KeyValues.Add(New IniFileKeyValuePair(Mühleninfo, "DerzeitArbeiter", mühle.anzahlarbeitermühle.Text))
                Mühleninfo.KeyValues.Add(New IniFileKeyValuePair(Mühleninfo, "Nahrungabbau", mühle.mühleabbauzahl.Text))
				Mühleninfo.KeyValues.Add(New IniFileKeyValuePair(Mühleninfo, ""))

				Dim Goldmineninfo = New IniFileSection(Ini, "Goldmine")
                Goldmineninfo.KeyValues.Add(New IniFileKeyValuePair(Goldmineninfo, "Goldminenanzahl", goldmine.anzahlgoldminedesc.Text))
                Goldmineninfo.KeyValues.Add(New IniFileKeyValuePair(Goldmineninfo, "VerfügbareArbeiter", goldmine.verfügbarearbeiter.Text))
                Goldmineninfo.KeyValues.Add(New IniFileKeyValuePair(Goldmineninfo, "DerzeitArbeiter", goldmine.anzahlarbeitergoldmine.Text))
                Goldmineninfo.KeyValues.Add(New IniFileKeyValuePair(Goldmineninfo, "Goldabbau", goldmine.goldabbauzahl.Text))
				Goldmineninfo.KeyValues.Add(New IniFileKeyValuePair(Goldmineninfo, ""))

				Dim Holzfälleranlageninfo = New IniFileSection(Ini, "Holzfälleranlage")
                Holzfälleranlageninfo.KeyValues.Add(New IniFileKeyValuePair(Holzfälleranlageninfo, "Holzanzahl", holzfälleranlage.anzahlholzdesc.Text))
                Holzfälleranlageninfo.KeyValues.Add(New IniFileKeyValuePair(Holzfälleranlageninfo, "VerfügbareArbeiter", holzfälleranlage.verfügbarearbeiter.Text))
                Holzfälleranlageninfo.KeyValues.Add(New IniFileKeyValuePair(Holzfälleranlageninfo, "DerzeitArbeiter", holzfälleranlage.anzahlarbeiterholz.Text))
                Holzfälleranlageninfo.KeyValues.Add(New IniFileKeyValuePair(Holzfälleranlageninfo, "Holzabbau", holzfälleranlage.holzabbauzahl.Text))
				Holzfälleranlageninfo.KeyValues.Add(New IniFileKeyValuePair(Holzfälleranlageninfo, ""))

				Dim Steinmineninfo = New IniFileSection(Ini, "Steinmine")
                Steinmineninfo.KeyValues.Add(New IniFileKeyValuePair(Steinmineninfo, "Steinmineanzahl", steinmine.anzahlsteinminedesc.Text))
                Steinmineninfo.KeyValues.Add(New IniFileKeyValuePair(Steinmineninfo, "VerfügbareAbreiter", steinmine.verfügbarearbeiter.Text))
                Steinmineninfo.KeyValues.Add(New IniFileKeyValuePair(Steinmineninfo, "DerzeitArbeiter", steinmine.anzahlarbeitersteinmine.Text))
                Steinmineninfo.KeyValues.Add(New IniFileKeyValuePair(Steinmineninfo, "Steinabbau", steinmine.steinabbauzahl.Text))
				Steinmineninfo.KeyValues.Add(New IniFileKeyValuePair(Steinmineninfo, ""))

				' Sections are attached to the document only here, and the order of these Add
				' calls is the order in which they sit in Ini.Sections.
				Ini.Sections.Add(Resourcen)
                Ini.Sections.Add(Gebäudeanzahlmain)
                Ini.Sections.Add(Gebäudeanzahl)
                Ini.Sections.Add(Dorfbewohnermain)
                Ini.Sections.Add(Dorfbewohner)
                Ini.Sections.Add(Resourcenabbaumain)
                Ini.Sections.Add(PunkteSpielzeit)
                Ini.Sections.Add(Mühleninfo)
                Ini.Sections.Add(Goldmineninfo)
                Ini.Sections.Add(Holzfälleranlageninfo)
                Ini.Sections.Add(Steinmineninfo)

				' A relative path resolves against the process's current working directory, which the
				' start sets to the executable's folder.
				Ini.Save("data\saves\slot1\savegame.ini")

				' The message box is modal, so logging and closing wait until the player dismisses
				' it.
				MessageBox.Show("Sie haben ihr Spiel erfolgreich gespeichert!")

				' Relative to the working directory, like the save path; the data folder must
				' already exist, or AppendText throws.
				Dim filePath As String = "data\logbox.wal"
				' This scroll works on the log text as it was before the new entry is added.
				main.logbox.SelectionStart = main.logbox.Text.Length
				main.logbox.ScrollToCaret()
				' AppendText creates the log file if it is missing and otherwise writes after its
				' existing content.
				Dim objWriter As System.IO.StreamWriter = System.IO.File.AppendText(filePath)
				' WriteLine adds its own line break after the trailing vbCrLf, so a log holding
				' "A" plus a line break ends up as "A", then the new line, then an empty line.
				objWriter.WriteLine("# Spiel wurde im 'Speicherslot 1' gespeichert!" + vbCrLf)
				objWriter.Flush()
				' The writer is closed before the same file is opened for reading, so that the
				' read sees the appended line.
				objWriter.Close()
				objWriter.Dispose()

				Dim reader As New System.IO.StreamReader("data\logbox.wal")
				' The logbox text is replaced by the whole file, so anything shown in the box that
				' is not in the file disappears.
				main.logbox.Text = reader.ReadToEnd
				reader.Close()
				reader.Dispose()

				' Setting Text moves the caret back to the start, so the caret is set again and
				' scrolled to bring the newest entry into view.
				main.logbox.SelectionStart = main.logbox.Text.Length
				main.logbox.ScrollToCaret()

				' Reached only after the save and the log succeeded; an exception in any earlier
				' step leaves the form open.
				Me.Close()

			End If

		End If

	End Sub
End Class
