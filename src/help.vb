Imports System.IO

Public Class help

    Friend main As WarLegacy.main

    Private Sub help_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The relative path resolves against the working directory, which the start sets to the
        ' program folder.
        Dim reader3 As StreamReader = New StreamReader("data\resources\german\help\main.wal")
        Me.helpmain.Text = reader3.ReadToEnd()
        reader3.Close()
        reader3.Dispose()
    End Sub
End Class
