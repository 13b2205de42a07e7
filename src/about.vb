''' <summary>
''' Shows the application's title and version from its assembly info, and closes on its close
''' button.
''' </summary>
Public Class about

    Friend main As main

    Private Sub about_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        abouttitel.Text = My.Application.Info.Title
        aboutversion.Text = "Version " & My.Application.Info.Version.ToString()
    End Sub

    Private Sub aboutclose_Click(sender As Object, e As EventArgs) Handles aboutclose.Click
        Me.Close()
    End Sub
End Class
