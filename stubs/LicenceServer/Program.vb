' Stand-in for the licence server that Activation reaches by FTP. It listens on 127.0.0.1 at the port
' given on its command line and always refuses: it greets (220), asks for the password (331) and
' answers every login with 530, then closes the connection. It serves no file and holds no key.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets

Module Program

    Sub Main(ByVal args As String())
        Dim listener As New TcpListener(IPAddress.Loopback, Integer.Parse(args(0)))
        listener.Start()
        Console.WriteLine("Licence server stand-in refusing every login on 127.0.0.1:" & args(0))
        Do
            Using client As TcpClient = listener.AcceptTcpClient()
                Refuse(client.GetStream())
            End Using
        Loop
    End Sub

    Private Sub Refuse(ByVal connection As Stream)
        Dim reader As New StreamReader(connection)
        Dim writer As New StreamWriter(connection) With {.AutoFlush = True, .NewLine = vbCrLf}
        writer.WriteLine("220 Licence server stand-in")
        Do
            Dim command As String = reader.ReadLine()
            If command Is Nothing Then Return
            If command.StartsWith("USER ", StringComparison.OrdinalIgnoreCase) Then
                writer.WriteLine("331 Password required")
            Else
                writer.WriteLine("530 Login incorrect")
                Return
            End If
        Loop
    End Sub

End Module
