' Stand-in for one member of Visual Basic's run-time, Interaction.Shell, which fails under Mono
' here: it cuts an unquoted command line at its first space and does not look in the current
' directory. A member of a global-namespace module is found before the imported
' Microsoft.VisualBasic.Interaction.Shell, so the launcher's calls reach this one unchanged.
Namespace Global

    Public Module ShellStandIn

        ''' <summary>
        ''' Finds the program as Windows does (relative to the current directory; an unquoted name
        ''' may hold spaces, so the longest leading part that names an existing file is taken),
        ''' starts it with the rest of the line as arguments and returns its process id.
        ''' </summary>
        Public Function Shell(PathName As String, Optional Style As AppWinStyle = AppWinStyle.MinimizedFocus, Optional Wait As Boolean = False) As Integer
            Dim line = PathName.Trim()
            Dim program = line
            Dim arguments = ""
            If line.StartsWith("""") Then
                Dim closing = line.IndexOf(""""c, 1)
                program = line.Substring(1, closing - 1)
                arguments = line.Substring(closing + 1).Trim()
            Else
                For length = line.Length To 1 Step -1
                    If (length = line.Length OrElse line(length) = " "c) AndAlso System.IO.File.Exists(System.IO.Path.GetFullPath(line.Substring(0, length))) Then
                        program = line.Substring(0, length)
                        arguments = line.Substring(length).Trim()
                        Exit For
                    End If
                Next
            End If
            Dim fullPath = System.IO.Path.GetFullPath(program)
            If Not System.IO.File.Exists(fullPath) Then Throw New System.IO.FileNotFoundException("File not found.", program)

            Dim started = System.Diagnostics.Process.Start(New System.Diagnostics.ProcessStartInfo(fullPath, arguments) With {.UseShellExecute = False})
            If Wait Then
                started.WaitForExit()
                Return 0
            End If
            Return started.Id
        End Function
    End Module

End Namespace
