' Sends synchronous and event-based asynchronous SOAP RPC requests to a remote payment service for
' customers, payment methods, products, product categories, inventory locations, receipts,
' inventory adjustment, currency conversion, capture, batch closing and converting transactions.
' Each operation comes as a set: a blocking function that passes its arguments to Invoke and casts
' the first result, two Async overloads that lazily cache a completion delegate and start
' InvokeAsync, and a private handler that wraps the completion arguments and raises the matching
' Completed event. The shared state is the cached delegate fields and the event subscriptions. In
' every shown operation the ueSecurityToken travels as the first argument.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class usaepayService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Event updateCustomerCompleted As updateCustomerCompletedEventHandler
    
    '''<remarks/>
    Public Event updateCustomerPaymentMethodCompleted As updateCustomerPaymentMethodCompletedEventHandler
    
    '''<remarks/>
    Public Event updateProductCompleted As updateProductCompletedEventHandler
    
    '''<remarks/>
    Public Event updateProductCategoryCompleted As updateProductCategoryCompletedEventHandler
    
    '''<remarks/>
    Public Event updateReceiptCompleted As updateReceiptCompletedEventHandler
    
    '''<remarks/>
    Public Event uploadProductFileCompleted As uploadProductFileCompletedEventHandler
    
    '''<remarks/>
    Public Event voidTransactionCompleted As voidTransactionCompletedEventHandler
    
    '''<remarks/>
    Public Event overrideTransactionCompleted As overrideTransactionCompletedEventHandler
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function addCustomer(ByVal Token As ueSecurityToken, ByVal CustomerData As CustomerObject) As <System.Xml.Serialization.SoapElementAttribute("addCustomerReturn", DataType:="integer")> String
        ' Invoke finds this method's SOAP metadata by the name "addCustomer", so the string must
        ' equal the method name. The Object array must list the arguments in parameter order. A
        ' SOAP fault or a transport failure surfaces as an exception thrown from this call rather
        ' than as a return value.
        Dim results() As Object = Me.Invoke("addCustomer", New Object() {Token, CustomerData})
        ' results(0) holds the addCustomerReturn element. It is declared xsd:integer, which the
        ' XML serializer maps to String because that schema type has no fixed size, so a reply of
        ' 4501234 arrives as the text "4501234" and any arithmetic needs an explicit parse.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub addCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustomerData As CustomerObject)
        ' Passing Nothing as userState means the completion event cannot tell this call apart from
        ' other pending addCustomer calls started the same way.
        Me.addCustomerAsync(Token, CustomerData, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub addCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustomerData As CustomerObject, ByVal userState As Object)
        ' The completion delegate is created only once and kept in a field, so later calls reuse
        ' it instead of allocating a new delegate each time.
        If (Me.addCustomerOperationCompleted Is Nothing) Then
            Me.addCustomerOperationCompleted = AddressOf Me.OnaddCustomerOperationCompleted
        End If
        ' InvokeAsync returns at once. When the reply arrives, the framework calls the cached
        ' delegate with the completion arguments and hands userState back unchanged, so a handler
        ' can match the reply to this request.
        Me.InvokeAsync("addCustomer", New Object() {Token, CustomerData}, Me.addCustomerOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when an asynchronous addCustomer finishes, whether it succeeded, failed or was
    ''' cancelled; failures travel inside the arguments instead of being thrown here.
    ''' </summary>
    Private Sub OnaddCustomerOperationCompleted(ByVal arg As Object)
        ' addCustomerCompletedEvent is the hidden backing delegate that VB generates for the
        ' addCustomerCompleted event. It is Nothing while no handler is attached, and in that case
        ' the reply is dropped without building event arguments.
        If (Not (Me.addCustomerCompletedEvent) Is Nothing) Then
            ' The framework passes an InvokeCompletedEventArgs to this callback, and the cast
            ' depends on that; any other object would raise InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied into the typed event arguments,
            ' so a handler should check Error and Cancelled before reading the result.
            RaiseEvent addCustomerCompleted(Me, New addCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function addCustomerPaymentMethod(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String, ByVal PaymentMethod As PaymentMethod, ByVal MakeDefault As Boolean, ByVal Verify As Boolean) As <System.Xml.Serialization.SoapElementAttribute("addCustomerPaymentMethodReturn", DataType:="integer")> String
        ' Five values go out in parameter order: the token, CustNum, the PaymentMethod object and
        ' the two flags. CustNum is a String but is sent as xsd:integer, so it is expected to
        ' contain digits only.
        Dim results() As Object = Me.Invoke("addCustomerPaymentMethod", New Object() {Token, CustNum, PaymentMethod, MakeDefault, Verify})
        ' Like addCustomer, the new record's xsd:integer identifier comes back as text rather than
        ' as a numeric type.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub addCustomerPaymentMethodAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal PaymentMethod As PaymentMethod, ByVal MakeDefault As Boolean, ByVal Verify As Boolean)
        ' This convenience overload forwards every argument unchanged and adds Nothing as
        ' userState.
        Me.addCustomerPaymentMethodAsync(Token, CustNum, PaymentMethod, MakeDefault, Verify, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub addCustomerPaymentMethodAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal PaymentMethod As PaymentMethod, ByVal MakeDefault As Boolean, ByVal Verify As Boolean, ByVal userState As Object)
        ' The delegate field stays set for the life of this proxy instance, so only the first
        ' asynchronous addCustomerPaymentMethod call creates it.
        If (Me.addCustomerPaymentMethodOperationCompleted Is Nothing) Then
            Me.addCustomerPaymentMethodOperationCompleted = AddressOf Me.OnaddCustomerPaymentMethodOperationCompleted
        End If
        ' The argument array mirrors the synchronous version. Both must keep the same order,
        ' because the serializer reads the array against the method's parameter list.
        Me.InvokeAsync("addCustomerPaymentMethod", New Object() {Token, CustNum, PaymentMethod, MakeDefault, Verify}, Me.addCustomerPaymentMethodOperationCompleted, userState)
    End Sub
    
    Private Sub OnaddCustomerPaymentMethodOperationCompleted(ByVal arg As Object)
        ' With no subscriber the completed reply is discarded, so a caller that starts this
        ' operation without attaching a handler never learns whether it failed.
        If (Not (Me.addCustomerPaymentMethodCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event is raised on the proxy itself (Me), so one handler attached to several
            ' proxies can still tell which instance finished.
            RaiseEvent addCustomerPaymentMethodCompleted(Me, New addCustomerPaymentMethodCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function addProduct(ByVal Token As ueSecurityToken, ByVal Product As Product) As <System.Xml.Serialization.SoapElementAttribute("ProductRefNum")> String
        ' Only the token and the Product object are sent. The return element is named
        ' ProductRefNum and has no DataType, so it is an ordinary string, not an xsd:integer.
        Dim results() As Object = Me.Invoke("addProduct", New Object() {Token, Product})
        ' The reference string is returned exactly as the server sent it. A missing element yields
        ' Nothing rather than an empty string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub addProductAsync(ByVal Token As ueSecurityToken, ByVal Product As Product)
        ' Forwards to the three-argument overload with Nothing, so callers that never inspect
        ' UserState can use this shorter form.
        Me.addProductAsync(Token, Product, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub addProductAsync(ByVal Token As ueSecurityToken, ByVal Product As Product, ByVal userState As Object)
        If (Me.addProductOperationCompleted Is Nothing) Then
            Me.addProductOperationCompleted = AddressOf Me.OnaddProductOperationCompleted
        End If
        ' The Product object is serialized only when the request is sent, not at the moment of
        ' this call, so changing it right after this call can change what goes out.
        Me.InvokeAsync("addProduct", New Object() {Token, Product}, Me.addProductOperationCompleted, userState)
    End Sub
    
    Private Sub OnaddProductOperationCompleted(ByVal arg As Object)
        ' Same guard as the other handlers: no event arguments are built unless something listens.
        If (Not (Me.addProductCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' addProductCompletedEventArgs receives the raw results array. Index 0 in that array
            ' corresponds to the ProductRefNum returned by the synchronous version.
            RaiseEvent addProductCompleted(Me, New addProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function addProductCategory(ByVal Token As ueSecurityToken, ByVal ProductCategory As ProductCategory) As <System.Xml.Serialization.SoapElementAttribute("ProductCategoryRefNum")> String
        ' Sends the token and the ProductCategory. The reply element ProductCategoryRefNum is a
        ' plain string reference.
        Dim results() As Object = Me.Invoke("addProductCategory", New Object() {Token, ProductCategory})
        ' Returns the reference unchanged. Under Option Strict Off this CType is still explicit,
        ' so a non-string reply would raise InvalidCastException here.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub addProductCategoryAsync(ByVal Token As ueSecurityToken, ByVal ProductCategory As ProductCategory)
        ' Starts the request without a user state; see the three-argument overload for how
        ' completion is routed.
        Me.addProductCategoryAsync(Token, ProductCategory, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub addProductCategoryAsync(ByVal Token As ueSecurityToken, ByVal ProductCategory As ProductCategory, ByVal userState As Object)
        If (Me.addProductCategoryOperationCompleted Is Nothing) Then
            Me.addProductCategoryOperationCompleted = AddressOf Me.OnaddProductCategoryOperationCompleted
        End If
        ' The operation name must match the synchronous method "addProductCategory", or the proxy
        ' cannot find the SOAP mapping for the request.
        Me.InvokeAsync("addProductCategory", New Object() {Token, ProductCategory}, Me.addProductCategoryOperationCompleted, userState)
    End Sub
    
    Private Sub OnaddProductCategoryOperationCompleted(ByVal arg As Object)
        If (Not (Me.addProductCategoryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Every asynchronous reply reaches handlers through this event, whatever state the
            ' request object was in when the call was started.
            RaiseEvent addProductCategoryCompleted(Me, New addProductCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function addProductInventoryLocation(ByVal Token As ueSecurityToken, ByVal ProductInventoryLocation As ProductInventoryLocation) As <System.Xml.Serialization.SoapElementAttribute("InventoryLocation")> String
        ' The return element InventoryLocation has no DataType, so the location is returned as
        ' free text.
        Dim results() As Object = Me.Invoke("addProductInventoryLocation", New Object() {Token, ProductInventoryLocation})
        ' A missing return element gives Nothing here, and callers should allow for that.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub addProductInventoryLocationAsync(ByVal Token As ueSecurityToken, ByVal ProductInventoryLocation As ProductInventoryLocation)
        ' Shorter form: no userState is attached, so overlapping calls share a Nothing state.
        Me.addProductInventoryLocationAsync(Token, ProductInventoryLocation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub addProductInventoryLocationAsync(ByVal Token As ueSecurityToken, ByVal ProductInventoryLocation As ProductInventoryLocation, ByVal userState As Object)
        ' The delegate is created lazily here rather than in a constructor, so the field stays
        ' Nothing until an asynchronous addProductInventoryLocation call is made.
        If (Me.addProductInventoryLocationOperationCompleted Is Nothing) Then
            Me.addProductInventoryLocationOperationCompleted = AddressOf Me.OnaddProductInventoryLocationOperationCompleted
        End If
        ' Token and ProductInventoryLocation go out in the same order the synchronous Invoke uses.
        Me.InvokeAsync("addProductInventoryLocation", New Object() {Token, ProductInventoryLocation}, Me.addProductInventoryLocationOperationCompleted, userState)
    End Sub
    
    Private Sub OnaddProductInventoryLocationOperationCompleted(ByVal arg As Object)
        If (Not (Me.addProductInventoryLocationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler is raised with the original userState, which is the only link back to
            ' the call that started it.
            RaiseEvent addProductInventoryLocationCompleted(Me, New addProductInventoryLocationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function addReceipt(ByVal Token As ueSecurityToken, ByVal Receipt As Receipt) As <System.Xml.Serialization.SoapElementAttribute("addReceiptResponseReturn", DataType:="integer")> String
        ' The return element is named addReceiptResponseReturn and is marked xsd:integer, so the
        ' identifier arrives as a string of digits.
        Dim results() As Object = Me.Invoke("addReceipt", New Object() {Token, Receipt})
        ' Callers should keep this identifier as a string or parse it explicitly; a plain integer
        ' may be too small for every value that xsd:integer allows.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub addReceiptAsync(ByVal Token As ueSecurityToken, ByVal Receipt As Receipt)
        Me.addReceiptAsync(Token, Receipt, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub addReceiptAsync(ByVal Token As ueSecurityToken, ByVal Receipt As Receipt, ByVal userState As Object)
        ' Each operation has its own delegate field, so starting addReceipt never replaces the
        ' handler of another operation.
        If (Me.addReceiptOperationCompleted Is Nothing) Then
            Me.addReceiptOperationCompleted = AddressOf Me.OnaddReceiptOperationCompleted
        End If
        ' Any exception from the remote call is captured and delivered as Error in the completion
        ' arguments instead of being thrown from this call.
        Me.InvokeAsync("addReceipt", New Object() {Token, Receipt}, Me.addReceiptOperationCompleted, userState)
    End Sub
    
    Private Sub OnaddReceiptOperationCompleted(ByVal arg As Object)
        If (Not (Me.addReceiptCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is reported separately from Error, so a handler can tell a cancelled call
            ' apart from a failed one.
            RaiseEvent addReceiptCompleted(Me, New addReceiptCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function adjustInventory(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal Inventory() As ProductInventory) As <System.Xml.Serialization.SoapElementAttribute("adjustInventoryReturn")> ProductInventory()
        ' Inventory is an array of ProductInventory entries sent for one product reference. The
        ' reply is also an array of ProductInventory entries.
        Dim results() As Object = Me.Invoke("adjustInventory", New Object() {Token, ProductRefNum, Inventory})
        ' results(0) is cast directly to a ProductInventory array. If the reply carries no array,
        ' Nothing is returned, so callers should test for Nothing before looping.
        Return CType(results(0),ProductInventory())
    End Function
    
    '''<remarks/>
    Public Overloads Sub adjustInventoryAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal Inventory() As ProductInventory)
        ' Passes the Inventory array reference as it is; entries changed before the request is
        ' sent are sent in their changed form.
        Me.adjustInventoryAsync(Token, ProductRefNum, Inventory, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub adjustInventoryAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal Inventory() As ProductInventory, ByVal userState As Object)
        If (Me.adjustInventoryOperationCompleted Is Nothing) Then
            Me.adjustInventoryOperationCompleted = AddressOf Me.OnadjustInventoryOperationCompleted
        End If
        ' Three request values: the token, ProductRefNum and the Inventory array, in the same
        ' order as the synchronous call.
        Me.InvokeAsync("adjustInventory", New Object() {Token, ProductRefNum, Inventory}, Me.adjustInventoryOperationCompleted, userState)
    End Sub
    
    Private Sub OnadjustInventoryOperationCompleted(ByVal arg As Object)
        If (Not (Me.adjustInventoryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' adjustInventoryCompletedEventArgs receives the whole results array; index 0 holds
            ' the returned ProductInventory array.
            RaiseEvent adjustInventoryCompleted(Me, New adjustInventoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function bulkCurrencyConversion(ByVal Token As ueSecurityToken, ByVal FromCurrency As String, ByVal ToCurrency As String, ByVal Amounts() As Double) As <System.Xml.Serialization.SoapElementAttribute("bulkCurrencyConversionReturn")> CurrencyConversion()
        ' FromCurrency and ToCurrency are free strings and are not validated here. Amounts is sent
        ' as a Double array in a single request.
        Dim results() As Object = Me.Invoke("bulkCurrencyConversion", New Object() {Token, FromCurrency, ToCurrency, Amounts})
        ' The result is an array of CurrencyConversion entries; an empty Amounts array still makes
        ' a round trip to the server.
        Return CType(results(0),CurrencyConversion())
    End Function
    
    '''<remarks/>
    Public Overloads Sub bulkCurrencyConversionAsync(ByVal Token As ueSecurityToken, ByVal FromCurrency As String, ByVal ToCurrency As String, ByVal Amounts() As Double)
        ' Forwards the currency codes and amounts with Nothing as userState.
        Me.bulkCurrencyConversionAsync(Token, FromCurrency, ToCurrency, Amounts, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub bulkCurrencyConversionAsync(ByVal Token As ueSecurityToken, ByVal FromCurrency As String, ByVal ToCurrency As String, ByVal Amounts() As Double, ByVal userState As Object)
        If (Me.bulkCurrencyConversionOperationCompleted Is Nothing) Then
            Me.bulkCurrencyConversionOperationCompleted = AddressOf Me.OnbulkCurrencyConversionOperationCompleted
        End If
        ' Amounts are Double values, so figures such as 0.1 are not stored exactly before they
        ' reach the server.
        Me.InvokeAsync("bulkCurrencyConversion", New Object() {Token, FromCurrency, ToCurrency, Amounts}, Me.bulkCurrencyConversionOperationCompleted, userState)
    End Sub
    
    Private Sub OnbulkCurrencyConversionOperationCompleted(ByVal arg As Object)
        If (Not (Me.bulkCurrencyConversionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' One event covers the whole batch of amounts; the shown code raises no per-amount
            ' event.
            RaiseEvent bulkCurrencyConversionCompleted(Me, New bulkCurrencyConversionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function captureTransaction(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal Amount As Double) As <System.Xml.Serialization.SoapElementAttribute("captureTransactionReturn")> TransactionResponse
        ' RefNum is a String sent as xsd:integer, and Amount is a Double. The reply is
        ' deserialized into a TransactionResponse object.
        Dim results() As Object = Me.Invoke("captureTransaction", New Object() {Token, RefNum, Amount})
        ' A failed capture reported as a SOAP fault raises an exception; any other outcome is
        ' whatever the returned TransactionResponse contains.
        Return CType(results(0),TransactionResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub captureTransactionAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal Amount As Double)
        ' Same order as the synchronous captureTransaction: token, RefNum, Amount, then Nothing
        ' for userState.
        Me.captureTransactionAsync(Token, RefNum, Amount, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub captureTransactionAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal Amount As Double, ByVal userState As Object)
        If (Me.captureTransactionOperationCompleted Is Nothing) Then
            Me.captureTransactionOperationCompleted = AddressOf Me.OncaptureTransactionOperationCompleted
        End If
        ' Amount is boxed into the Object array here, so it is fixed at this call even though
        ' sending happens later.
        Me.InvokeAsync("captureTransaction", New Object() {Token, RefNum, Amount}, Me.captureTransactionOperationCompleted, userState)
    End Sub
    
    Private Sub OncaptureTransactionOperationCompleted(ByVal arg As Object)
        If (Not (Me.captureTransactionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The TransactionResponse, if there is one, is inside Results rather than in a
            ' separate field of the completion arguments.
            RaiseEvent captureTransactionCompleted(Me, New captureTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function closeBatch(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal BatchRefNum As String) As <System.Xml.Serialization.SoapElementAttribute("closeBatchReturn")> Boolean
        ' BatchRefNum is a String sent as xsd:integer, and the reply element closeBatchReturn is a
        ' Boolean.
        Dim results() As Object = Me.Invoke("closeBatch", New Object() {Token, BatchRefNum})
        ' If results(0) were Nothing, converting it to Boolean would give False, so False may mean
        ' either a refusal or a missing value.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub closeBatchAsync(ByVal Token As ueSecurityToken, ByVal BatchRefNum As String)
        ' Closes the batch asynchronously with no user state; completion arrives through
        ' closeBatchCompleted.
        Me.closeBatchAsync(Token, BatchRefNum, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub closeBatchAsync(ByVal Token As ueSecurityToken, ByVal BatchRefNum As String, ByVal userState As Object)
        If (Me.closeBatchOperationCompleted Is Nothing) Then
            Me.closeBatchOperationCompleted = AddressOf Me.OncloseBatchOperationCompleted
        End If
        ' Only the token and BatchRefNum are sent.
        Me.InvokeAsync("closeBatch", New Object() {Token, BatchRefNum}, Me.closeBatchOperationCompleted, userState)
    End Sub
    
    Private Sub OncloseBatchOperationCompleted(ByVal arg As Object)
        If (Not (Me.closeBatchCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Boolean result is carried inside Results; the handler reads it from the typed
            ' event arguments.
            RaiseEvent closeBatchCompleted(Me, New closeBatchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function convertTranToCust(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal UpdateData() As FieldValue) As <System.Xml.Serialization.SoapElementAttribute("convertTranToCustReturn", DataType:="integer")> String
        ' UpdateData is an array of FieldValue entries sent with the transaction RefNum. Both
        ' RefNum and the returned value are xsd:integer strings.
        Dim results() As Object = Me.Invoke("convertTranToCust", New Object() {Token, RefNum, UpdateData})
        ' The returned value is text holding digits, like the value returned by addCustomer.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub convertTranToCustAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal UpdateData() As FieldValue)
        ' Forwards RefNum and UpdateData unchanged and adds Nothing as userState.
        Me.convertTranToCustAsync(Token, RefNum, UpdateData, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub convertTranToCustAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal UpdateData() As FieldValue, ByVal userState As Object)
        If (Me.convertTranToCustOperationCompleted Is Nothing) Then
            Me.convertTranToCustOperationCompleted = AddressOf Me.OnconvertTranToCustOperationCompleted
        End If
        ' The UpdateData array is passed by reference, not copied, so it should not be changed
        ' until the call completes.
        Me.InvokeAsync("convertTranToCust", New Object() {Token, RefNum, UpdateData}, Me.convertTranToCustOperationCompleted, userState)
    End Sub
    
    Private Sub OnconvertTranToCustOperationCompleted(ByVal arg As Object)
        If (Not (Me.convertTranToCustCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' As with the other operations, the event is raised only if a handler is attached.
            RaiseEvent convertTranToCustCompleted(Me, New convertTranToCustCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function convertTranToPayMethod(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String, ByVal MethodName As String, ByVal MakeDefault As Boolean) As <System.Xml.Serialization.SoapElementAttribute("convertTranToPayMethodReturn", DataType:="integer")> String
        ' RefNum and CustNum are both sent as xsd:integer strings. MethodName is plain text, and
        ' MakeDefault is a Boolean flag.
        Dim results() As Object = Me.Invoke("convertTranToPayMethod", New Object() {Token, RefNum, CustNum, MethodName, MakeDefault})
        ' Returns an xsd:integer identifier as a String, so it can be passed straight into other
        ' methods here that take String identifiers.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub convertTranToPayMethodAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal CustNum As String, ByVal MethodName As String, ByVal MakeDefault As Boolean)
        ' Five-argument form: identical to the full overload with Nothing as userState.
        Me.convertTranToPayMethodAsync(Token, RefNum, CustNum, MethodName, MakeDefault, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub convertTranToPayMethodAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal CustNum As String, ByVal MethodName As String, ByVal MakeDefault As Boolean, ByVal userState As Object)
        If (Me.convertTranToPayMethodOperationCompleted Is Nothing) Then
            Me.convertTranToPayMethodOperationCompleted = AddressOf Me.OnconvertTranToPayMethodOperationCompleted
        End If
        ' The argument order must stay Token, RefNum, CustNum, MethodName, MakeDefault, matching
        ' the synchronous Invoke, because the order is what ties each value to its parameter.
        Me.InvokeAsync("convertTranToPayMethod", New Object() {Token, RefNum, CustNum, MethodName, MakeDefault}, Me.convertTranToPayMethodOperationCompleted, userState)
    End Sub
    
    Private Sub OnconvertTranToPayMethodOperationCompleted(ByVal arg As Object)
        If (Not (Me.convertTranToPayMethodCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' This is the last operation in the class. Its handler follows the same pattern: cast
            ' the completion arguments, wrap them, and raise the event on Me.
            RaiseEvent convertTranToPayMethodCompleted(Me, New convertTranToPayMethodCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
