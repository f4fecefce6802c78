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
    Public Function runQuickSale(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal Details As TransactionDetail, ByVal AuthOnly As Boolean) As <System.Xml.Serialization.SoapElementAttribute("runQuickSaleReturn")> TransactionResponse
        ' Invoke finds this method's SOAP attributes by the name string, so the string must
        ' match the method name exactly. The array order must match the parameter order,
        ' because RPC encoding sends the values by position.
        Dim results() As Object = Me.Invoke("runQuickSale", New Object() {Token, RefNum, Details, AuthOnly})
        ' The return value is always the first element of results. CType throws if the reply
        ' holds another type and yields Nothing if the reply value is empty.
        Return CType(results(0),TransactionResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub runQuickSaleAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal Details As TransactionDetail, ByVal AuthOnly As Boolean)
        ' This overload passes Nothing as userState. The base class tracks pending calls by
        ' userState, so starting a second call while one with the same state is still pending
        ' throws. Pass a distinct state object for overlapping calls.
        Me.runQuickSaleAsync(Token, RefNum, Details, AuthOnly, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub runQuickSaleAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal Details As TransactionDetail, ByVal AuthOnly As Boolean, ByVal userState As Object)
        ' The delegate field belongs to this proxy instance and is shared by every
        ' runQuickSaleAsync call made on it. It is created only on the first asynchronous call, so
        ' a proxy that is used only through runQuickSale never assigns it.
        If (Me.runQuickSaleOperationCompleted Is Nothing) Then
            ' AddressOf creates a new delegate each time, so the check keeps one instance per
            ' operation.
            Me.runQuickSaleOperationCompleted = AddressOf Me.OnrunQuickSaleOperationCompleted
        End If
        ' InvokeAsync returns at once. The completion callback is posted to the
        ' synchronization context captured here, so in Windows Forms the event fires on the UI
        ' thread when the call starts from that thread.
        Me.InvokeAsync("runQuickSale", New Object() {Token, RefNum, Details, AuthOnly}, Me.runQuickSaleOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs on the context captured by InvokeAsync, after the call finishes, fails or is
    ''' cancelled.
    ''' </summary>
    Private Sub OnrunQuickSaleOperationCompleted(ByVal arg As Object)
        ' With no subscriber the result and any error are dropped, so a failed background call
        ' goes unnoticed unless an event handler is attached.
        If (Not (Me.runQuickSaleCompletedEvent) Is Nothing) Then
            ' The base class always passes InvokeCompletedEventArgs here, so this cast only
            ' fails if another caller invokes the method.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are copied so the handler can tell which call
            ' finished and whether Results can be read.
            RaiseEvent runQuickSaleCompleted(Me, New runQuickSaleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function runQuickCredit(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal Details As TransactionDetail) As <System.Xml.Serialization.SoapElementAttribute("runQuickCreditReturn")> TransactionResponse
        ' The array order must match the parameter list, as the values are sent by position.
        Dim results() As Object = Me.Invoke("runQuickCredit", New Object() {Token, RefNum, Details})
        ' When the service answers with a SOAP fault, Invoke throws a SoapException before this
        ' line is reached, and transport failures throw a WebException, so a value returned here
        ' always comes from a reply the client could read.
        Return CType(results(0),TransactionResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub runQuickCreditAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal Details As TransactionDetail)
        ' Passing Nothing as userState means a runQuickCreditCompleted handler sees Nothing in
        ' UserState, so it cannot tell this call apart from another credit started the same way.
        Me.runQuickCreditAsync(Token, RefNum, Details, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub runQuickCreditAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal Details As TransactionDetail, ByVal userState As Object)
        ' This is the same lazy setup as in runQuickSaleAsync, but with a field of its own, so
        ' each operation on one proxy keeps a separate callback.
        If (Me.runQuickCreditOperationCompleted Is Nothing) Then
            ' AddressOf builds a SendOrPostCallback here, which is the delegate type InvokeAsync
            ' expects. The delegate is bound to this instance, so the callback can raise this
            ' instance's event.
            Me.runQuickCreditOperationCompleted = AddressOf Me.OnrunQuickCreditOperationCompleted
        End If
        ' A distinct userState lets the base class CancelAsync method target this credit alone. A
        ' cancelled call still reaches OnrunQuickCreditOperationCompleted, with Cancelled set to
        ' True.
        Me.InvokeAsync("runQuickCredit", New Object() {Token, RefNum, Details}, Me.runQuickCreditOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once for each started runQuickCreditAsync call, whether it succeeded, failed or was
    ''' cancelled, on the context captured when the call started.
    ''' </summary>
    Private Sub OnrunQuickCreditOperationCompleted(ByVal arg As Object)
        ' Visual Basic generates runQuickCreditCompletedEvent as the hidden field behind the
        ' runQuickCreditCompleted event, and it stays Nothing while no handler is attached. Is
        ' binds tighter than Not, so this reads Not (field Is Nothing). RaiseEvent would also do
        ' nothing without handlers, so the test only saves the cast and the new event arguments.
        If (Not (Me.runQuickCreditCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array is handed over without conversion, so no cast to
            ' TransactionResponse happens in this method.
            RaiseEvent runQuickCreditCompleted(Me, New runQuickCreditCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function runAuthOnly(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject) As <System.Xml.Serialization.SoapElementAttribute("runAuthOnlyReturn")> TransactionResponse
        ' Only two values are sent, the token first, in the order the service expects.
        Dim results() As Object = Me.Invoke("runAuthOnly", New Object() {Token, Params})
        ' Invoke blocks the calling thread until the reply arrives or the base class Timeout
        ' elapses, which is 100 seconds by default. Calling this from a UI thread can therefore
        ' freeze the window for that long, and runAuthOnlyAsync avoids the block.
        Return CType(results(0),TransactionResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub runAuthOnlyAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject)
        ' Forwards every argument unchanged and adds only a Nothing userState, as every shorter
        ' Async overload in this class does.
        Me.runAuthOnlyAsync(Token, Params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub runAuthOnlyAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject, ByVal userState As Object)
        If (Me.runAuthOnlyOperationCompleted Is Nothing) Then
            Me.runAuthOnlyOperationCompleted = AddressOf Me.OnrunAuthOnlyOperationCompleted
        End If
        ' The name string and the order Token, Params match the synchronous runAuthOnly, so both
        ' paths send the same message to the same operation.
        Me.InvokeAsync("runAuthOnly", New Object() {Token, Params}, Me.runAuthOnlyOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Each operation has its own callback and event, so a handler attached to runAuthOnlyCompleted
    ''' only hears about runAuthOnlyAsync calls, never about runSale or the other operations.
    ''' </summary>
    Private Sub OnrunAuthOnlyOperationCompleted(ByVal arg As Object)
        If (Not (Me.runAuthOnlyCompletedEvent) Is Nothing) Then
            ' The cast relies on the base class passing InvokeCompletedEventArgs.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers run on the captured context, so slow work in a runAuthOnlyCompleted handler
            ' holds up that thread, such as the UI thread, until it returns.
            RaiseEvent runAuthOnlyCompleted(Me, New runAuthOnlyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function runSale(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject) As <System.Xml.Serialization.SoapElementAttribute("runSaleReturn")> TransactionResponse
        ' runAuthOnly, runSale, runCheckSale and runTransaction send the same two values and
        ' return the same type, and only the name string differs. A wrong name here would call
        ' another operation and still compile.
        Dim results() As Object = Me.Invoke("runSale", New Object() {Token, Params})
        Return CType(results(0),TransactionResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub runSaleAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject)
        Me.runSaleAsync(Token, Params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub runSaleAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject, ByVal userState As Object)
        If (Me.runSaleOperationCompleted Is Nothing) Then
            Me.runSaleOperationCompleted = AddressOf Me.OnrunSaleOperationCompleted
        End If
        ' InvokeAsync returns before any reply. Service faults do not throw here but arrive
        ' through Error in runSaleCompleted, so code after this call cannot assume the sale went
        ' through.
        Me.InvokeAsync("runSale", New Object() {Token, Params}, Me.runSaleOperationCompleted, userState)
    End Sub
    
    Private Sub OnrunSaleOperationCompleted(ByVal arg As Object)
        If (Not (Me.runSaleCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is True when the call was stopped through CancelAsync. A handler that sees
            ' Cancelled, or an Error that is not Nothing, should not read the result.
            RaiseEvent runSaleCompleted(Me, New runSaleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function runCheckSale(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject) As <System.Xml.Serialization.SoapElementAttribute("runCheckSaleReturn")> TransactionResponse
        ' Nothing in this method marks the request as a check payment except the operation name.
        ' Params is passed to Invoke as given, and its fields are not checked.
        Dim results() As Object = Me.Invoke("runCheckSale", New Object() {Token, Params})
        Return CType(results(0),TransactionResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub runCheckSaleAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject)
        ' Forwards Token and Params unchanged with Nothing as userState. Use the three-argument
        ' overload to match replies to requests when several check sales run at once.
        Me.runCheckSaleAsync(Token, Params, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub runCheckSaleAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject, ByVal userState As Object)
        If (Me.runCheckSaleOperationCompleted Is Nothing) Then
            Me.runCheckSaleOperationCompleted = AddressOf Me.OnrunCheckSaleOperationCompleted
        End If
        ' runCheckSaleAsync and runSaleAsync can both be pending on one proxy, because each
        ' reports through its own callback and event.
        Me.InvokeAsync("runCheckSale", New Object() {Token, Params}, Me.runCheckSaleOperationCompleted, userState)
    End Sub
    
    Private Sub OnrunCheckSaleOperationCompleted(ByVal arg As Object)
        If (Not (Me.runCheckSaleCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Me is passed as sender, so a handler attached to several proxy instances can tell
            ' which one completed.
            RaiseEvent runCheckSaleCompleted(Me, New runCheckSaleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function runTransaction(ByVal Token As ueSecurityToken, ByVal Parameters As TransactionRequestObject) As <System.Xml.Serialization.SoapElementAttribute("runTransactionReturn")> TransactionResponse
        ' runTransaction uses the same request type as runSale. The service chooses the
        ' operation from the name string sent here.
        Dim results() As Object = Me.Invoke("runTransaction", New Object() {Token, Parameters})
        ' Unlike runTransactionAPI, which takes an array of FieldValue entries, this call sends a
        ' single TransactionRequestObject along with the token.
        Return CType(results(0),TransactionResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub runTransactionAsync(ByVal Token As ueSecurityToken, ByVal Parameters As TransactionRequestObject)
        ' Forwards Parameters unchanged. Callers that need to match each runTransactionCompleted
        ' event to its request should use the overload with userState and pass a distinct object
        ' per call.
        Me.runTransactionAsync(Token, Parameters, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub runTransactionAsync(ByVal Token As ueSecurityToken, ByVal Parameters As TransactionRequestObject, ByVal userState As Object)
        If (Me.runTransactionOperationCompleted Is Nothing) Then
            Me.runTransactionOperationCompleted = AddressOf Me.OnrunTransactionOperationCompleted
        End If
        Me.InvokeAsync("runTransaction", New Object() {Token, Parameters}, Me.runTransactionOperationCompleted, userState)
    End Sub
    
    Private Sub OnrunTransactionOperationCompleted(ByVal arg As Object)
        If (Not (Me.runTransactionCompletedEvent) Is Nothing) Then
            ' The cast is the same as in every other completion callback here. arg is typed Object
            ' only because SendOrPostCallback passes its state that way.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only the runTransactionCompleted event is raised and no value is stored on the
            ' proxy, so the handler is the only place where this call's reply can be read.
            RaiseEvent runTransactionCompleted(Me, New runTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function runTransactionAPI(ByVal Token As ueSecurityToken, ByVal Parameters() As FieldValue) As <System.Xml.Serialization.SoapElementAttribute("runTransactionAPIReturn")> TransactionResponse
        ' The array is sent as one argument, so an empty array still makes a request.
        Dim results() As Object = Me.Invoke("runTransactionAPI", New Object() {Token, Parameters})
        ' The FieldValue entries travel as one SOAP-encoded array argument, in their array order.
        ' No entry is checked or reordered by the client.
        Return CType(results(0),TransactionResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub runTransactionAPIAsync(ByVal Token As ueSecurityToken, ByVal Parameters() As FieldValue)
        Me.runTransactionAPIAsync(Token, Parameters, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub runTransactionAPIAsync(ByVal Token As ueSecurityToken, ByVal Parameters() As FieldValue, ByVal userState As Object)
        If (Me.runTransactionAPIOperationCompleted Is Nothing) Then
            Me.runTransactionAPIOperationCompleted = AddressOf Me.OnrunTransactionAPIOperationCompleted
        End If
        ' The array goes into the argument list as a single element, so InvokeAsync receives two
        ' arguments however many FieldValue entries it holds.
        Me.InvokeAsync("runTransactionAPI", New Object() {Token, Parameters}, Me.runTransactionAPIOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per runTransactionAPIAsync call on the captured context, and raises
    ''' runTransactionAPICompleted only when a handler is attached.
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
        ' A reply with no token makes CType return Nothing, so check the result before use.
        Dim results() As Object = Me.Invoke("saveCard", New Object() {Token, CreditCardData})
        Return CType(results(0),CreditCardToken)
    End Function
    
    '''<remarks/>
    Public Overloads Sub saveCardAsync(ByVal Token As ueSecurityToken, ByVal CreditCardData As CreditCardData)
        Me.saveCardAsync(Token, CreditCardData, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub saveCardAsync(ByVal Token As ueSecurityToken, ByVal CreditCardData As CreditCardData, ByVal userState As Object)
        If (Me.saveCardOperationCompleted Is Nothing) Then
            Me.saveCardOperationCompleted = AddressOf Me.OnsaveCardOperationCompleted
        End If
        ' On this path the CreditCardToken never comes back as a return value. It reaches the
        ' caller only through the saveCardCompleted event arguments.
        Me.InvokeAsync("saveCard", New Object() {Token, CreditCardData}, Me.saveCardOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' When the call fails, for example on a SOAP fault from the service, its event arguments carry
    ''' Error, so a handler must look at Error before expecting a token.
    ''' </summary>
    Private Sub OnsaveCardOperationCompleted(ByVal arg As Object)
        If (Not (Me.saveCardCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results here is the same object array that Invoke returns on the synchronous path,
            ' with the reply value at index 0.
            RaiseEvent saveCardCompleted(Me, New saveCardCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function saveCards(ByVal Token As ueSecurityToken, ByVal CreditCards() As CreditCardData) As <System.Xml.Serialization.SoapElementAttribute("saveCardsReturn")> CreditCardToken()
        ' The reply is an array of tokens. CType returns Nothing if the service sends no
        ' array.
        Dim results() As Object = Me.Invoke("saveCards", New Object() {Token, CreditCards})
        ' Check the returned array for Nothing and for its length before indexing it.
        Return CType(results(0),CreditCardToken())
    End Function
    
    '''<remarks/>
    Public Overloads Sub saveCardsAsync(ByVal Token As ueSecurityToken, ByVal CreditCards() As CreditCardData)
        ' With Nothing as userState, the handler has no way to match a batch of tokens to the
        ' batch of cards it came from unless the three-argument overload is used.
        Me.saveCardsAsync(Token, CreditCards, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub saveCardsAsync(ByVal Token As ueSecurityToken, ByVal CreditCards() As CreditCardData, ByVal userState As Object)
        If (Me.saveCardsOperationCompleted Is Nothing) Then
            Me.saveCardsOperationCompleted = AddressOf Me.OnsaveCardsOperationCompleted
        End If
        ' All cards in CreditCards go out in one request, so a SOAP fault or timeout fails the
        ' call as a whole. The handler then receives one Error for the entire array.
        Me.InvokeAsync("saveCards", New Object() {Token, CreditCards}, Me.saveCardsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per saveCardsAsync call. The handler is the only point where the array of tokens
    ''' for that batch becomes available.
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
        ' All six values are sent by position, so the order must stay Token, Search, MatchAll,
        ' Start, Limit, Sort.
        Dim results() As Object = Me.Invoke("searchBatches", New Object() {Token, Search, MatchAll, Start, Limit, Sort})
        ' Start and Limit are strings typed xsd:integer on the wire, so they should hold
        ' whole-number text such as "0" and "100". Sort has no type constraint and is sent as
        ' plain text.
        Return CType(results(0),BatchSearchResult)
    End Function
    
    '''<remarks/>
    Public Overloads Sub searchBatchesAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String)
        ' Every argument is forwarded in the same order to the seven-argument overload, with
        ' Nothing as userState.
        Me.searchBatchesAsync(Token, Search, MatchAll, Start, Limit, Sort, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub searchBatchesAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String, ByVal userState As Object)
        If (Me.searchBatchesOperationCompleted Is Nothing) Then
            Me.searchBatchesOperationCompleted = AddressOf Me.OnsearchBatchesOperationCompleted
        End If
        ' The same argument order as the synchronous call. A mismatch here would only show up
        ' as an error in the completion event.
        Me.InvokeAsync("searchBatches", New Object() {Token, Search, MatchAll, Start, Limit, Sort}, Me.searchBatchesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises searchBatchesCompleted only. searchBatchesCountAsync has its own callback and event,
    ''' even though it returns the same BatchSearchResult type.
    ''' </summary>
    Private Sub OnsearchBatchesOperationCompleted(ByVal arg As Object)
        If (Not (Me.searchBatchesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler must check Error before reading results, because a failed search
            ' still raises this event.
            RaiseEvent searchBatchesCompleted(Me, New searchBatchesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function searchBatchesCount(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal Sort As String) As <System.Xml.Serialization.SoapElementAttribute("searchBatchesCountReturn")> BatchSearchResult
        ' The count comes back in a BatchSearchResult, the same type searchBatches returns.
        Dim results() As Object = Me.Invoke("searchBatchesCount", New Object() {Token, Search, MatchAll, Start, Limit, Sort})
        ' Its six parameters match searchBatches exactly, including the integer-typed Start and
        ' Limit, so both calls can be built from the same values.
        Return CType(results(0),BatchSearchResult)
    End Function
    
    '''<remarks/>
    Public Overloads Sub searchBatchesCountAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String)
        Me.searchBatchesCountAsync(Token, Search, MatchAll, Start, Limit, Sort, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub searchBatchesCountAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String, ByVal userState As Object)
        If (Me.searchBatchesCountOperationCompleted Is Nothing) Then
            Me.searchBatchesCountOperationCompleted = AddressOf Me.OnsearchBatchesCountOperationCompleted
        End If
        Me.InvokeAsync("searchBatchesCount", New Object() {Token, Search, MatchAll, Start, Limit, Sort}, Me.searchBatchesCountOperationCompleted, userState)
    End Sub
    
    Private Sub OnsearchBatchesCountOperationCompleted(ByVal arg As Object)
        If (Not (Me.searchBatchesCountCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The arguments are built from the base class event data in the same order as in every
            ' other completion callback here: Results, Error, Cancelled, UserState.
            RaiseEvent searchBatchesCountCompleted(Me, New searchBatchesCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function searchCustomerID(ByVal Token As ueSecurityToken, ByVal CustID As String) As <System.Xml.Serialization.SoapElementAttribute("searchCustomerIDReturn", DataType:="integer")> String
        ' The reply is typed xsd:integer but declared as String, so no numeric conversion happens
        ' in the client. Integer.Parse on text above 2147483647 would throw, while Long.Parse
        ' covers larger values.
        Dim results() As Object = Me.Invoke("searchCustomerID", New Object() {Token, CustID})
        ' A reply with no value makes CType return Nothing, so check the result before parsing
        ' it.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub searchCustomerIDAsync(ByVal Token As ueSecurityToken, ByVal CustID As String)
        Me.searchCustomerIDAsync(Token, CustID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub searchCustomerIDAsync(ByVal Token As ueSecurityToken, ByVal CustID As String, ByVal userState As Object)
        If (Me.searchCustomerIDOperationCompleted Is Nothing) Then
            Me.searchCustomerIDOperationCompleted = AddressOf Me.OnsearchCustomerIDOperationCompleted
        End If
        ' CustID goes out as plain text with no DataType, unlike the reply, so this method does
        ' not limit it to digits.
        Me.InvokeAsync("searchCustomerID", New Object() {Token, CustID}, Me.searchCustomerIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnsearchCustomerIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.searchCustomerIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The reply reaches the handler inside Results unconverted, so the same Nothing check
            ' and parsing care apply as on the synchronous path.
            RaiseEvent searchCustomerIDCompleted(Me, New searchCustomerIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function searchCustomers(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal Sort As String) As <System.Xml.Serialization.SoapElementAttribute("searchCustomersReturn")> CustomerSearchResult
        ' The order must stay Token, Search, MatchAll, Start, Limit, Sort to match the
        ' service.
        Dim results() As Object = Me.Invoke("searchCustomers", New Object() {Token, Search, MatchAll, Start, Limit, Sort})
        ' CustomerSearchResult is a different type from BatchSearchResult, although the six
        ' request values have the same shape as for searchBatches.
        Return CType(results(0),CustomerSearchResult)
    End Function
    
    '''<remarks/>
    Public Overloads Sub searchCustomersAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String)
        ' Forwards with Nothing as userState, so the searchCustomersCompleted event arguments
        ' carry no way to match a reply to its search.
        Me.searchCustomersAsync(Token, Search, MatchAll, Start, Limit, Sort, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub searchCustomersAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String, ByVal userState As Object)
        If (Me.searchCustomersOperationCompleted Is Nothing) Then
            Me.searchCustomersOperationCompleted = AddressOf Me.OnsearchCustomersOperationCompleted
        End If
        ' Start, Limit and Sort are passed as the caller's strings. Nothing here checks that Start
        ' and Limit hold integer text before the request is sent.
        Me.InvokeAsync("searchCustomers", New Object() {Token, Search, MatchAll, Start, Limit, Sort}, Me.searchCustomersOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs for searchCustomersAsync calls only, so a search and a count started together on one
    ''' proxy report through two separate events.
    ''' </summary>
    Private Sub OnsearchCustomersOperationCompleted(ByVal arg As Object)
        If (Not (Me.searchCustomersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent searchCustomersCompleted(Me, New searchCustomersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function searchCustomersCount(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal Sort As String) As <System.Xml.Serialization.SoapElementAttribute("searchCustomersCountReturn")> CustomerSearchResult
        ' The order must stay Token, Search, MatchAll, Start, Limit, Sort.
        Dim results() As Object = Me.Invoke("searchCustomersCount", New Object() {Token, Search, MatchAll, Start, Limit, Sort})
        ' searchCustomersCount returns the same CustomerSearchResult type as searchCustomers, so
        ' the caller reads its answer from that object, not from a plain number.
        Return CType(results(0),CustomerSearchResult)
    End Function
    
    '''<remarks/>
    Public Overloads Sub searchCustomersCountAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String)
        Me.searchCustomersCountAsync(Token, Search, MatchAll, Start, Limit, Sort, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub searchCustomersCountAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String, ByVal userState As Object)
        ' This is the same lazy creation as in the other Async overloads. The field keeps one
        ' delegate for every count request this proxy starts.
        If (Me.searchCustomersCountOperationCompleted Is Nothing) Then
            Me.searchCustomersCountOperationCompleted = AddressOf Me.OnsearchCustomersCountOperationCompleted
        End If
        ' The request uses the same six values in the same order as the synchronous
        ' searchCustomersCount, and only the completion path differs.
        Me.InvokeAsync("searchCustomersCount", New Object() {Token, Search, MatchAll, Start, Limit, Sort}, Me.searchCustomersCountOperationCompleted, userState)
    End Sub
    
    Private Sub OnsearchCustomersCountOperationCompleted(ByVal arg As Object)
        If (Not (Me.searchCustomersCountCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A failed searchCustomersCount call reaches the handler only through Error in these
            ' arguments, and this callback does not rethrow it.
            RaiseEvent searchCustomersCountCompleted(Me, New searchCustomersCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
