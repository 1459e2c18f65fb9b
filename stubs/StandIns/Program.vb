' Starts the stand-ins for the game's two servers on this machine, under Mono (see stubs/start.sh):
'   mono StandIns.exe MAIL_FOLDER CERTIFICATE.p12

Module Program
    Sub Main(args As String())
        IO.Directory.CreateDirectory(args(0))
        Dim mail As New MailServer(args(0), New X509Certificate2(args(1), ""))
        Call New Threading.Thread(Sub() Listen(80, AddressOf AddressServer.Answer)).Start()
        Listen(5125, AddressOf mail.Converse)
    End Sub

    ' Accepts connections on a loopback port for ever, each one served on a task of its own.
    Private Sub Listen(port As Integer, serve As Action(Of TcpClient))
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Do
            Dim client = listener.AcceptTcpClient()
            Task.Run(Sub() serve(client))
        Loop
    End Sub
End Module
