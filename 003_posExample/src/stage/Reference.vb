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
        ''' There is one cached callback field per operation. Each stays Nothing until that
        ''' operation's first async call sets it.
        ''' </summary>
        Private updateCustomerPaymentMethodOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updateProductOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updateProductCategoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updateReceiptOperationCompleted As System.Threading.SendOrPostCallback
        
        Private uploadProductFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private voidTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private overrideTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion events are raised through the SynchronizationContext captured when
        ''' InvokeAsync was called. When the call starts on a Windows Forms UI thread, the handler
        ''' runs on that thread.
        ''' </summary>
        Public Event updateCustomerPaymentMethodCompleted As updateCustomerPaymentMethodCompletedEventHandler
        
        Public Event updateProductCompleted As updateProductCompletedEventHandler
        
        Public Event updateProductCategoryCompleted As updateProductCategoryCompletedEventHandler
        
        Public Event updateReceiptCompleted As updateReceiptCompletedEventHandler
        
        Public Event uploadProductFileCompleted As uploadProductFileCompletedEventHandler
        
        Public Event voidTransactionCompleted As voidTransactionCompletedEventHandler
        
        Public Event overrideTransactionCompleted As overrideTransactionCompletedEventHandler
        
        ''' <summary>
        ''' Every operation sends the same SOAPAction and namespaces. The server tells them apart by
        ''' the request element, which is named after the method.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function updateCustomerPaymentMethod(ByVal Token As ueSecurityToken, ByVal PaymentMethod As PaymentMethod, ByVal Verify As Boolean) As <System.Xml.Serialization.SoapElementAttribute("updateCustomerPaymentMethodReturn")> Boolean
            ' Invoke finds the method to serialize by this name string, so it must equal the
            ' Function name. A mismatch fails at run time, not at compile time. A server fault
            ' comes back as a SoapException, not as a False result.
            Dim results() As Object = Me.Invoke("updateCustomerPaymentMethod", New Object() {Token, PaymentMethod, Verify})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub updateCustomerPaymentMethodAsync(ByVal Token As ueSecurityToken, ByVal PaymentMethod As PaymentMethod, ByVal Verify As Boolean)
            Me.updateCustomerPaymentMethodAsync(Token, PaymentMethod, Verify, Nothing)
        End Sub
        
        Public Overloads Sub updateCustomerPaymentMethodAsync(ByVal Token As ueSecurityToken, ByVal PaymentMethod As PaymentMethod, ByVal Verify As Boolean, ByVal userState As Object)
            ' The callback delegate is built on the first async call and reused for every later
            ' one. All pending calls of this operation therefore finish through one method and are
            ' told apart only by userState.
            If (Me.updateCustomerPaymentMethodOperationCompleted Is Nothing) Then
                Me.updateCustomerPaymentMethodOperationCompleted = AddressOf Me.OnupdateCustomerPaymentMethodOperationCompleted
            End If
            ' Arguments go by position. The array must keep the parameter order of the synchronous
            ' updateCustomerPaymentMethod, because the values are matched to that method's
            ' parameter list by index, not by name.
            Me.InvokeAsync("updateCustomerPaymentMethod", New Object() {Token, PaymentMethod, Verify}, Me.updateCustomerPaymentMethodOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdateCustomerPaymentMethodOperationCompleted(ByVal arg As Object)
            ' updateCustomerPaymentMethodCompletedEvent is the hidden delegate field Visual Basic
            ' declares for the event. It is Nothing while no handler is attached. In that case the
            ' outcome, including any error, is dropped without notice.
            If (Not (Me.updateCustomerPaymentMethodCompletedEvent) Is Nothing) Then
                ' The cast holds because InvokeAsync hands this callback an
                ' InvokeCompletedEventArgs. Results, Error, Cancelled and UserState are passed on
                ' unchanged.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent updateCustomerPaymentMethodCompleted(Me, New updateCustomerPaymentMethodCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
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
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function updateReceipt(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal ReceiptRefNum As String, ByVal Receipt As Receipt) As <System.Xml.Serialization.SoapElementAttribute("updateReceiptResponseReturn", DataType:="integer")> String
            Dim results() As Object = Me.Invoke("updateReceipt", New Object() {Token, ReceiptRefNum, Receipt})
            ' The new receipt reference comes back as integer text, not as a number.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub updateReceiptAsync(ByVal Token As ueSecurityToken, ByVal ReceiptRefNum As String, ByVal Receipt As Receipt)
            Me.updateReceiptAsync(Token, ReceiptRefNum, Receipt, Nothing)
        End Sub
        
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
        ''' Columns and Data are passed through untouched. No parsing, splitting or validation of
        ''' the file content happens on this side, and the Boolean result comes straight from the
        ''' server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function uploadProductFile(ByVal Token As ueSecurityToken, ByVal ExistingProducts As String, ByVal DefaultCategory As String, ByVal DefaultWarehouse As String, ByVal Columns As String, ByVal Data As String) As <System.Xml.Serialization.SoapElementAttribute("uploadProductFileReturn")> Boolean
            ' The six values must stay in the order of the parameter list, for the same positional
            ' reason as in updateCustomerPaymentMethod.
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
            Me.InvokeAsync("uploadProductFile", New Object() {Token, ExistingProducts, DefaultCategory, DefaultWarehouse, Columns, Data}, Me.uploadProductFileOperationCompleted, userState)
        End Sub
        
        Private Sub OnuploadProductFileOperationCompleted(ByVal arg As Object)
            If (Not (Me.uploadProductFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent uploadProductFileCompleted(Me, New uploadProductFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' RefNum is xs:integer text like ReceiptRefNum. The Boolean result is whatever the server
        ''' returns; a fault raises an exception instead.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function voidTransaction(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String) As <System.Xml.Serialization.SoapElementAttribute("voidTransactionReturn")> Boolean
            Dim results() As Object = Me.Invoke("voidTransaction", New Object() {Token, RefNum})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as userState. CancelAsync picks the call to stop by its
        ''' userState, so a call started here cannot be singled out.
        ''' </summary>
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
        ''' RefNum is integer text. Reason is sent unchanged, with no length or content check on
        ''' this side.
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
        ''' The base class keeps CancelAsync protected. Shadows re-declares it as public so callers
        ''' can stop a pending call by the userState they supplied.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns True only for a host spelled localhost, in any letter case, on port 1024 or
        ''' above. With port 8080 the result is True. With the default HTTP port 80 it is False.
        ''' With a numeric loopback host on port 8080 it is also False, since the host is compared
        ''' as text, not resolved.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing and the String.Empty instance return False before any parsing is tried.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' New Uri throws UriFormatException for a relative or malformed string; nothing here
            ' catches it.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' This token is the first argument of every operation. SourceKey, PinHash and ClientIP are
    ''' sent exactly as the caller sets them; this class builds and checks none of them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
    Public Class ueSecurityToken
        
        Private clientIPField As String
        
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
    ''' HashValue, Seed and Type are plain strings passed through as given. Nothing here computes or
    ''' verifies the hash.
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
        ''' The brackets escape the keyword for Visual Basic only. The property, and so the element,
        ''' is still named Type.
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
    
    ''' <summary>
    ''' This class gathers one checkout: the command, receipt options, Details, LineItems and
    ''' CustomFields. Its four Boolean options each need their Specified flag set to be sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
    Public Class CheckOutRequest
        
        Private commandField As String
        
        Private cardCodeField As String
        
        Private clientIPField As String
        
        Private customFieldsField() As FieldValue
        
        Private custReceiptField As Boolean
        
        Private custReceiptFieldSpecified As Boolean
        
        Private custReceiptEmailField As String
        
        Private custReceiptNameField As String
        
        Private merchReceiptField As Boolean
        
        Private merchReceiptFieldSpecified As Boolean
        
        Private merchReceiptEmailField As String
        
        Private merchReceiptNameField As String
        
        Private detailsField As TransactionDetail
        
        Private ignoreDuplicateField As Boolean
        
        Private ignoreDuplicateFieldSpecified As Boolean
        
        Private isRecurringField As Boolean
        
        Private isRecurringFieldSpecified As Boolean
        
        Private lineItemsField() As LineItem
        
        Private softwareField As String
        
        Public Property Command() As String
            Get
                Return Me.commandField
            End Get
            Set
                Me.commandField = value
            End Set
        End Property
        
        Public Property CardCode() As String
            Get
                Return Me.cardCodeField
            End Get
            Set
                Me.cardCodeField = value
            End Set
        End Property
        
        Public Property ClientIP() As String
            Get
                Return Me.clientIPField
            End Get
            Set
                Me.clientIPField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Pairs are sent in array order. Duplicate Field names are not detected here.
        ''' </summary>
        Public Property CustomFields() As FieldValue()
            Get
                Return Me.customFieldsField
            End Get
            Set
                Me.customFieldsField = value
            End Set
        End Property
        
        Public Property CustReceipt() As Boolean
            Get
                Return Me.custReceiptField
            End Get
            Set
                Me.custReceiptField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This flag decides whether CustReceipt is put into the request at all. It starts False,
        ''' so setting CustReceipt = True without also setting CustReceiptSpecified = True sends no
        ''' receipt option. SoapIgnore keeps the flag itself out of the message.
        ''' </summary>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property CustReceiptSpecified() As Boolean
            Get
                Return Me.custReceiptFieldSpecified
            End Get
            Set
                Me.custReceiptFieldSpecified = value
            End Set
        End Property
        
        Public Property CustReceiptEmail() As String
            Get
                Return Me.custReceiptEmailField
            End Get
            Set
                Me.custReceiptEmailField = value
            End Set
        End Property
        
        Public Property CustReceiptName() As String
            Get
                Return Me.custReceiptNameField
            End Get
            Set
                Me.custReceiptNameField = value
            End Set
        End Property
        
        Public Property MerchReceipt() As Boolean
            Get
                Return Me.merchReceiptField
            End Get
            Set
                Me.merchReceiptField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule as CustReceiptSpecified: MerchReceipt is sent only when this is True.
        ''' </summary>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property MerchReceiptSpecified() As Boolean
            Get
                Return Me.merchReceiptFieldSpecified
            End Get
            Set
                Me.merchReceiptFieldSpecified = value
            End Set
        End Property
        
        Public Property MerchReceiptEmail() As String
            Get
                Return Me.merchReceiptEmailField
            End Get
            Set
                Me.merchReceiptEmailField = value
            End Set
        End Property
        
        Public Property MerchReceiptName() As String
            Get
                Return Me.merchReceiptNameField
            End Get
            Set
                Me.merchReceiptNameField = value
            End Set
        End Property
        
        Public Property Details() As TransactionDetail
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
            End Set
        End Property
        
        Public Property IgnoreDuplicate() As Boolean
            Get
                Return Me.ignoreDuplicateField
            End Get
            Set
                Me.ignoreDuplicateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IgnoreDuplicate is sent only when this is True. Leaving it False is not the same as
        ''' sending False.
        ''' </summary>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property IgnoreDuplicateSpecified() As Boolean
            Get
                Return Me.ignoreDuplicateFieldSpecified
            End Get
            Set
                Me.ignoreDuplicateFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element name is taken from the member name, so renaming this property or changing
        ''' its casing changes what is sent.
        ''' </summary>
        Public Property isRecurring() As Boolean
            Get
                Return Me.isRecurringField
            End Get
            Set
                Me.isRecurringField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property isRecurringSpecified() As Boolean
            Get
                Return Me.isRecurringFieldSpecified
            End Get
            Set
                Me.isRecurringFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing ties these lines to Details.Subtotal or Details.Amount. The totals are set on
        ''' their own, and no check is made that they agree.
        ''' </summary>
        Public Property LineItems() As LineItem()
            Get
                Return Me.lineItemsField
            End Get
            Set
                Me.lineItemsField = value
            End Set
        End Property
        
        Public Property Software() As String
            Get
                Return Me.softwareField
            End Get
            Set
                Me.softwareField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A single name and value pair, both sent as plain text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
    Public Class FieldValue
        
        Private fieldField As String
        
        Private valueField As String
        
        Public Property Field() As String
            Get
                Return Me.fieldField
            End Get
            Set
                Me.fieldField = value
            End Set
        End Property
        
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Money members here are Double, so sums carry binary rounding. For example, 0.1 + 0.2 gives
    ''' 0.30000000000000004, and that value is what gets serialized unless it is rounded first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
    Public Class TransactionDetail
        
        Private allowPartialAuthField As Boolean
        
        Private allowPartialAuthFieldSpecified As Boolean
        
        Private amountField As Double
        
        Private amountFieldSpecified As Boolean
        
        Private clerkField As String
        
        Private currencyField As String
        
        Private descriptionField As String
        
        Private commentsField As String
        
        Private discountField As Double
        
        Private discountFieldSpecified As Boolean
        
        Private dutyField As Double
        
        Private dutyFieldSpecified As Boolean
        
        Private invoiceField As String
        
        Private nonTaxField As Boolean
        
        Private nonTaxFieldSpecified As Boolean
        
        Private orderIDField As String
        
        Private pONumField As String
        
        Private sessionIDField As String
        
        Private shipFromZipField As String
        
        Private shippingField As Double
        
        Private shippingFieldSpecified As Boolean
        
        Private subtotalField As Double
        
        Private subtotalFieldSpecified As Boolean
        
        Private tableField As String
        
        Private taxField As Double
        
        Private taxFieldSpecified As Boolean
        
        Private terminalField As String
        
        Private tipField As Double
        
        Private tipFieldSpecified As Boolean
        
        Public Property AllowPartialAuth() As Boolean
            Get
                Return Me.allowPartialAuthField
            End Get
            Set
                Me.allowPartialAuthField = value
            End Set
        End Property
        
        ''' <summary>
        ''' AllowPartialAuth is sent only when this is True; a False flag leaves the element out
        ''' entirely.
        ''' </summary>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property AllowPartialAuthSpecified() As Boolean
            Get
                Return Me.allowPartialAuthFieldSpecified
            End Get
            Set
                Me.allowPartialAuthFieldSpecified = value
            End Set
        End Property
        
        Public Property Amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Amount defaults to 0 and AmountSpecified starts False, so a detail with Amount = 25.0
        ''' and no AmountSpecified = True goes out with no amount element. The same pairing applies
        ''' to every Double and Boolean member of this class.
        ''' </summary>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property AmountSpecified() As Boolean
            Get
                Return Me.amountFieldSpecified
            End Get
            Set
                Me.amountFieldSpecified = value
            End Set
        End Property
        
        Public Property Clerk() As String
            Get
                Return Me.clerkField
            End Get
            Set
                Me.clerkField = value
            End Set
        End Property
        
        Public Property Currency() As String
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property Comments() As String
            Get
                Return Me.commentsField
            End Get
            Set
                Me.commentsField = value
            End Set
        End Property
        
        Public Property Discount() As Double
            Get
                Return Me.discountField
            End Get
            Set
                Me.discountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property DiscountSpecified() As Boolean
            Get
                Return Me.discountFieldSpecified
            End Get
            Set
                Me.discountFieldSpecified = value
            End Set
        End Property
        
        Public Property Duty() As Double
            Get
                Return Me.dutyField
            End Get
            Set
                Me.dutyField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property DutySpecified() As Boolean
            Get
                Return Me.dutyFieldSpecified
            End Get
            Set
                Me.dutyFieldSpecified = value
            End Set
        End Property
        
        Public Property Invoice() As String
            Get
                Return Me.invoiceField
            End Get
            Set
                Me.invoiceField = value
            End Set
        End Property
        
        Public Property NonTax() As Boolean
            Get
                Return Me.nonTaxField
            End Get
            Set
                Me.nonTaxField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property NonTaxSpecified() As Boolean
            Get
                Return Me.nonTaxFieldSpecified
            End Get
            Set
                Me.nonTaxFieldSpecified = value
            End Set
        End Property
        
        Public Property OrderID() As String
            Get
                Return Me.orderIDField
            End Get
            Set
                Me.orderIDField = value
            End Set
        End Property
        
        Public Property PONum() As String
            Get
                Return Me.pONumField
            End Get
            Set
                Me.pONumField = value
            End Set
        End Property
        
        Public Property SessionID() As String
            Get
                Return Me.sessionIDField
            End Get
            Set
                Me.sessionIDField = value
            End Set
        End Property
        
        Public Property ShipFromZip() As String
            Get
                Return Me.shipFromZipField
            End Get
            Set
                Me.shipFromZipField = value
            End Set
        End Property
        
        Public Property Shipping() As Double
            Get
                Return Me.shippingField
            End Get
            Set
                Me.shippingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property ShippingSpecified() As Boolean
            Get
                Return Me.shippingFieldSpecified
            End Get
            Set
                Me.shippingFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Subtotal, Tax, Shipping, Discount, Duty and Tip are set independently of Amount. This
        ''' class computes none of them from the others.
        ''' </summary>
        Public Property Subtotal() As Double
            Get
                Return Me.subtotalField
            End Get
            Set
                Me.subtotalField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property SubtotalSpecified() As Boolean
            Get
                Return Me.subtotalFieldSpecified
            End Get
            Set
                Me.subtotalFieldSpecified = value
            End Set
        End Property
        
        Public Property Table() As String
            Get
                Return Me.tableField
            End Get
            Set
                Me.tableField = value
            End Set
        End Property
        
        Public Property Tax() As Double
            Get
                Return Me.taxField
            End Get
            Set
                Me.taxField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property TaxSpecified() As Boolean
            Get
                Return Me.taxFieldSpecified
            End Get
            Set
                Me.taxFieldSpecified = value
            End Set
        End Property
        
        Public Property Terminal() As String
            Get
                Return Me.terminalField
            End Get
            Set
                Me.terminalField = value
            End Set
        End Property
        
        Public Property Tip() As Double
            Get
                Return Me.tipField
            End Get
            Set
                Me.tipField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property TipSpecified() As Boolean
            Get
                Return Me.tipFieldSpecified
            End Get
            Set
                Me.tipFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Money, rate and quantity members are String and are sent as given, with no formatting
    ''' applied. Under a culture with comma decimals, (1.5).ToString() gives "1,5" and that text is
    ''' what goes out. Formatting with CultureInfo.InvariantCulture yields "1.5".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
    Public Class LineItem
        
        Private productRefNumField As String
        
        Private sKUField As String
        
        Private commodityCodeField As String
        
        Private productNameField As String
        
        Private descriptionField As String
        
        Private discountAmountField As String
        
        Private discountRateField As String
        
        Private unitOfMeasureField As String
        
        Private unitPriceField As String
        
        Private qtyField As String
        
        Private taxableField As Boolean
        
        Private taxableFieldSpecified As Boolean
        
        Private taxAmountField As String
        
        Private taxRateField As String
        
        Public Property ProductRefNum() As String
            Get
                Return Me.productRefNumField
            End Get
            Set
                Me.productRefNumField = value
            End Set
        End Property
        
        Public Property SKU() As String
            Get
                Return Me.sKUField
            End Get
            Set
                Me.sKUField = value
            End Set
        End Property
        
        Public Property CommodityCode() As String
            Get
                Return Me.commodityCodeField
            End Get
            Set
                Me.commodityCodeField = value
            End Set
        End Property
        
        Public Property ProductName() As String
            Get
                Return Me.productNameField
            End Get
            Set
                Me.productNameField = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property DiscountAmount() As String
            Get
                Return Me.discountAmountField
            End Get
            Set
                Me.discountAmountField = value
            End Set
        End Property
        
        Public Property DiscountRate() As String
            Get
                Return Me.discountRateField
            End Get
            Set
                Me.discountRateField = value
            End Set
        End Property
        
        Public Property UnitOfMeasure() As String
            Get
                Return Me.unitOfMeasureField
            End Get
            Set
                Me.unitOfMeasureField = value
            End Set
        End Property
        
        Public Property UnitPrice() As String
            Get
                Return Me.unitPriceField
            End Get
            Set
                Me.unitPriceField = value
            End Set
        End Property
        
        Public Property Qty() As String
            Get
                Return Me.qtyField
            End Get
            Set
                Me.qtyField = value
            End Set
        End Property
        
        Public Property Taxable() As Boolean
            Get
                Return Me.taxableField
            End Get
            Set
                Me.taxableField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Taxable is the only value-typed member here, so it is the only one that needs a
        ''' Specified flag. String members can simply be left Nothing.
        ''' </summary>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property TaxableSpecified() As Boolean
            Get
                Return Me.taxableFieldSpecified
            End Get
            Set
                Me.taxableFieldSpecified = value
            End Set
        End Property
        
        Public Property TaxAmount() As String
            Get
                Return Me.taxAmountField
            End Get
            Set
                Me.taxAmountField = value
            End Set
        End Property
        
        Public Property TaxRate() As String
            Get
                Return Me.taxRateField
            End Get
            Set
                Me.taxRateField = value
            End Set
        End Property
    End Class
    
End Namespace
