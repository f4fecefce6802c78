' Client-side proxy for a remote SOAP service: each synchronous method packs its arguments in
' declaration order into an object array, passes them with the operation name to the inherited
' Invoke, and casts the first element of the reply to its return type. Each asynchronous overload
' without userState forwards Nothing to the fuller overload. That overload creates and caches a
' completion callback in its field on first use, then starts InvokeAsync. When the request ends,
' the base class calls that callback, which wraps the InvokeCompletedEventArgs in typed event args
' and raises the matching public event, but only if a handler is attached. The data classes below
' are plain property bags that XmlSerializer maps to SOAP-encoded types, and their Specified flags
' decide whether optional value-type members are written at all.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace dallanor
    
    Partial Public Class usaepayService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' One completion callback per operation. Each starts as Nothing and is created on the
        ''' first async call of that operation, and later calls reuse the same delegate. Sharing it
        ''' is sound because the data for each call travels in the InvokeCompletedEventArgs and the
        ''' userState, not in the delegate.
        ''' </summary>
        Private setDefaultPaymentMethodOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updateCustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updateCustomerPaymentMethodOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updateProductOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updateProductCategoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updateReceiptOperationCompleted As System.Threading.SendOrPostCallback
        
        Private uploadProductFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private voidTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Filled lazily by overrideTransactionAsync, like the other callback fields above.
        ''' </summary>
        Private overrideTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        Public Event setDefaultPaymentMethodCompleted As setDefaultPaymentMethodCompletedEventHandler
        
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
        Public Overloads Sub setDefaultPaymentMethodAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal MethodID As String)
            ' Passing Nothing as userState means the base class has no distinct object to find
            ' this call by, so CancelAsync cannot single it out.
            Me.setDefaultPaymentMethodAsync(Token, CustNum, MethodID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub setDefaultPaymentMethodAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal MethodID As String, ByVal userState As Object)
            ' The delegate is bound once here and kept, so repeated async calls of this operation
            ' do not build a new callback each time.
            If (Me.setDefaultPaymentMethodOperationCompleted Is Nothing) Then
                Me.setDefaultPaymentMethodOperationCompleted = AddressOf Me.OnsetDefaultPaymentMethodOperationCompleted
            End If
            ' InvokeAsync finds the SOAP mapping through the method name given as a string, so
            ' "setDefaultPaymentMethod" must match the synchronous method's name exactly. The
            ' array must list Token, CustNum and MethodID in that method's parameter order,
            ' because arguments are serialized by position.
            Me.InvokeAsync("setDefaultPaymentMethod", New Object() {Token, CustNum, MethodID}, Me.setDefaultPaymentMethodOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class once the request ends, whether it succeeded, failed or was
        ''' cancelled; arg carries the outcome.
        ''' </summary>
        Private Sub OnsetDefaultPaymentMethodOperationCompleted(ByVal arg As Object)
            ' setDefaultPaymentMethodCompletedEvent is the backing delegate Visual Basic creates
            ' for the event. When nobody has subscribed, this test skips building the event args,
            ' and the outcome, including any error, is dropped without notice.
            If (Not (Me.setDefaultPaymentMethodCompletedEvent) Is Nothing) Then
                ' CType throws InvalidCastException if arg is any other type; the base class
                ' always hands this callback an InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four parts are copied into the typed args. A failed call reaches handlers
                ' through Error rather than as an exception thrown here, so handlers must check
                ' Error and Cancelled before reading a result.
                RaiseEvent setDefaultPaymentMethodCompleted(Me, New setDefaultPaymentMethodCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function updateCustomer(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String, ByVal CustomerData As CustomerObject) As <System.Xml.Serialization.SoapElementAttribute("updateCustomerReturn")> Boolean
            ' Invoke sends the request and blocks until the reply arrives. A SOAP fault surfaces
            ' as an exception thrown from this line, not as a False result. CustNum is declared as
            ' a String but is written to the wire as xsd:integer, so callers pass the digits as
            ' text.
            Dim results() As Object = Me.Invoke("updateCustomer", New Object() {Token, CustNum, CustomerData})
            ' results(0) is the element named updateCustomerReturn. With Option Strict Off, this
            ' CType is a runtime conversion, so a reply of the wrong type raises
            ' InvalidCastException when the program runs.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub updateCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal CustomerData As CustomerObject)
            ' Convenience overload. Every call started through it shares the same Nothing state.
            Me.updateCustomerAsync(Token, CustNum, CustomerData, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub updateCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal CustomerData As CustomerObject, ByVal userState As Object)
            If (Me.updateCustomerOperationCompleted Is Nothing) Then
                Me.updateCustomerOperationCompleted = AddressOf Me.OnupdateCustomerOperationCompleted
            End If
            ' Returns at once. The Boolean result arrives later through updateCustomerCompleted,
            ' posted to the synchronization context captured when the call began, such as the UI
            ' thread of a forms application.
            Me.InvokeAsync("updateCustomer", New Object() {Token, CustNum, CustomerData}, Me.updateCustomerOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdateCustomerOperationCompleted(ByVal arg As Object)
            ' A caller of updateCustomerAsync must attach a handler before the call finishes;
            ' otherwise this test drops the result and any error.
            If (Not (Me.updateCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent updateCustomerCompleted(Me, New updateCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function updateCustomerPaymentMethod(ByVal Token As ueSecurityToken, ByVal PaymentMethod As PaymentMethod, ByVal Verify As Boolean) As <System.Xml.Serialization.SoapElementAttribute("updateCustomerPaymentMethodReturn")> Boolean
            ' Verify is sent as an ordinary Boolean argument after the PaymentMethod object, and
            ' the Boolean reply is read from updateCustomerPaymentMethodReturn.
            Dim results() As Object = Me.Invoke("updateCustomerPaymentMethod", New Object() {Token, PaymentMethod, Verify})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub updateCustomerPaymentMethodAsync(ByVal Token As ueSecurityToken, ByVal PaymentMethod As PaymentMethod, ByVal Verify As Boolean)
            Me.updateCustomerPaymentMethodAsync(Token, PaymentMethod, Verify, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub updateCustomerPaymentMethodAsync(ByVal Token As ueSecurityToken, ByVal PaymentMethod As PaymentMethod, ByVal Verify As Boolean, ByVal userState As Object)
            ' The completion event can only fire through this delegate, so it must be bound before
            ' InvokeAsync below receives it.
            If (Me.updateCustomerPaymentMethodOperationCompleted Is Nothing) Then
                Me.updateCustomerPaymentMethodOperationCompleted = AddressOf Me.OnupdateCustomerPaymentMethodOperationCompleted
            End If
            Me.InvokeAsync("updateCustomerPaymentMethod", New Object() {Token, PaymentMethod, Verify}, Me.updateCustomerPaymentMethodOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdateCustomerPaymentMethodOperationCompleted(ByVal arg As Object)
            ' Same subscriber check as the other completion handlers; without a handler, the
            ' outcome of updateCustomerPaymentMethodAsync is discarded.
            If (Not (Me.updateCustomerPaymentMethodCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent updateCustomerPaymentMethodCompleted(Me, New updateCustomerPaymentMethodCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function updateProduct(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal Product As Product) As <System.Xml.Serialization.SoapElementAttribute("updateProductReturn")> Boolean
            ' ProductRefNum selects the product and Product carries the values to send. For
            ' Product's value-type members, only those whose Specified flag is True are written,
            ' so a flag left False leaves that member out of the request.
            Dim results() As Object = Me.Invoke("updateProduct", New Object() {Token, ProductRefNum, Product})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub updateProductAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal Product As Product)
            ' Forwards with userState Nothing, exactly like the other convenience overloads.
            Me.updateProductAsync(Token, ProductRefNum, Product, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub updateProductAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal Product As Product, ByVal userState As Object)
            If (Me.updateProductOperationCompleted Is Nothing) Then
                Me.updateProductOperationCompleted = AddressOf Me.OnupdateProductOperationCompleted
            End If
            ' The same Product instance is sent by reference through the array, so it should not
            ' be altered while the request is pending.
            Me.InvokeAsync("updateProduct", New Object() {Token, ProductRefNum, Product}, Me.updateProductOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdateProductOperationCompleted(ByVal arg As Object)
            If (Not (Me.updateProductCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent updateProductCompleted(Me, New updateProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function updateProductCategory(ByVal Token As ueSecurityToken, ByVal ProductCategoryRefNum As String, ByVal ProductCategory As ProductCategory) As <System.Xml.Serialization.SoapElementAttribute("updateProductCategoryReturn")> Boolean
            ' ProductCategoryRefNum is an ordinary string with no integer typing, unlike the
            ' reference numbers taken by updateCustomer, updateReceipt, voidTransaction and
            ' overrideTransaction.
            Dim results() As Object = Me.Invoke("updateProductCategory", New Object() {Token, ProductCategoryRefNum, ProductCategory})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub updateProductCategoryAsync(ByVal Token As ueSecurityToken, ByVal ProductCategoryRefNum As String, ByVal ProductCategory As ProductCategory)
            Me.updateProductCategoryAsync(Token, ProductCategoryRefNum, ProductCategory, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub updateProductCategoryAsync(ByVal Token As ueSecurityToken, ByVal ProductCategoryRefNum As String, ByVal ProductCategory As ProductCategory, ByVal userState As Object)
            If (Me.updateProductCategoryOperationCompleted Is Nothing) Then
                Me.updateProductCategoryOperationCompleted = AddressOf Me.OnupdateProductCategoryOperationCompleted
            End If
            ' Operation name and argument order mirror updateProductCategory, which is the method
            ' the mapping is read from.
            Me.InvokeAsync("updateProductCategory", New Object() {Token, ProductCategoryRefNum, ProductCategory}, Me.updateProductCategoryOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdateProductCategoryOperationCompleted(ByVal arg As Object)
            If (Not (Me.updateProductCategoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wrap the Boolean reply in Results; Error and Cancelled must be
                ' checked before that reply is read.
                RaiseEvent updateProductCategoryCompleted(Me, New updateProductCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function updateReceipt(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal ReceiptRefNum As String, ByVal Receipt As Receipt) As <System.Xml.Serialization.SoapElementAttribute("updateReceiptResponseReturn", DataType:="integer")> String
            ' This is the only update call shown that returns a String. The reply element is
            ' updateReceiptResponseReturn, typed xsd:integer, so a caller that needs a number must
            ' parse it; for example, Long.Parse("42") gives 42.
            Dim results() As Object = Me.Invoke("updateReceipt", New Object() {Token, ReceiptRefNum, Receipt})
            ' If results(0) is Nothing, this cast returns Nothing. The Boolean casts in the other
            ' methods instead turn Nothing into False.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub updateReceiptAsync(ByVal Token As ueSecurityToken, ByVal ReceiptRefNum As String, ByVal Receipt As Receipt)
            ' With no userState, a pending updateReceiptAsync call cannot be told apart from
            ' others when cancelling.
            Me.updateReceiptAsync(Token, ReceiptRefNum, Receipt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub updateReceiptAsync(ByVal Token As ueSecurityToken, ByVal ReceiptRefNum As String, ByVal Receipt As Receipt, ByVal userState As Object)
            If (Me.updateReceiptOperationCompleted Is Nothing) Then
                Me.updateReceiptOperationCompleted = AddressOf Me.OnupdateReceiptOperationCompleted
            End If
            Me.InvokeAsync("updateReceipt", New Object() {Token, ReceiptRefNum, Receipt}, Me.updateReceiptOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdateReceiptOperationCompleted(ByVal arg As Object)
            If (Not (Me.updateReceiptCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The result inside these args is a String, matching the synchronous updateReceipt
                ' rather than the Boolean operations.
                RaiseEvent updateReceiptCompleted(Me, New updateReceiptCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function uploadProductFile(ByVal Token As ueSecurityToken, ByVal ExistingProducts As String, ByVal DefaultCategory As String, ByVal DefaultWarehouse As String, ByVal Columns As String, ByVal Data As String) As <System.Xml.Serialization.SoapElementAttribute("uploadProductFileReturn")> Boolean
            ' Six arguments go in this order: Token, ExistingProducts, DefaultCategory,
            ' DefaultWarehouse, Columns, Data. The five strings after Token are passed through
            ' untouched, and this class neither builds nor checks their contents.
            Dim results() As Object = Me.Invoke("uploadProductFile", New Object() {Token, ExistingProducts, DefaultCategory, DefaultWarehouse, Columns, Data})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub uploadProductFileAsync(ByVal Token As ueSecurityToken, ByVal ExistingProducts As String, ByVal DefaultCategory As String, ByVal DefaultWarehouse As String, ByVal Columns As String, ByVal Data As String)
            ' Forwards all six values unchanged and adds Nothing as the seventh, userState.
            Me.uploadProductFileAsync(Token, ExistingProducts, DefaultCategory, DefaultWarehouse, Columns, Data, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub uploadProductFileAsync(ByVal Token As ueSecurityToken, ByVal ExistingProducts As String, ByVal DefaultCategory As String, ByVal DefaultWarehouse As String, ByVal Columns As String, ByVal Data As String, ByVal userState As Object)
            If (Me.uploadProductFileOperationCompleted Is Nothing) Then
                Me.uploadProductFileOperationCompleted = AddressOf Me.OnuploadProductFileOperationCompleted
            End If
            ' The array must mirror the synchronous signature exactly; dropping or reordering one
            ' of the six values would send it under the wrong parameter.
            Me.InvokeAsync("uploadProductFile", New Object() {Token, ExistingProducts, DefaultCategory, DefaultWarehouse, Columns, Data}, Me.uploadProductFileOperationCompleted, userState)
        End Sub
        
        Private Sub OnuploadProductFileOperationCompleted(ByVal arg As Object)
            If (Not (Me.uploadProductFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when a handler is attached. Large uploads therefore still finish
                ' unobserved if none is.
                RaiseEvent uploadProductFileCompleted(Me, New uploadProductFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function voidTransaction(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String) As <System.Xml.Serialization.SoapElementAttribute("voidTransactionReturn")> Boolean
            ' Takes only two arguments, and RefNum is digits typed xsd:integer. A False reply and
            ' a thrown fault are separate outcomes, and callers must handle both.
            Dim results() As Object = Me.Invoke("voidTransaction", New Object() {Token, RefNum})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub voidTransactionAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String)
            ' Forwards with userState Nothing.
            Me.voidTransactionAsync(Token, RefNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub voidTransactionAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal userState As Object)
            If (Me.voidTransactionOperationCompleted Is Nothing) Then
                Me.voidTransactionOperationCompleted = AddressOf Me.OnvoidTransactionOperationCompleted
            End If
            ' Two-element array here, matching voidTransaction's two parameters; a mismatch in
            ' count would break serialization of the request.
            Me.InvokeAsync("voidTransaction", New Object() {Token, RefNum}, Me.voidTransactionOperationCompleted, userState)
        End Sub
        
        Private Sub OnvoidTransactionOperationCompleted(ByVal arg As Object)
            If (Not (Me.voidTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean reply and any error reach subscribers only through this event.
                RaiseEvent voidTransactionCompleted(Me, New voidTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function overrideTransaction(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal Reason As String) As <System.Xml.Serialization.SoapElementAttribute("overrideTransactionReturn")> Boolean
            ' Reason is an ordinary string sent after RefNum; nothing here checks it for Nothing
            ' or length.
            Dim results() As Object = Me.Invoke("overrideTransaction", New Object() {Token, RefNum, Reason})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub overrideTransactionAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal Reason As String)
            Me.overrideTransactionAsync(Token, RefNum, Reason, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub overrideTransactionAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal Reason As String, ByVal userState As Object)
            If (Me.overrideTransactionOperationCompleted Is Nothing) Then
                Me.overrideTransactionOperationCompleted = AddressOf Me.OnoverrideTransactionOperationCompleted
            End If
            ' The arguments must follow the order of overrideTransaction's parameters: Token,
            ' RefNum, then Reason.
            Me.InvokeAsync("overrideTransaction", New Object() {Token, RefNum, Reason}, Me.overrideTransactionOperationCompleted, userState)
        End Sub
        
        Private Sub OnoverrideTransactionOperationCompleted(ByVal arg As Object)
            If (Not (Me.overrideTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Last of the completion handlers; the same copy of Results, Error, Cancelled and
                ' UserState applies.
                RaiseEvent overrideTransactionCompleted(Me, New overrideTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Hands the request to the base class, which looks up the pending call started with this
        ''' same userState object. To cancel one call among several, each call must be started with
        ''' its own distinct state object.
        ''' </summary>
        Public Overloads Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns True only for an absolute URL whose host is localhost in any letter case and
        ''' whose port is 1024 or higher. For example, host LOCALHOST with port 8080 gives True,
        ''' while host localhost with no port given uses the http default of 80 and gives False.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing returns False here, before any parsing is attempted.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The Uri constructor throws UriFormatException for a relative or malformed string, so
            ' such input does not return False; the exception reaches the caller.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Both tests must pass, so a port below 1024 or any other host name, including a
            ' numeric loopback address, yields False.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
    Public Class ueSecurityToken
        
        ''' <summary>
        ''' Every service call shown takes one of these as its first argument. Its three values are
        ''' sent as they are given, and nothing in this class fills or checks them.
        ''' </summary>
        Private clientIPField As String
        
        ''' <summary>
        ''' Held by reference, so assigning the same ueHash to two tokens shares it, and a change to
        ''' its fields shows up in both.
        ''' </summary>
        Private pinHashField As ueHash
        
        ''' <summary>
        ''' Stored and returned as given; like ClientIP, it is not parsed or validated here.
        ''' </summary>
        Private sourceKeyField As String
        
        '''<remarks/>
        Public Property ClientIP() As String
            Get
                Return Me.clientIPField
            End Get
            Set
                Me.clientIPField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PinHash() As ueHash
            Get
                Return Me.pinHashField
            End Get
            Set
                Me.pinHashField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SourceKey() As String
            Get
                Return Me.sourceKeyField
            End Get
            Set
                Me.sourceKeyField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ueHash
        
        ''' <summary>
        ''' HashValue, Seed and Type are opaque strings. This class computes no hash, so whatever
        ''' the caller assigns is serialized unchanged.
        ''' </summary>
        Private hashValueField As String
        
        Private seedField As String
        
        ''' <summary>
        ''' Inside this class, the name Type refers to this String property, so System.Type must be
        ''' written out in full here.
        ''' </summary>
        Private typeField As String
        
        '''<remarks/>
        Public Property HashValue() As String
            Get
                Return Me.hashValueField
            End Get
            Set
                Me.hashValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Seed() As String
            Get
                Return Me.seedField
            End Get
            Set
                Me.seedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Type() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
    Public Class ProductSearchResult
        
        ''' <summary>
        ''' Nothing in this class ties Products to the counters below; ProductsReturned is a
        ''' separate value and is not kept in step with Products.Length.
        ''' </summary>
        Private productsField() As Product
        
        ''' <summary>
        ''' The four counters are strings typed xsd:integer, so they must be parsed before any
        ''' arithmetic. For example, StartIndex "40" plus Limit "20" gives 60 only after
        ''' Integer.Parse of each.
        ''' </summary>
        Private productsMatchedField As String
        
        Private productsReturnedField As String
        
        Private limitField As String
        
        Private startIndexField As String
        
        '''<remarks/>
        Public Property Products() As Product()
            Get
                ' Returns the same array instance that is stored, so changing an element through
                ' this property changes this result.
                Return Me.productsField
            End Get
            Set
                Me.productsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property ProductsMatched() As String
            Get
                Return Me.productsMatchedField
            End Get
            Set
                Me.productsMatchedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property ProductsReturned() As String
            Get
                Return Me.productsReturnedField
            End Get
            Set
                Me.productsReturnedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property Limit() As String
            Get
                ' Stored as text: "20" and "020" are different strings here, even though both
                ' parse to the same number.
                Return Me.limitField
            End Get
            Set
                Me.limitField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property StartIndex() As String
            Get
                Return Me.startIndexField
            End Get
            Set
                Me.startIndexField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Product
        
        ''' <summary>
        ''' A string reference number with no integer typing, unlike MinQuantity further down.
        ''' </summary>
        Private productRefNumField As String
        
        Private productIDField As String
        
        Private sKUField As String
        
        Private uPCField As String
        
        Private categoryField As String
        
        ''' <summary>
        ''' Enabled pairs with EnabledSpecified. XmlSerializer writes Enabled only when the flag is
        ''' True and sets the flag when it reads the element, so False with the flag True means
        ''' explicitly disabled, while a flag left False sends no value.
        ''' </summary>
        Private enabledField As Boolean
        
        Private enabledFieldSpecified As Boolean
        
        Private nameField As String
        
        Private descriptionField As String
        
        Private modelField As String
        
        ''' <summary>
        ''' Weight and ShipWeight follow the same Specified rule. For example, setting Weight to 2.5
        ''' with WeightSpecified left False sends no weight at all.
        ''' </summary>
        Private weightField As Double
        
        Private weightFieldSpecified As Boolean
        
        Private shipWeightField As Double
        
        Private shipWeightFieldSpecified As Boolean
        
        ''' <summary>
        ''' Price has no Specified flag, so it is always written; a Product that never sets it sends
        ''' 0.
        ''' </summary>
        Private priceField As Double
        
        Private wholesalePriceField As Double
        
        Private wholesalePriceFieldSpecified As Boolean
        
        Private listPriceField As Double
        
        Private listPriceFieldSpecified As Boolean
        
        ''' <summary>
        ''' DateAvailable is a free-form string, while Created and Modified below are Date values,
        ''' and no conversion between the two forms happens here.
        ''' </summary>
        Private dateAvailableField As String
        
        Private manufacturerField As String
        
        ''' <summary>
        ''' PhysicalGood needs PhysicalGoodSpecified set to True as well, or it is omitted.
        ''' </summary>
        Private physicalGoodField As Boolean
        
        Private physicalGoodFieldSpecified As Boolean
        
        Private taxClassField As String
        
        ''' <summary>
        ''' Digits carried as a String and typed xsd:integer on the wire.
        ''' </summary>
        Private minQuantityField As String
        
        Private imageURLField As String
        
        Private uRLField As String
        
        ''' <summary>
        ''' Created and Modified are written only when their Specified flags are True. An unset Date
        ''' holds Date.MinValue, and that value stays off the wire as long as the flag remains
        ''' False.
        ''' </summary>
        Private createdField As Date
        
        Private createdFieldSpecified As Boolean
        
        Private modifiedField As Date
        
        Private modifiedFieldSpecified As Boolean
        
        ''' <summary>
        ''' Arrays are held by reference, so the Inventory and PriceTiers getters return the stored
        ''' arrays themselves, not copies.
        ''' </summary>
        Private inventoryField() As ProductInventory
        
        Private priceTiersField() As PriceTier
        
        '''<remarks/>
        Public Property ProductRefNum() As String
            Get
                Return Me.productRefNumField
            End Get
            Set
                Me.productRefNumField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProductID() As String
            Get
                Return Me.productIDField
            End Get
            Set
                Me.productIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SKU() As String
            Get
                Return Me.sKUField
            End Get
            Set
                Me.sKUField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UPC() As String
            Get
                Return Me.uPCField
            End Get
            Set
                Me.uPCField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Category() As String
            Get
                Return Me.categoryField
            End Get
            Set
                Me.categoryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Enabled() As Boolean
            Get
                Return Me.enabledField
            End Get
            Set
                Me.enabledField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property EnabledSpecified() As Boolean
            Get
                ' SoapIgnore keeps this flag itself out of the XML; it only decides whether
                ' Enabled is written.
                Return Me.enabledFieldSpecified
            End Get
            Set
                Me.enabledFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Model() As String
            Get
                Return Me.modelField
            End Get
            Set
                Me.modelField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Weight() As Double
            Get
                Return Me.weightField
            End Get
            Set
                Me.weightField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property WeightSpecified() As Boolean
            Get
                ' Must be set to True alongside Weight, otherwise the weight value is left out
                ' when serializing.
                Return Me.weightFieldSpecified
            End Get
            Set
                Me.weightFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShipWeight() As Double
            Get
                Return Me.shipWeightField
            End Get
            Set
                Me.shipWeightField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property ShipWeightSpecified() As Boolean
            Get
                Return Me.shipWeightFieldSpecified
            End Get
            Set
                Me.shipWeightFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Price() As Double
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WholesalePrice() As Double
            Get
                Return Me.wholesalePriceField
            End Get
            Set
                Me.wholesalePriceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property WholesalePriceSpecified() As Boolean
            Get
                ' Same rule for WholesalePrice: without this flag set to True, the serializer
                ' skips the value even when it is nonzero.
                Return Me.wholesalePriceFieldSpecified
            End Get
            Set
                Me.wholesalePriceFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ListPrice() As Double
            Get
                Return Me.listPriceField
            End Get
            Set
                Me.listPriceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property ListPriceSpecified() As Boolean
            Get
                ' Read back as True after deserializing only when the reply contained a ListPrice
                ' element.
                Return Me.listPriceFieldSpecified
            End Get
            Set
                Me.listPriceFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DateAvailable() As String
            Get
                Return Me.dateAvailableField
            End Get
            Set
                Me.dateAvailableField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Manufacturer() As String
            Get
                Return Me.manufacturerField
            End Get
            Set
                Me.manufacturerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PhysicalGood() As Boolean
            Get
                Return Me.physicalGoodField
            End Get
            Set
                Me.physicalGoodField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property PhysicalGoodSpecified() As Boolean
            Get
                Return Me.physicalGoodFieldSpecified
            End Get
            Set
                Me.physicalGoodFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TaxClass() As String
            Get
                Return Me.taxClassField
            End Get
            Set
                Me.taxClassField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property MinQuantity() As String
            Get
                Return Me.minQuantityField
            End Get
            Set
                Me.minQuantityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ImageURL() As String
            Get
                Return Me.imageURLField
            End Get
            Set
                Me.imageURLField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property URL() As String
            Get
                Return Me.uRLField
            End Get
            Set
                Me.uRLField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Created() As Date
            Get
                Return Me.createdField
            End Get
            Set
                Me.createdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property CreatedSpecified() As Boolean
            Get
                ' Setting Created without this flag sends nothing for Created, so both must be
                ' assigned together.
                Return Me.createdFieldSpecified
            End Get
            Set
                Me.createdFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Modified() As Date
            Get
                Return Me.modifiedField
            End Get
            Set
                Me.modifiedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property ModifiedSpecified() As Boolean
            Get
                ' Same pairing for Modified; a flag left False omits the date regardless of its
                ' value.
                Return Me.modifiedFieldSpecified
            End Get
            Set
                Me.modifiedFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Inventory() As ProductInventory()
            Get
                ' The getter returns the stored array, so changes made through it affect what this
                ' Product serializes.
                Return Me.inventoryField
            End Get
            Set
                Me.inventoryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PriceTiers() As PriceTier()
            Get
                Return Me.priceTiersField
            End Get
            Set
                Me.priceTiersField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ProductInventory
        
        ''' <summary>
        ''' Quantities here are plain strings without integer typing, unlike MinQuantity on Product,
        ''' so the serializer sends whatever text is assigned.
        ''' </summary>
        Private inventoryLocationField As String
        
        Private qtyOnHandField As String
        
        Private qtyOnOrderField As String
        
        ''' <summary>
        ''' Shares its name with Product.DateAvailable but is a separate value, kept per inventory
        ''' entry.
        ''' </summary>
        Private dateAvailableField As String
        
        '''<remarks/>
        Public Property InventoryLocation() As String
            Get
                Return Me.inventoryLocationField
            End Get
            Set
                Me.inventoryLocationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property QtyOnHand() As String
            Get
                Return Me.qtyOnHandField
            End Get
            Set
                Me.qtyOnHandField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property QtyOnOrder() As String
            Get
                Return Me.qtyOnOrderField
            End Get
            Set
                Me.qtyOnOrderField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DateAvailable() As String
            Get
                Return Me.dateAvailableField
            End Get
            Set
                Me.dateAvailableField = value
            End Set
        End Property
    End Class
    
End Namespace
