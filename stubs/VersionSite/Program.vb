' Stand-in for the program's web site, which can't be reached here. It listens on 127.0.0.1 at
' the port it is given and publishes the version number it is given: a GET of
' index.php?page=version answers that number as the page's plain body, anything else 404.
' Point the program at it with http_proxy=http://127.0.0.1:PORT (Mono sends its web requests to
' that server, with the site's full URL in the request line).
' Usage: mono VersionSite.exe PORT VERSION
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Module Program

    Sub Main(ByVal args() As String)
        Dim Listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        Listener.Start()
        Console.WriteLine("Publishing version " & args(1) & " on 127.0.0.1:" & args(0))
        Do
            Using Client As TcpClient = Listener.AcceptTcpClient()
                Dim Stream As NetworkStream = Client.GetStream()
                Dim Reader As New StreamReader(Stream, Encoding.ASCII)
                Dim RequestLine As String = Reader.ReadLine()
                Dim Header As String = Reader.ReadLine()
                Do While Not String.IsNullOrEmpty(Header)
                    Header = Reader.ReadLine()
                Loop
                Dim Status As String = "404 Not Found"
                Dim Body As String = "Not Found"
                If RequestLine IsNot Nothing AndAlso RequestLine.StartsWith("GET ") AndAlso RequestLine.Contains("index.php?page=version ") Then
                    Status = "200 OK"
                    Body = args(1)
                End If
                Dim Answer As Byte() = Encoding.ASCII.GetBytes("HTTP/1.1 " & Status & vbCrLf & "Content-Type: text/plain" & vbCrLf & _
                    "Content-Length: " & Body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf & Body)
                Stream.Write(Answer, 0, Answer.Length)
            End Using
        Loop
    End Sub

End Module
