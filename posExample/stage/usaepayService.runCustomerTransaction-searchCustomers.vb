' Exposes remote SOAP operations as typed Visual Basic calls, each built from three kinds of
' member: a blocking function, a pair of Async overloads, and a private handler that turns a
' finished call into an event. The blocking function packs its arguments into an Object array in
' parameter order, passes it to Invoke with the operation name, and casts element 0 of the reply
' to the declared return type. The Async overloads hand the same array to InvokeAsync with a
' per-operation callback delegate that is created on first use and kept in a field. When the call
' ends, that callback copies the InvokeCompletedEventArgs into the operation's own event-argument
' type and raises the matching Completed event, but only while a handler is attached.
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
        ''' Callback for an asynchronous runCheckCredit call. VB backs the runCheckCreditCompleted
        ''' event with a hidden field named runCheckCreditCompletedEvent, which is Nothing while no
        ''' handler is attached. In that case the result is dropped without wrapping. A failed or
        ''' cancelled call still raises the event, with Error or Cancelled set, so a handler sees
        ''' every outcome.
        ''' </summary>
        Private Sub OnrunCheckCreditOperationCompleted(ByVal arg As Object)
            If (Not (Me.runCheckCreditCompletedEvent) Is Nothing) Then
                ' InvokeAsync passes an InvokeCompletedEventArgs as the callback's state object,
                ' so this cast holds for every call routed here. Results, Error, Cancelled and
                ' UserState are forwarded unchanged.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent runCheckCreditCompleted(Me, New runCheckCreditCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function runCustomerTransaction(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal PaymentMethodID As String, ByVal Parameters As CustomerTransactionRequest) As <System.Xml.Serialization.SoapElementAttribute("runCustomerTransactionReturn")> TransactionResponse
            ' Invoke finds the method metadata by the name string, so it must equal this method's
            ' name. It maps the array elements positionally onto the declared parameters.
            ' Reordering either the array or the parameter list would send values under the wrong
            ' elements. CustNum and PaymentMethodID travel as xsd:integer, so each string must
            ' hold integer text such as "12345".
            Dim results() As Object = Me.Invoke("runCustomerTransaction", New Object() {Token, CustNum, PaymentMethodID, Parameters})
            ' Element 0 holds the SOAP return value. A SOAP fault is thrown by Invoke as a
            ' SoapException, so this cast runs only when the server replied normally.
            Return CType(results(0),TransactionResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub runCustomerTransactionAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal PaymentMethodID As String, ByVal Parameters As CustomerTransactionRequest)
            ' Supplies Nothing as userState. Every call started through this overload therefore
            ' reaches the completed handler with the same empty tag, and concurrent calls cannot
            ' be told apart. Use the five-argument overload to tag each one.
            Me.runCustomerTransactionAsync(Token, CustNum, PaymentMethodID, Parameters, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub runCustomerTransactionAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal PaymentMethodID As String, ByVal Parameters As CustomerTransactionRequest, ByVal userState As Object)
            ' The delegate is built once and kept in runCustomerTransactionOperationCompleted.
            ' Later calls reuse that same SendOrPostCallback instead of allocating a new one each
            ' time.
            If (Me.runCustomerTransactionOperationCompleted Is Nothing) Then
                Me.runCustomerTransactionOperationCompleted = AddressOf Me.OnrunCustomerTransactionOperationCompleted
            End If
            ' Returns at once. The callback is posted through the synchronization context current
            ' at this call, so in a UI application the runCustomerTransactionCompleted event fires
            ' on the thread that started the call. The argument array must keep the same order as
            ' in the blocking runCustomerTransaction.
            Me.InvokeAsync("runCustomerTransaction", New Object() {Token, CustNum, PaymentMethodID, Parameters}, Me.runCustomerTransactionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when runCustomerTransaction finishes asynchronously. It raises
        ''' runCustomerTransactionCompleted only if the hidden event field is not Nothing, i.e. a
        ''' handler is attached.
        ''' </summary>
        Private Sub OnrunCustomerTransactionOperationCompleted(ByVal arg As Object)
            If (Not (Me.runCustomerTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results still holds the raw Object array here. Element 0 is the
                ' TransactionResponse that the blocking version would have returned.
                RaiseEvent runCustomerTransactionCompleted(Me, New runCustomerTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function runQuickSale(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal Details As TransactionDetail, ByVal AuthOnly As Boolean) As <System.Xml.Serialization.SoapElementAttribute("runQuickSaleReturn")> TransactionResponse
            ' Four positional arguments. RefNum is a string sent as xsd:integer (for example
            ' "98765"), while AuthOnly goes out as a plain SOAP boolean.
            Dim results() As Object = Me.Invoke("runQuickSale", New Object() {Token, RefNum, Details, AuthOnly})
            ' A reply with no return element makes results(0) Nothing, and CType of Nothing to a
            ' class type yields Nothing rather than throwing.
            Return CType(results(0),TransactionResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub runQuickSaleAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal Details As TransactionDetail, ByVal AuthOnly As Boolean)
            ' Shortcut overload that forwards with a Nothing userState. Completion is reported
            ' only through runQuickSaleCompleted.
            Me.runQuickSaleAsync(Token, RefNum, Details, AuthOnly, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub runQuickSaleAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal Details As TransactionDetail, ByVal AuthOnly As Boolean, ByVal userState As Object)
            ' Lazily binds OnrunQuickSaleOperationCompleted. The check matters because the field
            ' starts out Nothing and InvokeAsync needs a callback.
            If (Me.runQuickSaleOperationCompleted Is Nothing) Then
                Me.runQuickSaleOperationCompleted = AddressOf Me.OnrunQuickSaleOperationCompleted
            End If
            ' Same array order as runQuickSale: Token, RefNum, Details, AuthOnly.
            Me.InvokeAsync("runQuickSale", New Object() {Token, RefNum, Details, AuthOnly}, Me.runQuickSaleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the generic completion data of a runQuickSale call into
        ''' runQuickSaleCompletedEventArgs. Nothing is raised when no subscriber exists.
        ''' </summary>
        Private Sub OnrunQuickSaleOperationCompleted(ByVal arg As Object)
            If (Not (Me.runQuickSaleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent runQuickSaleCompleted(Me, New runQuickSaleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function runQuickCredit(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal Details As TransactionDetail) As <System.Xml.Serialization.SoapElementAttribute("runQuickCreditReturn")> TransactionResponse
            ' Three arguments, unlike runQuickSale, which adds AuthOnly. RefNum again must be
            ' integer text because of its xsd:integer encoding.
            Dim results() As Object = Me.Invoke("runQuickCredit", New Object() {Token, RefNum, Details})
            Return CType(results(0),TransactionResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub runQuickCreditAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal Details As TransactionDetail)
            ' Forwards to the four-argument overload with userState set to Nothing.
            Me.runQuickCreditAsync(Token, RefNum, Details, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub runQuickCreditAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal Details As TransactionDetail, ByVal userState As Object)
            ' Creates the runQuickCredit callback on the first asynchronous call only. Later calls
            ' find the field already set.
            If (Me.runQuickCreditOperationCompleted Is Nothing) Then
                Me.runQuickCreditOperationCompleted = AddressOf Me.OnrunQuickCreditOperationCompleted
            End If
            ' Starts the request without waiting. The result arrives through
            ' OnrunQuickCreditOperationCompleted.
            Me.InvokeAsync("runQuickCredit", New Object() {Token, RefNum, Details}, Me.runQuickCreditOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises runQuickCreditCompleted when a handler is attached. Errors reach the handler
        ''' through the Error value instead of being thrown here.
        ''' </summary>
        Private Sub OnrunQuickCreditOperationCompleted(ByVal arg As Object)
            If (Not (Me.runQuickCreditCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent runQuickCreditCompleted(Me, New runQuickCreditCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function runAuthOnly(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject) As <System.Xml.Serialization.SoapElementAttribute("runAuthOnlyReturn")> TransactionResponse
            ' runAuthOnly, runSale, runCheckSale and runTransaction all take a token plus one
            ' TransactionRequestObject and return a TransactionResponse. Only the operation name
            ' string differs, and that string alone decides which server operation receives the
            ' same arguments.
            Dim results() As Object = Me.Invoke("runAuthOnly", New Object() {Token, Params})
            ' Casts the single return value. The result type is shared with the other transaction
            ' calls.
            Return CType(results(0),TransactionResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub runAuthOnlyAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject)
            ' Forwards with Nothing as userState.
            Me.runAuthOnlyAsync(Token, Params, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub runAuthOnlyAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject, ByVal userState As Object)
            ' One callback field per operation keeps completions of different operations from
            ' crossing. A runAuthOnly reply always goes to OnrunAuthOnlyOperationCompleted.
            If (Me.runAuthOnlyOperationCompleted Is Nothing) Then
                Me.runAuthOnlyOperationCompleted = AddressOf Me.OnrunAuthOnlyOperationCompleted
            End If
            ' Passes Token and Params in the same two-slot order as the blocking runAuthOnly.
            Me.InvokeAsync("runAuthOnly", New Object() {Token, Params}, Me.runAuthOnlyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Surfaces the finished runAuthOnly call as runAuthOnlyCompleted, carrying the caller's
        ''' userState back unchanged.
        ''' </summary>
        Private Sub OnrunAuthOnlyOperationCompleted(ByVal arg As Object)
            If (Not (Me.runAuthOnlyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent runAuthOnlyCompleted(Me, New runAuthOnlyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function runSale(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject) As <System.Xml.Serialization.SoapElementAttribute("runSaleReturn")> TransactionResponse
            ' Same shape as runAuthOnly. The "runSale" name string selects the server operation.
            Dim results() As Object = Me.Invoke("runSale", New Object() {Token, Params})
            Return CType(results(0),TransactionResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub runSaleAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject)
            ' Uses Nothing as userState.
            Me.runSaleAsync(Token, Params, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub runSaleAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject, ByVal userState As Object)
            ' Caches the runSale completion delegate on first use.
            If (Me.runSaleOperationCompleted Is Nothing) Then
                Me.runSaleOperationCompleted = AddressOf Me.OnrunSaleOperationCompleted
            End If
            ' Non-blocking. The completion is marshalled back through the captured synchronization
            ' context.
            Me.InvokeAsync("runSale", New Object() {Token, Params}, Me.runSaleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps runSale results in runSaleCompletedEventArgs, but only when someone subscribes.
        ''' </summary>
        Private Sub OnrunSaleOperationCompleted(ByVal arg As Object)
            If (Not (Me.runSaleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent runSaleCompleted(Me, New runSaleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function runCheckSale(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject) As <System.Xml.Serialization.SoapElementAttribute("runCheckSaleReturn")> TransactionResponse
            ' Identical argument layout to runSale. The name string is the only thing that
            ' differs.
            Dim results() As Object = Me.Invoke("runCheckSale", New Object() {Token, Params})
            Return CType(results(0),TransactionResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub runCheckSaleAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject)
            ' Forwards with a Nothing userState.
            Me.runCheckSaleAsync(Token, Params, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub runCheckSaleAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject, ByVal userState As Object)
            ' Binds OnrunCheckSaleOperationCompleted the first time an asynchronous runCheckSale
            ' starts.
            If (Me.runCheckSaleOperationCompleted Is Nothing) Then
                Me.runCheckSaleOperationCompleted = AddressOf Me.OnrunCheckSaleOperationCompleted
            End If
            ' Array order Token, Params must match the blocking runCheckSale.
            Me.InvokeAsync("runCheckSale", New Object() {Token, Params}, Me.runCheckSaleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises runCheckSaleCompleted for attached handlers. A cancelled call arrives with
        ''' Cancelled set to True.
        ''' </summary>
        Private Sub OnrunCheckSaleOperationCompleted(ByVal arg As Object)
            If (Not (Me.runCheckSaleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent runCheckSaleCompleted(Me, New runCheckSaleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function runTransaction(ByVal Token As ueSecurityToken, ByVal Parameters As TransactionRequestObject) As <System.Xml.Serialization.SoapElementAttribute("runTransactionReturn")> TransactionResponse
            ' Takes the same TransactionRequestObject as the calls above, under a parameter named
            ' Parameters. The SOAP element names come from these parameter names, so renaming a
            ' parameter changes the request that is sent.
            Dim results() As Object = Me.Invoke("runTransaction", New Object() {Token, Parameters})
            Return CType(results(0),TransactionResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub runTransactionAsync(ByVal Token As ueSecurityToken, ByVal Parameters As TransactionRequestObject)
            ' Forwards with Nothing as userState.
            Me.runTransactionAsync(Token, Parameters, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub runTransactionAsync(ByVal Token As ueSecurityToken, ByVal Parameters As TransactionRequestObject, ByVal userState As Object)
            ' Lazily creates the runTransaction completion callback.
            If (Me.runTransactionOperationCompleted Is Nothing) Then
                Me.runTransactionOperationCompleted = AddressOf Me.OnrunTransactionOperationCompleted
            End If
            ' Sends the request in the background and returns immediately.
            Me.InvokeAsync("runTransaction", New Object() {Token, Parameters}, Me.runTransactionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds runTransactionCompletedEventArgs from the raw completion data, only when a
        ''' handler is attached.
        ''' </summary>
        Private Sub OnrunTransactionOperationCompleted(ByVal arg As Object)
            If (Not (Me.runTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent runTransactionCompleted(Me, New runTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function runTransactionAPI(ByVal Token As ueSecurityToken, ByVal Parameters() As FieldValue) As <System.Xml.Serialization.SoapElementAttribute("runTransactionAPIReturn")> TransactionResponse
            ' Unlike the other transaction calls, the request is an array of FieldValue items
            ' rather than a single object. The whole array is one positional argument.
            Dim results() As Object = Me.Invoke("runTransactionAPI", New Object() {Token, Parameters})
            Return CType(results(0),TransactionResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub runTransactionAPIAsync(ByVal Token As ueSecurityToken, ByVal Parameters() As FieldValue)
            ' Forwards the FieldValue array with a Nothing userState.
            Me.runTransactionAPIAsync(Token, Parameters, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub runTransactionAPIAsync(ByVal Token As ueSecurityToken, ByVal Parameters() As FieldValue, ByVal userState As Object)
            ' Caches the callback for runTransactionAPI.
            If (Me.runTransactionAPIOperationCompleted Is Nothing) Then
                Me.runTransactionAPIOperationCompleted = AddressOf Me.OnrunTransactionAPIOperationCompleted
            End If
            ' The FieldValue array is placed as one element of the outer Object array, not spread
            ' across it, so the call still has exactly two arguments.
            Me.InvokeAsync("runTransactionAPI", New Object() {Token, Parameters}, Me.runTransactionAPIOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises runTransactionAPICompleted when subscribed.
        ''' </summary>
        Private Sub OnrunTransactionAPIOperationCompleted(ByVal arg As Object)
            If (Not (Me.runTransactionAPICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent runTransactionAPICompleted(Me, New runTransactionAPICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function saveCard(ByVal Token As ueSecurityToken, ByVal CreditCardData As CreditCardData) As <System.Xml.Serialization.SoapElementAttribute("saveCardReturn")> CreditCardToken
            ' Returns a CreditCardToken rather than a TransactionResponse. The cast target must
            ' match the declared return type, or it throws InvalidCastException.
            Dim results() As Object = Me.Invoke("saveCard", New Object() {Token, CreditCardData})
            Return CType(results(0),CreditCardToken)
        End Function
        
        '''<remarks/>
        Public Overloads Sub saveCardAsync(ByVal Token As ueSecurityToken, ByVal CreditCardData As CreditCardData)
            ' Forwards with Nothing as userState.
            Me.saveCardAsync(Token, CreditCardData, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub saveCardAsync(ByVal Token As ueSecurityToken, ByVal CreditCardData As CreditCardData, ByVal userState As Object)
            ' Binds the saveCard completion callback once.
            If (Me.saveCardOperationCompleted Is Nothing) Then
                Me.saveCardOperationCompleted = AddressOf Me.OnsaveCardOperationCompleted
            End If
            ' Starts saveCard asynchronously with Token and CreditCardData in declared order.
            Me.InvokeAsync("saveCard", New Object() {Token, CreditCardData}, Me.saveCardOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the finished saveCard call into saveCardCompleted, dropping it when nobody
        ''' listens.
        ''' </summary>
        Private Sub OnsaveCardOperationCompleted(ByVal arg As Object)
            If (Not (Me.saveCardCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent saveCardCompleted(Me, New saveCardCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function saveCards(ByVal Token As ueSecurityToken, ByVal CreditCards() As CreditCardData) As <System.Xml.Serialization.SoapElementAttribute("saveCardsReturn")> CreditCardToken()
            ' The batch counterpart of saveCard: it sends an array of card data and casts the
            ' reply to a CreditCardToken array. The code itself does not tie the reply length to
            ' the input length.
            Dim results() As Object = Me.Invoke("saveCards", New Object() {Token, CreditCards})
            Return CType(results(0),CreditCardToken())
        End Function
        
        '''<remarks/>
        Public Overloads Sub saveCardsAsync(ByVal Token As ueSecurityToken, ByVal CreditCards() As CreditCardData)
            ' Forwards with a Nothing userState.
            Me.saveCardsAsync(Token, CreditCards, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub saveCardsAsync(ByVal Token As ueSecurityToken, ByVal CreditCards() As CreditCardData, ByVal userState As Object)
            ' Creates the saveCards callback on first use.
            If (Me.saveCardsOperationCompleted Is Nothing) Then
                Me.saveCardsOperationCompleted = AddressOf Me.OnsaveCardsOperationCompleted
            End If
            ' The CreditCards array travels as a single argument, next to Token.
            Me.InvokeAsync("saveCards", New Object() {Token, CreditCards}, Me.saveCardsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises saveCardsCompleted for subscribers. Results(0) there is the token array.
        ''' </summary>
        Private Sub OnsaveCardsOperationCompleted(ByVal arg As Object)
            If (Not (Me.saveCardsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent saveCardsCompleted(Me, New saveCardsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function searchBatches(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal Sort As String) As <System.Xml.Serialization.SoapElementAttribute("searchBatchesReturn")> BatchSearchResult
            ' Sends six values in fixed order. Start and Limit are strings encoded as xsd:integer,
            ' so a page request looks like Start "0", Limit "50"; non-numeric text does not fit
            ' that type. MatchAll is a boolean, and Sort is sent as ordinary text.
            Dim results() As Object = Me.Invoke("searchBatches", New Object() {Token, Search, MatchAll, Start, Limit, Sort})
            Return CType(results(0),BatchSearchResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub searchBatchesAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String)
            ' Forwards all six search values with Nothing as userState.
            Me.searchBatchesAsync(Token, Search, MatchAll, Start, Limit, Sort, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub searchBatchesAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String, ByVal userState As Object)
            ' Caches the searchBatches callback.
            If (Me.searchBatchesOperationCompleted Is Nothing) Then
                Me.searchBatchesOperationCompleted = AddressOf Me.OnsearchBatchesOperationCompleted
            End If
            ' The argument array matches the blocking searchBatches exactly.
            Me.InvokeAsync("searchBatches", New Object() {Token, Search, MatchAll, Start, Limit, Sort}, Me.searchBatchesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises searchBatchesCompleted with the BatchSearchResult wrapped in Results.
        ''' </summary>
        Private Sub OnsearchBatchesOperationCompleted(ByVal arg As Object)
            If (Not (Me.searchBatchesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent searchBatchesCompleted(Me, New searchBatchesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function searchBatchesCount(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal Sort As String) As <System.Xml.Serialization.SoapElementAttribute("searchBatchesCountReturn")> BatchSearchResult
            ' Takes the same six arguments and returns the same BatchSearchResult type as
            ' searchBatches. Only the "searchBatchesCount" operation name differs.
            Dim results() As Object = Me.Invoke("searchBatchesCount", New Object() {Token, Search, MatchAll, Start, Limit, Sort})
            Return CType(results(0),BatchSearchResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub searchBatchesCountAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String)
            ' Forwards with a Nothing userState.
            Me.searchBatchesCountAsync(Token, Search, MatchAll, Start, Limit, Sort, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub searchBatchesCountAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String, ByVal userState As Object)
            ' Binds OnsearchBatchesCountOperationCompleted on the first asynchronous call.
            If (Me.searchBatchesCountOperationCompleted Is Nothing) Then
                Me.searchBatchesCountOperationCompleted = AddressOf Me.OnsearchBatchesCountOperationCompleted
            End If
            ' Same six-slot order as the blocking searchBatchesCount.
            Me.InvokeAsync("searchBatchesCount", New Object() {Token, Search, MatchAll, Start, Limit, Sort}, Me.searchBatchesCountOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises searchBatchesCountCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnsearchBatchesCountOperationCompleted(ByVal arg As Object)
            If (Not (Me.searchBatchesCountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent searchBatchesCountCompleted(Me, New searchBatchesCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function searchCustomerID(ByVal Token As ueSecurityToken, ByVal CustID As String) As <System.Xml.Serialization.SoapElementAttribute("searchCustomerIDReturn", DataType:="integer")> String
            ' The return value is declared as a String serialized as xsd:integer, so the reply
            ' arrives as integer text such as "4821" and is not parsed into a number here.
            Dim results() As Object = Me.Invoke("searchCustomerID", New Object() {Token, CustID})
            ' A missing return element gives Nothing, and the cast passes it through as a null
            ' String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub searchCustomerIDAsync(ByVal Token As ueSecurityToken, ByVal CustID As String)
            ' Forwards CustID with Nothing as userState.
            Me.searchCustomerIDAsync(Token, CustID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub searchCustomerIDAsync(ByVal Token As ueSecurityToken, ByVal CustID As String, ByVal userState As Object)
            ' Creates the searchCustomerID callback only once.
            If (Me.searchCustomerIDOperationCompleted Is Nothing) Then
                Me.searchCustomerIDOperationCompleted = AddressOf Me.OnsearchCustomerIDOperationCompleted
            End If
            ' Starts the lookup in the background with Token and CustID in order.
            Me.InvokeAsync("searchCustomerID", New Object() {Token, CustID}, Me.searchCustomerIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises searchCustomerIDCompleted. Results(0) carries the integer text returned by the
        ''' server.
        ''' </summary>
        Private Sub OnsearchCustomerIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.searchCustomerIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent searchCustomerIDCompleted(Me, New searchCustomerIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function searchCustomers(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal Sort As String) As <System.Xml.Serialization.SoapElementAttribute("searchCustomersReturn")> CustomerSearchResult
            ' Same six search arguments as searchBatches, but the reply is cast to
            ' CustomerSearchResult. Start and Limit must hold integer text because of their
            ' xsd:integer encoding.
            Dim results() As Object = Me.Invoke("searchCustomers", New Object() {Token, Search, MatchAll, Start, Limit, Sort})
            Return CType(results(0),CustomerSearchResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub searchCustomersAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String)
            ' Forwards the search values with Nothing as userState.
            Me.searchCustomersAsync(Token, Search, MatchAll, Start, Limit, Sort, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub searchCustomersAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String, ByVal userState As Object)
            ' Lazily binds OnsearchCustomersOperationCompleted as the completion callback for this
            ' operation.
            If (Me.searchCustomersOperationCompleted Is Nothing) Then
                Me.searchCustomersOperationCompleted = AddressOf Me.OnsearchCustomersOperationCompleted
            End If
            ' Returns without waiting. The CustomerSearchResult arrives later through the cached
            ' callback, posted on the caller's synchronization context.
            Me.InvokeAsync("searchCustomers", New Object() {Token, Search, MatchAll, Start, Limit, Sort}, Me.searchCustomersOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
