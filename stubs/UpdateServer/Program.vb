' Stand-in for the launcher's update server, which can't be had here: a small HTTP server that
' serves the files of one folder (www/ beside this project holds the launcher's). The launcher reaches it
' through the http_proxy environment variable, so the prefix http://*:PORT/ also answers the
' proxy-style requests for the server's own address.
' Usage: UpdateServer.exe PORT FOLDER
Imports System.IO
Imports System.Net

Module Program

    Sub Main(args As String())
        Dim port = CInt(args(0))
        Dim folder = Path.GetFullPath(args(1))
        Dim listener As New HttpListener()
        listener.Prefixes.Add($"http://*:{port}/")
        listener.Start()
        Console.WriteLine($"Serving {folder} on port {port}")
        Do
            Dim context = listener.GetContext()
            Dim file = Path.GetFullPath(Path.Combine(folder, Uri.UnescapeDataString(context.Request.Url.AbsolutePath).TrimStart("/"c)))
            If IO.File.Exists(file) Then
                Dim content = IO.File.ReadAllBytes(file)
                context.Response.ContentLength64 = content.Length
                context.Response.OutputStream.Write(content, 0, content.Length)
            Else
                context.Response.StatusCode = 404
            End If
            context.Response.Close()
        Loop
    End Sub
End Module
