' STAND-IN: the mail server (smtp.gmail.com, port 587) that ActivationForm's Order button sends the
' activation code request to. It can't be reached from here, so this small SMTP server takes its
' place on this machine: it listens on 127.0.0.1 port 587, upgrades the connection with STARTTLS,
' accepts any login (AUTH LOGIN or PLAIN) and writes every message it receives as a .eml file.
' Usage: mono SmtpStandIn.exe <certificate.pfx> <mail folder> [pfx password]
Module SmtpStandIn

    Private certificate As X509Certificate2
    Private mailFolder As String
    Private messageCount As Integer

    Sub Main(ByVal args() As String)
        If args.Length < 2 Then
            Console.Error.WriteLine("Usage: SmtpStandIn.exe <certificate.pfx> <mail folder> [pfx password]")
            Environment.Exit(2)
        End If
        certificate = New X509Certificate2(args(0), If(args.Length > 2, args(2), ""))
        mailFolder = Path.GetFullPath(args(1))
        Directory.CreateDirectory(mailFolder)

        Dim listener As New TcpListener(IPAddress.Loopback, 587)
        listener.Start()
        Console.WriteLine("Listening on 127.0.0.1:587, messages go to " & mailFolder)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim session As New Threading.Thread(Sub() Serve(client))
            session.IsBackground = True
            session.Start()
        Loop
    End Sub

    ' Latin-1 maps every byte to one character and back, so the message is saved byte for byte.
    Private ReadOnly Latin1 As Text.Encoding = Text.Encoding.GetEncoding(28591)

    Private Sub Serve(ByVal client As TcpClient)
        Dim stream As Stream = client.GetStream()
        Dim reader As New StreamReader(stream, Latin1)
        Dim writer As New StreamWriter(stream, Latin1) With {.NewLine = vbCrLf, .AutoFlush = True}
        Dim secure As Boolean = False
        Dim loggedIn As Boolean = False
        Dim sender As String = Nothing
        Dim recipients As New List(Of String)
        Try
            writer.WriteLine("220 localhost ESMTP SmtpStandIn ready")
            Do
                Dim line As String = reader.ReadLine()
                If line Is Nothing Then Exit Do
                Dim verb As String = line.Split(" "c)(0).ToUpperInvariant()
                Dim argument As String = line.Substring(verb.Length).Trim()
                Console.WriteLine("C: " & If(verb = "AUTH", "AUTH " & argument.Split(" "c)(0), line))

                Select Case verb
                    Case "EHLO"
                        writer.WriteLine("250-localhost greets " & argument)
                        writer.WriteLine(If(secure, "250 AUTH LOGIN PLAIN", "250 STARTTLS"))
                    Case "HELO"
                        writer.WriteLine("250 localhost")
                    Case "STARTTLS"
                        writer.WriteLine("220 2.0.0 Ready to start TLS")
                        Dim ssl As New SslStream(stream, False)
                        ssl.AuthenticateAsServer(certificate, False, SslProtocols.Tls Or SslProtocols.Tls11 Or SslProtocols.Tls12, False)
                        Console.WriteLine("TLS: " & ssl.SslProtocol.ToString())
                        stream = ssl
                        reader = New StreamReader(stream, Latin1)
                        writer = New StreamWriter(stream, Latin1) With {.NewLine = vbCrLf, .AutoFlush = True}
                        ' RFC 3207: after the upgrade the session starts again from the greeting.
                        secure = True
                        loggedIn = False
                        sender = Nothing
                        recipients.Clear()
                    Case "AUTH"
                        If Not secure Then
                            writer.WriteLine("530 5.7.0 Must issue a STARTTLS command first")
                        ElseIf Login(argument, reader, writer) Then
                            loggedIn = True
                            writer.WriteLine("235 2.7.0 Authentication successful")
                        Else
                            writer.WriteLine("504 5.5.4 Unrecognized authentication type")
                        End If
                    Case "MAIL"
                        If Not loggedIn Then
                            writer.WriteLine("530 5.7.0 Authentication required")
                        Else
                            sender = argument
                            recipients.Clear()
                            writer.WriteLine("250 2.1.0 OK")
                        End If
                    Case "RCPT"
                        If sender Is Nothing Then
                            writer.WriteLine("503 5.5.1 MAIL first")
                        Else
                            recipients.Add(argument)
                            writer.WriteLine("250 2.1.5 OK")
                        End If
                    Case "DATA"
                        If recipients.Count = 0 Then
                            writer.WriteLine("503 5.5.1 RCPT first")
                        Else
                            writer.WriteLine("354 End data with <CR><LF>.<CR><LF>")
                            Dim file As String = SaveMessage(reader)
                            Console.WriteLine("Saved " & file)
                            sender = Nothing
                            recipients.Clear()
                            writer.WriteLine("250 2.0.0 OK " & Path.GetFileName(file))
                        End If
                    Case "QUIT"
                        writer.WriteLine("221 2.0.0 Bye")
                        Exit Do
                    Case Else
                        writer.WriteLine("502 5.5.2 Command not implemented")
                End Select
            Loop
        Catch ex As Exception
            Console.WriteLine("Session ended: " & ex.Message)
        Finally
            client.Close()
        End Try
    End Sub

    ' AUTH PLAIN sends authzid NUL user NUL password in base64, in the command or after a 334;
    ' AUTH LOGIN asks for the user name and the password in turn. Any login is accepted.
    Private Function Login(ByVal argument As String, ByVal reader As StreamReader, ByVal writer As StreamWriter) As Boolean
        Dim parts() As String = argument.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
        If parts.Length = 0 Then Return False
        Dim user As String
        Select Case parts(0).ToUpperInvariant()
            Case "PLAIN"
                Dim response As String = If(parts.Length > 1, parts(1), Ask("", reader, writer))
                user = Text.Encoding.UTF8.GetString(Convert.FromBase64String(response)).Split(ChrW(0))(1)
            Case "LOGIN"
                user = Text.Encoding.UTF8.GetString(Convert.FromBase64String(If(parts.Length > 1, parts(1), Ask("Username:", reader, writer))))
                Ask("Password:", reader, writer)
            Case Else
                Return False
        End Select
        Console.WriteLine("Logged in as " & user)
        Return True
    End Function

    Private Function Ask(ByVal prompt As String, ByVal reader As StreamReader, ByVal writer As StreamWriter) As String
        writer.WriteLine("334 " & Convert.ToBase64String(Text.Encoding.ASCII.GetBytes(prompt)))
        Return reader.ReadLine()
    End Function

    ' Reads the message up to the line holding a single dot, removes the dot the client doubled at
    ' the start of a line (RFC 5321 4.5.2) and writes it to a new .eml file in the mail folder.
    Private Function SaveMessage(ByVal reader As StreamReader) As String
        Dim message As New Text.StringBuilder()
        Do
            Dim line As String = reader.ReadLine()
            If line Is Nothing Then Throw New EndOfStreamException("connection closed inside DATA")
            If line = "." Then Exit Do
            If line.StartsWith(".") Then line = line.Substring(1)
            message.Append(line).Append(vbCrLf)
        Loop
        Dim number As Integer = Threading.Interlocked.Increment(messageCount)
        Dim file As String = Path.Combine(mailFolder, Date.Now.ToString("yyyyMMdd-HHmmss-fff") & "-" & number & ".eml")
        IO.File.WriteAllText(file, message.ToString(), Latin1)
        Return file
    End Function

End Module
