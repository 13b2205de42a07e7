''' <summary>
''' Shows the gold mine's description and lets the player move villagers between the idle village
''' pool and the mine, with every count kept as text on the main form. Loading reads the description
''' file and starts a 10 ms timer. Each tick copies main's worker counts, gold amount and interval
''' into this form and sets the numeric limits. The two click handlers change main's counts directly
''' and reset the gold output, so the next tick shows the new values. `main` must be assigned before
''' the form loads, since every tick reads it.
''' </summary>
Public Class goldmine
    Friend main As main
    Friend a As savegame
    Friend loadgamescreen As goldmine

    Private Sub goldmine_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        securetimer1.Interval = "10"
        securetimer1.Start()
        ' The path is relative, so it resolves against the process's current directory, and a
        ' missing file throws here.
        Dim datei As New System.IO.StreamReader("data\resources\german\desc\goldmine.wal")
        goldminedesc.Text = datei.ReadToEnd
        datei.Close()
        datei.Dispose()
    End Sub

    Private Sub goldminedesc_TextChanged(sender As Object, e As EventArgs) Handles goldminedesc.TextChanged

    End Sub

    Private Sub goldmineclose_Click(sender As Object, e As EventArgs) Handles goldmineclose.Click
        Me.Hide()
    End Sub

    Private Sub anzahlgoldminedesc_TextChanged(sender As Object, e As EventArgs) Handles anzahlgoldminedesc.TextChanged

    End Sub

    Private Sub securetimer1_Tick(sender As Object, e As EventArgs) Handles securetimer1.Tick
        If main.goldmineabzahlmain.Text >= "1" Then
            goldmannarbeitzuweisen.Enabled = True
        End If
        If main.goldmineabzahlmain.Text >= "1" Then
            goldmannarbeitweg.Enabled = True
        End If

        ' The first limit caps assigning at the idle villagers and the second caps removal at the
        ' current miners.
        goldmannarbeitanzahl.Maximum = main.dorfmannanzahlmain.Text
        goldmannarbeitweganzahl.Maximum = main.mannarbeitgold.Text
        anzahlgoldminedesc.Text = main.goldmineabzahlmain.Text
        verfügbarearbeiter.Text = main.dorfmannanzahlmain.Text
        anzahlarbeitergoldmine.Text = main.mannarbeitgold.Text
        goldinterval.Value = main.goldinterval.Value
        goldabbauzahl.Text = main.goldmenge.Text

    End Sub

    Private Sub goldmannarbeitzuweisen_Click(sender As Object, e As EventArgs) Handles goldmannarbeitzuweisen.Click
        ' Because one side is a number, + adds numerically here rather than joining the text.
        main.mannarbeitgold.Text = main.mannarbeitgold.Text + goldmannarbeitanzahl.Value
        main.dorfmannanzahlmain.Text = main.dorfmannanzahlmain.Text - goldmannarbeitanzahl.Value
        MessageBox.Show("Sie haben ihre Dorfbewohner erfolgreich der Arbeit zugewiesen!")
        ' main's count already holds this click's workers, and each worker yields 25, so the
        ' output does not grow again on each assignment. For example, 2 workers give 50.
        Dim arbeiter As Integer = Integer.Parse(Me.main.mannarbeitgold.Text)
        Me.main.goldmenge.Text = arbeiter * 25
        Refresh()
    End Sub

    Private Sub anzahlarbeitergoldmine_TextChanged(sender As Object, e As EventArgs) Handles anzahlarbeitergoldmine.TextChanged

    End Sub

    Private Sub goldmannarbeitweg_Click(sender As Object, e As EventArgs) Handles goldmannarbeitweg.Click
        ' The check needs at least 50 gold and one worker, which also keeps the division below
        ' from dividing by zero. With 3 workers and 75 gold, removing 1 gives 75 \ 3 * 2 = 50, and
        ' removing all 3 still leaves 25.
        If Val(goldabbauzahl.Text) >= 50 AndAlso Val(anzahlarbeitergoldmine.Text) > 0 Then
            Dim arbeiter As Integer = Integer.Parse(Me.anzahlarbeitergoldmine.Text)
            Dim menge As Integer = Integer.Parse(Me.main.goldmenge.Text)
            ' One worker's share for each worker who stays, and at least one share.
            Me.main.goldmenge.Text = (menge \ arbeiter) * Math.Max(arbeiter - goldmannarbeitweganzahl.Value, 1)
        End If

        ' The counts move even when the check above skips the output change.
        main.mannarbeitgold.Text = main.mannarbeitgold.Text - goldmannarbeitweganzahl.Value
        main.dorfmannanzahlmain.Text = main.dorfmannanzahlmain.Text + goldmannarbeitweganzahl.Value
        MessageBox.Show("Sie haben ihre Dorfbewohner erfolgreich der Arbeit zugewiesen!")

        Refresh()

    End Sub
End Class
