' Stand-in for the program's update server, which can't be had here. Usage: UpdateServer FOLDER PORT CERTIFICATE.pfx
' Used as the program's proxy on loopback: it answers each CONNECT itself over TLS with the certificate
' and serves the files of FOLDER by the request's path; a file that isn't there is a 404.
Imports System.IO
Imports System.Net
Imports System.Net.Security
Imports System.Net.Sockets
Imports System.Security.Cryptography.X509Certificates
Imports System.Text

Public Module UpdateServer
    Sub Main(args As String())
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(1)))
        listener.Start()
        Serve(Path.GetFullPath(args(0)), listener, New X509Certificate2(args(2), ""))
    End Sub

    Public Sub Serve(folder As String, listener As TcpListener, certificate As X509Certificate2)
        Do
            Using client = listener.AcceptTcpClient()
                If Not ReadHead(client.GetStream()).StartsWith("CONNECT ") Then Continue Do
                Dim established = Encoding.ASCII.GetBytes("HTTP/1.1 200 Connection established" & vbCrLf & vbCrLf)
                client.GetStream().Write(established, 0, established.Length)
                Using tls As New SslStream(client.GetStream())
                    tls.AuthenticateAsServer(certificate)
                    Dim target = Path.Combine(folder, Uri.UnescapeDataString(ReadHead(tls).Split(" "c)(1)).TrimStart("/"c))
                    Dim found = File.Exists(target)
                    Dim body = If(found, File.ReadAllBytes(target), New Byte() {})
                    Dim head = Encoding.ASCII.GetBytes(If(found, "HTTP/1.1 200 OK", "HTTP/1.1 404 Not Found") & vbCrLf &
                                                       "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                    tls.Write(head, 0, head.Length)
                    tls.Write(body, 0, body.Length)
                End Using
            End Using
        Loop
    End Sub

    ' Reads a request's head up to its empty line and gives the first line.
    Private Function ReadHead(stream As Stream) As String
        Dim head As New StringBuilder
        Do Until head.ToString().EndsWith(vbCrLf & vbCrLf)
            Dim read = stream.ReadByte()
            If read < 0 Then Exit Do
            head.Append(ChrW(read))
        Loop
        Return head.ToString().Split(ControlChars.Cr)(0)
    End Function
End Module
