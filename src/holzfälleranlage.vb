' A wood-cutter window that mirrors and edits counts kept as text in the main form's controls. On
' load it shows a description read from a file and starts a timer that copies worker, wood and
' interval values from main every 10 ms. The two buttons move villagers between the free pool and
' wood work and set the wood output from the worker count. The main field must be set before the
' timer ticks, since each tick reads it.
Imports System.IO
Public Class holzfälleranlage
    Friend main As main
    Friend b As savegame

    Private Sub holzfälleranlage_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        securetimer1.Interval = "10"

        securetimer1.Start()

        ' The relative path resolves against the process's current directory.
        Dim holzinfo As New StreamReader("data\resources\german\desc\holzfäller.wal")

        holzdesc.Text = holzinfo.ReadToEnd

        holzinfo.Close()

        holzinfo.Dispose()

    End Sub

    Private Sub holzclose_Click(sender As Object, e As EventArgs) Handles holzclose.Click
        ' Hiding rather than closing keeps this instance and its controls for reuse.
        Me.Hide()

    End Sub

    Private Sub securetimer1_Tick(sender As Object, e As EventArgs) Handles securetimer1.Tick
        If main.holzanzahlmain.Text < "1" Then

        Else
            holzweibarbeitzuweisen.Enabled = True
        End If
        If main.holzanzahlmain.Text < "1" Then
        Else
            holzweibarbeitweg.Enabled = True

        End If
        ' The text is converted to Decimal, so the spinners cannot exceed the free villagers or
        ' the assigned workers.
        holzweibarbeitanzahl.Maximum = main.dorfweibanzahlmain.Text
        holzweibarbeitweganzahl.Maximum = main.weibarbeitholz.Text
        anzahlholzdesc.Text = main.holzanzahlmain.Text
        verfügbarearbeiter.Text = main.dorfweibanzahlmain.Text
        anzahlarbeiterholz.Text = main.weibarbeitholz.Text
        holzinterval.Value = main.holzinterval.Value
        holzabbauzahl.Text = main.holzmenge.Text
    End Sub

    Private Sub holzweibarbeitzuweisen_Click(sender As Object, e As EventArgs) Handles holzweibarbeitzuweisen.Click
        ' With a numeric operand, VB's + adds numerically: "4" plus 2 gives 6, not "42".
        main.weibarbeitholz.Text = main.weibarbeitholz.Text + holzweibarbeitanzahl.Value
        main.dorfweibanzahlmain.Text = main.dorfweibanzahlmain.Text - holzweibarbeitanzahl.Value
        MessageBox.Show("Sie haben ihre Dorfbewohner erfolgreich der Arbeit zugewiesen!")
        Dim arbeiter As Integer = Integer.Parse(main.weibarbeitholz.Text)
        ' Each worker yields 25, so the output does not grow again on each assignment. For
        ' example, 3 workers give holzmenge 75.
        main.holzmenge.Text = arbeiter * 25
        Refresh()
    End Sub

    Private Sub holzweibarbeitweg_Click(sender As Object, e As EventArgs) Handles holzweibarbeitweg.Click
        If Val(holzabbauzahl.Text) < 50 OrElse Val(anzahlarbeiterholz.Text) = 0 Then

        Else
            ' For example, 75 wood with 3 workers and 1 removed gives 25 * 2 = 50, and removing
            ' all 3 still leaves 25.
            Dim arbeiter As Integer = Integer.Parse(anzahlarbeiterholz.Text)
            Dim menge As Integer = Integer.Parse(main.holzmenge.Text)
            ' One worker's share for each worker who stays, and at least one share.
            main.holzmenge.Text = (menge \ arbeiter) * Math.Max(arbeiter - holzweibarbeitweganzahl.Value, 1)
        End If

        ' The counts move back even when the output was left unchanged above.
        main.weibarbeitholz.Text = main.weibarbeitholz.Text - holzweibarbeitweganzahl.Value
        main.dorfweibanzahlmain.Text = main.dorfweibanzahlmain.Text + holzweibarbeitweganzahl.Value
        MessageBox.Show("Sie haben ihre Dorfbewohner erfolgreich der Arbeit zugewiesen!")
        Refresh()

    End Sub
End Class
