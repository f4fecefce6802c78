' Wraps operations of the urn:usaepay SOAP service as methods on a SoapHttpClientProtocol
' subclass, each offered as a blocking function and as a pair of event-based asynchronous
' overloads. A blocking call packs its arguments into an Object array in declaration order, hands
' it with the operation name to Invoke, and casts element 0 of the returned array to the declared
' result type. An asynchronous call creates one completion delegate per operation on first use and
' keeps it in a field. It passes that delegate to InvokeAsync along with an optional userState.
' The delegate then repackages the InvokeCompletedEventArgs and raises the operation's Completed
' event. The async overloads carry no SOAP attributes: they reach the wire format only through the
' name string, which must equal the attributed function's name.
Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class usaepayService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function getTransactionStatus(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String) As <System.Xml.Serialization.SoapElementAttribute("getTransactionStatusReturn")> TransactionResponse
        ' Invoke finds the SOAP metadata by reflecting on the method named in the string, so that
        ' string must stay equal to this function's name. The array positions map onto the
        ' parameters in order, Token then RefNum. RefNum is a String marked xsd:integer, so it
        ' must hold decimal digits; being a String, it is not bounded by the Int32 or Int64 range.
        Dim results() As Object = Me.Invoke("getTransactionStatus", New Object() {Token, RefNum})
        ' Element 0 is the value read from the getTransactionStatusReturn element. A SOAP fault or
        ' transport error is thrown from Invoke, so this cast only runs on a successful reply.
        Return CType(results(0),TransactionResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getTransactionStatusAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String)
        ' With Nothing as userState, the completion event cannot tell this call apart from other
        ' getTransactionStatus calls pending on the same instance.
        Me.getTransactionStatusAsync(Token, RefNum, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getTransactionStatusAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal userState As Object)
        ' The delegate is built on the first asynchronous call and kept, so every later
        ' getTransactionStatusAsync on this instance reuses the same callback instead of
        ' allocating one each time.
        If (Me.getTransactionStatusOperationCompleted Is Nothing) Then
            Me.getTransactionStatusOperationCompleted = AddressOf Me.OngetTransactionStatusOperationCompleted
        End If
        ' InvokeAsync returns at once without a result. The callback later runs with an
        ' InvokeCompletedEventArgs, posted through the synchronization context captured at this
        ' call, which in a UI app is the calling thread. userState travels untouched into that
        ' args object and can also be given to CancelAsync to stop this call.
        Me.InvokeAsync("getTransactionStatus", New Object() {Token, RefNum}, Me.getTransactionStatusOperationCompleted, userState)
    End Sub
    
    Private Sub OngetTransactionStatusOperationCompleted(ByVal arg As Object)
        ' The event's hidden backing delegate is Nothing while no handler is attached. In that
        ' case the reply, including any error or cancellation, is silently dropped, so attach
        ' handlers before starting the call.
        If (Not (Me.getTransactionStatusCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands its callback an InvokeCompletedEventArgs boxed as Object, which is
            ' why this narrowing cast is needed.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are all forwarded. A failed call therefore
            ' still raises the event, with the exception in Error rather than thrown on this
            ' thread.
            RaiseEvent getTransactionStatusCompleted(Me, New getTransactionStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function moveCustomer(ByVal MoveFromToken As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String, ByVal MoveToToken As ueSecurityToken) As <System.Xml.Serialization.SoapElementAttribute("moveCustomerReturn", DataType:="integer")> String
        ' Two security tokens are sent, MoveFromToken first and MoveToToken last, with CustNum
        ' between them. Swapping the array entries would put each token in the other's slot
        ' without any compile-time error, since both have the same type.
        Dim results() As Object = Me.Invoke("moveCustomer", New Object() {MoveFromToken, CustNum, MoveToToken})
        ' The return is declared xsd:integer but typed String, so the reply arrives as digit text:
        ' a returned 1234 comes back as "1234" and must be parsed before any arithmetic.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub moveCustomerAsync(ByVal MoveFromToken As ueSecurityToken, ByVal CustNum As String, ByVal MoveToToken As ueSecurityToken)
        ' The four-argument overload is a shortcut with no userState; it shares the cached
        ' callback below.
        Me.moveCustomerAsync(MoveFromToken, CustNum, MoveToToken, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub moveCustomerAsync(ByVal MoveFromToken As ueSecurityToken, ByVal CustNum As String, ByVal MoveToToken As ueSecurityToken, ByVal userState As Object)
        If (Me.moveCustomerOperationCompleted Is Nothing) Then
            Me.moveCustomerOperationCompleted = AddressOf Me.OnmoveCustomerOperationCompleted
        End If
        ' The argument array must keep the same order as in moveCustomer, because the metadata for
        ' this call is taken from that function by name.
        Me.InvokeAsync("moveCustomer", New Object() {MoveFromToken, CustNum, MoveToToken}, Me.moveCustomerOperationCompleted, userState)
    End Sub
    
    Private Sub OnmoveCustomerOperationCompleted(ByVal arg As Object)
        ' No handler means the moveCustomer result string is discarded along with any error.
        If (Not (Me.moveCustomerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent moveCustomerCompleted(Me, New moveCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function lookupCardToken(ByVal Token As ueSecurityToken, ByVal Lookup As String) As <System.Xml.Serialization.SoapElementAttribute("lookupCardTokenReturn")> CreditCardToken
        ' Lookup has no integer data type, unlike the RefNum parameters elsewhere here, so any
        ' text is serialized as it stands.
        Dim results() As Object = Me.Invoke("lookupCardToken", New Object() {Token, Lookup})
        ' The cast to CreditCardToken is a reference conversion. A reply element of another type
        ' would throw InvalidCastException here rather than inside Invoke.
        Return CType(results(0),CreditCardToken)
    End Function
    
    '''<remarks/>
    Public Overloads Sub lookupCardTokenAsync(ByVal Token As ueSecurityToken, ByVal Lookup As String)
        Me.lookupCardTokenAsync(Token, Lookup, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub lookupCardTokenAsync(ByVal Token As ueSecurityToken, ByVal Lookup As String, ByVal userState As Object)
        ' Same lazy one-time delegate setup as the other operations; the field is per operation,
        ' so each Completed event gets its own callback.
        If (Me.lookupCardTokenOperationCompleted Is Nothing) Then
            Me.lookupCardTokenOperationCompleted = AddressOf Me.OnlookupCardTokenOperationCompleted
        End If
        Me.InvokeAsync("lookupCardToken", New Object() {Token, Lookup}, Me.lookupCardTokenOperationCompleted, userState)
    End Sub
    
    Private Sub OnlookupCardTokenOperationCompleted(ByVal arg As Object)
        ' Skips work when nobody listens, so a lookupCardToken fault goes unreported unless a
        ' handler is attached.
        If (Not (Me.lookupCardTokenCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent lookupCardTokenCompleted(Me, New lookupCardTokenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function pauseBatchUpload(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal UploadRefNum As String) As <System.Xml.Serialization.SoapElementAttribute("pauseBatchUploadReturn")> Boolean
        ' UploadRefNum is sent as xsd:integer text. The same parameter shape is used by
        ' runBatchUpload further down, but only the operation name decides which action the server
        ' takes.
        Dim results() As Object = Me.Invoke("pauseBatchUpload", New Object() {Token, UploadRefNum})
        ' The reply is converted from Object to Boolean. A VB conversion of Nothing to Boolean
        ' yields False, so a missing value reads the same as an explicit false reply.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub pauseBatchUploadAsync(ByVal Token As ueSecurityToken, ByVal UploadRefNum As String)
        Me.pauseBatchUploadAsync(Token, UploadRefNum, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub pauseBatchUploadAsync(ByVal Token As ueSecurityToken, ByVal UploadRefNum As String, ByVal userState As Object)
        If (Me.pauseBatchUploadOperationCompleted Is Nothing) Then
            Me.pauseBatchUploadOperationCompleted = AddressOf Me.OnpauseBatchUploadOperationCompleted
        End If
        ' The name string "pauseBatchUpload" is repeated here. Renaming the function without
        ' changing this literal would break only the asynchronous path.
        Me.InvokeAsync("pauseBatchUpload", New Object() {Token, UploadRefNum}, Me.pauseBatchUploadOperationCompleted, userState)
    End Sub
    
    Private Sub OnpauseBatchUploadOperationCompleted(ByVal arg As Object)
        If (Not (Me.pauseBatchUploadCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args wrap the Boolean reply with the error and cancel flags of this call.
            RaiseEvent pauseBatchUploadCompleted(Me, New pauseBatchUploadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function postAuth(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject) As <System.Xml.Serialization.SoapElementAttribute("postAuthReturn")> TransactionResponse
        ' Params is a TransactionRequestObject written as a SOAP-encoded struct; postAuth,
        ' runCredit and runCheckCredit differ only in the operation name they send with it.
        Dim results() As Object = Me.Invoke("postAuth", New Object() {Token, Params})
        Return CType(results(0),TransactionResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub postAuthAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject)
        Me.postAuthAsync(Token, Params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub postAuthAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject, ByVal userState As Object)
        If (Me.postAuthOperationCompleted Is Nothing) Then
            Me.postAuthOperationCompleted = AddressOf Me.OnpostAuthOperationCompleted
        End If
        ' The Params object is referenced, not serialized, until InvokeAsync processes it, so it
        ' should not be changed by the caller while the call is pending.
        Me.InvokeAsync("postAuth", New Object() {Token, Params}, Me.postAuthOperationCompleted, userState)
    End Sub
    
    Private Sub OnpostAuthOperationCompleted(ByVal arg As Object)
        If (Not (Me.postAuthCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the TransactionResponse result with the call's error and cancel state.
            RaiseEvent postAuthCompleted(Me, New postAuthCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function quickUpdateCustomer(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String, ByVal UpdateData() As FieldValue) As <System.Xml.Serialization.SoapElementAttribute("quickUpdateCustomerReturn")> Boolean
        ' Three values are sent in order: Token, CustNum as xsd:integer text, and UpdateData as a
        ' SOAP-encoded array of FieldValue. An empty array is still sent as an array with no
        ' items.
        Dim results() As Object = Me.Invoke("quickUpdateCustomer", New Object() {Token, CustNum, UpdateData})
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub quickUpdateCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal UpdateData() As FieldValue)
        Me.quickUpdateCustomerAsync(Token, CustNum, UpdateData, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub quickUpdateCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal UpdateData() As FieldValue, ByVal userState As Object)
        If (Me.quickUpdateCustomerOperationCompleted Is Nothing) Then
            Me.quickUpdateCustomerOperationCompleted = AddressOf Me.OnquickUpdateCustomerOperationCompleted
        End If
        ' Same array order as quickUpdateCustomer, as the metadata lookup by name requires.
        Me.InvokeAsync("quickUpdateCustomer", New Object() {Token, CustNum, UpdateData}, Me.quickUpdateCustomerOperationCompleted, userState)
    End Sub
    
    Private Sub OnquickUpdateCustomerOperationCompleted(ByVal arg As Object)
        If (Not (Me.quickUpdateCustomerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Boolean reply goes into the typed args unchanged.
            RaiseEvent quickUpdateCustomerCompleted(Me, New quickUpdateCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function quickUpdateProduct(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal UpdateData() As FieldValue) As <System.Xml.Serialization.SoapElementAttribute("quickUpdateProductReturn")> Boolean
        ' ProductRefNum carries no integer data type, unlike CustNum in quickUpdateCustomer, so it
        ' is sent as free text. Otherwise the call shape matches that method.
        Dim results() As Object = Me.Invoke("quickUpdateProduct", New Object() {Token, ProductRefNum, UpdateData})
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub quickUpdateProductAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal UpdateData() As FieldValue)
        Me.quickUpdateProductAsync(Token, ProductRefNum, UpdateData, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub quickUpdateProductAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal UpdateData() As FieldValue, ByVal userState As Object)
        If (Me.quickUpdateProductOperationCompleted Is Nothing) Then
            Me.quickUpdateProductOperationCompleted = AddressOf Me.OnquickUpdateProductOperationCompleted
        End If
        ' Reuses the cached quickUpdateProduct callback after the first asynchronous call.
        Me.InvokeAsync("quickUpdateProduct", New Object() {Token, ProductRefNum, UpdateData}, Me.quickUpdateProductOperationCompleted, userState)
    End Sub
    
    Private Sub OnquickUpdateProductOperationCompleted(ByVal arg As Object)
        If (Not (Me.quickUpdateProductCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent quickUpdateProductCompleted(Me, New quickUpdateProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function refundTransaction(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal Amount As Double) As <System.Xml.Serialization.SoapElementAttribute("refundTransactionReturn")> TransactionResponse
        ' Amount travels as xsd:double. Being a Double, it is boxed into the array, so its value
        ' is copied here, and later changes to the caller's variable cannot alter this request.
        Dim results() As Object = Me.Invoke("refundTransaction", New Object() {Token, RefNum, Amount})
        Return CType(results(0),TransactionResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub refundTransactionAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal Amount As Double)
        Me.refundTransactionAsync(Token, RefNum, Amount, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub refundTransactionAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal Amount As Double, ByVal userState As Object)
        If (Me.refundTransactionOperationCompleted Is Nothing) Then
            Me.refundTransactionOperationCompleted = AddressOf Me.OnrefundTransactionOperationCompleted
        End If
        ' The boxed Amount copy is made at this line, before InvokeAsync starts, so the request
        ' holds the value passed in.
        Me.InvokeAsync("refundTransaction", New Object() {Token, RefNum, Amount}, Me.refundTransactionOperationCompleted, userState)
    End Sub
    
    Private Sub OnrefundTransactionOperationCompleted(ByVal arg As Object)
        If (Not (Me.refundTransactionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The TransactionResponse and any error reach the handler through these typed args.
            RaiseEvent refundTransactionCompleted(Me, New refundTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function renderReceipt(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal ReceiptRefNum As String, ByVal ContentType As String) As <System.Xml.Serialization.SoapElementAttribute("renderReceiptReturn")> String
        ' RefNum and ReceiptRefNum are both xsd:integer text, while ContentType is a plain string.
        ' All three follow Token in this exact order.
        Dim results() As Object = Me.Invoke("renderReceipt", New Object() {Token, RefNum, ReceiptRefNum, ContentType})
        ' Returns the renderReceiptReturn string as received, without further decoding.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub renderReceiptAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal ReceiptRefNum As String, ByVal ContentType As String)
        Me.renderReceiptAsync(Token, RefNum, ReceiptRefNum, ContentType, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub renderReceiptAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal ReceiptRefNum As String, ByVal ContentType As String, ByVal userState As Object)
        If (Me.renderReceiptOperationCompleted Is Nothing) Then
            Me.renderReceiptOperationCompleted = AddressOf Me.OnrenderReceiptOperationCompleted
        End If
        ' The four user arguments and Token are packed in the same order as the synchronous call.
        Me.InvokeAsync("renderReceipt", New Object() {Token, RefNum, ReceiptRefNum, ContentType}, Me.renderReceiptOperationCompleted, userState)
    End Sub
    
    Private Sub OnrenderReceiptOperationCompleted(ByVal arg As Object)
        If (Not (Me.renderReceiptCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent renderReceiptCompleted(Me, New renderReceiptCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function renderReceiptByName(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal ReceiptName As String, ByVal ContentType As String) As <System.Xml.Serialization.SoapElementAttribute("renderReceiptByNameReturn")> String
        ' Differs from renderReceipt only in the third value: ReceiptName is plain text where
        ' renderReceipt sends an integer-typed ReceiptRefNum.
        Dim results() As Object = Me.Invoke("renderReceiptByName", New Object() {Token, RefNum, ReceiptName, ContentType})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub renderReceiptByNameAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal ReceiptName As String, ByVal ContentType As String)
        Me.renderReceiptByNameAsync(Token, RefNum, ReceiptName, ContentType, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub renderReceiptByNameAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal ReceiptName As String, ByVal ContentType As String, ByVal userState As Object)
        If (Me.renderReceiptByNameOperationCompleted Is Nothing) Then
            Me.renderReceiptByNameOperationCompleted = AddressOf Me.OnrenderReceiptByNameOperationCompleted
        End If
        ' Uses its own cached callback, separate from renderReceipt's.
        Me.InvokeAsync("renderReceiptByName", New Object() {Token, RefNum, ReceiptName, ContentType}, Me.renderReceiptByNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnrenderReceiptByNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.renderReceiptByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent renderReceiptByNameCompleted(Me, New renderReceiptByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function runBatchUpload(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal UploadRefNum As String) As <System.Xml.Serialization.SoapElementAttribute("runBatchUploadReturn")> Boolean
        ' Same shape and Boolean conversion as pauseBatchUpload; a Nothing reply also becomes
        ' False here.
        Dim results() As Object = Me.Invoke("runBatchUpload", New Object() {Token, UploadRefNum})
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub runBatchUploadAsync(ByVal Token As ueSecurityToken, ByVal UploadRefNum As String)
        Me.runBatchUploadAsync(Token, UploadRefNum, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub runBatchUploadAsync(ByVal Token As ueSecurityToken, ByVal UploadRefNum As String, ByVal userState As Object)
        If (Me.runBatchUploadOperationCompleted Is Nothing) Then
            Me.runBatchUploadOperationCompleted = AddressOf Me.OnrunBatchUploadOperationCompleted
        End If
        ' Repeats the literal "runBatchUpload", which must match the function name for the
        ' metadata lookup.
        Me.InvokeAsync("runBatchUpload", New Object() {Token, UploadRefNum}, Me.runBatchUploadOperationCompleted, userState)
    End Sub
    
    Private Sub OnrunBatchUploadOperationCompleted(ByVal arg As Object)
        If (Not (Me.runBatchUploadCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent runBatchUploadCompleted(Me, New runBatchUploadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function runCredit(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject) As <System.Xml.Serialization.SoapElementAttribute("runCreditReturn")> TransactionResponse
        ' Same call shape as postAuth; only the operation name string selects this action on the
        ' server.
        Dim results() As Object = Me.Invoke("runCredit", New Object() {Token, Params})
        Return CType(results(0),TransactionResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub runCreditAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject)
        Me.runCreditAsync(Token, Params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub runCreditAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject, ByVal userState As Object)
        If (Me.runCreditOperationCompleted Is Nothing) Then
            Me.runCreditOperationCompleted = AddressOf Me.OnrunCreditOperationCompleted
        End If
        ' The name literal here is the only thing separating this request from runCheckCredit's.
        Me.InvokeAsync("runCredit", New Object() {Token, Params}, Me.runCreditOperationCompleted, userState)
    End Sub
    
    Private Sub OnrunCreditOperationCompleted(ByVal arg As Object)
        If (Not (Me.runCreditCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent runCreditCompleted(Me, New runCreditCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function runCheckCredit(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject) As <System.Xml.Serialization.SoapElementAttribute("runCheckCreditReturn")> TransactionResponse
        ' Identical in shape to runCredit. When copying such blocks, change the name in Invoke,
        ' InvokeAsync and the callback together.
        Dim results() As Object = Me.Invoke("runCheckCredit", New Object() {Token, Params})
        Return CType(results(0),TransactionResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub runCheckCreditAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject)
        Me.runCheckCreditAsync(Token, Params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub runCheckCreditAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject, ByVal userState As Object)
        If (Me.runCheckCreditOperationCompleted Is Nothing) Then
            Me.runCheckCreditOperationCompleted = AddressOf Me.OnrunCheckCreditOperationCompleted
        End If
        ' Reuses the runCheckCredit delegate cached on first use.
        Me.InvokeAsync("runCheckCredit", New Object() {Token, Params}, Me.runCheckCreditOperationCompleted, userState)
    End Sub
    
    Private Sub OnrunCheckCreditOperationCompleted(ByVal arg As Object)
        If (Not (Me.runCheckCreditCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent runCheckCreditCompleted(Me, New runCheckCreditCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function runCustomerTransaction(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal PaymentMethodID As String, ByVal Parameters As CustomerTransactionRequest) As <System.Xml.Serialization.SoapElementAttribute("runCustomerTransactionReturn")> TransactionResponse
        ' Four values follow in order: Token, then CustNum and PaymentMethodID, both xsd:integer
        ' text, then the CustomerTransactionRequest. Swapping the two integer strings would not be
        ' caught by the compiler, since both are String.
        Dim results() As Object = Me.Invoke("runCustomerTransaction", New Object() {Token, CustNum, PaymentMethodID, Parameters})
        Return CType(results(0),TransactionResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub runCustomerTransactionAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal PaymentMethodID As String, ByVal Parameters As CustomerTransactionRequest)
        Me.runCustomerTransactionAsync(Token, CustNum, PaymentMethodID, Parameters, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub runCustomerTransactionAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal PaymentMethodID As String, ByVal Parameters As CustomerTransactionRequest, ByVal userState As Object)
        If (Me.runCustomerTransactionOperationCompleted Is Nothing) Then
            Me.runCustomerTransactionOperationCompleted = AddressOf Me.OnrunCustomerTransactionOperationCompleted
        End If
        ' The array mirrors runCustomerTransaction exactly, because InvokeAsync takes its
        ' parameter metadata from that function by name.
        Me.InvokeAsync("runCustomerTransaction", New Object() {Token, CustNum, PaymentMethodID, Parameters}, Me.runCustomerTransactionOperationCompleted, userState)
    End Sub
    
    Private Sub OnrunCustomerTransactionOperationCompleted(ByVal arg As Object)
        If (Not (Me.runCustomerTransactionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Delivers the TransactionResponse, or the fault in Error, to
            ' runCustomerTransactionCompleted handlers.
            RaiseEvent runCustomerTransactionCompleted(Me, New runCustomerTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
