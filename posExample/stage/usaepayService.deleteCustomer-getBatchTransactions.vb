' Exposes remote SOAP operations as methods on a SoapHttpClientProtocol client: deleting,
' disabling and enabling customers, deleting products, categories, receipts and payment methods,
' driving a device screen and registration, emailing receipts, and reading account, bank and batch
' data. Each blocking method packs its arguments, in declaration order, into an object array for
' Invoke and casts the first element of the reply. Each operation's pair of Async overloads
' funnels into one overload that caches a callback delegate in an instance field and hands it to
' InvokeAsync. That callback turns the finished call into an operation-specific event args object
' and raises the matching event, but only if a handler is attached at that moment. Those cached
' delegate fields and the event handler lists are the only state the methods share.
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
        ''' Every operation here uses RPC-style SOAP with the same SOAPAction value, so the server
        ''' tells calls apart by the element named after the method, not by the action header. The
        ''' response namespace is split over two source lines, but the two pieces join into the same
        ''' value as the request namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaep"& _ 
            "ay")>  _
        Public Function deleteCustomer(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String) As <System.Xml.Serialization.SoapElementAttribute("deleteCustomerReturn")> Boolean
            ' Invoke serializes the token and customer number as the body parts in exactly this
            ' order and blocks until the reply arrives. A SOAP fault or transport failure surfaces
            ' as an exception from here rather than as a False result. The DataType="integer"
            ' marker means the String is written under the XML Schema integer type, so it should
            ' hold only an integer's digits, such as "12345".
            Dim results() As Object = Me.Invoke("deleteCustomer", New Object() {Token, CustNum})
            ' The return value is the first element of the out-values array. Converting Nothing to
            ' Boolean with CType yields False, so an empty return element reads the same as a
            ' refused delete.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' This is a shorthand for the overload below with no user state, so the completed event's
        ''' UserState will be Nothing.
        ''' </summary>
        Public Overloads Sub deleteCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String)
            Me.deleteCustomerAsync(Token, CustNum, Nothing)
        End Sub
        
        ''' <summary>
        ''' All async calls for this operation share one cached callback delegate. Whatever is
        ''' passed as userState comes back unchanged in the completed event, which is how a handler
        ''' tells apart several outstanding deleteCustomer calls.
        ''' </summary>
        Public Overloads Sub deleteCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal userState As Object)
            ' The delegate is built on first use and reused afterwards, so repeated async calls do
            ' not allocate a new callback. The check-then-assign is not synchronized, and two
            ' threads racing here would at worst each store an equivalent delegate.
            If (Me.deleteCustomerOperationCompleted Is Nothing) Then
                Me.deleteCustomerOperationCompleted = AddressOf Me.OndeleteCustomerOperationCompleted
            End If
            ' InvokeAsync returns immediately. The base class later calls the cached delegate with
            ' an InvokeCompletedEventArgs, posting it through the synchronization context that was
            ' current when this call began.
            Me.InvokeAsync("deleteCustomer", New Object() {Token, CustNum}, Me.deleteCustomerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This is the completion callback for every deleteCustomer async call. Its argument is
        ''' typed Object only to fit the callback delegate; at run time it is the
        ''' InvokeCompletedEventArgs built by the base class.
        ''' </summary>
        Private Sub OndeleteCustomerOperationCompleted(ByVal arg As Object)
            ' deleteCustomerCompletedEvent is the backing field Visual Basic creates for the
            ' deleteCustomerCompleted event. If no handler is attached, the reply, any error and
            ' the cancellation flag are all silently dropped.
            If (Not (Me.deleteCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied across in the order the event
                ' args constructor expects. Errors are not thrown here; a handler must inspect
                ' Error itself.
                RaiseEvent deleteCustomerCompleted(Me, New deleteCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaep"& _ 
            "ay")>  _
        Public Function deleteCustomerPaymentMethod(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Custnum As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal PaymentMethodID As String) As <System.Xml.Serialization.SoapElementAttribute("deleteCustomerPaymentMethodReturn")> Boolean
            ' Three body parts go out in this order: token, customer number, then payment method
            ' ID. Both IDs are marked as schema integers, so each string must hold an integer's
            ' digits.
            Dim results() As Object = Me.Invoke("deleteCustomerPaymentMethod", New Object() {Token, Custnum, PaymentMethodID})
            ' As with deleteCustomer, a missing return element converts to False rather than
            ' raising an error.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' This passes Nothing as the user state, so concurrent calls made through this overload
        ''' cannot be told apart in the completed event.
        ''' </summary>
        Public Overloads Sub deleteCustomerPaymentMethodAsync(ByVal Token As ueSecurityToken, ByVal Custnum As String, ByVal PaymentMethodID As String)
            Me.deleteCustomerPaymentMethodAsync(Token, Custnum, PaymentMethodID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback delegate is cached lazily in deleteCustomerPaymentMethodOperationCompleted.
        ''' The argument array sent by InvokeAsync must match the order used by the blocking method
        ''' above.
        ''' </summary>
        Public Overloads Sub deleteCustomerPaymentMethodAsync(ByVal Token As ueSecurityToken, ByVal Custnum As String, ByVal PaymentMethodID As String, ByVal userState As Object)
            If (Me.deleteCustomerPaymentMethodOperationCompleted Is Nothing) Then
                Me.deleteCustomerPaymentMethodOperationCompleted = AddressOf Me.OndeleteCustomerPaymentMethodOperationCompleted
            End If
            Me.InvokeAsync("deleteCustomerPaymentMethod", New Object() {Token, Custnum, PaymentMethodID}, Me.deleteCustomerPaymentMethodOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The completed event is raised only when a handler is attached. The cast succeeds because
        ''' the base class always passes InvokeCompletedEventArgs to this callback.
        ''' </summary>
        Private Sub OndeleteCustomerPaymentMethodOperationCompleted(ByVal arg As Object)
            If (Not (Me.deleteCustomerPaymentMethodCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent deleteCustomerPaymentMethodCompleted(Me, New deleteCustomerPaymentMethodCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Only the security token is sent, so the server must derive which registration to remove
        ''' from the token alone.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaep"& _ 
            "ay")>  _
        Public Function deletePosDeviceRegistration(ByVal Token As ueSecurityToken) As <System.Xml.Serialization.SoapElementAttribute("deletePosDeviceRegistrationReturn")> String
            Dim results() As Object = Me.Invoke("deletePosDeviceRegistration", New Object() {Token})
            ' The reply is a String. CType leaves Nothing as Nothing, so callers must handle a
            ' missing return element themselves instead of receiving an empty string.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub deletePosDeviceRegistrationAsync(ByVal Token As ueSecurityToken)
            Me.deletePosDeviceRegistrationAsync(Token, Nothing)
        End Sub
        
        ''' <summary>
        ''' This follows the same lazy delegate caching as the other operations. The single-element
        ''' array carries just the token.
        ''' </summary>
        Public Overloads Sub deletePosDeviceRegistrationAsync(ByVal Token As ueSecurityToken, ByVal userState As Object)
            If (Me.deletePosDeviceRegistrationOperationCompleted Is Nothing) Then
                Me.deletePosDeviceRegistrationOperationCompleted = AddressOf Me.OndeletePosDeviceRegistrationOperationCompleted
            End If
            Me.InvokeAsync("deletePosDeviceRegistration", New Object() {Token}, Me.deletePosDeviceRegistrationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' deletePosDeviceRegistrationCompletedEvent is the event's backing field. A Nothing value
        ''' means no subscriber, and the result is discarded.
        ''' </summary>
        Private Sub OndeletePosDeviceRegistrationOperationCompleted(ByVal arg As Object)
            If (Not (Me.deletePosDeviceRegistrationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent deletePosDeviceRegistrationCompleted(Me, New deletePosDeviceRegistrationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ProductRefNum has no integer DataType marker, so it is written as a plain string and may
        ''' hold any text. The IDs in the neighbouring operations are sent as schema integers
        ''' instead.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaep"& _ 
            "ay")>  _
        Public Function deleteProduct(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String) As <System.Xml.Serialization.SoapElementAttribute("deleteProductReturn")> Boolean
            ' The token is always the first body part, followed by the product reference. On
            ' Boolean conversion, a missing return element gives False.
            Dim results() As Object = Me.Invoke("deleteProduct", New Object() {Token, ProductRefNum})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub deleteProductAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String)
            Me.deleteProductAsync(Token, ProductRefNum, Nothing)
        End Sub
        
        ''' <summary>
        ''' The cached deleteProductOperationCompleted delegate is created once and shared by all
        ''' deleteProduct async calls on this instance.
        ''' </summary>
        Public Overloads Sub deleteProductAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal userState As Object)
            If (Me.deleteProductOperationCompleted Is Nothing) Then
                Me.deleteProductOperationCompleted = AddressOf Me.OndeleteProductOperationCompleted
            End If
            Me.InvokeAsync("deleteProduct", New Object() {Token, ProductRefNum}, Me.deleteProductOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completed results are delivered only to handlers attached before the reply is processed.
        ''' A handler attached later does not see calls that have already completed.
        ''' </summary>
        Private Sub OndeleteProductOperationCompleted(ByVal arg As Object)
            If (Not (Me.deleteProductCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent deleteProductCompleted(Me, New deleteProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ProductCategoryRefNum, like ProductRefNum, is sent as a plain string rather than as a
        ''' schema integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaep"& _ 
            "ay")>  _
        Public Function deleteProductCategory(ByVal Token As ueSecurityToken, ByVal ProductCategoryRefNum As String) As <System.Xml.Serialization.SoapElementAttribute("deleteProductCategoryReturn")> Boolean
            ' The call blocks until the reply arrives. Faults raise exceptions instead of
            ' returning False.
            Dim results() As Object = Me.Invoke("deleteProductCategory", New Object() {Token, ProductCategoryRefNum})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub deleteProductCategoryAsync(ByVal Token As ueSecurityToken, ByVal ProductCategoryRefNum As String)
            Me.deleteProductCategoryAsync(Token, ProductCategoryRefNum, Nothing)
        End Sub
        
        Public Overloads Sub deleteProductCategoryAsync(ByVal Token As ueSecurityToken, ByVal ProductCategoryRefNum As String, ByVal userState As Object)
            If (Me.deleteProductCategoryOperationCompleted Is Nothing) Then
                Me.deleteProductCategoryOperationCompleted = AddressOf Me.OndeleteProductCategoryOperationCompleted
            End If
            Me.InvokeAsync("deleteProductCategory", New Object() {Token, ProductCategoryRefNum}, Me.deleteProductCategoryOperationCompleted, userState)
        End Sub
        
        Private Sub OndeleteProductCategoryOperationCompleted(ByVal arg As Object)
            If (Not (Me.deleteProductCategoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent deleteProductCategoryCompleted(Me, New deleteProductCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ReceiptRefNum carries the integer DataType marker, unlike the product and category
        ''' references, so the string must be numeric.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaep"& _ 
            "ay")>  _
        Public Function deleteReceipt(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal ReceiptRefNum As String) As <System.Xml.Serialization.SoapElementAttribute("deleteReceiptReturn")> Boolean
            ' The receipt reference travels after the token. A missing Boolean return converts to
            ' False.
            Dim results() As Object = Me.Invoke("deleteReceipt", New Object() {Token, ReceiptRefNum})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub deleteReceiptAsync(ByVal Token As ueSecurityToken, ByVal ReceiptRefNum As String)
            Me.deleteReceiptAsync(Token, ReceiptRefNum, Nothing)
        End Sub
        
        ''' <summary>
        ''' This uses its own cached callback field, separate from every other operation, so one
        ''' operation's completions never fire another operation's event.
        ''' </summary>
        Public Overloads Sub deleteReceiptAsync(ByVal Token As ueSecurityToken, ByVal ReceiptRefNum As String, ByVal userState As Object)
            If (Me.deleteReceiptOperationCompleted Is Nothing) Then
                Me.deleteReceiptOperationCompleted = AddressOf Me.OndeleteReceiptOperationCompleted
            End If
            Me.InvokeAsync("deleteReceipt", New Object() {Token, ReceiptRefNum}, Me.deleteReceiptOperationCompleted, userState)
        End Sub
        
        Private Sub OndeleteReceiptOperationCompleted(ByVal arg As Object)
            If (Not (Me.deleteReceiptCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent deleteReceiptCompleted(Me, New deleteReceiptCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The customer number is marked as a schema integer, exactly as in deleteCustomer and
        ''' enableCustomer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaep"& _ 
            "ay")>  _
        Public Function disableCustomer(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String) As <System.Xml.Serialization.SoapElementAttribute("disableCustomerReturn")> Boolean
            ' Disable and enable take identical argument arrays and differ only in the method name
            ' sent, which also selects the response element that is read.
            Dim results() As Object = Me.Invoke("disableCustomer", New Object() {Token, CustNum})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub disableCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String)
            Me.disableCustomerAsync(Token, CustNum, Nothing)
        End Sub
        
        ''' <summary>
        ''' A completed disableCustomer call raises disableCustomerCompleted with whatever userState
        ''' was passed here.
        ''' </summary>
        Public Overloads Sub disableCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal userState As Object)
            If (Me.disableCustomerOperationCompleted Is Nothing) Then
                Me.disableCustomerOperationCompleted = AddressOf Me.OndisableCustomerOperationCompleted
            End If
            Me.InvokeAsync("disableCustomer", New Object() {Token, CustNum}, Me.disableCustomerOperationCompleted, userState)
        End Sub
        
        Private Sub OndisableCustomerOperationCompleted(ByVal arg As Object)
            If (Not (Me.disableCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent disableCustomerCompleted(Me, New disableCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Screen and Message are both untyped strings placed after the token. The reply is a
        ''' String, not a success flag.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaep"& _ 
            "ay")>  _
        Public Function displayPosDeviceScreen(ByVal Token As ueSecurityToken, ByVal Screen As String, ByVal Message As String) As <System.Xml.Serialization.SoapElementAttribute("displayPosDeviceScreenReturn")> String
            Dim results() As Object = Me.Invoke("displayPosDeviceScreen", New Object() {Token, Screen, Message})
            ' A missing return element stays Nothing after CType.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub displayPosDeviceScreenAsync(ByVal Token As ueSecurityToken, ByVal Screen As String, ByVal Message As String)
            Me.displayPosDeviceScreenAsync(Token, Screen, Message, Nothing)
        End Sub
        
        ''' <summary>
        ''' The argument order in this array must stay token, Screen, Message to match the blocking
        ''' call and the server's parameter order.
        ''' </summary>
        Public Overloads Sub displayPosDeviceScreenAsync(ByVal Token As ueSecurityToken, ByVal Screen As String, ByVal Message As String, ByVal userState As Object)
            If (Me.displayPosDeviceScreenOperationCompleted Is Nothing) Then
                Me.displayPosDeviceScreenOperationCompleted = AddressOf Me.OndisplayPosDeviceScreenOperationCompleted
            End If
            Me.InvokeAsync("displayPosDeviceScreen", New Object() {Token, Screen, Message}, Me.displayPosDeviceScreenOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The handler for this operation receives displayPosDeviceScreenCompletedEventArgs; errors
        ''' arrive through its Error value rather than being thrown.
        ''' </summary>
        Private Sub OndisplayPosDeviceScreenOperationCompleted(ByVal arg As Object)
            If (Not (Me.displayPosDeviceScreenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent displayPosDeviceScreenCompleted(Me, New displayPosDeviceScreenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Four parts are sent in this order: token, transaction reference, receipt reference and
        ''' address. Both references are schema integers, while Email is plain text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaep"& _ 
            "ay")>  _
        Public Function emailTransactionReceipt(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal ReceiptRefNum As String, ByVal Email As String) As <System.Xml.Serialization.SoapElementAttribute("emailTransactionReceiptReturn")> Boolean
            ' A missing Boolean return converts to False, so False does not by itself show whether
            ' the server refused the request or the reply lacked a value.
            Dim results() As Object = Me.Invoke("emailTransactionReceipt", New Object() {Token, RefNum, ReceiptRefNum, Email})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub emailTransactionReceiptAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal ReceiptRefNum As String, ByVal Email As String)
            Me.emailTransactionReceiptAsync(Token, RefNum, ReceiptRefNum, Email, Nothing)
        End Sub
        
        ''' <summary>
        ''' The user state is passed through untouched to the emailTransactionReceiptCompleted
        ''' event.
        ''' </summary>
        Public Overloads Sub emailTransactionReceiptAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal ReceiptRefNum As String, ByVal Email As String, ByVal userState As Object)
            If (Me.emailTransactionReceiptOperationCompleted Is Nothing) Then
                Me.emailTransactionReceiptOperationCompleted = AddressOf Me.OnemailTransactionReceiptOperationCompleted
            End If
            Me.InvokeAsync("emailTransactionReceipt", New Object() {Token, RefNum, ReceiptRefNum, Email}, Me.emailTransactionReceiptOperationCompleted, userState)
        End Sub
        
        Private Sub OnemailTransactionReceiptOperationCompleted(ByVal arg As Object)
            If (Not (Me.emailTransactionReceiptCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent emailTransactionReceiptCompleted(Me, New emailTransactionReceiptCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This selects the receipt by name instead of by numeric reference, so ReceiptName is sent
        ''' as a plain string and only RefNum is marked as an integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaep"& _ 
            "ay")>  _
        Public Function emailTransactionReceiptByName(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal ReceiptName As String, ByVal Email As String) As <System.Xml.Serialization.SoapElementAttribute("emailTransactionReceiptByNameReturn")> Boolean
            ' The array order token, RefNum, ReceiptName, Email mirrors the declared parameters.
            Dim results() As Object = Me.Invoke("emailTransactionReceiptByName", New Object() {Token, RefNum, ReceiptName, Email})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub emailTransactionReceiptByNameAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal ReceiptName As String, ByVal Email As String)
            Me.emailTransactionReceiptByNameAsync(Token, RefNum, ReceiptName, Email, Nothing)
        End Sub
        
        ''' <summary>
        ''' This keeps its own lazily created callback delegate, distinct from the one used by
        ''' emailTransactionReceipt.
        ''' </summary>
        Public Overloads Sub emailTransactionReceiptByNameAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal ReceiptName As String, ByVal Email As String, ByVal userState As Object)
            If (Me.emailTransactionReceiptByNameOperationCompleted Is Nothing) Then
                Me.emailTransactionReceiptByNameOperationCompleted = AddressOf Me.OnemailTransactionReceiptByNameOperationCompleted
            End If
            Me.InvokeAsync("emailTransactionReceiptByName", New Object() {Token, RefNum, ReceiptName, Email}, Me.emailTransactionReceiptByNameOperationCompleted, userState)
        End Sub
        
        Private Sub OnemailTransactionReceiptByNameOperationCompleted(ByVal arg As Object)
            If (Not (Me.emailTransactionReceiptByNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent emailTransactionReceiptByNameCompleted(Me, New emailTransactionReceiptByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This mirrors disableCustomer in every argument and attribute; only the method name
        ''' differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaep"& _ 
            "ay")>  _
        Public Function enableCustomer(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String) As <System.Xml.Serialization.SoapElementAttribute("enableCustomerReturn")> Boolean
            Dim results() As Object = Me.Invoke("enableCustomer", New Object() {Token, CustNum})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub enableCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String)
            Me.enableCustomerAsync(Token, CustNum, Nothing)
        End Sub
        
        ''' <summary>
        ''' The enableCustomerOperationCompleted delegate is created on the first async call and
        ''' reused after that.
        ''' </summary>
        Public Overloads Sub enableCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal userState As Object)
            If (Me.enableCustomerOperationCompleted Is Nothing) Then
                Me.enableCustomerOperationCompleted = AddressOf Me.OnenableCustomerOperationCompleted
            End If
            Me.InvokeAsync("enableCustomer", New Object() {Token, CustNum}, Me.enableCustomerOperationCompleted, userState)
        End Sub
        
        Private Sub OnenableCustomerOperationCompleted(ByVal arg As Object)
            If (Not (Me.enableCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent enableCustomerCompleted(Me, New enableCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Only the token is sent, and the reply is deserialized into an AccountDetails object
        ''' named by the getAccountDetailsReturn element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaep"& _ 
            "ay")>  _
        Public Function getAccountDetails(ByVal Token As ueSecurityToken) As <System.Xml.Serialization.SoapElementAttribute("getAccountDetailsReturn")> AccountDetails
            Dim results() As Object = Me.Invoke("getAccountDetails", New Object() {Token})
            ' If the server omits the return element, this yields Nothing rather than an empty
            ' AccountDetails.
            Return CType(results(0),AccountDetails)
        End Function
        
        Public Overloads Sub getAccountDetailsAsync(ByVal Token As ueSecurityToken)
            Me.getAccountDetailsAsync(Token, Nothing)
        End Sub
        
        ''' <summary>
        ''' A completed call surfaces its AccountDetails through
        ''' getAccountDetailsCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub getAccountDetailsAsync(ByVal Token As ueSecurityToken, ByVal userState As Object)
            If (Me.getAccountDetailsOperationCompleted Is Nothing) Then
                Me.getAccountDetailsOperationCompleted = AddressOf Me.OngetAccountDetailsOperationCompleted
            End If
            Me.InvokeAsync("getAccountDetails", New Object() {Token}, Me.getAccountDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetAccountDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getAccountDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getAccountDetailsCompleted(Me, New getAccountDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The response element is matched by the name on the return type,
        ''' getBankListDetailsReturn, not by the method name. Any change to that name changes which
        ''' element is read.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaep"& _ 
            "ay")>  _
        Public Function getBankList(ByVal Token As ueSecurityToken) As <System.Xml.Serialization.SoapElementAttribute("getBankListDetailsReturn")> Bank()
            Dim results() As Object = Me.Invoke("getBankList", New Object() {Token})
            ' The array of Bank objects may be Nothing when the return element is absent, so
            ' callers should check it before iterating.
            Return CType(results(0),Bank())
        End Function
        
        Public Overloads Sub getBankListAsync(ByVal Token As ueSecurityToken)
            Me.getBankListAsync(Token, Nothing)
        End Sub
        
        ''' <summary>
        ''' This follows the same lazy callback caching as every other operation, storing its
        ''' delegate in getBankListOperationCompleted.
        ''' </summary>
        Public Overloads Sub getBankListAsync(ByVal Token As ueSecurityToken, ByVal userState As Object)
            If (Me.getBankListOperationCompleted Is Nothing) Then
                Me.getBankListOperationCompleted = AddressOf Me.OngetBankListOperationCompleted
            End If
            Me.InvokeAsync("getBankList", New Object() {Token}, Me.getBankListOperationCompleted, userState)
        End Sub
        
        Private Sub OngetBankListOperationCompleted(ByVal arg As Object)
            If (Not (Me.getBankListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getBankListCompleted(Me, New getBankListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' BatchRefNum is sent as a schema integer, and the reply becomes a single BatchStatus
        ''' object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaep"& _ 
            "ay")>  _
        Public Function getBatchStatus(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal BatchRefNum As String) As <System.Xml.Serialization.SoapElementAttribute("getBatchStatusReturn")> BatchStatus
            Dim results() As Object = Me.Invoke("getBatchStatus", New Object() {Token, BatchRefNum})
            ' A missing return element gives Nothing here.
            Return CType(results(0),BatchStatus)
        End Function
        
        Public Overloads Sub getBatchStatusAsync(ByVal Token As ueSecurityToken, ByVal BatchRefNum As String)
            Me.getBatchStatusAsync(Token, BatchRefNum, Nothing)
        End Sub
        
        ''' <summary>
        ''' The batch reference follows the token in the argument array, matching the blocking call.
        ''' </summary>
        Public Overloads Sub getBatchStatusAsync(ByVal Token As ueSecurityToken, ByVal BatchRefNum As String, ByVal userState As Object)
            If (Me.getBatchStatusOperationCompleted Is Nothing) Then
                Me.getBatchStatusOperationCompleted = AddressOf Me.OngetBatchStatusOperationCompleted
            End If
            Me.InvokeAsync("getBatchStatus", New Object() {Token, BatchRefNum}, Me.getBatchStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OngetBatchStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.getBatchStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getBatchStatusCompleted(Me, New getBatchStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This takes the same integer batch reference as getBatchStatus but returns every
        ''' transaction object the reply lists for that batch.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaep"& _ 
            "ay")>  _
        Public Function getBatchTransactions(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal BatchRefNum As String) As <System.Xml.Serialization.SoapElementAttribute("getBatchTransactionsReturn")> TransactionObject()
            ' The call blocks until the whole array has been deserialized, so a large batch delays
            ' the return accordingly.
            Dim results() As Object = Me.Invoke("getBatchTransactions", New Object() {Token, BatchRefNum})
            ' The result is Nothing when the return element is absent. Callers should check for
            ' Nothing as well as for an empty array.
            Return CType(results(0),TransactionObject())
        End Function
        
    End Class
    
End Namespace
