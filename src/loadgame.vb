''' <summary>
''' Chooses the slot to load: loadgamescreen reads it from My.Settings.speicherslot.
''' </summary>
Public Class loadgame

    Private Sub gameload_Click(sender As Object, e As EventArgs) Handles gameload.Click
        My.Settings.speicherslot = loadslot.Text
        loadgamescreen.Show()
        Me.Close()
    End Sub
End Class
