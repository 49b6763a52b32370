' A stand-in for the remote catalogue service that TecdocToCatService calls, and not that service.
' It serves every operation of TecdocToCatService through one path found by reflection, and makes
' each answer from the request by one rule (see Answer); nothing is canned.
Public Class StandInServer
    Public Const DefaultPrefix As String = "http://localhost:8089/pegasus-2-0/services/TecdocToCat/"
    Private Const SoapNs As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Const EncodingNs As String = "http://schemas.xmlsoap.org/soap/encoding/"

    Private ReadOnly listener As New HttpListener()
    Private ReadOnly serializers As New Dictionary(Of String, XmlSerializer())
    Private served As Integer

    Public ReadOnly Property Prefix As String

    Public Sub New(ByVal prefix As String)
        Me.Prefix = prefix
        listener.Prefixes.Add(prefix)
    End Sub

    Public Shared Sub Main(ByVal args() As String)
        Dim server As New StandInServer(If(args.Length > 0, args(0), DefaultPrefix))
        server.Start()
        Console.WriteLine(server.Prefix)
        Thread.Sleep(Timeout.Infinite)
    End Sub

    Public Sub Start()
        listener.Start()
        Dim loopThread As New Thread(AddressOf Listen) With {.IsBackground = True}
        loopThread.Start()
    End Sub

    Public Sub [Stop]()
        listener.Close()
    End Sub

    Private Sub Listen()
        While listener.IsListening
            Dim context As HttpListenerContext
            Try
                context = listener.GetContext()
            Catch ex As Exception When Not listener.IsListening
                Return
            End Try
            ThreadPool.QueueUserWorkItem(Sub() Serve(context))
        End While
    End Sub

    Private Sub Serve(ByVal context As HttpListenerContext)
        Interlocked.Increment(served)
        Dim body As String
        Using reader As New StreamReader(context.Request.InputStream, Encoding.UTF8)
            body = reader.ReadToEnd()
        End Using
        Dim answer As Byte()
        Try
            answer = Respond(body)
            context.Response.StatusCode = 200
        Catch ex As Exception
            answer = Fault(If(ex.InnerException, ex).Message)
            context.Response.StatusCode = 500
        End Try
        context.Response.ContentType = "text/xml; charset=utf-8"
        context.Response.ContentLength64 = answer.Length
        context.Response.OutputStream.Write(answer, 0, answer.Length)
        context.Response.Close()
    End Sub

    ' Reads the call inside soap:Body with the operation's own SOAP-encoded mapping, and writes
    ' its answer as <getXReturn> inside <getXResponse>.
    Private Function Respond(ByVal body As String) As Byte()
        Dim reader As New XmlTextReader(New StringReader(body))
        If Not reader.ReadToFollowing("Body", SoapNs) Then Throw New InvalidOperationException("The request has no soap:Body.")
        reader.ReadStartElement()
        reader.MoveToContent()
        Dim operation As String = reader.LocalName
        Dim method As MethodInfo = GetType(TecdocToCatService).GetMethod(operation)
        Dim rpc As SoapRpcMethodAttribute = If(method Is Nothing, Nothing, method.GetCustomAttribute(Of SoapRpcMethodAttribute)())
        If rpc Is Nothing Then Throw New InvalidOperationException("Unknown operation: " & operation)
        Dim pair() As XmlSerializer = SerializersOf(method, rpc)
        Dim arguments() As Object = CType(pair(0).Deserialize(reader, EncodingNs), Object())
        Dim result As Object
        If operation = "getLoad" Then
            result = served
        ElseIf operation = "getTarget" Then
            result = Prefix
        Else
            result = Answer(method.ReturnType, arguments(0))
        End If
        Dim stream As New MemoryStream()
        Dim writer As New XmlTextWriter(stream, New UTF8Encoding(False))
        writer.WriteStartDocument()
        writer.WriteStartElement("soap", "Envelope", SoapNs)
        writer.WriteAttributeString("xmlns", "soapenc", Nothing, EncodingNs)
        writer.WriteAttributeString("xmlns", "xsi", Nothing, "http://www.w3.org/2001/XMLSchema-instance")
        writer.WriteAttributeString("xmlns", "xsd", Nothing, "http://www.w3.org/2001/XMLSchema")
        writer.WriteStartElement("Body", SoapNs)
        writer.WriteAttributeString("encodingStyle", SoapNs, EncodingNs)
        pair(1).Serialize(writer, New Object() {result}, Nothing, EncodingNs)
        writer.WriteEndDocument()
        writer.Flush()
        Return stream.ToArray()
    End Function

    Private Function SerializersOf(ByVal method As MethodInfo, ByVal rpc As SoapRpcMethodAttribute) As XmlSerializer()
        SyncLock serializers
            If Not serializers.ContainsKey(method.Name) Then
                Dim importer As New SoapReflectionImporter()
                Dim inputs As New List(Of XmlReflectionMember)
                For Each parameter As ParameterInfo In method.GetParameters()
                    inputs.Add(New XmlReflectionMember With {.MemberName = parameter.Name, .MemberType = parameter.ParameterType})
                Next
                Dim output As New XmlReflectionMember With {.MemberName = method.Name & "Return", .MemberType = method.ReturnType}
                serializers(method.Name) = XmlSerializer.FromMappings(New XmlMapping() {
                    importer.ImportMembersMapping(method.Name, rpc.RequestNamespace, inputs.ToArray(), True, True, False),
                    importer.ImportMembersMapping(method.Name & "Response", rpc.ResponseNamespace, New XmlReflectionMember() {output}, True, True, False)})
            End If
            Return serializers(method.Name)
        End SyncLock
    End Function

    Private Shared Function Fault(ByVal reason As String) As Byte()
        Dim text As String = "<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""" & SoapNs & """><soap:Body><soap:Fault>" &
            "<faultcode>soap:Server</faultcode><faultstring>" & System.Security.SecurityElement.Escape(reason) & "</faultstring><detail /></soap:Fault></soap:Body></soap:Envelope>"
        Return New UTF8Encoding(False).GetBytes(text)
    End Function

    ' The one rule: the response takes the request's values of the same names, status 200 and
    ' statusText "OK"; a record sequence gets one record for each element of the first list that
    ' the request carries, or one record where it carries none.
    Private Shared Function Answer(ByVal responseType As Type, ByVal request As Object) As Object
        Dim listName As String = Nothing
        Dim elements As IList = Nothing
        If request IsNot Nothing Then
            For Each member As PropertyInfo In request.GetType().GetProperties()
                Dim value As Object = member.GetValue(request)
                Dim items As PropertyInfo = If(value Is Nothing, Nothing, value.GetType().GetProperty("array"))
                If items IsNot Nothing Then
                    listName = If(member.Name.EndsWith("s"), member.Name.Substring(0, member.Name.Length - 1), member.Name)
                    elements = If(CType(items.GetValue(value), IList), New Object() {})
                    Exit For
                End If
            Next
        End If
        Dim response As Object = Fill(responseType, request, listName, elements, Nothing, 1, 0)
        If responseType.GetProperty("status") IsNot Nothing Then
            responseType.GetProperty("status").SetValue(response, 200)
            responseType.GetProperty("statusText").SetValue(response, "OK")
        End If
        Return response
    End Function

    ' Fills each property of a response or record: the request's value of the same name; for the
    ' list's name less its "s", this record's element; for another simple property, a value made
    ' from its name and position (for bytes, the UTF-8 bytes of that text); a record sequence or a
    ' record by the same rule, one level deep.
    Private Shared Function Fill(ByVal type As Type, ByVal request As Object, ByVal listName As String, ByVal elements As IList,
                                 ByVal element As Object, ByVal position As Integer, ByVal depth As Integer) As Object
        Dim record As Object = Activator.CreateInstance(type)
        For Each member As PropertyInfo In type.GetProperties()
            Dim target As Type = If(Nullable.GetUnderlyingType(member.PropertyType), member.PropertyType)
            Dim sameName As PropertyInfo = If(request Is Nothing, Nothing, request.GetType().GetProperty(member.Name))
            Dim given As Object = If(sameName Is Nothing, Nothing, Converted(sameName.GetValue(request), target))
            Dim items As PropertyInfo = target.GetProperty("array")
            If given IsNot Nothing Then
                member.SetValue(record, given)
            ElseIf member.Name = listName AndAlso Converted(element, target) IsNot Nothing Then
                member.SetValue(record, Converted(element, target))
            ElseIf target Is GetType(String) Then
                member.SetValue(record, member.Name & " " & position)
            ElseIf target Is GetType(Byte()) Then
                member.SetValue(record, Encoding.UTF8.GetBytes(member.Name & " " & position))
            ElseIf target Is GetType(Boolean) Then
                member.SetValue(record, True)
            ElseIf IsSimple(target) Then
                member.SetValue(record, Convert.ChangeType(position, target))
            ElseIf depth < 2 AndAlso items IsNot Nothing AndAlso Not IsSimple(items.PropertyType.GetElementType()) Then
                Dim count As Integer = If(elements Is Nothing, 1, elements.Count)
                Dim records As Array = Array.CreateInstance(items.PropertyType.GetElementType(), count)
                For index As Integer = 0 To count - 1
                    records.SetValue(Fill(records.GetType().GetElementType(), request, listName, elements,
                                          If(elements Is Nothing, Nothing, elements(index)), index + 1, depth + 1), index)
                Next
                Dim sequence As Object = Activator.CreateInstance(target)
                items.SetValue(sequence, records)
                target.GetProperty("empty").SetValue(sequence, count = 0)
                member.SetValue(record, sequence)
            ElseIf depth < 2 AndAlso items Is Nothing AndAlso target.IsClass AndAlso Not target.IsArray Then
                member.SetValue(record, Fill(target, request, listName, elements, element, position, depth + 1))
            End If
        Next
        Return record
    End Function

    Private Shared Function Converted(ByVal value As Object, ByVal target As Type) As Object
        If value IsNot Nothing AndAlso IsSimple(target) AndAlso IsSimple(value.GetType()) Then Return Convert.ChangeType(value, target)
        Return If(target.IsInstanceOfType(value), value, Nothing)
    End Function

    Private Shared Function IsSimple(ByVal type As Type) As Boolean
        Return type.IsPrimitive OrElse type Is GetType(String) OrElse type Is GetType(Decimal)
    End Function
End Class
