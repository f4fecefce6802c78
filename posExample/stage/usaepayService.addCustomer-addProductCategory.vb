' Client-side SOAP proxy code for the urn:usaepay service: it declares completion events for many
' operations and supplies the calls for adding customers, customer payment methods, products and
' product categories. Each operation has a blocking method that sends the request through the base
' protocol's Invoke and reads the first result. Each operation also has Async overloads that start
' InvokeAsync with a completion delegate created once and then reused. When the request finishes,
' that delegate's handler wraps the outcome in an operation-specific event-args object and raises
' the matching Completed event.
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
        Public Event refundTransactionCompleted As refundTransactionCompletedEventHandler
        
        '''<remarks/>
        Public Event renderReceiptCompleted As renderReceiptCompletedEventHandler
        
        '''<remarks/>
        Public Event renderReceiptByNameCompleted As renderReceiptByNameCompletedEventHandler
        
        '''<remarks/>
        Public Event runBatchUploadCompleted As runBatchUploadCompletedEventHandler
        
        '''<remarks/>
        Public Event runCreditCompleted As runCreditCompletedEventHandler
        
        '''<remarks/>
        Public Event runCheckCreditCompleted As runCheckCreditCompletedEventHandler
        
        '''<remarks/>
        Public Event runCustomerTransactionCompleted As runCustomerTransactionCompletedEventHandler
        
        '''<remarks/>
        Public Event runQuickSaleCompleted As runQuickSaleCompletedEventHandler
        
        '''<remarks/>
        Public Event runQuickCreditCompleted As runQuickCreditCompletedEventHandler
        
        '''<remarks/>
        Public Event runAuthOnlyCompleted As runAuthOnlyCompletedEventHandler
        
        '''<remarks/>
        Public Event runSaleCompleted As runSaleCompletedEventHandler
        
        '''<remarks/>
        Public Event runCheckSaleCompleted As runCheckSaleCompletedEventHandler
        
        '''<remarks/>
        Public Event runTransactionCompleted As runTransactionCompletedEventHandler
        
        '''<remarks/>
        Public Event runTransactionAPICompleted As runTransactionAPICompletedEventHandler
        
        '''<remarks/>
        Public Event saveCardCompleted As saveCardCompletedEventHandler
        
        '''<remarks/>
        Public Event saveCardsCompleted As saveCardsCompletedEventHandler
        
        '''<remarks/>
        Public Event searchBatchesCompleted As searchBatchesCompletedEventHandler
        
        '''<remarks/>
        Public Event searchBatchesCountCompleted As searchBatchesCountCompletedEventHandler
        
        '''<remarks/>
        Public Event searchCustomerIDCompleted As searchCustomerIDCompletedEventHandler
        
        '''<remarks/>
        Public Event searchCustomersCompleted As searchCustomersCompletedEventHandler
        
        '''<remarks/>
        Public Event searchCustomersCountCompleted As searchCustomersCountCompletedEventHandler
        
        '''<remarks/>
        Public Event searchProductsCompleted As searchProductsCompletedEventHandler
        
        '''<remarks/>
        Public Event searchProductsCountCompleted As searchProductsCountCompletedEventHandler
        
        '''<remarks/>
        Public Event searchProductsCustomCompleted As searchProductsCustomCompletedEventHandler
        
        '''<remarks/>
        Public Event searchTransactionsCompleted As searchTransactionsCompletedEventHandler
        
        '''<remarks/>
        Public Event searchTransactionsCountCompleted As searchTransactionsCountCompletedEventHandler
        
        '''<remarks/>
        Public Event searchTransactionsCustomCompleted As searchTransactionsCustomCompletedEventHandler
        
        '''<remarks/>
        Public Event searchCustomersCustomCompleted As searchCustomersCustomCompletedEventHandler
        
        '''<remarks/>
        Public Event setDefaultPaymentMethodCompleted As setDefaultPaymentMethodCompletedEventHandler
        
        '''<remarks/>
        Public Event startCheckOutCompleted As startCheckOutCompletedEventHandler
        
        '''<remarks/>
        Public Event updateCheckOutCompleted As updateCheckOutCompletedEventHandler
        
        '''<remarks/>
        Public Event updateCustomerCompleted As updateCustomerCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function addCustomer(ByVal Token As ueSecurityToken, ByVal CustomerData As CustomerObject) As <System.Xml.Serialization.SoapElementAttribute("addCustomerReturn", DataType:="integer")> String
            ' Invoke finds this method's SOAP attributes by the name passed in, so the name must
            ' match the method. The argument array is serialized by position, so its order must
            ' follow the signature. A SOAP fault comes back as a thrown exception rather than as a
            ' result.
            Dim results() As Object = Me.Invoke("addCustomer", New Object() {Token, CustomerData})
            ' The return element is typed as xsd:integer, which the serializer carries as text, so
            ' a value too large for Int32, such as "3000000000", still arrives intact; callers
            ' must parse it themselves.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub addCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustomerData As CustomerObject)
            ' Passing Nothing as userState gives the caller no token to tell overlapping calls
            ' apart in the Completed event.
            Me.addCustomerAsync(Token, CustomerData, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub addCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustomerData As CustomerObject, ByVal userState As Object)
            ' The delegate is created only on the first async call and reused afterwards, so
            ' repeated calls do not allocate a new callback each time.
            If (Me.addCustomerOperationCompleted Is Nothing) Then
                Me.addCustomerOperationCompleted = AddressOf Me.OnaddCustomerOperationCompleted
            End If
            ' This returns at once; the outcome is delivered later through
            ' OnaddCustomerOperationCompleted, normally on the synchronization context that was
            ' current when this call was made.
            Me.InvokeAsync("addCustomer", New Object() {Token, CustomerData}, Me.addCustomerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback given to InvokeAsync; arg is the base protocol's InvokeCompletedEventArgs
        ''' carrying results, error, cancel flag and user state.
        ''' </summary>
        Private Sub OnaddCustomerOperationCompleted(ByVal arg As Object)
            ' addCustomerCompletedEvent is the hidden backing field behind the
            ' addCustomerCompleted event and is Nothing while no handler is attached; the check
            ' skips building event args that no one would read.
            If (Not (Me.addCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed through unchanged, so a failed or cancelled call
                ' still raises the event, and handlers must inspect them before using Results.
                RaiseEvent addCustomerCompleted(Me, New addCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function addCustomerPaymentMethod(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String, ByVal PaymentMethod As PaymentMethod, ByVal MakeDefault As Boolean, ByVal Verify As Boolean) As <System.Xml.Serialization.SoapElementAttribute("addCustomerPaymentMethodReturn", DataType:="integer")> String
            ' The five arguments must stay in signature order, since Invoke maps them by position.
            ' CustNum is declared as an xsd:integer string, so a customer number is passed as its
            ' decimal text, for example "1234".
            Dim results() As Object = Me.Invoke("addCustomerPaymentMethod", New Object() {Token, CustNum, PaymentMethod, MakeDefault, Verify})
            ' The returned payment method identifier is also xsd:integer text, read from the
            ' addCustomerPaymentMethodReturn element.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub addCustomerPaymentMethodAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal PaymentMethod As PaymentMethod, ByVal MakeDefault As Boolean, ByVal Verify As Boolean)
            ' Forwards with no user state, so concurrent calls cannot be told apart when they
            ' complete.
            Me.addCustomerPaymentMethodAsync(Token, CustNum, PaymentMethod, MakeDefault, Verify, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub addCustomerPaymentMethodAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal PaymentMethod As PaymentMethod, ByVal MakeDefault As Boolean, ByVal Verify As Boolean, ByVal userState As Object)
            ' The completion delegate is built once, on first use, and shared by every later async
            ' call to this operation.
            If (Me.addCustomerPaymentMethodOperationCompleted Is Nothing) Then
                Me.addCustomerPaymentMethodOperationCompleted = AddressOf Me.OnaddCustomerPaymentMethodOperationCompleted
            End If
            ' The array must list the same five values in the same order as the blocking version
            ' does.
            Me.InvokeAsync("addCustomerPaymentMethod", New Object() {Token, CustNum, PaymentMethod, MakeDefault, Verify}, Me.addCustomerPaymentMethodOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the async request ends, whether it succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OnaddCustomerPaymentMethodOperationCompleted(ByVal arg As Object)
            ' This is skipped when no handler is subscribed, so the outcome is then dropped
            ' without notice.
            If (Not (Me.addCustomerPaymentMethodCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results carries the same array the blocking call reads index 0 from; the
                ' event-args type wraps it for handlers.
                RaiseEvent addCustomerPaymentMethodCompleted(Me, New addCustomerPaymentMethodCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function addProduct(ByVal Token As ueSecurityToken, ByVal Product As Product) As <System.Xml.Serialization.SoapElementAttribute("ProductRefNum")> String
            ' Unlike the customer calls, the ProductRefNum result carries no integer DataType, so
            ' it is treated as a plain string reference.
            Dim results() As Object = Me.Invoke("addProduct", New Object() {Token, Product})
            ' The first element of the results array is the SOAP return value; later elements
            ' would hold out parameters, which this operation has none of.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub addProductAsync(ByVal Token As ueSecurityToken, ByVal Product As Product)
            ' Delegates to the userState overload with Nothing as the state.
            Me.addProductAsync(Token, Product, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub addProductAsync(ByVal Token As ueSecurityToken, ByVal Product As Product, ByVal userState As Object)
            ' The completion delegate is created lazily, on the first async call, and reused
            ' afterwards.
            If (Me.addProductOperationCompleted Is Nothing) Then
                Me.addProductOperationCompleted = AddressOf Me.OnaddProductOperationCompleted
            End If
            ' Token and Product must stay in this order to match the method signature.
            Me.InvokeAsync("addProduct", New Object() {Token, Product}, Me.addProductOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base protocol's completion data into addProductCompletedEventArgs for
        ''' subscribers.
        ''' </summary>
        Private Sub OnaddProductOperationCompleted(ByVal arg As Object)
            If (Not (Me.addProductCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers run after the request ends, so they must check Error before using the
                ' product reference.
                RaiseEvent addProductCompleted(Me, New addProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function addProductCategory(ByVal Token As ueSecurityToken, ByVal ProductCategory As ProductCategory) As <System.Xml.Serialization.SoapElementAttribute("ProductCategoryRefNum")> String
            ' All operations share the same SOAP action, urn:ueSoapServerAction; the server tells
            ' them apart by the RPC wrapper element, which is named after the method.
            Dim results() As Object = Me.Invoke("addProductCategory", New Object() {Token, ProductCategory})
            ' The ProductCategoryRefNum result is returned as text, as with addProduct.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub addProductCategoryAsync(ByVal Token As ueSecurityToken, ByVal ProductCategory As ProductCategory)
            ' Forwards to the userState overload with Nothing as the state, following the same
            ' pattern as the other Async methods.
            Me.addProductCategoryAsync(Token, ProductCategory, Nothing)
        End Sub
        
    End Class
    
End Namespace
