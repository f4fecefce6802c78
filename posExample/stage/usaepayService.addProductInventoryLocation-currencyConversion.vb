' Client-side wrappers for remote SOAP operations covering product categories, inventory
' locations, receipts, inventory adjustment, currency conversion, checkout cancellation,
' transaction capture, device screens, batches and customer conversion or copying. Most operations
' come in four parts: a blocking function that calls Invoke and casts the first result, a short
' Async overload that passes Nothing as user state, a full Async overload that caches a completion
' callback and calls InvokeAsync, and a private handler that wraps the finished call's data in the
' operation's own event args and raises its event. The only shared state is one cached callback
' field and one event per operation, so calls to different operations need no particular order.
' Option Strict Off lets each CType on an Object result compile without explicit conversion
' checks.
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
        ''' Starts the remote call without blocking and returns at once. The outcome reaches callers
        ''' only through the addProductCategoryCompleted event, so handlers must be attached before
        ''' the call finishes.
        ''' </summary>
        Public Overloads Sub addProductCategoryAsync(ByVal Token As ueSecurityToken, ByVal ProductCategory As ProductCategory, ByVal userState As Object)
            ' Creates the callback delegate on first use and keeps it in the field. Every later
            ' call to this operation reuses the same delegate instead of allocating a new one.
            If (Me.addProductCategoryOperationCompleted Is Nothing) Then
                Me.addProductCategoryOperationCompleted = AddressOf Me.OnaddProductCategoryOperationCompleted
            End If
            ' The operation name must match the method name exactly, because the protocol base
            ' class uses it to find the SOAP metadata. The array order must follow the declared
            ' parameter order: Token first, then ProductCategory.
            Me.InvokeAsync("addProductCategory", New Object() {Token, ProductCategory}, Me.addProductCategoryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the async call finishes, whether it succeeded, failed or was cancelled. The
        ''' base class passes an InvokeCompletedEventArgs typed as Object.
        ''' </summary>
        Private Sub OnaddProductCategoryOperationCompleted(ByVal arg As Object)
            ' The hidden backing field of the event is Nothing when no handler is attached. In
            ' that case the result, and any error, is dropped with no notice.
            If (Not (Me.addProductCategoryCompletedEvent) Is Nothing) Then
                ' The cast holds because InvokeAsync always hands this callback an
                ' InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw result array, error, cancel flag and caller's user state are passed on
                ' unchanged. The typed event args class then reads the result from the array.
                RaiseEvent addProductCategoryCompleted(Me, New addProductCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' RPC-style SOAP call. Every operation in this class sends the same SOAPAction value and
        ''' uses the same request and response namespaces, so the server tells operations apart by
        ''' the element name taken from the method name. The return element is named
        ''' InventoryLocation rather than following a ...Return pattern.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
         Public Function addProductInventoryLocation(ByVal Token As ueSecurityToken, ByVal ProductInventoryLocation As ProductInventoryLocation) As <System.Xml.Serialization.SoapElementAttribute("InventoryLocation")> String
            ' Blocks until the response arrives. A SOAP fault or transport failure is raised here
            ' as an exception, so no result is returned.
            Dim results() As Object = Me.Invoke("addProductInventoryLocation", New Object() {Token, ProductInventoryLocation})
            ' Element 0 of the result array holds the single return element, which is read back as
            ' a string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload that supplies no user state. Completions from overlapping calls
        ''' then cannot be told apart by UserState, and the call cannot be singled out for
        ''' CancelAsync.
        ''' </summary>
        Public Overloads Sub addProductInventoryLocationAsync(ByVal Token As ueSecurityToken, ByVal ProductInventoryLocation As ProductInventoryLocation)
            Me.addProductInventoryLocationAsync(Token, ProductInventoryLocation, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState is carried through untouched and comes back as UserState in the completed
        ''' event args. This lets a caller match each completion to the request that started it.
        ''' </summary>
        Public Overloads Sub addProductInventoryLocationAsync(ByVal Token As ueSecurityToken, ByVal ProductInventoryLocation As ProductInventoryLocation, ByVal userState As Object)
            ' Creates the callback delegate once per client instance and reuses it for every later
            ' call to this operation.
            If (Me.addProductInventoryLocationOperationCompleted Is Nothing) Then
                Me.addProductInventoryLocationOperationCompleted = AddressOf Me.OnaddProductInventoryLocationOperationCompleted
            End If
            ' The parameter array mirrors the blocking addProductInventoryLocation call, so both
            ' paths send the same SOAP body.
            Me.InvokeAsync("addProductInventoryLocation", New Object() {Token, ProductInventoryLocation}, Me.addProductInventoryLocationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for addProductInventoryLocationAsync. It follows the same
        ''' no-subscriber rule as the other handlers: with no handler attached, the outcome is
        ''' discarded.
        ''' </summary>
        Private Sub OnaddProductInventoryLocationOperationCompleted(ByVal arg As Object)
            ' Reads the implicit event backing field so the event is raised only when a handler
            ' exists.
            If (Not (Me.addProductInventoryLocationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent addProductInventoryLocationCompleted(Me, New addProductInventoryLocationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The return element is declared with DataType integer but is held as a String. The
        ''' numeric value therefore reaches the caller as digit text rather than a .NET integer
        ''' type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
         Public Function addReceipt(ByVal Token As ueSecurityToken, ByVal Receipt As Receipt) As <System.Xml.Serialization.SoapElementAttribute("addReceiptResponseReturn", DataType:="integer")> String
            ' Sends Token and Receipt in that order; the order must match the method signature.
            Dim results() As Object = Me.Invoke("addReceipt", New Object() {Token, Receipt})
            ' Casts the first result to String, matching the declared return type.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards to the full overload with Nothing as user state.
        ''' </summary>
        Public Overloads Sub addReceiptAsync(ByVal Token As ueSecurityToken, ByVal Receipt As Receipt)
            Me.addReceiptAsync(Token, Receipt, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily binds OnaddReceiptOperationCompleted, then queues the call. The method returns
        ''' before any network work completes.
        ''' </summary>
        Public Overloads Sub addReceiptAsync(ByVal Token As ueSecurityToken, ByVal Receipt As Receipt, ByVal userState As Object)
            If (Me.addReceiptOperationCompleted Is Nothing) Then
                Me.addReceiptOperationCompleted = AddressOf Me.OnaddReceiptOperationCompleted
            End If
            Me.InvokeAsync("addReceipt", New Object() {Token, Receipt}, Me.addReceiptOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Translates the generic completion data into addReceiptCompletedEventArgs and raises
        ''' addReceiptCompleted, but only if a handler is attached.
        ''' </summary>
        Private Sub OnaddReceiptOperationCompleted(ByVal arg As Object)
            If (Not (Me.addReceiptCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent addReceiptCompleted(Me, New addReceiptCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a product reference and an array of inventory entries, and receives an array of
        ''' ProductInventory back under the element adjustInventoryReturn.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
         Public Function adjustInventory(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal Inventory() As ProductInventory) As <System.Xml.Serialization.SoapElementAttribute("adjustInventoryReturn")> ProductInventory()
            ' The Inventory array is passed as a single element of the parameter array, not spread
            ' out. The server therefore receives it as one array-valued parameter.
            Dim results() As Object = Me.Invoke("adjustInventory", New Object() {Token, ProductRefNum, Inventory})
            ' Element 0 is cast to a ProductInventory array. An empty or missing array in the
            ' response would surface here as whatever the serializer produced for it.
            Return CType(results(0),ProductInventory())
        End Function
        
        ''' <summary>
        ''' Overload without user state that delegates to the four-argument form.
        ''' </summary>
        Public Overloads Sub adjustInventoryAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal Inventory() As ProductInventory)
            Me.adjustInventoryAsync(Token, ProductRefNum, Inventory, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the completion callback on first use, then queues the SOAP call with the same
        ''' three arguments the blocking version sends.
        ''' </summary>
        Public Overloads Sub adjustInventoryAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal Inventory() As ProductInventory, ByVal userState As Object)
            If (Me.adjustInventoryOperationCompleted Is Nothing) Then
                Me.adjustInventoryOperationCompleted = AddressOf Me.OnadjustInventoryOperationCompleted
            End If
            Me.InvokeAsync("adjustInventory", New Object() {Token, ProductRefNum, Inventory}, Me.adjustInventoryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises adjustInventoryCompleted with the raw result array, error, cancel flag and user
        ''' state, unchanged.
        ''' </summary>
        Private Sub OnadjustInventoryOperationCompleted(ByVal arg As Object)
            If (Not (Me.adjustInventoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent adjustInventoryCompleted(Me, New adjustInventoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Converts several amounts between two currencies in one round trip. The reply is an array
        ''' of CurrencyConversion objects, one structure per converted value as returned by the
        ''' server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
         Public Function bulkCurrencyConversion(ByVal Token As ueSecurityToken, ByVal FromCurrency As String, ByVal ToCurrency As String, ByVal Amounts() As Double) As <System.Xml.Serialization.SoapElementAttribute("bulkCurrencyConversionReturn")> CurrencyConversion()
            ' Amounts is sent as a Double array. Each value keeps binary floating-point precision,
            ' so an amount like 0.1 is carried as its nearest Double.
            Dim results() As Object = Me.Invoke("bulkCurrencyConversion", New Object() {Token, FromCurrency, ToCurrency, Amounts})
            ' Casts element 0 to a CurrencyConversion array.
            Return CType(results(0),CurrencyConversion())
        End Function
        
        ''' <summary>
        ''' Forwards to the full overload with no user state.
        ''' </summary>
        Public Overloads Sub bulkCurrencyConversionAsync(ByVal Token As ueSecurityToken, ByVal FromCurrency As String, ByVal ToCurrency As String, ByVal Amounts() As Double)
            Me.bulkCurrencyConversionAsync(Token, FromCurrency, ToCurrency, Amounts, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily binds the completion callback and queues the call with FromCurrency, ToCurrency
        ''' and Amounts in signature order.
        ''' </summary>
        Public Overloads Sub bulkCurrencyConversionAsync(ByVal Token As ueSecurityToken, ByVal FromCurrency As String, ByVal ToCurrency As String, ByVal Amounts() As Double, ByVal userState As Object)
            If (Me.bulkCurrencyConversionOperationCompleted Is Nothing) Then
                Me.bulkCurrencyConversionOperationCompleted = AddressOf Me.OnbulkCurrencyConversionOperationCompleted
            End If
            Me.InvokeAsync("bulkCurrencyConversion", New Object() {Token, FromCurrency, ToCurrency, Amounts}, Me.bulkCurrencyConversionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler that raises bulkCurrencyConversionCompleted only when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnbulkCurrencyConversionOperationCompleted(ByVal arg As Object)
            If (Not (Me.bulkCurrencyConversionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent bulkCurrencyConversionCompleted(Me, New bulkCurrencyConversionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a request identifier and returns the service's reply as a string under the element
        ''' cancelCheckOutReturn.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
         Public Function cancelCheckOut(ByVal Token As ueSecurityToken, ByVal RequestID As String) As <System.Xml.Serialization.SoapElementAttribute("cancelCheckOutReturn")> String
            ' Parameter order is Token then RequestID, matching the signature the base class
            ' reads.
            Dim results() As Object = Me.Invoke("cancelCheckOut", New Object() {Token, RequestID})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Overload with no user state, forwarding to the full form.
        ''' </summary>
        Public Overloads Sub cancelCheckOutAsync(ByVal Token As ueSecurityToken, ByVal RequestID As String)
            Me.cancelCheckOutAsync(Token, RequestID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the callback once, then queues cancelCheckOut asynchronously.
        ''' </summary>
        Public Overloads Sub cancelCheckOutAsync(ByVal Token As ueSecurityToken, ByVal RequestID As String, ByVal userState As Object)
            If (Me.cancelCheckOutOperationCompleted Is Nothing) Then
                Me.cancelCheckOutOperationCompleted = AddressOf Me.OncancelCheckOutOperationCompleted
            End If
            Me.InvokeAsync("cancelCheckOut", New Object() {Token, RequestID}, Me.cancelCheckOutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the completion in cancelCheckOutCompletedEventArgs and raises the event if anyone
        ''' is listening.
        ''' </summary>
        Private Sub OncancelCheckOutOperationCompleted(ByVal arg As Object)
            If (Not (Me.cancelCheckOutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent cancelCheckOutCompleted(Me, New cancelCheckOutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' RefNum is a String serialized with the XML integer type, so the caller must supply it as
        ''' digit text. Amount is a Double. The result is a TransactionResponse object rather than a
        ''' simple value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
         Public Function captureTransaction(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal Amount As Double) As <System.Xml.Serialization.SoapElementAttribute("captureTransactionReturn")> TransactionResponse
            ' Blocks for the full round trip. Failures come back as exceptions, not as a
            ' TransactionResponse.
            Dim results() As Object = Me.Invoke("captureTransaction", New Object() {Token, RefNum, Amount})
            Return CType(results(0),TransactionResponse)
        End Function
        
        ''' <summary>
        ''' Forwards to the full overload, passing Nothing as user state.
        ''' </summary>
        Public Overloads Sub captureTransactionAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal Amount As Double)
            Me.captureTransactionAsync(Token, RefNum, Amount, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates the completion delegate and queues the capture with RefNum and Amount in
        ''' declared order.
        ''' </summary>
        Public Overloads Sub captureTransactionAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal Amount As Double, ByVal userState As Object)
            If (Me.captureTransactionOperationCompleted Is Nothing) Then
                Me.captureTransactionOperationCompleted = AddressOf Me.OncaptureTransactionOperationCompleted
            End If
            Me.InvokeAsync("captureTransaction", New Object() {Token, RefNum, Amount}, Me.captureTransactionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises captureTransactionCompleted with the raw completion data when a handler exists.
        ''' </summary>
        Private Sub OncaptureTransactionOperationCompleted(ByVal arg As Object)
            If (Not (Me.captureTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent captureTransactionCompleted(Me, New captureTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends only the security token; the result is a string under clearPosDeviceScreenReturn.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
         Public Function clearPosDeviceScreen(ByVal Token As ueSecurityToken) As <System.Xml.Serialization.SoapElementAttribute("clearPosDeviceScreenReturn")> String
            ' The parameter array has a single element, since Token is the only argument.
            Dim results() As Object = Me.Invoke("clearPosDeviceScreen", New Object() {Token})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Delegates to the two-argument overload with no user state.
        ''' </summary>
        Public Overloads Sub clearPosDeviceScreenAsync(ByVal Token As ueSecurityToken)
            Me.clearPosDeviceScreenAsync(Token, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the callback once per instance and queues the call.
        ''' </summary>
        Public Overloads Sub clearPosDeviceScreenAsync(ByVal Token As ueSecurityToken, ByVal userState As Object)
            If (Me.clearPosDeviceScreenOperationCompleted Is Nothing) Then
                Me.clearPosDeviceScreenOperationCompleted = AddressOf Me.OnclearPosDeviceScreenOperationCompleted
            End If
            Me.InvokeAsync("clearPosDeviceScreen", New Object() {Token}, Me.clearPosDeviceScreenOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for clearPosDeviceScreenAsync, raising its event only when
        ''' subscribed.
        ''' </summary>
        Private Sub OnclearPosDeviceScreenOperationCompleted(ByVal arg As Object)
            If (Not (Me.clearPosDeviceScreenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent clearPosDeviceScreenCompleted(Me, New clearPosDeviceScreenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' BatchRefNum is serialized as an XML integer held in a String. The reply is a Boolean
        ''' under closeBatchReturn.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
         Public Function closeBatch(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal BatchRefNum As String) As <System.Xml.Serialization.SoapElementAttribute("closeBatchReturn")> Boolean
            ' Sends Token and BatchRefNum in signature order.
            Dim results() As Object = Me.Invoke("closeBatch", New Object() {Token, BatchRefNum})
            ' Converts element 0 to Boolean. With Option Strict Off, CType applies the normal
            ' Visual Basic conversion from Object.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Overload with no user state that forwards to the full form.
        ''' </summary>
        Public Overloads Sub closeBatchAsync(ByVal Token As ueSecurityToken, ByVal BatchRefNum As String)
            Me.closeBatchAsync(Token, BatchRefNum, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily binds OncloseBatchOperationCompleted, then starts the call without blocking.
        ''' </summary>
        Public Overloads Sub closeBatchAsync(ByVal Token As ueSecurityToken, ByVal BatchRefNum As String, ByVal userState As Object)
            If (Me.closeBatchOperationCompleted Is Nothing) Then
                Me.closeBatchOperationCompleted = AddressOf Me.OncloseBatchOperationCompleted
            End If
            Me.InvokeAsync("closeBatch", New Object() {Token, BatchRefNum}, Me.closeBatchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises closeBatchCompleted carrying the raw completion data, if a handler is attached.
        ''' </summary>
        Private Sub OncloseBatchOperationCompleted(ByVal arg As Object)
            If (Not (Me.closeBatchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent closeBatchCompleted(Me, New closeBatchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Both RefNum and the returned value are declared with DataType integer but held as
        ''' strings. UpdateData is an array of FieldValue items sent as one parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
         Public Function convertTranToCust(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal UpdateData() As FieldValue) As <System.Xml.Serialization.SoapElementAttribute("convertTranToCustReturn", DataType:="integer")> String
            ' Parameter array order is Token, RefNum, UpdateData, matching the signature.
            Dim results() As Object = Me.Invoke("convertTranToCust", New Object() {Token, RefNum, UpdateData})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards to the full overload without user state.
        ''' </summary>
        Public Overloads Sub convertTranToCustAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal UpdateData() As FieldValue)
            Me.convertTranToCustAsync(Token, RefNum, UpdateData, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the completion delegate once, then queues the conversion call.
        ''' </summary>
        Public Overloads Sub convertTranToCustAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal UpdateData() As FieldValue, ByVal userState As Object)
            If (Me.convertTranToCustOperationCompleted Is Nothing) Then
                Me.convertTranToCustOperationCompleted = AddressOf Me.OnconvertTranToCustOperationCompleted
            End If
            Me.InvokeAsync("convertTranToCust", New Object() {Token, RefNum, UpdateData}, Me.convertTranToCustOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Translates the completion into convertTranToCustCompletedEventArgs for subscribers.
        ''' </summary>
        Private Sub OnconvertTranToCustOperationCompleted(ByVal arg As Object)
            If (Not (Me.convertTranToCustCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent convertTranToCustCompleted(Me, New convertTranToCustCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' RefNum, CustNum and the return value are all integer-typed on the wire but strings in
        ''' .NET. MethodName and the MakeDefault flag go as plain string and Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
         Public Function convertTranToPayMethod(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String, ByVal MethodName As String, ByVal MakeDefault As Boolean) As <System.Xml.Serialization.SoapElementAttribute("convertTranToPayMethodReturn", DataType:="integer")> String
            ' Five arguments in the exact order of the signature; reordering here would send
            ' values under the wrong parameter names.
            Dim results() As Object = Me.Invoke("convertTranToPayMethod", New Object() {Token, RefNum, CustNum, MethodName, MakeDefault})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Short overload that passes Nothing as user state.
        ''' </summary>
        Public Overloads Sub convertTranToPayMethodAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal CustNum As String, ByVal MethodName As String, ByVal MakeDefault As Boolean)
            Me.convertTranToPayMethodAsync(Token, RefNum, CustNum, MethodName, MakeDefault, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily caches the callback and queues the call with all five arguments.
        ''' </summary>
        Public Overloads Sub convertTranToPayMethodAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal CustNum As String, ByVal MethodName As String, ByVal MakeDefault As Boolean, ByVal userState As Object)
            If (Me.convertTranToPayMethodOperationCompleted Is Nothing) Then
                Me.convertTranToPayMethodOperationCompleted = AddressOf Me.OnconvertTranToPayMethodOperationCompleted
            End If
            Me.InvokeAsync("convertTranToPayMethod", New Object() {Token, RefNum, CustNum, MethodName, MakeDefault}, Me.convertTranToPayMethodOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises convertTranToPayMethodCompleted when handlers are attached; otherwise the result
        ''' is dropped.
        ''' </summary>
        Private Sub OnconvertTranToPayMethodOperationCompleted(ByVal arg As Object)
            If (Not (Me.convertTranToPayMethodCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent convertTranToPayMethodCompleted(Me, New convertTranToPayMethodCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes two security tokens: the customer identified by CustNum is addressed under
        ''' CopyFromToken, and CopyToToken is sent as the third argument. The reply is integer-typed
        ''' text under copyCustomerReturn.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
         Public Function copyCustomer(ByVal CopyFromToken As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String, ByVal CopyToToken As ueSecurityToken) As <System.Xml.Serialization.SoapElementAttribute("copyCustomerReturn", DataType:="integer")> String
            ' Neither token is the first-position Token used elsewhere; the order is source token,
            ' customer number, target token.
            Dim results() As Object = Me.Invoke("copyCustomer", New Object() {CopyFromToken, CustNum, CopyToToken})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards to the full overload with no user state.
        ''' </summary>
        Public Overloads Sub copyCustomerAsync(ByVal CopyFromToken As ueSecurityToken, ByVal CustNum As String, ByVal CopyToToken As ueSecurityToken)
            Me.copyCustomerAsync(CopyFromToken, CustNum, CopyToToken, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the completion delegate and queues the copy with both tokens in declared order.
        ''' </summary>
        Public Overloads Sub copyCustomerAsync(ByVal CopyFromToken As ueSecurityToken, ByVal CustNum As String, ByVal CopyToToken As ueSecurityToken, ByVal userState As Object)
            If (Me.copyCustomerOperationCompleted Is Nothing) Then
                Me.copyCustomerOperationCompleted = AddressOf Me.OncopyCustomerOperationCompleted
            End If
            Me.InvokeAsync("copyCustomer", New Object() {CopyFromToken, CustNum, CopyToToken}, Me.copyCustomerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for copyCustomerAsync, following the same subscribe-or-discard rule.
        ''' </summary>
        Private Sub OncopyCustomerOperationCompleted(ByVal arg As Object)
            If (Not (Me.copyCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent copyCustomerCompleted(Me, New copyCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The widest call here, with eight arguments. Fields is a String array and Data a single
        ''' String, alongside flags for auto-start and duplicate override. The result is a
        ''' BatchUploadStatus object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
         Public Function createBatchUpload(ByVal Token As ueSecurityToken, ByVal FileName As String, ByVal AutoStart As Boolean, ByVal Format As String, ByVal Encoding As String, ByVal Fields() As String, ByVal Data As String, ByVal OverrideDuplicates As Boolean) As <System.Xml.Serialization.SoapElementAttribute("createBatchUploadReturn")> BatchUploadStatus
            ' All eight values are placed in signature order. Data travels as one string element,
            ' so large uploads produce a single large SOAP body.
            Dim results() As Object = Me.Invoke("createBatchUpload", New Object() {Token, FileName, AutoStart, Format, Encoding, Fields, Data, OverrideDuplicates})
            Return CType(results(0),BatchUploadStatus)
        End Function
        
        ''' <summary>
        ''' Forwards all eight arguments plus Nothing as user state.
        ''' </summary>
        Public Overloads Sub createBatchUploadAsync(ByVal Token As ueSecurityToken, ByVal FileName As String, ByVal AutoStart As Boolean, ByVal Format As String, ByVal Encoding As String, ByVal Fields() As String, ByVal Data As String, ByVal OverrideDuplicates As Boolean)
            Me.createBatchUploadAsync(Token, FileName, AutoStart, Format, Encoding, Fields, Data, OverrideDuplicates, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily binds the callback, then queues the upload with the same argument array as the
        ''' blocking call.
        ''' </summary>
        Public Overloads Sub createBatchUploadAsync(ByVal Token As ueSecurityToken, ByVal FileName As String, ByVal AutoStart As Boolean, ByVal Format As String, ByVal Encoding As String, ByVal Fields() As String, ByVal Data As String, ByVal OverrideDuplicates As Boolean, ByVal userState As Object)
            If (Me.createBatchUploadOperationCompleted Is Nothing) Then
                Me.createBatchUploadOperationCompleted = AddressOf Me.OncreateBatchUploadOperationCompleted
            End If
            Me.InvokeAsync("createBatchUpload", New Object() {Token, FileName, AutoStart, Format, Encoding, Fields, Data, OverrideDuplicates}, Me.createBatchUploadOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the completion in createBatchUploadCompletedEventArgs and raises the event if
        ''' anyone listens.
        ''' </summary>
        Private Sub OncreateBatchUploadOperationCompleted(ByVal arg As Object)
            If (Not (Me.createBatchUploadCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent createBatchUploadCompleted(Me, New createBatchUploadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Single-amount counterpart of bulkCurrencyConversion: one Double goes in and one
        ''' CurrencyConversion comes back under currencyConversionReturn.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
         Public Function currencyConversion(ByVal Token As ueSecurityToken, ByVal FromCurrency As String, ByVal ToCurrency As String, ByVal Amount As Double) As <System.Xml.Serialization.SoapElementAttribute("currencyConversionReturn")> CurrencyConversion
            ' Sends Token, FromCurrency, ToCurrency and Amount in that order.
            Dim results() As Object = Me.Invoke("currencyConversion", New Object() {Token, FromCurrency, ToCurrency, Amount})
            Return CType(results(0),CurrencyConversion)
        End Function
        
        ''' <summary>
        ''' Overload without user state, forwarding to the full form.
        ''' </summary>
        Public Overloads Sub currencyConversionAsync(ByVal Token As ueSecurityToken, ByVal FromCurrency As String, ByVal ToCurrency As String, ByVal Amount As Double)
            Me.currencyConversionAsync(Token, FromCurrency, ToCurrency, Amount, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the completion callback once, then queues the single conversion.
        ''' </summary>
        Public Overloads Sub currencyConversionAsync(ByVal Token As ueSecurityToken, ByVal FromCurrency As String, ByVal ToCurrency As String, ByVal Amount As Double, ByVal userState As Object)
            If (Me.currencyConversionOperationCompleted Is Nothing) Then
                Me.currencyConversionOperationCompleted = AddressOf Me.OncurrencyConversionOperationCompleted
            End If
            Me.InvokeAsync("currencyConversion", New Object() {Token, FromCurrency, ToCurrency, Amount}, Me.currencyConversionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Last completion handler. Like the others, it raises its event only when a handler is
        ''' attached, passing the result, error, cancel flag and user state unchanged.
        ''' </summary>
        Private Sub OncurrencyConversionOperationCompleted(ByVal arg As Object)
            If (Not (Me.currencyConversionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent currencyConversionCompleted(Me, New currencyConversionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
