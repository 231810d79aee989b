' SMTP stand-in for the mail provider that Hydrau's windows send through (not a real mail server).
' It listens on 127.0.0.1:587, offers STARTTLS with the certificate it is given, accepts any AUTH
' (it stands in for the provider's sign-in) and saves each message in the mail folder: the raw
' message as .eml and, decoded by MimeKit, its envelope, subject and text as UTF-8 .txt.
' Usage: mono SmtpStub.exe certificate.pfx mail-folder
Imports System.Net
Imports System.Net.Security
Imports System.Net.Sockets
Imports System.Security.Authentication
Imports System.Security.Cryptography.X509Certificates
Imports System.Threading

Module SmtpStub
    Private Certificate As X509Certificate2
    Private Folder As String
    Private Count As Integer
    Private ReadOnly Latin1 As Encoding = Encoding.GetEncoding(28591)

    Sub Main(args As String())
        Certificate = New X509Certificate2(args(0), "")
        Folder = args(1)
        Directory.CreateDirectory(Folder)
        Dim listener As New TcpListener(IPAddress.Loopback, 587)
        listener.Start()
        Console.WriteLine("SMTP stand-in on 127.0.0.1:587, mail in " & Folder)
        Do
            Dim client = listener.AcceptTcpClient()
            Dim session As New Thread(Sub() Serve(client)) With {.IsBackground = True}
            session.Start()
        Loop
    End Sub

    Private Sub Serve(client As TcpClient)
        Try
            Using client
                Dim stream As Stream = client.GetStream()
                Dim sender As String = ""
                Dim recipients As New List(Of String)
                Reply(stream, "220 localhost SMTP stand-in")
                Do
                    Dim line = ReadLine(stream)
                    If line Is Nothing Then Exit Do
                    Dim verb = line.Split(" "c)(0).ToUpperInvariant()
                    Select Case verb
                        Case "EHLO", "HELO"
                            Reply(stream, "250-localhost" & vbCrLf & If(TypeOf stream Is SslStream, "", "250-STARTTLS" & vbCrLf) & "250 AUTH LOGIN PLAIN")
                        Case "STARTTLS"
                            Reply(stream, "220 Ready to start TLS")
                            Dim secure As New SslStream(stream)
                            secure.AuthenticateAsServer(Certificate, False, SslProtocols.Tls Or SslProtocols.Tls11 Or SslProtocols.Tls12, False)
                            stream = secure
                        Case "AUTH"
                            Dim words = line.Split(" "c)
                            If words(1).ToUpperInvariant() = "LOGIN" Then
                                Reply(stream, "334 VXNlcm5hbWU6")
                                ReadLine(stream)
                                Reply(stream, "334 UGFzc3dvcmQ6")
                                ReadLine(stream)
                            ElseIf words.Length < 3 Then
                                Reply(stream, "334 ")
                                ReadLine(stream)
                            End If
                            Reply(stream, "235 2.7.0 Authentication successful")
                        Case "MAIL"
                            sender = Address(line)
                            recipients.Clear()
                            Reply(stream, "250 OK")
                        Case "RCPT"
                            recipients.Add(Address(line))
                            Reply(stream, "250 OK")
                        ' DATA gets 354 here even when no MAIL or RCPT came first, and the message
                        ' is saved with whatever sender and recipients are left; RFC 5321 has the
                        ' server refuse DATA out of that order with 503.
                        Case "DATA"
                            Reply(stream, "354 End data with <CR><LF>.<CR><LF>")
                            Dim message As New StringBuilder()
                            Do
                                Dim data = ReadLine(stream)
                                If data Is Nothing OrElse data = "." Then Exit Do
                                If data.StartsWith(".") Then data = data.Substring(1)
                                message.Append(data).Append(vbCrLf)
                            Loop
                            Save(sender, recipients, Latin1.GetBytes(message.ToString()))
                            Reply(stream, "250 OK")
                        ' RSET only gets 250 here and keeps the sender and recipients, where RFC
                        ' 5321 has it drop the whole mail transaction.
                        Case "RSET", "NOOP"
                            Reply(stream, "250 OK")
                        Case "QUIT"
                            Reply(stream, "221 Bye")
                            Exit Do
                        Case Else
                            Reply(stream, "502 Command not implemented")
                    End Select
                Loop
            End Using
        Catch ex As Exception
            Console.WriteLine(ex.Message)
        End Try
    End Sub

    Private Function Address(line As String) As String
        Dim start = line.IndexOf("<"c)
        Return line.Substring(start + 1, line.IndexOf(">"c) - start - 1)
    End Function

    Private Sub Save(sender As String, recipients As List(Of String), raw As Byte())
        Dim name = Path.Combine(Folder, DateTime.Now.ToString("yyyyMMdd-HHmmss-") & Interlocked.Increment(Count).ToString("0000"))
        File.WriteAllBytes(name & ".eml", raw)
        Dim message = MimeKit.MimeMessage.Load(New MemoryStream(raw))
        File.WriteAllText(name & ".txt", "From: " & sender & vbCrLf & "To: " & String.Join(", ", recipients) & vbCrLf _
            & "Subject: " & message.Subject & vbCrLf & vbCrLf & message.TextBody, New UTF8Encoding(False))
        Console.WriteLine("Saved " & name & ".txt")
    End Sub

    Private Sub Reply(stream As Stream, text As String)
        Dim bytes = Latin1.GetBytes(text & vbCrLf)
        stream.Write(bytes, 0, bytes.Length)
        stream.Flush()
    End Sub

    ' Byte by byte, so that nothing past the line is read before STARTTLS hands the stream on.
    Private Function ReadLine(stream As Stream) As String
        Dim line As New List(Of Byte)
        Do
            Dim b = stream.ReadByte()
            If b < 0 Then Return Nothing
            If b = 10 Then Exit Do
            line.Add(CByte(b))
        Loop
        If line.Count > 0 AndAlso line(line.Count - 1) = 13 Then line.RemoveAt(line.Count - 1)
        Return Latin1.GetString(line.ToArray())
    End Function
End Module
