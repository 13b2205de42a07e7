' Builds a university over time: clicking unibau either pays 544 money and 120 stone and starts
' unitimer, or cancels with a full refund. Each tick then advances a progress bar here and its
' twin on main until 100. The button caption holds the state, "Bauen" when idle and "Abbruch"
' while building. Both handlers append a message to data\logbox.wal and reload that file into
' main.logbox.
Imports System.IO

Partial Public Class gebäude
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The log entry is written before the branch, so it appears on every click, including a
    ''' cancel.
    ''' </summary>
    Private Sub unibau_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles unibau.Click
        Dim logboxdatei As String = "data\logbox.wal"

        'Text einsetzen und aktualisieren
        '--------------------------------
        main.logbox.SelectionStart = main.logbox.Text.Length
        main.logbox.ScrollToCaret()
        Dim writer As StreamWriter = File.AppendText(logboxdatei)
        writer.WriteLine("# Universität wird gebaut!" + vbCrLf)
        writer.Flush()
        writer.Close()
        writer.Dispose()
        ' Reloading the whole file keeps the box identical to the log on disk, and scrolling to
        ' the end afterwards shows the newest line.
        Dim reader As StreamReader = New StreamReader("data\logbox.wal")
        main.logbox.Text = reader.ReadToEnd()
        reader.Close()
        reader.Dispose()
        main.logbox.SelectionStart = main.logbox.Text.Length
        main.logbox.ScrollToCaret()
        '--------------------------------

        If unibau.Text = "Bauen" AndAlso Not unitimer.Enabled Then
            main.effektsound1.URL = "data/effekt/build1.mp3"
            'Resourcenminus
            '--------------
            main.geld.Text = main.geld.Text - 544
            main.stein.Text = main.stein.Text - 120
            '--------------
            unitimer.Interval = "400"
            unitimer.Start()
        ElseIf unibau.Text = "Abbruch" Then
            main.effektsound1.URL = "data/effekt/build2.mp3"
            'Resourcenplus
            '-------------
            main.geld.Text = main.geld.Text + 544
            main.stein.Text = main.stein.Text + 120
            '-------------
            unistatus.Value = "0"
            main.unistatusmain.Value = "0"
            main.unistatusmain.Hide()
            main.dorfmannanzahlmain.Text = main.dorfmannanzahlmain.Text + 1 'Arbeitslosen zurückgeben
            unibau.Text = "Bauen"
            unitimer.Stop()
        End If
    End Sub

    ''' <summary>
    ''' At value 1 one villager is taken as a worker. At 100 the worker returns, the count rises,
    ''' the button is shown, the log is written, the timer stops and the bar resets.
    ''' </summary>
    Private Sub unitimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles unitimer.Tick
        unibau.Text = "Abbruch"
        unistatus.Value = unistatus.Value + 1
        If unistatus.Value = "1" Then
            main.dorfmannanzahlmain.Text = main.dorfmannanzahlmain.Text - 1
        End If
        If unistatus.Value = "100" Then
            main.dorfmannanzahlmain.Text = main.dorfmannanzahlmain.Text + 1
        End If
        If unistatus.Value = "100" Then
            unianzahl.Text = unianzahl.Text + 1
        End If
        If unistatus.Value = "100" Then
            unibau.Text = "Bauen"
        End If
        If unistatus.Value = "100" Then
            main.unibutton.Show()
        End If
        '-------------------------------------
        If unistatus.Value = "100" Then
            Dim logboxdatei As String = "data\logbox.wal"

            'Text einsetzen und aktualisieren
            '--------------------------------
            main.logbox.SelectionStart = main.logbox.Text.Length
            main.logbox.ScrollToCaret()
            Dim writer As StreamWriter = File.AppendText(logboxdatei)
            writer.WriteLine("# Universität errichtet, du kannst nun deine Dorfbewohner ausbilden!" + vbCrLf)
            writer.Flush()
            writer.Close()
            writer.Dispose()
            Dim reader As StreamReader = New StreamReader("data\logbox.wal")
            main.logbox.Text = reader.ReadToEnd()
            reader.Close()
            reader.Dispose()
            main.logbox.SelectionStart = main.logbox.Text.Length
            main.logbox.ScrollToCaret()
            '--------------------------------
        End If


        'starten / stoppen
        If unistatus.Value = "100" Then
            unitimer.Stop()
        End If
        If unistatus.Value = "100" Then
            unistatus.Value = "0"
        End If
        ' The main form's bar moves in step with unistatus, since both start at 0, rise once per
        ' tick and are reset together at 100 or on cancel.
        main.unipicmain.Show()
        main.unianzahlmain.Show()
        main.unistatusmain.Show()
        main.unistatusmain.Value = main.unistatusmain.Value + 1
        If main.unistatusmain.Value = "100" Then
            main.unianzahlmain.Text = main.unianzahlmain.Text + 1
        End If
        If main.unistatusmain.Value = "100" Then
            main.unistatusmain.Hide()
        End If
        If main.unistatusmain.Value = "100" Then
            main.unistatusmain.Value = "0"
        End If
    End Sub

    ''' <summary>
    ''' These handlers have empty bodies, so the events they receive change nothing.
    ''' </summary>
    Private Sub mühlepic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mühlepic.Click

    End Sub

    Private Sub wohnhausanzahl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles wohnhausanzahl.Click

    End Sub

    Private Sub sonslol_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub mühledesc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mühledesc.TextChanged

    End Sub
End Class
