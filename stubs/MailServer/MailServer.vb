' Stand-in for the mail provider's SMTP server: STARTTLS, any AUTH accepted, each message kept as an .eml file.
' Arguments (or environment): port (MAIL_PORT, 587), certificate folder with cert.pem + key.pem (MAIL_CERT, /etc/egrh-mail), mail folder (MAIL_DIR, /var/lib/egrh-mail).
Module MailServer
    Private Folder As String

    Function Setting(args As String(), i As Integer, name As String, def As String) As String
        If args.Length > i Then Return args(i)
        Return If(Environment.GetEnvironmentVariable(name), def)
    End Function

    Sub Main(args As String())
        Dim port = CInt(Setting(args, 0, "MAIL_PORT", "587"))
        Dim certDir = Setting(args, 1, "MAIL_CERT", "/etc/egrh-mail")
        Folder = Setting(args, 2, "MAIL_DIR", "/var/lib/egrh-mail")
        Directory.CreateDirectory(Folder)
        Dim cert = X509Certificate2.CreateFromPemFile(Path.Combine(certDir, "cert.pem"), Path.Combine(certDir, "key.pem"))
        Dim options = New SmtpServer.SmtpServerOptionsBuilder().ServerName("localhost").
            Endpoint(Sub(b) b.Endpoint(New IPEndPoint(IPAddress.Loopback, port)).Certificate(cert).
                SupportedSslProtocols(Security.Authentication.SslProtocols.None).AuthenticationRequired(True)).Build()
        Dim services As New SmtpServer.ComponentModel.ServiceProvider()
        services.Add(New SmtpServer.Authentication.DelegatingUserAuthenticator(Sub(user As String, pass As String) Console.WriteLine($"AUTH {user}")))
        services.Add(New Store())
        Console.WriteLine($"SMTP on 127.0.0.1:{port}, mail in {Folder}")
        Call New SmtpServer.SmtpServer(options, services).StartAsync(CancellationToken.None).Wait()
    End Sub

    Class Store
        Inherits SmtpServer.Storage.MessageStore
        Public Overrides Async Function SaveAsync(context As SmtpServer.ISessionContext, transaction As SmtpServer.IMessageTransaction,
                buffer As ReadOnlySequence(Of Byte), token As CancellationToken) As Task(Of SmtpServer.Protocol.SmtpResponse)
            Dim name = Path.Combine(Folder, $"{DateTime.Now:yyyyMMdd-HHmmss-fff}-{Guid.NewGuid():N}.eml")
            Await File.WriteAllBytesAsync(name, buffer.ToArray(), token)
            Console.WriteLine($"{name}: from {transaction.From.AsAddress()} to {String.Join(", ", transaction.To.Select(Function(t) t.AsAddress()))}")
            Return SmtpServer.Protocol.SmtpResponse.Ok
        End Function
    End Class
End Module
