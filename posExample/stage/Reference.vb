' Client proxy for a SOAP service in the urn:usaepay namespace, built on SoapHttpClientProtocol,
' which sends each call to the URL configured on the base class. Each remote operation appears
' three ways: a blocking method that sends its arguments through Invoke and casts the first
' result; a short Async overload that forwards a Nothing userState; and a full Async overload that
' sends through InvokeAsync with a lazily created callback. When the call finishes, that callback
' raises the operation's public Completed event. Callers must subscribe to that event before
' starting the async call, because a completion with no subscriber is dropped. ueSecurityToken,
' which carries a nested ueHash, is always the first argument.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace stage
    
    Partial Public Class usaepayService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for updateCustomerPaymentMethod. It stays Nothing until the first
        ''' async call, then is reused by every later one. The other OperationCompleted fields below
        ''' follow the same pattern for their own operations.
        ''' </summary>
        Private updateCustomerPaymentMethodOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updateProductOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updateProductCategoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updateReceiptOperationCompleted As System.Threading.SendOrPostCallback
        
        Private uploadProductFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private voidTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private overrideTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Raised once per finished updateCustomerPaymentMethodAsync call, whether it succeeded,
        ''' faulted or was cancelled. The other Completed events below work the same way for their
        ''' own operations.
        ''' </summary>
        Public Event updateCustomerPaymentMethodCompleted As updateCustomerPaymentMethodCompletedEventHandler
        
        Public Event updateProductCompleted As updateProductCompletedEventHandler
        
        Public Event updateProductCategoryCompleted As updateProductCategoryCompletedEventHandler
        
        Public Event updateReceiptCompleted As updateReceiptCompletedEventHandler
        
        Public Event uploadProductFileCompleted As uploadProductFileCompletedEventHandler
        
        Public Event voidTransactionCompleted As voidTransactionCompletedEventHandler
        
        Public Event overrideTransactionCompleted As overrideTransactionCompletedEventHandler
        
        ''' <summary>
        ''' RPC-style SOAP: every operation in this class sends the same SOAPAction,
        ''' "urn:ueSoapServerAction", so the server tells calls apart only by the request element
        ''' name and the urn:usaepay namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function updateCustomerPaymentMethod(ByVal Token As ueSecurityToken, ByVal PaymentMethod As PaymentMethod, ByVal Verify As Boolean) As <System.Xml.Serialization.SoapElementAttribute("updateCustomerPaymentMethodReturn")> Boolean
            ' Invoke serializes the array positionally, so its order must match the parameter
            ' order. A SOAP fault comes back as a thrown SoapException, not as a False result.
            ' results(0) holds the single return element, updateCustomerPaymentMethodReturn.
            Dim results() As Object = Me.Invoke("updateCustomerPaymentMethod", New Object() {Token, PaymentMethod, Verify})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' A Nothing userState marks the call with no unique key. A second call started this way
        ''' before the first finishes throws InvalidOperationException, and such a call cannot be
        ''' told apart from another in the completion event or cancelled on its own.
        ''' </summary>
        Public Overloads Sub updateCustomerPaymentMethodAsync(ByVal Token As ueSecurityToken, ByVal PaymentMethod As PaymentMethod, ByVal Verify As Boolean)
            Me.updateCustomerPaymentMethodAsync(Token, PaymentMethod, Verify, Nothing)
        End Sub
        
        ''' <summary>
        ''' Pass a distinct userState to run several calls at once. The same object comes back in
        ''' the event args and is the key CancelAsync needs.
        ''' </summary>
        Public Overloads Sub updateCustomerPaymentMethodAsync(ByVal Token As ueSecurityToken, ByVal PaymentMethod As PaymentMethod, ByVal Verify As Boolean, ByVal userState As Object)
            ' The delegate is built once and cached, so repeated async calls do not allocate a new
            ' callback each time.
            If (Me.updateCustomerPaymentMethodOperationCompleted Is Nothing) Then
                Me.updateCustomerPaymentMethodOperationCompleted = AddressOf Me.OnupdateCustomerPaymentMethodOperationCompleted
            End If
            ' Returns at once. InvokeAsync finds the serialization mapping by the method name
            ' "updateCustomerPaymentMethod", so the attributes on the blocking method also govern
            ' this call.
            Me.InvokeAsync("updateCustomerPaymentMethod", New Object() {Token, PaymentMethod, Verify}, Me.updateCustomerPaymentMethodOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs through the SynchronizationContext captured when InvokeAsync was called, for
        ''' example the UI thread in a forms app. arg is always the InvokeCompletedEventArgs built
        ''' by the base class.
        ''' </summary>
        Private Sub OnupdateCustomerPaymentMethodOperationCompleted(ByVal arg As Object)
            ' updateCustomerPaymentMethodCompletedEvent is the hidden delegate field Visual Basic
            ' creates for the event. When it is Nothing, nobody is listening, and the result or
            ' error is discarded without notice.
            If (Not (Me.updateCustomerPaymentMethodCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array, the Error, the Cancelled flag and the caller's UserState
                ' are passed on unchanged for the handler to inspect.
                RaiseEvent updateCustomerPaymentMethodCompleted(Me, New updateCustomerPaymentMethodCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same request path as updateCustomerPaymentMethod: ProductRefNum picks the product on the
        ''' server and Product carries the new values, both serialized in parameter order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function updateProduct(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal Product As Product) As <System.Xml.Serialization.SoapElementAttribute("updateProductReturn")> Boolean
            Dim results() As Object = Me.Invoke("updateProduct", New Object() {Token, ProductRefNum, Product})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub updateProductAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal Product As Product)
            Me.updateProductAsync(Token, ProductRefNum, Product, Nothing)
        End Sub
        
        Public Overloads Sub updateProductAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal Product As Product, ByVal userState As Object)
            If (Me.updateProductOperationCompleted Is Nothing) Then
                Me.updateProductOperationCompleted = AddressOf Me.OnupdateProductOperationCompleted
            End If
            Me.InvokeAsync("updateProduct", New Object() {Token, ProductRefNum, Product}, Me.updateProductOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdateProductOperationCompleted(ByVal arg As Object)
            If (Not (Me.updateProductCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent updateProductCompleted(Me, New updateProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The product category version of updateProduct: ProductCategoryRefNum picks the record
        ''' and ProductCategory carries its new values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function updateProductCategory(ByVal Token As ueSecurityToken, ByVal ProductCategoryRefNum As String, ByVal ProductCategory As ProductCategory) As <System.Xml.Serialization.SoapElementAttribute("updateProductCategoryReturn")> Boolean
            Dim results() As Object = Me.Invoke("updateProductCategory", New Object() {Token, ProductCategoryRefNum, ProductCategory})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub updateProductCategoryAsync(ByVal Token As ueSecurityToken, ByVal ProductCategoryRefNum As String, ByVal ProductCategory As ProductCategory)
            Me.updateProductCategoryAsync(Token, ProductCategoryRefNum, ProductCategory, Nothing)
        End Sub
        
        Public Overloads Sub updateProductCategoryAsync(ByVal Token As ueSecurityToken, ByVal ProductCategoryRefNum As String, ByVal ProductCategory As ProductCategory, ByVal userState As Object)
            If (Me.updateProductCategoryOperationCompleted Is Nothing) Then
                Me.updateProductCategoryOperationCompleted = AddressOf Me.OnupdateProductCategoryOperationCompleted
            End If
            Me.InvokeAsync("updateProductCategory", New Object() {Token, ProductCategoryRefNum, ProductCategory}, Me.updateProductCategoryOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdateProductCategoryOperationCompleted(ByVal arg As Object)
            If (Not (Me.updateProductCategoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent updateProductCategoryCompleted(Me, New updateProductCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ReceiptRefNum is a .NET String but goes on the wire as xsd:integer, so it should hold
        ''' whole-number text such as "42". The return value is also integer text, under the element
        ''' name updateReceiptResponseReturn, which differs from the other operations' naming
        ''' pattern.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function updateReceipt(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal ReceiptRefNum As String, ByVal Receipt As Receipt) As <System.Xml.Serialization.SoapElementAttribute("updateReceiptResponseReturn", DataType:="integer")> String
            Dim results() As Object = Me.Invoke("updateReceipt", New Object() {Token, ReceiptRefNum, Receipt})
            ' The result is cast to String, not Boolean, so callers get the integer text as sent,
            ' for example "42", and must parse it themselves.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub updateReceiptAsync(ByVal Token As ueSecurityToken, ByVal ReceiptRefNum As String, ByVal Receipt As Receipt)
            Me.updateReceiptAsync(Token, ReceiptRefNum, Receipt, Nothing)
        End Sub
        
        ''' <summary>
        ''' No DataType attribute appears here. The integer mapping still applies, because
        ''' InvokeAsync reuses the updateReceipt method's attributes, looked up by name.
        ''' </summary>
        Public Overloads Sub updateReceiptAsync(ByVal Token As ueSecurityToken, ByVal ReceiptRefNum As String, ByVal Receipt As Receipt, ByVal userState As Object)
            If (Me.updateReceiptOperationCompleted Is Nothing) Then
                Me.updateReceiptOperationCompleted = AddressOf Me.OnupdateReceiptOperationCompleted
            End If
            Me.InvokeAsync("updateReceipt", New Object() {Token, ReceiptRefNum, Receipt}, Me.updateReceiptOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdateReceiptOperationCompleted(ByVal arg As Object)
            If (Not (Me.updateReceiptCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent updateReceiptCompleted(Me, New updateReceiptCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Six arguments, all but the token plain strings, sent positionally in the order shown.
        ''' Swapping Columns and Data, for example, would not be caught on the client side, since
        ''' both are strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function uploadProductFile(ByVal Token As ueSecurityToken, ByVal ExistingProducts As String, ByVal DefaultCategory As String, ByVal DefaultWarehouse As String, ByVal Columns As String, ByVal Data As String) As <System.Xml.Serialization.SoapElementAttribute("uploadProductFileReturn")> Boolean
            Dim results() As Object = Me.Invoke("uploadProductFile", New Object() {Token, ExistingProducts, DefaultCategory, DefaultWarehouse, Columns, Data})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub uploadProductFileAsync(ByVal Token As ueSecurityToken, ByVal ExistingProducts As String, ByVal DefaultCategory As String, ByVal DefaultWarehouse As String, ByVal Columns As String, ByVal Data As String)
            Me.uploadProductFileAsync(Token, ExistingProducts, DefaultCategory, DefaultWarehouse, Columns, Data, Nothing)
        End Sub
        
        Public Overloads Sub uploadProductFileAsync(ByVal Token As ueSecurityToken, ByVal ExistingProducts As String, ByVal DefaultCategory As String, ByVal DefaultWarehouse As String, ByVal Columns As String, ByVal Data As String, ByVal userState As Object)
            If (Me.uploadProductFileOperationCompleted Is Nothing) Then
                Me.uploadProductFileOperationCompleted = AddressOf Me.OnuploadProductFileOperationCompleted
            End If
            ' The argument array must list the same six values in the same order as the blocking
            ' call.
            Me.InvokeAsync("uploadProductFile", New Object() {Token, ExistingProducts, DefaultCategory, DefaultWarehouse, Columns, Data}, Me.uploadProductFileOperationCompleted, userState)
        End Sub
        
        Private Sub OnuploadProductFileOperationCompleted(ByVal arg As Object)
            If (Not (Me.uploadProductFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent uploadProductFileCompleted(Me, New uploadProductFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' RefNum goes on the wire as xsd:integer, as ReceiptRefNum does above, so it should hold a
        ''' whole-number string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function voidTransaction(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String) As <System.Xml.Serialization.SoapElementAttribute("voidTransactionReturn")> Boolean
            Dim results() As Object = Me.Invoke("voidTransaction", New Object() {Token, RefNum})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub voidTransactionAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String)
            Me.voidTransactionAsync(Token, RefNum, Nothing)
        End Sub
        
        Public Overloads Sub voidTransactionAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal userState As Object)
            If (Me.voidTransactionOperationCompleted Is Nothing) Then
                Me.voidTransactionOperationCompleted = AddressOf Me.OnvoidTransactionOperationCompleted
            End If
            Me.InvokeAsync("voidTransaction", New Object() {Token, RefNum}, Me.voidTransactionOperationCompleted, userState)
        End Sub
        
        Private Sub OnvoidTransactionOperationCompleted(ByVal arg As Object)
            If (Not (Me.voidTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent voidTransactionCompleted(Me, New voidTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like voidTransaction, but it adds a free-text Reason after the integer-typed RefNum.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function overrideTransaction(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal Reason As String) As <System.Xml.Serialization.SoapElementAttribute("overrideTransactionReturn")> Boolean
            Dim results() As Object = Me.Invoke("overrideTransaction", New Object() {Token, RefNum, Reason})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub overrideTransactionAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal Reason As String)
            Me.overrideTransactionAsync(Token, RefNum, Reason, Nothing)
        End Sub
        
        Public Overloads Sub overrideTransactionAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal Reason As String, ByVal userState As Object)
            If (Me.overrideTransactionOperationCompleted Is Nothing) Then
                Me.overrideTransactionOperationCompleted = AddressOf Me.OnoverrideTransactionOperationCompleted
            End If
            Me.InvokeAsync("overrideTransaction", New Object() {Token, RefNum, Reason}, Me.overrideTransactionOperationCompleted, userState)
        End Sub
        
        Private Sub OnoverrideTransactionOperationCompleted(ByVal arg As Object)
            If (Not (Me.overrideTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent overrideTransactionCompleted(Me, New overrideTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base method but only forwards to it. Pass the exact userState object given
        ''' to the Async call. Calls started with a Nothing userState cannot be singled out this
        ''' way.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing or the String.Empty instance returns False before parsing. Any other text
            ' goes to the Uri constructor, which throws UriFormatException for a relative or
            ' malformed URL.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Credential object sent as the first argument of every operation above, serialized as a
    ''' SOAP-encoded type in urn:usaepay. Its three properties are plain pass-through fields with no
    ''' checks, so whatever the caller sets, including Nothing, is what gets serialized.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
    Public Class ueSecurityToken
        
        Private clientIPField As String
        
        ''' <summary>
        ''' Holds a reference to a separate ueHash object, so the hash goes out as its own nested
        ''' SOAP type rather than as flat strings on the token.
        ''' </summary>
        Private pinHashField As ueHash
        
        Private sourceKeyField As String
        
        Public Property ClientIP() As String
            Get
                Return Me.clientIPField
            End Get
            Set
                Me.clientIPField = value
            End Set
        End Property
        
        Public Property PinHash() As ueHash
            Get
                Return Me.pinHashField
            End Get
            Set
                Me.pinHashField = value
            End Set
        End Property
        
        Public Property SourceKey() As String
            Get
                Return Me.sourceKeyField
            End Get
            Set
                Me.sourceKeyField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Nested value carried in ueSecurityToken.PinHash and serialized as its own urn:usaepay SOAP
    ''' type. Its three string fields are stored and sent exactly as set, with no computation or
    ''' checks in this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
    Public Class ueHash
        
        Private hashValueField As String
        
        Private seedField As String
        
        Private typeField As String
        
        Public Property HashValue() As String
            Get
                Return Me.hashValueField
            End Get
            Set
                Me.hashValueField = value
            End Set
        End Property
        
        Public Property Seed() As String
            Get
                Return Me.seedField
            End Get
            Set
                Me.seedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The brackets let a Visual Basic keyword be used as the property name. It still
        ''' serializes under the element name Type.
        ''' </summary>
        Public Property [Type]() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
    End Class
    
End Namespace
