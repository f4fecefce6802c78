' A SOAP client for the urn:usaepay service, exposing each remote operation in two forms: a
' blocking call and an event-based asynchronous call. The blocking form packs its arguments into
' an object array, hands them to the inherited Invoke, and casts the first result. The
' asynchronous form lazily stores a completion callback in a per-operation field and passes it to
' InvokeAsync with an optional userState. When the call finishes, that callback wraps the outcome
' in an operation-specific args object and raises the matching Completed event, but only if
' something has subscribed. With Option Strict Off, implicit narrowing and late binding are
' allowed, though every result here is still converted with an explicit CType.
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
        ''' Visual Basic gives each event a hidden backing field named with an Event suffix. The
        ''' On...OperationCompleted callbacks below test fields of that form before raising, so an
        ''' event with no handlers costs only a null check.
        ''' </summary>
        Public Event runCheckSaleCompleted As runCheckSaleCompletedEventHandler
        
        Public Event runTransactionCompleted As runTransactionCompletedEventHandler
        
        Public Event runTransactionAPICompleted As runTransactionAPICompletedEventHandler
        
        Public Event saveCardCompleted As saveCardCompletedEventHandler
        
        Public Event saveCardsCompleted As saveCardsCompletedEventHandler
        
        Public Event searchBatchesCompleted As searchBatchesCompletedEventHandler
        
        Public Event searchBatchesCountCompleted As searchBatchesCountCompletedEventHandler
        
        Public Event searchCustomerIDCompleted As searchCustomerIDCompletedEventHandler
        
        Public Event searchCustomersCompleted As searchCustomersCompletedEventHandler
        
        Public Event searchCustomersCountCompleted As searchCustomersCountCompletedEventHandler
        
        Public Event searchProductsCompleted As searchProductsCompletedEventHandler
        
        Public Event searchProductsCountCompleted As searchProductsCountCompletedEventHandler
        
        Public Event searchProductsCustomCompleted As searchProductsCustomCompletedEventHandler
        
        Public Event searchTransactionsCompleted As searchTransactionsCompletedEventHandler
        
        Public Event searchTransactionsCountCompleted As searchTransactionsCountCompletedEventHandler
        
        Public Event searchTransactionsCustomCompleted As searchTransactionsCustomCompletedEventHandler
        
        Public Event searchCustomersCustomCompleted As searchCustomersCustomCompletedEventHandler
        
        ''' <summary>
        ''' RPC/encoded style, with the same SOAP action on every operation, so the server tells
        ''' calls apart by the request element: the method name in the urn:usaepay namespace. The
        ''' xsd:integer return is mapped to String because xsd:integer is unbounded, so a large
        ''' customer number arrives intact rather than overflowing an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function addCustomer(ByVal Token As ueSecurityToken, ByVal CustomerData As CustomerObject) As <System.Xml.Serialization.SoapElementAttribute("addCustomerReturn", DataType:="integer")> String
            ' The array order must match the parameter order of this method, because Invoke
            ' serializes the elements positionally against its signature. A SOAP fault surfaces
            ' here as an exception rather than as a return value.
            Dim results() As Object = Me.Invoke("addCustomer", New Object() {Token, CustomerData})
            ' Element 0 of the results holds the return value. A missing or nil value converts to
            ' Nothing rather than an empty string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passing Nothing as userState means completions of overlapping calls started through this
        ''' overload cannot be told apart by their UserState.
        ''' </summary>
        Public Overloads Sub addCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustomerData As CustomerObject)
            Me.addCustomerAsync(Token, CustomerData, Nothing)
        End Sub
        
        Public Overloads Sub addCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustomerData As CustomerObject, ByVal userState As Object)
            ' The delegate is created on first use and reused for every later call of this
            ' operation, so repeated async calls allocate no new callback.
            If (Me.addCustomerOperationCompleted Is Nothing) Then
                Me.addCustomerOperationCompleted = AddressOf Me.OnaddCustomerOperationCompleted
            End If
            ' Returns immediately. Both the result and any failure reach the caller only through
            ' the addCustomerCompleted event, via OnaddCustomerOperationCompleted.
            Me.InvokeAsync("addCustomer", New Object() {Token, CustomerData}, Me.addCustomerOperationCompleted, userState)
        End Sub
        
        Private Sub OnaddCustomerOperationCompleted(ByVal arg As Object)
            ' With no subscribers the outcome is dropped, including any error, since nothing else
            ' observes it.
            If (Not (Me.addCustomerCompletedEvent) Is Nothing) Then
                ' The callback parameter is typed Object to fit the delegate signature, but the
                ' base protocol always supplies InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged. When Error
                ' or Cancelled is set, the wrapped Results should not be relied on as a customer
                ' number.
                RaiseEvent addCustomerCompleted(Me, New addCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Both CustNum and the return value are serialized as xsd:integer, so CustNum is expected
        ''' to hold a numeric string such as "4567" rather than a name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function addCustomerPaymentMethod(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String, ByVal PaymentMethod As PaymentMethod, ByVal MakeDefault As Boolean, ByVal Verify As Boolean) As <System.Xml.Serialization.SoapElementAttribute("addCustomerPaymentMethodReturn", DataType:="integer")> String
            ' Five arguments in declared order. MakeDefault and Verify are boxed as Booleans and
            ' sent as SOAP boolean values.
            Dim results() As Object = Me.Invoke("addCustomerPaymentMethod", New Object() {Token, CustNum, PaymentMethod, MakeDefault, Verify})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub addCustomerPaymentMethodAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal PaymentMethod As PaymentMethod, ByVal MakeDefault As Boolean, ByVal Verify As Boolean)
            Me.addCustomerPaymentMethodAsync(Token, CustNum, PaymentMethod, MakeDefault, Verify, Nothing)
        End Sub
        
        Public Overloads Sub addCustomerPaymentMethodAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal PaymentMethod As PaymentMethod, ByVal MakeDefault As Boolean, ByVal Verify As Boolean, ByVal userState As Object)
            If (Me.addCustomerPaymentMethodOperationCompleted Is Nothing) Then
                Me.addCustomerPaymentMethodOperationCompleted = AddressOf Me.OnaddCustomerPaymentMethodOperationCompleted
            End If
            Me.InvokeAsync("addCustomerPaymentMethod", New Object() {Token, CustNum, PaymentMethod, MakeDefault, Verify}, Me.addCustomerPaymentMethodOperationCompleted, userState)
        End Sub
        
        Private Sub OnaddCustomerPaymentMethodOperationCompleted(ByVal arg As Object)
            If (Not (Me.addCustomerPaymentMethodCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent addCustomerPaymentMethodCompleted(Me, New addCustomerPaymentMethodCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The return value is read from an element named ProductRefNum rather than a name ending
        ''' in Return, and it carries no integer type, so any reference string is accepted.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function addProduct(ByVal Token As ueSecurityToken, ByVal Product As Product) As <System.Xml.Serialization.SoapElementAttribute("ProductRefNum")> String
            Dim results() As Object = Me.Invoke("addProduct", New Object() {Token, Product})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub addProductAsync(ByVal Token As ueSecurityToken, ByVal Product As Product)
            Me.addProductAsync(Token, Product, Nothing)
        End Sub
        
        Public Overloads Sub addProductAsync(ByVal Token As ueSecurityToken, ByVal Product As Product, ByVal userState As Object)
            If (Me.addProductOperationCompleted Is Nothing) Then
                Me.addProductOperationCompleted = AddressOf Me.OnaddProductOperationCompleted
            End If
            Me.InvokeAsync("addProduct", New Object() {Token, Product}, Me.addProductOperationCompleted, userState)
        End Sub
        
        Private Sub OnaddProductOperationCompleted(ByVal arg As Object)
            If (Not (Me.addProductCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent addProductCompleted(Me, New addProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' As with addProduct, the reply element is named after the returned reference
        ''' (ProductCategoryRefNum), and the value is kept as a plain string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function addProductCategory(ByVal Token As ueSecurityToken, ByVal ProductCategory As ProductCategory) As <System.Xml.Serialization.SoapElementAttribute("ProductCategoryRefNum")> String
            Dim results() As Object = Me.Invoke("addProductCategory", New Object() {Token, ProductCategory})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub addProductCategoryAsync(ByVal Token As ueSecurityToken, ByVal ProductCategory As ProductCategory)
            Me.addProductCategoryAsync(Token, ProductCategory, Nothing)
        End Sub
        
        Public Overloads Sub addProductCategoryAsync(ByVal Token As ueSecurityToken, ByVal ProductCategory As ProductCategory, ByVal userState As Object)
            If (Me.addProductCategoryOperationCompleted Is Nothing) Then
                Me.addProductCategoryOperationCompleted = AddressOf Me.OnaddProductCategoryOperationCompleted
            End If
            Me.InvokeAsync("addProductCategory", New Object() {Token, ProductCategory}, Me.addProductCategoryOperationCompleted, userState)
        End Sub
        
        Private Sub OnaddProductCategoryOperationCompleted(ByVal arg As Object)
            If (Not (Me.addProductCategoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent addProductCategoryCompleted(Me, New addProductCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The reply is read from an element named InventoryLocation, and the value is returned as
        ''' an untyped string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function addProductInventoryLocation(ByVal Token As ueSecurityToken, ByVal ProductInventoryLocation As ProductInventoryLocation) As <System.Xml.Serialization.SoapElementAttribute("InventoryLocation")> String
            Dim results() As Object = Me.Invoke("addProductInventoryLocation", New Object() {Token, ProductInventoryLocation})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub addProductInventoryLocationAsync(ByVal Token As ueSecurityToken, ByVal ProductInventoryLocation As ProductInventoryLocation)
            Me.addProductInventoryLocationAsync(Token, ProductInventoryLocation, Nothing)
        End Sub
        
        Public Overloads Sub addProductInventoryLocationAsync(ByVal Token As ueSecurityToken, ByVal ProductInventoryLocation As ProductInventoryLocation, ByVal userState As Object)
            If (Me.addProductInventoryLocationOperationCompleted Is Nothing) Then
                Me.addProductInventoryLocationOperationCompleted = AddressOf Me.OnaddProductInventoryLocationOperationCompleted
            End If
            Me.InvokeAsync("addProductInventoryLocation", New Object() {Token, ProductInventoryLocation}, Me.addProductInventoryLocationOperationCompleted, userState)
        End Sub
        
        Private Sub OnaddProductInventoryLocationOperationCompleted(ByVal arg As Object)
            If (Not (Me.addProductInventoryLocationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent addProductInventoryLocationCompleted(Me, New addProductInventoryLocationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The return element is named addReceiptResponseReturn, unlike the addXReturn pattern of
        ''' addCustomer. If this name and the server's reply element differ, deserialization fails.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function addReceipt(ByVal Token As ueSecurityToken, ByVal Receipt As Receipt) As <System.Xml.Serialization.SoapElementAttribute("addReceiptResponseReturn", DataType:="integer")> String
            Dim results() As Object = Me.Invoke("addReceipt", New Object() {Token, Receipt})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub addReceiptAsync(ByVal Token As ueSecurityToken, ByVal Receipt As Receipt)
            Me.addReceiptAsync(Token, Receipt, Nothing)
        End Sub
        
        Public Overloads Sub addReceiptAsync(ByVal Token As ueSecurityToken, ByVal Receipt As Receipt, ByVal userState As Object)
            If (Me.addReceiptOperationCompleted Is Nothing) Then
                Me.addReceiptOperationCompleted = AddressOf Me.OnaddReceiptOperationCompleted
            End If
            Me.InvokeAsync("addReceipt", New Object() {Token, Receipt}, Me.addReceiptOperationCompleted, userState)
        End Sub
        
        Private Sub OnaddReceiptOperationCompleted(ByVal arg As Object)
            If (Not (Me.addReceiptCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent addReceiptCompleted(Me, New addReceiptCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation in this group that both takes and returns an array. The input
        ''' adjustments and the returned ProductInventory entries are separate arrays.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function adjustInventory(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal Inventory() As ProductInventory) As <System.Xml.Serialization.SoapElementAttribute("adjustInventoryReturn")> ProductInventory()
            ' Inventory is placed in the argument array as a single element, so the array always
            ' has three entries whatever the inventory length. For example, five adjustments still
            ' give {Token, ProductRefNum, Inventory}.
            Dim results() As Object = Me.Invoke("adjustInventory", New Object() {Token, ProductRefNum, Inventory})
            ' The cast yields Nothing when the reply carries no array, so callers must check for
            ' Nothing before reading Length.
            Return CType(results(0),ProductInventory())
        End Function
        
        Public Overloads Sub adjustInventoryAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal Inventory() As ProductInventory)
            ' Delegates to the four-argument overload with a Nothing userState, exactly as the
            ' other short overloads do.
            Me.adjustInventoryAsync(Token, ProductRefNum, Inventory, Nothing)
        End Sub
        
        Public Overloads Sub adjustInventoryAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal Inventory() As ProductInventory, ByVal userState As Object)
            If (Me.adjustInventoryOperationCompleted Is Nothing) Then
                Me.adjustInventoryOperationCompleted = AddressOf Me.OnadjustInventoryOperationCompleted
            End If
            ' Uses the same argument layout as the blocking adjustInventory, so a change to one
            ' array must be mirrored in the other.
            Me.InvokeAsync("adjustInventory", New Object() {Token, ProductRefNum, Inventory}, Me.adjustInventoryOperationCompleted, userState)
        End Sub
        
        Private Sub OnadjustInventoryOperationCompleted(ByVal arg As Object)
            ' The same guard as the other callbacks: the completion is raised only when
            ' adjustInventoryCompleted has a handler attached.
            If (Not (Me.adjustInventoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The wrapped Results carry the returned ProductInventory array in their first
                ' element, matching what the blocking call casts from results(0).
                RaiseEvent adjustInventoryCompleted(Me, New adjustInventoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
