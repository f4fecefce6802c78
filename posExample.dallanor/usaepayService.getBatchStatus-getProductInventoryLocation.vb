' Wraps a group of remote operations of the usaepay SOAP service as methods on a web-service
' client proxy, giving each operation a blocking call, two asynchronous overloads and, where
' shown, a completion handler. The blocking form hands the operation name and an argument array to
' the inherited Invoke, which sends the request, waits for the reply and returns its decoded
' values, the first of which is cast to the declared return type. The asynchronous forms create
' one completion delegate per operation on first use, keep it in a field of the class and pass it
' to InvokeAsync, which returns at once. When the reply arrives, the handler copies the outcome
' into a typed event-args object and raises that operation's Completed event. Every operation
' takes the security token as its first argument.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class usaepayService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function getBatchStatus(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal BatchRefNum As String) As <System.Xml.Serialization.SoapElementAttribute("getBatchStatusReturn")> BatchStatus
        ' Invoke looks up the SOAP metadata for the operation with this name and serializes the
        ' array elements, in order, as the RPC parameters. It then blocks until the reply arrives.
        ' A SOAP fault comes back as an exception from this call, not as a return value. The array
        ' order must match the parameter order of this method.
        Dim results() As Object = Me.Invoke("getBatchStatus", New Object() {Token, BatchRefNum})
        ' The reply array holds the return value at index 0. CType passes a Nothing element
        ' through unchanged, so a missing status reaches the caller as Nothing.
        Return CType(results(0),BatchStatus)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getBatchStatusAsync(ByVal Token As ueSecurityToken, ByVal BatchRefNum As String)
        ' Sends Nothing as the user state, so a Completed handler cannot use the state to tell
        ' this request apart from others. Use the overload that takes userState when several
        ' requests may be in flight.
        Me.getBatchStatusAsync(Token, BatchRefNum, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getBatchStatusAsync(ByVal Token As ueSecurityToken, ByVal BatchRefNum As String, ByVal userState As Object)
        ' The delegate is built on the first async call and then kept, so every later async call
        ' of this operation reuses the same handler instead of allocating a new one.
        If (Me.getBatchStatusOperationCompleted Is Nothing) Then
            ' AddressOf binds the delegate to this instance, so completions are routed back to
            ' this proxy's own event.
            Me.getBatchStatusOperationCompleted = AddressOf Me.OngetBatchStatusOperationCompleted
        End If
        ' InvokeAsync describes the request by operation name, so the serialization set on the
        ' synchronous getBatchStatus also applies here, including BatchRefNum being sent as an xsd
        ' integer. The caller's userState is carried through to the completion unchanged.
        Me.InvokeAsync("getBatchStatus", New Object() {Token, BatchRefNum}, Me.getBatchStatusOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once for each finished async getBatchStatus request, with the completion information
    ''' supplied by InvokeAsync as its argument.
    ''' </summary>
    Private Sub OngetBatchStatusOperationCompleted(ByVal arg As Object)
        ' getBatchStatusCompletedEvent is the backing delegate that Visual Basic creates for the
        ' event. It is Nothing while no handler is attached, and in that case the result is
        ' dropped without building any event args.
        If (Not (Me.getBatchStatusCompletedEvent) Is Nothing) Then
            ' The cast assumes the argument is the InvokeCompletedEventArgs supplied by
            ' InvokeAsync. An argument of any other type would throw InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed on unchanged, so failures and
            ' cancellations reach the handler through the same event as successes. The sender is
            ' this proxy.
            RaiseEvent getBatchStatusCompleted(Me, New getBatchStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function getBatchTransactions(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal BatchRefNum As String) As <System.Xml.Serialization.SoapElementAttribute("getBatchTransactionsReturn")> TransactionObject()
        ' BatchRefNum is a String on the .NET side but is marked as xsd integer for the wire. A
        ' value such as "1234" fits that type; the compiler also accepts text such as "abc", and
        ' only serialization or the server can reject it.
        Dim results() As Object = Me.Invoke("getBatchTransactions", New Object() {Token, BatchRefNum})
        ' The return value is an array. CType succeeds on Nothing as well, so a caller that
        ' indexes or loops over the result should test it for Nothing first.
        Return CType(results(0),TransactionObject())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getBatchTransactionsAsync(ByVal Token As ueSecurityToken, ByVal BatchRefNum As String)
        ' Forwards to the overload that takes userState, passing Nothing.
        Me.getBatchTransactionsAsync(Token, BatchRefNum, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getBatchTransactionsAsync(ByVal Token As ueSecurityToken, ByVal BatchRefNum As String, ByVal userState As Object)
        ' Same lazy, one-time delegate setup as the other operations, but with a separate field,
        ' so each operation's completions stay apart.
        If (Me.getBatchTransactionsOperationCompleted Is Nothing) Then
            Me.getBatchTransactionsOperationCompleted = AddressOf Me.OngetBatchTransactionsOperationCompleted
        End If
        ' The argument array must have the same shape as in the blocking getBatchTransactions
        ' call: the token followed by the batch reference.
        Me.InvokeAsync("getBatchTransactions", New Object() {Token, BatchRefNum}, Me.getBatchTransactionsOperationCompleted, userState)
    End Sub
    
    Private Sub OngetBatchTransactionsOperationCompleted(ByVal arg As Object)
        ' No subscriber means no event args object is created and the reply is discarded.
        If (Not (Me.getBatchTransactionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args are built for this operation only, so a handler for
            ' getBatchStatusCompleted never receives transaction results.
            RaiseEvent getBatchTransactionsCompleted(Me, New getBatchTransactionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function getBatchUploadStatus(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal UploadRefNum As String) As <System.Xml.Serialization.SoapElementAttribute("getBatchUploadStatusReturn")> BatchUploadStatus
        ' Same shape as the batch calls, but the integer-typed reference is named UploadRefNum and
        ' goes to the getBatchUploadStatus operation.
        Dim results() As Object = Me.Invoke("getBatchUploadStatus", New Object() {Token, UploadRefNum})
        ' Unwraps the single return value as a BatchUploadStatus.
        Return CType(results(0),BatchUploadStatus)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getBatchUploadStatusAsync(ByVal Token As ueSecurityToken, ByVal UploadRefNum As String)
        ' Short form that leaves the user state as Nothing.
        Me.getBatchUploadStatusAsync(Token, UploadRefNum, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getBatchUploadStatusAsync(ByVal Token As ueSecurityToken, ByVal UploadRefNum As String, ByVal userState As Object)
        ' Creates the getBatchUploadStatus completion delegate only once per proxy instance.
        If (Me.getBatchUploadStatusOperationCompleted Is Nothing) Then
            Me.getBatchUploadStatusOperationCompleted = AddressOf Me.OngetBatchUploadStatusOperationCompleted
        End If
        ' The operation name passed here must equal the one used in the blocking method, because
        ' InvokeAsync finds its metadata by that name.
        Me.InvokeAsync("getBatchUploadStatus", New Object() {Token, UploadRefNum}, Me.getBatchUploadStatusOperationCompleted, userState)
    End Sub
    
    Private Sub OngetBatchUploadStatusOperationCompleted(ByVal arg As Object)
        ' Skips all work when nobody listens for getBatchUploadStatusCompleted.
        If (Not (Me.getBatchUploadStatusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised on whatever thread or context InvokeAsync uses for completion callbacks.
            RaiseEvent getBatchUploadStatusCompleted(Me, New getBatchUploadStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function getCheckTrace(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String) As <System.Xml.Serialization.SoapElementAttribute("getCheckTraceReturn")> CheckTrace
        ' RefNum is also sent as an xsd integer. The reply is cast to CheckTrace.
        Dim results() As Object = Me.Invoke("getCheckTrace", New Object() {Token, RefNum})
        Return CType(results(0),CheckTrace)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getCheckTraceAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String)
        ' Forwards with a Nothing user state.
        Me.getCheckTraceAsync(Token, RefNum, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getCheckTraceAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal userState As Object)
        ' A second async call made while the first is pending reuses the delegate created by the
        ' first.
        If (Me.getCheckTraceOperationCompleted Is Nothing) Then
            Me.getCheckTraceOperationCompleted = AddressOf Me.OngetCheckTraceOperationCompleted
        End If
        ' Starts the request without waiting. The result arrives only through
        ' getCheckTraceCompleted.
        Me.InvokeAsync("getCheckTrace", New Object() {Token, RefNum}, Me.getCheckTraceOperationCompleted, userState)
    End Sub
    
    Private Sub OngetCheckTraceOperationCompleted(ByVal arg As Object)
        ' Checks the event's backing delegate, because Visual Basic exposes no other way to test
        ' for subscribers from inside the class.
        If (Not (Me.getCheckTraceCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the raw result array, not a cast CheckTrace, so any conversion happens inside
            ' the typed args.
            RaiseEvent getCheckTraceCompleted(Me, New getCheckTraceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function getCustomer(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String) As <System.Xml.Serialization.SoapElementAttribute("getCustomerReturn")> CustomerObject
        ' CustNum is typed as an xsd integer, so the customer number is passed as digits in a
        ' string.
        Dim results() As Object = Me.Invoke("getCustomer", New Object() {Token, CustNum})
        ' Casts the first reply value to CustomerObject.
        Return CType(results(0),CustomerObject)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String)
        ' Convenience overload that supplies no user state.
        Me.getCustomerAsync(Token, CustNum, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal userState As Object)
        ' Lazy, one-time creation of the getCustomer completion delegate.
        If (Me.getCustomerOperationCompleted Is Nothing) Then
            Me.getCustomerOperationCompleted = AddressOf Me.OngetCustomerOperationCompleted
        End If
        ' Starts getCustomer asynchronously with the same two arguments as the blocking call.
        Me.InvokeAsync("getCustomer", New Object() {Token, CustNum}, Me.getCustomerOperationCompleted, userState)
    End Sub
    
    Private Sub OngetCustomerOperationCompleted(ByVal arg As Object)
        ' Nothing is raised while no handler is attached.
        If (Not (Me.getCustomerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Hands the handler the results together with the error, cancellation flag and caller
            ' state.
            RaiseEvent getCustomerCompleted(Me, New getCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function getCustomerHistory(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String) As <System.Xml.Serialization.SoapElementAttribute("getCustomerHistoryReturn")> TransactionSearchResult
        ' Uses the same CustNum argument as getCustomer but calls a different operation. The reply
        ' is cast to TransactionSearchResult.
        Dim results() As Object = Me.Invoke("getCustomerHistory", New Object() {Token, CustNum})
        ' A Nothing reply element stays Nothing after the cast.
        Return CType(results(0),TransactionSearchResult)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getCustomerHistoryAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String)
        ' Forwards with Nothing as the state.
        Me.getCustomerHistoryAsync(Token, CustNum, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getCustomerHistoryAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal userState As Object)
        ' The delegate field is separate from the one for getCustomer, so the two calls complete
        ' through different events.
        If (Me.getCustomerHistoryOperationCompleted Is Nothing) Then
            Me.getCustomerHistoryOperationCompleted = AddressOf Me.OngetCustomerHistoryOperationCompleted
        End If
        ' Non-blocking form of getCustomerHistory.
        Me.InvokeAsync("getCustomerHistory", New Object() {Token, CustNum}, Me.getCustomerHistoryOperationCompleted, userState)
    End Sub
    
    Private Sub OngetCustomerHistoryOperationCompleted(ByVal arg As Object)
        ' Returns early, in effect, when no subscriber exists.
        If (Not (Me.getCustomerHistoryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises getCustomerHistoryCompleted with the copied completion data.
            RaiseEvent getCustomerHistoryCompleted(Me, New getCustomerHistoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function getCustomerPaymentMethod(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal MethodID As String) As <System.Xml.Serialization.SoapElementAttribute("getCustomerPaymentMethodReturn")> PaymentMethod
        ' Sends two integer-typed identifiers in a fixed order: CustNum, then MethodID. Both are
        ' Strings, so swapping them compiles and sends the wrong values without any warning.
        Dim results() As Object = Me.Invoke("getCustomerPaymentMethod", New Object() {Token, CustNum, MethodID})
        ' Casts the reply to a single PaymentMethod.
        Return CType(results(0),PaymentMethod)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getCustomerPaymentMethodAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal MethodID As String)
        ' The short overload keeps the CustNum and MethodID order and adds a Nothing state.
        Me.getCustomerPaymentMethodAsync(Token, CustNum, MethodID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getCustomerPaymentMethodAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal MethodID As String, ByVal userState As Object)
        ' One-time creation of the completion delegate for getCustomerPaymentMethod.
        If (Me.getCustomerPaymentMethodOperationCompleted Is Nothing) Then
            Me.getCustomerPaymentMethodOperationCompleted = AddressOf Me.OngetCustomerPaymentMethodOperationCompleted
        End If
        ' The three-element argument array mirrors the blocking call exactly.
        Me.InvokeAsync("getCustomerPaymentMethod", New Object() {Token, CustNum, MethodID}, Me.getCustomerPaymentMethodOperationCompleted, userState)
    End Sub
    
    Private Sub OngetCustomerPaymentMethodOperationCompleted(ByVal arg As Object)
        ' No handler means no work.
        If (Not (Me.getCustomerPaymentMethodCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args object receives the raw results array.
            RaiseEvent getCustomerPaymentMethodCompleted(Me, New getCustomerPaymentMethodCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function getCustomerPaymentMethods(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String) As <System.Xml.Serialization.SoapElementAttribute("getCustomerPaymentMethodsReturn")> PaymentMethod()
        ' Plural form of the previous call: it takes only CustNum and returns a PaymentMethod
        ' array.
        Dim results() As Object = Me.Invoke("getCustomerPaymentMethods", New Object() {Token, CustNum})
        ' The array may be Nothing after the cast, so test it before reading its Length.
        Return CType(results(0),PaymentMethod())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getCustomerPaymentMethodsAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String)
        ' Forwards with Nothing as the state.
        Me.getCustomerPaymentMethodsAsync(Token, CustNum, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getCustomerPaymentMethodsAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal userState As Object)
        ' The delegate is created only on first use.
        If (Me.getCustomerPaymentMethodsOperationCompleted Is Nothing) Then
            Me.getCustomerPaymentMethodsOperationCompleted = AddressOf Me.OngetCustomerPaymentMethodsOperationCompleted
        End If
        ' The argument array holds the token and CustNum, matching the blocking method.
        Me.InvokeAsync("getCustomerPaymentMethods", New Object() {Token, CustNum}, Me.getCustomerPaymentMethodsOperationCompleted, userState)
    End Sub
    
    Private Sub OngetCustomerPaymentMethodsOperationCompleted(ByVal arg As Object)
        ' Skips the event when no one is subscribed.
        If (Not (Me.getCustomerPaymentMethodsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises getCustomerPaymentMethodsCompleted for the handler.
            RaiseEvent getCustomerPaymentMethodsCompleted(Me, New getCustomerPaymentMethodsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function getCustomerReport(ByVal Token As ueSecurityToken, ByVal Report As String, ByVal Options() As FieldValue, ByVal Format As String) As <System.Xml.Serialization.SoapElementAttribute("getCustomerReportReturn")> String
        ' Unlike the integer-typed lookups, Report and Format are plain strings, and Options is
        ' one FieldValue array sent as a single parameter. The argument array therefore has four
        ' elements.
        Dim results() As Object = Me.Invoke("getCustomerReport", New Object() {Token, Report, Options, Format})
        ' The report comes back as one String value.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getCustomerReportAsync(ByVal Token As ueSecurityToken, ByVal Report As String, ByVal Options() As FieldValue, ByVal Format As String)
        ' Passes Report, Options and Format through unchanged and adds a Nothing state.
        Me.getCustomerReportAsync(Token, Report, Options, Format, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getCustomerReportAsync(ByVal Token As ueSecurityToken, ByVal Report As String, ByVal Options() As FieldValue, ByVal Format As String, ByVal userState As Object)
        ' Lazy, one-time creation of the getCustomerReport completion delegate.
        If (Me.getCustomerReportOperationCompleted Is Nothing) Then
            Me.getCustomerReportOperationCompleted = AddressOf Me.OngetCustomerReportOperationCompleted
        End If
        ' The four arguments must keep the order Token, Report, Options, Format.
        Me.InvokeAsync("getCustomerReport", New Object() {Token, Report, Options, Format}, Me.getCustomerReportOperationCompleted, userState)
    End Sub
    
    Private Sub OngetCustomerReportOperationCompleted(ByVal arg As Object)
        ' Nothing is raised when the event has no subscribers.
        If (Not (Me.getCustomerReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the string result, any error, the cancellation flag and the user state.
            RaiseEvent getCustomerReportCompleted(Me, New getCustomerReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function getCustomFields(ByVal Token As ueSecurityToken) As <System.Xml.Serialization.SoapElementAttribute("getCustomFieldsReturn")> FieldValue()
        ' The only argument is the token, so the argument array has one element.
        Dim results() As Object = Me.Invoke("getCustomFields", New Object() {Token})
        ' Casts the reply to a FieldValue array, which may be Nothing.
        Return CType(results(0),FieldValue())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getCustomFieldsAsync(ByVal Token As ueSecurityToken)
        ' Token-only overload; the user state is Nothing.
        Me.getCustomFieldsAsync(Token, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getCustomFieldsAsync(ByVal Token As ueSecurityToken, ByVal userState As Object)
        ' Creates the getCustomFields delegate once and keeps it.
        If (Me.getCustomFieldsOperationCompleted Is Nothing) Then
            Me.getCustomFieldsOperationCompleted = AddressOf Me.OngetCustomFieldsOperationCompleted
        End If
        ' Sends the one-element argument array asynchronously.
        Me.InvokeAsync("getCustomFields", New Object() {Token}, Me.getCustomFieldsOperationCompleted, userState)
    End Sub
    
    Private Sub OngetCustomFieldsOperationCompleted(ByVal arg As Object)
        ' Skips the event when no handler is attached.
        If (Not (Me.getCustomFieldsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises getCustomFieldsCompleted with the copied completion data.
            RaiseEvent getCustomFieldsCompleted(Me, New getCustomFieldsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function getProduct(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String) As <System.Xml.Serialization.SoapElementAttribute("getProductReturn")> Product
        ' ProductRefNum has no integer DataType, so unlike the batch and customer references it is
        ' sent as a plain string.
        Dim results() As Object = Me.Invoke("getProduct", New Object() {Token, ProductRefNum})
        ' Casts the first reply value to Product.
        Return CType(results(0),Product)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getProductAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String)
        ' Forwards with a Nothing state.
        Me.getProductAsync(Token, ProductRefNum, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getProductAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal userState As Object)
        ' One-time creation of the getProduct completion delegate.
        If (Me.getProductOperationCompleted Is Nothing) Then
            Me.getProductOperationCompleted = AddressOf Me.OngetProductOperationCompleted
        End If
        ' The non-blocking form uses the same two arguments.
        Me.InvokeAsync("getProduct", New Object() {Token, ProductRefNum}, Me.getProductOperationCompleted, userState)
    End Sub
    
    Private Sub OngetProductOperationCompleted(ByVal arg As Object)
        ' No subscriber means the reply is dropped.
        If (Not (Me.getProductCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises getProductCompleted for the caller's handler.
            RaiseEvent getProductCompleted(Me, New getProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function getProductCategory(ByVal Token As ueSecurityToken, ByVal ProductCategoryRefNum As String) As <System.Xml.Serialization.SoapElementAttribute("getProductCategoryReturn")> ProductCategory
        ' Looks up a single category by its string reference.
        Dim results() As Object = Me.Invoke("getProductCategory", New Object() {Token, ProductCategoryRefNum})
        ' The reply is cast to a single ProductCategory.
        Return CType(results(0),ProductCategory)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getProductCategoryAsync(ByVal Token As ueSecurityToken, ByVal ProductCategoryRefNum As String)
        ' Forwards with Nothing as the state.
        Me.getProductCategoryAsync(Token, ProductCategoryRefNum, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getProductCategoryAsync(ByVal Token As ueSecurityToken, ByVal ProductCategoryRefNum As String, ByVal userState As Object)
        ' The delegate is created only on the first async call of this operation.
        If (Me.getProductCategoryOperationCompleted Is Nothing) Then
            Me.getProductCategoryOperationCompleted = AddressOf Me.OngetProductCategoryOperationCompleted
        End If
        ' Starts getProductCategory without blocking.
        Me.InvokeAsync("getProductCategory", New Object() {Token, ProductCategoryRefNum}, Me.getProductCategoryOperationCompleted, userState)
    End Sub
    
    Private Sub OngetProductCategoryOperationCompleted(ByVal arg As Object)
        ' Skips the event when it has no handlers.
        If (Not (Me.getProductCategoryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises getProductCategoryCompleted with the raw results.
            RaiseEvent getProductCategoryCompleted(Me, New getProductCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function getProductCategories(ByVal Token As ueSecurityToken) As <System.Xml.Serialization.SoapElementAttribute("getProductCategoriesReturn")> ProductCategory()
        ' Takes only the token and returns every category the service replies with, as an array.
        Dim results() As Object = Me.Invoke("getProductCategories", New Object() {Token})
        ' CType passes Nothing through, so an absent array is not turned into an empty one.
        Return CType(results(0),ProductCategory())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getProductCategoriesAsync(ByVal Token As ueSecurityToken)
        ' Token-only short form with a Nothing state.
        Me.getProductCategoriesAsync(Token, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getProductCategoriesAsync(ByVal Token As ueSecurityToken, ByVal userState As Object)
        ' Keeps this operation's delegate apart from the single-category lookup's delegate.
        If (Me.getProductCategoriesOperationCompleted Is Nothing) Then
            Me.getProductCategoriesOperationCompleted = AddressOf Me.OngetProductCategoriesOperationCompleted
        End If
        ' One-element argument array, as in the blocking call.
        Me.InvokeAsync("getProductCategories", New Object() {Token}, Me.getProductCategoriesOperationCompleted, userState)
    End Sub
    
    Private Sub OngetProductCategoriesOperationCompleted(ByVal arg As Object)
        ' Nothing is raised without a subscriber.
        If (Not (Me.getProductCategoriesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises getProductCategoriesCompleted.
            RaiseEvent getProductCategoriesCompleted(Me, New getProductCategoriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function getProductInventory(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String) As <System.Xml.Serialization.SoapElementAttribute("getProductInventoryReturn")> ProductInventory()
        ' Returns a ProductInventory array for one product reference.
        Dim results() As Object = Me.Invoke("getProductInventory", New Object() {Token, ProductRefNum})
        ' A Nothing reply stays Nothing.
        Return CType(results(0),ProductInventory())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getProductInventoryAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String)
        ' Forwards with a Nothing user state.
        Me.getProductInventoryAsync(Token, ProductRefNum, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getProductInventoryAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal userState As Object)
        ' Creates the getProductInventory delegate on first use.
        If (Me.getProductInventoryOperationCompleted Is Nothing) Then
            Me.getProductInventoryOperationCompleted = AddressOf Me.OngetProductInventoryOperationCompleted
        End If
        ' Starts the inventory request asynchronously.
        Me.InvokeAsync("getProductInventory", New Object() {Token, ProductRefNum}, Me.getProductInventoryOperationCompleted, userState)
    End Sub
    
    Private Sub OngetProductInventoryOperationCompleted(ByVal arg As Object)
        ' Skips the event when no one is subscribed.
        If (Not (Me.getProductInventoryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises getProductInventoryCompleted with the copied completion data.
            RaiseEvent getProductInventoryCompleted(Me, New getProductInventoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function getProductInventoryLocation(ByVal Token As ueSecurityToken, ByVal InventoryLocation As String) As <System.Xml.Serialization.SoapElementAttribute("getProductInventoryLocationReturn")> ProductInventoryLocation
        ' InventoryLocation is sent as a plain string, and the reply is a single
        ' ProductInventoryLocation.
        Dim results() As Object = Me.Invoke("getProductInventoryLocation", New Object() {Token, InventoryLocation})
        ' Casts the reply value at index 0 and passes Nothing through.
        Return CType(results(0),ProductInventoryLocation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getProductInventoryLocationAsync(ByVal Token As ueSecurityToken, ByVal InventoryLocation As String)
        ' Short form that supplies Nothing as the state.
        Me.getProductInventoryLocationAsync(Token, InventoryLocation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getProductInventoryLocationAsync(ByVal Token As ueSecurityToken, ByVal InventoryLocation As String, ByVal userState As Object)
        ' The completion delegate for this operation is created once per proxy and reused.
        If (Me.getProductInventoryLocationOperationCompleted Is Nothing) Then
            Me.getProductInventoryLocationOperationCompleted = AddressOf Me.OngetProductInventoryLocationOperationCompleted
        End If
        ' Starts getProductInventoryLocation asynchronously and passes the delegate that receives
        ' its completion.
        Me.InvokeAsync("getProductInventoryLocation", New Object() {Token, InventoryLocation}, Me.getProductInventoryLocationOperationCompleted, userState)
    End Sub
    
End Class
