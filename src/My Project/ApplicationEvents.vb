Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' Every path in the game (data\...) is relative, so the program folder becomes the working
        ''' directory, wherever the game was started from.
        ''' </summary>
        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            IO.Directory.SetCurrentDirectory(Info.DirectoryPath)
        End Sub
    End Class
End Namespace
