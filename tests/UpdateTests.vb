Imports System.Net

Public Class UpdateTests
    Implements IDisposable

    Private ReadOnly form As New Form1
    Private ReadOnly server As New HttpListener
    Private ReadOnly requested As New List(Of String)
    Private newversion As String

    ' A server on loopback, used as the proxy: it serves newversion at mapcreator/NewVersion and 404 for all else.
    Public Sub New()
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        server.Prefixes.Add("http://*:" & port & "/")
        server.Start()
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & port)
        Dim serving As New Threading.Thread(AddressOf Serve) With {.IsBackground = True}
        serving.Start()
        form.Show()
    End Sub

    Private Sub Serve()
        Try
            Do
                Dim context = server.GetContext()
                requested.Add(context.Request.Url.AbsolutePath)
                If context.Request.Url.AbsolutePath = "/mapcreator/NewVersion" Then
                    Dim body = Text.Encoding.ASCII.GetBytes(newversion)
                    context.Response.OutputStream.Write(body, 0, body.Length)
                Else
                    context.Response.StatusCode = 404
                End If
                context.Response.Close()
            Loop
        Catch ex As Exception When Not server.IsListening
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Close()
        form.Dispose()
    End Sub

    <Fact>
    Public Sub SameVersionServedDownloadsNothing()
        newversion = "2.0.1.2"
        ClickClosingMessages(form, 3, form.Button3)

        Assert.False(form.updater.updateavailable)
        Assert.Equal({"/mapcreator/NewVersion"}, requested)
    End Sub

    <Fact>
    Public Sub NewerVersionWithoutSetupFailsTheDownload()
        newversion = "2.0.1.3"
        ClickClosingMessages(form, 3, form.Button3)

        Assert.True(form.updater.updateavailable)
        Assert.Contains("/mapcreator/Map.ini-Creator-Setup.exe", requested)
        Assert.False(form.updater.downloadsuccess)
    End Sub
End Class
