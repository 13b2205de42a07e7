''' <summary>
''' Moves villagers between an idle pool and gold or stone work by editing numeric text on the main
''' form. Each assign click adds its spinner value to a work count and subtracts it from the idle
''' count, and each withdraw click does the reverse. A 10 ms timer enables buttons and caps spinners
''' from those same counts, so main must be set before the form loads.
''' </summary>
Public Class mannarbeit
    Friend main As WarLegacy.main
    Private Sub arbeitzuweisenclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles arbeitzuweisenclose.Click
        Hide()
    End Sub

    Private Sub mannarbeit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The string is implicitly converted, giving 10 milliseconds.
        securetimer.Interval = "10"
        securetimer.Start()
    End Sub
    Private Sub goldmannarbeitzuweisen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles goldmannarbeitzuweisen.Click
        ' With a string and a number, + adds numerically, so text "3" plus 2 becomes "5".
        ' Non-numeric text would throw instead.
        main.mannarbeitgold.Text += goldmannarbeitanzahl.Value
        main.dorfmannanzahlmain.Text -= goldmannarbeitanzahl.Value
        MessageBox.Show("Sie haben ihre Dorfbewohner erfolgreich der Arbeit zugewiesen!")
    End Sub

    Private Sub goldmannarbeitweg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles goldmannarbeitweg.Click
        main.mannarbeitgold.Text -= goldmannarbeitweganzahl.Value
        main.dorfmannanzahlmain.Text += goldmannarbeitweganzahl.Value
        MessageBox.Show("Sie haben ihre Dorfbewohner erfolgreich der Arbeit zugewiesen!")
    End Sub

    Private Sub securetimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles securetimer.Tick
        ' This is a string comparison, not a numeric one: "2" or "10" enable the button, while "0"
        ' or empty text leave it unchanged.
        If Not main.goldmineabzahlmain.Text < "1" Then
            goldmannarbeitzuweisen.Enabled = True
        End If
        If Not main.goldmineabzahlmain.Text < "1" Then
            goldmannarbeitweg.Enabled = True
        End If
        If Not main.steinmineanzahlmain.Text < "1" Then
            steinmannarbeitzuweisen.Enabled = True
        End If
        If Not main.steinmineanzahlmain.Text < "1" Then
            steinmannarbeitweg.Enabled = True
        End If
        ' The caps keep assignments within the idle villagers and withdrawals within each work
        ' count.
        goldmannarbeitanzahl.Maximum = main.dorfmannanzahlmain.Text
        steinmannarbeitanzahl.Maximum = main.dorfmannanzahlmain.Text
        goldmannarbeitweganzahl.Maximum = main.mannarbeitgold.Text
        steinmannarbeitweganzahl.Maximum = main.mannarbeitstein.Text
    End Sub

    Private Sub steinmannarbeitzuweisen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles steinmannarbeitzuweisen.Click
        main.mannarbeitstein.Text += steinmannarbeitanzahl.Value
        main.dorfmannanzahlmain.Text -= steinmannarbeitanzahl.Value
        MessageBox.Show("Sie haben ihre Dorfbewohner erfolgreich der Arbeit zugewiesen!")
    End Sub

    Private Sub steinmannarbeitweg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles steinmannarbeitweg.Click
        main.mannarbeitstein.Text -= steinmannarbeitweganzahl.Value
        main.dorfmannanzahlmain.Text += steinmannarbeitweganzahl.Value
        MessageBox.Show("Sie haben ihre Dorfbewohner erfolgreich der Arbeit zugewiesen!")
    End Sub
End Class
