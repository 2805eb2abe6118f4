' Stand-in for the licence server, which can't be had: a small local HTTP server that answers
' every request, activation or deactivation, with a refusal. The program reaches it through the
' http_proxy setting of its start command, so no address in the program changes. It never gives
' the answers that grant ("Verify completed", "true").
' Usage: mono LicenseServer.exe [port]   (default 8642, on 127.0.0.1)

Module Server

    Sub Main(ByVal args As String())
        Dim port As Integer = If(args.Length > 0, Integer.Parse(args(0)), 8642)
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("Licence server stand-in on 127.0.0.1:" & port & ", refusing every request")
        Do
            Using client As TcpClient = listener.AcceptTcpClient()
                Answer(client.GetStream())
            End Using
        Loop
    End Sub

    ''' <summary>
    ''' Reads one request, its headers and the body that Content-Length announces, and refuses it.
    ''' </summary>
    Private Sub Answer(ByVal stream As NetworkStream)
        Dim reader As New StreamReader(stream, Encoding.ASCII)
        Dim requestLine As String = reader.ReadLine()
        Dim length As Integer = 0
        Dim header As String = reader.ReadLine()
        Do While Not String.IsNullOrEmpty(header)
            If header.StartsWith("Content-Length:", StringComparison.OrdinalIgnoreCase) Then
                length = Integer.Parse(header.Substring(15).Trim())
            End If
            header = reader.ReadLine()
        Loop
        Dim body(length - 1) As Char
        If length > 0 Then reader.ReadBlock(body, 0, length)
        Console.WriteLine(requestLine & " " & New String(body) & " -> refused")

        Dim answer As Byte() = Encoding.ASCII.GetBytes("refused")
        Dim head As Byte() = Encoding.ASCII.GetBytes("HTTP/1.1 200 OK" & vbCrLf & "Content-Type: text/plain" & vbCrLf &
                                                     "Content-Length: " & answer.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
        stream.Write(head, 0, head.Length)
        stream.Write(answer, 0, answer.Length)
    End Sub

End Module
