' Runs a typed-command console window that changes state on a shared main form and keeps a running
' log in the text file data\console.wal. Each Enter click matches the command line against fixed
' command strings. Matched commands usually append an entry to the log file, then change the main
' form's resource text, show or hide its controls, or open other forms. The click also starts
' Timer1, whose one-shot tick reloads the whole log file into logbox, so the display lags each
' command by about 300 ms. The cheat switch lives only in the cheatactive control's text, and the
' main field must be set before any command that touches the main form.
Imports System.IO

Public Class Console
    ''' <summary>
    ''' Target form for resource, timer-label and university commands; if it was never assigned,
    ''' those commands throw a NullReferenceException.
    ''' </summary>
    Friend main As main

    ''' <summary>
    ''' Every check below is a separate If, not ElseIf, so each runs in turn; most branches clear
    ''' commandline, so the later checks see an empty string and match nothing.
    ''' </summary>
    Private Sub commandenter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles commandenter.Click

        ' Relative path, resolved against the current directory; File.AppendText creates the file
        ' but throws if the data folder is missing.
        Dim consoledata As String = "data\console.wal"

        'Autoscroll
        logbox.SelectionStart = logbox.Text.Length
        logbox.ScrollToCaret()

        'Timer
        Timer1.Interval = "300"
        Timer1.Start()

        ' Each log entry is "# ", the command, the reply and a blank line, since WriteLine adds
        ' one more line break.
        If commandline.Text = "vb_cheat 1" Then
            Dim logw As StreamWriter

            logw = File.AppendText(consoledata)
            logw.WriteLine("# " + commandline.Text + vbCrLf + "vb_cheat Enabled - You can now use Cheats!" + vbCrLf)
            logw.Flush()
            logw.Close()
            logw.Dispose()

            ' The cheat on/off state is kept only as "1" or "0" in this control's text, which the
            ' give commands test.
            cheatactive.Text = ("1")
            commandline.Clear()
        End If

        If commandline.Text = "vb_cheat 0" Then
            Dim logw As StreamWriter

            logw = File.AppendText(consoledata)
            logw.WriteLine("# " + commandline.Text + vbCrLf + "vb_cheat Disabled - No Cheats allowed!!" + vbCrLf)
            logw.Flush()
            logw.Close()
            logw.Dispose()

            cheatactive.Text = ("0")
            commandline.Clear()
        End If

        If commandline.Text = "vb_cclose" Then
            commandline.Clear()
            ' The line is cleared first, so the checks that still run after Close see an empty
            ' string.
            Me.Close()
        End If

        If commandline.Text = "vb_help" Then
            Dim logw As StreamWriter

            logw = File.AppendText(consoledata)
            logw.WriteLine("# " + commandline.Text + vbCrLf + "Help - All Commands Show" + vbCrLf + vbCrLf + "###### Classic Commands ######" + vbCrLf + "vb_cheat 0 - Deaktiviert Cheats!" + vbCrLf + "vb_cheat 1 - Aktiviert Cheats!" + vbCrLf + "vb_cclose - Exit Console" + vbCrLf + "vb_help - Show All Commands" + vbCrLf + vbCrLf + "###### Cheat Commands ######" + vbCrLf + "vb_givegold 100 - Add +100 Gold (If 'vb_cheat 1' activated)" + vbCrLf + "vb_givewood 100 - Add +100 Wood (If 'vb_cheat 1' activated)" + vbCrLf + "vb_givestone 100 - Add +100 Stone (If 'vb_cheat 1' activated)" + vbCrLf + "vb_givefood 100 - Add +100 Food (If 'vb_cheat 1' activated)" + vbCrLf + vbCrLf + "###### Show/Hide Commands ######" + vbCrLf + "vb_resourcetiming_show - Shows the Resourcetimer!" + vbCrLf + "vb_resourcetiming_hide - Hide the Resourcetimer!" + vbCrLf + "vb_show_uni - Shows on the MainForm the University" + vbCrLf + "vb_hide_uni - Hide on the MainForm the University" + vbCrLf + "vb_kaserne_show - Zeigt Kasernen-Fenster" + vbCrLf + "vb_kaserne_hide - Versteckt Kasernen-Fenster" + vbCrLf + "vb_buildings_show - Zeigt Gebäude-Fenster" + vbCrLf + "vb_buildings_hide - Versteckt Gebäude-Fenster" + vbCrLf + vbCrLf)
            logw.Flush()
            logw.Close()
            logw.Dispose()
            commandline.Clear()
        End If

        '############ Console Cheats #####

        'Give Gold
        If cheatactive.Text = "1" And commandline.Text = "vb_givegold 100" Then
            Dim logw As StreamWriter

            logw = File.AppendText(consoledata)
            logw.WriteLine("# " + commandline.Text + vbCrLf + "You get +100 Gold!" + vbCrLf)
            logw.Flush()
            logw.Close()
            logw.Dispose()

            ' With String + Integer, VB converts the text to a number and adds, so "250" becomes
            ' "350" and is written back as text; non-numeric text throws InvalidCastException.
            main.geld.Text = main.geld.Text + 100
            commandline.Clear()
        End If

        If cheatactive.Text = "0" And commandline.Text = "vb_givegold 100" Then
            Dim logw As StreamWriter

            logw = File.AppendText(consoledata)
            logw.WriteLine("# " + commandline.Text + vbCrLf + "Cheats Disabled - Type vb_help for Help!" + vbCrLf)
            logw.Flush()
            logw.Close()
            logw.Dispose()

            commandline.Clear()
        End If

        'Give Wood
        If cheatactive.Text = "1" And commandline.Text = "vb_givewood 100" Then
            Dim logw As StreamWriter

            logw = File.AppendText(consoledata)
            logw.WriteLine("# " + commandline.Text + vbCrLf + "You get +100 Wood!" + vbCrLf)
            logw.Flush()
            logw.Close()
            logw.Dispose()

            ' Same numeric addition as the gold branch, applied to main.holz.
            main.holz.Text = main.holz.Text + 100
            commandline.Clear()
        End If

        If cheatactive.Text = "0" And commandline.Text = "vb_givewood 100" Then
            Dim logw As StreamWriter

            logw = File.AppendText(consoledata)
            logw.WriteLine("# " + commandline.Text + vbCrLf + "Cheats Disabled - Type vb_help for Help!" + vbCrLf)
            logw.Flush()
            logw.Close()
            logw.Dispose()

            commandline.Clear()
        End If

        'Give Stone
        If cheatactive.Text = "1" And commandline.Text = "vb_givestone 100" Then
            Dim logw As StreamWriter

            logw = File.AppendText(consoledata)
            logw.WriteLine("# " + commandline.Text + vbCrLf + "You get +100 Stone!" + vbCrLf)
            logw.Flush()
            logw.Close()
            logw.Dispose()

            ' Same numeric addition, applied to main.stein.
            main.stein.Text = main.stein.Text + 100
            commandline.Clear()
        End If

        If cheatactive.Text = "0" And commandline.Text = "vb_givestone 100" Then
            Dim logw As StreamWriter

            logw = File.AppendText(consoledata)
            logw.WriteLine("# " + commandline.Text + vbCrLf + "Cheats Disabled - Type vb_help for Help!" + vbCrLf)
            logw.Flush()
            logw.Close()
            logw.Dispose()

            commandline.Clear()
        End If

        'Give Food
        If cheatactive.Text = "1" And commandline.Text = "vb_givefood 100" Then
            Dim logw As StreamWriter

            logw = File.AppendText(consoledata)
            logw.WriteLine("# " + commandline.Text + vbCrLf + "You get +100 Food!" + vbCrLf)
            logw.Flush()
            logw.Close()
            logw.Dispose()

            ' Same numeric addition, applied to main.nahrung.
            main.nahrung.Text = main.nahrung.Text + 100
            commandline.Clear()
        End If

        If cheatactive.Text = "0" And commandline.Text = "vb_givefood 100" Then
            Dim logw As StreamWriter

            logw = File.AppendText(consoledata)
            logw.WriteLine("# " + commandline.Text + vbCrLf + "Cheats Disabled - Type vb_help for Help!" + vbCrLf)
            logw.Flush()
            logw.Close()
            logw.Dispose()

            commandline.Clear()
        End If

        If commandline.Text = "vb_resourcetiming_show" Then
            Dim logw As StreamWriter

            logw = File.AppendText(consoledata)
            logw.WriteLine("# " + commandline.Text + vbCrLf + "Activated - You can see it on the right side!" + vbCrLf)
            logw.Flush()
            logw.Close()
            logw.Dispose()

            ' Shows the four interval controls and the four worker controls together; the hide
            ' command below reverses exactly the same eight.
            main.nahrunginterval.Show()
            main.goldinterval.Show()
            main.holzinterval.Show()
            main.steininterval.Show()

            main.weibarbeitnahrung.Show()
            main.mannarbeitgold.Show()
            main.mannarbeitstein.Show()
            main.weibarbeitholz.Show()

            commandline.Clear()
        End If

        If commandline.Text = "vb_resourcetiming_hide" Then
            Dim logw As StreamWriter

            logw = File.AppendText(consoledata)
            logw.WriteLine("# " + commandline.Text + vbCrLf + "Deaktivated!" + vbCrLf)
            logw.Flush()
            logw.Close()
            logw.Dispose()

            main.nahrunginterval.Hide()
            main.goldinterval.Hide()
            main.holzinterval.Hide()
            main.steininterval.Hide()

            main.weibarbeitnahrung.Hide()
            main.mannarbeitgold.Hide()
            main.mannarbeitstein.Hide()
            main.weibarbeitholz.Hide()

            commandline.Clear()
        End If

        'Shows a Upgrade
        If commandline.Text = "vb_show_uni" Then
            ' This text is not written to the log file, so the reload is stopped to keep it shown.
            logbox.Text = "Building Universität" + vbCrLf + "You can now see it!"
            ' Unlike the other commands, this one stops a tick that may already be pending.
            Timer1.Stop()
            main.unianzahlmain.Show()
            main.unipicmain.Show()

            commandline.Clear()
        End If

        If commandline.Text = "vb_hide_uni" Then
            ' Like the show command, this writes straight to logbox and stops the timer, so its
            ' text stays visible.
            logbox.Text = "Building Universität" + vbCrLf + "HIDE!"
            Timer1.Stop()
            main.unianzahlmain.Hide()
            main.unipicmain.Hide()

            commandline.Clear()
        End If

        ' Kasernen öffnen
        If commandline.Text = "vb_kaserne_show" Then
            ' This branch writes no log entry and does not clear commandline, so the command text
            ' stays in the box.
            kaserne.Show()
        End If

        If commandline.Text = "vb_kaserne_hide" Then
            kaserne.Hide()
        End If

        ' Gebaeute öffnen
        If commandline.Text = "vb_buildings_show" Then
            ' The buildings form gets the same main reference before it is shown, so it acts on
            ' the same main form as this console.
            gebäude.main = main
            gebäude.Show()
        End If

        If commandline.Text = "vb_buildings_hide" Then
            ' Like the kaserne commands, this neither logs nor clears the command line.
            gebäude.Hide()
        End If


    End Sub

    Private Sub Console_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Runs once per command click, because the handler stops Timer1 at its end.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Creates an empty data\console.wal if no command has been logged yet.
        Dim myReader As New System.IO.StreamReader(File.Open("data\console.wal", FileMode.OpenOrCreate))
        ' Replaces the whole logbox text with the full file, so any text written directly to
        ' logbox is overwritten by the next reload.
        logbox.Text = myReader.ReadToEnd
        myReader.Close()
        myReader.Dispose()

        'Autoscroll
        logbox.SelectionStart = logbox.Text.Length
        logbox.ScrollToCaret()

        'Timer
        Timer1.Stop()
    End Sub

    Private Sub logbox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles logbox.TextChanged

    End Sub
End Class
