''' <summary>
''' Shows a stone mine panel that mirrors counters kept as text on the main form and lets the player
''' move villagers into and out of mine work. A 10 ms timer started on load copies the main form's
''' mine count, free villagers, mine workers, interval and stone output into this form's labels and
''' spinner limits. Because of this, each spinner's maximum follows what is currently available.
''' Assigning workers raises the worker count, lowers the villager count and resets output to 25 per
''' worker. Removing workers scales output down by each worker's share and returns those workers to
''' the village.
''' </summary>
Public Class steinmine
    ''' <summary>
    ''' Must be set before the form loads, because the timer started in Load reads it on every tick.
    ''' </summary>
    Friend main As main
    Friend d As savegame
    Friend loadgamescreen As steinmine

    Private Sub steinmine_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' The string is converted to 10, so the tick runs about every 10 ms.
        securetimer1.Interval = "10"
        securetimer1.Start()
        ' The relative path resolves against the process's current working directory.
        Dim sSourceFile As New IO.StreamReader(("data\resources\german\desc\steinmine.wal"))
        steinminedesc.Text = sSourceFile.ReadToEnd
        sSourceFile.Close()
        sSourceFile.Dispose()
    End Sub

    Private Sub steinmineclose_Click(sender As Object, e As System.EventArgs) Handles steinmineclose.Click
        Hide()
    End Sub

    Private Sub securetimer1_Tick(sender As Object, e As System.EventArgs) Handles securetimer1.Tick
        'started sichern
        If main.steinmineanzahlmain.Text >= "1" Then
            steinmannarbeitzuweisen.Enabled = True
        End If

        If main.steinmineanzahlmain.Text >= "1" Then
            steinmannarbeitweg.Enabled = True
        End If

        steinmannarbeitanzahl.Maximum = main.dorfmannanzahlmain.Text
        steinmannarbeitweganzahl.Maximum = main.mannarbeitstein.Text

        anzahlsteinminedesc.Text = main.steinmineanzahlmain.Text
        verfügbarearbeiter.Text = main.dorfmannanzahlmain.Text
        anzahlarbeitersteinmine.Text = main.mannarbeitstein.Text
        ' ProgressBar throws unless steininterval stays within 0 to 10.
        steininterval.Value = main.steininterval.Value
        steinabbauzahl.Text = main.steinmenge.Text

    End Sub

    Private Sub steinmannarbeitzuweisen_Click(sender As System.Object, e As System.EventArgs) Handles steinmannarbeitzuweisen.Click
        'MannArbeit zu weisen
        main.mannarbeitstein.Text += steinmannarbeitanzahl.Value
        'Abzug der Dorfbewohner die in der Arbeit sind
        main.dorfmannanzahlmain.Text -= steinmannarbeitanzahl.Value
        MessageBox.Show("Sie haben ihre Dorfbewohner erfolgreich der Arbeit zugewiesen!")
        'productionsrechnung
        Dim arbeiter As Integer = Integer.Parse(main.mannarbeitstein.Text)
        ' Each worker yields 25, so the output does not grow again on each assignment. E.g. 3
        ' workers × 25 stones gives 75.
        main.steinmenge.Text = arbeiter * 25
        Me.Refresh()
    End Sub

    Private Sub steinmannarbeitweg_Click(sender As System.Object, e As System.EventArgs) Handles steinmannarbeitweg.Click

        ' The worker check keeps the division below from dividing by zero. With 100 stones and 4
        ' workers, removing 1 gives 25 × 3 = 75, and removing all 4 still leaves 25.
        If Val(steinabbauzahl.Text) >= 50 AndAlso Val(anzahlarbeitersteinmine.Text) > 0 Then
            Dim arbeiter As Integer = Integer.Parse(anzahlarbeitersteinmine.Text)
            Dim menge As Integer = Integer.Parse(main.steinmenge.Text)
            ' One worker's share for each worker who stays, and at least one share.
            main.steinmenge.Text = (menge \ arbeiter) * Math.Max(arbeiter - steinmannarbeitweganzahl.Value, 1)
        End If
        ' This runs whether or not the output was recalculated.
        main.mannarbeitstein.Text -= steinmannarbeitweganzahl.Value
        main.dorfmannanzahlmain.Text += steinmannarbeitweganzahl.Value

        MessageBox.Show("Sie haben ihre Dorfbewohner erfolgreich der Arbeit zugewiesen!")
        Me.Refresh()
    End Sub
End Class
