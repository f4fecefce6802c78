' Client-side proxy calls to a remote SOAP service for searching batches, customers, products and
' transactions, looking up a customer ID, and setting a customer's default payment method. Each
' synchronous function packs its arguments into an object array in parameter order, passes it to
' the inherited Invoke with the operation name, and casts element 0 of the reply array to the
' declared result type. Each asynchronous operation has a short overload that forwards Nothing as
' user state to a longer one. The longer overload caches a completion delegate in a field and
' starts InvokeAsync. When the call finishes, a private handler wraps the outcome in an
' operation-specific event-args object and raises the public completion event, but only if a
' handler is attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace dallanor
    
    Partial Public Class usaepayService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub searchBatchesAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String)
            ' With Nothing as user state, completion events from several overlapping calls of this
            ' overload cannot be told apart by UserState, so use the longer overload when more
            ' than one batch search may be in flight.
            Me.searchBatchesAsync(Token, Search, MatchAll, Start, Limit, Sort, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub searchBatchesAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String, ByVal userState As Object)
            ' The completion delegate is built on first use and kept in a field, so later calls
            ' reuse the same instance instead of creating a new delegate each time.
            If (Me.searchBatchesOperationCompleted Is Nothing) Then
                Me.searchBatchesOperationCompleted = AddressOf Me.OnsearchBatchesOperationCompleted
            End If
            ' InvokeAsync looks up the operation by this name string to find its SOAP mapping, so
            ' the string must match the synchronous method's name exactly. The array is matched to
            ' that method's parameters by position, so its order (Token, Search, MatchAll, Start,
            ' Limit, Sort) must not change.
            Me.InvokeAsync("searchBatches", New Object() {Token, Search, MatchAll, Start, Limit, Sort}, Me.searchBatchesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the finished call from the base protocol and turns it into the typed
        ''' searchBatchesCompleted event.
        ''' </summary>
        Private Sub OnsearchBatchesOperationCompleted(ByVal arg As Object)
            ' searchBatchesCompletedEvent is the backing field the language generates for the
            ' event. It is Nothing when no handler is attached, and then the result, any error and
            ' the cancelled flag are dropped without notice.
            If (Not (Me.searchBatchesCompletedEvent) Is Nothing) Then
                ' The base class hands an InvokeCompletedEventArgs to the callback as a plain
                ' Object, so this cast is what exposes Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four values are passed on unchanged, and Results stays the raw object array
                ' from the reply rather than a typed value.
                RaiseEvent searchBatchesCompleted(Me, New searchBatchesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function searchBatchesCount(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal Sort As String) As <System.Xml.Serialization.SoapElementAttribute("searchBatchesCountReturn")> BatchSearchResult
            ' Invoke sends the request and blocks until the reply arrives, and a server fault
            ' comes back here as an exception, not as a return value. Start and Limit are strings
            ' serialized as integer elements, so they carry whole-number text such as "0" and
            ' "50".
            Dim results() As Object = Me.Invoke("searchBatchesCount", New Object() {Token, Search, MatchAll, Start, Limit, Sort})
            ' Element 0 of the reply array is the value from the searchBatchesCountReturn element,
            ' and this count operation is typed to return a BatchSearchResult rather than a bare
            ' number.
            Return CType(results(0),BatchSearchResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub searchBatchesCountAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String)
            ' Shorthand that supplies Nothing as the user state.
            Me.searchBatchesCountAsync(Token, Search, MatchAll, Start, Limit, Sort, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub searchBatchesCountAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String, ByVal userState As Object)
            ' Same lazy caching as the other operations, but in its own field, so each operation
            ' keeps its own delegate and handler.
            If (Me.searchBatchesCountOperationCompleted Is Nothing) Then
                Me.searchBatchesCountOperationCompleted = AddressOf Me.OnsearchBatchesCountOperationCompleted
            End If
            ' The name and argument order must match searchBatchesCount above, whose attributes
            ' set how Start and Limit are serialized.
            Me.InvokeAsync("searchBatchesCount", New Object() {Token, Search, MatchAll, Start, Limit, Sort}, Me.searchBatchesCountOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an asynchronous count call ends, and converts the base-class outcome into
        ''' searchBatchesCountCompleted.
        ''' </summary>
        Private Sub OnsearchBatchesCountOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the outcome is discarded, including any error, so callers that
            ' start this call should attach a handler first.
            If (Not (Me.searchBatchesCountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded as they are, so a failed call still raises the
                ' event and the handler must check them before reading results.
                RaiseEvent searchBatchesCountCompleted(Me, New searchBatchesCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function searchCustomerID(ByVal Token As ueSecurityToken, ByVal CustID As String) As <System.Xml.Serialization.SoapElementAttribute("searchCustomerIDReturn", DataType:="integer")> String
            ' Only the token and a customer ID string are sent. The reply element is declared
            ' integer-typed but mapped to String, so the number reaches the caller as text and
            ' must be parsed before any arithmetic.
            Dim results() As Object = Me.Invoke("searchCustomerID", New Object() {Token, CustID})
            ' If the reply value is nil, this cast yields Nothing rather than throwing, so callers
            ' should check for Nothing before parsing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub searchCustomerIDAsync(ByVal Token As ueSecurityToken, ByVal CustID As String)
            ' Forwards Nothing as user state.
            Me.searchCustomerIDAsync(Token, CustID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub searchCustomerIDAsync(ByVal Token As ueSecurityToken, ByVal CustID As String, ByVal userState As Object)
            ' Creates this operation's completion delegate once per proxy instance.
            If (Me.searchCustomerIDOperationCompleted Is Nothing) Then
                Me.searchCustomerIDOperationCompleted = AddressOf Me.OnsearchCustomerIDOperationCompleted
            End If
            ' The two-element array must follow the synchronous signature (Token, CustID).
            Me.InvokeAsync("searchCustomerID", New Object() {Token, CustID}, Me.searchCustomerIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnsearchCustomerIDOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the looked-up ID is dropped.
            If (Not (Me.searchCustomerIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event carries the raw Results array, whose first element is the ID text when
                ' the call succeeded.
                RaiseEvent searchCustomerIDCompleted(Me, New searchCustomerIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function searchCustomers(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal Sort As String) As <System.Xml.Serialization.SoapElementAttribute("searchCustomersReturn")> CustomerSearchResult
            ' The six-argument pattern matches the batch search. MatchAll is sent as a Boolean
            ' flag next to the Search criteria, and Sort is passed through as free text.
            Dim results() As Object = Me.Invoke("searchCustomers", New Object() {Token, Search, MatchAll, Start, Limit, Sort})
            ' The reply is cast to CustomerSearchResult, and an empty reply becomes Nothing rather
            ' than an empty result object.
            Return CType(results(0),CustomerSearchResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub searchCustomersAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String)
            ' Forwards Nothing as user state.
            Me.searchCustomersAsync(Token, Search, MatchAll, Start, Limit, Sort, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub searchCustomersAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String, ByVal userState As Object)
            ' Delegate created on the first asynchronous customer search and reused afterwards.
            If (Me.searchCustomersOperationCompleted Is Nothing) Then
                Me.searchCustomersOperationCompleted = AddressOf Me.OnsearchCustomersOperationCompleted
            End If
            ' The argument order matches searchCustomers, because InvokeAsync binds values by
            ' position to that method's parameters.
            Me.InvokeAsync("searchCustomers", New Object() {Token, Search, MatchAll, Start, Limit, Sort}, Me.searchCustomersOperationCompleted, userState)
        End Sub
        
        Private Sub OnsearchCustomersOperationCompleted(ByVal arg As Object)
            ' No handler means the search outcome is silently discarded.
            If (Not (Me.searchCustomersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw outcome to the customer-search event args.
                RaiseEvent searchCustomersCompleted(Me, New searchCustomersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function searchCustomersCount(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal Sort As String) As <System.Xml.Serialization.SoapElementAttribute("searchCustomersCountReturn")> CustomerSearchResult
            ' The count variant takes the same paging and sort arguments as the full customer
            ' search, and they are sent as given.
            Dim results() As Object = Me.Invoke("searchCustomersCount", New Object() {Token, Search, MatchAll, Start, Limit, Sort})
            ' The count is typed as CustomerSearchResult, the same type the full customer search
            ' uses.
            Return CType(results(0),CustomerSearchResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub searchCustomersCountAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String)
            ' Forwards Nothing as user state.
            Me.searchCustomersCountAsync(Token, Search, MatchAll, Start, Limit, Sort, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub searchCustomersCountAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String, ByVal userState As Object)
            ' This operation keeps its own cached delegate, separate from the plain customer
            ' search.
            If (Me.searchCustomersCountOperationCompleted Is Nothing) Then
                Me.searchCustomersCountOperationCompleted = AddressOf Me.OnsearchCustomersCountOperationCompleted
            End If
            ' The name string and argument order must match searchCustomersCount.
            Me.InvokeAsync("searchCustomersCount", New Object() {Token, Search, MatchAll, Start, Limit, Sort}, Me.searchCustomersCountOperationCompleted, userState)
        End Sub
        
        Private Sub OnsearchCustomersCountOperationCompleted(ByVal arg As Object)
            ' The event fires only when at least one handler is attached.
            If (Not (Me.searchCustomersCountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw reply array, error and cancelled flag reach the handler unchanged.
                RaiseEvent searchCustomersCountCompleted(Me, New searchCustomersCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function searchProducts(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal Sort As String) As <System.Xml.Serialization.SoapElementAttribute("searchProductsReturn")> ProductSearchResult
            ' Product search with the same paging arguments, and Start and Limit are integer-typed
            ' on the wire.
            Dim results() As Object = Me.Invoke("searchProducts", New Object() {Token, Search, MatchAll, Start, Limit, Sort})
            ' The first reply element is cast to ProductSearchResult.
            Return CType(results(0),ProductSearchResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub searchProductsAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String)
            ' Forwards Nothing as user state.
            Me.searchProductsAsync(Token, Search, MatchAll, Start, Limit, Sort, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub searchProductsAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String, ByVal userState As Object)
            ' Lazily creates and caches the product-search completion delegate.
            If (Me.searchProductsOperationCompleted Is Nothing) Then
                Me.searchProductsOperationCompleted = AddressOf Me.OnsearchProductsOperationCompleted
            End If
            ' The array is matched by position to the searchProducts parameters.
            Me.InvokeAsync("searchProducts", New Object() {Token, Search, MatchAll, Start, Limit, Sort}, Me.searchProductsOperationCompleted, userState)
        End Sub
        
        Private Sub OnsearchProductsOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the outcome and any error are dropped.
            If (Not (Me.searchProductsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the unchanged outcome to searchProductsCompleted handlers.
                RaiseEvent searchProductsCompleted(Me, New searchProductsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function searchProductsCount(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal Sort As String) As <System.Xml.Serialization.SoapElementAttribute("searchProductsCountReturn")> ProductSearchResult
            ' Same request shape as searchProducts, but sent to the count operation.
            Dim results() As Object = Me.Invoke("searchProductsCount", New Object() {Token, Search, MatchAll, Start, Limit, Sort})
            ' As with the other count calls, the declared result type is the full
            ' ProductSearchResult.
            Return CType(results(0),ProductSearchResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub searchProductsCountAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String)
            ' Forwards Nothing as user state.
            Me.searchProductsCountAsync(Token, Search, MatchAll, Start, Limit, Sort, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub searchProductsCountAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String, ByVal userState As Object)
            ' Separate cached delegate for the product count operation.
            If (Me.searchProductsCountOperationCompleted Is Nothing) Then
                Me.searchProductsCountOperationCompleted = AddressOf Me.OnsearchProductsCountOperationCompleted
            End If
            ' Must use the same name and argument order as searchProductsCount.
            Me.InvokeAsync("searchProductsCount", New Object() {Token, Search, MatchAll, Start, Limit, Sort}, Me.searchProductsCountOperationCompleted, userState)
        End Sub
        
        Private Sub OnsearchProductsCountOperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler exists.
            If (Not (Me.searchProductsCountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the outcome in the product-count event args.
                RaiseEvent searchProductsCountCompleted(Me, New searchProductsCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function searchProductsCustom(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal FieldList() As String, ByVal Format As String, ByVal Sort As String) As <System.Xml.Serialization.SoapElementAttribute("searchProductsCustomReturn")> String
            ' The custom variant inserts FieldList and Format between Limit and Sort. Because
            ' Invoke binds by position, this eight-element order must match the parameter list
            ' exactly, or values land in the wrong parameters.
            Dim results() As Object = Me.Invoke("searchProductsCustom", New Object() {Token, Search, MatchAll, Start, Limit, FieldList, Format, Sort})
            ' The reply is a single String rather than a structured result, so any splitting into
            ' records or fields falls to the caller.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub searchProductsCustomAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal FieldList() As String, ByVal Format As String, ByVal Sort As String)
            ' Forwards all eight arguments and adds Nothing as user state.
            Me.searchProductsCustomAsync(Token, Search, MatchAll, Start, Limit, FieldList, Format, Sort, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub searchProductsCustomAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal FieldList() As String, ByVal Format As String, ByVal Sort As String, ByVal userState As Object)
            ' Lazily creates this operation's delegate.
            If (Me.searchProductsCustomOperationCompleted Is Nothing) Then
                Me.searchProductsCustomOperationCompleted = AddressOf Me.OnsearchProductsCustomOperationCompleted
            End If
            ' The order follows searchProductsCustom: Token, Search, MatchAll, Start, Limit,
            ' FieldList, Format, Sort.
            Me.InvokeAsync("searchProductsCustom", New Object() {Token, Search, MatchAll, Start, Limit, FieldList, Format, Sort}, Me.searchProductsCustomOperationCompleted, userState)
        End Sub
        
        Private Sub OnsearchProductsCustomOperationCompleted(ByVal arg As Object)
            ' Without a handler, the returned text is discarded.
            If (Not (Me.searchProductsCustomCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The text result stays inside the raw Results array passed to the event args.
                RaiseEvent searchProductsCustomCompleted(Me, New searchProductsCustomCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function searchTransactions(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal Sort As String) As <System.Xml.Serialization.SoapElementAttribute("searchTransactionsReturn")> TransactionSearchResult
            ' Transaction search with the common six arguments, and Start and Limit carry
            ' whole-number text.
            Dim results() As Object = Me.Invoke("searchTransactions", New Object() {Token, Search, MatchAll, Start, Limit, Sort})
            ' Casts element 0 to TransactionSearchResult, so a nil reply gives Nothing.
            Return CType(results(0),TransactionSearchResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub searchTransactionsAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String)
            ' Forwards Nothing as user state.
            Me.searchTransactionsAsync(Token, Search, MatchAll, Start, Limit, Sort, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub searchTransactionsAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String, ByVal userState As Object)
            ' Caches the transaction-search delegate on first use.
            If (Me.searchTransactionsOperationCompleted Is Nothing) Then
                Me.searchTransactionsOperationCompleted = AddressOf Me.OnsearchTransactionsOperationCompleted
            End If
            ' Name and order must match searchTransactions for the SOAP mapping to apply.
            Me.InvokeAsync("searchTransactions", New Object() {Token, Search, MatchAll, Start, Limit, Sort}, Me.searchTransactionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnsearchTransactionsOperationCompleted(ByVal arg As Object)
            ' The event fires only for attached handlers, so unobserved calls lose their errors.
            If (Not (Me.searchTransactionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the outcome through to searchTransactionsCompleted.
                RaiseEvent searchTransactionsCompleted(Me, New searchTransactionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function searchTransactionsCount(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal Sort As String) As <System.Xml.Serialization.SoapElementAttribute("searchTransactionsCountReturn")> TransactionSearchResult
            ' The count request has the same shape as the full transaction search.
            Dim results() As Object = Me.Invoke("searchTransactionsCount", New Object() {Token, Search, MatchAll, Start, Limit, Sort})
            ' Typed as TransactionSearchResult, the same type the full transaction search uses.
            Return CType(results(0),TransactionSearchResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub searchTransactionsCountAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String)
            ' Forwards Nothing as user state.
            Me.searchTransactionsCountAsync(Token, Search, MatchAll, Start, Limit, Sort, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub searchTransactionsCountAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String, ByVal userState As Object)
            ' Independent cached delegate for the transaction count.
            If (Me.searchTransactionsCountOperationCompleted Is Nothing) Then
                Me.searchTransactionsCountOperationCompleted = AddressOf Me.OnsearchTransactionsCountOperationCompleted
            End If
            ' Must match searchTransactionsCount in name and argument order.
            Me.InvokeAsync("searchTransactionsCount", New Object() {Token, Search, MatchAll, Start, Limit, Sort}, Me.searchTransactionsCountOperationCompleted, userState)
        End Sub
        
        Private Sub OnsearchTransactionsCountOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when nothing has subscribed.
            If (Not (Me.searchTransactionsCountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the unchanged outcome in the transaction-count event args.
                RaiseEvent searchTransactionsCountCompleted(Me, New searchTransactionsCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function searchTransactionsCustom(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal FieldList() As String, ByVal Format As String, ByVal Sort As String) As <System.Xml.Serialization.SoapElementAttribute("searchTransactionsCustomReturn")> String
            ' Same eight-argument layout as searchProductsCustom, with FieldList and Format before
            ' Sort.
            Dim results() As Object = Me.Invoke("searchTransactionsCustom", New Object() {Token, Search, MatchAll, Start, Limit, FieldList, Format, Sort})
            ' Returns the server's reply as one String, and a nil reply becomes Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub searchTransactionsCustomAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal FieldList() As String, ByVal Format As String, ByVal Sort As String)
            ' Adds Nothing as user state.
            Me.searchTransactionsCustomAsync(Token, Search, MatchAll, Start, Limit, FieldList, Format, Sort, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub searchTransactionsCustomAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal FieldList() As String, ByVal Format As String, ByVal Sort As String, ByVal userState As Object)
            ' Lazily creates this operation's delegate.
            If (Me.searchTransactionsCustomOperationCompleted Is Nothing) Then
                Me.searchTransactionsCustomOperationCompleted = AddressOf Me.OnsearchTransactionsCustomOperationCompleted
            End If
            ' Positional order must mirror searchTransactionsCustom.
            Me.InvokeAsync("searchTransactionsCustom", New Object() {Token, Search, MatchAll, Start, Limit, FieldList, Format, Sort}, Me.searchTransactionsCustomOperationCompleted, userState)
        End Sub
        
        Private Sub OnsearchTransactionsCustomOperationCompleted(ByVal arg As Object)
            ' No handler means the reply text is dropped.
            If (Not (Me.searchTransactionsCustomCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the raw outcome to searchTransactionsCustomCompleted.
                RaiseEvent searchTransactionsCustomCompleted(Me, New searchTransactionsCustomCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function searchCustomersCustom(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal FieldList() As String, ByVal Format As String, ByVal Sort As String) As <System.Xml.Serialization.SoapElementAttribute("searchCustomersCustomReturn")> String
            ' Customer variant of the custom search, with the same positional rule for FieldList,
            ' Format and Sort.
            Dim results() As Object = Me.Invoke("searchCustomersCustom", New Object() {Token, Search, MatchAll, Start, Limit, FieldList, Format, Sort})
            ' The text reply is returned as is, with no parsing done here.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub searchCustomersCustomAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal FieldList() As String, ByVal Format As String, ByVal Sort As String)
            ' Adds Nothing as user state.
            Me.searchCustomersCustomAsync(Token, Search, MatchAll, Start, Limit, FieldList, Format, Sort, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub searchCustomersCustomAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal FieldList() As String, ByVal Format As String, ByVal Sort As String, ByVal userState As Object)
            ' Caches the customer custom-search delegate on first use.
            If (Me.searchCustomersCustomOperationCompleted Is Nothing) Then
                Me.searchCustomersCustomOperationCompleted = AddressOf Me.OnsearchCustomersCustomOperationCompleted
            End If
            ' The order must match searchCustomersCustom exactly.
            Me.InvokeAsync("searchCustomersCustom", New Object() {Token, Search, MatchAll, Start, Limit, FieldList, Format, Sort}, Me.searchCustomersCustomOperationCompleted, userState)
        End Sub
        
        Private Sub OnsearchCustomersCustomOperationCompleted(ByVal arg As Object)
            ' The event is raised only if a handler is attached.
            If (Not (Me.searchCustomersCustomCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes results, error, cancelled flag and user state through unchanged.
                RaiseEvent searchCustomersCustomCompleted(Me, New searchCustomersCustomCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function setDefaultPaymentMethod(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal MethodID As String) As <System.Xml.Serialization.SoapElementAttribute("setDefaultPaymentMethodReturn")> Boolean
            ' CustNum and MethodID are strings serialized as integer elements, so they should hold
            ' whole-number text. They are sent in that order after the token.
            Dim results() As Object = Me.Invoke("setDefaultPaymentMethod", New Object() {Token, CustNum, MethodID})
            ' If the reply carries no value, CType converts Nothing to False, so a False result
            ' alone does not tell a refused change from an empty reply.
            Return CType(results(0),Boolean)
        End Function
        
    End Class
    
End Namespace
