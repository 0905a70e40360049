' Stand-in for the RM web service (Service.asmx under /RMWebService/ of the service's host),
' which can't be had. It answers over HTTP on the loopback address only:
' - POST /RMWebService/Service.asmx, SOAP 1.1: SelectM075_TRPR_VERSIONGateway(VERSION) returns the
'   rows of table M075_TRPR_VERSION read from <dataFolder>/M075_TRPR_VERSION.xml (those whose
'   VERSION equals the argument when it is not empty) as the DataSet M075_TRPR_VERSION_DataSet,
'   with inline schema and diffgram as an ASMX service sends a DataSet. Every other operation gets
'   a SOAP fault that names it.
' - GET /RMWebService/application/...: the files under <dataFolder>/application/.
'
' Usage: mono RMWebServiceStub.exe <port> <dataFolder>
' Once it listens it prints the one line "Listening on http://127.0.0.1:<port>/RMWebService/" and
' runs until it is killed.
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Threading
Imports System.Xml

Module Program

    Private Const ServiceNamespace As String = "http://LorsarixRM.developer/"
    Private Const SoapNamespace As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Const VersionOperation As String = "SelectM075_TRPR_VERSIONGateway"
    Private Const VersionTable As String = "M075_TRPR_VERSION"
    Private Const ServicePath As String = "/RMWebService/Service.asmx"
    Private Const ApplicationPath As String = "/RMWebService/application/"

    Private DataFolder As String
    Private ApplicationFolder As String

    Function Main(ByVal args() As String) As Integer
        Dim port As Integer
        If args.Length <> 2 OrElse Not Integer.TryParse(args(0), port) OrElse port < 1 OrElse port > 65535 Then
            Console.Error.WriteLine("usage: mono RMWebServiceStub.exe <port> <dataFolder>")
            Return 2
        End If
        DataFolder = Path.GetFullPath(args(1))
        If Not Directory.Exists(DataFolder) Then
            Console.Error.WriteLine("data folder not found: " & DataFolder)
            Return 2
        End If
        ApplicationFolder = Path.Combine(DataFolder, "application")

        Dim prefix As String = "http://127.0.0.1:" & port & "/RMWebService/"
        Dim listener As New HttpListener
        listener.Prefixes.Add(prefix)
        Try
            listener.Start()
        Catch ex As Exception
            Console.Error.WriteLine("cannot listen on " & prefix & ": " & ex.Message)
            Return 1
        End Try
        Console.WriteLine("Listening on " & prefix)
        Console.Out.Flush()

        Do
            Dim context As HttpListenerContext = listener.GetContext()
            ThreadPool.QueueUserWorkItem(AddressOf Answer, context)
        Loop
    End Function

    ''' <summary>
    ''' Answers one request. A failure inside is logged to standard error and ends the
    ''' request with a bare 500 when nothing has been sent yet.
    ''' </summary>
    Private Sub Answer(ByVal state As Object)
        Dim context As HttpListenerContext = CType(state, HttpListenerContext)
        Try
            Dim requestPath As String = context.Request.Url.AbsolutePath
            If String.Equals(requestPath, ServicePath, StringComparison.OrdinalIgnoreCase) AndAlso context.Request.HttpMethod = "POST" Then
                AnswerSoap(context)
            ElseIf requestPath.StartsWith(ApplicationPath, StringComparison.OrdinalIgnoreCase) AndAlso context.Request.HttpMethod = "GET" Then
                SendApplicationFile(context, requestPath.Substring(ApplicationPath.Length))
            Else
                SendStatus(context, 404)
            End If
        Catch ex As Exception
            Console.Error.WriteLine(ex.ToString())
            Try
                SendStatus(context, 500)
            Catch
                ' The reply was already under way; closing below is all that is left.
            End Try
        Finally
            Try
                context.Response.Close()
            Catch
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' One SOAP 1.1 call. The operation is the SOAPAction header's name after the service
    ''' namespace, or when that header is missing or empty, the local name of the Body's first
    ''' element.
    ''' </summary>
    Private Sub AnswerSoap(ByVal context As HttpListenerContext)
        Dim request As New XmlDocument
        Try
            Using reader As New StreamReader(context.Request.InputStream, Encoding.UTF8)
                request.Load(reader)
            End Using
        Catch ex As XmlException
            SendFault(context, "Client", "The request is not XML: " & ex.Message)
            Return
        End Try

        Dim envelope As XmlElement = request.DocumentElement
        If envelope Is Nothing OrElse envelope.LocalName <> "Envelope" OrElse envelope.NamespaceURI <> SoapNamespace Then
            SendFault(context, "Client", "The request is not a SOAP 1.1 envelope.")
            Return
        End If
        Dim body As XmlElement = envelope.Item("Body", SoapNamespace)
        Dim operationElement As XmlElement = Nothing
        If body IsNot Nothing Then
            operationElement = FirstChildElement(body)
        End If

        Dim operation As String = If(context.Request.Headers("SOAPAction"), "").Trim().Trim(""""c)
        If operation.StartsWith(ServiceNamespace, StringComparison.Ordinal) Then
            operation = operation.Substring(ServiceNamespace.Length)
        ElseIf operation.Contains("/") Then
            operation = operation.Substring(operation.LastIndexOf("/"c) + 1)
        End If
        If operation = "" AndAlso operationElement IsNot Nothing Then
            operation = operationElement.LocalName
        End If
        If operation = "" Then
            SendFault(context, "Client", "The request names no operation.")
            Return
        End If

        If operation <> VersionOperation Then
            SendFault(context, "Server", "The RM web service stand-in does not answer the operation " & operation & ".")
            Return
        End If
        If operationElement Is Nothing OrElse operationElement.LocalName <> VersionOperation OrElse operationElement.NamespaceURI <> ServiceNamespace Then
            SendFault(context, "Client", "The Body holds no " & VersionOperation & " element in " & ServiceNamespace & ".")
            Return
        End If
        Dim versionElement As XmlElement = operationElement.Item("VERSION", ServiceNamespace)
        Dim version As String = ""
        If versionElement IsNot Nothing Then
            version = versionElement.InnerText
        End If

        Dim result As DataSet
        Try
            result = SelectVersions(version)
        Catch ex As Exception
            SendFault(context, "Server", VersionOperation & " failed: " & ex.Message)
            Return
        End Try
        SendDataSet(context, VersionOperation, result)
    End Sub

    Private Function FirstChildElement(ByVal parent As XmlElement) As XmlElement
        For Each node As XmlNode In parent.ChildNodes
            If node.NodeType = XmlNodeType.Element Then
                Return CType(node, XmlElement)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' An empty M075_TRPR_VERSION_DataSet: one table M075_TRPR_VERSION of three text columns.
    ''' </summary>
    Private Function NewVersionDataSet() As DataSet
        Dim versions As New DataSet("M075_TRPR_VERSION_DataSet")
        Dim table As DataTable = versions.Tables.Add(VersionTable)
        table.Columns.Add("VERSION", GetType(String))
        table.Columns.Add("TARGET_USER", GetType(String))
        table.Columns.Add("CONNECTION_MODE", GetType(String))
        Return versions
    End Function

    ''' <summary>
    ''' The rows of the data file, read again on every call, or only those whose VERSION equals
    ''' version when it is not empty. The rows come back unchanged, as a database read leaves
    ''' them, so the diffgram carries no before-images.
    ''' </summary>
    Private Function SelectVersions(ByVal version As String) As DataSet
        Dim stored As DataSet = NewVersionDataSet()
        stored.ReadXml(Path.Combine(DataFolder, VersionTable & ".xml"), XmlReadMode.IgnoreSchema)
        Dim selected As DataSet = NewVersionDataSet()
        For Each row As DataRow In stored.Tables(VersionTable).Rows
            If version = "" OrElse Convert.ToString(row("VERSION")) = version Then
                selected.Tables(VersionTable).ImportRow(row)
            End If
        Next
        selected.AcceptChanges()
        Return selected
    End Function

    ''' <summary>
    ''' The reply of an ASMX method that returns a DataSet: the Result element holds the set's
    ''' schema followed by its diffgram.
    ''' </summary>
    Private Sub SendDataSet(ByVal context As HttpListenerContext, ByVal operation As String, ByVal result As DataSet)
        Dim reply As Byte() = WriteEnvelope(
            Sub(writer)
                writer.WriteStartElement(operation & "Response", ServiceNamespace)
                writer.WriteStartElement(operation & "Result", ServiceNamespace)
                result.WriteXmlSchema(writer)
                result.WriteXml(writer, XmlWriteMode.DiffGram)
                writer.WriteEndElement()
                writer.WriteEndElement()
            End Sub)
        SendXml(context, 200, reply)
    End Sub

    ''' <summary>
    ''' A SOAP 1.1 fault with HTTP status 500; code is Client or Server.
    ''' </summary>
    Private Sub SendFault(ByVal context As HttpListenerContext, ByVal code As String, ByVal message As String)
        Dim reply As Byte() = WriteEnvelope(
            Sub(writer)
                writer.WriteStartElement("soap", "Fault", SoapNamespace)
                writer.WriteElementString("faultcode", "", "soap:" & code)
                writer.WriteElementString("faultstring", "", message)
                writer.WriteStartElement("detail", "")
                writer.WriteEndElement()
                writer.WriteEndElement()
            End Sub)
        SendXml(context, 500, reply)
    End Sub

    Private Function WriteEnvelope(ByVal writeBody As Action(Of XmlWriter)) As Byte()
        Dim settings As New XmlWriterSettings
        settings.Encoding = New UTF8Encoding(False)
        Using buffer As New MemoryStream
            Using writer As XmlWriter = XmlWriter.Create(buffer, settings)
                writer.WriteStartDocument()
                writer.WriteStartElement("soap", "Envelope", SoapNamespace)
                writer.WriteAttributeString("xmlns", "xsi", Nothing, "http://www.w3.org/2001/XMLSchema-instance")
                writer.WriteAttributeString("xmlns", "xsd", Nothing, "http://www.w3.org/2001/XMLSchema")
                writer.WriteStartElement("soap", "Body", SoapNamespace)
                writeBody(writer)
                writer.WriteEndElement()
                writer.WriteEndElement()
                writer.WriteEndDocument()
            End Using
            Return buffer.ToArray()
        End Using
    End Function

    Private Sub SendXml(ByVal context As HttpListenerContext, ByVal status As Integer, ByVal reply As Byte())
        context.Response.StatusCode = status
        context.Response.ContentType = "text/xml; charset=utf-8"
        context.Response.ContentLength64 = reply.Length
        context.Response.OutputStream.Write(reply, 0, reply.Length)
    End Sub

    Private Sub SendStatus(ByVal context As HttpListenerContext, ByVal status As Integer)
        context.Response.StatusCode = status
        context.Response.ContentLength64 = 0
    End Sub

    ''' <summary>
    ''' A file under the application folder, by the escaped path that follows
    ''' /RMWebService/application/. A name that is empty, "." or "..", or holds a separator or
    ''' another character a file name can't have, is refused with 403, as is any path that ends
    ''' up outside the folder; a file that isn't there gets 404.
    ''' </summary>
    Private Sub SendApplicationFile(ByVal context As HttpListenerContext, ByVal relativePath As String)
        Dim names As New List(Of String)
        For Each segment As String In relativePath.Split("/"c)
            Dim name As String = Uri.UnescapeDataString(segment)
            If name = "" OrElse name = "." OrElse name = ".." OrElse name.IndexOfAny(Path.GetInvalidFileNameChars()) >= 0 _
                    OrElse name.Contains("/") OrElse name.Contains("\") Then
                SendStatus(context, 403)
                Return
            End If
            names.Add(name)
        Next
        Dim root As String = Path.GetFullPath(ApplicationFolder) & Path.DirectorySeparatorChar
        Dim fullName As String = Path.GetFullPath(Path.Combine(root, String.Join(Path.DirectorySeparatorChar.ToString(), names)))
        If Not fullName.StartsWith(root, StringComparison.Ordinal) Then
            SendStatus(context, 403)
            Return
        End If
        If Not File.Exists(fullName) Then
            SendStatus(context, 404)
            Return
        End If

        Using content As FileStream = File.OpenRead(fullName)
            context.Response.StatusCode = 200
            If fullName.EndsWith(".zip", StringComparison.OrdinalIgnoreCase) Then
                context.Response.ContentType = "application/zip"
            Else
                context.Response.ContentType = "application/octet-stream"
            End If
            context.Response.ContentLength64 = content.Length
            content.CopyTo(context.Response.OutputStream)
        End Using
    End Sub

End Module
