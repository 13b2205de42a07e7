''' <summary>
''' Trains female and male villagers: each button takes gold and food up front and starts a 100 ms
''' timer that fills a progress bar to 100. When the bar is full, a villager is added to the
''' population and counters, and the finish is logged. A 10 ms timer enables each button only while
''' resources suffice or a run can be cancelled. Resources, population, the log box and mirror
''' progress bars all sit on the form held in main, which must be set before any click or tick.
''' </summary>
Public Class wohnhaus

    ''' <summary>
    ''' Every handler reads and writes controls on this form, so a missing reference fails at the
    ''' first tick or click.
    ''' </summary>
    Friend main As main
    Friend h As savegame
    Friend loadgamescreen As wohnhaus

    Private Sub wohnhaus_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The string is converted to an Integer, so resources are polled every 10 ms for as long
        ' as the form lives.
        Me.securtimer.Interval = "10"
        Me.securtimer.Start()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Hiding keeps the form and its timers alive, so a run in progress continues and the form
        ' can be shown again in the same state.
        Me.Hide()
    End Sub

    Private Sub dorfweibbau_Click(sender As Object, e As EventArgs) Handles dorfweibbau.Click
        ' The line is appended to a file relative to the working directory, then the whole file is
        ' reread into the log box, so the box always shows the full file. This happens on every
        ' click, cancel included.
        Dim path1 As String = "data\logbox.wal"
        main.logbox.SelectionStart = main.logbox.Text.Length
        main.logbox.ScrollToCaret()
        Dim writer As IO.StreamWriter = IO.File.AppendText(path1)
        writer.WriteLine("# Weiblicher Dorfbewohner wird erschaffen!" & vbNewLine)
        writer.Flush()
        writer.Close()
        writer.Dispose()
        Dim reader As New IO.StreamReader("data\logbox.wal")
        main.logbox.Text = reader.ReadToEnd
        reader.Close()
        reader.Dispose()
        main.logbox.SelectionStart = main.logbox.Text.Length
        main.logbox.ScrollToCaret()

        ' The button text is the training state: "Bauen" means idle and "Abbruch" means running;
        ' until the first tick shows "Abbruch", a further click starts nothing. Costs are taken at
        ' start and given back in full on cancel.
        If dorfweibbau.Text = "Bauen" AndAlso Not Me.weibtimer.Enabled Then
            ' Text is converted to a number and back, so "120" becomes "71"; non-numeric text
            ' raises an InvalidCastException.
            main.geld.Text -= 49
            main.nahrung.Text -= 22
            Me.weibtimer.Interval = "100"
            Me.weibtimer.Start()
        Else
            If dorfweibbau.Text = "Abbruch" Then
                main.geld.Text += 49
                main.nahrung.Text += 22
                ' Both bars are reset so a new run starts from 0 on each and they stay in step.
                dorfweibstatus.Value = "0"
                main.dorfweibstatusmain.Value = "0"
                dorfweibbau.Text = "Bauen"
                Me.weibtimer.Stop()
            End If
        End If
    End Sub

    Private Sub weibtimer_Tick(sender As Object, e As EventArgs) Handles weibtimer.Tick

        dorfweibbau.Text = "Abbruch"
        ' Starting from 0 at 100 ms per tick, the 100th tick, about ten seconds in, brings the
        ' value to 100 and triggers every completion branch below.
        Me.dorfweibstatus.Value += 1

        If dorfweibstatus.Value = "100" Then
            main.einwohner.Text += 1
        End If

        If dorfweibstatus.Value = "100" Then
            Me.dorfweibanzahl.Text += 1
        End If
        If dorfweibstatus.Value = "100" Then
            Me.dorfweibbau.Text = "Bauen"
        End If

        If dorfweibstatus.Value = "100" Then
            Dim path As String = "data\logbox.wal"
            main.logbox.SelectionStart = main.logbox.Text.Length
            main.logbox.ScrollToCaret()
            Dim writer As IO.StreamWriter = IO.File.AppendText(path)
            writer.WriteLine("# Weiblicher Dorfbewohner erschaffen, lass deine Dorbewohner Arbeite!" & vbNewLine)
            writer.Flush()
            writer.Close()
            writer.Dispose()
            Dim reader As New IO.StreamReader("data\logbox.wal")
            main.logbox.Text = reader.ReadToEnd
            reader.Close()
            reader.Dispose()
            main.logbox.SelectionStart = main.logbox.Text.Length
            main.logbox.ScrollToCaret()
        End If
        If dorfweibstatus.Value = "100" Then
            Me.weibtimer.Stop()
        End If

        If Me.dorfweibstatus.Value = "100" Then
            ' Resetting after the checks above lets all of them see 100 on the same tick.
            Me.dorfweibstatus.Value = "0"
        End If
        ' The mirror bar on the main form counts the same ticks from the same start, so it reaches
        ' 100 on the same tick and bumps the main form's count.
        main.dorfweibstatusmain.Value += 1
        If main.dorfweibstatusmain.Value = "100" Then
            main.dorfweibanzahlmain.Text += 1
        End If
        If main.dorfweibstatusmain.Value = "100" Then
            main.dorfweibstatusmain.Value = "0"
        End If
    End Sub

    Private Sub dorfmannbau_Click(sender As Object, e As EventArgs) Handles dorfmannbau.Click
        Dim path1 As String = "data\logbox.wal"
        main.logbox.SelectionStart = main.logbox.Text.Length
        main.logbox.ScrollToCaret()
        Dim writer As IO.StreamWriter = IO.File.AppendText(path1)
        writer.WriteLine("# Männlicher Dorfbewohner wird erschaffen!" & vbNewLine)
        writer.Flush()
        writer.Close()
        writer.Dispose()
        Dim reader As New IO.StreamReader("data\logbox.wal")
        main.logbox.Text = reader.ReadToEnd
        reader.Close()
        reader.Dispose()
        main.logbox.SelectionStart = main.logbox.Text.Length
        main.logbox.ScrollToCaret()

        ' Same flow as the female villager, but food costs 52 instead of 22, both when taken and
        ' when refunded.
        If dorfmannbau.Text = "Bauen" AndAlso Not Me.manntimer.Enabled Then
            main.geld.Text -= 49
            main.nahrung.Text -= 52
            Me.manntimer.Interval = "100"
            Me.manntimer.Start()
        Else
            If dorfmannbau.Text = "Abbruch" Then
                main.geld.Text += 49
                main.nahrung.Text += 52
                dorfmannstatus.Value = "0"
                main.dorfmannstatusmain.Value = "0"
                dorfmannbau.Text = "Bauen"
                Me.manntimer.Stop()
            End If
        End If
    End Sub

    Private Sub manntimer_Tick(sender As Object, e As EventArgs) Handles manntimer.Tick

        dorfmannbau.Text = "Abbruch"
        ' Each tick adds 1, so a full run is 100 ticks, about ten seconds at this interval.
        Me.dorfmannstatus.Value += 1

        If dorfmannstatus.Value = "100" Then
            main.einwohner.Text += 1
        End If

        If dorfmannstatus.Value = "100" Then
            Me.dorfmannanzahl.Text += 1
        End If
        If dorfmannstatus.Value = "100" Then
            Me.dorfmannbau.Text = "Bauen"
        End If

        If dorfmannstatus.Value = "100" Then
            Dim path As String = "data\logbox.wal"
            main.logbox.SelectionStart = main.logbox.Text.Length
            main.logbox.ScrollToCaret()
            Dim writer As IO.StreamWriter = IO.File.AppendText(path)
            writer.WriteLine("# Männlicher Dorfbewohner erschaffen, lass deine Dorbewohner Arbeite!" & vbNewLine)
            writer.Flush()
            writer.Close()
            writer.Dispose()
            Dim reader As New IO.StreamReader("data\logbox.wal")
            main.logbox.Text = reader.ReadToEnd
            reader.Close()
            reader.Dispose()
            main.logbox.SelectionStart = main.logbox.Text.Length
            main.logbox.ScrollToCaret()
        End If
        If dorfmannstatus.Value = "100" Then
            Me.manntimer.Stop()
        End If

        If Me.dorfmannstatus.Value = "100" Then
            Me.dorfmannstatus.Value = "0"
        End If
        ' Stays in lockstep with the form's bar because both are zeroed on cancel and on
        ' completion.
        main.dorfmannstatusmain.Value += 1
        If main.dorfmannstatusmain.Value = "100" Then
            main.dorfmannanzahlmain.Text += 1
        End If
        If main.dorfmannstatusmain.Value = "100" Then
            main.dorfmannstatusmain.Value = "0"
        End If
    End Sub

    Private Sub securtimer_Tick(sender As Object, e As EventArgs) Handles securtimer.Tick
        ' And binds tighter than Or, so this reads (gold ≥ 49 and food ≥ 22) or running; a running
        ' job can always be cancelled, even with no resources left. With 60 gold and 30 food, the
        ' female button is enabled but the male one is not.
        If main.geld.Text >= 49 And main.nahrung.Text >= 22 Or dorfweibbau.Text = "Abbruch" Then
            dorfweibbau.Enabled = True
        Else
            dorfweibbau.Enabled = False
        End If

        If main.geld.Text >= 49 And main.nahrung.Text >= 52 Or dorfmannbau.Text = "Abbruch" Then
            dorfmannbau.Enabled = True
        Else
            dorfmannbau.Enabled = False
        End If
    End Sub

End Class
