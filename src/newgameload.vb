''' <summary>
''' Drives a timed loading screen in which three timers hand off in turn: loadtimer advances the
''' loadingprogress bar, waittimer then fills waitprogress, and loadtimer2 carries loadingprogress
''' on to 100. Status text in loadingdatatext changes at fixed progress values. The form named main
''' is shown near the end, and this form closes itself at 100.
''' </summary>
Public Class newgameload

    Private Sub newgameload_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The string is converted to an interval of 80 ms, so this first stage takes 24 ticks,
        ' about 1.9 s, before it hands off.
        loadtimer.Interval = "80"
        loadtimer.Start()

    End Sub

    Private Sub loadtimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles loadtimer.Tick
        ' Each tick adds 1, and the checks below compare the new value with numeric strings that
        ' Visual Basic converts before comparing; values between the listed ones keep the previous
        ' text.
        loadingprogress.Value = loadingprogress.Value + 1
        If loadingprogress.Value = "5" Then
            loadingdatatext.Text = "Resourcen werden geladen..."
        End If
        If loadingprogress.Value = "10" Then
            loadingdatatext.Text = "Gold wird hinzugefügt..."
        End If
        If loadingprogress.Value = "11" Then
            loadingdatatext.Text = "Stein wird hinzugefügt..."
        End If
        If loadingprogress.Value = "12" Then
            loadingdatatext.Text = "Nahrung wird hinzugefügt..."
        End If
        If loadingprogress.Value = "13" Then
            loadingdatatext.Text = "Holz wird hinzugefügt..."
        End If
        If loadingprogress.Value = "14" Then
            loadingdatatext.Text = "Wohnhaus wird errichtet..."
        End If
        If loadingprogress.Value = "17" Then
            loadingdatatext.Text = "Dorfbewohner werden hinzugefügt..."
        End If
        If loadingprogress.Value = "20" Then
            loadingdatatext.Text = "Timer werden resettet..."
        End If
        If loadingprogress.Value = "22" Then
            loadingdatatext.Text = "Timer werden neu Kalibriert..."
        End If
        ' At 24 the wait stage starts and this timer stops, so loadingprogress holds at 24 until
        ' loadtimer2 resumes it.
        If loadingprogress.Value = "24" Then
            loadingdatatext.Text = "GUI wird Initialisiert..."
            waittimer.Interval = "30"
            waittimer.Start()
            loadtimer.Stop()
        End If
    End Sub
    
    Private Sub loadtimer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles loadtimer2.Tick
        ' Continues from 24, so the first tick gives 25, which has no text of its own.
        loadingprogress.Value = loadingprogress.Value + 1
        If loadingprogress.Value = "26" Then
            loadingdatatext.Text = "Texte werden geladen..."
        End If
        If loadingprogress.Value = "27" Then
            loadingdatatext.Text = "Kosten werden berechnet..."
        End If
        If loadingprogress.Value = "29" Then
            loadingdatatext.Text = "Variablen werden gesetzt..."
        End If
        If loadingprogress.Value = "30" Then
            loadingdatatext.Text = "Schreibe Texte..."
        End If
        If loadingprogress.Value = "31" Then
            loadingdatatext.Text = "Lese Texte..."
        End If
        If loadingprogress.Value = "33" Then
            loadingdatatext.Text = "Gebäudeinformationen werden geladen..."
        End If
        If loadingprogress.Value = "35" Then
            loadingdatatext.Text = "Allgemeininformationen werden geladen..."
        End If
        If loadingprogress.Value = "40" Then
            loadingdatatext.Text = "Grafiken werden initialisiert..."
        End If
        If loadingprogress.Value = "70" Then
            loadingdatatext.Text = "Grafiken werden geladen..."
        End If
        If loadingprogress.Value = "85" Then
            loadingdatatext.Text = "Startscript wird ausgeführt..."
        End If
        If loadingprogress.Value = "92" Then
            loadingdatatext.Text = "Spiel wird gestartet..."
        End If
        If loadingprogress.Value = "98" Then

            ' main is shown two ticks before this form closes, so both are open for about 200 ms
            ' at the 100 ms interval.
            main.Show()
        End If
        If loadingprogress.Value = "100" Then
            ' From 24 this stage takes 76 ticks, about 7.6 s, to reach 100.
            Me.Close()
        End If
    End Sub

    Private Sub waittimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles waittimer.Tick
        ' From 0, reaching 100 in steps of 1 at 30 ms takes 100 ticks, about 3 s.
        waitprogress.Value = waitprogress.Value + 1

        If waitprogress.Value = "100" Then
            loadtimer2.Interval = "100"
            'HIER LOADING TICKRATE ENDBEDINGUNG INITIALISIEREN (100 ODER 110 PASST)
            loadtimer2.Start()
            ' Resetting waitprogress to 0 and stopping waittimer keep this stage from running
            ' again.
            waitprogress.Value = "0"
            waittimer.Stop()
        End If
    End Sub

End Class
