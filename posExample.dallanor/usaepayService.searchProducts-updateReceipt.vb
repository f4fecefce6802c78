' Wraps remote SOAP RPC operations as methods on the client proxy class: product, transaction and
' customer searches, plus updates to customers, payment methods, products, product categories and
' receipts. Every operation uses the same RPC encoding, namespace and SOAPAction, and every
' argument array begins with the caller's security token. Each synchronous function sends its
' arguments to Invoke under the operation name and casts the first returned value. For most
' operations a short Async overload forwards with a Nothing user state to a full overload, which
' creates a per-operation completion delegate on first use and calls InvokeAsync. A private
' handler then turns the library's completion arguments into that operation's own event.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class usaepayService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function searchProducts(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal Sort As String) As <System.Xml.Serialization.SoapElementAttribute("searchProductsReturn")> ProductSearchResult
        ' Invoke sends the request and blocks until the reply arrives; a server fault or transport
        ' error surfaces as an exception. The array order must match this method's parameter list,
        ' because the RPC message is built by position from that list. Token, Search, MatchAll,
        ' Start, Limit and Sort therefore go out as parts zero to five.
        Dim results() As Object = Me.Invoke("searchProducts", New Object() {Token, Search, MatchAll, Start, Limit, Sort})
        ' The reply's return part is the first element of the results array. If it comes back nil,
        ' the cast yields Nothing, so callers should check the result before reading its members.
        Return CType(results(0),ProductSearchResult)
    End Function
    
    '''<remarks/>
    Public Overloads Sub searchProductsAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String)
        ' Passing Nothing as userState means completion events from this overload carry no state
        ' to tell them apart. Callers that run several searches at once should use the overload
        ' that takes userState instead.
        Me.searchProductsAsync(Token, Search, MatchAll, Start, Limit, Sort, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub searchProductsAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String, ByVal userState As Object)
        ' The completion delegate is created on first use and kept in a field, so later calls
        ' reuse the same instance. If two first calls overlap, both assign a delegate to the same
        ' handler, so the outcome is the same.
        If (Me.searchProductsOperationCompleted Is Nothing) Then
            Me.searchProductsOperationCompleted = AddressOf Me.OnsearchProductsOperationCompleted
        End If
        ' InvokeAsync starts the call and returns at once. The name passed here must match the
        ' synchronous method's name, because the protocol takes its serialization details from
        ' that method. Those details include the integer encoding of Start and Limit, which is
        ' declared only on the synchronous signature. userState travels unchanged to the
        ' completion handler.
        Me.InvokeAsync("searchProducts", New Object() {Token, Search, MatchAll, Start, Limit, Sort}, Me.searchProductsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the library's completion object as a plain Object and raises the typed
    ''' searchProductsCompleted event from it. This is the only route by which async results, errors
    ''' and cancellation reach callers.
    ''' </summary>
    Private Sub OnsearchProductsOperationCompleted(ByVal arg As Object)
        ' searchProductsCompletedEvent is the event's hidden backing delegate. It is Nothing when
        ' no handler is subscribed, and in that case the result, including any error, is dropped
        ' without building event arguments.
        If (Not (Me.searchProductsCompletedEvent) Is Nothing) Then
            ' The cast holds because the protocol hands this callback an InvokeCompletedEventArgs
            ' for each finished InvokeAsync call.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed unchanged into the
            ' operation-specific args, so handlers see exactly what the library reported. A
            ' handler should check Error and Cancelled before using the results.
            RaiseEvent searchProductsCompleted(Me, New searchProductsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function searchProductsCount(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal Sort As String) As <System.Xml.Serialization.SoapElementAttribute("searchProductsCountReturn")> ProductSearchResult
        ' Sends the same six arguments as searchProducts; only the operation name and the expected
        ' return element differ. The array must stay aligned with this method's own parameter list
        ' in the same way.
        Dim results() As Object = Me.Invoke("searchProductsCount", New Object() {Token, Search, MatchAll, Start, Limit, Sort})
        ' The reply is read as a ProductSearchResult, the same type searchProducts returns, not as
        ' a plain number. A nil reply gives Nothing here as well.
        Return CType(results(0),ProductSearchResult)
    End Function
    
    '''<remarks/>
    Public Overloads Sub searchProductsCountAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String)
        ' Forwards with no user state, so concurrent count requests made through this overload
        ' cannot be matched to their completions by state.
        Me.searchProductsCountAsync(Token, Search, MatchAll, Start, Limit, Sort, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub searchProductsCountAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String, ByVal userState As Object)
        ' Each operation keeps its own delegate field. A finished count call is therefore routed
        ' to its own handler and never raises the plain search event.
        If (Me.searchProductsCountOperationCompleted Is Nothing) Then
            Me.searchProductsCountOperationCompleted = AddressOf Me.OnsearchProductsCountOperationCompleted
        End If
        ' The string "searchProductsCount" must match the synchronous method name for the same
        ' reason as in searchProductsAsync; renaming one without the other breaks the async path.
        Me.InvokeAsync("searchProductsCount", New Object() {Token, Search, MatchAll, Start, Limit, Sort}, Me.searchProductsCountOperationCompleted, userState)
    End Sub
    
    Private Sub OnsearchProductsCountOperationCompleted(ByVal arg As Object)
        ' With no subscriber to searchProductsCountCompleted, the finished call ends here and any
        ' error is not surfaced.
        If (Not (Me.searchProductsCountCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the library's results in searchProductsCountCompletedEventArgs so handlers
            ' receive the count call's own argument type.
            RaiseEvent searchProductsCountCompleted(Me, New searchProductsCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function searchProductsCustom(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal FieldList() As String, ByVal Format As String, ByVal Sort As String) As <System.Xml.Serialization.SoapElementAttribute("searchProductsCustomReturn")> String
        ' Sends eight arguments: FieldList, Format and Sort sit at positions five, six and seven,
        ' after Limit. For example, FieldList = {"a", "b"} travels as an encoded string array in
        ' part five. Swapping Format and Sort here would send each value under the other
        ' parameter's name.
        Dim results() As Object = Me.Invoke("searchProductsCustom", New Object() {Token, Search, MatchAll, Start, Limit, FieldList, Format, Sort})
        ' Unlike the typed searches, the reply is one string whose layout the server produces from
        ' Format and FieldList. Callers must parse it themselves, and a nil reply gives Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub searchProductsCustomAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal FieldList() As String, ByVal Format As String, ByVal Sort As String)
        ' Forwards all eight arguments in the same order with a Nothing user state.
        Me.searchProductsCustomAsync(Token, Search, MatchAll, Start, Limit, FieldList, Format, Sort, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub searchProductsCustomAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal FieldList() As String, ByVal Format As String, ByVal Sort As String, ByVal userState As Object)
        ' The delegate for custom product searches is created once and then reused by every later
        ' call to this overload.
        If (Me.searchProductsCustomOperationCompleted Is Nothing) Then
            Me.searchProductsCustomOperationCompleted = AddressOf Me.OnsearchProductsCustomOperationCompleted
        End If
        ' This eight-element array must mirror the synchronous call's array exactly, because both
        ' are serialized from the same method description.
        Me.InvokeAsync("searchProductsCustom", New Object() {Token, Search, MatchAll, Start, Limit, FieldList, Format, Sort}, Me.searchProductsCustomOperationCompleted, userState)
    End Sub
    
    Private Sub OnsearchProductsCustomOperationCompleted(ByVal arg As Object)
        ' No subscriber means the custom search result string is discarded here.
        If (Not (Me.searchProductsCustomCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises searchProductsCustomCompleted with the library's results, error, cancellation
            ' flag and state passed through unchanged.
            RaiseEvent searchProductsCustomCompleted(Me, New searchProductsCustomCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function searchTransactions(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal Sort As String) As <System.Xml.Serialization.SoapElementAttribute("searchTransactionsReturn")> TransactionSearchResult
        ' Same shape as the product search, but aimed at transactions and deserialized as
        ' TransactionSearchResult. Search and Sort pass through without any checks in this proxy.
        Dim results() As Object = Me.Invoke("searchTransactions", New Object() {Token, Search, MatchAll, Start, Limit, Sort})
        ' The first result element is cast to TransactionSearchResult; a nil reply yields Nothing.
        Return CType(results(0),TransactionSearchResult)
    End Function
    
    '''<remarks/>
    Public Overloads Sub searchTransactionsAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String)
        ' Forwards with a Nothing user state to the overload that sets up the completion delegate.
        Me.searchTransactionsAsync(Token, Search, MatchAll, Start, Limit, Sort, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub searchTransactionsAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String, ByVal userState As Object)
        ' Delegate creation is deferred until the first asynchronous transaction search.
        If (Me.searchTransactionsOperationCompleted Is Nothing) Then
            Me.searchTransactionsOperationCompleted = AddressOf Me.OnsearchTransactionsOperationCompleted
        End If
        ' Uses "searchTransactions" as the operation name so the async request is encoded like the
        ' synchronous one, including the integer encoding of Start and Limit.
        Me.InvokeAsync("searchTransactions", New Object() {Token, Search, MatchAll, Start, Limit, Sort}, Me.searchTransactionsOperationCompleted, userState)
    End Sub
    
    Private Sub OnsearchTransactionsOperationCompleted(ByVal arg As Object)
        ' Skips building event arguments when nothing is listening for
        ' searchTransactionsCompleted.
        If (Not (Me.searchTransactionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Hands handlers the raw Results array inside searchTransactionsCompletedEventArgs
            ' along with the error, cancellation flag and state.
            RaiseEvent searchTransactionsCompleted(Me, New searchTransactionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function searchTransactionsCount(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal Sort As String) As <System.Xml.Serialization.SoapElementAttribute("searchTransactionsCountReturn")> TransactionSearchResult
        ' Carries the same six arguments as searchTransactions under the count operation's name.
        Dim results() As Object = Me.Invoke("searchTransactionsCount", New Object() {Token, Search, MatchAll, Start, Limit, Sort})
        ' The reply is read as a TransactionSearchResult, matching the full transaction search
        ' rather than a numeric type.
        Return CType(results(0),TransactionSearchResult)
    End Function
    
    '''<remarks/>
    Public Overloads Sub searchTransactionsCountAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String)
        ' Forwards with no user state.
        Me.searchTransactionsCountAsync(Token, Search, MatchAll, Start, Limit, Sort, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub searchTransactionsCountAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String, ByVal userState As Object)
        ' Creates the count operation's delegate on first use and keeps it for later calls.
        If (Me.searchTransactionsCountOperationCompleted Is Nothing) Then
            Me.searchTransactionsCountOperationCompleted = AddressOf Me.OnsearchTransactionsCountOperationCompleted
        End If
        ' The name and the six-element array must both stay in step with the synchronous
        ' searchTransactionsCount.
        Me.InvokeAsync("searchTransactionsCount", New Object() {Token, Search, MatchAll, Start, Limit, Sort}, Me.searchTransactionsCountOperationCompleted, userState)
    End Sub
    
    Private Sub OnsearchTransactionsCountOperationCompleted(ByVal arg As Object)
        ' A finished count call without subscribers is dropped here.
        If (Not (Me.searchTransactionsCountCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the count-specific event with the library's results passed through.
            RaiseEvent searchTransactionsCountCompleted(Me, New searchTransactionsCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function searchTransactionsCustom(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal FieldList() As String, ByVal Format As String, ByVal Sort As String) As <System.Xml.Serialization.SoapElementAttribute("searchTransactionsCustomReturn")> String
        ' Eight arguments as in searchProductsCustom, with FieldList, Format and Sort after Limit.
        Dim results() As Object = Me.Invoke("searchTransactionsCustom", New Object() {Token, Search, MatchAll, Start, Limit, FieldList, Format, Sort})
        ' Returns the server-formatted string as is; the proxy does no parsing or checking of
        ' Format.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub searchTransactionsCustomAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal FieldList() As String, ByVal Format As String, ByVal Sort As String)
        ' Forwards the eight arguments with a Nothing user state.
        Me.searchTransactionsCustomAsync(Token, Search, MatchAll, Start, Limit, FieldList, Format, Sort, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub searchTransactionsCustomAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal FieldList() As String, ByVal Format As String, ByVal Sort As String, ByVal userState As Object)
        ' Creates the delegate for custom transaction searches once and then reuses it.
        If (Me.searchTransactionsCustomOperationCompleted Is Nothing) Then
            Me.searchTransactionsCustomOperationCompleted = AddressOf Me.OnsearchTransactionsCustomOperationCompleted
        End If
        ' The array must match the synchronous call position by position, since encoding follows
        ' that method's parameter list.
        Me.InvokeAsync("searchTransactionsCustom", New Object() {Token, Search, MatchAll, Start, Limit, FieldList, Format, Sort}, Me.searchTransactionsCustomOperationCompleted, userState)
    End Sub
    
    Private Sub OnsearchTransactionsCustomOperationCompleted(ByVal arg As Object)
        ' Ends silently when no handler is attached to searchTransactionsCustomCompleted.
        If (Not (Me.searchTransactionsCustomCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the results, error, cancellation flag and user state unchanged to handlers.
            RaiseEvent searchTransactionsCustomCompleted(Me, New searchTransactionsCustomCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function searchCustomersCustom(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal FieldList() As String, ByVal Format As String, ByVal Sort As String) As <System.Xml.Serialization.SoapElementAttribute("searchCustomersCustomReturn")> String
        ' The customer search has only this custom form, which returns formatted text. Its eight
        ' arguments follow the same order as the other custom searches.
        Dim results() As Object = Me.Invoke("searchCustomersCustom", New Object() {Token, Search, MatchAll, Start, Limit, FieldList, Format, Sort})
        ' A nil reply gives Nothing; otherwise the caller receives the whole formatted string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub searchCustomersCustomAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal FieldList() As String, ByVal Format As String, ByVal Sort As String)
        ' Forwards with no user state.
        Me.searchCustomersCustomAsync(Token, Search, MatchAll, Start, Limit, FieldList, Format, Sort, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub searchCustomersCustomAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal FieldList() As String, ByVal Format As String, ByVal Sort As String, ByVal userState As Object)
        ' Creates the delegate for custom customer searches on first use.
        If (Me.searchCustomersCustomOperationCompleted Is Nothing) Then
            Me.searchCustomersCustomOperationCompleted = AddressOf Me.OnsearchCustomersCustomOperationCompleted
        End If
        ' The operation name here must stay equal to the synchronous method name so the same
        ' encoding rules apply.
        Me.InvokeAsync("searchCustomersCustom", New Object() {Token, Search, MatchAll, Start, Limit, FieldList, Format, Sort}, Me.searchCustomersCustomOperationCompleted, userState)
    End Sub
    
    Private Sub OnsearchCustomersCustomOperationCompleted(ByVal arg As Object)
        ' Discards the result when nobody subscribes.
        If (Not (Me.searchCustomersCustomCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises searchCustomersCustomCompleted with the library's values passed through.
            RaiseEvent searchCustomersCustomCompleted(Me, New searchCustomersCustomCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function setDefaultPaymentMethod(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal MethodID As String) As <System.Xml.Serialization.SoapElementAttribute("setDefaultPaymentMethodReturn")> Boolean
        ' CustNum and MethodID are strings but encoded as xsd:integer, so they should hold integer
        ' text such as "42" rather than formatted or padded values.
        Dim results() As Object = Me.Invoke("setDefaultPaymentMethod", New Object() {Token, CustNum, MethodID})
        ' CType turns a nil reply into False, so False alone does not show whether the server
        ' refused the change or returned nothing.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub setDefaultPaymentMethodAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal MethodID As String)
        ' Forwards with a Nothing user state.
        Me.setDefaultPaymentMethodAsync(Token, CustNum, MethodID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub setDefaultPaymentMethodAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal MethodID As String, ByVal userState As Object)
        ' Creates the delegate for setting the default payment method once and then reuses it.
        If (Me.setDefaultPaymentMethodOperationCompleted Is Nothing) Then
            Me.setDefaultPaymentMethodOperationCompleted = AddressOf Me.OnsetDefaultPaymentMethodOperationCompleted
        End If
        ' Async calls use the integer encoding declared on the synchronous signature, even though
        ' this overload's parameters carry no attributes.
        Me.InvokeAsync("setDefaultPaymentMethod", New Object() {Token, CustNum, MethodID}, Me.setDefaultPaymentMethodOperationCompleted, userState)
    End Sub
    
    Private Sub OnsetDefaultPaymentMethodOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the Boolean outcome and any error are lost.
        If (Not (Me.setDefaultPaymentMethodCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the library's values in setDefaultPaymentMethodCompletedEventArgs for
            ' handlers.
            RaiseEvent setDefaultPaymentMethodCompleted(Me, New setDefaultPaymentMethodCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function updateCustomer(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String, ByVal CustomerData As CustomerObject) As <System.Xml.Serialization.SoapElementAttribute("updateCustomerReturn")> Boolean
        ' CustNum is integer-encoded as in setDefaultPaymentMethod. CustomerData is sent as an
        ' encoded object built from its public members.
        Dim results() As Object = Me.Invoke("updateCustomer", New Object() {Token, CustNum, CustomerData})
        ' A nil reply becomes False through the Boolean cast.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub updateCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal CustomerData As CustomerObject)
        ' Forwards with no user state.
        Me.updateCustomerAsync(Token, CustNum, CustomerData, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub updateCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal CustomerData As CustomerObject, ByVal userState As Object)
        ' Creates the delegate for customer updates on first use.
        If (Me.updateCustomerOperationCompleted Is Nothing) Then
            Me.updateCustomerOperationCompleted = AddressOf Me.OnupdateCustomerOperationCompleted
        End If
        ' The array order must match the synchronous signature: Token, CustNum, CustomerData.
        Me.InvokeAsync("updateCustomer", New Object() {Token, CustNum, CustomerData}, Me.updateCustomerOperationCompleted, userState)
    End Sub
    
    Private Sub OnupdateCustomerOperationCompleted(ByVal arg As Object)
        ' Drops the completion when no handler is attached.
        If (Not (Me.updateCustomerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises updateCustomerCompleted with the results, error, cancellation flag and state
            ' passed through.
            RaiseEvent updateCustomerCompleted(Me, New updateCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function updateCustomerPaymentMethod(ByVal Token As ueSecurityToken, ByVal PaymentMethod As PaymentMethod, ByVal Verify As Boolean) As <System.Xml.Serialization.SoapElementAttribute("updateCustomerPaymentMethodReturn")> Boolean
        ' Verify is sent as an encoded Boolean beside the PaymentMethod object. No integer
        ' DataType applies to any argument of this call.
        Dim results() As Object = Me.Invoke("updateCustomerPaymentMethod", New Object() {Token, PaymentMethod, Verify})
        ' The Boolean cast maps a nil reply to False.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub updateCustomerPaymentMethodAsync(ByVal Token As ueSecurityToken, ByVal PaymentMethod As PaymentMethod, ByVal Verify As Boolean)
        ' Forwards with a Nothing user state.
        Me.updateCustomerPaymentMethodAsync(Token, PaymentMethod, Verify, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub updateCustomerPaymentMethodAsync(ByVal Token As ueSecurityToken, ByVal PaymentMethod As PaymentMethod, ByVal Verify As Boolean, ByVal userState As Object)
        ' Creates the delegate for payment method updates once and then reuses it.
        If (Me.updateCustomerPaymentMethodOperationCompleted Is Nothing) Then
            Me.updateCustomerPaymentMethodOperationCompleted = AddressOf Me.OnupdateCustomerPaymentMethodOperationCompleted
        End If
        ' The three-element array must stay in the synchronous method's order.
        Me.InvokeAsync("updateCustomerPaymentMethod", New Object() {Token, PaymentMethod, Verify}, Me.updateCustomerPaymentMethodOperationCompleted, userState)
    End Sub
    
    Private Sub OnupdateCustomerPaymentMethodOperationCompleted(ByVal arg As Object)
        ' Ends quietly if nothing listens for the update's completion.
        If (Not (Me.updateCustomerPaymentMethodCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the library's results, error, cancellation flag and state through to
            ' handlers.
            RaiseEvent updateCustomerPaymentMethodCompleted(Me, New updateCustomerPaymentMethodCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function updateProduct(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal Product As Product) As <System.Xml.Serialization.SoapElementAttribute("updateProductReturn")> Boolean
        ' ProductRefNum has no integer DataType, unlike the customer and receipt identifiers, so
        ' it is sent as ordinary string text.
        Dim results() As Object = Me.Invoke("updateProduct", New Object() {Token, ProductRefNum, Product})
        ' The Boolean cast maps a nil reply to False.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub updateProductAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal Product As Product)
        ' Forwards with no user state.
        Me.updateProductAsync(Token, ProductRefNum, Product, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub updateProductAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal Product As Product, ByVal userState As Object)
        ' Creates the delegate for product updates on first use.
        If (Me.updateProductOperationCompleted Is Nothing) Then
            Me.updateProductOperationCompleted = AddressOf Me.OnupdateProductOperationCompleted
        End If
        ' Uses the synchronous method's name so both paths are serialized the same way.
        Me.InvokeAsync("updateProduct", New Object() {Token, ProductRefNum, Product}, Me.updateProductOperationCompleted, userState)
    End Sub
    
    Private Sub OnupdateProductOperationCompleted(ByVal arg As Object)
        ' A finished product update with no subscriber is discarded.
        If (Not (Me.updateProductCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises updateProductCompleted with the library's values.
            RaiseEvent updateProductCompleted(Me, New updateProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function updateProductCategory(ByVal Token As ueSecurityToken, ByVal ProductCategoryRefNum As String, ByVal ProductCategory As ProductCategory) As <System.Xml.Serialization.SoapElementAttribute("updateProductCategoryReturn")> Boolean
        ' ProductCategoryRefNum is sent as plain string text, and the category object follows it
        ' as the third part.
        Dim results() As Object = Me.Invoke("updateProductCategory", New Object() {Token, ProductCategoryRefNum, ProductCategory})
        ' As with the other updates, a nil reply becomes False.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub updateProductCategoryAsync(ByVal Token As ueSecurityToken, ByVal ProductCategoryRefNum As String, ByVal ProductCategory As ProductCategory)
        ' Forwards with a Nothing user state.
        Me.updateProductCategoryAsync(Token, ProductCategoryRefNum, ProductCategory, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub updateProductCategoryAsync(ByVal Token As ueSecurityToken, ByVal ProductCategoryRefNum As String, ByVal ProductCategory As ProductCategory, ByVal userState As Object)
        ' Creates the delegate for category updates once.
        If (Me.updateProductCategoryOperationCompleted Is Nothing) Then
            Me.updateProductCategoryOperationCompleted = AddressOf Me.OnupdateProductCategoryOperationCompleted
        End If
        ' The name and argument order must match updateProductCategory exactly.
        Me.InvokeAsync("updateProductCategory", New Object() {Token, ProductCategoryRefNum, ProductCategory}, Me.updateProductCategoryOperationCompleted, userState)
    End Sub
    
    Private Sub OnupdateProductCategoryOperationCompleted(ByVal arg As Object)
        ' Skips event creation when there is no subscriber.
        If (Not (Me.updateProductCategoryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the results, error, cancellation flag and state to
            ' updateProductCategoryCompleted handlers.
            RaiseEvent updateProductCategoryCompleted(Me, New updateProductCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function updateReceipt(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal ReceiptRefNum As String, ByVal Receipt As Receipt) As <System.Xml.Serialization.SoapElementAttribute("updateReceiptResponseReturn", DataType:="integer")> String
        ' ReceiptRefNum is integer-encoded, so it should hold digits only. The Receipt object is
        ' sent as the third part.
        Dim results() As Object = Me.Invoke("updateReceipt", New Object() {Token, ReceiptRefNum, Receipt})
        ' The return element is named updateReceiptResponseReturn and typed as xsd:integer, yet it
        ' arrives as a String. A caller that needs a number must convert it, for example with
        ' Integer.Parse("15") giving 15.
        Return CType(results(0),String)
    End Function
    
End Class
