' Wraps a remote SOAP service's customer, receipt, batch, bank, check-trace and report operations
' as client calls, built on the framework's SoapHttpClientProtocol base class. Each operation has
' up to three entry points: a blocking function that calls Invoke and casts the first result, an
' async overload that only adds a Nothing userState, and a full async overload that lazily caches
' a completion delegate and calls InvokeAsync. When an async request finishes, the base class
' calls the cached delegate. That private handler repackages the InvokeCompletedEventArgs into an
' operation-specific completed event, and only raises it if a handler is attached. Option Strict
' Off permits the implicit narrowing conversions from Object that the casts below rely on.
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
        ''' Starts disableCustomer without blocking and returns at once. The outcome arrives only
        ''' through the disableCustomerCompleted event, so callers must subscribe before calling, or
        ''' the result is lost. The userState value comes back unchanged in the event's UserState,
        ''' which lets a caller match completions to requests when several are in flight.
        ''' </summary>
        Public Overloads Sub disableCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal userState As Object)
            If (Me.disableCustomerOperationCompleted Is Nothing) Then
                ' The delegate is created on the first async call only and stored in the field.
                ' Later calls reuse that same instance instead of allocating a new delegate each
                ' time.
                Me.disableCustomerOperationCompleted = AddressOf Me.OndisableCustomerOperationCompleted
            End If
            ' The object array is matched to the remote parameters by position, so {Token,
            ' CustNum} must keep the order of the remote signature. Swapping the entries would
            ' send each value under the wrong parameter.
            Me.InvokeAsync("disableCustomer", New Object() {Token, CustNum}, Me.disableCustomerOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' The base class calls this once per finished disableCustomer request, whether it
        ''' succeeded, failed or was cancelled. The arg parameter is typed Object only to fit the
        ''' callback delegate, and always carries InvokeCompletedEventArgs here.
        ''' </summary>
        Private Sub OndisableCustomerOperationCompleted(ByVal arg As Object)
            ' The check reads the event's hidden backing field, which is Nothing while no handler
            ' is attached. With no subscriber, the completion, including any Error it carries, is
            ' dropped silently.
            If (Not (Me.disableCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four values are forwarded as received. Error is set when the call failed,
                ' and Cancelled is True after a CancelAsync with the matching userState. Results
                ' holds the deserialized return values.
                RaiseEvent disableCustomerCompleted(Me, New disableCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' RPC-style SOAP with the same SOAPAction value on every operation in this class, so the
        ''' server tells operations apart by the request element name, which is the first argument
        ''' to Invoke. The DataType "integer" on RefNum and ReceiptRefNum makes them xsd:integer on
        ''' the wire. Xml serialization maps that unbounded type to String, so callers pass digits
        ''' such as "1001" rather than a number.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
        Public Function emailTransactionReceipt(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal ReceiptRefNum As String, ByVal Email As String) As <System.Xml.Serialization.SoapElementAttribute("emailTransactionReceiptReturn")> Boolean
            Dim results() As Object = Me.Invoke("emailTransactionReceipt", New Object() {Token, RefNum, ReceiptRefNum, Email})
            ' results(0) holds the value read from the emailTransactionReceiptReturn element.
            ' Under Option Strict Off, CType turns a Nothing result into False rather than
            ' throwing.
            Return CType(results(0), Boolean)
        End Function

        ''' <summary>
        ''' Shorthand overload that passes Nothing as the userState, so the completion event reports
        ''' UserState as Nothing.
        ''' </summary>
        Public Overloads Sub emailTransactionReceiptAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal ReceiptRefNum As String, ByVal Email As String)
            Me.emailTransactionReceiptAsync(Token, RefNum, ReceiptRefNum, Email, Nothing)
        End Sub

        ''' <summary>
        ''' Same lazy-delegate pattern as the other async calls. It shares no delegate with the
        ''' blocking emailTransactionReceipt, which never uses a callback.
        ''' </summary>
        Public Overloads Sub emailTransactionReceiptAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal ReceiptRefNum As String, ByVal Email As String, ByVal userState As Object)
            If (Me.emailTransactionReceiptOperationCompleted Is Nothing) Then
                Me.emailTransactionReceiptOperationCompleted = AddressOf Me.OnemailTransactionReceiptOperationCompleted
            End If
            ' The argument order {Token, RefNum, ReceiptRefNum, Email} mirrors the blocking call,
            ' so both paths send identical request bodies.
            Me.InvokeAsync("emailTransactionReceipt", New Object() {Token, RefNum, ReceiptRefNum, Email}, Me.emailTransactionReceiptOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Runs on completion of emailTransactionReceiptAsync and converts the generic completion
        ''' data into the operation's own event args type.
        ''' </summary>
        Private Sub OnemailTransactionReceiptOperationCompleted(ByVal arg As Object)
            If (Not (Me.emailTransactionReceiptCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wrap invokeArgs.Results. The Boolean result is therefore read
                ' through the event args, not returned from the async call.
                RaiseEvent emailTransactionReceiptCompleted(Me, New emailTransactionReceiptCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The ByName variant selects the receipt by a free-text ReceiptName instead of a numeric
        ''' reference. Only RefNum carries the integer data type, and ReceiptName is sent as a plain
        ''' string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
        Public Function emailTransactionReceiptByName(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal ReceiptName As String, ByVal Email As String) As <System.Xml.Serialization.SoapElementAttribute("emailTransactionReceiptByNameReturn")> Boolean
            ' The operation name passed to Invoke must match the remote method name exactly, since
            ' it becomes the request element the server dispatches on.
            Dim results() As Object = Me.Invoke("emailTransactionReceiptByName", New Object() {Token, RefNum, ReceiptName, Email})
            ' A Nothing return becomes False through the implicit Boolean conversion, just as in
            ' emailTransactionReceipt.
            Return CType(results(0), Boolean)
        End Function

        ''' <summary>
        ''' Forwards with a Nothing userState. Use the five-argument overload when several receipt
        ''' requests must be told apart in the completion handler.
        ''' </summary>
        Public Overloads Sub emailTransactionReceiptByNameAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal ReceiptName As String, ByVal Email As String)
            Me.emailTransactionReceiptByNameAsync(Token, RefNum, ReceiptName, Email, Nothing)
        End Sub

        ''' <summary>
        ''' The delegate field is checked and filled here on the first call, so the completion
        ''' handler exists before InvokeAsync can fire it.
        ''' </summary>
        Public Overloads Sub emailTransactionReceiptByNameAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal ReceiptName As String, ByVal Email As String, ByVal userState As Object)
            If (Me.emailTransactionReceiptByNameOperationCompleted Is Nothing) Then
                Me.emailTransactionReceiptByNameOperationCompleted = AddressOf Me.OnemailTransactionReceiptByNameOperationCompleted
            End If
            ' Sends the ByName request with the same parameter order as the blocking
            ' emailTransactionReceiptByName.
            Me.InvokeAsync("emailTransactionReceiptByName", New Object() {Token, RefNum, ReceiptName, Email}, Me.emailTransactionReceiptByNameOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for the ByName async call. It raises nothing when no handler is
        ''' attached.
        ''' </summary>
        Private Sub OnemailTransactionReceiptByNameOperationCompleted(ByVal arg As Object)
            If (Not (Me.emailTransactionReceiptByNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are handed to
                ' emailTransactionReceiptByNameCompletedEventArgs in the order its constructor
                ' expects.
                RaiseEvent emailTransactionReceiptByNameCompleted(Me, New emailTransactionReceiptByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Sends CustNum as an xsd:integer string, and the response's enableCustomerReturn element
        ''' gives the Boolean result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
        Public Function enableCustomer(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String) As <System.Xml.Serialization.SoapElementAttribute("enableCustomerReturn")> Boolean
            ' The two-element array {Token, CustNum} must keep the token first, matching the
            ' remote parameter order used by every operation in this class.
            Dim results() As Object = Me.Invoke("enableCustomer", New Object() {Token, CustNum})
            ' As with the other Boolean calls, a Nothing result turns into False, while a server
            ' fault raises an exception before this line.
            Return CType(results(0), Boolean)
        End Function

        ''' <summary>
        ''' Convenience overload passing a Nothing userState.
        ''' </summary>
        Public Overloads Sub enableCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String)
            Me.enableCustomerAsync(Token, CustNum, Nothing)
        End Sub

        ''' <summary>
        ''' Lazily creates the completion delegate, then queues the enableCustomer request without
        ''' waiting for the reply.
        ''' </summary>
        Public Overloads Sub enableCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal userState As Object)
            If (Me.enableCustomerOperationCompleted Is Nothing) Then
                Me.enableCustomerOperationCompleted = AddressOf Me.OnenableCustomerOperationCompleted
            End If
            Me.InvokeAsync("enableCustomer", New Object() {Token, CustNum}, Me.enableCustomerOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Repackages the completion of enableCustomerAsync and raises enableCustomerCompleted if
        ''' anyone listens.
        ''' </summary>
        Private Sub OnenableCustomerOperationCompleted(ByVal arg As Object)
            If (Not (Me.enableCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent enableCustomerCompleted(Me, New enableCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Takes only the security token, so the result depends solely on the account the token
        ''' represents.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
        Public Function getAccountDetails(ByVal Token As ueSecurityToken) As <System.Xml.Serialization.SoapElementAttribute("getAccountDetailsReturn")> AccountDetails
            Dim results() As Object = Me.Invoke("getAccountDetails", New Object() {Token})
            ' The cast to AccountDetails is a reference conversion. A Nothing in results(0) comes
            ' back as Nothing, so callers should check before reading fields.
            Return CType(results(0), AccountDetails)
        End Function

        ''' <summary>
        ''' Shorthand for getAccountDetailsAsync with no userState.
        ''' </summary>
        Public Overloads Sub getAccountDetailsAsync(ByVal Token As ueSecurityToken)
            Me.getAccountDetailsAsync(Token, Nothing)
        End Sub

        ''' <summary>
        ''' Queues the one-argument getAccountDetails request. The caller receives the
        ''' AccountDetails object through the completed event's args, not as a return value.
        ''' </summary>
        Public Overloads Sub getAccountDetailsAsync(ByVal Token As ueSecurityToken, ByVal userState As Object)
            If (Me.getAccountDetailsOperationCompleted Is Nothing) Then
                Me.getAccountDetailsOperationCompleted = AddressOf Me.OngetAccountDetailsOperationCompleted
            End If
            Me.InvokeAsync("getAccountDetails", New Object() {Token}, Me.getAccountDetailsOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for getAccountDetailsAsync that forwards results and any error to
        ''' subscribers.
        ''' </summary>
        Private Sub OngetAccountDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getAccountDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getAccountDetailsCompleted(Me, New getAccountDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The return value is read from the response element named getBankListDetailsReturn, which
        ''' differs from the operation name. If the element name is changed, the returned array will
        ''' no longer bind to it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
        Public Function getBankList(ByVal Token As ueSecurityToken) As <System.Xml.Serialization.SoapElementAttribute("getBankListDetailsReturn")> Bank()
            Dim results() As Object = Me.Invoke("getBankList", New Object() {Token})
            ' Casts the first result to a Bank array. A Nothing result passes through unchanged,
            ' so a loop over the return value needs a Nothing check first.
            Return CType(results(0), Bank())
        End Function

        Public Overloads Sub getBankListAsync(ByVal Token As ueSecurityToken)
            Me.getBankListAsync(Token, Nothing)
        End Sub

        ''' <summary>
        ''' Queues getBankList with only the token, and reuses the cached delegate after the first
        ''' call.
        ''' </summary>
        Public Overloads Sub getBankListAsync(ByVal Token As ueSecurityToken, ByVal userState As Object)
            If (Me.getBankListOperationCompleted Is Nothing) Then
                Me.getBankListOperationCompleted = AddressOf Me.OngetBankListOperationCompleted
            End If
            Me.InvokeAsync("getBankList", New Object() {Token}, Me.getBankListOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises getBankListCompleted with the deserialized data from invokeArgs.Results.
        ''' </summary>
        Private Sub OngetBankListOperationCompleted(ByVal arg As Object)
            If (Not (Me.getBankListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getBankListCompleted(Me, New getBankListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' BatchRefNum is an integer-typed string, so a value such as "12" is sent as xsd:integer.
        ''' Non-numeric text is sent as-is and is left to the server to reject.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
        Public Function getBatchStatus(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal BatchRefNum As String) As <System.Xml.Serialization.SoapElementAttribute("getBatchStatusReturn")> BatchStatus
            Dim results() As Object = Me.Invoke("getBatchStatus", New Object() {Token, BatchRefNum})
            ' The result is cast to the BatchStatus class, and Nothing stays Nothing.
            Return CType(results(0), BatchStatus)
        End Function

        Public Overloads Sub getBatchStatusAsync(ByVal Token As ueSecurityToken, ByVal BatchRefNum As String)
            Me.getBatchStatusAsync(Token, BatchRefNum, Nothing)
        End Sub

        ''' <summary>
        ''' Async form of getBatchStatus. The same userState must not be reused while a request with
        ''' that state is still pending, because the base class keys outstanding calls by it.
        ''' </summary>
        Public Overloads Sub getBatchStatusAsync(ByVal Token As ueSecurityToken, ByVal BatchRefNum As String, ByVal userState As Object)
            If (Me.getBatchStatusOperationCompleted Is Nothing) Then
                Me.getBatchStatusOperationCompleted = AddressOf Me.OngetBatchStatusOperationCompleted
            End If
            Me.InvokeAsync("getBatchStatus", New Object() {Token, BatchRefNum}, Me.getBatchStatusOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Forwards the batch status completion to getBatchStatusCompleted subscribers.
        ''' </summary>
        Private Sub OngetBatchStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.getBatchStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getBatchStatusCompleted(Me, New getBatchStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Uses the same BatchRefNum parameter as getBatchStatus, but returns the batch's
        ''' transactions as TransactionObject records instead of a status.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
        Public Function getBatchTransactions(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal BatchRefNum As String) As <System.Xml.Serialization.SoapElementAttribute("getBatchTransactionsReturn")> TransactionObject()
            Dim results() As Object = Me.Invoke("getBatchTransactions", New Object() {Token, BatchRefNum})
            ' The array cast keeps the deserialized order, and a Nothing result is passed through.
            Return CType(results(0), TransactionObject())
        End Function

        Public Overloads Sub getBatchTransactionsAsync(ByVal Token As ueSecurityToken, ByVal BatchRefNum As String)
            Me.getBatchTransactionsAsync(Token, BatchRefNum, Nothing)
        End Sub

        ''' <summary>
        ''' Queues the getBatchTransactions request with the cached completion delegate.
        ''' </summary>
        Public Overloads Sub getBatchTransactionsAsync(ByVal Token As ueSecurityToken, ByVal BatchRefNum As String, ByVal userState As Object)
            If (Me.getBatchTransactionsOperationCompleted Is Nothing) Then
                Me.getBatchTransactionsOperationCompleted = AddressOf Me.OngetBatchTransactionsOperationCompleted
            End If
            Me.InvokeAsync("getBatchTransactions", New Object() {Token, BatchRefNum}, Me.getBatchTransactionsOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises getBatchTransactionsCompleted, whose args carry the transaction array or the
        ''' error.
        ''' </summary>
        Private Sub OngetBatchTransactionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getBatchTransactionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getBatchTransactionsCompleted(Me, New getBatchTransactionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Takes an UploadRefNum rather than a BatchRefNum, sent as xsd:integer. The two kinds of
        ''' reference are separate parameters and are not interchangeable here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
        Public Function getBatchUploadStatus(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal UploadRefNum As String) As <System.Xml.Serialization.SoapElementAttribute("getBatchUploadStatusReturn")> BatchUploadStatus
            Dim results() As Object = Me.Invoke("getBatchUploadStatus", New Object() {Token, UploadRefNum})
            ' Returns the deserialized BatchUploadStatus, or Nothing if the first result is empty.
            Return CType(results(0), BatchUploadStatus)
        End Function

        Public Overloads Sub getBatchUploadStatusAsync(ByVal Token As ueSecurityToken, ByVal UploadRefNum As String)
            Me.getBatchUploadStatusAsync(Token, UploadRefNum, Nothing)
        End Sub

        ''' <summary>
        ''' Async form of getBatchUploadStatus, using the same pattern of caching the delegate and
        ''' then calling InvokeAsync.
        ''' </summary>
        Public Overloads Sub getBatchUploadStatusAsync(ByVal Token As ueSecurityToken, ByVal UploadRefNum As String, ByVal userState As Object)
            If (Me.getBatchUploadStatusOperationCompleted Is Nothing) Then
                Me.getBatchUploadStatusOperationCompleted = AddressOf Me.OngetBatchUploadStatusOperationCompleted
            End If
            Me.InvokeAsync("getBatchUploadStatus", New Object() {Token, UploadRefNum}, Me.getBatchUploadStatusOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler that forwards the upload status result to
        ''' getBatchUploadStatusCompleted.
        ''' </summary>
        Private Sub OngetBatchUploadStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.getBatchUploadStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getBatchUploadStatusCompleted(Me, New getBatchUploadStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Looks up check tracing data for a transaction by its integer-typed RefNum and returns a
        ''' CheckTrace object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
        Public Function getCheckTrace(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String) As <System.Xml.Serialization.SoapElementAttribute("getCheckTraceReturn")> CheckTrace
            Dim results() As Object = Me.Invoke("getCheckTrace", New Object() {Token, RefNum})
            ' A reference cast, so a Nothing result is returned as Nothing rather than throwing.
            Return CType(results(0), CheckTrace)
        End Function

        Public Overloads Sub getCheckTraceAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String)
            Me.getCheckTraceAsync(Token, RefNum, Nothing)
        End Sub

        ''' <summary>
        ''' Queues getCheckTrace, and the CheckTrace arrives later through getCheckTraceCompleted.
        ''' </summary>
        Public Overloads Sub getCheckTraceAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal userState As Object)
            If (Me.getCheckTraceOperationCompleted Is Nothing) Then
                Me.getCheckTraceOperationCompleted = AddressOf Me.OngetCheckTraceOperationCompleted
            End If
            Me.InvokeAsync("getCheckTrace", New Object() {Token, RefNum}, Me.getCheckTraceOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises getCheckTraceCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OngetCheckTraceOperationCompleted(ByVal arg As Object)
            If (Not (Me.getCheckTraceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCheckTraceCompleted(Me, New getCheckTraceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Fetches one customer record by CustNum, which is sent as xsd:integer, such as "5001".
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
        Public Function getCustomer(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String) As <System.Xml.Serialization.SoapElementAttribute("getCustomerReturn")> CustomerObject
            Dim results() As Object = Me.Invoke("getCustomer", New Object() {Token, CustNum})
            ' Casts the first result to CustomerObject, and Nothing passes through unchanged.
            Return CType(results(0), CustomerObject)
        End Function

        Public Overloads Sub getCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String)
            Me.getCustomerAsync(Token, CustNum, Nothing)
        End Sub

        ''' <summary>
        ''' Async getCustomer, which reuses the stored delegate after its first use.
        ''' </summary>
        Public Overloads Sub getCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal userState As Object)
            If (Me.getCustomerOperationCompleted Is Nothing) Then
                Me.getCustomerOperationCompleted = AddressOf Me.OngetCustomerOperationCompleted
            End If
            Me.InvokeAsync("getCustomer", New Object() {Token, CustNum}, Me.getCustomerOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Forwards the customer lookup outcome to getCustomerCompleted subscribers.
        ''' </summary>
        Private Sub OngetCustomerOperationCompleted(ByVal arg As Object)
            If (Not (Me.getCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCustomerCompleted(Me, New getCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Uses the same CustNum input as getCustomer, but returns a TransactionSearchResult
        ''' holding that customer's transactions rather than the customer record.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
        Public Function getCustomerHistory(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String) As <System.Xml.Serialization.SoapElementAttribute("getCustomerHistoryReturn")> TransactionSearchResult
            Dim results() As Object = Me.Invoke("getCustomerHistory", New Object() {Token, CustNum})
            ' The first result is cast to TransactionSearchResult. Any further entries in results
            ' are ignored.
            Return CType(results(0), TransactionSearchResult)
        End Function

        Public Overloads Sub getCustomerHistoryAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String)
            Me.getCustomerHistoryAsync(Token, CustNum, Nothing)
        End Sub

        ''' <summary>
        ''' Queues getCustomerHistory with the token and CustNum in remote parameter order.
        ''' </summary>
        Public Overloads Sub getCustomerHistoryAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal userState As Object)
            If (Me.getCustomerHistoryOperationCompleted Is Nothing) Then
                Me.getCustomerHistoryOperationCompleted = AddressOf Me.OngetCustomerHistoryOperationCompleted
            End If
            Me.InvokeAsync("getCustomerHistory", New Object() {Token, CustNum}, Me.getCustomerHistoryOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler that raises getCustomerHistoryCompleted with the search result or
        ''' error.
        ''' </summary>
        Private Sub OngetCustomerHistoryOperationCompleted(ByVal arg As Object)
            If (Not (Me.getCustomerHistoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCustomerHistoryCompleted(Me, New getCustomerHistoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Needs two integer-typed identifiers, CustNum and then MethodID. Example: ("5001", "2")
        ''' asks for payment method 2 of customer 5001, and swapping them in the array would query
        ''' the wrong record.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
        Public Function getCustomerPaymentMethod(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal MethodID As String) As <System.Xml.Serialization.SoapElementAttribute("getCustomerPaymentMethodReturn")> PaymentMethod
            Dim results() As Object = Me.Invoke("getCustomerPaymentMethod", New Object() {Token, CustNum, MethodID})
            ' Returns a single PaymentMethod, or Nothing when the first result is empty.
            Return CType(results(0), PaymentMethod)
        End Function

        Public Overloads Sub getCustomerPaymentMethodAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal MethodID As String)
            Me.getCustomerPaymentMethodAsync(Token, CustNum, MethodID, Nothing)
        End Sub

        ''' <summary>
        ''' Async getCustomerPaymentMethod, which keeps the CustNum, MethodID order from the
        ''' blocking call.
        ''' </summary>
        Public Overloads Sub getCustomerPaymentMethodAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal MethodID As String, ByVal userState As Object)
            If (Me.getCustomerPaymentMethodOperationCompleted Is Nothing) Then
                Me.getCustomerPaymentMethodOperationCompleted = AddressOf Me.OngetCustomerPaymentMethodOperationCompleted
            End If
            Me.InvokeAsync("getCustomerPaymentMethod", New Object() {Token, CustNum, MethodID}, Me.getCustomerPaymentMethodOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Forwards the single payment method result to getCustomerPaymentMethodCompleted.
        ''' </summary>
        Private Sub OngetCustomerPaymentMethodOperationCompleted(ByVal arg As Object)
            If (Not (Me.getCustomerPaymentMethodCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCustomerPaymentMethodCompleted(Me, New getCustomerPaymentMethodCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Plural form that takes only CustNum and returns every payment method the response lists,
        ''' as an array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
        Public Function getCustomerPaymentMethods(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String) As <System.Xml.Serialization.SoapElementAttribute("getCustomerPaymentMethodsReturn")> PaymentMethod()
            Dim results() As Object = Me.Invoke("getCustomerPaymentMethods", New Object() {Token, CustNum})
            ' The array cast keeps the deserialized contents as they are, and a Nothing result
            ' stays Nothing.
            Return CType(results(0), PaymentMethod())
        End Function

        Public Overloads Sub getCustomerPaymentMethodsAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String)
            Me.getCustomerPaymentMethodsAsync(Token, CustNum, Nothing)
        End Sub

        ''' <summary>
        ''' Queues getCustomerPaymentMethods with the cached completion delegate.
        ''' </summary>
        Public Overloads Sub getCustomerPaymentMethodsAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal userState As Object)
            If (Me.getCustomerPaymentMethodsOperationCompleted Is Nothing) Then
                Me.getCustomerPaymentMethodsOperationCompleted = AddressOf Me.OngetCustomerPaymentMethodsOperationCompleted
            End If
            Me.InvokeAsync("getCustomerPaymentMethods", New Object() {Token, CustNum}, Me.getCustomerPaymentMethodsOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises getCustomerPaymentMethodsCompleted, whose args wrap the PaymentMethod array.
        ''' </summary>
        Private Sub OngetCustomerPaymentMethodsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getCustomerPaymentMethodsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCustomerPaymentMethodsCompleted(Me, New getCustomerPaymentMethodsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Report, Options and Format carry no integer data type, so they are sent as plain strings
        ''' and a FieldValue array. The report comes back as one String rather than a structured
        ''' object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
        Public Function getCustomerReport(ByVal Token As ueSecurityToken, ByVal Report As String, ByVal Options() As FieldValue, ByVal Format As String) As <System.Xml.Serialization.SoapElementAttribute("getCustomerReportReturn")> String
            ' Options is passed by reference inside the argument array. Changes made to the array
            ' before Invoke serializes it would appear in the request, and a Nothing array is sent
            ' as-is.
            Dim results() As Object = Me.Invoke("getCustomerReport", New Object() {Token, Report, Options, Format})
            ' The String cast returns Nothing unchanged when the first result is empty.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Forwards to the five-argument overload with a Nothing userState.
        ''' </summary>
        Public Overloads Sub getCustomerReportAsync(ByVal Token As ueSecurityToken, ByVal Report As String, ByVal Options() As FieldValue, ByVal Format As String)
            Me.getCustomerReportAsync(Token, Report, Options, Format, Nothing)
        End Sub

        ''' <summary>
        ''' Async getCustomerReport, which follows the same lazy-delegate pattern as the other
        ''' operations.
        ''' </summary>
        Public Overloads Sub getCustomerReportAsync(ByVal Token As ueSecurityToken, ByVal Report As String, ByVal Options() As FieldValue, ByVal Format As String, ByVal userState As Object)
            If (Me.getCustomerReportOperationCompleted Is Nothing) Then
                ' Binds the cached delegate to OngetCustomerReportOperationCompleted, which
                ' receives the InvokeCompletedEventArgs when the report request ends.
                Me.getCustomerReportOperationCompleted = AddressOf Me.OngetCustomerReportOperationCompleted
            End If
            ' Sends the four report arguments in the same order as the blocking getCustomerReport,
            ' so both paths build identical requests.
            Me.InvokeAsync("getCustomerReport", New Object() {Token, Report, Options, Format}, Me.getCustomerReportOperationCompleted, userState)
        End Sub
    End Class
End Namespace
