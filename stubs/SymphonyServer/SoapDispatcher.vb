' Stand-in for the Symphony server: the SOAP side of one .asmx service.
' Each operation of the stand-in class is matched to the proxy method of the same name; the
' proxy's SoapDocumentMethodAttribute gives the SOAPAction, the namespaces and the element names,
' and XmlSerializer member mappings built from its parameters read the request and write the
' response (document/literal/wrapped, SOAP 1.1), just as the proxy writes and reads them.
' An unknown SOAPAction or an exception thrown by an operation answers with a SOAP fault (500).
Imports System.Collections
Imports System.Net
Imports System.Reflection
Imports System.Text
Imports System.Xml
Imports System.Xml.Serialization
Imports System.Web.Services.Protocols

Public Class SoapDispatcher

    Private Const SoapNamespace As String = "http://schemas.xmlsoap.org/soap/envelope/"

    Private Class Operation
        Public ProxyMethod As MethodInfo
        Public StandInMethod As MethodInfo
        Public RequestSerializer As XmlSerializer
        Public ResponseSerializer As XmlSerializer
    End Class

    Private ReadOnly operations As New Dictionary(Of String, Operation)
    Private ReadOnly standIn As Object

    Public Sub New(ByVal proxyType As Type, ByVal standIn As Object)
        Me.standIn = standIn
        Dim importer As New XmlReflectionImporter()
        For Each method As MethodInfo In proxyType.GetMethods(BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.DeclaredOnly)
            Dim soap As SoapDocumentMethodAttribute = CType(Attribute.GetCustomAttribute(method, GetType(SoapDocumentMethodAttribute)), SoapDocumentMethodAttribute)
            Dim implementation As MethodInfo = standIn.GetType().GetMethod(method.Name)
            If soap Is Nothing OrElse implementation Is Nothing Then Continue For

            Dim requestMembers As New List(Of XmlReflectionMember)
            Dim responseMembers As New List(Of XmlReflectionMember)
            If method.ReturnType IsNot GetType(Void) Then
                responseMembers.Add(NewMember(method.Name & "Result", method.ReturnType, method.ReturnTypeCustomAttributes))
            End If
            For Each p As ParameterInfo In method.GetParameters()
                Dim member As XmlReflectionMember = NewMember(p.Name, If(p.ParameterType.IsByRef, p.ParameterType.GetElementType(), p.ParameterType), p)
                requestMembers.Add(member)
                If p.ParameterType.IsByRef Then responseMembers.Add(member)
            Next
            Dim requestMapping As XmlMembersMapping = importer.ImportMembersMapping(If(String.IsNullOrEmpty(soap.RequestElementName), method.Name, soap.RequestElementName), soap.RequestNamespace, requestMembers.ToArray(), True)
            Dim responseMapping As XmlMembersMapping = importer.ImportMembersMapping(If(String.IsNullOrEmpty(soap.ResponseElementName), method.Name & "Response", soap.ResponseElementName), soap.ResponseNamespace, responseMembers.ToArray(), True)
            requestMapping.SetKey(soap.Action & ":Request")
            responseMapping.SetKey(soap.Action & ":Response")
            Dim serializers() As XmlSerializer = XmlSerializer.FromMappings(New XmlMapping() {requestMapping, responseMapping})

            Dim op As New Operation()
            op.ProxyMethod = method
            op.StandInMethod = implementation
            op.RequestSerializer = serializers(0)
            op.ResponseSerializer = serializers(1)
            operations(soap.Action) = op
        Next
    End Sub

    Private Shared Function NewMember(ByVal name As String, ByVal type As Type, ByVal attributes As ICustomAttributeProvider) As XmlReflectionMember
        Dim m As New XmlReflectionMember()
        m.MemberName = name
        m.MemberType = type
        m.XmlAttributes = New XmlAttributes(attributes)
        Return m
    End Function

    ''' <summary>
    ''' Every request is read as a SOAP 1.1 POST that carries a SOAPAction header, so a SOAP 1.2
    ''' request (which has no such header) or a GET for the help page or ?WSDL gets a fault with
    ''' status 500 here, unlike an ASP.NET .asmx service, which answers those too.
    ''' </summary>
    Public Sub Handle(ByVal context As HttpListenerContext)
        Dim action As String = If(context.Request.Headers("SOAPAction"), "").Trim().Trim(""""c)
        Dim sak As String = Nothing
        Try
            Dim op As Operation = Nothing
            If Not operations.TryGetValue(action, op) Then Throw New InvalidOperationException("Unknown SOAPAction '" & action & "'")

            Dim request As New XmlDocument()
            request.Load(context.Request.InputStream)
            Dim body As XmlElement = CType(request.DocumentElement.GetElementsByTagName("Body", SoapNamespace)(0), XmlElement)
            Dim payload As XmlElement = body.ChildNodes.OfType(Of XmlElement)().First()
            Dim values() As Object = CType(op.RequestSerializer.Deserialize(New XmlNodeReader(payload)), Object())
            If values.Length > 0 AndAlso TypeOf values(0) Is String Then sak = CStr(values(0))

            Dim parameters() As ParameterInfo = op.StandInMethod.GetParameters()
            Dim args(parameters.Length - 1) As Object
            For i As Integer = 0 To args.Length - 1
                args(i) = ConvertTo(values(i), parameters(i).ParameterType)
            Next
            Dim result As Object
            Try
                result = op.StandInMethod.Invoke(standIn, args)
            Catch ex As TargetInvocationException
                Throw ex.InnerException
            End Try

            Dim outputs As New List(Of Object)
            If op.ProxyMethod.ReturnType IsNot GetType(Void) Then outputs.Add(ConvertTo(result, op.ProxyMethod.ReturnType))
            Dim proxyParameters() As ParameterInfo = op.ProxyMethod.GetParameters()
            For i As Integer = 0 To proxyParameters.Length - 1
                If proxyParameters(i).ParameterType.IsByRef Then outputs.Add(ConvertTo(args(i), proxyParameters(i).ParameterType.GetElementType()))
            Next
            SymphonyData.SaveChanges()

            Reply(context, 200, Sub(w) op.ResponseSerializer.Serialize(w, outputs.ToArray()))
            Console.WriteLine("{0:HH:mm:ss} {1}", Now, op.ProxyMethod.Name)
        Catch ex As Exception
            SymphonyData.RejectChanges()
            If sak IsNot Nothing Then SymphonyData.SetLastError(sak, ex.Message)
            Console.WriteLine("{0:HH:mm:ss} fault for '{1}': {2}", Now, action, ex)
            Reply(context, 500, Sub(w)
                                    w.WriteStartElement("soap", "Fault", SoapNamespace)
                                    w.WriteElementString("faultcode", "", "soap:Server")
                                    w.WriteElementString("faultstring", "", ex.Message)
                                    w.WriteEndElement()
                                End Sub)
        End Try
    End Sub

    ''' <summary>Writes a SOAP 1.1 envelope whose body the given writer fills.</summary>
    Private Shared Sub Reply(ByVal context As HttpListenerContext, ByVal status As Integer, ByVal writeBody As Action(Of XmlWriter))
        Dim buffer As New MemoryStream()
        Using w As XmlWriter = XmlWriter.Create(buffer, New XmlWriterSettings() With {.Encoding = New UTF8Encoding(False)})
            w.WriteStartDocument()
            w.WriteStartElement("soap", "Envelope", SoapNamespace)
            w.WriteAttributeString("xmlns", "xsi", Nothing, "http://www.w3.org/2001/XMLSchema-instance")
            w.WriteAttributeString("xmlns", "xsd", Nothing, "http://www.w3.org/2001/XMLSchema")
            w.WriteStartElement("soap", "Body", SoapNamespace)
            writeBody(w)
            w.WriteEndElement()
            w.WriteEndElement()
        End Using
        context.Response.StatusCode = status
        context.Response.ContentType = "text/xml; charset=utf-8"
        context.Response.ContentLength64 = buffer.Length
        context.Response.OutputStream.Write(buffer.ToArray(), 0, CInt(buffer.Length))
        context.Response.Close()
    End Sub

    ''' <summary>
    ''' Between the proxy's types and the stand-in's: lists become typed arrays of the proxy's item
    ''' class, plain values are converted (for example Long to Integer).
    ''' </summary>
    Private Shared Function ConvertTo(ByVal value As Object, ByVal type As Type) As Object
        If value Is Nothing OrElse type.IsInstanceOfType(value) Then Return value
        If type.IsArray AndAlso TypeOf value Is IList Then
            Dim list As IList = CType(value, IList)
            Dim typed As Array = Array.CreateInstance(type.GetElementType(), list.Count)
            list.CopyTo(typed, 0)
            Return typed
        End If
        Return Convert.ChangeType(value, type)
    End Function

End Class
