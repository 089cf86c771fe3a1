' Stand-in for the remote e-invoice and e-despatch services: a SOAP 1.1 host on HttpListener that
' serves the library's own contracts, so the wire format is the clients' own.

Public Class SoapHost
    Implements IDisposable

    Private ReadOnly listener As New HttpListener()
    Private ReadOnly services As New Dictionary(Of String, (Contract As Type, Handler As Object))(StringComparer.OrdinalIgnoreCase)

    Public Sub New(prefix As String, store As Store)
        listener.Prefixes.Add(prefix)
        services("EFaturaEDM") = (GetType(Fatura.EFaturaEDMPort), New InvoiceService(store))
        services("EIrsaliyeEDM") = (GetType(Irsaliye.EIrsaliyeEDMPort), New DespatchService(store))
    End Sub

    Public Sub Start()
        listener.Start()
        Dim loopThread As New Threading.Thread(AddressOf Serve) With {.IsBackground = True}
        loopThread.Start()
    End Sub

    Private Sub Serve()
        While listener.IsListening
            Dim context As HttpListenerContext
            Try
                context = listener.GetContext()
            Catch ex As Exception When TypeOf ex Is HttpListenerException OrElse TypeOf ex Is ObjectDisposedException
                Return
            End Try
            Try
                Answer(context)
            Catch ex As Exception
                Console.Error.WriteLine(ex)
                context.Response.StatusCode = 500
            End Try
            context.Response.Close()
        End While
    End Sub

    Private Sub Answer(context As HttpListenerContext)
        Dim service As (Contract As Type, Handler As Object) = Nothing
        If Not services.TryGetValue(context.Request.Url.AbsolutePath.Trim("/"c).Split("/"c).Last(), service) Then
            context.Response.StatusCode = 404
            Return
        End If
        Dim action = If(context.Request.Headers("SOAPAction"), "").Trim(""""c)
        Dim operation = service.Contract.GetMethods().FirstOrDefault(
            Function(m) Not m.Name.EndsWith("Async") AndAlso m.GetCustomAttribute(Of OperationContractAttribute)().Action = action)
        Dim reply As Message = Nothing
        Dim fault As String = Nothing
        If operation Is Nothing Then
            fault = "unknown SOAPAction " & action
        Else
            Dim requestType = operation.GetParameters()(0).ParameterType
            Dim incoming = Message.CreateMessage(XmlReader.Create(context.Request.InputStream), Integer.MaxValue, MessageVersion.Soap11)
            Dim request = TypedMessageConverter.Create(requestType, action, New XmlSerializerFormatAttribute()).FromMessage(incoming)
            Dim handler = service.Handler.GetType().GetMethod(operation.Name, {requestType})
            Try
                If handler Is Nothing Then Throw New FaultException("the stand-in does not serve " & operation.Name)
                Dim result = handler.Invoke(service.Handler, {request})
                reply = TypedMessageConverter.Create(operation.ReturnType, action & "Response", New XmlSerializerFormatAttribute()).ToMessage(result, MessageVersion.Soap11)
                reply.Headers.Action = Nothing
            Catch ex As Exception
                ' Any error is answered as a fault; a character that XML cannot hold is left out of its reason.
                fault = New String(If(ex.InnerException, ex).Message.Where(AddressOf XmlConvert.IsXmlChar).ToArray())
            End Try
        End If
        context.Response.ContentType = "text/xml; charset=utf-8"
        Using writer = XmlWriter.Create(context.Response.OutputStream, New XmlWriterSettings With {.Encoding = New Text.UTF8Encoding(False)})
            If fault Is Nothing Then
                reply.WriteMessage(writer)
            Else
                ' A SOAP 1.1 fault, which the client raises as FaultException with this reason.
                context.Response.StatusCode = 500
                Dim envelope = <s:Envelope xmlns:s="http://schemas.xmlsoap.org/soap/envelope/">
                                   <s:Body><s:Fault><faultcode>s:Client</faultcode><faultstring><%= fault %></faultstring></s:Fault></s:Body>
                               </s:Envelope>
                envelope.WriteTo(writer)
            End If
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        listener.Close()
    End Sub
End Class
