''' <summary>
''' Lets the user adjust display and audio options and apply them to the main form's player.
''' settingsanwenden1 gathers the display combo texts, the slider step and the sound-effect checkbox
''' into a new INI document with the sections Anzeige and Audio and saves it, but it never touches
''' the player. Button1 and Button2 push the slider, the checkbox and the chosen track into main's
''' bgmusic and effektsound1 straight away, but they write nothing to disk. Both of those buttons
''' reach the player only through the main field.
''' </summary>
Public Class settings
    ''' <summary>
    ''' This must be set before Button1 or Button2 is clicked, or they throw.
    ''' </summary>
    Friend main As main
    Private Sub settingsallgemein_Click(sender As Object, e As EventArgs) Handles settingsallgemein.Click

    End Sub

    Private Sub settingsanwenden1_Click(sender As Object, e As EventArgs) Handles settingsanwenden1.Click

        ' A fresh IniFile is built on each click and nothing is read from the existing
        ' settings.ini first, so only the keys added here make up what is saved.
        Dim objIniFile As New INILib.IniFile()
        Dim objIniSection As New INILib.IniFileSection(objIniFile, "Anzeige")
        ' The combo boxes' Text is saved verbatim, so typed text is stored just like a list item.
        objIniSection.KeyValues.Add(New INILib.IniFileKeyValuePair(objIniSection, "Vollbild", ansichtoption.Text))
        objIniSection.KeyValues.Add(New INILib.IniFileKeyValuePair(objIniSection, "Auflösung", ansichtauflosung.Text))
        objIniSection.KeyValues.Add(New INILib.IniFileKeyValuePair(objIniSection, ""))

        Dim objIniSection2 As New INILib.IniFileSection(objIniFile, "Audio")
        ' This stores the raw 0 to 10 slider step, not the 0 to 100 player volume.
        objIniSection2.KeyValues.Add(New INILib.IniFileKeyValuePair(objIniSection2, "Volume", CStr(audiovolume.Value)))
        ' CStr writes "True" or "False".
        objIniSection2.KeyValues.Add(New INILib.IniFileKeyValuePair(objIniSection2, "Soundeffekt", CStr(soundeffekt.Checked)))
        objIniFile.Sections.Add(objIniSection)
        objIniFile.Sections.Add(objIniSection2)
        ' The relative path depends on the process's working directory.
        objIniFile.Save("data\resources\settings.ini")

    End Sub

    ''' <summary>
    ''' Changing the selection does nothing by itself; the combo text is only read when
    ''' settingsanwenden1 is clicked.
    ''' </summary>
    Private Sub ansichtoption_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ansichtoption.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Nothing here reads settings.ini, so this handler does not restore the saved values into the
    ''' controls when the form opens.
    ''' </summary>
    Private Sub settings_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub ansichtauflosung_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ansichtauflosung.SelectedIndexChanged

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The checkbox state is copied straight to effektsound1.Enabled; this If and Else amount
        ' to assigning soundeffekt.Checked.
        If soundeffekt.Checked = False Then
            main.effektsound1.Enabled = False
        Else
            main.effektsound1.Enabled = True
        End If
        ' The slider keeps its default 0 to 10 range, so each step is ten player volume points;
        ' the designer value 4 gives 40.
        If audiovolume.Value = 10 Then
            main.bgmusic.settings.volume = 100
        ElseIf audiovolume.Value = 9 Then
            main.bgmusic.settings.volume = 90
        ElseIf audiovolume.Value = 8 Then
            main.bgmusic.settings.volume = 80
        ElseIf audiovolume.Value = 7 Then
            main.bgmusic.settings.volume = 70
        ElseIf audiovolume.Value = 6 Then
            main.bgmusic.settings.volume = 60
        ElseIf audiovolume.Value = 5 Then
            main.bgmusic.settings.volume = 50
        ElseIf audiovolume.Value = 4 Then
            main.bgmusic.settings.volume = 40
        ElseIf audiovolume.Value = 3 Then
            main.bgmusic.settings.volume = 30
        ElseIf audiovolume.Value = 2 Then
            main.bgmusic.settings.volume = 20
        ElseIf audiovolume.Value = 1 Then
            main.bgmusic.settings.volume = 10
        ElseIf audiovolume.Value = 0 Then
            ' A slider value outside 0 to 10 matches no branch and leaves the player volume as it
            ' was.
            main.bgmusic.settings.volume = 0
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Only the exact item texts match. The placeholder or typed text leaves the current track
        ' unchanged.
        If ComboBox1.Text = "Track01" Then
            ' Tracks map to files without the leading zero, so Track01 loads tracknum1.mp3 and
            ' Track10 loads tracknum10.mp3, both relative to the working directory.
            main.bgmusic.URL = "data/sound/tracknum1.mp3"
        ElseIf ComboBox1.Text = "Track02" Then
            main.bgmusic.URL = "data/sound/tracknum2.mp3"
        ElseIf ComboBox1.Text = "Track03" Then
            main.bgmusic.URL = "data/sound/tracknum3.mp3"
        ElseIf ComboBox1.Text = "Track04" Then
            main.bgmusic.URL = "data/sound/tracknum4.mp3"
        ElseIf ComboBox1.Text = "Track05" Then
            main.bgmusic.URL = "data/sound/tracknum5.mp3"
        ElseIf ComboBox1.Text = "Track06" Then
            main.bgmusic.URL = "data/sound/tracknum6.mp3"
        ElseIf ComboBox1.Text = "Track07" Then
            main.bgmusic.URL = "data/sound/tracknum7.mp3"
        ElseIf ComboBox1.Text = "Track08" Then
            main.bgmusic.URL = "data/sound/tracknum8.mp3"
        ElseIf ComboBox1.Text = "Track09" Then
            main.bgmusic.URL = "data/sound/tracknum9.mp3"
        ElseIf ComboBox1.Text = "Track10" Then
            main.bgmusic.URL = "data/sound/tracknum10.mp3"
        End If
    End Sub
End Class
