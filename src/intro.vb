''' <summary>
''' Startup form. Its Load shows the loading screen, whose bar ends by showing main; main_Load
''' then closes this form.
''' </summary>
Public Class intro

    Private Sub intro_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        newgameload.Show()
    End Sub
End Class
