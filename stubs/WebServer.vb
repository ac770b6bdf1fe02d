' Stand-in for the author's web servers (the update server updates.example and the web pages),
' which can't be reached here. It is an HTTP proxy on 127.0.0.1: the program runs with
' http_proxy=http://127.0.0.1:<port>, and each request for http://<host>/<path> is answered with
' the file site/<host>/<path>, or 404 when there is no such file.
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Module WebServer

    ''' <summary>WebServer.exe [port] [site folder]; the port defaults to 8421 and the folder to site beside the program.</summary>
    Sub Main(ByVal Args() As String)
        Dim Port As Integer = If(Args.Length > 0, CInt(Args(0)), 8421)
        Dim Site As String = If(Args.Length > 1, Args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "site"))
        Dim Listener As New TcpListener(IPAddress.Loopback, Port)

        Listener.Start()
        Console.WriteLine("Serving " & Site & " on 127.0.0.1:" & Port)
        Do
            Dim Client As TcpClient = Listener.AcceptTcpClient()
            Threading.ThreadPool.QueueUserWorkItem(Sub() Answer(Client, Site))
        Loop
    End Sub

    ''' <summary>Reads one proxy request ("GET http://host/path HTTP/1.1" and its headers) and sends the file back.</summary>
    Private Sub Answer(ByVal Client As TcpClient, ByVal Site As String)
        Using Client
            Dim Stream As NetworkStream = Client.GetStream()
            Dim Reader As New StreamReader(Stream, Encoding.ASCII)
            Dim Request() As String = Reader.ReadLine().Split(" "c)
            Dim Status As String = "404 Not Found"
            Dim Body() As Byte = Encoding.ASCII.GetBytes("Not found")

            Do While Reader.ReadLine() <> ""
            Loop
            Dim Target As Uri = Nothing
            If Uri.TryCreate(Request(1), UriKind.Absolute, Target) Then
                Dim FileName As String = Path.Combine(Site, Target.Host, Uri.UnescapeDataString(Target.AbsolutePath.TrimStart("/"c)))
                If File.Exists(FileName) Then
                    Status = "200 OK"
                    Body = File.ReadAllBytes(FileName)
                End If
            End If
            Console.WriteLine(Request(0) & " " & Request(1) & " " & Status)

            Dim Head() As Byte = Encoding.ASCII.GetBytes("HTTP/1.1 " & Status & vbCrLf & "Content-Length: " & Body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
            Try
                Stream.Write(Head, 0, Head.Length)
                If Request(0) <> "HEAD" Then Stream.Write(Body, 0, Body.Length)
            Catch ex As IOException
                ' The client hung up before the whole file was sent, as a failed download does.
            End Try
        End Using
    End Sub

End Module
