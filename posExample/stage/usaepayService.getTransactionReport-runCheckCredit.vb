' Wraps remote SOAP operations as methods of a client proxy. Each operation has a blocking method
' that packs its arguments into an object array in declared order, sends it through the base class
' Invoke, and casts the first element of the reply array back to the declared return type. Each
' operation also has two Async overloads: the shorter forwards with a Nothing userState, and the
' longer creates a callback delegate on first use, keeps it in a per-operation field, and hands it
' to InvokeAsync. When the reply arrives, the matching private On...OperationCompleted method
' copies the base-class completion data into an operation-specific event-args object and raises
' the public Completed event. The SoapRpcMethod and SoapElement attributes set the action,
' namespaces, element names and schema types written on the wire, so editing them changes the
' messages the service receives.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace stage
    
    Partial Public Class usaepayService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Runs when an asynchronous getTransactionProfile call finishes; the base class passes the
        ''' outcome typed as Object, and it is cast to InvokeCompletedEventArgs to reach the reply
        ''' array, the error, the cancelled flag and the caller's userState.
        ''' </summary>
        Private Sub OngetTransactionProfileOperationCompleted(ByVal arg As Object)
            ' getTransactionProfileCompletedEvent is the hidden delegate field Visual Basic
            ' declares behind the getTransactionProfileCompleted event; it is Nothing while no
            ' handler is attached, so the args object is only built when someone will receive it.
            If (Not (Me.getTransactionProfileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed along instead of thrown, so a failed or cancelled
                ' call still raises the event and a handler has to look at them before using the
                ' result.
                RaiseEvent getTransactionProfileCompleted(Me, New getTransactionProfileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function getTransactionReport(ByVal Token As ueSecurityToken, ByVal StartDate As String, ByVal EndDate As String, ByVal Report As String, ByVal Format As String) As <System.Xml.Serialization.SoapElementAttribute("getTransactionReportReturn")> String
            ' Invoke blocks until the reply arrives and uses the method name string to find this
            ' method's SOAP attributes by reflection, so the string must match the method name
            ' exactly. Each array position is paired with the parameter in the same position, and
            ' a SOAP fault from the service surfaces here as a thrown exception.
            Dim results() As Object = Me.Invoke("getTransactionReport", New Object() {Token, StartDate, EndDate, Report, Format})
            ' The return value sits at index zero of the reply array; for a String result a
            ' missing value stays Nothing, so callers should not assume text came back.
            Return CType(results(0),String)
        End Function

        '''<remarks/>
        Public Overloads Sub getTransactionReportAsync(ByVal Token As ueSecurityToken, ByVal StartDate As String, ByVal EndDate As String, ByVal Report As String, ByVal Format As String)
            ' Forwards with userState Nothing, so completions of overlapping calls started through
            ' this overload cannot be told apart in the handler.
            Me.getTransactionReportAsync(Token, StartDate, EndDate, Report, Format, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub getTransactionReportAsync(ByVal Token As ueSecurityToken, ByVal StartDate As String, ByVal EndDate As String, ByVal Report As String, ByVal Format As String, ByVal userState As Object)
            ' The callback delegate is built on the first asynchronous call and cached in the
            ' field, so later calls reuse the same delegate.
            If (Me.getTransactionReportOperationCompleted Is Nothing) Then
                Me.getTransactionReportOperationCompleted = AddressOf Me.OngetTransactionReportOperationCompleted
            End If
            ' InvokeAsync returns at once and the request runs in the background; the cached
            ' delegate is called on completion through the synchronization context current at this
            ' call, so a handler attached on a UI thread runs back on that thread.
            Me.InvokeAsync("getTransactionReport", New Object() {Token, StartDate, EndDate, Report, Format}, Me.getTransactionReportOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion relay for getTransactionReport: the report string is still inside
        ''' invokeArgs.Results at index zero, and the whole array is handed to the event args rather
        ''' than a single value.
        ''' </summary>
        Private Sub OngetTransactionReportOperationCompleted(ByVal arg As Object)
            ' With no handler attached the reply is dropped here without notice, including any
            ' error it carries.
            If (Not (Me.getTransactionReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is the object given to the six-argument Async overload, or Nothing
                ' when the five-argument overload was used.
                RaiseEvent getTransactionReportCompleted(Me, New getTransactionReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function getTransactionStatus(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String) As <System.Xml.Serialization.SoapElementAttribute("getTransactionStatusReturn")> TransactionResponse
            ' RefNum is a String but the DataType setting writes it as an XML Schema integer,
            ' keeping the digits as typed with no numeric conversion on this side.
            Dim results() As Object = Me.Invoke("getTransactionStatus", New Object() {Token, RefNum})
            ' CType of Nothing to a class type yields Nothing, so a reply without a return value
            ' gives Nothing here rather than an exception.
            Return CType(results(0),TransactionResponse)
        End Function

        '''<remarks/>
        Public Overloads Sub getTransactionStatusAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String)
            ' Passes Nothing as userState; the three-argument overload does the actual dispatch.
            Me.getTransactionStatusAsync(Token, RefNum, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub getTransactionStatusAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal userState As Object)
            ' Lazy creation of the getTransactionStatus callback, as for the other operations.
            If (Me.getTransactionStatusOperationCompleted Is Nothing) Then
                Me.getTransactionStatusOperationCompleted = AddressOf Me.OngetTransactionStatusOperationCompleted
            End If
            ' The array holds two entries, Token then RefNum, matching the blocking
            ' getTransactionStatus so both paths send the same message.
            Me.InvokeAsync("getTransactionStatus", New Object() {Token, RefNum}, Me.getTransactionStatusOperationCompleted, userState)
        End Sub

        Private Sub OngetTransactionStatusOperationCompleted(ByVal arg As Object)
            ' Same handler-presence check as the other relays; with no subscriber the status reply
            ' is discarded.
            If (Not (Me.getTransactionStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The TransactionResponse is not cast here; it stays at index zero of Results for
                ' the event args to expose.
                RaiseEvent getTransactionStatusCompleted(Me, New getTransactionStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function moveCustomer(ByVal MoveFromToken As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String, ByVal MoveToToken As ueSecurityToken) As <System.Xml.Serialization.SoapElementAttribute("moveCustomerReturn", DataType:="integer")> String
            ' Two security tokens travel in one request with the customer number between them;
            ' because Invoke pairs values with parameters by position, the source token must stay
            ' first and the target token third.
            Dim results() As Object = Me.Invoke("moveCustomer", New Object() {MoveFromToken, CustNum, MoveToToken})
            ' The return is typed integer on the wire but surfaces as a String, so the caller
            ' receives digits as text and must parse them if it needs a number.
            Return CType(results(0),String)
        End Function

        '''<remarks/>
        Public Overloads Sub moveCustomerAsync(ByVal MoveFromToken As ueSecurityToken, ByVal CustNum As String, ByVal MoveToToken As ueSecurityToken)
            ' Forwards with userState Nothing, keeping the token order of the blocking call.
            Me.moveCustomerAsync(MoveFromToken, CustNum, MoveToToken, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub moveCustomerAsync(ByVal MoveFromToken As ueSecurityToken, ByVal CustNum As String, ByVal MoveToToken As ueSecurityToken, ByVal userState As Object)
            ' The moveCustomer callback is created once and kept for every later asynchronous
            ' move.
            If (Me.moveCustomerOperationCompleted Is Nothing) Then
                Me.moveCustomerOperationCompleted = AddressOf Me.OnmoveCustomerOperationCompleted
            End If
            ' Builds the same three-element array as the blocking moveCustomer; when the signature
            ' changes, both arrays have to change together.
            Me.InvokeAsync("moveCustomer", New Object() {MoveFromToken, CustNum, MoveToToken}, Me.moveCustomerOperationCompleted, userState)
        End Sub

        Private Sub OnmoveCustomerOperationCompleted(ByVal arg As Object)
            ' Checks the hidden event field for moveCustomerCompleted before allocating anything.
            If (Not (Me.moveCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The new customer number, if any, is still in Results at index zero when it
                ' reaches the event args.
                RaiseEvent moveCustomerCompleted(Me, New moveCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function lookupCardToken(ByVal Token As ueSecurityToken, ByVal Lookup As String) As <System.Xml.Serialization.SoapElementAttribute("lookupCardTokenReturn")> CreditCardToken
            ' Lookup is sent as a plain string element with no schema type override, unlike the
            ' integer-typed reference numbers used by other operations here.
            Dim results() As Object = Me.Invoke("lookupCardToken", New Object() {Token, Lookup})
            ' The CreditCardToken object is built by the XML serializer from the
            ' lookupCardTokenReturn element; an absent element gives Nothing.
            Return CType(results(0),CreditCardToken)
        End Function

        '''<remarks/>
        Public Overloads Sub lookupCardTokenAsync(ByVal Token As ueSecurityToken, ByVal Lookup As String)
            ' Forwards with userState Nothing.
            Me.lookupCardTokenAsync(Token, Lookup, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub lookupCardTokenAsync(ByVal Token As ueSecurityToken, ByVal Lookup As String, ByVal userState As Object)
            ' First asynchronous lookup builds and stores the callback; later lookups reuse it.
            If (Me.lookupCardTokenOperationCompleted Is Nothing) Then
                Me.lookupCardTokenOperationCompleted = AddressOf Me.OnlookupCardTokenOperationCompleted
            End If
            ' Token then Lookup, in the same order as the blocking lookupCardToken.
            Me.InvokeAsync("lookupCardToken", New Object() {Token, Lookup}, Me.lookupCardTokenOperationCompleted, userState)
        End Sub

        Private Sub OnlookupCardTokenOperationCompleted(ByVal arg As Object)
            ' No subscriber means the token reply and any error are dropped.
            If (Not (Me.lookupCardTokenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled and Error travel with the result so the handler sees why no token
                ' arrived.
                RaiseEvent lookupCardTokenCompleted(Me, New lookupCardTokenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function pauseBatchUpload(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal UploadRefNum As String) As <System.Xml.Serialization.SoapElementAttribute("pauseBatchUploadReturn")> Boolean
            ' UploadRefNum is integer-typed on the wire in the same way as RefNum in
            ' getTransactionStatus.
            Dim results() As Object = Me.Invoke("pauseBatchUpload", New Object() {Token, UploadRefNum})
            ' CType of Nothing to Boolean gives False, so a reply with no return value reads the
            ' same as a service that answered False.
            Return CType(results(0),Boolean)
        End Function

        '''<remarks/>
        Public Overloads Sub pauseBatchUploadAsync(ByVal Token As ueSecurityToken, ByVal UploadRefNum As String)
            ' Forwards with userState Nothing.
            Me.pauseBatchUploadAsync(Token, UploadRefNum, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub pauseBatchUploadAsync(ByVal Token As ueSecurityToken, ByVal UploadRefNum As String, ByVal userState As Object)
            ' Caches the pauseBatchUpload callback on first use.
            If (Me.pauseBatchUploadOperationCompleted Is Nothing) Then
                Me.pauseBatchUploadOperationCompleted = AddressOf Me.OnpauseBatchUploadOperationCompleted
            End If
            ' Shares its argument shape, Token then UploadRefNum, with runBatchUpload; only the
            ' operation name string differs.
            Me.InvokeAsync("pauseBatchUpload", New Object() {Token, UploadRefNum}, Me.pauseBatchUploadOperationCompleted, userState)
        End Sub

        Private Sub OnpauseBatchUploadOperationCompleted(ByVal arg As Object)
            ' Skips building the event args when no handler is attached.
            If (Not (Me.pauseBatchUploadCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean outcome is left inside Results for the event args.
                RaiseEvent pauseBatchUploadCompleted(Me, New pauseBatchUploadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function postAuth(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject) As <System.Xml.Serialization.SoapElementAttribute("postAuthReturn")> TransactionResponse
            ' Params is a whole TransactionRequestObject, which the serializer expands into nested
            ' elements under a Params element.
            Dim results() As Object = Me.Invoke("postAuth", New Object() {Token, Params})
            ' The TransactionResponse returned for postAuth has the same type as the one returned
            ' by runCredit and runCheckCredit.
            Return CType(results(0),TransactionResponse)
        End Function

        '''<remarks/>
        Public Overloads Sub postAuthAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject)
            ' Forwards with userState Nothing.
            Me.postAuthAsync(Token, Params, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub postAuthAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject, ByVal userState As Object)
            ' Caches the postAuth callback on first use.
            If (Me.postAuthOperationCompleted Is Nothing) Then
                Me.postAuthOperationCompleted = AddressOf Me.OnpostAuthOperationCompleted
            End If
            ' Token and Params go in signature order, matching the blocking postAuth.
            Me.InvokeAsync("postAuth", New Object() {Token, Params}, Me.postAuthOperationCompleted, userState)
        End Sub

        Private Sub OnpostAuthOperationCompleted(ByVal arg As Object)
            ' With no subscriber the postAuth response is discarded.
            If (Not (Me.postAuthCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied across unchanged.
                RaiseEvent postAuthCompleted(Me, New postAuthCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function quickUpdateCustomer(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String, ByVal UpdateData() As FieldValue) As <System.Xml.Serialization.SoapElementAttribute("quickUpdateCustomerReturn")> Boolean
            ' UpdateData is an array of FieldValue items sent in one request next to the
            ' integer-typed customer number.
            Dim results() As Object = Me.Invoke("quickUpdateCustomer", New Object() {Token, CustNum, UpdateData})
            ' As in pauseBatchUpload, a missing Boolean reply becomes False through CType.
            Return CType(results(0),Boolean)
        End Function

        '''<remarks/>
        Public Overloads Sub quickUpdateCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal UpdateData() As FieldValue)
            ' Forwards with userState Nothing.
            Me.quickUpdateCustomerAsync(Token, CustNum, UpdateData, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub quickUpdateCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal UpdateData() As FieldValue, ByVal userState As Object)
            ' Caches the quickUpdateCustomer callback on first use.
            If (Me.quickUpdateCustomerOperationCompleted Is Nothing) Then
                Me.quickUpdateCustomerOperationCompleted = AddressOf Me.OnquickUpdateCustomerOperationCompleted
            End If
            ' Three elements, Token, CustNum, UpdateData, in the same order as the blocking call.
            Me.InvokeAsync("quickUpdateCustomer", New Object() {Token, CustNum, UpdateData}, Me.quickUpdateCustomerOperationCompleted, userState)
        End Sub

        Private Sub OnquickUpdateCustomerOperationCompleted(ByVal arg As Object)
            ' Handler-presence check before building the args.
            If (Not (Me.quickUpdateCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean result reaches the handler only through the event args built from
                ' Results.
                RaiseEvent quickUpdateCustomerCompleted(Me, New quickUpdateCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function quickUpdateProduct(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal UpdateData() As FieldValue) As <System.Xml.Serialization.SoapElementAttribute("quickUpdateProductReturn")> Boolean
            ' ProductRefNum has no integer DataType, unlike CustNum in quickUpdateCustomer, so it
            ' is written as an ordinary string element.
            Dim results() As Object = Me.Invoke("quickUpdateProduct", New Object() {Token, ProductRefNum, UpdateData})
            ' A missing Boolean reply becomes False through CType.
            Return CType(results(0),Boolean)
        End Function

        '''<remarks/>
        Public Overloads Sub quickUpdateProductAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal UpdateData() As FieldValue)
            ' Forwards with userState Nothing.
            Me.quickUpdateProductAsync(Token, ProductRefNum, UpdateData, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub quickUpdateProductAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal UpdateData() As FieldValue, ByVal userState As Object)
            ' Caches the quickUpdateProduct callback on first use.
            If (Me.quickUpdateProductOperationCompleted Is Nothing) Then
                Me.quickUpdateProductOperationCompleted = AddressOf Me.OnquickUpdateProductOperationCompleted
            End If
            ' Same argument order as the blocking quickUpdateProduct.
            Me.InvokeAsync("quickUpdateProduct", New Object() {Token, ProductRefNum, UpdateData}, Me.quickUpdateProductOperationCompleted, userState)
        End Sub

        Private Sub OnquickUpdateProductOperationCompleted(ByVal arg As Object)
            ' With no subscriber the product update outcome is dropped.
            If (Not (Me.quickUpdateProductCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded with the result.
                RaiseEvent quickUpdateProductCompleted(Me, New quickUpdateProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function refundTransaction(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal Amount As Double) As <System.Xml.Serialization.SoapElementAttribute("refundTransactionReturn")> TransactionResponse
            ' Amount is a Double, so a value such as 10.1 travels as the nearest binary double
            ' rather than an exact decimal amount.
            Dim results() As Object = Me.Invoke("refundTransaction", New Object() {Token, RefNum, Amount})
            ' The refund outcome comes back as a TransactionResponse at index zero, or Nothing if
            ' the reply held none.
            Return CType(results(0),TransactionResponse)
        End Function

        '''<remarks/>
        Public Overloads Sub refundTransactionAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal Amount As Double)
            ' Forwards with userState Nothing.
            Me.refundTransactionAsync(Token, RefNum, Amount, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub refundTransactionAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal Amount As Double, ByVal userState As Object)
            ' Caches the refundTransaction callback on first use.
            If (Me.refundTransactionOperationCompleted Is Nothing) Then
                Me.refundTransactionOperationCompleted = AddressOf Me.OnrefundTransactionOperationCompleted
            End If
            ' Token, RefNum and Amount are boxed into the array in signature order.
            Me.InvokeAsync("refundTransaction", New Object() {Token, RefNum, Amount}, Me.refundTransactionOperationCompleted, userState)
        End Sub

        Private Sub OnrefundTransactionOperationCompleted(ByVal arg As Object)
            ' Handler-presence check before building the refund args.
            If (Not (Me.refundTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives the refund result through the event args built from
                ' Results.
                RaiseEvent refundTransactionCompleted(Me, New refundTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function renderReceipt(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal ReceiptRefNum As String, ByVal ContentType As String) As <System.Xml.Serialization.SoapElementAttribute("renderReceiptReturn")> String
            ' Both reference numbers are integer-typed on the wire and ContentType follows them;
            ' renderReceiptByName takes a receipt name in place of the second number and otherwise
            ' builds the same four-element array.
            Dim results() As Object = Me.Invoke("renderReceipt", New Object() {Token, RefNum, ReceiptRefNum, ContentType})
            ' The rendered receipt comes back as one String from index zero of the reply.
            Return CType(results(0),String)
        End Function

        '''<remarks/>
        Public Overloads Sub renderReceiptAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal ReceiptRefNum As String, ByVal ContentType As String)
            ' Forwards with userState Nothing.
            Me.renderReceiptAsync(Token, RefNum, ReceiptRefNum, ContentType, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub renderReceiptAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal ReceiptRefNum As String, ByVal ContentType As String, ByVal userState As Object)
            ' Caches the renderReceipt callback on first use.
            If (Me.renderReceiptOperationCompleted Is Nothing) Then
                Me.renderReceiptOperationCompleted = AddressOf Me.OnrenderReceiptOperationCompleted
            End If
            ' Four elements in signature order, matching the blocking renderReceipt.
            Me.InvokeAsync("renderReceipt", New Object() {Token, RefNum, ReceiptRefNum, ContentType}, Me.renderReceiptOperationCompleted, userState)
        End Sub

        Private Sub OnrenderReceiptOperationCompleted(ByVal arg As Object)
            ' With no subscriber the rendered text is discarded.
            If (Not (Me.renderReceiptCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The receipt string stays inside Results for the event args.
                RaiseEvent renderReceiptCompleted(Me, New renderReceiptCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function renderReceiptByName(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal ReceiptName As String, ByVal ContentType As String) As <System.Xml.Serialization.SoapElementAttribute("renderReceiptByNameReturn")> String
            ' ReceiptName is a plain string, while RefNum keeps the integer DataType.
            Dim results() As Object = Me.Invoke("renderReceiptByName", New Object() {Token, RefNum, ReceiptName, ContentType})
            ' Returns the rendered receipt text, or Nothing if the reply held no value.
            Return CType(results(0),String)
        End Function

        '''<remarks/>
        Public Overloads Sub renderReceiptByNameAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal ReceiptName As String, ByVal ContentType As String)
            ' Forwards with userState Nothing.
            Me.renderReceiptByNameAsync(Token, RefNum, ReceiptName, ContentType, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub renderReceiptByNameAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal ReceiptName As String, ByVal ContentType As String, ByVal userState As Object)
            ' Caches the renderReceiptByName callback on first use.
            If (Me.renderReceiptByNameOperationCompleted Is Nothing) Then
                Me.renderReceiptByNameOperationCompleted = AddressOf Me.OnrenderReceiptByNameOperationCompleted
            End If
            ' Same four-element array as the blocking renderReceiptByName.
            Me.InvokeAsync("renderReceiptByName", New Object() {Token, RefNum, ReceiptName, ContentType}, Me.renderReceiptByNameOperationCompleted, userState)
        End Sub

        Private Sub OnrenderReceiptByNameOperationCompleted(ByVal arg As Object)
            ' Handler-presence check before building the args.
            If (Not (Me.renderReceiptByNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed on with the receipt text.
                RaiseEvent renderReceiptByNameCompleted(Me, New renderReceiptByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function runBatchUpload(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal UploadRefNum As String) As <System.Xml.Serialization.SoapElementAttribute("runBatchUploadReturn")> Boolean
            ' Takes the same two arguments as pauseBatchUpload; only the operation name string
            ' sent to Invoke differs.
            Dim results() As Object = Me.Invoke("runBatchUpload", New Object() {Token, UploadRefNum})
            ' A missing Boolean reply becomes False through CType.
            Return CType(results(0),Boolean)
        End Function

        '''<remarks/>
        Public Overloads Sub runBatchUploadAsync(ByVal Token As ueSecurityToken, ByVal UploadRefNum As String)
            ' Forwards with userState Nothing.
            Me.runBatchUploadAsync(Token, UploadRefNum, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub runBatchUploadAsync(ByVal Token As ueSecurityToken, ByVal UploadRefNum As String, ByVal userState As Object)
            ' Caches the runBatchUpload callback on first use.
            If (Me.runBatchUploadOperationCompleted Is Nothing) Then
                Me.runBatchUploadOperationCompleted = AddressOf Me.OnrunBatchUploadOperationCompleted
            End If
            ' Token then UploadRefNum, as in the blocking call.
            Me.InvokeAsync("runBatchUpload", New Object() {Token, UploadRefNum}, Me.runBatchUploadOperationCompleted, userState)
        End Sub

        Private Sub OnrunBatchUploadOperationCompleted(ByVal arg As Object)
            ' With no subscriber the upload outcome is dropped.
            If (Not (Me.runBatchUploadCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean result is left in Results for the event args.
                RaiseEvent runBatchUploadCompleted(Me, New runBatchUploadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function runCredit(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject) As <System.Xml.Serialization.SoapElementAttribute("runCreditReturn")> TransactionResponse
            ' runCredit, postAuth and runCheckCredit share one shape, a token plus a
            ' TransactionRequestObject returning a TransactionResponse, so the operation name
            ' string alone selects which remote operation runs.
            Dim results() As Object = Me.Invoke("runCredit", New Object() {Token, Params})
            ' Nothing in the reply yields Nothing here rather than an exception.
            Return CType(results(0),TransactionResponse)
        End Function

        '''<remarks/>
        Public Overloads Sub runCreditAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject)
            ' Forwards with userState Nothing.
            Me.runCreditAsync(Token, Params, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub runCreditAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject, ByVal userState As Object)
            ' Caches the runCredit callback on first use.
            If (Me.runCreditOperationCompleted Is Nothing) Then
                Me.runCreditOperationCompleted = AddressOf Me.OnrunCreditOperationCompleted
            End If
            ' Same two-element array as the blocking runCredit.
            Me.InvokeAsync("runCredit", New Object() {Token, Params}, Me.runCreditOperationCompleted, userState)
        End Sub

        Private Sub OnrunCreditOperationCompleted(ByVal arg As Object)
            ' Handler-presence check before building the args.
            If (Not (Me.runCreditCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The TransactionResponse reaches the handler inside the event args built from
                ' Results.
                RaiseEvent runCreditCompleted(Me, New runCreditCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function runCheckCredit(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject) As <System.Xml.Serialization.SoapElementAttribute("runCheckCreditReturn")> TransactionResponse
            ' The operation name string must match runCheckCredit exactly, because Invoke looks up
            ' this method's attributes by that name.
            Dim results() As Object = Me.Invoke("runCheckCredit", New Object() {Token, Params})
            ' The cast yields Nothing when the reply carries no TransactionResponse.
            Return CType(results(0),TransactionResponse)
        End Function

        '''<remarks/>
        Public Overloads Sub runCheckCreditAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject)
            ' Forwards with userState Nothing so the three-argument overload does the dispatch.
            Me.runCheckCreditAsync(Token, Params, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub runCheckCreditAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject, ByVal userState As Object)
            ' The runCheckCredit callback is built on the first asynchronous call and reused after
            ' that.
            If (Me.runCheckCreditOperationCompleted Is Nothing) Then
                Me.runCheckCreditOperationCompleted = AddressOf Me.OnrunCheckCreditOperationCompleted
            End If
            ' Starts the request in the background with the same two-element array as the blocking
            ' call; the result reaches subscribers only through the completion callback.
            Me.InvokeAsync("runCheckCredit", New Object() {Token, Params}, Me.runCheckCreditOperationCompleted, userState)
        End Sub

    End Class

End Namespace
