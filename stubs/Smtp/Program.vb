' Stand-in for the company's outside SMTP server (Company.EmailHost, port 587 or 25, STARTTLS):
' a local SMTP server on the served SmtpServer package that keeps each message it receives as an .eml file.
Imports System.Buffers
Imports System.IO
Imports System.Net
Imports System.Security.Authentication
Imports System.Security.Cryptography.X509Certificates
Imports System.Threading
Imports SmtpServer
Imports SmtpServer.Authentication
Imports SmtpServer.ComponentModel
Imports SmtpServer.Mail
Imports SmtpServer.Protocol
Imports SmtpServer.Storage

Module Program
    ' Mono's SmtpClient asks for TLS 1.0 after STARTTLS, so the server offers every version; the start script
    ' runs it with an OpenSSL setting (OPENSSL_CONF) that allows TLS 1.0.
#Disable Warning SYSLIB0039
    ReadOnly TlsVersions As SslProtocols = SslProtocols.Tls Or SslProtocols.Tls11 Or SslProtocols.Tls12 Or SslProtocols.Tls13
#Enable Warning SYSLIB0039
    ''' <summary>
    ''' Smtp MAILDIR CERT.pem KEY.pem PORTS [USER PASSWORD]. PORTS is a comma list (e.g. 587,25) on 127.0.0.1.
    ''' Each connection may switch to TLS with STARTTLS; sign-in is offered only after it. Without USER any
    ''' sign-in is taken, with it only that user and password.
    ''' </summary>
    Function Main(args As String()) As Integer
        If args.Length < 4 Then
            Console.Error.WriteLine("usage: Smtp MAILDIR CERT.pem KEY.pem PORTS [USER PASSWORD]")
            Return 2
        End If
        Dim mailDir = Path.GetFullPath(args(0))
        Directory.CreateDirectory(mailDir)
        Dim cert = X509Certificate2.CreateFromPemFile(args(1), args(2))
        Dim user = If(args.Length > 4, args(4), Nothing)
        Dim password = If(args.Length > 5, args(5), "")
        Dim builder = New SmtpServerOptionsBuilder().ServerName("localhost")
        For Each p In args(3).Split(","c)
            Dim port = CInt(p)
            builder.Endpoint(Sub(b) b.Endpoint(New IPEndPoint(IPAddress.Loopback, port)).Certificate(cert).SupportedSslProtocols(TlsVersions).AllowUnsecureAuthentication(False).AuthenticationRequired(user IsNot Nothing))
        Next
        Dim services As New ServiceProvider()
        services.Add(New MailFolder(mailDir))
        services.Add(New Login(user, password))
        Dim server As New SmtpServer.SmtpServer(builder.Build(), services)
        Console.WriteLine("SMTP stand-in on 127.0.0.1:" & args(3) & ", mail kept in " & mailDir)
        server.StartAsync(CancellationToken.None).GetAwaiter().GetResult()
        Return 0
    End Function
End Module

''' <summary>Keeps each message as MAILDIR\yyyyMMdd-HHmmss-fff-N.eml and adds a line to MAILDIR\index.log.</summary>
Public Class MailFolder
    Inherits MessageStore
    Private ReadOnly _dir As String
    Private _count As Integer

    Public Sub New(dir As String)
        _dir = dir
    End Sub

    Public Overrides Function SaveAsync(context As ISessionContext, transaction As IMessageTransaction, buffer As ReadOnlySequence(Of Byte), cancellationToken As CancellationToken) As Task(Of SmtpResponse)
        Dim name = Date.Now.ToString("yyyyMMdd-HHmmss-fff") & "-" & Interlocked.Increment(_count) & ".eml"
        File.WriteAllBytes(Path.Combine(_dir, name), buffer.ToArray())
        Dim rcpt = String.Join(",", transaction.To.Select(Function(m) m.AsAddress()))
        SyncLock Me
            File.AppendAllText(Path.Combine(_dir, "index.log"), name & vbTab & context.Authentication.User & vbTab & transaction.From.AsAddress() & vbTab & rcpt & Environment.NewLine)
        End SyncLock
        Console.WriteLine("kept " & name & " from " & transaction.From.AsAddress() & " to " & rcpt)
        Return Task.FromResult(SmtpResponse.Ok)
    End Function
End Class

''' <summary>Takes any sign-in when no user was given on the command line, else only that user and password.</summary>
Public Class Login
    Inherits UserAuthenticator
    Private ReadOnly _user As String
    Private ReadOnly _password As String

    Public Sub New(user As String, password As String)
        _user = user
        _password = password
    End Sub

    Public Overrides Function AuthenticateAsync(context As ISessionContext, user As String, password As String, token As CancellationToken) As Task(Of Boolean)
        Dim ok = If(_user Is Nothing, user <> "", user = _user AndAlso password = _password)
        Console.WriteLine("sign-in " & user & If(ok, " taken", " refused"))
        Return Task.FromResult(ok)
    End Function
End Class
