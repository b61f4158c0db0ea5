' Stand-in for the WsUsuarios SOAP service, which can't be had here. It is no sign-in service:
' it lets Core's code run. It takes the contract from the Core class itself and answers each
' operation with values computed from its request, as Answer says, or with a SOAP fault.
' Start: mono WsUsuarios.exe [url]   (the default is Core's address from My.Settings)
Imports System.Data
Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Web.Services.Protocols
Imports System.Xml
Imports System.Xml.Serialization
Imports ControldeGeneracion.WsUsr

Public Module WsUsuarios

    Private Const SoapNamespace As String = "http://schemas.xmlsoap.org/soap/envelope/"

    Public Sub Main(ByVal args() As String)
        Dim url As String = If(args.Length > 0, args(0), New Core().Url)
        Start(url)
        Console.WriteLine("WsUsuarios stand-in listening at " & url)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    ''' <summary>Serves url on a background thread until the listener it hands back is stopped.</summary>
    Public Function Start(ByVal url As String) As HttpListener
        Dim address As New Uri(url)
        Dim listener As New HttpListener()
        listener.Prefixes.Add(address.GetLeftPart(UriPartial.Authority) & "/")
        listener.Start()
        Dim server As New Threading.Thread(Sub() Serve(listener, address.AbsolutePath))
        server.IsBackground = True
        server.Start()
        Return listener
    End Function

    Private Sub Serve(ByVal listener As HttpListener, ByVal path As String)
        While listener.IsListening
            Try
                Dim context As HttpListenerContext = listener.GetContext()
                Threading.ThreadPool.QueueUserWorkItem(Sub() Reply(context, path))
            Catch ex As Exception When Not listener.IsListening
            End Try
        End While
    End Sub

    Private Sub Reply(ByVal context As HttpListenerContext, ByVal path As String)
        Dim response As HttpListenerResponse = context.Response
        If context.Request.HttpMethod <> "POST" OrElse context.Request.Url.AbsolutePath <> path Then
            response.StatusCode = 404
            response.Close()
            Return
        End If
        Dim body As New MemoryStream()
        Try
            Dim method As MethodInfo = Operation(context.Request.Headers("SOAPAction").Trim(""""c))
            Dim reader As XmlReader = XmlReader.Create(context.Request.InputStream)
            reader.ReadToFollowing("Body", SoapNamespace)
            reader.Read()
            reader.MoveToContent()
            Dim request() As Object = CType(Serializer(method, True).Deserialize(reader), Object())
            Dim answer() As Object = WsUsuarios.Answer(method, request)
            WriteEnvelope(body, Sub(writer) Serializer(method, False).Serialize(writer, answer))
        Catch ex As Exception
            response.StatusCode = 500
            body.SetLength(0)
            WriteEnvelope(body, Sub(writer)
                                    writer.WriteStartElement("soap", "Fault", SoapNamespace)
                                    writer.WriteElementString("faultcode", "soap:Server")
                                    writer.WriteElementString("faultstring", ex.Message)
                                    writer.WriteEndElement()
                                End Sub)
        End Try
        response.ContentType = "text/xml; charset=utf-8"
        body.WriteTo(response.OutputStream)
        response.Close()
    End Sub

    ''' <summary>
    ''' The Core method whose SOAP action is action. Like the service, the stand-in knows only
    ''' the actions in its own namespace, the one that Core's binding names.
    ''' </summary>
    Public Function Operation(ByVal action As String) As MethodInfo
        Dim service As String = GetType(Core).GetCustomAttribute(Of System.Web.Services.WebServiceBindingAttribute)().Namespace
        If action.StartsWith(service & "/") Then
            For Each method As MethodInfo In GetType(Core).GetMethods()
                Dim soap As SoapDocumentMethodAttribute = method.GetCustomAttribute(Of SoapDocumentMethodAttribute)()
                If soap IsNot Nothing AndAlso soap.Action = action Then Return method
            Next
        End If
        Throw New ArgumentException("No operation has the SOAP action " & action)
    End Function

    ''' <summary>
    ''' What the stand-in answers to method's request: the return value that Result makes, then
    ''' every ByRef value as it came.
    ''' </summary>
    Public Function Answer(ByVal method As MethodInfo, ByVal request() As Object) As Object()
        Dim values As New List(Of Object)
        If method.ReturnType IsNot GetType(Void) Then values.Add(Result(method, request))
        Dim parameters() As ParameterInfo = method.GetParameters()
        For i As Integer = 0 To parameters.Length - 1
            If parameters(i).ParameterType.IsByRef Then values.Add(request(i))
        Next
        Return values.ToArray()
    End Function

    ' A DataSet or DataTable: one table named after the operation with one row of the request's
    ' simple values. An array: the request values of its element type. Any other type: the first
    ' request value of that type, else an empty String, or a new value whose properties take the
    ' request values whose parameter names end with the property's name.
    Private Function Result(ByVal method As MethodInfo, ByVal request() As Object) As Object
        Dim type As Type = method.ReturnType
        Dim parameters() As ParameterInfo = method.GetParameters()
        If type Is GetType(DataSet) OrElse type Is GetType(DataTable) Then
            Dim table As New DataTable(method.Name)
            Dim row As New List(Of Object)
            For i As Integer = 0 To request.Length - 1
                If request(i) IsNot Nothing AndAlso Not request(i).GetType().IsEnum AndAlso System.Type.GetTypeCode(request(i).GetType()) <> TypeCode.Object Then
                    table.Columns.Add(parameters(i).Name, request(i).GetType())
                    row.Add(request(i))
                End If
            Next
            table.Rows.Add(row.ToArray())
            If type Is GetType(DataTable) Then Return table
            Dim data As New DataSet()
            data.Tables.Add(table)
            Return data
        End If
        If type.IsArray Then
            Dim items() As Object = request.Where(Function(value) value IsNot Nothing AndAlso value.GetType() Is type.GetElementType()).ToArray()
            Dim values As Array = Array.CreateInstance(type.GetElementType(), items.Length)
            Array.Copy(items, values, items.Length)
            Return values
        End If
        Dim same As Object = request.FirstOrDefault(Function(value) value IsNot Nothing AndAlso value.GetType() Is type)
        If same IsNot Nothing Then Return same
        If type Is GetType(String) Then Return String.Empty
        Dim made As Object = Activator.CreateInstance(type)
        For Each member As PropertyInfo In type.GetProperties().Where(Function(p) p.CanWrite)
            For i As Integer = 0 To request.Length - 1
                If parameters(i).Name.EndsWith(member.Name, StringComparison.OrdinalIgnoreCase) AndAlso member.PropertyType.IsInstanceOfType(request(i)) Then
                    member.SetValue(made, request(i))
                    Exit For
                End If
            Next
        Next
        Return made
    End Function

    ' The wrapped request (input) or response serializer of method, built as the SOAP
    ' attributes of Core describe it.
    Private Function Serializer(ByVal method As MethodInfo, ByVal input As Boolean) As XmlSerializer
        Dim soap As SoapDocumentMethodAttribute = method.GetCustomAttribute(Of SoapDocumentMethodAttribute)()
        Dim members As New List(Of XmlReflectionMember)
        If Not input AndAlso method.ReturnType IsNot GetType(Void) Then
            members.Add(New XmlReflectionMember With {.MemberName = method.Name & "Result", .MemberType = method.ReturnType, .XmlAttributes = New XmlAttributes(method.ReturnTypeCustomAttributes)})
        End If
        For Each parameter As ParameterInfo In method.GetParameters()
            Dim type As Type = parameter.ParameterType
            If input OrElse type.IsByRef Then
                members.Add(New XmlReflectionMember With {.MemberName = parameter.Name, .MemberType = If(type.IsByRef, type.GetElementType(), type), .XmlAttributes = New XmlAttributes(parameter)})
            End If
        Next
        Dim name As String = If(input, soap.RequestElementName, soap.ResponseElementName)
        If String.IsNullOrEmpty(name) Then name = method.Name & If(input, "", "Response")
        Dim mapping As XmlMembersMapping = New XmlReflectionImporter().ImportMembersMapping(name, If(input, soap.RequestNamespace, soap.ResponseNamespace), members.ToArray(), True)
        Return XmlSerializer.FromMappings(New XmlMapping() {mapping})(0)
    End Function

    Private Sub WriteEnvelope(ByVal body As Stream, ByVal content As Action(Of XmlWriter))
        Using writer As XmlWriter = XmlWriter.Create(body, New XmlWriterSettings With {.Encoding = New Text.UTF8Encoding(False), .CloseOutput = False})
            writer.WriteStartElement("soap", "Envelope", SoapNamespace)
            writer.WriteStartElement("soap", "Body", SoapNamespace)
            content(writer)
            writer.WriteEndElement()
            writer.WriteEndElement()
        End Using
    End Sub

End Module
