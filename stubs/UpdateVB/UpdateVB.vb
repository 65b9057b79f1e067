' Stand-in for the outside UpdateVB library, which no package registry serves:
' only the members that Form1 calls, each doing the real work.
Imports System.IO
Imports System.Net

Namespace UpdateVB
    Public Class UpdateVB
        Public updateavailable As Boolean
        Public downloadsuccess As Boolean
        Private downloadedfile As String
        Private client As New WebClient

        Public Sub checkinternet()
            If Not NetworkInformation.NetworkInterface.GetIsNetworkAvailable() Then
                MsgBox("No internet connection is available.", MsgBoxStyle.Exclamation)
            End If
        End Sub

        Public Sub checkversion(url As String, version As String)
            updateavailable = False
            Try
                Dim newest As System.Version = Nothing
                If System.Version.TryParse(client.DownloadString(url).Trim(), newest) Then
                    updateavailable = newest > New System.Version(version)
                End If
            Catch ex As WebException
            End Try
        End Sub

        Public Sub downloadupdate(url As String)
            downloadedfile = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, Path.GetFileName(New Uri(url).LocalPath))
            Try
                client.DownloadFile(url, downloadedfile)
                downloadsuccess = True
            Catch ex As WebException
                downloadsuccess = False
            End Try
        End Sub

        Public Sub runupdate()
            Process.Start(downloadedfile)
        End Sub
    End Class
End Namespace
