' Stand-in for the mail server smtp.mail.example that the game sends scores and suggestions to: EHLO, STARTTLS,
' AUTH LOGIN or PLAIN (it accepts the login it is given), MAIL, RCPT and DATA. Each message it receives is saved
' whole as a file in its mail folder.

Public Class MailServer
    Private ReadOnly folder As String
    Private ReadOnly certificate As X509Certificate2
    Private received As Integer
    Private Shared ReadOnly Latin1 As Text.Encoding = Text.Encoding.GetEncoding(28591)

    Public Sub New(folder As String, certificate As X509Certificate2)
        Me.folder = folder
        Me.certificate = certificate
    End Sub

    Public Sub Converse(client As TcpClient)
        Using client
            Dim stream As Stream = client.GetStream()
            Dim reader As New StreamReader(stream, Latin1)
            Dim writer As New StreamWriter(stream, Latin1) With {.AutoFlush = True, .NewLine = vbCrLf}
            writer.WriteLine("220 smtp.mail.example ESMTP stand-in ready")
            Do
                Dim line = reader.ReadLine()
                If line Is Nothing Then Exit Do
                Dim words = line.Split(" "c)
                Select Case words(0).ToUpperInvariant()
                    Case "EHLO"
                        writer.WriteLine("250-smtp.mail.example")
                        If TypeOf stream IsNot SslStream Then writer.WriteLine("250-STARTTLS")
                        writer.WriteLine("250 AUTH LOGIN PLAIN")
                    ' These commands get 250 whatever their arguments and in any order, where SMTP
                    ' requires MAIL before RCPT and RCPT before DATA.
                    Case "HELO", "MAIL", "RCPT", "RSET", "NOOP"
                        writer.WriteLine("250 OK")
                    Case "STARTTLS"
                        writer.WriteLine("220 Ready to start TLS")
                        Dim tls As New SslStream(stream)
                        tls.AuthenticateAsServer(certificate)
                        stream = tls
                        reader = New StreamReader(stream, Latin1)
                        writer = New StreamWriter(stream, Latin1) With {.AutoFlush = True, .NewLine = vbCrLf}
                    Case "AUTH"
                        If words(1).ToUpperInvariant() = "LOGIN" Then
                            writer.WriteLine("334 VXNlcm5hbWU6")
                            reader.ReadLine()
                            writer.WriteLine("334 UGFzc3dvcmQ6")
                            reader.ReadLine()
                        ElseIf words.Length < 3 Then
                            writer.WriteLine("334 ")
                            reader.ReadLine()
                        End If
                        writer.WriteLine("235 Authentication succeeded")
                    Case "DATA"
                        writer.WriteLine("354 End data with <CR><LF>.<CR><LF>")
                        Dim message As New Text.StringBuilder()
                        Do
                            line = reader.ReadLine()
                            ' A connection that drops during DATA ends the message here and it is
                            ' still saved, where SMTP discards a message that no lone dot ended.
                            If line Is Nothing OrElse line = "." Then Exit Do
                            message.Append(If(line.StartsWith("."), line.Substring(1), line)).Append(vbCrLf)
                        Loop
                        writer.WriteLine("250 OK, saved as " & Save(message.ToString()))
                    Case "QUIT"
                        writer.WriteLine("221 Bye")
                        Exit Do
                    Case Else
                        writer.WriteLine("502 Command not implemented")
                End Select
            Loop
        End Using
    End Sub

    Private Function Save(message As String) As String
        Dim name = DateTime.Now.ToString("yyyyMMdd-HHmmss") & "-" & Threading.Interlocked.Increment(received) & ".eml"
        File.WriteAllText(Path.Combine(folder, name), message, Latin1)
        Return name
    End Function
End Class
