' Stand-in for the update server that StationAlert reads Version.xml and SMSProviders.xml from
' (http://updates.example/StationAlert/...). It is no copy of that server: it answers each GET on
' 127.0.0.1 with the file of its folder (www beside it, or the one given) that the URL's path names.
' The program reaches it as its HTTP proxy: http_proxy=http://127.0.0.1:PORT, or WebRequest.DefaultWebProxy.
' Usage: mono UpdateServer.exe [port, default 8765] [folder]
Imports System.IO
Imports System.Net
Imports System.Net.Sockets

Public Module UpdateServer

    Sub Main(ByVal args As String())
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 8765)
        Dim folder As String = If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "www"))
        Start(folder, port)
        Console.WriteLine("Serving " & folder & " on 127.0.0.1:" & port)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    ''' <summary>
    ''' Listens on 127.0.0.1 (port 0 takes a free one) and serves folder on a background thread
    ''' until the returned listener is stopped.
    ''' </summary>
    Public Function Start(ByVal folder As String, ByVal port As Integer) As TcpListener
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Dim serving As New Threading.Thread(Sub() Serve(listener, folder)) With {.IsBackground = True}
        serving.Start()
        Return listener
    End Function

    Private Sub Serve(ByVal listener As TcpListener, ByVal folder As String)
        Do
            Dim client As TcpClient
            Try
                client = listener.AcceptTcpClient()
            Catch ex As Exception
                Exit Do ' Stop() ends the loop.
            End Try
            Try
                Using client
                    Dim stream As NetworkStream = client.GetStream()
                    Dim reader As New StreamReader(stream)
                    ' "GET http://updates.example/StationAlert/Version.xml HTTP/1.1" through a proxy,
                    ' "GET /StationAlert/Version.xml HTTP/1.1" when asked directly.
                    Dim target As String = reader.ReadLine().Split(" "c)(1)
                    Do While reader.ReadLine() <> ""
                    Loop
                    Dim file As String = Path.Combine(folder, New Uri(New Uri("http://127.0.0.1/"), target).LocalPath.TrimStart("/"c))
                    Dim found As Boolean = IO.File.Exists(file)
                    Dim body As Byte() = If(found, IO.File.ReadAllBytes(file), New Byte() {})
                    Dim head As Byte() = Text.Encoding.ASCII.GetBytes("HTTP/1.1 " & If(found, "200 OK", "404 Not Found") & vbCrLf &
                        "Content-Type: text/xml" & vbCrLf & "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                    stream.Write(head, 0, head.Length)
                    stream.Write(body, 0, body.Length)
                End Using
            Catch ex As Exception
                ' A dropped connection ends only itself.
            End Try
        Loop
    End Sub

End Module
