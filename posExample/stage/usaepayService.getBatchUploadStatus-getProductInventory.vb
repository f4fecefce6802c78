' Exposes SOAP operations as .NET calls on a client proxy that inherits SoapHttpClientProtocol,
' covering batches, check-out, check traces, customers, payment methods, reports, custom fields,
' POS devices and products. Each operation comes in up to three forms: a blocking function that
' calls Invoke and casts the first result, an async overload that only adds a Nothing userState,
' and an async overload that starts InvokeAsync with a completion callback. The callback converts
' the library's InvokeCompletedEventArgs into an operation-specific event-args object and raises
' that operation's Completed event. Each operation keeps its own callback delegate field, filled
' on first async use and reused afterwards.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace stage
    
    Partial Public Class usaepayService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub getBatchTransactionsAsync(ByVal Token As ueSecurityToken, ByVal BatchRefNum As String)
            ' Passing Nothing as userState means the call cannot later be singled out by a
            ' userState value, for example through CancelAsync; callers that need to track or
            ' cancel should use the longer overload.
            Me.getBatchTransactionsAsync(Token, BatchRefNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getBatchTransactionsAsync(ByVal Token As ueSecurityToken, ByVal BatchRefNum As String, ByVal userState As Object)
            ' The delegate is built on the first async call only and then reused, so every
            ' getBatchTransactions async call shares the same callback instance.
            If (Me.getBatchTransactionsOperationCompleted Is Nothing) Then
                Me.getBatchTransactionsOperationCompleted = AddressOf Me.OngetBatchTransactionsOperationCompleted
            End If
            ' The object array must list the arguments in the order the SOAP operation expects,
            ' here Token then BatchRefNum. InvokeAsync returns at once and the callback fires when
            ' the reply arrives. If several calls are outstanding together, each needs its own
            ' non-Nothing userState, because the base class rejects a duplicate userState that is
            ' still pending.
            Me.InvokeAsync("getBatchTransactions", New Object() {Token, BatchRefNum}, Me.getBatchTransactionsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the async request finishes, whether it succeeded, failed or was cancelled. All
        ''' three outcomes travel in arg, not as a thrown exception.
        ''' </summary>
        Private Sub OngetBatchTransactionsOperationCompleted(ByVal arg As Object)
            ' Checks the event's hidden backing delegate so that, when nobody has subscribed, the
            ' result is dropped without building an event-args object.
            If (Not (Me.getBatchTransactionsCompletedEvent) Is Nothing) Then
                ' Callbacks passed to InvokeAsync always receive an InvokeCompletedEventArgs, so
                ' this cast matches what the base class supplies.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged. Any server fault
                ' stays in Error for the handler to inspect; it is not thrown here.
                RaiseEvent getBatchTransactionsCompleted(Me, New getBatchTransactionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
        Public Function getBatchUploadStatus(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal UploadRefNum As String) As <System.Xml.Serialization.SoapElementAttribute("getBatchUploadStatusReturn")> BatchUploadStatus
            ' Invoke blocks until the response is parsed. A SOAP fault or transport failure
            ' surfaces as an exception from this line, so the cast below runs only after a
            ' successful reply.
            Dim results() As Object = Me.Invoke("getBatchUploadStatus", New Object() {Token, UploadRefNum})
            ' The return value of an RPC call is the first slot of the result array. A nil element
            ' in the response yields Nothing here rather than an error.
            Return CType(results(0),BatchUploadStatus)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getBatchUploadStatusAsync(ByVal Token As ueSecurityToken, ByVal UploadRefNum As String)
            ' Same forwarding as the other short async overloads: the upload status request starts
            ' with no userState.
            Me.getBatchUploadStatusAsync(Token, UploadRefNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getBatchUploadStatusAsync(ByVal Token As ueSecurityToken, ByVal UploadRefNum As String, ByVal userState As Object)
            ' Creates the upload-status callback delegate only once per proxy instance.
            If (Me.getBatchUploadStatusOperationCompleted Is Nothing) Then
                Me.getBatchUploadStatusOperationCompleted = AddressOf Me.OngetBatchUploadStatusOperationCompleted
            End If
            ' UploadRefNum is sent as the string the caller gave. On the wire it is typed as
            ' xsd:integer, as the synchronous method's attribute declares, so it should hold
            ' whole-number text.
            Me.InvokeAsync("getBatchUploadStatus", New Object() {Token, UploadRefNum}, Me.getBatchUploadStatusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Fires when an async getBatchUploadStatus finishes, on whatever context the base class
        ''' uses to deliver completions.
        ''' </summary>
        Private Sub OngetBatchUploadStatusOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the completed status is discarded silently.
            If (Not (Me.getBatchUploadStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event-args object receives the raw result array; reading its typed result is
                ' left to getBatchUploadStatusCompletedEventArgs.
                RaiseEvent getBatchUploadStatusCompleted(Me, New getBatchUploadStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
        Public Function getCheckOutStatus(ByVal Token As ueSecurityToken, ByVal RequestID As String) As <System.Xml.Serialization.SoapElementAttribute("getCheckOutStatusReturn")> CheckOutStatus
            ' Unlike most lookups here, RequestID has no integer DataType attribute, so it is
            ' serialized as an ordinary string.
            Dim results() As Object = Me.Invoke("getCheckOutStatus", New Object() {Token, RequestID})
            ' The single returned element is cast to CheckOutStatus. An incompatible type would
            ' throw InvalidCastException at this point.
            Return CType(results(0),CheckOutStatus)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCheckOutStatusAsync(ByVal Token As ueSecurityToken, ByVal RequestID As String)
            ' Starts the check-out status request without a userState.
            Me.getCheckOutStatusAsync(Token, RequestID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCheckOutStatusAsync(ByVal Token As ueSecurityToken, ByVal RequestID As String, ByVal userState As Object)
            ' The check-out callback delegate is assigned lazily and then kept for later calls on
            ' the same proxy.
            If (Me.getCheckOutStatusOperationCompleted Is Nothing) Then
                Me.getCheckOutStatusOperationCompleted = AddressOf Me.OngetCheckOutStatusOperationCompleted
            End If
            ' The parameter order of Token then RequestID must match the synchronous
            ' getCheckOutStatus signature.
            Me.InvokeAsync("getCheckOutStatus", New Object() {Token, RequestID}, Me.getCheckOutStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCheckOutStatusOperationCompleted(ByVal arg As Object)
            ' Skips notification when there are no subscribers to getCheckOutStatusCompleted.
            If (Not (Me.getCheckOutStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled travel with the results, so a handler should check them
                ' before it reads the status.
                RaiseEvent getCheckOutStatusCompleted(Me, New getCheckOutStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
        Public Function getCheckTrace(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String) As <System.Xml.Serialization.SoapElementAttribute("getCheckTraceReturn")> CheckTrace
            ' RefNum is declared as xsd:integer although it is held in a String. For example, the
            ' text 12345 is sent as that integer value.
            Dim results() As Object = Me.Invoke("getCheckTrace", New Object() {Token, RefNum})
            ' Returns the CheckTrace taken from the first slot of the response.
            Return CType(results(0),CheckTrace)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCheckTraceAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String)
            ' Forwards to the full overload with a Nothing userState.
            Me.getCheckTraceAsync(Token, RefNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCheckTraceAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal userState As Object)
            ' The delegate is created once per proxy and shared by all getCheckTrace async calls.
            If (Me.getCheckTraceOperationCompleted Is Nothing) Then
                Me.getCheckTraceOperationCompleted = AddressOf Me.OngetCheckTraceOperationCompleted
            End If
            ' The call is queued asynchronously and its result is delivered through
            ' OngetCheckTraceOperationCompleted.
            Me.InvokeAsync("getCheckTrace", New Object() {Token, RefNum}, Me.getCheckTraceOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCheckTraceOperationCompleted(ByVal arg As Object)
            ' No subscribers means no event-args allocation and no event.
            If (Not (Me.getCheckTraceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The UserState given to InvokeAsync comes back here, which lets a handler tell
                ' concurrent trace requests apart.
                RaiseEvent getCheckTraceCompleted(Me, New getCheckTraceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
        Public Function getCustomer(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String) As <System.Xml.Serialization.SoapElementAttribute("getCustomerReturn")> CustomerObject
            ' CustNum is marked as an integer on the wire even though the method takes text.
            Dim results() As Object = Me.Invoke("getCustomer", New Object() {Token, CustNum})
            ' The customer record is the first and only result element that the method reads.
            Return CType(results(0),CustomerObject)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String)
            ' The two-argument form cannot be told apart from other pending customer lookups by
            ' userState, since it passes Nothing.
            Me.getCustomerAsync(Token, CustNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal userState As Object)
            ' The completion delegate is assigned on first use and kept in the proxy field
            ' afterwards.
            If (Me.getCustomerOperationCompleted Is Nothing) Then
                Me.getCustomerOperationCompleted = AddressOf Me.OngetCustomerOperationCompleted
            End If
            ' Token and CustNum are packed in the same order as the synchronous call.
            Me.InvokeAsync("getCustomer", New Object() {Token, CustNum}, Me.getCustomerOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCustomerOperationCompleted(ByVal arg As Object)
            ' Raises getCustomerCompleted only when at least one handler is attached.
            If (Not (Me.getCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors from the async call reach handlers through invokeArgs.Error instead of an
                ' exception.
                RaiseEvent getCustomerCompleted(Me, New getCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
        Public Function getCustomerHistory(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String) As <System.Xml.Serialization.SoapElementAttribute("getCustomerHistoryReturn")> TransactionSearchResult
            ' Returns a TransactionSearchResult rather than an array, so the transactions come
            ' wrapped in a single result object.
            Dim results() As Object = Me.Invoke("getCustomerHistory", New Object() {Token, CustNum})
            ' The cast expects the first response element to deserialize as
            ' TransactionSearchResult.
            Return CType(results(0),TransactionSearchResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCustomerHistoryAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String)
            ' Starts the history request with a Nothing userState.
            Me.getCustomerHistoryAsync(Token, CustNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCustomerHistoryAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal userState As Object)
            ' The history callback is built once and reused by later async calls.
            If (Me.getCustomerHistoryOperationCompleted Is Nothing) Then
                Me.getCustomerHistoryOperationCompleted = AddressOf Me.OngetCustomerHistoryOperationCompleted
            End If
            ' The history query travels with the same two arguments as the blocking version.
            Me.InvokeAsync("getCustomerHistory", New Object() {Token, CustNum}, Me.getCustomerHistoryOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCustomerHistoryOperationCompleted(ByVal arg As Object)
            ' Reading the event's backing field tells whether any handler is subscribed.
            If (Not (Me.getCustomerHistoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is passed on so a handler can tell a cancelled history request from a
                ' failed one.
                RaiseEvent getCustomerHistoryCompleted(Me, New getCustomerHistoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
        Public Function getCustomerPaymentMethod(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal MethodID As String) As <System.Xml.Serialization.SoapElementAttribute("getCustomerPaymentMethodReturn")> PaymentMethod
            ' Both CustNum and MethodID are sent typed as integers, and both must be present to
            ' pick one stored payment method of one customer.
            Dim results() As Object = Me.Invoke("getCustomerPaymentMethod", New Object() {Token, CustNum, MethodID})
            ' A single PaymentMethod is returned, in contrast to getCustomerPaymentMethods, which
            ' returns an array.
            Return CType(results(0),PaymentMethod)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCustomerPaymentMethodAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal MethodID As String)
            ' Forwards three values plus Nothing to the four-argument overload.
            Me.getCustomerPaymentMethodAsync(Token, CustNum, MethodID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCustomerPaymentMethodAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal MethodID As String, ByVal userState As Object)
            ' One delegate serves every async getCustomerPaymentMethod call on this proxy.
            If (Me.getCustomerPaymentMethodOperationCompleted Is Nothing) Then
                Me.getCustomerPaymentMethodOperationCompleted = AddressOf Me.OngetCustomerPaymentMethodOperationCompleted
            End If
            ' The three-element array keeps the order Token, CustNum, MethodID, which the SOAP
            ' request depends on.
            Me.InvokeAsync("getCustomerPaymentMethod", New Object() {Token, CustNum, MethodID}, Me.getCustomerPaymentMethodOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCustomerPaymentMethodOperationCompleted(ByVal arg As Object)
            ' Completions with no listener are dropped.
            If (Not (Me.getCustomerPaymentMethodCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed payment method is read later from the results the event-args object
                ' holds.
                RaiseEvent getCustomerPaymentMethodCompleted(Me, New getCustomerPaymentMethodCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
        Public Function getCustomerPaymentMethods(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String) As <System.Xml.Serialization.SoapElementAttribute("getCustomerPaymentMethodsReturn")> PaymentMethod()
            ' The single response element holds the whole array of payment methods.
            Dim results() As Object = Me.Invoke("getCustomerPaymentMethods", New Object() {Token, CustNum})
            ' Casts that element to PaymentMethod(). A nil response gives Nothing, so callers
            ' should check for Nothing before looping.
            Return CType(results(0),PaymentMethod())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCustomerPaymentMethodsAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String)
            ' Starts the payment-methods request with no userState.
            Me.getCustomerPaymentMethodsAsync(Token, CustNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCustomerPaymentMethodsAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal userState As Object)
            ' The payment-methods callback is created only the first time.
            If (Me.getCustomerPaymentMethodsOperationCompleted Is Nothing) Then
                Me.getCustomerPaymentMethodsOperationCompleted = AddressOf Me.OngetCustomerPaymentMethodsOperationCompleted
            End If
            ' The request carries the same arguments as the synchronous getCustomerPaymentMethods.
            Me.InvokeAsync("getCustomerPaymentMethods", New Object() {Token, CustNum}, Me.getCustomerPaymentMethodsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCustomerPaymentMethodsOperationCompleted(ByVal arg As Object)
            ' Without subscribers the returned array is never wrapped or delivered.
            If (Not (Me.getCustomerPaymentMethodsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The array stays inside Results until the event-args object exposes it.
                RaiseEvent getCustomerPaymentMethodsCompleted(Me, New getCustomerPaymentMethodsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
        Public Function getCustomerReport(ByVal Token As ueSecurityToken, ByVal Report As String, ByVal Options() As FieldValue, ByVal Format As String) As <System.Xml.Serialization.SoapElementAttribute("getCustomerReportReturn")> String
            ' Four arguments go out in order: Token, Report name, an Options array of FieldValue
            ' pairs, and Format. Options is passed as given, so Nothing or an empty array goes to
            ' the server unchanged.
            Dim results() As Object = Me.Invoke("getCustomerReport", New Object() {Token, Report, Options, Format})
            ' The report is returned as one string in whatever Format was requested, and it is not
            ' parsed here.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCustomerReportAsync(ByVal Token As ueSecurityToken, ByVal Report As String, ByVal Options() As FieldValue, ByVal Format As String)
            ' Starts the report request with a Nothing userState, keeping the other four arguments
            ' as given.
            Me.getCustomerReportAsync(Token, Report, Options, Format, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCustomerReportAsync(ByVal Token As ueSecurityToken, ByVal Report As String, ByVal Options() As FieldValue, ByVal Format As String, ByVal userState As Object)
            ' The report callback is created lazily and reused.
            If (Me.getCustomerReportOperationCompleted Is Nothing) Then
                Me.getCustomerReportOperationCompleted = AddressOf Me.OngetCustomerReportOperationCompleted
            End If
            ' The argument array must keep Options in third place, matching the blocking call.
            Me.InvokeAsync("getCustomerReport", New Object() {Token, Report, Options, Format}, Me.getCustomerReportOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCustomerReportOperationCompleted(ByVal arg As Object)
            ' Report completions are raised only when a handler is attached.
            If (Not (Me.getCustomerReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler receives the report text through the event-args object built from
                ' these results.
                RaiseEvent getCustomerReportCompleted(Me, New getCustomerReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
        Public Function getCustomFields(ByVal Token As ueSecurityToken) As <System.Xml.Serialization.SoapElementAttribute("getCustomFieldsReturn")> FieldValue()
            ' Only the token is sent, and the reply is an array of FieldValue entries.
            Dim results() As Object = Me.Invoke("getCustomFields", New Object() {Token})
            ' The first response element is cast to a FieldValue array.
            Return CType(results(0),FieldValue())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCustomFieldsAsync(ByVal Token As ueSecurityToken)
            ' The custom-fields request starts without a userState.
            Me.getCustomFieldsAsync(Token, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCustomFieldsAsync(ByVal Token As ueSecurityToken, ByVal userState As Object)
            ' The custom-fields callback is assigned once per proxy.
            If (Me.getCustomFieldsOperationCompleted Is Nothing) Then
                Me.getCustomFieldsOperationCompleted = AddressOf Me.OngetCustomFieldsOperationCompleted
            End If
            ' The argument array holds only Token, as in the synchronous form.
            Me.InvokeAsync("getCustomFields", New Object() {Token}, Me.getCustomFieldsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCustomFieldsOperationCompleted(ByVal arg As Object)
            ' With no subscriber the custom-field list is dropped.
            If (Not (Me.getCustomFieldsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The field array is handed on inside Results along with the error and
                ' cancellation flags.
                RaiseEvent getCustomFieldsCompleted(Me, New getCustomFieldsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
        Public Function getPosDevice(ByVal Token As ueSecurityToken) As <System.Xml.Serialization.SoapElementAttribute("getPosDeviceReturn")> PosDevice
            ' Fetches the device record using just the token, with no reference number argument.
            Dim results() As Object = Me.Invoke("getPosDevice", New Object() {Token})
            ' Returns the PosDevice found in the first response slot.
            Return CType(results(0),PosDevice)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getPosDeviceAsync(ByVal Token As ueSecurityToken)
            ' Starts the device lookup with a Nothing userState.
            Me.getPosDeviceAsync(Token, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getPosDeviceAsync(ByVal Token As ueSecurityToken, ByVal userState As Object)
            ' The device callback is created on first use.
            If (Me.getPosDeviceOperationCompleted Is Nothing) Then
                Me.getPosDeviceOperationCompleted = AddressOf Me.OngetPosDeviceOperationCompleted
            End If
            ' The single-element array mirrors the one-argument synchronous method.
            Me.InvokeAsync("getPosDevice", New Object() {Token}, Me.getPosDeviceOperationCompleted, userState)
        End Sub
        
        Private Sub OngetPosDeviceOperationCompleted(ByVal arg As Object)
            ' Device completions are raised only for attached handlers.
            If (Not (Me.getPosDeviceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The device result travels in Results, and faults travel in Error.
                RaiseEvent getPosDeviceCompleted(Me, New getPosDeviceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
        Public Function getPosDeviceScreen(ByVal Token As ueSecurityToken) As <System.Xml.Serialization.SoapElementAttribute("getPosDeviceScreenReturn")> String
            ' Like getPosDevice, it takes only the token, but here the reply is a plain string.
            Dim results() As Object = Me.Invoke("getPosDeviceScreen", New Object() {Token})
            ' The string comes back as received, with no further parsing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getPosDeviceScreenAsync(ByVal Token As ueSecurityToken)
            ' Starts the screen request without a userState.
            Me.getPosDeviceScreenAsync(Token, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getPosDeviceScreenAsync(ByVal Token As ueSecurityToken, ByVal userState As Object)
            ' The screen callback delegate is built only once.
            If (Me.getPosDeviceScreenOperationCompleted Is Nothing) Then
                Me.getPosDeviceScreenOperationCompleted = AddressOf Me.OngetPosDeviceScreenOperationCompleted
            End If
            ' Only the token is packed into the argument array.
            Me.InvokeAsync("getPosDeviceScreen", New Object() {Token}, Me.getPosDeviceScreenOperationCompleted, userState)
        End Sub
        
        Private Sub OngetPosDeviceScreenOperationCompleted(ByVal arg As Object)
            ' If nothing is subscribed, the screen text is ignored.
            If (Not (Me.getPosDeviceScreenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The screen string reaches handlers through the event-args results.
                RaiseEvent getPosDeviceScreenCompleted(Me, New getPosDeviceScreenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
        Public Function getProduct(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String) As <System.Xml.Serialization.SoapElementAttribute("getProductReturn")> Product
            ' ProductRefNum is sent as an ordinary string, with no integer DataType attribute.
            Dim results() As Object = Me.Invoke("getProduct", New Object() {Token, ProductRefNum})
            ' Returns the single Product element of the response.
            Return CType(results(0),Product)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getProductAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String)
            ' Starts the product lookup with a Nothing userState.
            Me.getProductAsync(Token, ProductRefNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getProductAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal userState As Object)
            ' The product callback is created lazily and kept.
            If (Me.getProductOperationCompleted Is Nothing) Then
                Me.getProductOperationCompleted = AddressOf Me.OngetProductOperationCompleted
            End If
            ' The arguments match the synchronous getProduct: Token, then ProductRefNum.
            Me.InvokeAsync("getProduct", New Object() {Token, ProductRefNum}, Me.getProductOperationCompleted, userState)
        End Sub
        
        Private Sub OngetProductOperationCompleted(ByVal arg As Object)
            ' Product completions without listeners are discarded.
            If (Not (Me.getProductCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Product result is carried in Results until a handler reads it through the
                ' event-args object.
                RaiseEvent getProductCompleted(Me, New getProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
        Public Function getProductCategory(ByVal Token As ueSecurityToken, ByVal ProductCategoryRefNum As String) As <System.Xml.Serialization.SoapElementAttribute("getProductCategoryReturn")> ProductCategory
            ' Looks up one category by ProductCategoryRefNum, which is sent as a plain string.
            Dim results() As Object = Me.Invoke("getProductCategory", New Object() {Token, ProductCategoryRefNum})
            ' Returns a single ProductCategory, unlike getProductCategories, which returns an
            ' array.
            Return CType(results(0),ProductCategory)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getProductCategoryAsync(ByVal Token As ueSecurityToken, ByVal ProductCategoryRefNum As String)
            ' Starts the category lookup with no userState.
            Me.getProductCategoryAsync(Token, ProductCategoryRefNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getProductCategoryAsync(ByVal Token As ueSecurityToken, ByVal ProductCategoryRefNum As String, ByVal userState As Object)
            ' The category callback delegate is assigned once per proxy.
            If (Me.getProductCategoryOperationCompleted Is Nothing) Then
                Me.getProductCategoryOperationCompleted = AddressOf Me.OngetProductCategoryOperationCompleted
            End If
            ' The category reference goes second, after the token.
            Me.InvokeAsync("getProductCategory", New Object() {Token, ProductCategoryRefNum}, Me.getProductCategoryOperationCompleted, userState)
        End Sub
        
        Private Sub OngetProductCategoryOperationCompleted(ByVal arg As Object)
            ' Skips raising the category event when there are no handlers.
            If (Not (Me.getProductCategoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event-args object wraps the category result along with the completion flags.
                RaiseEvent getProductCategoryCompleted(Me, New getProductCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
        Public Function getProductCategories(ByVal Token As ueSecurityToken) As <System.Xml.Serialization.SoapElementAttribute("getProductCategoriesReturn")> ProductCategory()
            ' Requests every category with only the token, so no filter is sent.
            Dim results() As Object = Me.Invoke("getProductCategories", New Object() {Token})
            ' Casts the first result to a ProductCategory array, which may be Nothing if the
            ' response holds nil.
            Return CType(results(0),ProductCategory())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getProductCategoriesAsync(ByVal Token As ueSecurityToken)
            ' Starts the all-categories request without a userState.
            Me.getProductCategoriesAsync(Token, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getProductCategoriesAsync(ByVal Token As ueSecurityToken, ByVal userState As Object)
            ' The callback is created on the first async call only.
            If (Me.getProductCategoriesOperationCompleted Is Nothing) Then
                Me.getProductCategoriesOperationCompleted = AddressOf Me.OngetProductCategoriesOperationCompleted
            End If
            ' The single token argument matches the synchronous getProductCategories.
            Me.InvokeAsync("getProductCategories", New Object() {Token}, Me.getProductCategoriesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetProductCategoriesOperationCompleted(ByVal arg As Object)
            ' Category-list completions are dropped when nothing listens.
            If (Not (Me.getProductCategoriesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The array of categories is handed to handlers inside Results.
                RaiseEvent getProductCategoriesCompleted(Me, New getProductCategoriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
        Public Function getProductInventory(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String) As <System.Xml.Serialization.SoapElementAttribute("getProductInventoryReturn")> ProductInventory()
            ' A single product reference yields an array of ProductInventory entries rather than a
            ' single record.
            Dim results() As Object = Me.Invoke("getProductInventory", New Object() {Token, ProductRefNum})
            ' Casts the first response element to a ProductInventory array. Callers should allow
            ' for Nothing as well as for an empty array.
            Return CType(results(0),ProductInventory())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getProductInventoryAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String)
            ' Forwards to the three-argument getProductInventoryAsync overload with a Nothing
            ' userState.
            Me.getProductInventoryAsync(Token, ProductRefNum, Nothing)
        End Sub
        
    End Class
    

End Namespace
