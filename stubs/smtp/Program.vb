' Stand-in for the shop's SMTP mail servers (smtp.mailhost.example and smtp.gmail.com, port 587),
' which frmSalesOrder's Email and MultiMail's SEND reach through System.Net.Mail.SmtpClient.
' It listens on 127.0.0.1, speaks enough ESMTP for SmtpClient (EHLO, STARTTLS, AUTH LOGIN/PLAIN
' accepting any login, MAIL FROM, RCPT TO, DATA, RSET, NOOP, QUIT) and saves each message it
' receives as a new .eml file in a folder.
' Usage: SmtpStandIn.exe CERT.pfx [MAILFOLDER (default ./mail)] [PORT (default 587)]
Module Program
    Private Certificate As X509Certificate2
    Private MailFolder As String = "mail"
    Private MessageCount As Integer

    Sub Main(args As String())
        Certificate = New X509Certificate2(args(0), "")
        If args.Length > 1 Then MailFolder = args(1)
        Dim port As Integer = If(args.Length > 2, CInt(args(2)), 587)
        Directory.CreateDirectory(MailFolder)

        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SMTP stand-in listening on 127.0.0.1:" & port & ", mail to " & Path.GetFullPath(MailFolder))
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim t As New Thread(Sub() Serve(client))
            t.IsBackground = True
            t.Start()
        Loop
    End Sub

    Private Sub Serve(client As TcpClient)
        Try
            Using client
                ' Latin-1 keeps every byte as one character, so the message is saved byte for byte.
                Dim enc As Encoding = Encoding.GetEncoding(28591)
                Dim stream As Stream = client.GetStream()
                Dim reader As New StreamReader(stream, enc)
                Dim tls As Boolean = False
                Dim send = Sub(line As String)
                               Dim b As Byte() = enc.GetBytes(line & vbCrLf)
                               stream.Write(b, 0, b.Length)
                               stream.Flush()
                           End Sub

                send("220 localhost ESMTP stand-in")
                Do
                    Dim line As String = reader.ReadLine()
                    If line Is Nothing Then Exit Do
                    Dim verb As String = line.Split(" "c)(0).ToUpperInvariant()
                    Dim arg As String = If(line.Length > verb.Length, line.Substring(verb.Length + 1), "")

                    Select Case verb
                        Case "EHLO"
                            send("250-localhost")
                            If Not tls Then send("250-STARTTLS")
                            send("250 AUTH LOGIN PLAIN")
                        Case "HELO"
                            send("250 localhost")
                        Case "STARTTLS"
                            send("220 Ready to start TLS")
                            Dim ssl As New SslStream(stream, False)
                            ssl.AuthenticateAsServer(Certificate, False, SslProtocols.Tls Or SslProtocols.Tls11 Or SslProtocols.Tls12, False)
                            stream = ssl
                            reader = New StreamReader(stream, enc)
                            tls = True
                        Case "AUTH"
                            Dim parts As String() = arg.Split(" "c)
                            If parts(0).ToUpperInvariant() = "LOGIN" Then
                                If parts.Length < 2 Then
                                    send("334 VXNlcm5hbWU6")
                                    reader.ReadLine()
                                End If
                                send("334 UGFzc3dvcmQ6")
                                reader.ReadLine()
                            ElseIf parts.Length < 2 Then
                                send("334 ")
                                reader.ReadLine()
                            End If
                            send("235 Authentication successful")
                        ' Each MAIL, RCPT, RSET and NOOP gets 250 without its sender or recipient
                        ' address being checked, so no address is ever refused, where a real
                        ' server can refuse one.
                        Case "MAIL", "RCPT", "RSET", "NOOP"
                            send("250 OK")
                        Case "DATA"
                            ' Every DATA is accepted and saved whatever its size or content, and
                            ' even with no MAIL or RCPT before it, where a real server can refuse
                            ' it.
                            send("354 End data with <CR><LF>.<CR><LF>")
                            Dim message As New StringBuilder()
                            Do
                                Dim dataLine As String = reader.ReadLine()
                                If dataLine Is Nothing OrElse dataLine = "." Then Exit Do
                                If dataLine.StartsWith(".") Then dataLine = dataLine.Substring(1)
                                message.Append(dataLine).Append(vbCrLf)
                            Loop
                            Dim emlPath As String = Path.Combine(MailFolder, DateTime.Now.ToString("yyyyMMdd-HHmmss-fff") & "-" & Interlocked.Increment(MessageCount) & ".eml")
                            System.IO.File.WriteAllText(emlPath, message.ToString(), enc)
                            Console.WriteLine("saved " & emlPath)
                            send("250 OK queued as " & Path.GetFileName(emlPath))
                        Case "QUIT"
                            send("221 Bye")
                            Exit Do
                        Case Else
                            send("502 Command not implemented")
                    End Select
                Loop
            End Using
        Catch ex As Exception
            Console.WriteLine("client error: " & ex.Message)
        End Try
    End Sub
End Module
