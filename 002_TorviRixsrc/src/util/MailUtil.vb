' Sends plain-text Japanese mail over SMTP with System.Net.Mail, encoding the body and non-ASCII
' header text as ISO-2022-JP. A caller sets server, port, timeout, optional credentials and sender
' on an instance, adds recipients with AddTo, AddCc and AddBcc, then calls Send, which throws on
' failure, or SendReturnError, which returns the error text instead. Recipients live in three
' Hashtables keyed by address and are never cleared, so a reused instance mails everyone added
' before. Each send builds and disposes its own MailMessage and SmtpClient, and display names pass
' through convertHeaderStr first.
Imports System.Net
Imports System.Net.Mail
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Net.Mime

Namespace util
    ''' <summary>
    ''' メール送信ユーティリティクラス
    ''' </summary>
    ''' <remarks></remarks>
    Public Class MailUtil
        ''' <summary>
        ''' Charset used both for the 7-bit body view and for the B-encoded words that
        ''' convertHeaderStr puts in headers.
        ''' </summary>
        Private Const ENCODE_TYPE As String = "iso-2022-jp"
        Private _smtpServer As String = "localhost"
        ''' <summary>
        ''' Kept as text but assigned to the Integer SmtpClient.Port, so it must hold digits; a
        ''' non-numeric value throws when a send builds its client.
        ''' </summary>
        Private _smtpPort As String = "25"
        Private _smtpUsername As String = ""
        Private _smtpPassword As String = ""
        ''' <summary>
        ''' Milliseconds, as SmtpClient.Timeout expects: 100000 is 100 seconds.
        ''' </summary>
        Private _smtpTimeout As Integer = 100000

        ''' <summary>
        ''' When non-empty, both send methods put it in the Sender header, with the address itself
        ''' as display name.
        ''' </summary>
        Private _senderAddress As String = ""

        '送信先宛先リスト
        Private _tblTo As New Hashtable()
        ''' <summary>
        ''' Each recipient table is keyed by address with the display name as value. Hashtable
        ''' enumeration order is not insertion order, so header order need not match the order of
        ''' the Add calls.
        ''' </summary>
        Private _tblCc As New Hashtable()
        Private _tblBcc As New Hashtable()

        Public Property SmtpServer() As String
            Get
                Return _smtpServer
            End Get
            Set(ByVal value As String)
                _smtpServer = value
            End Set
        End Property

        Public Property SmtpPort() As String
            Get
                Return _smtpPort
            End Get
            Set(ByVal value As String)
                _smtpPort = value
            End Set
        End Property

        Public Property SmtpTimeout() As Integer
            Get
                Return _smtpTimeout
            End Get
            Set(ByVal value As Integer)
                _smtpTimeout = value
            End Set
        End Property

        Public Property SenderAddress() As String
            Get
                Return _senderAddress
            End Get
            Set(ByVal value As String)
                _senderAddress = value
            End Set
        End Property

        Public Property SmtpUsername() As String
            Get
                Return _smtpUsername
            End Get
            Set(ByVal value As String)
                _smtpUsername = value
            End Set
        End Property

        Public Property SmtpPassword() As String
            Get
                Return _smtpPassword
            End Get
            Set(ByVal value As String)
                _smtpPassword = value
            End Set
        End Property


        ''' <summary>
        ''' メール送信先を指定
        ''' </summary>
        ''' <param name="name">送信先名称</param>
        ''' <param name="mailAddress">送信先メールアドレス</param>
        Public Sub AddTo(ByVal name As String, ByVal mailAddress As String)
            ' The indexer returns Nothing for an absent key, so a new address is added. An address
            ' already stored with a non-null name is skipped and keeps its first name.
            If IsNothing(_tblTo(mailAddress)) Then
                _tblTo.Add(mailAddress, name)
            End If
        End Sub

        ''' <summary>
        ''' メール送信先を指定
        ''' </summary>
        ''' <param name="name">送信先名称</param>
        ''' <param name="mailAddress">送信先メールアドレス</param>
        Public Sub AddCc(ByVal name As String, ByVal mailAddress As String)
            If IsNothing(_tblCc(mailAddress)) Then
                _tblCc.Add(mailAddress, name)
            End If
        End Sub

        ''' <summary>
        ''' メール送信先を指定
        ''' </summary>
        ''' <param name="name">送信先名称</param>
        ''' <param name="mailAddress">送信先メールアドレス</param>
        Public Sub AddBcc(ByVal name As String, ByVal mailAddress As String)
            If IsNothing(_tblBcc(mailAddress)) Then
                _tblBcc.Add(mailAddress, name)
            End If
        End Sub

        ''' <summary>
        ''' メール送信
        ''' </summary>
        ''' <param name="smtpServer">SMTPサーバー</param>
        ''' <param name="subject">メール件名</param>
        ''' <param name="body">メール本文</param>
        ''' <param name="from">送信元メールアドレス</param>
        ''' <param name="fromName">送信元名称</param>
        Public Sub Send(ByVal smtpServer As String, ByVal subject As String, ByVal body As String, ByVal from As String, ByVal fromName As String)
            ' Overwrites the server for this instance, so later calls to the four-argument Send
            ' also use it.
            _smtpServer = smtpServer
            Send(subject, body, from, fromName)
        End Sub

        ''' <summary>
        ''' メール送信
        ''' </summary>
        ''' <param name="subject">メール件名</param>
        ''' <param name="body">メール本文</param>
        ''' <param name="from">送信元メールアドレス</param>
        ''' <param name="fromName">送信元名称</param>
        Public Sub Send(ByVal subject As String, ByVal body As String, ByVal from As String, ByVal fromName As String)
            'メールオブジェクト生成
            Dim mailMsg As New MailMessage()
            Dim smtpClient As New SmtpClient(_smtpServer)
            smtpClient.Port = _smtpPort
            smtpClient.Timeout = _smtpTimeout

            '基本項目設定
            mailMsg.BodyEncoding = Encoding.GetEncoding(ENCODE_TYPE)
            mailMsg.IsBodyHtml = False
            mailMsg.Priority = MailPriority.Normal

            '送信元
            mailMsg.From = New MailAddress(from, convertHeaderStr(fromName))

            If Not String.IsNullOrEmpty(_senderAddress) Then
                mailMsg.Sender = New MailAddress(_senderAddress, _senderAddress)
            End If

            ' Credentials are attached only when both user name and password are non-empty;
            ' otherwise the client connects without them, and SSL stays off either way.
            If Not String.IsNullOrEmpty(SmtpUsername) And Not String.IsNullOrEmpty(SmtpPassword) Then
                smtpClient.Credentials = New NetworkCredential(SmtpUsername, SmtpPassword)
                smtpClient.EnableSsl = False
            End If

            '送信先
            Dim hashEnum As IDictionaryEnumerator
            ' Each display name goes through convertHeaderStr, which throws on Nothing, so every
            ' recipient needs a name; an invalid address throws FormatException out of Send.
            hashEnum = _tblTo.GetEnumerator
            While hashEnum.MoveNext
                Dim entry As DictionaryEntry = hashEnum.Current
                mailMsg.To.Add(New MailAddress(entry.Key, convertHeaderStr(entry.Value)))
            End While
            hashEnum = _tblCc.GetEnumerator
            While hashEnum.MoveNext
                Dim entry As DictionaryEntry = hashEnum.Current
                mailMsg.CC.Add(New MailAddress(entry.Key, convertHeaderStr(entry.Value)))
            End While
            hashEnum = _tblBcc.GetEnumerator
            While hashEnum.MoveNext
                Dim entry As DictionaryEntry = hashEnum.Current
                mailMsg.Bcc.Add(New MailAddress(entry.Key, convertHeaderStr(entry.Value)))
            End While

            '件名
            mailMsg.Subject = subject

            '本文
            Dim alterView As AlternateView = AlternateView.CreateAlternateViewFromString(body, Encoding.GetEncoding(ENCODE_TYPE), "text/plain")
            ' ISO-2022-JP output is 7-bit, so SevenBit transfer encoding carries it unchanged; the
            ' body is sent only as this text/plain alternate view. Unlike SendReturnError, this
            ' method sets the subject without convertHeaderStr.
            alterView.TransferEncoding = TransferEncoding.SevenBit
            mailMsg.AlternateViews.Add(alterView)

            'メール送信
            Try
                smtpClient.Send(mailMsg)
            Finally
                ' Disposal runs whether or not the send succeeds, and the exception from a failed
                ' send still reaches the caller.
                mailMsg.Dispose()
                smtpClient.Dispose()
            End Try
        End Sub

        ''' <summary>
        ''' メール送信
        ''' </summary>
        ''' <param name="subject">メール件名</param>
        ''' <param name="body">メール本文</param>
        ''' <param name="from">送信元メールアドレス</param>
        ''' <param name="fromName">送信元名称</param>
        Public Function SendReturnError(ByVal subject As String, ByVal body As String, ByVal from As String, ByVal fromName As String) As String
            'メールオブジェクト生成
            Dim mailMsg As New MailMessage()
            Dim smtpClient As New SmtpClient(_smtpServer)
            smtpClient.Port = _smtpPort
            smtpClient.Timeout = _smtpTimeout

            ' Unlike Send, failures while setting From or adding To, Cc or Bcc are caught and
            ' appended here without separators. The mail is sent only if this is still empty, and
            ' an empty return means it was sent.
            Dim retError As String = ""

            '基本項目設定
            mailMsg.BodyEncoding = Encoding.GetEncoding(ENCODE_TYPE)
            mailMsg.IsBodyHtml = False
            mailMsg.Priority = MailPriority.Normal

            '送信元
            Try
                mailMsg.From = New MailAddress(from, convertHeaderStr(fromName))
            Catch ex As Exception
                retError &= "送信元にエラーがあります：" & ex.Message
            End Try
            If Not String.IsNullOrEmpty(_senderAddress) Then
                ' This line is outside any Try, so an invalid sender address throws to the caller
                ' instead of being reported.
                mailMsg.Sender = New MailAddress(_senderAddress, _senderAddress)
            End If

            If Not String.IsNullOrEmpty(SmtpUsername) And Not String.IsNullOrEmpty(SmtpPassword) Then
                smtpClient.Credentials = New NetworkCredential(SmtpUsername, SmtpPassword)
                smtpClient.EnableSsl = False
            End If

            '送信先
            Try
                Dim hashEnum As IDictionaryEnumerator
                ' The whole loop is inside one Try, so the first bad address ends this list and
                ' later addresses in it are not added.
                hashEnum = _tblTo.GetEnumerator
                While hashEnum.MoveNext
                    Dim entry As DictionaryEntry = hashEnum.Current
                    mailMsg.To.Add(New MailAddress(entry.Key, convertHeaderStr(entry.Value)))
                End While
            Catch ex As Exception
                retError &= "送信先(TO)にエラーがあります：" & ex.Message
            End Try

            Try
                Dim hashEnum As IDictionaryEnumerator
                hashEnum = _tblCc.GetEnumerator
                While hashEnum.MoveNext
                    Dim entry As DictionaryEntry = hashEnum.Current
                    mailMsg.CC.Add(New MailAddress(entry.Key, convertHeaderStr(entry.Value)))
                End While
            Catch ex As Exception
                retError &= "送信先(CC)にエラーがあります：" & ex.Message
            End Try

            Try
                Dim hashEnum As IDictionaryEnumerator
                hashEnum = _tblBcc.GetEnumerator
                While hashEnum.MoveNext
                    Dim entry As DictionaryEntry = hashEnum.Current
                    mailMsg.Bcc.Add(New MailAddress(entry.Key, convertHeaderStr(entry.Value)))
                End While
            Catch ex As Exception
                retError &= "送信先(BCC)にエラーがあります：" & ex.Message
            End Try

            '件名
            mailMsg.Subject = convertHeaderStr(subject)

            '本文
            Dim alterView As AlternateView = AlternateView.CreateAlternateViewFromString(body, Encoding.GetEncoding(ENCODE_TYPE), "text/plain")
            alterView.TransferEncoding = TransferEncoding.SevenBit
            mailMsg.AlternateViews.Add(alterView)

            'メール送信
            If retError.Equals("") Then
                ' A send failure replaces retError rather than appending to it. When present, the
                ' inner exception's full text is added in parentheses after the outer message.
                Try
                    smtpClient.Send(mailMsg)
                    mailMsg.Dispose()

                Catch ex As Exception
                    retError = ex.Message
                    If Not ex.InnerException Is Nothing Then
                        retError &= "(" & ex.InnerException.ToString & ")"
                    End If
                End Try
            End If

            mailMsg.Dispose()
            smtpClient.Dispose()
            Return retError

        End Function


        ''' <summary>
        ''' Text made only of characters 0x20 to 0x7F, including the empty string, is returned
        ''' unchanged; anything else becomes one RFC 2047 B-encoded word of its ISO-2022-JP bytes.
        ''' For example, "Support" is returned as is, while a kanji name becomes
        ''' =?iso-2022-jp?B?...?= holding the Base64 of its bytes. Nothing makes Regex.IsMatch throw
        ''' ArgumentNullException.
        ''' </summary>
        Private Function convertHeaderStr(ByVal source As String) As String

            Dim encoding As Encoding = Encoding.GetEncoding(ENCODE_TYPE)

            If Regex.IsMatch(source, "^[\x20-\x7F]*$") Then
                Return source
            Else
                Dim byteString As Byte() = encoding.GetBytes(source)
                ' BodyName supplies the charset label, and the whole value is one encoded word
                ' with no folding for long names.
                Return String.Format("=?{0}?B?{1}?=", encoding.BodyName, Convert.ToBase64String(byteString))
            End If
        End Function


    End Class
End Namespace
