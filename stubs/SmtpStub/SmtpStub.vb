' Stand-in for the feedback mail server, run under Mono: a small SMTP server on 127.0.0.1 port 587. It
' offers STARTTLS with a self-signed certificate for localhost, made with openssl and trusted for Mono
' with cert-sync when it starts, announces no AUTH, takes MAIL, RCPT and DATA, and writes each message
' it receives to a .eml file in the folder given as its argument (beside the certificate), which it
' names on start.
Imports System.IO
Imports System.Net
Imports System.Net.Security
Imports System.Net.Sockets
Imports System.Security.Authentication
Imports System.Security.Cryptography.X509Certificates

Module SmtpStub
    Sub Main(args As String())
        Dim Folder = Path.GetFullPath(If(args.Length > 0, args(0), "mail"))
        Directory.CreateDirectory(Folder)
        Dim Certificate = MakeCertificate(Folder)
        Dim Listener As New TcpListener(IPAddress.Loopback, 587)
        Listener.Start()
        Console.WriteLine("Mail stand-in on 127.0.0.1:587, writing messages to " & Folder)
        Do
            Using Client = Listener.AcceptTcpClient()
                Try
                    Serve(Client.GetStream(), Certificate, Folder)
                Catch ex As Exception
                    Console.WriteLine(ex.Message)
                End Try
            End Using
        Loop
    End Sub

    ''' <summary>Makes the certificate in Folder; its subject differs at each start, as cert-sync keeps one a subject.</summary>
    Function MakeCertificate(Folder As String) As X509Certificate2
        Dim Script = "openssl req -x509 -newkey rsa:2048 -nodes -keyout key.pem -out cert.pem -days 2 -subj /CN=localhost/OU=$$ 2>/dev/null" &
            " && openssl pkcs12 -export -legacy -in cert.pem -inkey key.pem -out cert.pfx -passout pass: && cert-sync --quiet --user cert.pem"
        Using Tool = Process.Start(New ProcessStartInfo("bash", "-c """ & Script & """") With {.UseShellExecute = False, .WorkingDirectory = Folder})
            Tool.WaitForExit()
        End Using
        Return New X509Certificate2(Path.Combine(Folder, "cert.pfx"), "")
    End Function

    Sub Serve(Connection As Stream, Certificate As X509Certificate2, Folder As String)
        Dim Secure = False
        Dim Reader As New StreamReader(Connection), Writer As New StreamWriter(Connection) With {.AutoFlush = True, .NewLine = vbCrLf}
        Writer.WriteLine("220 localhost mail stand-in")
        Do
            Dim Line = Reader.ReadLine()
            If Line Is Nothing Then Return
            Select Case Line.Split(" "c)(0).ToUpperInvariant()
                Case "EHLO", "HELO"
                    Writer.WriteLine(If(Secure, "250 localhost", "250-localhost" & vbCrLf & "250 STARTTLS"))
                Case "STARTTLS"
                    Writer.WriteLine("220 Go ahead")
                    Dim Tls As New SslStream(Connection)
                    Tls.AuthenticateAsServer(Certificate, False, SslProtocols.Tls Or SslProtocols.Tls12, False)
                    Reader = New StreamReader(Tls)
                    Writer = New StreamWriter(Tls) With {.AutoFlush = True, .NewLine = vbCrLf}
                    Secure = True
                Case "DATA"
                    Writer.WriteLine("354 End with <CRLF>.<CRLF>")
                    Dim Message As New Text.StringBuilder
                    Line = Reader.ReadLine()
                    Do Until Line = "."
                        Message.AppendLine(If(Line.StartsWith("."), Line.Substring(1), Line))
                        Line = Reader.ReadLine()
                    Loop
                    File.WriteAllText(Path.Combine(Folder, Date.Now.Ticks & ".eml"), Message.ToString())
                    Writer.WriteLine("250 Received")
                Case "QUIT"
                    Writer.WriteLine("221 Bye")
                    Return
                Case Else
                    Writer.WriteLine("250 OK")
            End Select
        Loop
    End Sub
End Module
