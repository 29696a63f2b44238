' Stand-in for the program's two web servers, pages.example and downloads.example, which can't be
' reached here. It listens on 127.0.0.1 as the HTTP proxy that http_proxy names, so the program's
' own addresses reach it, and answers each GET from the file www/<host>/<path> under its working
' folder; files under appstorage/ only to the user and password in App.config.
Imports System.Configuration
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Module StandInServer

    Sub Main()
        Dim settings = ConfigurationManager.AppSettings
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(settings("Port")))
        listener.Start()
        Console.WriteLine("Dinleniyor: 127.0.0.1:" & settings("Port"))
        Dim userAndPassword = settings("User") & ":" & settings("Password")
        Do
            Using client = listener.AcceptTcpClient(), stream = client.GetStream()
                Answer(stream, userAndPassword)
            End Using
        Loop
    End Sub

    ' Reads one request and answers it, then the connection is closed.
    Private Sub Answer(stream As NetworkStream, userAndPassword As String)
        Dim reader As New StreamReader(stream, Encoding.ASCII)
        Dim requested = reader.ReadLine().Split(" "c)(1)
        Dim authorization = ""
        Dim line = reader.ReadLine()
        Do While line <> ""
            If line.StartsWith("Authorization: Basic ", StringComparison.OrdinalIgnoreCase) Then authorization = line.Substring(21)
            line = reader.ReadLine()
        Loop
        Dim url As New Uri(requested)
        Dim file = Path.Combine("www", url.Host & Uri.UnescapeDataString(url.AbsolutePath))
        Dim status = "404 Not Found", challenge = "", body = New Byte() {}
        If url.AbsolutePath.StartsWith("/appstorage/") AndAlso Encoding.UTF8.GetString(Convert.FromBase64String(authorization)) <> userAndPassword Then
            status = "401 Unauthorized"
            challenge = "WWW-Authenticate: Basic realm=""appstorage""" & vbCrLf
        ElseIf IO.File.Exists(file) Then
            status = "200 OK"
            body = IO.File.ReadAllBytes(file)
        End If
        Console.WriteLine(status.Substring(0, 3) & " " & requested)
        Dim head = Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf & challenge & "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
        stream.Write(head, 0, head.Length)
        stream.Write(body, 0, body.Length)
    End Sub
End Module
