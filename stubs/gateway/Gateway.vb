' A plain stand-in for the payment gateway, not the real service: it answers the SOAP calls of the
' stage and dallanor proxies on 127.0.0.1 and simulates one POS device in memory. It takes each
' operation's signature and types from the project's own proxy classes.
Imports System.Net
Imports System.Reflection
Imports System.Security.Cryptography
Imports System.Text
Imports System.Threading
Imports System.Xml
Imports System.Xml.Serialization

Public Class Gateway

    Const SoapNs = "http://schemas.xmlsoap.org/soap/envelope/"
    Const EncodingStyle = "http://schemas.xmlsoap.org/soap/encoding/"
    ' Polls of a checkout or signature request that report "working" before it is "done".
    Const WorkingPolls = 2

    Private Class PosRequest
        Public Status As String = "working"
        Public Polls As Integer
        Public Working As String
        Public Done As String
    End Class

    Private ReadOnly services As New Dictionary(Of String, Type) From {
        {"/soap/gate/3EEFC704", GetType(posExample.stage.usaepayService)},
        {"/soap/gate/21A44C5E", GetType(posExample.dallanor.usaepayService)}}
    Private ReadOnly listener As New HttpListener
    Private ReadOnly sourceKey As String
    Private ReadOnly pin As String
    Private registered As Boolean
    ' Set, the device takes a new pin only after one status query has found it "pending".
    Public PinEnteredLate As Boolean
    Private pending As Boolean
    Private screenMessage As String = ""
    Private lastId As Integer = 1000
    Private ReadOnly requests As New Dictionary(Of String, PosRequest)

    Public Sub New(port As Integer, sourceKey As String, pin As String)
        Me.sourceKey = sourceKey
        Me.pin = pin
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
    End Sub

    Public Shared Sub Main(args As String())
        Dim gw As New Gateway(If(args.Length > 0, CInt(args(0)), 8088), If(args.Length > 1, args(1), "YOUR_SOURCE_KEY"), If(args.Length > 2, args(2), "1234"))
        gw.Start()
        Console.WriteLine("gateway stand-in listening on " & gw.listener.Prefixes(0))
        Thread.Sleep(Timeout.Infinite)
    End Sub

    Public Sub Start()
        listener.Start()
        Dim serve As New Thread(
            Sub()
                Try
                    Do
                        Handle(listener.GetContext())
                    Loop
                Catch ex As HttpListenerException
                    ' Stop closed the listener.
                End Try
            End Sub)
        serve.IsBackground = True
        serve.Start()
    End Sub

    Public Sub [Stop]()
        listener.Close()
    End Sub

    Private Sub Handle(context As HttpListenerContext)
        Dim method As MethodInfo = Nothing
        Dim reply As Object = Nothing
        Dim fault As String = Nothing
        Try
            Dim service As Type = Nothing
            If Not services.TryGetValue(context.Request.Url.AbsolutePath, service) Then Throw New Exception("No service at " & context.Request.Url.AbsolutePath)
            Dim reader = XmlReader.Create(context.Request.InputStream)
            reader.ReadToFollowing("Body", SoapNs)
            reader.ReadStartElement()
            reader.MoveToContent()
            method = service.GetMethod(reader.LocalName)
            If method Is Nothing Then Throw New Exception("Unknown operation " & reader.LocalName)
            Dim args = CType(Serializer(method, False).Deserialize(reader, EncodingStyle), Object())
            CheckToken(args(0))
            reply = Answer(method, args)
        Catch ex As Exception
            fault = ex.Message
        End Try
        Console.WriteLine(If(method Is Nothing, "?", method.Name) & If(fault Is Nothing, "", " -> fault: " & fault))

        context.Response.ContentType = "text/xml; charset=utf-8"
        If fault IsNot Nothing Then context.Response.StatusCode = 500
        Using writer = XmlWriter.Create(context.Response.OutputStream, New XmlWriterSettings With {.Encoding = New UTF8Encoding(False)})
            writer.WriteStartElement("soap", "Envelope", SoapNs)
            writer.WriteAttributeString("xmlns", "soapenc", Nothing, EncodingStyle)
            writer.WriteAttributeString("xmlns", "xsi", Nothing, "http://www.w3.org/2001/XMLSchema-instance")
            writer.WriteAttributeString("xmlns", "xsd", Nothing, "http://www.w3.org/2001/XMLSchema")
            writer.WriteStartElement("soap", "Body", SoapNs)
            If fault Is Nothing Then
                writer.WriteAttributeString("soap", "encodingStyle", SoapNs, EncodingStyle)
                Serializer(method, True).Serialize(writer, New Object() {reply}, Nothing, EncodingStyle)
            Else
                writer.WriteStartElement("soap", "Fault", SoapNs)
                writer.WriteElementString("faultcode", "soap:Server")
                writer.WriteElementString("faultstring", fault)
                writer.WriteElementString("detail", "")
                writer.WriteEndElement()
            End If
            writer.WriteEndElement()
            writer.WriteEndElement()
        End Using
        context.Response.Close()
    End Sub

    ' The RPC/encoded message of an operation, as the proxy's own method declares it: the
    ' request element holds the parameters, the xxxResponse element holds the return value.
    Private Shared Function Serializer(method As MethodInfo, response As Boolean) As XmlSerializer
        Dim importer As New SoapReflectionImporter()
        importer.IncludeTypes(method.DeclaringType)
        Dim members As New List(Of XmlReflectionMember)
        If response Then
            members.Add(New XmlReflectionMember With {.MemberName = method.Name & "Return", .MemberType = method.ReturnType, .SoapAttributes = New SoapAttributes(method.ReturnTypeCustomAttributes)})
        Else
            For Each p In method.GetParameters()
                members.Add(New XmlReflectionMember With {.MemberName = p.Name, .MemberType = p.ParameterType, .SoapAttributes = New SoapAttributes(p)})
            Next
        End If
        Dim mapping = importer.ImportMembersMapping(method.Name & If(response, "Response", ""), "urn:usaepay", members.ToArray(), True, True)
        Return XmlSerializer.FromMappings(New XmlMapping() {mapping})(0)
    End Function

    ' PinHash.HashValue is the MD5 of SourceKey & Seed & Pin, as lowercase hex.
    Private Sub CheckToken(token As Object)
        If token Is Nothing OrElse String.IsNullOrEmpty(token.SourceKey) Then Throw New Exception("Invalid source key")
        Dim hash As Object = token.PinHash
        If token.SourceKey <> sourceKey OrElse hash Is Nothing OrElse hash.Type <> "md5" Then Throw New Exception("Invalid source key")
        Dim bytes As Byte()
        Using hasher = MD5.Create()
            bytes = hasher.ComputeHash(Encoding.UTF8.GetBytes(sourceKey & hash.Seed & pin))
        End Using
        If hash.HashValue <> String.Concat(bytes.Select(Function(b) b.ToString("x2"))) Then Throw New Exception("Invalid pin hash")
    End Sub

    Private Function NewId() As String
        lastId += 1
        Return lastId.ToString()
    End Function

    Private Function Answer(method As MethodInfo, args As Object()) As Object
        Select Case method.Name
            Case "getRegistrationPin"
                ' The simulated device takes the new pin and registers, at once unless PinEnteredLate.
                Dim regPin = NewId()
                pending = PinEnteredLate
                registered = Not pending
                Console.WriteLine("device registered with pin " & regPin)
                Return regPin
            Case "getPosDevice"
                Dim device As Object = Activator.CreateInstance(method.ReturnType)
                device.State = "not registered"
                If registered Then
                    device.State = "online"
                    device.Model = "Simulated POS"
                    device.SerialNum = "SIM-0001"
                    device.DeviceIP = "127.0.0.1"
                End If
                If pending Then
                    device.State = "pending"
                    pending = False
                    registered = True
                End If
                Return device
            Case "deletePosDeviceRegistration", "clearPosDeviceScreen", "displayPosDeviceScreen", "getPosDeviceScreen"
                If Not registered Then Throw New Exception("No device registered")
                If method.Name = "deletePosDeviceRegistration" Then registered = False
                If method.Name = "clearPosDeviceScreen" Then screenMessage = ""
                If method.Name = "displayPosDeviceScreen" Then screenMessage = args(1) & ": " & args(2)
                Console.WriteLine("device screen: " & screenMessage)
                Return If(method.Name = "getPosDeviceScreen", screenMessage, "ok")
            Case "startCheckOut"
                Dim request As Object = args(1)
                Dim lines = If(request.LineItems Is Nothing, 0, request.LineItems.Length)
                Dim what = String.Format("${0:0.00}, {1} line items, {2}", request.Details.Amount, lines, If(request.ManuallyKey, "manually keyed", "card swiped"))
                Return NewRequest(New PosRequest With {.Working = "Waiting for customer: " & what, .Done = "Approved: " & what})
            Case "requestSignature"
                Return NewRequest(New PosRequest With {.Working = "Waiting for signature: " & args(1), .Done = "Signed: " & args(2)})
            Case "getCheckOutStatus", "getSignatureStatus", "cancelCheckOut"
                Dim request = Find(args(1))
                If method.Name = "cancelCheckOut" Then
                    If request.Status = "working" Then request.Status = "cancelled"
                    Return "ok"
                End If
                If request.Status = "working" Then
                    ' In this stub, each poll of a working request counts up, and the third poll
                    ' turns it to done, with no customer involved. The real gateway reports a
                    ' checkout done only once the customer has acted at the device.
                    request.Polls += 1
                    If request.Polls > WorkingPolls Then request.Status = "done"
                End If
                Dim status As Object = Activator.CreateInstance(method.ReturnType)
                status.Status = request.Status
                status.Detail = If(request.Status = "working", request.Working, If(request.Status = "done", request.Done, "Cancelled"))
                If method.Name = "getSignatureStatus" AndAlso request.Status = "done" Then status.Signature = Convert.ToBase64String(Encoding.ASCII.GetBytes("signed " & args(1)))
                Return status
        End Select
        Return Plain(method.ReturnType, args)
    End Function

    Private Function NewRequest(request As PosRequest) As String
        Dim id = NewId()
        requests(id) = request
        Return id
    End Function

    Private Function Find(id As String) As PosRequest
        If id Is Nothing OrElse Not requests.ContainsKey(id) Then Throw New Exception("Unknown RequestID " & id)
        Return requests(id)
    End Function

    ' Any other operation: a plain value of its declared return type. A TransactionResponse is
    ' approved with a new RefNum and the amount of the call.
    Private Function Plain(type As Type, args As Object()) As Object
        ' Every other operation succeeds in this stub with a fixed kind of value: a new id for a
        ' string, True, an empty array or a new object. Every TransactionResponse is approved. The
        ' real gateway answers from account and card data and can decline.
        If type Is GetType(String) Then Return NewId()
        If type Is GetType(Boolean) Then Return True
        If type.IsArray Then Return Array.CreateInstance(type.GetElementType(), 0)
        Dim reply As Object = Activator.CreateInstance(type)
        If type.Name = "TransactionResponse" Then
            reply.Result = "Approved"
            reply.ResultCode = "A"
            reply.RefNum = NewId()
            reply.AuthCode = reply.RefNum
            reply.AuthAmount = Amount(args)
            If type.GetProperty("AuthAmountSpecified") IsNot Nothing Then reply.AuthAmountSpecified = True
        End If
        Return reply
    End Function

    ' The amount of a call: an Amount argument, or the Amount of a request's Details.
    Private Shared Function Amount(args As Object()) As Double
        For Each arg In args
            If TypeOf arg Is Double Then Return arg
            Dim details = If(arg Is Nothing OrElse arg.GetType().GetProperty("Details") Is Nothing, arg, arg.Details)
            If details IsNot Nothing AndAlso details.GetType().GetProperty("Amount") IsNot Nothing Then Return details.Amount
        Next
        Return 0
    End Function

End Class
