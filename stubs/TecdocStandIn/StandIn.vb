' Stand-in for the TecdocToCat catalogue service, which cannot be had here. It serves the
' contract over HTTP: each rpc/encoded request is read with the XmlSerializer's SOAP mappings
' over the library's own types, and its reply holds the catalogue rows that match every key
' of the request. A key left empty gets a SOAP fault that names it.
Imports System.Net
Imports System.Reflection
Imports System.Xml
Imports System.Xml.Serialization
Imports ValteTec.Service.TecdocService

Public Class StandIn
    Private Const SoapEnv As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Const SoapEnc As String = "http://schemas.xmlsoap.org/soap/encoding/"
    Private Const ContractNs As String = "http://tocinterface.cat.tecdoc.net"

    Private ReadOnly listener As New HttpListener()
    Private ReadOnly target As String
    Private ReadOnly rows As List(Of Object) = Catalogue.Rows()
    Private ReadOnly serializers As New Dictionary(Of String, XmlSerializer)
    Private answered As Integer

    Public Sub New(ByVal address As String, ByVal target As String)
        listener.Prefixes.Add(address)
        Me.target = target
    End Sub

    Public Sub Start()
        listener.Start()
        ' Numbers held as text (attrValue "12.5") are read in the invariant culture, whatever
        ' culture the machine is set to.
        Dim serving As New System.Threading.Thread(AddressOf Serve) With {.IsBackground = True, .CurrentCulture = Globalization.CultureInfo.InvariantCulture}
        serving.Start()
    End Sub

    Public Sub [Stop]()
        listener.Close()
    End Sub

    ' Requests are answered one at a time, so the catalogue and the counter need no lock.
    Private Sub Serve()
        While listener.IsListening
            Dim context As HttpListenerContext
            Try
                context = listener.GetContext()
            Catch ex As Exception When TypeOf ex Is HttpListenerException OrElse TypeOf ex Is ObjectDisposedException
                Return
            End Try
            Answer(context)
        End While
    End Sub

    Private Sub Answer(ByVal context As HttpListenerContext)
        Dim text = New IO.StreamReader(context.Request.InputStream).ReadToEnd()
        Dim body As Action(Of XmlWriter)
        Try
            Dim reader = XmlReader.Create(New IO.StringReader(text))
            reader.ReadToFollowing("Body", SoapEnv)
            reader.ReadStartElement()
            reader.MoveToContent()
            Dim method = GetType(TecdocToCat).GetMethod(reader.LocalName)
            If method Is Nothing Then Throw New ArgumentException("unknown operation " & reader.LocalName)
            Dim result = Reply(method, If(method.GetParameters().Length = 0, Nothing,
                CType(Serializer(method, False).Deserialize(reader, SoapEnc), Object())(0)))
            body = Sub(writer) Serializer(method, True).Serialize(writer, New Object() {result}, Nothing, SoapEnc)
        Catch ex As Exception
            context.Response.StatusCode = 500
            body = Sub(writer)
                       writer.WriteStartElement("s", "Fault", SoapEnv)
                       writer.WriteElementString("faultcode", "s:Client")
                       writer.WriteElementString("faultstring", ex.Message)
                       writer.WriteEndElement()
                   End Sub
        End Try
        Dim buffer As New IO.MemoryStream()
        Using writer = XmlWriter.Create(buffer)
            writer.WriteStartElement("s", "Envelope", SoapEnv)
            writer.WriteStartElement("s", "Body", SoapEnv)
            body(writer)
            writer.WriteEndElement()
            writer.WriteEndElement()
        End Using
        answered += 1
        context.Response.ContentType = "text/xml; charset=utf-8"
        context.Response.OutputStream.Write(buffer.ToArray())
        context.Response.Close()
    End Sub

    ' The request part in0, or the reply part <operation>Return, as SOAP-encoded members.
    Private Function Serializer(ByVal method As MethodInfo, ByVal reply As Boolean) As XmlSerializer
        Dim key = method.Name & If(reply, "Response", "")
        If Not serializers.ContainsKey(key) Then
            Dim members = If(reply,
                {New XmlReflectionMember With {.MemberName = method.Name & "Return", .MemberType = method.ReturnType}},
                {New XmlReflectionMember With {.MemberName = "in0", .MemberType = method.GetParameters()(0).ParameterType}})
            Dim mapping = New SoapReflectionImporter().ImportMembersMapping(key, ContractNs, members, True, True)
            serializers(key) = XmlSerializer.FromMappings({mapping})(0)
        End If
        Return serializers(key)
    End Function

    Private Function Reply(ByVal method As MethodInfo, ByVal request As Object) As Object
        Select Case method.Name
            Case "getLoad" : Return answered
            Case "getTarget" : Return target
        End Select
        Dim response = Activator.CreateInstance(method.ReturnType)
        Dim seq = Activator.CreateInstance(method.ReturnType.GetProperty("data").PropertyType)
        Dim rowType = seq.GetType().GetProperty("array").PropertyType.GetElementType()
        Dim keys = request.GetType().GetProperties()
        For Each key In keys
            Dim value = key.GetValue(request)
            If value Is Nothing OrElse "".Equals(value) OrElse (TypeOf value Is Array AndAlso value.Length = 0) Then
                Throw New ArgumentException(key.Name & " is empty")
            End If
        Next
        If method.Name = "addDynamicAddress" Then
            rows.Add(New DynamicAddressRecord With {.address = request.address})
            keys = New PropertyInfo() {}
        End If
        Dim selected = rows.Where(Function(row) row.GetType() Is rowType AndAlso
            keys.All(Function(key) Matches(row, key.Name, key.GetValue(request)))).ToArray()
        Dim array = System.Array.CreateInstance(rowType, selected.Length)
        System.Array.Copy(selected, array, selected.Length)
        seq.array = array
        seq.empty = selected.Length = 0
        response.data = seq
        Return response
    End Function

    ' xIds match field xId against the list, term and pattern any text field, xFrom and xTo
    ' bound field x; any other key must equal the field of its own name.
    Private Shared Function Matches(ByVal row As Object, ByVal key As String, ByVal value As Object) As Boolean
        If key = "term" OrElse key = "pattern" Then
            Return row.GetType().GetProperties().Any(Function(field) field.PropertyType Is GetType(String) AndAlso
                If(CStr(field.GetValue(row)), "").Contains(CStr(value), StringComparison.OrdinalIgnoreCase))
        ElseIf TypeOf value Is Array Then
            Dim field = Read(row, key.Substring(0, key.Length - 1))
            Return CType(value, Array).Cast(Of Object)().Any(Function(item) Equal(field, item))
        ElseIf key.EndsWith("From") Then
            Dim field = Read(row, key.Substring(0, key.Length - 4))
            Return IsNumeric(field) AndAlso CDbl(field) >= CDbl(value)
        ElseIf key.EndsWith("To") Then
            Dim field = Read(row, key.Substring(0, key.Length - 2))
            Return IsNumeric(field) AndAlso CDbl(field) <= CDbl(value)
        End If
        Return Equal(Read(row, key), value)
    End Function

    Private Shared Function Read(ByVal row As Object, ByVal field As String) As Object
        Return row.GetType().GetProperty(field).GetValue(row)
    End Function

    ' Numbers compare as numbers, so a StringList item "12" equals the id 12.
    Private Shared Function Equal(ByVal field As Object, ByVal value As Object) As Boolean
        If IsNumeric(field) AndAlso IsNumeric(value) Then Return CDbl(field) = CDbl(value)
        Return Object.Equals(field, value)
    End Function
End Class
