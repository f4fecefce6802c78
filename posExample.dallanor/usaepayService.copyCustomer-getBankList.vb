' Client proxy for a remote SOAP service that copies, enables, disables and deletes customers,
' deletes payment methods, products, categories and receipts, emails receipts, starts batch
' uploads, converts currency, and reads account details and the bank list. Each operation has a
' blocking function and two async overloads. The function packs its arguments into an object
' array, calls the inherited Invoke, and casts element 0 of the returned array to the result type.
' The shorter async overload forwards to the one taking userState. That overload stores a
' completion callback in a per-operation field on first use and starts InvokeAsync. When the call
' finishes, the callback wraps the InvokeCompletedEventArgs in an operation-specific event-args
' object and raises the matching Completed event.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class usaepayService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Every operation sends the same SOAPAction value, urn:ueSoapServerAction, so the operation is
    ''' identified by the RPC wrapper element named after the method in the request namespace.
    ''' CustNum is a String but is serialized as xsd:integer, so it must hold only an optional sign
    ''' and digits, such as "4711" and not "C-4711". The returned value is an integer-typed string
    ''' in the same way.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function copyCustomer(ByVal CopyFromToken As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String, ByVal CopyToToken As ueSecurityToken) As <System.Xml.Serialization.SoapElementAttribute("copyCustomerReturn", DataType:="integer")> String
        ' Invoke looks up this method's SOAP metadata by the name string, so the string must match
        ' the function's own name. The array must list the arguments in the same order as the
        ' parameters. The call blocks until the reply arrives and throws on a SOAP fault or a
        ' transport failure.
        Dim results() As Object = Me.Invoke("copyCustomer", New Object() {CopyFromToken, CustNum, CopyToToken})
        ' Invoke's result array holds the return value first, followed by any out values, and this
        ' operation has none. If element 0 is Nothing, CType to String simply gives Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub copyCustomerAsync(ByVal CopyFromToken As ueSecurityToken, ByVal CustNum As String, ByVal CopyToToken As ueSecurityToken)
        ' Passing Nothing as userState means the completion event's UserState will be Nothing, so
        ' a caller with several copy calls in flight can't tell their results apart.
        Me.copyCustomerAsync(CopyFromToken, CustNum, CopyToToken, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub copyCustomerAsync(ByVal CopyFromToken As ueSecurityToken, ByVal CustNum As String, ByVal CopyToToken As ueSecurityToken, ByVal userState As Object)
        ' The callback delegate is created on the first async call and kept in the field, so later
        ' calls reuse that one delegate.
        If (Me.copyCustomerOperationCompleted Is Nothing) Then
            Me.copyCustomerOperationCompleted = AddressOf Me.OncopyCustomerOperationCompleted
        End If
        ' InvokeAsync returns at once, and the stored callback runs when the reply, fault or
        ' cancellation arrives. A non-Nothing userState has to be unique among this proxy's
        ' pending calls, otherwise InvokeAsync rejects the call.
        Me.InvokeAsync("copyCustomer", New Object() {CopyFromToken, CustNum, CopyToToken}, Me.copyCustomerOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Bridges the framework's completion callback to the public copyCustomerCompleted event. arg
    ''' is the InvokeCompletedEventArgs that InvokeAsync builds for this call.
    ''' </summary>
    Private Sub OncopyCustomerOperationCompleted(ByVal arg As Object)
        ' copyCustomerCompletedEvent is the hidden delegate field that Visual Basic creates for
        ' the event, and it is Nothing while no handler is attached. In that case the result,
        ' including any error, is discarded unread.
        If (Not (Me.copyCustomerCompletedEvent) Is Nothing) Then
            ' Results here is the same kind of object array that the blocking path gets from
            ' Invoke, with the return value at index 0.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState pass through unchanged. When Error is set or
            ' Cancelled is True, Results carries no usable return value, so handlers should check
            ' those two first.
            RaiseEvent copyCustomerCompleted(Me, New copyCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function createBatchUpload(ByVal Token As ueSecurityToken, ByVal FileName As String, ByVal AutoStart As Boolean, ByVal Format As String, ByVal Encoding As String, ByVal Fields() As String, ByVal Data As String, ByVal OverrideDuplicates As Boolean) As <System.Xml.Serialization.SoapElementAttribute("createBatchUploadReturn")> BatchUploadStatus
        ' All eight arguments go in parameter order. Fields travels as a string array and Data as
        ' a single string, while AutoStart and OverrideDuplicates go as plain Boolean values.
        Dim results() As Object = Me.Invoke("createBatchUpload", New Object() {Token, FileName, AutoStart, Format, Encoding, Fields, Data, OverrideDuplicates})
        ' The reply element is mapped to BatchUploadStatus, so element 0 is already that object
        ' and the cast does not convert anything.
        Return CType(results(0),BatchUploadStatus)
    End Function
    
    '''<remarks/>
    Public Overloads Sub createBatchUploadAsync(ByVal Token As ueSecurityToken, ByVal FileName As String, ByVal AutoStart As Boolean, ByVal Format As String, ByVal Encoding As String, ByVal Fields() As String, ByVal Data As String, ByVal OverrideDuplicates As Boolean)
        ' Forwards with a userState of Nothing. Supply your own state through the longer overload
        ' if several uploads run at once.
        Me.createBatchUploadAsync(Token, FileName, AutoStart, Format, Encoding, Fields, Data, OverrideDuplicates, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub createBatchUploadAsync(ByVal Token As ueSecurityToken, ByVal FileName As String, ByVal AutoStart As Boolean, ByVal Format As String, ByVal Encoding As String, ByVal Fields() As String, ByVal Data As String, ByVal OverrideDuplicates As Boolean, ByVal userState As Object)
        ' The callback field is filled on first use, just as for copyCustomer, so each operation
        ' keeps its own delegate.
        If (Me.createBatchUploadOperationCompleted Is Nothing) Then
            Me.createBatchUploadOperationCompleted = AddressOf Me.OncreateBatchUploadOperationCompleted
        End If
        ' The argument array must match the blocking version's array exactly, because both are
        ' serialized against the same method metadata.
        Me.InvokeAsync("createBatchUpload", New Object() {Token, FileName, AutoStart, Format, Encoding, Fields, Data, OverrideDuplicates}, Me.createBatchUploadOperationCompleted, userState)
    End Sub
    
    Private Sub OncreateBatchUploadOperationCompleted(ByVal arg As Object)
        ' If no handler is attached, the upload's status or error is dropped.
        If (Not (Me.createBatchUploadCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' createBatchUploadCompletedEventArgs receives the raw Results array, with the
            ' BatchUploadStatus at index 0 when the call succeeded.
            RaiseEvent createBatchUploadCompleted(Me, New createBatchUploadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function currencyConversion(ByVal Token As ueSecurityToken, ByVal FromCurrency As String, ByVal ToCurrency As String, ByVal Amount As Double) As <System.Xml.Serialization.SoapElementAttribute("currencyConversionReturn")> CurrencyConversion
        ' Amount is a Double, so the value sent is a binary floating-point number: 19.99 goes out
        ' as the nearest double, not as an exact decimal.
        Dim results() As Object = Me.Invoke("currencyConversion", New Object() {Token, FromCurrency, ToCurrency, Amount})
        ' Element 0 has been deserialized into a CurrencyConversion object, the type mapped to
        ' currencyConversionReturn.
        Return CType(results(0),CurrencyConversion)
    End Function
    
    '''<remarks/>
    Public Overloads Sub currencyConversionAsync(ByVal Token As ueSecurityToken, ByVal FromCurrency As String, ByVal ToCurrency As String, ByVal Amount As Double)
        ' Same forwarding pattern, with Nothing as userState.
        Me.currencyConversionAsync(Token, FromCurrency, ToCurrency, Amount, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub currencyConversionAsync(ByVal Token As ueSecurityToken, ByVal FromCurrency As String, ByVal ToCurrency As String, ByVal Amount As Double, ByVal userState As Object)
        If (Me.currencyConversionOperationCompleted Is Nothing) Then
            Me.currencyConversionOperationCompleted = AddressOf Me.OncurrencyConversionOperationCompleted
        End If
        ' FromCurrency, ToCurrency and Amount go in that order after the token.
        Me.InvokeAsync("currencyConversion", New Object() {Token, FromCurrency, ToCurrency, Amount}, Me.currencyConversionOperationCompleted, userState)
    End Sub
    
    Private Sub OncurrencyConversionOperationCompleted(ByVal arg As Object)
        ' Without a handler, the conversion result is lost.
        If (Not (Me.currencyConversionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent currencyConversionCompleted(Me, New currencyConversionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function deleteCustomer(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String) As <System.Xml.Serialization.SoapElementAttribute("deleteCustomerReturn")> Boolean
        ' Only the token and the integer-typed customer number are sent.
        Dim results() As Object = Me.Invoke("deleteCustomer", New Object() {Token, CustNum})
        ' If element 0 were Nothing, CType to Boolean would give False, so a missing return value
        ' reads the same as a False reply.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub deleteCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String)
        ' Forwards with Nothing as userState.
        Me.deleteCustomerAsync(Token, CustNum, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub deleteCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal userState As Object)
        ' The delegate is cached per operation, so deleteCustomer never shares the callback of
        ' another operation.
        If (Me.deleteCustomerOperationCompleted Is Nothing) Then
            Me.deleteCustomerOperationCompleted = AddressOf Me.OndeleteCustomerOperationCompleted
        End If
        ' Starts the call and returns immediately. The Boolean result arrives later through
        ' deleteCustomerCompleted.
        Me.InvokeAsync("deleteCustomer", New Object() {Token, CustNum}, Me.deleteCustomerOperationCompleted, userState)
    End Sub
    
    Private Sub OndeleteCustomerOperationCompleted(ByVal arg As Object)
        ' Skips building event args when no one listens.
        If (Not (Me.deleteCustomerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent deleteCustomerCompleted(Me, New deleteCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function deleteCustomerPaymentMethod(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Custnum As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal PaymentMethodID As String) As <System.Xml.Serialization.SoapElementAttribute("deleteCustomerPaymentMethodReturn")> Boolean
        ' Custnum and PaymentMethodID are both integer-typed strings, so both must be plain digit
        ' strings such as "12" and "3".
        Dim results() As Object = Me.Invoke("deleteCustomerPaymentMethod", New Object() {Token, Custnum, PaymentMethodID})
        ' Boolean conversion as in deleteCustomer: Nothing becomes False.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub deleteCustomerPaymentMethodAsync(ByVal Token As ueSecurityToken, ByVal Custnum As String, ByVal PaymentMethodID As String)
        ' Forwards with Nothing as userState.
        Me.deleteCustomerPaymentMethodAsync(Token, Custnum, PaymentMethodID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub deleteCustomerPaymentMethodAsync(ByVal Token As ueSecurityToken, ByVal Custnum As String, ByVal PaymentMethodID As String, ByVal userState As Object)
        If (Me.deleteCustomerPaymentMethodOperationCompleted Is Nothing) Then
            Me.deleteCustomerPaymentMethodOperationCompleted = AddressOf Me.OndeleteCustomerPaymentMethodOperationCompleted
        End If
        ' The argument order Token, Custnum, PaymentMethodID must match the parameter list used
        ' for serialization.
        Me.InvokeAsync("deleteCustomerPaymentMethod", New Object() {Token, Custnum, PaymentMethodID}, Me.deleteCustomerPaymentMethodOperationCompleted, userState)
    End Sub
    
    Private Sub OndeleteCustomerPaymentMethodOperationCompleted(ByVal arg As Object)
        ' Without a handler, the reply is discarded.
        If (Not (Me.deleteCustomerPaymentMethodCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent deleteCustomerPaymentMethodCompleted(Me, New deleteCustomerPaymentMethodCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function deleteProduct(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String) As <System.Xml.Serialization.SoapElementAttribute("deleteProductReturn")> Boolean
        ' Unlike the customer number, ProductRefNum has no integer DataType and goes out as an
        ' ordinary string, so the serializer accepts any text.
        Dim results() As Object = Me.Invoke("deleteProduct", New Object() {Token, ProductRefNum})
        ' Boolean conversion: a Nothing element gives False.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub deleteProductAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String)
        ' Forwards with Nothing as userState.
        Me.deleteProductAsync(Token, ProductRefNum, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub deleteProductAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal userState As Object)
        If (Me.deleteProductOperationCompleted Is Nothing) Then
            Me.deleteProductOperationCompleted = AddressOf Me.OndeleteProductOperationCompleted
        End If
        ' The product reference is sent as plain string text.
        Me.InvokeAsync("deleteProduct", New Object() {Token, ProductRefNum}, Me.deleteProductOperationCompleted, userState)
    End Sub
    
    Private Sub OndeleteProductOperationCompleted(ByVal arg As Object)
        ' Without a handler, the result is dropped.
        If (Not (Me.deleteProductCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent deleteProductCompleted(Me, New deleteProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function deleteProductCategory(ByVal Token As ueSecurityToken, ByVal ProductCategoryRefNum As String) As <System.Xml.Serialization.SoapElementAttribute("deleteProductCategoryReturn")> Boolean
        ' ProductCategoryRefNum is an untyped string like ProductRefNum, so no integer format is
        ' enforced on it.
        Dim results() As Object = Me.Invoke("deleteProductCategory", New Object() {Token, ProductCategoryRefNum})
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub deleteProductCategoryAsync(ByVal Token As ueSecurityToken, ByVal ProductCategoryRefNum As String)
        ' Forwards with Nothing as userState.
        Me.deleteProductCategoryAsync(Token, ProductCategoryRefNum, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub deleteProductCategoryAsync(ByVal Token As ueSecurityToken, ByVal ProductCategoryRefNum As String, ByVal userState As Object)
        If (Me.deleteProductCategoryOperationCompleted Is Nothing) Then
            Me.deleteProductCategoryOperationCompleted = AddressOf Me.OndeleteProductCategoryOperationCompleted
        End If
        ' Starts the category deletion. The Boolean comes back through
        ' deleteProductCategoryCompleted.
        Me.InvokeAsync("deleteProductCategory", New Object() {Token, ProductCategoryRefNum}, Me.deleteProductCategoryOperationCompleted, userState)
    End Sub
    
    Private Sub OndeleteProductCategoryOperationCompleted(ByVal arg As Object)
        ' Without a handler, the result is dropped.
        If (Not (Me.deleteProductCategoryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent deleteProductCategoryCompleted(Me, New deleteProductCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function deleteReceipt(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal ReceiptRefNum As String) As <System.Xml.Serialization.SoapElementAttribute("deleteReceiptReturn")> Boolean
        ' ReceiptRefNum is integer-typed here and in emailTransactionReceipt, so it must be a
        ' digit string. The by-name email variant takes free text instead.
        Dim results() As Object = Me.Invoke("deleteReceipt", New Object() {Token, ReceiptRefNum})
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub deleteReceiptAsync(ByVal Token As ueSecurityToken, ByVal ReceiptRefNum As String)
        ' Forwards with Nothing as userState.
        Me.deleteReceiptAsync(Token, ReceiptRefNum, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub deleteReceiptAsync(ByVal Token As ueSecurityToken, ByVal ReceiptRefNum As String, ByVal userState As Object)
        If (Me.deleteReceiptOperationCompleted Is Nothing) Then
            Me.deleteReceiptOperationCompleted = AddressOf Me.OndeleteReceiptOperationCompleted
        End If
        ' Token and receipt number are the only arguments.
        Me.InvokeAsync("deleteReceipt", New Object() {Token, ReceiptRefNum}, Me.deleteReceiptOperationCompleted, userState)
    End Sub
    
    Private Sub OndeleteReceiptOperationCompleted(ByVal arg As Object)
        ' Without a handler, the reply is discarded.
        If (Not (Me.deleteReceiptCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent deleteReceiptCompleted(Me, New deleteReceiptCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function disableCustomer(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String) As <System.Xml.Serialization.SoapElementAttribute("disableCustomerReturn")> Boolean
        ' Mirrors enableCustomer: the same token and integer-typed CustNum, with a Boolean reply.
        Dim results() As Object = Me.Invoke("disableCustomer", New Object() {Token, CustNum})
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub disableCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String)
        ' Forwards with Nothing as userState.
        Me.disableCustomerAsync(Token, CustNum, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub disableCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal userState As Object)
        If (Me.disableCustomerOperationCompleted Is Nothing) Then
            Me.disableCustomerOperationCompleted = AddressOf Me.OndisableCustomerOperationCompleted
        End If
        ' Starts the call. The result is delivered through disableCustomerCompleted.
        Me.InvokeAsync("disableCustomer", New Object() {Token, CustNum}, Me.disableCustomerOperationCompleted, userState)
    End Sub
    
    Private Sub OndisableCustomerOperationCompleted(ByVal arg As Object)
        ' Without a handler, the result is dropped.
        If (Not (Me.disableCustomerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent disableCustomerCompleted(Me, New disableCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function emailTransactionReceipt(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal ReceiptRefNum As String, ByVal Email As String) As <System.Xml.Serialization.SoapElementAttribute("emailTransactionReceiptReturn")> Boolean
        ' Two integer-typed identifiers are followed by a free-text Email, in the order RefNum,
        ' ReceiptRefNum, Email. That order must match the parameter list.
        Dim results() As Object = Me.Invoke("emailTransactionReceipt", New Object() {Token, RefNum, ReceiptRefNum, Email})
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub emailTransactionReceiptAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal ReceiptRefNum As String, ByVal Email As String)
        ' Forwards with Nothing as userState.
        Me.emailTransactionReceiptAsync(Token, RefNum, ReceiptRefNum, Email, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub emailTransactionReceiptAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal ReceiptRefNum As String, ByVal Email As String, ByVal userState As Object)
        If (Me.emailTransactionReceiptOperationCompleted Is Nothing) Then
            Me.emailTransactionReceiptOperationCompleted = AddressOf Me.OnemailTransactionReceiptOperationCompleted
        End If
        ' The array carries the same four values, in the same order, as the blocking call.
        Me.InvokeAsync("emailTransactionReceipt", New Object() {Token, RefNum, ReceiptRefNum, Email}, Me.emailTransactionReceiptOperationCompleted, userState)
    End Sub
    
    Private Sub OnemailTransactionReceiptOperationCompleted(ByVal arg As Object)
        ' Without a handler, the reply is discarded.
        If (Not (Me.emailTransactionReceiptCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent emailTransactionReceiptCompleted(Me, New emailTransactionReceiptCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function emailTransactionReceiptByName(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal ReceiptName As String, ByVal Email As String) As <System.Xml.Serialization.SoapElementAttribute("emailTransactionReceiptByNameReturn")> Boolean
        ' The shape matches emailTransactionReceipt, except that the third argument is a receipt
        ' name sent as plain text instead of an integer-typed receipt reference.
        Dim results() As Object = Me.Invoke("emailTransactionReceiptByName", New Object() {Token, RefNum, ReceiptName, Email})
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub emailTransactionReceiptByNameAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal ReceiptName As String, ByVal Email As String)
        ' Forwards with Nothing as userState.
        Me.emailTransactionReceiptByNameAsync(Token, RefNum, ReceiptName, Email, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub emailTransactionReceiptByNameAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal ReceiptName As String, ByVal Email As String, ByVal userState As Object)
        If (Me.emailTransactionReceiptByNameOperationCompleted Is Nothing) Then
            Me.emailTransactionReceiptByNameOperationCompleted = AddressOf Me.OnemailTransactionReceiptByNameOperationCompleted
        End If
        ' The receipt is chosen by ReceiptName, so no integer format applies to it.
        Me.InvokeAsync("emailTransactionReceiptByName", New Object() {Token, RefNum, ReceiptName, Email}, Me.emailTransactionReceiptByNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnemailTransactionReceiptByNameOperationCompleted(ByVal arg As Object)
        ' Without a handler, the result is dropped.
        If (Not (Me.emailTransactionReceiptByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent emailTransactionReceiptByNameCompleted(Me, New emailTransactionReceiptByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function enableCustomer(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String) As <System.Xml.Serialization.SoapElementAttribute("enableCustomerReturn")> Boolean
        ' Only the token and the integer-typed customer number are sent, and the reply converts to
        ' Boolean with Nothing giving False.
        Dim results() As Object = Me.Invoke("enableCustomer", New Object() {Token, CustNum})
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub enableCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String)
        ' Forwards with Nothing as userState.
        Me.enableCustomerAsync(Token, CustNum, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub enableCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal userState As Object)
        If (Me.enableCustomerOperationCompleted Is Nothing) Then
            Me.enableCustomerOperationCompleted = AddressOf Me.OnenableCustomerOperationCompleted
        End If
        ' Starts the call. The Boolean arrives through enableCustomerCompleted.
        Me.InvokeAsync("enableCustomer", New Object() {Token, CustNum}, Me.enableCustomerOperationCompleted, userState)
    End Sub
    
    Private Sub OnenableCustomerOperationCompleted(ByVal arg As Object)
        ' Without a handler, the result is dropped.
        If (Not (Me.enableCustomerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent enableCustomerCompleted(Me, New enableCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function getAccountDetails(ByVal Token As ueSecurityToken) As <System.Xml.Serialization.SoapElementAttribute("getAccountDetailsReturn")> AccountDetails
        ' Only the token is sent, and the reply is deserialized into AccountDetails.
        Dim results() As Object = Me.Invoke("getAccountDetails", New Object() {Token})
        Return CType(results(0),AccountDetails)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getAccountDetailsAsync(ByVal Token As ueSecurityToken)
        ' Forwards with Nothing as userState.
        Me.getAccountDetailsAsync(Token, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getAccountDetailsAsync(ByVal Token As ueSecurityToken, ByVal userState As Object)
        If (Me.getAccountDetailsOperationCompleted Is Nothing) Then
            Me.getAccountDetailsOperationCompleted = AddressOf Me.OngetAccountDetailsOperationCompleted
        End If
        ' The argument array holds the single token.
        Me.InvokeAsync("getAccountDetails", New Object() {Token}, Me.getAccountDetailsOperationCompleted, userState)
    End Sub
    
    Private Sub OngetAccountDetailsOperationCompleted(ByVal arg As Object)
        ' Without a handler, the account details are discarded.
        If (Not (Me.getAccountDetailsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getAccountDetailsCompleted(Me, New getAccountDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function getBankList(ByVal Token As ueSecurityToken) As <System.Xml.Serialization.SoapElementAttribute("getBankListDetailsReturn")> Bank()
        ' The reply element is mapped under the name getBankListDetailsReturn rather than
        ' getBankListReturn. The deserializer matches that name, so it has to stay in step with
        ' the service's reply.
        Dim results() As Object = Me.Invoke("getBankList", New Object() {Token})
        ' CType on an array of the same element type is a reference conversion, so this returns
        ' the deserialized Bank array itself, or Nothing if none came back.
        Return CType(results(0),Bank())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getBankListAsync(ByVal Token As ueSecurityToken)
        ' Forwards with Nothing as userState.
        Me.getBankListAsync(Token, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getBankListAsync(ByVal Token As ueSecurityToken, ByVal userState As Object)
        If (Me.getBankListOperationCompleted Is Nothing) Then
            Me.getBankListOperationCompleted = AddressOf Me.OngetBankListOperationCompleted
        End If
        ' Only the token is sent, and the Bank array arrives through getBankListCompleted.
        Me.InvokeAsync("getBankList", New Object() {Token}, Me.getBankListOperationCompleted, userState)
    End Sub
    
    Private Sub OngetBankListOperationCompleted(ByVal arg As Object)
        ' Without a handler, the bank list is discarded.
        If (Not (Me.getBankListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results index 0 holds the Bank array when Error is Nothing and Cancelled is False.
            RaiseEvent getBankListCompleted(Me, New getBankListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
