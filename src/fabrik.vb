''' <summary>
''' Hides itself on its close button, keeping the form instance for reuse.
''' </summary>
Public Class fabrik

    Friend main As main

    Private Sub fabrikclose_Click(sender As Object, e As EventArgs) Handles fabrikclose.Click
        Me.Hide()
    End Sub
End Class
