Imports System.Net
Imports System.Net.Sockets
Imports System.Security.Cryptography.X509Certificates

Public Class UpdateTests
    Implements IDisposable

    Private ReadOnly tls As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "tls")
    ''' <summary>
    ''' Each test instance gets its own random folder, which Dispose deletes with its contents.
    ''' </summary>
    Private ReadOnly www As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ''' <summary>
    ''' Port 0 lets the system pick a free port, which is read back for the proxy address.
    ''' </summary>
    Private ReadOnly listener As New TcpListener(IPAddress.Loopback, 0)
    Private ReadOnly form As New Form1

    ' The stand-in update server on loopback, used as the proxy, with the certificate that the build made and
    ' trusted; its folder holds only mapcreator/NewVersion.
    Public Sub New()
        Directory.CreateDirectory(Path.Combine(www, "mapcreator"))
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", tls)
        listener.Start()
        ' WebClient uses this default proxy, so every request the updater makes goes as a CONNECT
        ' to the loopback server.
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & CType(listener.LocalEndpoint, IPEndPoint).Port)
        Dim certificate As New X509Certificate2(Path.Combine(tls, "updates.example.pfx"), "")
        ' A background thread lets the test process exit while Serve loops forever; stopping the
        ' listener in Dispose makes the blocked accept throw SocketException, which ends the
        ' thread quietly.
        Dim serving As New Threading.Thread(Sub()
                                                Try
                                                    UpdateServer.Serve(www, listener, certificate)
                                                Catch ex As SocketException
                                                End Try
                                            End Sub) With {.IsBackground = True}
        serving.Start()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        listener.Stop()
        form.Dispose()
        Directory.Delete(www, True)
    End Sub

    <Fact>
    Public Sub SameVersionServedDownloadsNothing()
        ' checkversion sets updateavailable only for a strictly greater version, so an equal one
        ' leaves it False and nothing is downloaded.
        File.WriteAllText(Path.Combine(www, "mapcreator", "NewVersion"), "2.0.1.2")
        ClickClosingMessages(form, 3, form.Button3)

        Assert.False(form.updater.updateavailable)
        Assert.False(form.updater.downloadsuccess)
    End Sub

    <Fact>
    Public Sub NewerVersionWithoutSetupFailsTheDownload()
        File.WriteAllText(Path.Combine(www, "mapcreator", "NewVersion"), "2.0.1.3")
        ' Preset True so that the False assertion shows the failed download set it; the server's
        ' folder has no setup file, so the download gets a 404.
        form.updater.downloadsuccess = True
        ClickClosingMessages(form, 3, form.Button3)

        Assert.True(form.updater.updateavailable)
        Assert.False(form.updater.downloadsuccess)
    End Sub
End Class
