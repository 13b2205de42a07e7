' When the form loads, it puts the whole text of one German resource file into sägewerkdesc, then
' opens and closes four more files from the same folder.
Imports System.IO

Public Class forschung

    Friend main As WarLegacy.main

    Private Sub forschung_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The path is relative, so it resolves against the current working directory; a missing
        ' file throws here and ends the handler.
        Dim deSR As New StreamReader("data\resources\german\sience\house.wal")
        sägewerkdesc.Text = deSR.ReadToEnd
        deSR.Close()
        deSR.Dispose()

        Dim deSR1 As New StreamReader("data\resources\german\sience\muhle.wal")
        deSR1.Close()
        deSR1.Dispose()

        Dim deSR2 As New StreamReader("data\resources\german\sience\goldmine.wal")
        deSR2.Close()
        deSR2.Dispose()

        Dim deSR3 As New StreamReader("data\resources\german\sience\stonemine.wal")
        deSR3.Close()
        deSR3.Dispose()

        Dim deSR4 As New StreamReader("data\resources\german\sience\wood.wal")
        deSR4.Close()
        deSR4.Dispose()
    End Sub
End Class
