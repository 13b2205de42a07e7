''' <summary>
''' Moves villagers between an idle count and two job counts by editing labels on the main form,
''' whose Text values hold all the shared state. Each assign click adds the chosen amount to a job
''' label and subtracts it from dorfweibanzahlmain, and each withdraw click does the reverse. A 10
''' ms timer caps each spinner at its current source count and enables the buttons.
''' </summary>
Public Class weibarbeit

    Private Sub arbeitzuweisenclose_Click(sender As System.Object, e As System.EventArgs) Handles arbeitzuweisenclose.Click
        Hide()
    End Sub

    'Form Load
    Private Sub weibarbeit_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        securetimer.Interval = "10"
        securetimer.Start()
    End Sub

    Private Sub nahrungweibarbeitzuweisen_Click(sender As System.Object, e As System.EventArgs) Handles nahrungweibarbeitzuweisen.Click

        ' Text and Value are added as numbers and written back as text, so 3 plus 2 gives "5"; the
        ' sum of idle and job counts is unchanged.
        main.weibarbeitnahrung.Text += nahrungweibarbeitanzahl.Value
        main.dorfweibanzahlmain.Text -= nahrungweibarbeitanzahl.Value
        MessageBox.Show("Sie haben ihre Dorfbewohner erfolgreich der Arbeit zugewiesen!")

    End Sub

    ''' <summary>
    ''' Must refer to the main form before the timer first ticks, since every handler reads and
    ''' writes its labels.
    ''' </summary>
    Friend main As main

    Private Sub securetimer_Tick(sender As System.Object, e As System.EventArgs) Handles securetimer.Tick
        ' This compares strings, not numbers, and nothing here sets Enabled back to False.
        If main.mühlenanzahlmain.Text >= "1" Then
            nahrungweibarbeitzuweisen.Enabled = True
        End If
        If main.mühlenanzahlmain.Text >= "1" Then
            nahrungweibarbeitweg.Enabled = True
        End If
        If main.holzanzahlmain.Text >= "1" Then
            holzweibarbeitzuweisen.Enabled = True
        End If
        If main.holzanzahlmain.Text >= "1" Then
            holzweibarbeitweg.Enabled = True
        End If
        ' Assigning is capped by the idle count and withdrawing by that job's count.
        nahrungweibarbeitanzahl.Maximum = main.dorfweibanzahlmain.Text
        holzweibarbeitanzahl.Maximum = main.dorfweibanzahlmain.Text
        nahrungweibarbeitweganzahl.Maximum = main.weibarbeitnahrung.Text
        holzweibarbeitweganzahl.Maximum = main.weibarbeitholz.Text
    End Sub

    Private Sub nahrungweibarbeitweg_Click(sender As System.Object, e As System.EventArgs) Handles nahrungweibarbeitweg.Click
        main.weibarbeitnahrung.Text -= nahrungweibarbeitweganzahl.Value
        main.dorfweibanzahlmain.Text += nahrungweibarbeitweganzahl.Value
        MessageBox.Show("Sie haben ihre Dorfbewohner erfolgreich der Arbeit entzogen!")
    End Sub

    Private Sub holzweibarbeitzuweisen_Click(sender As System.Object, e As System.EventArgs) Handles holzweibarbeitzuweisen.Click
        main.weibarbeitholz.Text += holzweibarbeitanzahl.Value
        main.dorfweibanzahlmain.Text -= holzweibarbeitanzahl.Value
        MessageBox.Show("Sie haben ihre Dorfbewohner erfolgreich der Arbeit zugewiesen!")
    End Sub

    Private Sub holzweibarbeitweg_Click(sender As System.Object, e As System.EventArgs) Handles holzweibarbeitweg.Click
        main.weibarbeitholz.Text -= holzweibarbeitweganzahl.Value
        main.dorfweibanzahlmain.Text += holzweibarbeitweganzahl.Value
        MessageBox.Show("Sie haben ihre Dorfbewohner erfolgreich der Arbeit entzogen!")
    End Sub
End Class
