' Stand-in for the licence web service, which can't be had here. It always refuses: each SOAP
' 1.1 operation is answered with no XxxResult, every request element copied back unchanged, and
' ErrMsg and Msg saying that the licence server refused the operation. A request with no
' operation in its Body is answered 400. It listens at http://localhost:8731/ unless its one
' argument names another prefix.
Public Module LicenceServerStandIn

    Private Const SoapNamespace As String = "http://schemas.xmlsoap.org/soap/envelope/"

    Private Const ServiceNamespace As String = "http://tempuri.org/"

    Public Sub Main(ByVal args() As String)
        Dim prefix As String = If(args.Length > 0, args(0), "http://localhost:8731/")
        Start(prefix)
        Console.WriteLine("Licence server stand-in listening at " & prefix)
        System.Threading.Thread.Sleep(System.Threading.Timeout.Infinite)
    End Sub

    ''' <summary>Starts listening at prefix and answers calls on a background thread.</summary>
    Public Function Start(ByVal prefix As String) As HttpListener
        Dim listener As New HttpListener()
        listener.Prefixes.Add(prefix)
        listener.Start()
        Dim server As New System.Threading.Thread(Sub() Serve(listener))
        server.IsBackground = True
        server.Start()
        Return listener
    End Function

    Private Sub Serve(ByVal listener As HttpListener)
        Do
            Dim context As HttpListenerContext
            Try
                context = listener.GetContext()
            Catch ex As Exception
                Return ' the listener was stopped
            End Try
            Try
                Answer(context)
            Catch ex As Exception
                Console.WriteLine("failed: " & ex.Message)
            End Try
        Loop
    End Sub

    Private Sub Answer(ByVal context As HttpListenerContext)
        Dim operation As XmlElement = ReadOperation(context.Request)
        If operation Is Nothing Then
            Console.WriteLine("400: no operation in the request's Body")
            context.Response.StatusCode = 400
            context.Response.Close()
            Return
        End If
        Dim name As String = operation.LocalName
        Dim refusal As String = "The licence server refused " & name & "."
        Dim answer As New XmlDocument()
        Dim envelope As XmlElement = answer.CreateElement("soap", "Envelope", SoapNamespace)
        Dim body As XmlElement = answer.CreateElement("soap", "Body", SoapNamespace)
        Dim response As XmlElement = answer.CreateElement(name & "Response", ServiceNamespace)
        answer.AppendChild(envelope).AppendChild(body).AppendChild(response)
        Dim missing As New List(Of String) From {"ErrMsg", "Msg"}
        For Each child As XmlNode In operation.ChildNodes
            If child.NodeType <> XmlNodeType.Element Then Continue For
            If missing.Remove(child.LocalName) Then
                response.AppendChild(answer.CreateElement(child.LocalName, ServiceNamespace)).InnerText = refusal
            Else
                response.AppendChild(answer.ImportNode(child, True))
            End If
        Next
        For Each message As String In missing
            response.AppendChild(answer.CreateElement(message, ServiceNamespace)).InnerText = refusal
        Next
        Console.WriteLine("refused " & name)
        Dim bytes() As Byte = Encoding.UTF8.GetBytes(answer.OuterXml)
        context.Response.ContentType = "text/xml; charset=utf-8"
        context.Response.ContentLength64 = bytes.Length
        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
        context.Response.Close()
    End Sub

    ''' <summary>The first element in the envelope's Body, or Nothing where there is none.</summary>
    Private Function ReadOperation(ByVal request As HttpListenerRequest) As XmlElement
        Dim envelope As New XmlDocument()
        Try
            envelope.Load(request.InputStream)
        Catch ex As XmlException
            Return Nothing
        End Try
        Dim names As New XmlNamespaceManager(envelope.NameTable)
        names.AddNamespace("soap", SoapNamespace)
        Return CType(envelope.SelectSingleNode("/soap:Envelope/soap:Body/*[1]", names), XmlElement)
    End Function
End Module
