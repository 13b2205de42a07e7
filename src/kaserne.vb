''' <summary>
''' Barracks window. einfacherfrontkämpferanzahl shows the number of front fighters; save and load
''' read and write it.
''' </summary>
Public Class kaserne

    Friend main As main

    Private Sub kaserneclose_Click(sender As Object, e As EventArgs) Handles kaserneclose.Click
        Me.Hide()
    End Sub
End Class
