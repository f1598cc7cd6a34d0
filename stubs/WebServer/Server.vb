' Stand-in for the program's web servers (updates, activation, layouts), reached through http_proxy.

Public Module Server
    Sub Main(ByVal args As String())
        Serve(If(args.Length > 0, CInt(args(0)), 8780), If(args.Length > 1, args(1), AppDomain.CurrentDomain.BaseDirectory))
    End Sub

    ''' <summary>
    ''' Answers GET with the file under root at the request's path, the host ignored. The licence
    ''' server's /aktivace/ always refuses.
    ''' </summary>
    Public Sub Serve(ByVal port As Integer, ByVal root As String)
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        While True
            Using client As TcpClient = listener.AcceptTcpClient(), stream As NetworkStream = client.GetStream()
                Try
                    Dim reader As New StreamReader(stream)
                    Dim řádek As String() = reader.ReadLine().Split(" "c)
                    While reader.ReadLine() <> ""
                    End While
                    Dim cesta As String = Uri.UnescapeDataString(New Uri(New Uri("http://localhost/"), řádek(1)).AbsolutePath)
                    Dim soubor As String = Path.Combine(root, cesta.TrimStart("/"c))
                    Dim stav As String = "404 Not Found", data As Byte() = {}
                    If cesta.StartsWith("/aktivace/", StringComparison.OrdinalIgnoreCase) Then
                        stav = "403 Forbidden"
                    ElseIf řádek(0) = "GET" AndAlso File.Exists(soubor) Then
                        stav = "200 OK"
                        data = File.ReadAllBytes(soubor)
                    End If
                    Dim hlavička As Byte() = Text.Encoding.ASCII.GetBytes("HTTP/1.1 " & stav & vbCrLf & "Content-Length: " & data.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                    stream.Write(hlavička, 0, hlavička.Length)
                    stream.Write(data, 0, data.Length)
                Catch ex As Exception
                End Try
            End Using
        End While
    End Sub
End Module
