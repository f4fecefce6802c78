' Exposes remote SOAP operations as methods on a SoapHttpClientProtocol proxy, one group per
' operation, all in RPC style under the urn:usaepay namespace. A blocking method calls Invoke and
' casts the first result slot to the declared return type. Most operations also have an async
' pair: the short overload forwards with a null user state, the long one lazily caches a
' completion delegate in a field and calls InvokeAsync. When the call finishes, a private handler
' rebuilds the base library's InvokeCompletedEventArgs as an operation-specific args object and
' raises that operation's Completed event, but only if something is subscribed.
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
        ''' Completion callback handed to InvokeAsync for the renderReceipt operation; the base
        ''' class runs it through the caller's synchronization context, so handlers on a UI thread
        ''' can touch controls directly.
        ''' </summary>
        Private Sub OnrenderReceiptOperationCompleted(ByVal arg As Object)
            ' renderReceiptCompletedEvent is the backing field VB creates for the
            ' renderReceiptCompleted event; when it is Nothing no handler is attached, so building
            ' the args object is skipped and the finished call is dropped quietly.
            If (Not (Me.renderReceiptCompletedEvent) Is Nothing) Then
                ' InvokeAsync always passes an InvokeCompletedEventArgs as the callback argument,
                ' so this cast cannot fail for calls started through this proxy.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed on unchanged, so a handler must check both before
                ' reading the result; on a failed call the Results array carries no usable return
                ' value.
                RaiseEvent renderReceiptCompleted(Me, New renderReceiptCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' RPC style with SOAP encoding; every operation in this class uses the same SOAPAction
        ''' "urn:ueSoapServerAction", so the server tells operations apart by the request element
        ''' name, which comes from the method name passed to Invoke, not by the action header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function renderReceiptByName(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal ReceiptName As String, ByVal ContentType As String) As <System.Xml.Serialization.SoapElementAttribute("renderReceiptByNameReturn")> String
            ' Invoke finds this method's serialization metadata by the string name, so the string
            ' must match the function name exactly; the object array is mapped to SOAP parameters
            ' by position, so it must list them in declaration order. RefNum is written as
            ' xsd:integer text, so it should hold a decimal integer such as "1042"; using String
            ' keeps values wider than Int64 intact. A SOAP fault surfaces as an exception thrown
            ' from this call.
            Dim results() As Object = Me.Invoke("renderReceiptByName", New Object() {Token, RefNum, ReceiptName, ContentType})
            ' Slot 0 holds the value read from the renderReceiptByNameReturn element; if the
            ' response leaves it empty, CType yields Nothing rather than throwing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload; passing Nothing as user state means the completion cannot be told
        ''' apart from other pending calls and cannot be targeted by CancelAsync with a specific
        ''' key.
        ''' </summary>
        Public Overloads Sub renderReceiptByNameAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal ReceiptName As String, ByVal ContentType As String)
            Me.renderReceiptByNameAsync(Token, RefNum, ReceiptName, ContentType, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is returned untouched in the completed event args and can be handed to
        ''' CancelAsync to abort this specific pending call.
        ''' </summary>
        Public Overloads Sub renderReceiptByNameAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal ReceiptName As String, ByVal ContentType As String, ByVal userState As Object)
            ' The delegate is created on first use and then reused, so repeated async calls do not
            ' allocate a new callback each time.
            If (Me.renderReceiptByNameOperationCompleted Is Nothing) Then
                Me.renderReceiptByNameOperationCompleted = AddressOf Me.OnrenderReceiptByNameOperationCompleted
            End If
            ' Returns immediately; the request runs in the background and the cached delegate
            ' fires later with the outcome. Example: renderReceiptByNameAsync(t, "1042", n, c)
            ' forwards with userState Nothing, caches the delegate, sends {t, "1042", n, c}, and
            ' on reply OnrenderReceiptByNameOperationCompleted raises
            ' renderReceiptByNameCompleted.
            Me.InvokeAsync("renderReceiptByName", New Object() {Token, RefNum, ReceiptName, ContentType}, Me.renderReceiptByNameOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Same relay as the renderReceipt handler, but for renderReceiptByName; it wraps the base
        ''' args in renderReceiptByNameCompletedEventArgs so subscribers get a typed result.
        ''' </summary>
        Private Sub OnrenderReceiptByNameOperationCompleted(ByVal arg As Object)
            If (Not (Me.renderReceiptByNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent renderReceiptByNameCompleted(Me, New renderReceiptByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a single integer-typed reference, sent as xsd:integer text, and reads back a
        ''' Boolean from the runBatchUploadReturn element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function runBatchUpload(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal UploadRefNum As String) As <System.Xml.Serialization.SoapElementAttribute("runBatchUploadReturn")> Boolean
            Dim results() As Object = Me.Invoke("runBatchUpload", New Object() {Token, UploadRefNum})
            ' CType of Nothing to Boolean gives False in VB, so an empty return slot reads as
            ' False rather than raising an error; callers cannot tell that apart from an explicit
            ' false reply.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with a null user state, exactly as the other short async overloads do.
        ''' </summary>
        Public Overloads Sub runBatchUploadAsync(ByVal Token As ueSecurityToken, ByVal UploadRefNum As String)
            Me.runBatchUploadAsync(Token, UploadRefNum, Nothing)
        End Sub
        
        Public Overloads Sub runBatchUploadAsync(ByVal Token As ueSecurityToken, ByVal UploadRefNum As String, ByVal userState As Object)
            ' The delegate is cached lazily, as in the other async methods; the field is shared by
            ' every runBatchUpload call made on this proxy instance.
            If (Me.runBatchUploadOperationCompleted Is Nothing) Then
                Me.runBatchUploadOperationCompleted = AddressOf Me.OnrunBatchUploadOperationCompleted
            End If
            ' Arguments go in declaration order, Token then UploadRefNum, matching the synchronous
            ' call.
            Me.InvokeAsync("runBatchUpload", New Object() {Token, UploadRefNum}, Me.runBatchUploadOperationCompleted, userState)
        End Sub
        
        Private Sub OnrunBatchUploadOperationCompleted(ByVal arg As Object)
            ' Skips the event when nobody has subscribed to runBatchUploadCompleted.
            If (Not (Me.runBatchUploadCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent runBatchUploadCompleted(Me, New runBatchUploadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a token and a TransactionRequestObject and deserializes the runCreditReturn
        ''' element into a TransactionResponse; the shape matches runSale, runAuthOnly, runCheckSale
        ''' and runCheckCredit, and only the operation name differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function runCredit(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject) As <System.Xml.Serialization.SoapElementAttribute("runCreditReturn")> TransactionResponse
            ' The "runCredit" string selects both the metadata for this method and the request
            ' element name the server dispatches on.
            Dim results() As Object = Me.Invoke("runCredit", New Object() {Token, Params})
            Return CType(results(0),TransactionResponse)
        End Function
        
        Public Overloads Sub runCreditAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject)
            Me.runCreditAsync(Token, Params, Nothing)
        End Sub
        
        ''' <summary>
        ''' The user state lets a caller match this completion to its request when several credits
        ''' are pending on the same proxy.
        ''' </summary>
        Public Overloads Sub runCreditAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject, ByVal userState As Object)
            If (Me.runCreditOperationCompleted Is Nothing) Then
                Me.runCreditOperationCompleted = AddressOf Me.OnrunCreditOperationCompleted
            End If
            Me.InvokeAsync("runCredit", New Object() {Token, Params}, Me.runCreditOperationCompleted, userState)
        End Sub
        
        Private Sub OnrunCreditOperationCompleted(ByVal arg As Object)
            ' Handlers for runCreditCompleted run only when subscribed; otherwise the finished
            ' call's result is dropped.
            If (Not (Me.runCreditCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent runCreditCompleted(Me, New runCreditCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same parameters and return type as runCredit; only the operation name sent to the server
        ''' changes, so each entry point is told apart solely by the string given to Invoke.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function runCheckCredit(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject) As <System.Xml.Serialization.SoapElementAttribute("runCheckCreditReturn")> TransactionResponse
            Dim results() As Object = Me.Invoke("runCheckCredit", New Object() {Token, Params})
            Return CType(results(0),TransactionResponse)
        End Function
        
        Public Overloads Sub runCheckCreditAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject)
            Me.runCheckCreditAsync(Token, Params, Nothing)
        End Sub
        
        Public Overloads Sub runCheckCreditAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject, ByVal userState As Object)
            If (Me.runCheckCreditOperationCompleted Is Nothing) Then
                Me.runCheckCreditOperationCompleted = AddressOf Me.OnrunCheckCreditOperationCompleted
            End If
            ' Each operation keeps its own cached delegate field, so completions of runCheckCredit
            ' never trigger handlers of runCredit.
            Me.InvokeAsync("runCheckCredit", New Object() {Token, Params}, Me.runCheckCreditOperationCompleted, userState)
        End Sub
        
        Private Sub OnrunCheckCreditOperationCompleted(ByVal arg As Object)
            If (Not (Me.runCheckCreditCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent runCheckCreditCompleted(Me, New runCheckCreditCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Both CustNum and PaymentMethodID are strings typed as xsd:integer on the wire, so they
        ''' must contain plain integer text; the CustomerTransactionRequest object is serialized
        ''' after them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function runCustomerTransaction(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal PaymentMethodID As String, ByVal Parameters As CustomerTransactionRequest) As <System.Xml.Serialization.SoapElementAttribute("runCustomerTransactionReturn")> TransactionResponse
            ' Order matters: swapping CustNum and PaymentMethodID compiles fine, since both are
            ' String, but sends each value in the other's slot.
            Dim results() As Object = Me.Invoke("runCustomerTransaction", New Object() {Token, CustNum, PaymentMethodID, Parameters})
            Return CType(results(0),TransactionResponse)
        End Function
        
        Public Overloads Sub runCustomerTransactionAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal PaymentMethodID As String, ByVal Parameters As CustomerTransactionRequest)
            Me.runCustomerTransactionAsync(Token, CustNum, PaymentMethodID, Parameters, Nothing)
        End Sub
        
        Public Overloads Sub runCustomerTransactionAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal PaymentMethodID As String, ByVal Parameters As CustomerTransactionRequest, ByVal userState As Object)
            If (Me.runCustomerTransactionOperationCompleted Is Nothing) Then
                Me.runCustomerTransactionOperationCompleted = AddressOf Me.OnrunCustomerTransactionOperationCompleted
            End If
            ' Sends the same four-item argument array as the synchronous call, in the same order.
            Me.InvokeAsync("runCustomerTransaction", New Object() {Token, CustNum, PaymentMethodID, Parameters}, Me.runCustomerTransactionOperationCompleted, userState)
        End Sub
        
        Private Sub OnrunCustomerTransactionOperationCompleted(ByVal arg As Object)
            If (Not (Me.runCustomerTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent runCustomerTransactionCompleted(Me, New runCustomerTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' RefNum is integer-typed text, Details is serialized as a TransactionDetail, and AuthOnly
        ''' is sent as a SOAP boolean; all four go in declaration order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function runQuickSale(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal Details As TransactionDetail, ByVal AuthOnly As Boolean) As <System.Xml.Serialization.SoapElementAttribute("runQuickSaleReturn")> TransactionResponse
            ' AuthOnly is passed as a boxed Boolean in the third slot after Token, RefNum and
            ' Details; moving it would mismatch the parameter metadata.
            Dim results() As Object = Me.Invoke("runQuickSale", New Object() {Token, RefNum, Details, AuthOnly})
            Return CType(results(0),TransactionResponse)
        End Function
        
        Public Overloads Sub runQuickSaleAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal Details As TransactionDetail, ByVal AuthOnly As Boolean)
            Me.runQuickSaleAsync(Token, RefNum, Details, AuthOnly, Nothing)
        End Sub
        
        Public Overloads Sub runQuickSaleAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal Details As TransactionDetail, ByVal AuthOnly As Boolean, ByVal userState As Object)
            If (Me.runQuickSaleOperationCompleted Is Nothing) Then
                Me.runQuickSaleOperationCompleted = AddressOf Me.OnrunQuickSaleOperationCompleted
            End If
            ' Mirrors the synchronous argument list so the async call and Invoke serialize
            ' identically.
            Me.InvokeAsync("runQuickSale", New Object() {Token, RefNum, Details, AuthOnly}, Me.runQuickSaleOperationCompleted, userState)
        End Sub
        
        Private Sub OnrunQuickSaleOperationCompleted(ByVal arg As Object)
            If (Not (Me.runQuickSaleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent runQuickSaleCompleted(Me, New runQuickSaleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same as runQuickSale without the AuthOnly flag; three arguments are sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function runQuickCredit(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal Details As TransactionDetail) As <System.Xml.Serialization.SoapElementAttribute("runQuickCreditReturn")> TransactionResponse
            ' Invoke receives three items; adding or dropping one would no longer line up with the
            ' declared parameters.
            Dim results() As Object = Me.Invoke("runQuickCredit", New Object() {Token, RefNum, Details})
            Return CType(results(0),TransactionResponse)
        End Function
        
        Public Overloads Sub runQuickCreditAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal Details As TransactionDetail)
            Me.runQuickCreditAsync(Token, RefNum, Details, Nothing)
        End Sub
        
        Public Overloads Sub runQuickCreditAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal Details As TransactionDetail, ByVal userState As Object)
            If (Me.runQuickCreditOperationCompleted Is Nothing) Then
                Me.runQuickCreditOperationCompleted = AddressOf Me.OnrunQuickCreditOperationCompleted
            End If
            Me.InvokeAsync("runQuickCredit", New Object() {Token, RefNum, Details}, Me.runQuickCreditOperationCompleted, userState)
        End Sub
        
        Private Sub OnrunQuickCreditOperationCompleted(ByVal arg As Object)
            If (Not (Me.runQuickCreditCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent runQuickCreditCompleted(Me, New runQuickCreditCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same token plus TransactionRequestObject pair as runSale and returns the
        ''' runAuthOnlyReturn element as a TransactionResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function runAuthOnly(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject) As <System.Xml.Serialization.SoapElementAttribute("runAuthOnlyReturn")> TransactionResponse
            Dim results() As Object = Me.Invoke("runAuthOnly", New Object() {Token, Params})
            Return CType(results(0),TransactionResponse)
        End Function
        
        Public Overloads Sub runAuthOnlyAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject)
            Me.runAuthOnlyAsync(Token, Params, Nothing)
        End Sub
        
        Public Overloads Sub runAuthOnlyAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject, ByVal userState As Object)
            If (Me.runAuthOnlyOperationCompleted Is Nothing) Then
                Me.runAuthOnlyOperationCompleted = AddressOf Me.OnrunAuthOnlyOperationCompleted
            End If
            ' Completions arrive through OnrunAuthOnlyOperationCompleted via the cached
            ' runAuthOnlyOperationCompleted delegate.
            Me.InvokeAsync("runAuthOnly", New Object() {Token, Params}, Me.runAuthOnlyOperationCompleted, userState)
        End Sub
        
        Private Sub OnrunAuthOnlyOperationCompleted(ByVal arg As Object)
            If (Not (Me.runAuthOnlyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent runAuthOnlyCompleted(Me, New runAuthOnlyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Synchronous sale call; it blocks the calling thread until the reply or a fault arrives,
        ''' so UI code should prefer runSaleAsync.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function runSale(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject) As <System.Xml.Serialization.SoapElementAttribute("runSaleReturn")> TransactionResponse
            Dim results() As Object = Me.Invoke("runSale", New Object() {Token, Params})
            Return CType(results(0),TransactionResponse)
        End Function
        
        Public Overloads Sub runSaleAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject)
            Me.runSaleAsync(Token, Params, Nothing)
        End Sub
        
        Public Overloads Sub runSaleAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject, ByVal userState As Object)
            If (Me.runSaleOperationCompleted Is Nothing) Then
                Me.runSaleOperationCompleted = AddressOf Me.OnrunSaleOperationCompleted
            End If
            ' Arguments and operation name match runSale exactly, so both paths produce the same
            ' request.
            Me.InvokeAsync("runSale", New Object() {Token, Params}, Me.runSaleOperationCompleted, userState)
        End Sub
        
        Private Sub OnrunSaleOperationCompleted(ByVal arg As Object)
            ' The event is raised on the captured synchronization context, so handlers for
            ' runSaleCompleted may update UI state without marshaling.
            If (Not (Me.runSaleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent runSaleCompleted(Me, New runSaleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same signature shape as runSale; only the operation name "runCheckSale" differs on the
        ''' wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function runCheckSale(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject) As <System.Xml.Serialization.SoapElementAttribute("runCheckSaleReturn")> TransactionResponse
            Dim results() As Object = Me.Invoke("runCheckSale", New Object() {Token, Params})
            Return CType(results(0),TransactionResponse)
        End Function
        
        Public Overloads Sub runCheckSaleAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject)
            Me.runCheckSaleAsync(Token, Params, Nothing)
        End Sub
        
        Public Overloads Sub runCheckSaleAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject, ByVal userState As Object)
            If (Me.runCheckSaleOperationCompleted Is Nothing) Then
                Me.runCheckSaleOperationCompleted = AddressOf Me.OnrunCheckSaleOperationCompleted
            End If
            Me.InvokeAsync("runCheckSale", New Object() {Token, Params}, Me.runCheckSaleOperationCompleted, userState)
        End Sub
        
        Private Sub OnrunCheckSaleOperationCompleted(ByVal arg As Object)
            If (Not (Me.runCheckSaleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent runCheckSaleCompleted(Me, New runCheckSaleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as runSale, but the request object parameter is named Parameters; the RPC
        ''' parameter name comes from this declaration, so renaming it changes the request XML.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function runTransaction(ByVal Token As ueSecurityToken, ByVal Parameters As TransactionRequestObject) As <System.Xml.Serialization.SoapElementAttribute("runTransactionReturn")> TransactionResponse
            Dim results() As Object = Me.Invoke("runTransaction", New Object() {Token, Parameters})
            Return CType(results(0),TransactionResponse)
        End Function
        
        Public Overloads Sub runTransactionAsync(ByVal Token As ueSecurityToken, ByVal Parameters As TransactionRequestObject)
            Me.runTransactionAsync(Token, Parameters, Nothing)
        End Sub
        
        Public Overloads Sub runTransactionAsync(ByVal Token As ueSecurityToken, ByVal Parameters As TransactionRequestObject, ByVal userState As Object)
            If (Me.runTransactionOperationCompleted Is Nothing) Then
                Me.runTransactionOperationCompleted = AddressOf Me.OnrunTransactionOperationCompleted
            End If
            Me.InvokeAsync("runTransaction", New Object() {Token, Parameters}, Me.runTransactionOperationCompleted, userState)
        End Sub
        
        Private Sub OnrunTransactionOperationCompleted(ByVal arg As Object)
            If (Not (Me.runTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent runTransactionCompleted(Me, New runTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Instead of a typed request object it sends an array of FieldValue items, serialized as a
        ''' SOAP-encoded array, and returns a TransactionResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function runTransactionAPI(ByVal Token As ueSecurityToken, ByVal Parameters() As FieldValue) As <System.Xml.Serialization.SoapElementAttribute("runTransactionAPIReturn")> TransactionResponse
            ' The FieldValue array is placed as one element in the argument array, not spread out,
            ' so it is serialized as a single array parameter.
            Dim results() As Object = Me.Invoke("runTransactionAPI", New Object() {Token, Parameters})
            Return CType(results(0),TransactionResponse)
        End Function
        
        Public Overloads Sub runTransactionAPIAsync(ByVal Token As ueSecurityToken, ByVal Parameters() As FieldValue)
            Me.runTransactionAPIAsync(Token, Parameters, Nothing)
        End Sub
        
        Public Overloads Sub runTransactionAPIAsync(ByVal Token As ueSecurityToken, ByVal Parameters() As FieldValue, ByVal userState As Object)
            If (Me.runTransactionAPIOperationCompleted Is Nothing) Then
                Me.runTransactionAPIOperationCompleted = AddressOf Me.OnrunTransactionAPIOperationCompleted
            End If
            ' The array reference is passed to the background call as is, so changing its contents
            ' before completion can change what gets sent.
            Me.InvokeAsync("runTransactionAPI", New Object() {Token, Parameters}, Me.runTransactionAPIOperationCompleted, userState)
        End Sub
        
        Private Sub OnrunTransactionAPIOperationCompleted(ByVal arg As Object)
            If (Not (Me.runTransactionAPICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent runTransactionAPICompleted(Me, New runTransactionAPICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one CreditCardData and reads the saveCardReturn element back as a CreditCardToken.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function saveCard(ByVal Token As ueSecurityToken, ByVal CreditCardData As CreditCardData) As <System.Xml.Serialization.SoapElementAttribute("saveCardReturn")> CreditCardToken
            Dim results() As Object = Me.Invoke("saveCard", New Object() {Token, CreditCardData})
            ' An empty return slot casts to Nothing, so callers should check for Nothing before
            ' using the token.
            Return CType(results(0),CreditCardToken)
        End Function
        
        Public Overloads Sub saveCardAsync(ByVal Token As ueSecurityToken, ByVal CreditCardData As CreditCardData)
            Me.saveCardAsync(Token, CreditCardData, Nothing)
        End Sub
        
        Public Overloads Sub saveCardAsync(ByVal Token As ueSecurityToken, ByVal CreditCardData As CreditCardData, ByVal userState As Object)
            If (Me.saveCardOperationCompleted Is Nothing) Then
                Me.saveCardOperationCompleted = AddressOf Me.OnsaveCardOperationCompleted
            End If
            Me.InvokeAsync("saveCard", New Object() {Token, CreditCardData}, Me.saveCardOperationCompleted, userState)
        End Sub
        
        Private Sub OnsaveCardOperationCompleted(ByVal arg As Object)
            If (Not (Me.saveCardCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent saveCardCompleted(Me, New saveCardCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Batch form of saveCard: an array of CreditCardData goes in and an array of
        ''' CreditCardToken comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function saveCards(ByVal Token As ueSecurityToken, ByVal CreditCards() As CreditCardData) As <System.Xml.Serialization.SoapElementAttribute("saveCardsReturn")> CreditCardToken()
            Dim results() As Object = Me.Invoke("saveCards", New Object() {Token, CreditCards})
            ' The result is cast to an array type; a missing return element yields Nothing rather
            ' than an empty array, so check for Nothing before looping.
            Return CType(results(0),CreditCardToken())
        End Function
        
        Public Overloads Sub saveCardsAsync(ByVal Token As ueSecurityToken, ByVal CreditCards() As CreditCardData)
            Me.saveCardsAsync(Token, CreditCards, Nothing)
        End Sub
        
        Public Overloads Sub saveCardsAsync(ByVal Token As ueSecurityToken, ByVal CreditCards() As CreditCardData, ByVal userState As Object)
            If (Me.saveCardsOperationCompleted Is Nothing) Then
                Me.saveCardsOperationCompleted = AddressOf Me.OnsaveCardsOperationCompleted
            End If
            ' The input array goes as one argument, as in saveCards.
            Me.InvokeAsync("saveCards", New Object() {Token, CreditCards}, Me.saveCardsOperationCompleted, userState)
        End Sub
        
        Private Sub OnsaveCardsOperationCompleted(ByVal arg As Object)
            If (Not (Me.saveCardsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent saveCardsCompleted(Me, New saveCardsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Search is an array of SearchParam, MatchAll a boolean, Start and Limit integer-typed
        ''' strings, and Sort a plain string; the reply is read from searchBatchesReturn as a
        ''' BatchSearchResult.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function searchBatches(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal Sort As String) As <System.Xml.Serialization.SoapElementAttribute("searchBatchesReturn")> BatchSearchResult
            ' Six arguments in declaration order; Start and Limit are both Strings, so swapping
            ' them compiles but sends each value in the other's slot.
            Dim results() As Object = Me.Invoke("searchBatches", New Object() {Token, Search, MatchAll, Start, Limit, Sort})
            ' The cast yields Nothing if the response carries no searchBatchesReturn value.
            Return CType(results(0),BatchSearchResult)
        End Function
        
    End Class
    
End Namespace
