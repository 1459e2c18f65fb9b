' Stand-in for automation.whatismyip.com, which the game asks for the player's address: it answers any
' HTTP GET with the caller's own address as plain text, taken from the connection.

Public Class AddressServer
    Public Shared Sub Answer(client As TcpClient)
        Using client
            Dim stream = client.GetStream()
            Dim reader As New StreamReader(stream)
            Do
            Loop Until String.IsNullOrEmpty(reader.ReadLine())
            Dim address = CType(client.Client.RemoteEndPoint, IPEndPoint).Address.ToString()
            Dim reply = Text.Encoding.ASCII.GetBytes("HTTP/1.1 200 OK" & vbCrLf & "Content-Type: text/plain" & vbCrLf &
                                                     "Content-Length: " & address.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf & address)
            stream.Write(reply, 0, reply.Length)
        End Using
    End Sub
End Class
