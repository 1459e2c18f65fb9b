' Starts the stand-ins for the game's two servers on this machine, under Mono (see stubs/start.sh):
'   mono StandIns.exe MAIL_FOLDER CERTIFICATE.p12
Imports System.Security.Cryptography.X509Certificates

Module Program
    Sub Main(args As String())
        IO.Directory.CreateDirectory(args(0))
        Dim mail As New MailServer(args(0), New X509Certificate2(args(1), ""))
        Call New Threading.Thread(Sub() AddressServer.Serve(80)).Start()
        mail.Serve(5125)
    End Sub
End Module
