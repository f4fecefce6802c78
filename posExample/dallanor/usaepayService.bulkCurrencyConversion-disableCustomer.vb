' Wraps each operation of a remote SOAP service as a method on a client proxy, offered both as a
' blocking call and as an asynchronous call that reports back through a completion event. A
' blocking call packs its arguments into an object array in parameter order and passes the array,
' with the operation name, to the inherited Invoke. Invoke sends the request, waits for the reply,
' and returns an array whose first element is cast to the declared return type. An asynchronous
' call creates one callback delegate per operation the first time it is needed and keeps it. It
' passes that delegate, the same argument array and an optional caller state to InvokeAsync; the
' callback later turns the completion data into a typed event. Every operation shares one
' SOAPAction value, so the request body's operation element is what tells the calls apart.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace dallanor
    
    Partial Public Class usaepayService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' RPC-style SOAP: the request body holds an element named after the operation, with one
        ''' child per parameter in the given request namespace. The reply is read from the response
        ''' namespace and the element named in the return attribute, so both must match what the
        ''' service sends.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function bulkCurrencyConversion(ByVal Token As ueSecurityToken, ByVal FromCurrency As String, ByVal ToCurrency As String, ByVal Amounts() As Double) As <System.Xml.Serialization.SoapElementAttribute("bulkCurrencyConversionReturn")> CurrencyConversion()
            ' Invoke finds this call's serialization metadata by looking up the name string, so it
            ' must equal this method's own name. Values are paired to parameters by position, so
            ' the array has to follow the signature's order. For example, Amounts of {10.0, 25.5}
            ' travel as one array parameter in a single request, not as two calls.
            Dim results() As Object = Me.Invoke("bulkCurrencyConversion", New Object() {Token, FromCurrency, ToCurrency, Amounts})
            ' results(0) is the deserialized bulkCurrencyConversionReturn element. Out parameters
            ' would follow it, but this operation declares none. The cast target is an array type
            ' because the reply holds a list of conversions.
            Return CType(results(0),CurrencyConversion())
        End Function
        
        ''' <summary>
        ''' Convenience overload that forwards with userState Nothing, so completions started
        ''' through it cannot be told apart by state.
        ''' </summary>
        Public Overloads Sub bulkCurrencyConversionAsync(ByVal Token As ueSecurityToken, ByVal FromCurrency As String, ByVal ToCurrency As String, ByVal Amounts() As Double)
            Me.bulkCurrencyConversionAsync(Token, FromCurrency, ToCurrency, Amounts, Nothing)
        End Sub
        
        Public Overloads Sub bulkCurrencyConversionAsync(ByVal Token As ueSecurityToken, ByVal FromCurrency As String, ByVal ToCurrency As String, ByVal Amounts() As Double, ByVal userState As Object)
            ' The delegate is created on the first asynchronous call and then kept, so every later
            ' call of this operation reuses the same instance. The field is never cleared.
            If (Me.bulkCurrencyConversionOperationCompleted Is Nothing) Then
                Me.bulkCurrencyConversionOperationCompleted = AddressOf Me.OnbulkCurrencyConversionOperationCompleted
            End If
            ' InvokeAsync returns at once. The callback is delivered through the synchronization
            ' context that was current when this call was made, so a call started on a UI thread
            ' reports back on that thread. userState comes back unchanged and is also the key that
            ' CancelAsync takes to cancel this particular call.
            Me.InvokeAsync("bulkCurrencyConversion", New Object() {Token, FromCurrency, ToCurrency, Amounts}, Me.bulkCurrencyConversionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished asynchronous request, whether it succeeded, failed or was
        ''' cancelled. arg is the InvokeCompletedEventArgs that InvokeAsync built.
        ''' </summary>
        Private Sub OnbulkCurrencyConversionOperationCompleted(ByVal arg As Object)
            ' bulkCurrencyConversionCompletedEvent is the event's backing delegate. With no
            ' subscribers, the outcome of the call, including any error, is discarded without
            ' notice.
            If (Not (Me.bulkCurrencyConversionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are handed to the operation's own args
                ' type, so a failure reaches subscribers through Error instead of being thrown on
                ' this thread.
                RaiseEvent bulkCurrencyConversionCompleted(Me, New bulkCurrencyConversionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' RefNum is a String marked with the XML integer data type. That type has no size limit,
        ''' so a string keeps a reference number of any length exact, where Integer or Long could
        ''' overflow. The text is written as given, so it should hold an integer's digits only.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function captureTransaction(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal Amount As Double) As <System.Xml.Serialization.SoapElementAttribute("captureTransactionReturn")> TransactionResponse
            ' Nothing here catches exceptions, so a network failure, a timeout or a SOAP fault
            ' from the service reaches the caller as an exception instead of a
            ' TransactionResponse.
            Dim results() As Object = Me.Invoke("captureTransaction", New Object() {Token, RefNum, Amount})
            Return CType(results(0),TransactionResponse)
        End Function
        
        ''' <summary>
        ''' Forwards with no caller state. The overload below does the actual work.
        ''' </summary>
        Public Overloads Sub captureTransactionAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal Amount As Double)
            Me.captureTransactionAsync(Token, RefNum, Amount, Nothing)
        End Sub
        
        Public Overloads Sub captureTransactionAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal Amount As Double, ByVal userState As Object)
            ' The captureTransactionOperationCompleted field is shared by every pending capture
            ' call on this proxy instance. Pending calls are told apart only by the userState each
            ' one carries, not by separate delegates.
            If (Me.captureTransactionOperationCompleted Is Nothing) Then
                Me.captureTransactionOperationCompleted = AddressOf Me.OncaptureTransactionOperationCompleted
            End If
            ' Same three values and order as the blocking captureTransaction, so a request started
            ' either way looks identical on the wire.
            Me.InvokeAsync("captureTransaction", New Object() {Token, RefNum, Amount}, Me.captureTransactionOperationCompleted, userState)
        End Sub
        
        Private Sub OncaptureTransactionOperationCompleted(ByVal arg As Object)
            ' Cancelled and failed captures still pass through here. Nothing is retried, so a
            ' subscriber that ignores Error misses the failure.
            If (Not (Me.captureTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent captureTransactionCompleted(Me, New captureTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' BatchRefNum travels with the integer data type even though it is a String. The reply is
        ''' read as a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function closeBatch(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal BatchRefNum As String) As <System.Xml.Serialization.SoapElementAttribute("closeBatchReturn")> Boolean
            Dim results() As Object = Me.Invoke("closeBatch", New Object() {Token, BatchRefNum})
            ' If the reply carries no value, results(0) is Nothing and CType turns it into False,
            ' so a missing answer reads the same as a False result.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub closeBatchAsync(ByVal Token As ueSecurityToken, ByVal BatchRefNum As String)
            ' Starts the asynchronous close without a state object.
            Me.closeBatchAsync(Token, BatchRefNum, Nothing)
        End Sub
        
        Public Overloads Sub closeBatchAsync(ByVal Token As ueSecurityToken, ByVal BatchRefNum As String, ByVal userState As Object)
            If (Me.closeBatchOperationCompleted Is Nothing) Then
                Me.closeBatchOperationCompleted = AddressOf Me.OncloseBatchOperationCompleted
            End If
            ' Two-element argument array: token first, then batch reference, matching the blocking
            ' closeBatch.
            Me.InvokeAsync("closeBatch", New Object() {Token, BatchRefNum}, Me.closeBatchOperationCompleted, userState)
        End Sub
        
        Private Sub OncloseBatchOperationCompleted(ByVal arg As Object)
            If (Not (Me.closeBatchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive a closeBatchCompletedEventArgs built from the completion
                ' data, together with this proxy as the sender.
                RaiseEvent closeBatchCompleted(Me, New closeBatchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' RefNum and the return value both carry the integer data type, so the number this call
        ''' returns arrives as a String, not as a numeric type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function convertTranToCust(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal UpdateData() As FieldValue) As <System.Xml.Serialization.SoapElementAttribute("convertTranToCustReturn", DataType:="integer")> String
            ' UpdateData is sent as a single SOAP-encoded array of FieldValue items, in one
            ' parameter after the reference number.
            Dim results() As Object = Me.Invoke("convertTranToCust", New Object() {Token, RefNum, UpdateData})
            ' CType from Object converts at run time. If the reply is Nothing, the result is
            ' Nothing rather than an empty string.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub convertTranToCustAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal UpdateData() As FieldValue)
            ' Forwards the three arguments unchanged, with Nothing as userState.
            Me.convertTranToCustAsync(Token, RefNum, UpdateData, Nothing)
        End Sub
        
        Public Overloads Sub convertTranToCustAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal UpdateData() As FieldValue, ByVal userState As Object)
            If (Me.convertTranToCustOperationCompleted Is Nothing) Then
                Me.convertTranToCustOperationCompleted = AddressOf Me.OnconvertTranToCustOperationCompleted
            End If
            ' The array must list the same three values in the same order as the blocking
            ' convertTranToCust, or the request's elements would no longer match its parameters.
            Me.InvokeAsync("convertTranToCust", New Object() {Token, RefNum, UpdateData}, Me.convertTranToCustOperationCompleted, userState)
        End Sub
        
        Private Sub OnconvertTranToCustOperationCompleted(ByVal arg As Object)
            If (Not (Me.convertTranToCustCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent convertTranToCustCompleted(Me, New convertTranToCustCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' RefNum, CustNum and the return value use the integer data type; MethodName and
        ''' MakeDefault go out as a plain string and a boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function convertTranToPayMethod(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String, ByVal MethodName As String, ByVal MakeDefault As Boolean) As <System.Xml.Serialization.SoapElementAttribute("convertTranToPayMethodReturn", DataType:="integer")> String
            ' Because pairing is by position, swapping RefNum and CustNum here would still compile
            ' but would send each number under the other's element.
            Dim results() As Object = Me.Invoke("convertTranToPayMethod", New Object() {Token, RefNum, CustNum, MethodName, MakeDefault})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub convertTranToPayMethodAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal CustNum As String, ByVal MethodName As String, ByVal MakeDefault As Boolean)
            ' Forwards all five arguments with no caller state.
            Me.convertTranToPayMethodAsync(Token, RefNum, CustNum, MethodName, MakeDefault, Nothing)
        End Sub
        
        Public Overloads Sub convertTranToPayMethodAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal CustNum As String, ByVal MethodName As String, ByVal MakeDefault As Boolean, ByVal userState As Object)
            If (Me.convertTranToPayMethodOperationCompleted Is Nothing) Then
                Me.convertTranToPayMethodOperationCompleted = AddressOf Me.OnconvertTranToPayMethodOperationCompleted
            End If
            ' With MakeDefault in fifth place, keeping this array in step with the parameter list
            ' is what puts the flag under its own element.
            Me.InvokeAsync("convertTranToPayMethod", New Object() {Token, RefNum, CustNum, MethodName, MakeDefault}, Me.convertTranToPayMethodOperationCompleted, userState)
        End Sub
        
        Private Sub OnconvertTranToPayMethodOperationCompleted(ByVal arg As Object)
            If (Not (Me.convertTranToPayMethodCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event carries convertTranToPayMethodCompletedEventArgs. Whether the call
                ' succeeded is read from its Error and Cancelled values.
                RaiseEvent convertTranToPayMethodCompleted(Me, New convertTranToPayMethodCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes two security tokens in one request: CopyFromToken comes before CustNum and
        ''' CopyToToken after it. Both are serialized as full token objects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function copyCustomer(ByVal CopyFromToken As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String, ByVal CopyToToken As ueSecurityToken) As <System.Xml.Serialization.SoapElementAttribute("copyCustomerReturn", DataType:="integer")> String
            ' Element order follows the signature: source token, customer number, destination
            ' token. The returned number is a String with the integer data type.
            Dim results() As Object = Me.Invoke("copyCustomer", New Object() {CopyFromToken, CustNum, CopyToToken})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub copyCustomerAsync(ByVal CopyFromToken As ueSecurityToken, ByVal CustNum As String, ByVal CopyToToken As ueSecurityToken)
            ' Convenience overload with userState left as Nothing.
            Me.copyCustomerAsync(CopyFromToken, CustNum, CopyToToken, Nothing)
        End Sub
        
        Public Overloads Sub copyCustomerAsync(ByVal CopyFromToken As ueSecurityToken, ByVal CustNum As String, ByVal CopyToToken As ueSecurityToken, ByVal userState As Object)
            If (Me.copyCustomerOperationCompleted Is Nothing) Then
                Me.copyCustomerOperationCompleted = AddressOf Me.OncopyCustomerOperationCompleted
            End If
            ' Keeps the same three-value order as the blocking copyCustomer, so the two tokens
            ' cannot trade places between the two call styles.
            Me.InvokeAsync("copyCustomer", New Object() {CopyFromToken, CustNum, CopyToToken}, Me.copyCustomerOperationCompleted, userState)
        End Sub
        
        Private Sub OncopyCustomerOperationCompleted(ByVal arg As Object)
            If (Not (Me.copyCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent copyCustomerCompleted(Me, New copyCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Data is a single String, so the whole upload body is held in memory and sent in one
        ''' request. Fields goes out as an array of strings, and the reply deserializes into one
        ''' BatchUploadStatus.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function createBatchUpload(ByVal Token As ueSecurityToken, ByVal FileName As String, ByVal AutoStart As Boolean, ByVal Format As String, ByVal Encoding As String, ByVal Fields() As String, ByVal Data As String, ByVal OverrideDuplicates As Boolean) As <System.Xml.Serialization.SoapElementAttribute("createBatchUploadReturn")> BatchUploadStatus
            ' Eight positional values. AutoStart and OverrideDuplicates are both Booleans, so only
            ' their place in this array decides which element each one fills.
            Dim results() As Object = Me.Invoke("createBatchUpload", New Object() {Token, FileName, AutoStart, Format, Encoding, Fields, Data, OverrideDuplicates})
            Return CType(results(0),BatchUploadStatus)
        End Function
        
        Public Overloads Sub createBatchUploadAsync(ByVal Token As ueSecurityToken, ByVal FileName As String, ByVal AutoStart As Boolean, ByVal Format As String, ByVal Encoding As String, ByVal Fields() As String, ByVal Data As String, ByVal OverrideDuplicates As Boolean)
            ' Forwards all eight arguments with Nothing as userState.
            Me.createBatchUploadAsync(Token, FileName, AutoStart, Format, Encoding, Fields, Data, OverrideDuplicates, Nothing)
        End Sub
        
        Public Overloads Sub createBatchUploadAsync(ByVal Token As ueSecurityToken, ByVal FileName As String, ByVal AutoStart As Boolean, ByVal Format As String, ByVal Encoding As String, ByVal Fields() As String, ByVal Data As String, ByVal OverrideDuplicates As Boolean, ByVal userState As Object)
            If (Me.createBatchUploadOperationCompleted Is Nothing) Then
                Me.createBatchUploadOperationCompleted = AddressOf Me.OncreateBatchUploadOperationCompleted
            End If
            ' For a large Data string, the asynchronous form avoids blocking the calling thread
            ' while the body uploads and the service replies.
            Me.InvokeAsync("createBatchUpload", New Object() {Token, FileName, AutoStart, Format, Encoding, Fields, Data, OverrideDuplicates}, Me.createBatchUploadOperationCompleted, userState)
        End Sub
        
        Private Sub OncreateBatchUploadOperationCompleted(ByVal arg As Object)
            If (Not (Me.createBatchUploadCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' createBatchUploadCompletedEventArgs receives the completion data unchanged,
                ' including the user state passed to the call.
                RaiseEvent createBatchUploadCompleted(Me, New createBatchUploadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Single-amount counterpart of bulkCurrencyConversion: it returns one CurrencyConversion
        ''' rather than an array. Converting five amounts this way costs five round trips, where the
        ''' bulk method sends them in one.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function currencyConversion(ByVal Token As ueSecurityToken, ByVal FromCurrency As String, ByVal ToCurrency As String, ByVal Amount As Double) As <System.Xml.Serialization.SoapElementAttribute("currencyConversionReturn")> CurrencyConversion
            ' Amount is a scalar Double here, while the bulk operation sends an array of them.
            Dim results() As Object = Me.Invoke("currencyConversion", New Object() {Token, FromCurrency, ToCurrency, Amount})
            Return CType(results(0),CurrencyConversion)
        End Function
        
        Public Overloads Sub currencyConversionAsync(ByVal Token As ueSecurityToken, ByVal FromCurrency As String, ByVal ToCurrency As String, ByVal Amount As Double)
            ' Forwards with no caller state.
            Me.currencyConversionAsync(Token, FromCurrency, ToCurrency, Amount, Nothing)
        End Sub
        
        Public Overloads Sub currencyConversionAsync(ByVal Token As ueSecurityToken, ByVal FromCurrency As String, ByVal ToCurrency As String, ByVal Amount As Double, ByVal userState As Object)
            If (Me.currencyConversionOperationCompleted Is Nothing) Then
                Me.currencyConversionOperationCompleted = AddressOf Me.OncurrencyConversionOperationCompleted
            End If
            ' Each call has its own userState, so a caller running several conversions at once can
            ' match each completion to its request.
            Me.InvokeAsync("currencyConversion", New Object() {Token, FromCurrency, ToCurrency, Amount}, Me.currencyConversionOperationCompleted, userState)
        End Sub
        
        Private Sub OncurrencyConversionOperationCompleted(ByVal arg As Object)
            If (Not (Me.currencyConversionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent currencyConversionCompleted(Me, New currencyConversionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' CustNum carries the integer data type; the reply is read as a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function deleteCustomer(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String) As <System.Xml.Serialization.SoapElementAttribute("deleteCustomerReturn")> Boolean
            Dim results() As Object = Me.Invoke("deleteCustomer", New Object() {Token, CustNum})
            ' As with closeBatch, a reply with no value becomes False through CType.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub deleteCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String)
            ' Forwards with Nothing as userState.
            Me.deleteCustomerAsync(Token, CustNum, Nothing)
        End Sub
        
        Public Overloads Sub deleteCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal userState As Object)
            If (Me.deleteCustomerOperationCompleted Is Nothing) Then
                Me.deleteCustomerOperationCompleted = AddressOf Me.OndeleteCustomerOperationCompleted
            End If
            ' The token goes first and the customer number second, matching the blocking
            ' deleteCustomer.
            Me.InvokeAsync("deleteCustomer", New Object() {Token, CustNum}, Me.deleteCustomerOperationCompleted, userState)
        End Sub
        
        Private Sub OndeleteCustomerOperationCompleted(ByVal arg As Object)
            If (Not (Me.deleteCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent deleteCustomerCompleted(Me, New deleteCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' In RPC encoding the parameter name becomes the element name, and no ElementName is
        ''' given. The lowercase n in Custnum is therefore what appears on the wire, so renaming the
        ''' parameter changes the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function deleteCustomerPaymentMethod(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Custnum As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal PaymentMethodID As String) As <System.Xml.Serialization.SoapElementAttribute("deleteCustomerPaymentMethodReturn")> Boolean
            ' Custnum and PaymentMethodID both have the integer data type, so each must be numeric
            ' text.
            Dim results() As Object = Me.Invoke("deleteCustomerPaymentMethod", New Object() {Token, Custnum, PaymentMethodID})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub deleteCustomerPaymentMethodAsync(ByVal Token As ueSecurityToken, ByVal Custnum As String, ByVal PaymentMethodID As String)
            Me.deleteCustomerPaymentMethodAsync(Token, Custnum, PaymentMethodID, Nothing)
        End Sub
        
        Public Overloads Sub deleteCustomerPaymentMethodAsync(ByVal Token As ueSecurityToken, ByVal Custnum As String, ByVal PaymentMethodID As String, ByVal userState As Object)
            If (Me.deleteCustomerPaymentMethodOperationCompleted Is Nothing) Then
                Me.deleteCustomerPaymentMethodOperationCompleted = AddressOf Me.OndeleteCustomerPaymentMethodOperationCompleted
            End If
            ' Same argument order as the blocking call: token, customer number, payment method
            ' number.
            Me.InvokeAsync("deleteCustomerPaymentMethod", New Object() {Token, Custnum, PaymentMethodID}, Me.deleteCustomerPaymentMethodOperationCompleted, userState)
        End Sub
        
        Private Sub OndeleteCustomerPaymentMethodOperationCompleted(ByVal arg As Object)
            If (Not (Me.deleteCustomerPaymentMethodCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent deleteCustomerPaymentMethodCompleted(Me, New deleteCustomerPaymentMethodCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike most reference arguments here, ProductRefNum has no integer data type and is
        ''' written as an ordinary string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function deleteProduct(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String) As <System.Xml.Serialization.SoapElementAttribute("deleteProductReturn")> Boolean
            Dim results() As Object = Me.Invoke("deleteProduct", New Object() {Token, ProductRefNum})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub deleteProductAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String)
            ' Forwards with no state object.
            Me.deleteProductAsync(Token, ProductRefNum, Nothing)
        End Sub
        
        Public Overloads Sub deleteProductAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal userState As Object)
            If (Me.deleteProductOperationCompleted Is Nothing) Then
                Me.deleteProductOperationCompleted = AddressOf Me.OndeleteProductOperationCompleted
            End If
            ' The reference is passed through as given, with no check on its format before the
            ' request goes out.
            Me.InvokeAsync("deleteProduct", New Object() {Token, ProductRefNum}, Me.deleteProductOperationCompleted, userState)
        End Sub
        
        Private Sub OndeleteProductOperationCompleted(ByVal arg As Object)
            If (Not (Me.deleteProductCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent deleteProductCompleted(Me, New deleteProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ProductCategoryRefNum is also a plain string on the wire, like the product reference
        ''' above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function deleteProductCategory(ByVal Token As ueSecurityToken, ByVal ProductCategoryRefNum As String) As <System.Xml.Serialization.SoapElementAttribute("deleteProductCategoryReturn")> Boolean
            Dim results() As Object = Me.Invoke("deleteProductCategory", New Object() {Token, ProductCategoryRefNum})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub deleteProductCategoryAsync(ByVal Token As ueSecurityToken, ByVal ProductCategoryRefNum As String)
            Me.deleteProductCategoryAsync(Token, ProductCategoryRefNum, Nothing)
        End Sub
        
        Public Overloads Sub deleteProductCategoryAsync(ByVal Token As ueSecurityToken, ByVal ProductCategoryRefNum As String, ByVal userState As Object)
            If (Me.deleteProductCategoryOperationCompleted Is Nothing) Then
                Me.deleteProductCategoryOperationCompleted = AddressOf Me.OndeleteProductCategoryOperationCompleted
            End If
            ' Two-element argument array: token, then category reference.
            Me.InvokeAsync("deleteProductCategory", New Object() {Token, ProductCategoryRefNum}, Me.deleteProductCategoryOperationCompleted, userState)
        End Sub
        
        Private Sub OndeleteProductCategoryOperationCompleted(ByVal arg As Object)
            If (Not (Me.deleteProductCategoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent deleteProductCategoryCompleted(Me, New deleteProductCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ReceiptRefNum carries the integer data type, unlike the product and category references.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function deleteReceipt(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal ReceiptRefNum As String) As <System.Xml.Serialization.SoapElementAttribute("deleteReceiptReturn")> Boolean
            Dim results() As Object = Me.Invoke("deleteReceipt", New Object() {Token, ReceiptRefNum})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub deleteReceiptAsync(ByVal Token As ueSecurityToken, ByVal ReceiptRefNum As String)
            Me.deleteReceiptAsync(Token, ReceiptRefNum, Nothing)
        End Sub
        
        Public Overloads Sub deleteReceiptAsync(ByVal Token As ueSecurityToken, ByVal ReceiptRefNum As String, ByVal userState As Object)
            If (Me.deleteReceiptOperationCompleted Is Nothing) Then
                Me.deleteReceiptOperationCompleted = AddressOf Me.OndeleteReceiptOperationCompleted
            End If
            ' Token first, receipt reference second, matching deleteReceipt.
            Me.InvokeAsync("deleteReceipt", New Object() {Token, ReceiptRefNum}, Me.deleteReceiptOperationCompleted, userState)
        End Sub
        
        Private Sub OndeleteReceiptOperationCompleted(ByVal arg As Object)
            If (Not (Me.deleteReceiptCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent deleteReceiptCompleted(Me, New deleteReceiptCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like deleteCustomer, this takes a token and an integer-typed customer number and reads
        ''' back a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function disableCustomer(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String) As <System.Xml.Serialization.SoapElementAttribute("disableCustomerReturn")> Boolean
            ' Invoke finds the metadata by the name "disableCustomer", so this string must stay
            ' equal to the method name.
            Dim results() As Object = Me.Invoke("disableCustomer", New Object() {Token, CustNum})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Convenience overload that forwards with Nothing as userState to the overload that takes
        ''' a state object.
        ''' </summary>
        Public Overloads Sub disableCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String)
            Me.disableCustomerAsync(Token, CustNum, Nothing)
        End Sub
        
    End Class
    
End Namespace
