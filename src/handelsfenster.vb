''' <summary>
''' Window whose second button only hides it, so the same instance and its grid stay alive to be
''' shown again; its load and cell-click handlers do nothing.
''' </summary>
Public Class handelsfenster

    Friend main As WarLegacy.main

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Hide()
    End Sub

    Private Sub handelsfenster_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
End Class
