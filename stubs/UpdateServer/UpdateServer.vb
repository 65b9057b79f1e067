' Stand-in for the program's update server, which can't be had here. Usage: UpdateServer FOLDER PORT
' Serves the files of FOLDER by the request's path, also when it is used as an HTTP proxy
' (the request line then holds the whole URL); a file that isn't there is a 404.
Imports System.IO
Imports System.Net

Module UpdateServer
    Sub Main(args As String())
        Dim folder = Path.GetFullPath(args(0))
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://*:" & args(1) & "/")
        listener.Start()
        Do
            Dim context = listener.GetContext()
            Dim target = Path.Combine(folder, Uri.UnescapeDataString(context.Request.Url.AbsolutePath).TrimStart("/"c))
            If File.Exists(target) Then
                Dim body = File.ReadAllBytes(target)
                context.Response.ContentLength64 = body.Length
                context.Response.OutputStream.Write(body, 0, body.Length)
            Else
                context.Response.StatusCode = 404
            End If
            context.Response.Close()
        Loop
    End Sub
End Module
