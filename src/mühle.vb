''' <summary>
''' Shows the mill's description, mirrors the village counts held on the main form into this window,
''' and lets the player move village women onto or off food work. A 10 ms timer started on load
''' copies main's worker, villager, food amount and interval values here and caps both spinners. The
''' assign and withdraw handlers write only to main's controls and leave this window's display to
''' the next tick.
''' </summary>
Public Class mühle
    ''' <summary>
    ''' Every timer tick reads this, so it must be set before the form loads.
    ''' </summary>
    Friend main As main
    Friend c As savegame
    Friend loadgamescreen As mühle
    Private Sub mühle_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        securetimer1.Interval = "10"
        securetimer1.Start()

        ' The path is relative to the working directory.
        Dim reader As New System.IO.StreamReader("data\resources\german\desc\mühle.wal")
        mühledesc.Text = reader.ReadToEnd
        reader.Close()
        reader.Dispose()
    End Sub

    Private Sub mühleclose_Click(sender As Object, e As EventArgs) Handles mühleclose.Click
        ' Hiding keeps this instance and its running timer for reuse.
        Me.Hide()
    End Sub

    Private Sub securetimer1_Tick(sender As Object, e As EventArgs) Handles securetimer1.Tick
        ' The timer only enables these buttons; nothing here disables them again.
        If main.mühlenanzahlmain.Text >= "1" Then
            nahrungweibarbeitzuweisen.Enabled = True
        End If
        If main.mühlenanzahlmain.Text >= "1" Then
            nahrungweibarbeitweg.Enabled = True
        End If


        ' These caps keep assignment within the free villagers and withdrawal within the assigned
        ' workers.
        nahrungweibarbeitanzahl.Maximum = main.dorfweibanzahlmain.Text
        nahrungweibarbeitweganzahl.Maximum = main.weibarbeitnahrung.Text



        anzahlmühledesc.Text = main.mühlenanzahlmain.Text
        verfügbarearbeiter.Text = main.dorfweibanzahlmain.Text
        anzahlarbeitermühle.Text = main.weibarbeitnahrung.Text
        mühleinterval.Value = main.nahrunginterval.Value
        mühleabbauzahl.Text = main.nahrungmenge.Text
    End Sub

    Private Sub nahrungweibarbeitzuweisen_Click(sender As Object, e As EventArgs) Handles nahrungweibarbeitzuweisen.Click

        main.weibarbeitnahrung.Text += nahrungweibarbeitanzahl.Value

        main.dorfweibanzahlmain.Text -= nahrungweibarbeitanzahl.Value

        MessageBox.Show("Sie haben ihre Dorfbewohner erfolgreich der Arbeit zugewiesen!")

        Dim arbeiter As Integer = Integer.Parse(main.weibarbeitnahrung.Text)

        ' main's count already holds this assignment, and each woman yields 25, so the output
        ' does not grow again on each assignment. Example: 2 workers give 50.
        main.nahrungmenge.Text = arbeiter * 25

        Me.Refresh()
    End Sub

    Private Sub nahrungweibarbeitweg_Click(sender As Object, e As EventArgs) Handles nahrungweibarbeitweg.Click
        ' Output drops by 25 for each woman withdrawn, only from 50 up and never below 25; 75
        ' becomes 50 for one woman.
        If Val(mühleabbauzahl.Text) >= 50 Then
            Dim menge As Integer = Integer.Parse(main.nahrungmenge.Text)

            ' From 50, withdrawing two women gives Math.Max(0, 25) = 25.
            main.nahrungmenge.Text = Math.Max(menge - 25 * nahrungweibarbeitweganzahl.Value, 25)

        End If
        
        ' The counts move back even when the output was left unchanged.
        main.weibarbeitnahrung.Text -= nahrungweibarbeitweganzahl.Value

        main.dorfweibanzahlmain.Text += nahrungweibarbeitweganzahl.Value

        MessageBox.Show("Sie haben ihre Dorfbewohner erfolgreich der Arbeit entzogen!")


        Me.Refresh()

    End Sub
End Class
