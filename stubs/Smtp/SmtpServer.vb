' SMTP server stand-in for the mail hosts the code names (port 587): it speaks plain SMTP, offers
' AUTH PLAIN and LOGIN (any user and password is accepted) and STARTTLS with the certificate given,
' and keeps every message received as a file in the folder given.
' Usage: mono SmtpServer.exe <mail folder> [port] [certificate.pfx]
Imports System.IO
Imports System.Net
Imports System.Net.Security
Imports System.Net.Sockets
Imports System.Security.Cryptography.X509Certificates
Imports System.Text
Imports System.Threading

Module SmtpServer

    Private vrFolder As String
    Private vrCertificate As X509Certificate2
    Private vrCount As Integer

    Sub Main(ByVal args As String())
        If args.Length < 1 Then
            Console.Error.WriteLine("Usage: SmtpServer.exe <mail folder> [port] [certificate.pfx]")
            Environment.Exit(2)
        End If
        vrFolder = args(0)
        Directory.CreateDirectory(vrFolder)
        Dim port As Integer = If(args.Length > 1, CInt(args(1)), 587)
        If args.Length > 2 Then vrCertificate = New X509Certificate2(args(2), "")
        ' Only the loopback address is bound, so unlike the real mail hosts this one takes
        ' connections from this machine alone.
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SMTP stand-in listening on 127.0.0.1:" & port & ", mail to " & vrFolder)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim t As New Thread(Sub() Serve(client))
            t.IsBackground = True
            t.Start()
        Loop
    End Sub

    Private Sub Serve(ByVal client As TcpClient)
        Try
            Using client
                Dim stream As Stream = client.GetStream()
                Dim reader As New StreamReader(stream, Encoding.ASCII)
                Dim writer As New StreamWriter(stream, New ASCIIEncoding()) With {.NewLine = vbCrLf, .AutoFlush = True}
                Dim secure As Boolean = False
                Dim mailFrom As String = Nothing
                Dim rcptTo As New List(Of String)()
                writer.WriteLine("220 localhost ESMTP stand-in ready")
                Do
                    Dim line As String = reader.ReadLine()
                    If line Is Nothing Then Exit Do
                    Dim verb As String = line.Split(" "c)(0).ToUpperInvariant()
                    Dim arg As String = If(line.Length > verb.Length, line.Substring(verb.Length + 1), "")
                    Select Case verb
                        Case "EHLO"
                            writer.WriteLine("250-localhost greets " & arg)
                            If vrCertificate IsNot Nothing AndAlso Not secure Then writer.WriteLine("250-STARTTLS")
                            writer.WriteLine("250-AUTH PLAIN LOGIN")
                            writer.WriteLine("250-8BITMIME")
                            writer.WriteLine("250 OK")
                        Case "HELO"
                            writer.WriteLine("250 localhost")
                        Case "STARTTLS"
                            If vrCertificate Is Nothing OrElse secure Then
                                writer.WriteLine("454 TLS not available")
                            Else
                                writer.WriteLine("220 Ready to start TLS")
                                Dim ssl As New SslStream(client.GetStream(), False)
                                ssl.AuthenticateAsServer(vrCertificate, False, System.Security.Authentication.SslProtocols.Tls12 Or System.Security.Authentication.SslProtocols.Tls11 Or System.Security.Authentication.SslProtocols.Tls, False)
                                stream = ssl
                                reader = New StreamReader(stream, Encoding.ASCII)
                                writer = New StreamWriter(stream, New ASCIIEncoding()) With {.NewLine = vbCrLf, .AutoFlush = True}
                                secure = True
                                Console.WriteLine("TLS started")
                                mailFrom = Nothing
                                rcptTo.Clear()
                            End If
                        ' The credential lines are read and thrown away and every exchange ends in
                        ' 235, where a real host checks them and can answer 535 to a bad user or
                        ' password.
                        Case "AUTH"
                            Dim parts As String() = arg.Split(" "c)
                            Select Case parts(0).ToUpperInvariant()
                                Case "PLAIN"
                                    If parts.Length < 2 Then
                                        writer.WriteLine("334 ")
                                        reader.ReadLine()
                                    End If
                                    writer.WriteLine("235 Authentication successful")
                                Case "LOGIN"
                                    If parts.Length < 2 Then
                                        writer.WriteLine("334 VXNlcm5hbWU6")
                                        reader.ReadLine()
                                    End If
                                    writer.WriteLine("334 UGFzc3dvcmQ6")
                                    reader.ReadLine()
                                    writer.WriteLine("235 Authentication successful")
                                Case Else
                                    writer.WriteLine("504 Unrecognized authentication type")
                            End Select
                        Case "MAIL"
                            ' The reverse path is kept exactly as written, with its angle brackets
                            ' and any trailing parameters, and its syntax is not checked, where a
                            ' real host answers 501 to a malformed address.
                            mailFrom = arg.Substring(arg.IndexOf(":"c) + 1).Trim()
                            rcptTo.Clear()
                            writer.WriteLine("250 OK")
                        Case "RCPT"
                            If mailFrom Is Nothing Then
                                writer.WriteLine("503 Need MAIL first")
                            Else
                                ' Every recipient is accepted without checking its mailbox or
                                ' domain, so mail that a real host would refuse still ends up in
                                ' the folder.
                                rcptTo.Add(arg.Substring(arg.IndexOf(":"c) + 1).Trim())
                                writer.WriteLine("250 OK")
                            End If
                        Case "DATA"
                            If rcptTo.Count = 0 Then
                                writer.WriteLine("503 Need RCPT first")
                            Else
                                writer.WriteLine("354 End data with <CR><LF>.<CR><LF>")
                                Dim message As New StringBuilder()
                                message.Append("X-Envelope-From: ").Append(mailFrom).Append(vbCrLf)
                                message.Append("X-Envelope-To: ").Append(String.Join(", ", rcptTo)).Append(vbCrLf)
                                Do
                                    Dim dataLine As String = reader.ReadLine()
                                    If dataLine Is Nothing OrElse dataLine = "." Then Exit Do
                                    If dataLine.StartsWith(".") Then dataLine = dataLine.Substring(1)
                                    message.Append(dataLine).Append(vbCrLf)
                                Loop
                                Dim name As String = DateTime.Now.ToString("yyyyMMdd-HHmmss-fff") & "-" & Interlocked.Increment(vrCount) & ".eml"
                                File.WriteAllText(Path.Combine(vrFolder, name), message.ToString(), Encoding.ASCII)
                                Console.WriteLine("Received " & name & " from " & mailFrom & " to " & String.Join(", ", rcptTo))
                                mailFrom = Nothing
                                rcptTo.Clear()
                                writer.WriteLine("250 OK: queued as " & name)
                            End If
                        Case "RSET"
                            mailFrom = Nothing
                            rcptTo.Clear()
                            writer.WriteLine("250 OK")
                        Case "NOOP"
                            writer.WriteLine("250 OK")
                        Case "QUIT"
                            writer.WriteLine("221 Bye")
                            Exit Do
                        Case Else
                            writer.WriteLine("502 Command not implemented")
                    End Select
                Loop
            End Using
        Catch ex As Exception
            Console.WriteLine("Connection ended: " & ex.Message)
        End Try
    End Sub

End Module
