''' <summary>
''' Checks for a newer game version, then either starts the game or downloads and runs a patch. On
''' load, the online version file is saved to the user's AppData folder as version.ini and compared
''' with the version shown in versionscheck; if the online one is higher, the start button's caption
''' becomes "Updaten!". The click handler branches on that caption. The WebClient events then report
''' download progress and, on completion, run the file saved at Pfad and end the process.
''' </summary>
Public Class updater

    ''' <summary>
    ''' WithEvents lets the Handles clauses of the progress and completion handlers attach to
    ''' whichever client is assigned here; each update click assigns a new one.
    ''' </summary>
    Private WithEvents httpclient As Net.WebClient
    ''' <summary>
    ''' Set on the update click before the download starts; the completion handler runs the file at
    ''' this path.
    ''' </summary>
    Private Pfad As String = Nothing

    Private Sub startgame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles startgame.Click
        Dim Clientversionint As Integer
        Dim Onlineversionint As Integer
        ' Versions such as "1.0.5" are read as whole numbers (105) whatever the user's culture.
        Clientversionint = CInt(versionscheck.Text.Replace(".", ""))
        Try
            Onlineversionint = CInt(My.Computer.FileSystem.ReadAllText(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\version.ini").Replace(".", ""))
        Catch ex As IO.IOException
            ' No version has been downloaded yet (the server was not reachable); Start needs none.
        End Try
        ' If the caption is neither value, the versions are compared again and the button is
        ' enabled only when they are equal. An unread version file leaves Onlineversionint at 0.
        If startgame.Text = "Start" Then
            Shell("War Legacy 2013.exe", AppWinStyle.MinimizedFocus, False)
            Me.Close()
        ElseIf startgame.Text = "Updaten!" Then
            While SaveFileDialog1.FileName = Nothing

            End While
            Pfad = SaveFileDialog1.FileName
            Try
                Me.Show()
                httpclient = New System.Net.WebClient

                Dim URL As String = "http://belbevik.com/warlegacy/patch/wl106a.exe"
                Application.DoEvents()
                ' Returns at once. Progress and the result arrive through the handlers below, so
                ' the Catch sees only failures to start; transfer errors come back in e.Error.
                httpclient.DownloadFileAsync(New Uri(URL), Pfad)
                Application.DoEvents()
            Catch ex As Exception
                MsgBox("Es ist folgender Fehler aufgetreten:" & vbNewLine & ex.ToString, MsgBoxStyle.Critical, "Es ist ein Fehler aufgetreten!")
                Exit Sub
            End Try
        Else
            If Onlineversionint = Clientversionint Then
                check1.Text = "Das Spiel ist auf der aktuellsten Version!"
                startgame.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' End stops the whole process immediately.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        End
    End Sub

    Private Sub updater_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Empty user name and password, no progress dialog, a 100000 ms timeout and overwrite
            ' set, so each start replaces the previous version.ini.
            My.Computer.Network.DownloadFile("http://belbevik.com/warlegacy/version", Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\version.ini", "", "", False, 100000, True)
        Catch ex As Net.WebException
            ' Without the server the game can still be started.
            check1.Text = "Der Update-Server ist nicht erreichbar."
            Exit Sub
        End Try
        Dim Clientversionint As Integer
        Dim Onlineversionint As Integer
        Clientversionint = CInt(versionscheck.Text.Replace(".", ""))
        Onlineversionint = CInt(My.Computer.FileSystem.ReadAllText(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\version.ini").Replace(".", ""))
        ' Example: client "1.0.5" gives 105 and online "1.0.6" gives 106, so an update is offered;
        ' equal or lower leaves the caption as "Start".
        If Onlineversionint > Clientversionint Then
            check1.Text = "Update verfügbar..."
            startgame.Text = "Updaten!"
        End If
    End Sub

    Private Sub httpclient_DownloadFileCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles httpclient.DownloadFileCompleted
        If e.Error IsNot Nothing Then
            MsgBox("Es ist folgender Fehler aufgetreten:" & vbNewLine & e.Error.ToString, MsgBoxStyle.Critical, "Es ist ein Fehler aufgetreten!")
            Exit Sub
        End If
        MsgBox("Die Aktuelle Version der Anwendung wurde erfolgreich heruntergeladen! - Update wird Ausgeführt", MsgBoxStyle.Information, "ERFOLGREICH!")
        ' End follows right after starting the patch, so the launcher exits while the patch runs.
        Shell(Pfad, AppWinStyle.MinimizedFocus, False)
        End
    End Sub

    Private Sub httpclient_DownloadProgressChanged(ByVal sender As Object, ByVal e As System.Net.DownloadProgressChangedEventArgs) Handles httpclient.DownloadProgressChanged
        ProgressBar1.Value = e.ProgressPercentage

        Dim totalMB As Single
        Dim rcvdMB As Single
        ' Dividing by 1024000 gives the MB figure shown; 2048000 bytes displays as 2.
        totalMB = CSng(e.TotalBytesToReceive / 1024000)
        rcvdMB = CSng(e.BytesReceived / 1024000)
        Label1.Text = CStr(rcvdMB) & " MB" & " von " & CStr(totalMB) & " MB"
    End Sub
End Class
