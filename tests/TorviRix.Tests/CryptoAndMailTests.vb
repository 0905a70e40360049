Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Security.Cryptography
Imports System.Text
Imports System.Threading.Tasks

''' <summary>Encryption round trips, and mail sent to an SMTP listener on loopback.</summary>
Public Class CryptoAndMailTests
    Inherits TestBase

    ''' <summary>
    ''' Each case runs through both key sizes, and the salt string is what decrypts it. The empty
    ''' string and the Japanese text check that any UTF-8 length survives padding and the Base64
    ''' transport.
    ''' </summary>
    <Theory>
    <InlineData("hello world")>
    <InlineData("0123456789abcdef")>
    <InlineData("")>
    <InlineData("予約番号 R1")>
    Public Sub AesCbcDecryptsWhatItEncrypted(data As String)
        Dim aes As New EncryptUtil

        Assert.Equal(data, aes.aescbc128_decrypt(aes.aescbc128_encrypt(data, "salt"), "salt"))
        Assert.Equal(data, aes.aescbc256_decrypt(aes.aescbc256_encrypt(data, "salt"), "salt"))
    End Sub

    ''' <summary>
    ''' The two encryptions of the same text must differ, so each call must draw its own random IV
    ''' rather than reuse a fixed one.
    ''' </summary>
    <Fact>
    Public Sub AesCbcStartsEachMessageWithAFreshIvAndHashesWithSha256()
        Dim aes As New EncryptUtil
        Dim first = aes.aescbc256_encrypt("same", "salt")
        Dim second = aes.aescbc256_encrypt("same", "salt")

        Assert.NotEqual(first, second)
        ' "same" is 4 bytes and pads to one 16-byte block; with a 16-byte IV in front, the test
        ' expects exactly 32 decoded bytes.
        Assert.Equal(32, Convert.FromBase64String(first).Length)
        ' The expected value is the SHA-256 digest of "abc" as lowercase hex, so sha256_hash must
        ' hex-encode in lowercase with no separators.
        Assert.Equal("ba7816bf8f01cfea414140de5dae2223b00361a396177a9cb410ff61f20015ad", aes.sha256_hash("abc"))
    End Sub

    <Fact>
    Public Sub SecureUtilRoundTripsTextUnderItsPassword()
        Dim secure As New SecureUtil
        Dim cipher = secure.EncryptString("予約番号 R1", "pw")

        Assert.Equal("予約番号 R1", secure.DecryptString(cipher, "pw"))
        ' Unlike the AES-CBC pair above, SecureUtil is deterministic: the same text and password
        ' give the same cipher text.
        Assert.Equal(cipher, secure.EncryptString("予約番号 R1", "pw"))
        Assert.Equal("", secure.EncryptString("", "pw"))
        Assert.Equal("", secure.DecryptString("", "pw"))
        ' A wrong password must fail with CryptographicException instead of returning garbage
        ' text.
        Assert.Throws(Of CryptographicException)(Function() secure.DecryptString(cipher, "other"))
    End Sub

    ''' <summary>
    ''' Takes one SMTP session on a loopback port, answers every command with success and keeps the
    ''' commands and message lines it read.
    ''' </summary>
    Private Class SmtpListener
        ''' <summary>
        ''' Port 0 lets the OS pick a free loopback port, so parallel tests never collide; the real
        ''' number is read back only after Start.
        ''' </summary>
        Private ReadOnly listener As New TcpListener(IPAddress.Loopback, 0)
        Private ReadOnly session As Task(Of String)
        Public ReadOnly Port As Integer

        Public Sub New()
            listener.Start()
            Port = CType(listener.LocalEndpoint, IPEndPoint).Port
            ' The session runs on a pool thread so that the constructor returns before the mailer
            ' connects; otherwise the accept would block the test.
            session = Task.Run(AddressOf Serve)
        End Sub

        Private Function Serve() As String
            Dim log As New StringBuilder
            Using client = listener.AcceptTcpClient(), stream = client.GetStream()
                ' The five-second read timeout ends a stalled client with an IOException, which
                ' the catch below swallows, so the log read so far is still returned.
                stream.ReadTimeout = 5000
                Dim reader As New StreamReader(stream, Encoding.ASCII)
                Dim writer As New StreamWriter(stream, Encoding.ASCII) With {.AutoFlush = True, .NewLine = vbCrLf}
                writer.WriteLine("220 localhost")
                Try
                    Dim line = reader.ReadLine()
                    Do Until line Is Nothing OrElse line.StartsWith("QUIT")
                        log.AppendLine(line)
                        ' After DATA, every message line up to the lone "." terminator is logged,
                        ' including headers and the encoded body, before the single 250 reply.
                        If line = "DATA" Then
                            writer.WriteLine("354 go on")
                            Do
                                line = reader.ReadLine()
                                log.AppendLine(line)
                            Loop Until line Is Nothing OrElse line = "."
                        End If
                        writer.WriteLine("250 ok")
                        line = reader.ReadLine()
                    Loop
                    writer.WriteLine("221 bye")
                Catch ex As IOException
                End Try
            End Using
            Return log.ToString
        End Function

        Public Function Received() As String
            ' Stop runs before the assertion so the port is released even when no session arrived
            ' in 20 s.
            Dim done = session.Wait(20000)
            listener.Stop()
            Assert.True(done, "no SMTP session within 20 s")
            Return session.Result
        End Function
    End Class

    Private Shared Function Mailer(port As Integer) As MailUtil
        ' SmtpPort takes text, hence CStr; the 10 s timeout stays below the listener's 20 s wait.
        Dim mail As New MailUtil With {.SmtpServer = "127.0.0.1", .SmtpPort = CStr(port), .SmtpTimeout = 10000}
        mail.AddTo("Taro", "to@example.com")
        Return mail
    End Function

    Private Shared Function Jis(text As String) As String
        ' ISO-2022-JP bytes are all 7-bit, so decoding them as ASCII gives exactly the text the
        ' listener logged from the wire.
        Return Encoding.ASCII.GetString(Encoding.GetEncoding("iso-2022-jp").GetBytes(text))
    End Function

    <Fact>
    Public Sub MailGoesOnceToEachRecipientWithAJisBody()
        Dim server As New SmtpListener
        Dim mail = Mailer(server.Port)
        mail.AddTo("Again", "to@example.com")
        mail.AddCc("Cc", "cc@example.com")
        mail.AddBcc("Bcc", "bcc@example.com")

        mail.Send("Booking R1", "ご予約ありがとうございます", "from@example.com", "Desk")
        Dim session = server.Received()

        Assert.Contains("MAIL FROM:<from@example.com>", session)
        ' Splitting on the command and skipping the first piece leaves one piece per occurrence,
        ' so Single means exactly one RCPT for that address.
        Assert.Single(Split(session, "RCPT TO:<to@example.com>").Skip(1))
        Assert.Contains("RCPT TO:<cc@example.com>", session)
        Assert.Contains("RCPT TO:<bcc@example.com>", session)
        Assert.Contains("Subject: Booking R1", session)
        Assert.Contains("charset=iso-2022-jp", session)
        Assert.Contains(Jis("ご予約ありがとうございます"), session)
    End Sub

    <Fact>
    Public Sub SendReturnErrorEncodesJapaneseHeadersAndReturnsNothingOnSuccess()
        Dim server As New SmtpListener

        Dim errorText = Mailer(server.Port).SendReturnError("ご予約", "body", "from@example.com", "窓口")
        Dim session = server.Received()

        Assert.Equal("", errorText)
        ' Non-ASCII subject and sender name must be B-encoded words over ISO-2022-JP bytes, built
        ' here the same way for comparison.
        Assert.Contains("Subject: =?iso-2022-jp?B?" & Convert.ToBase64String(Encoding.GetEncoding("iso-2022-jp").GetBytes("ご予約")) & "?=", session)
        Assert.Contains("=?iso-2022-jp?B?" & Convert.ToBase64String(Encoding.GetEncoding("iso-2022-jp").GetBytes("窓口")) & "?=", session)
    End Sub

    <Fact>
    Public Sub SendReturnErrorReportsABadSenderAndAServerThatIsNotThere()
        ' Binding port 0 and stopping at once gives a port number that is most likely refusing
        ' connections.
        Dim closed As New TcpListener(IPAddress.Loopback, 0)
        closed.Start()
        Dim port = CType(closed.LocalEndpoint, IPEndPoint).Port
        closed.Stop()

        ' An unparsable sender is reported with this fixed prefix even though no server is
        ' listening.
        Assert.StartsWith("送信元にエラーがあります：", Mailer(port).SendReturnError("s", "b", "not an address", "x"))
        ' A refused connection must also come back as non-empty error text, not as an exception.
        Assert.NotEqual("", Mailer(port).SendReturnError("s", "b", "from@example.com", "x"))
    End Sub

End Class
