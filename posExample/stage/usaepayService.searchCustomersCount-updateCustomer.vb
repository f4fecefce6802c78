' Exposes remote SOAP operations as methods of a client proxy, each in a blocking form and an
' event-based asynchronous form. A blocking call packs its arguments into an object array in
' declared order, hands it to the inherited Invoke along with the method's own name, and casts the
' first element of the reply to the declared return type. An async call lazily caches one
' completion callback per operation in a field and passes it to the inherited InvokeAsync. That
' callback later raises the matching Completed event with the result, error, cancellation flag and
' caller's state. The attributes fix the wire shape: RPC style, one SOAPAction value shared by
' every operation, the urn:usaepay namespace for request and response, and an explicit name for
' each return element.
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
        ''' Completion callback for the searchCustomers async call. InvokeAsync posts it through the
        ''' synchronization context captured when the call started, so a call begun on a UI thread
        ''' raises its event on that thread.
        ''' </summary>
        Private Sub OnsearchCustomersOperationCompleted(ByVal arg As Object)
            ' Reads the event's implicit backing delegate. With no subscribers, no event-args
            ' object is built and the outcome is dropped, including any error.
            If (Not (Me.searchCustomersCompletedEvent) Is Nothing) Then
                ' The callback delegate only carries an Object. The cast recovers the
                ' InvokeCompletedEventArgs that holds Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the same object array the blocking form reads element 0 from. When
                ' the call failed, the exception is not thrown. It is carried in Error, so
                ' subscribers must check it before touching the result.
                RaiseEvent searchCustomersCompleted(Me, New searchCustomersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' RPC style means the request element is named after the operation, in urn:usaepay, and
        ''' each parameter becomes a child element named after the VB parameter. Renaming Token,
        ''' Search, Start or any other parameter therefore changes the message the server receives.
        ''' Because every operation here sends the same SOAPAction, the server can tell them apart
        ''' only by the request element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function searchCustomersCount(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal Sort As String) As <System.Xml.Serialization.SoapElementAttribute("searchCustomersCountReturn")> CustomerSearchResult
            ' Invoke finds this method's serialization metadata by the string name, so the string
            ' must stay equal to the function's own name. Start and Limit are strings typed as
            ' xsd:integer on the wire, so a value such as "20" is sent unchanged and no Int32
            ' range check happens on this side. A SOAP fault returned by the server is thrown from
            ' here as a SoapException.
            Dim results() As Object = Me.Invoke("searchCustomersCount", New Object() {Token, Search, MatchAll, Start, Limit, Sort})
            ' Element 0 holds the decoded return element. This operation has no output parameters,
            ' so nothing else in the array is used.
            Return CType(results(0),CustomerSearchResult)
        End Function
        
        ''' <summary>
        ''' Convenience overload that forwards a Nothing user state. That leaves CancelAsync no
        ''' distinct token to single out this particular call.
        ''' </summary>
        Public Overloads Sub searchCustomersCountAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String)
            Me.searchCustomersCountAsync(Token, Search, MatchAll, Start, Limit, Sort, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns as soon as the request is queued. The outcome arrives only through the
        ''' searchCustomersCountCompleted event, not as a return value.
        ''' </summary>
        Public Overloads Sub searchCustomersCountAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String, ByVal userState As Object)
            ' The delegate is created on the first async call and kept in the field, so later
            ' calls on the same instance reuse it instead of allocating a new one each time.
            If (Me.searchCustomersCountOperationCompleted Is Nothing) Then
                Me.searchCustomersCountOperationCompleted = AddressOf Me.OnsearchCustomersCountOperationCompleted
            End If
            ' Uses the same operation name and argument order as the blocking form. userState is
            ' handed back untouched in the event args, which lets a caller with several counts in
            ' flight match each completion to its request.
            Me.InvokeAsync("searchCustomersCount", New Object() {Token, Search, MatchAll, Start, Limit, Sort}, Me.searchCustomersCountOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Reached through the delegate that searchCustomersCountAsync caches. It converts the
        ''' framework's generic completion data into the typed args of
        ''' searchCustomersCountCompleted.
        ''' </summary>
        Private Sub OnsearchCustomersCountOperationCompleted(ByVal arg As Object)
            ' If nothing is subscribed, an async count that completes, fails or is cancelled
            ' leaves no trace at all.
            If (Not (Me.searchCustomersCountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes all four completion values straight through, so the Cancelled flag and
                ' Error are seen exactly as the framework reported them.
                RaiseEvent searchCustomersCountCompleted(Me, New searchCustomersCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same RPC shape as searchCustomersCount. The reply is read from the searchProductsReturn
        ''' element and deserialized as a ProductSearchResult.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function searchProducts(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal Sort As String) As <System.Xml.Serialization.SoapElementAttribute("searchProductsReturn")> ProductSearchResult
            ' The array order Token, Search, MatchAll, Start, Limit, Sort maps by position onto
            ' the declared parameters. Swapping Start and Limit in the array would still compile,
            ' since both are String, but would send each value under the other element name.
            Dim results() As Object = Me.Invoke("searchProducts", New Object() {Token, Search, MatchAll, Start, Limit, Sort})
            ' With Option Strict Off, this CType is checked only at run time. A reply that does
            ' not deserialize to ProductSearchResult fails here with InvalidCastException.
            Return CType(results(0),ProductSearchResult)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState. Completions from calls started through this overload
        ''' cannot be told apart by state.
        ''' </summary>
        Public Overloads Sub searchProductsAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String)
            Me.searchProductsAsync(Token, Search, MatchAll, Start, Limit, Sort, Nothing)
        End Sub
        
        ''' <summary>
        ''' The async starter for searchProducts. It takes the same six arguments as the blocking
        ''' form, plus the state object echoed back on completion.
        ''' </summary>
        Public Overloads Sub searchProductsAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String, ByVal userState As Object)
            ' The lazy check runs on every call, but the assignment happens only once per proxy
            ' instance.
            If (Me.searchProductsOperationCompleted Is Nothing) Then
                Me.searchProductsOperationCompleted = AddressOf Me.OnsearchProductsOperationCompleted
            End If
            ' The operation name and argument order must match searchProducts. A mismatch would
            ' pair this call with the wrong method metadata or misplace values.
            Me.InvokeAsync("searchProducts", New Object() {Token, Search, MatchAll, Start, Limit, Sort}, Me.searchProductsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delegate target cached in searchProductsOperationCompleted. It turns the framework's
        ''' completion data into searchProductsCompleted.
        ''' </summary>
        Private Sub OnsearchProductsOperationCompleted(ByVal arg As Object)
            ' No handler means no allocation and no notification, even when the remote call
            ' failed.
            If (Not (Me.searchProductsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState reach the subscriber unchanged alongside the raw
                ' Results array.
                RaiseEvent searchProductsCompleted(Me, New searchProductsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same search, paging and sort arguments as searchProducts. It decodes its
        ''' reply, read from the searchProductsCountReturn element, into the same
        ''' ProductSearchResult type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function searchProductsCount(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal Sort As String) As <System.Xml.Serialization.SoapElementAttribute("searchProductsCountReturn")> ProductSearchResult
            ' The first argument to Invoke must stay "searchProductsCount". With "searchProducts"
            ' the call would use that method's metadata and request element instead.
            Dim results() As Object = Me.Invoke("searchProductsCount", New Object() {Token, Search, MatchAll, Start, Limit, Sort})
            ' The cast target must match the return type declared for this function. The
            ' deserializer builds the object from that declared type.
            Return CType(results(0),ProductSearchResult)
        End Function
        
        ''' <summary>
        ''' Short overload with no user state, for callers that run one count at a time.
        ''' </summary>
        Public Overloads Sub searchProductsCountAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String)
            Me.searchProductsCountAsync(Token, Search, MatchAll, Start, Limit, Sort, Nothing)
        End Sub
        
        ''' <summary>
        ''' Mirrors searchProductsCount asynchronously. The result is delivered later through
        ''' searchProductsCountCompleted.
        ''' </summary>
        Public Overloads Sub searchProductsCountAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String, ByVal userState As Object)
            ' Initialises the cached callback for this operation on first use. Each operation has
            ' its own field, so their callbacks never mix.
            If (Me.searchProductsCountOperationCompleted Is Nothing) Then
                Me.searchProductsCountOperationCompleted = AddressOf Me.OnsearchProductsCountOperationCompleted
            End If
            ' Arguments are listed in the same positional order as the synchronous call. userState
            ' rides along untouched.
            Me.InvokeAsync("searchProductsCount", New Object() {Token, Search, MatchAll, Start, Limit, Sort}, Me.searchProductsCountOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delegate target cached in searchProductsCountOperationCompleted. It raises
        ''' searchProductsCountCompleted.
        ''' </summary>
        Private Sub OnsearchProductsCountOperationCompleted(ByVal arg As Object)
            ' Returns without doing anything when nothing is subscribed.
            If (Not (Me.searchProductsCountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent searchProductsCountCompleted(Me, New searchProductsCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds FieldList and Format between Limit and Sort. The reply is a plain string read from
        ''' searchProductsCustomReturn and returned without parsing, so interpreting it is left to
        ''' the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function searchProductsCustom(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal FieldList() As String, ByVal Format As String, ByVal Sort As String) As <System.Xml.Serialization.SoapElementAttribute("searchProductsCustomReturn")> String
            ' This call has eight arguments. FieldList and Format come before Sort, whereas in the
            ' six-argument searches Sort directly follows Limit, so copying an array from one form
            ' to the other shifts values.
            Dim results() As Object = Me.Invoke("searchProductsCustom", New Object() {Token, Search, MatchAll, Start, Limit, FieldList, Format, Sort})
            ' A string element needs no conversion. If no value came back, the result is Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards all eight arguments and a Nothing user state.
        ''' </summary>
        Public Overloads Sub searchProductsCustomAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal FieldList() As String, ByVal Format As String, ByVal Sort As String)
            Me.searchProductsCustomAsync(Token, Search, MatchAll, Start, Limit, FieldList, Format, Sort, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of searchProductsCustom. The string result arrives in
        ''' searchProductsCustomCompleted.
        ''' </summary>
        Public Overloads Sub searchProductsCustomAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal FieldList() As String, ByVal Format As String, ByVal Sort As String, ByVal userState As Object)
            If (Me.searchProductsCustomOperationCompleted Is Nothing) Then
                Me.searchProductsCustomOperationCompleted = AddressOf Me.OnsearchProductsCustomOperationCompleted
            End If
            ' Keep this array in step with the eight-element array of the blocking call, or the
            ' two forms will send different messages.
            Me.InvokeAsync("searchProductsCustom", New Object() {Token, Search, MatchAll, Start, Limit, FieldList, Format, Sort}, Me.searchProductsCustomOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delegate target cached in searchProductsCustomOperationCompleted.
        ''' </summary>
        Private Sub OnsearchProductsCustomOperationCompleted(ByVal arg As Object)
            ' Skips raising the event, and the args allocation, when there are no subscribers.
            If (Not (Me.searchProductsCustomCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent searchProductsCustomCompleted(Me, New searchProductsCustomCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same six-argument search shape. The reply is read from searchTransactionsReturn and
        ''' decoded as a TransactionSearchResult.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function searchTransactions(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal Sort As String) As <System.Xml.Serialization.SoapElementAttribute("searchTransactionsReturn")> TransactionSearchResult
            ' The string name, the method's own name and the argument order must all stay aligned
            ' for Invoke to serialize correctly.
            Dim results() As Object = Me.Invoke("searchTransactions", New Object() {Token, Search, MatchAll, Start, Limit, Sort})
            ' The runtime cast to TransactionSearchResult fails with InvalidCastException if the
            ' deserialized reply has another type.
            Return CType(results(0),TransactionSearchResult)
        End Function
        
        ''' <summary>
        ''' Forwarding overload with no user state.
        ''' </summary>
        Public Overloads Sub searchTransactionsAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String)
            Me.searchTransactionsAsync(Token, Search, MatchAll, Start, Limit, Sort, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of searchTransactions. Its result is reported through
        ''' searchTransactionsCompleted.
        ''' </summary>
        Public Overloads Sub searchTransactionsAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String, ByVal userState As Object)
            ' Creates the callback delegate on the first call only.
            If (Me.searchTransactionsOperationCompleted Is Nothing) Then
                Me.searchTransactionsOperationCompleted = AddressOf Me.OnsearchTransactionsOperationCompleted
            End If
            ' userState comes back in the event args exactly as passed. It is also the token
            ' CancelAsync uses to cancel this call.
            Me.InvokeAsync("searchTransactions", New Object() {Token, Search, MatchAll, Start, Limit, Sort}, Me.searchTransactionsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delegate target cached in searchTransactionsOperationCompleted.
        ''' </summary>
        Private Sub OnsearchTransactionsOperationCompleted(ByVal arg As Object)
            ' Checks for subscribers before building any event args.
            If (Not (Me.searchTransactionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent searchTransactionsCompleted(Me, New searchTransactionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same argument list as searchTransactions, including Start, Limit and Sort. Its
        ''' reply is read from searchTransactionsCountReturn into a TransactionSearchResult.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function searchTransactionsCount(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal Sort As String) As <System.Xml.Serialization.SoapElementAttribute("searchTransactionsCountReturn")> TransactionSearchResult
            ' Start and Limit are strings typed as xsd:integer, so the caller must supply digit
            ' text such as "0" and "100" rather than numbers.
            Dim results() As Object = Me.Invoke("searchTransactionsCount", New Object() {Token, Search, MatchAll, Start, Limit, Sort})
            ' Element 0 is the deserialized return element.
            Return CType(results(0),TransactionSearchResult)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub searchTransactionsCountAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String)
            Me.searchTransactionsCountAsync(Token, Search, MatchAll, Start, Limit, Sort, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async count over transactions. The outcome is delivered by
        ''' searchTransactionsCountCompleted.
        ''' </summary>
        Public Overloads Sub searchTransactionsCountAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal Sort As String, ByVal userState As Object)
            ' The delegate is allocated once per instance and reused afterwards.
            If (Me.searchTransactionsCountOperationCompleted Is Nothing) Then
                Me.searchTransactionsCountOperationCompleted = AddressOf Me.OnsearchTransactionsCountOperationCompleted
            End If
            ' Operation name and positional order match the blocking searchTransactionsCount.
            Me.InvokeAsync("searchTransactionsCount", New Object() {Token, Search, MatchAll, Start, Limit, Sort}, Me.searchTransactionsCountOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delegate target cached in searchTransactionsCountOperationCompleted.
        ''' </summary>
        Private Sub OnsearchTransactionsCountOperationCompleted(ByVal arg As Object)
            ' An unobserved call ends here, with its result and any error discarded.
            If (Not (Me.searchTransactionsCountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent searchTransactionsCountCompleted(Me, New searchTransactionsCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The transactions variant of the custom search. It has eight arguments, and its string
        ''' reply is read from searchTransactionsCustomReturn and returned unparsed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function searchTransactionsCustom(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal FieldList() As String, ByVal Format As String, ByVal Sort As String) As <System.Xml.Serialization.SoapElementAttribute("searchTransactionsCustomReturn")> String
            ' FieldList is sent as a string array in the sixth position, and Format follows it.
            ' Sort comes last.
            Dim results() As Object = Me.Invoke("searchTransactionsCustom", New Object() {Token, Search, MatchAll, Start, Limit, FieldList, Format, Sort})
            ' Returns the string as received. Nothing if the reply had no value.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Overload with no user state.
        ''' </summary>
        Public Overloads Sub searchTransactionsCustomAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal FieldList() As String, ByVal Format As String, ByVal Sort As String)
            Me.searchTransactionsCustomAsync(Token, Search, MatchAll, Start, Limit, FieldList, Format, Sort, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form. The string result arrives through searchTransactionsCustomCompleted.
        ''' </summary>
        Public Overloads Sub searchTransactionsCustomAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal FieldList() As String, ByVal Format As String, ByVal Sort As String, ByVal userState As Object)
            ' Lazy, once-per-instance creation of this operation's callback.
            If (Me.searchTransactionsCustomOperationCompleted Is Nothing) Then
                Me.searchTransactionsCustomOperationCompleted = AddressOf Me.OnsearchTransactionsCustomOperationCompleted
            End If
            ' Must list the same eight arguments in the same order as searchTransactionsCustom.
            Me.InvokeAsync("searchTransactionsCustom", New Object() {Token, Search, MatchAll, Start, Limit, FieldList, Format, Sort}, Me.searchTransactionsCustomOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delegate target cached in searchTransactionsCustomOperationCompleted.
        ''' </summary>
        Private Sub OnsearchTransactionsCustomOperationCompleted(ByVal arg As Object)
            If (Not (Me.searchTransactionsCustomCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent searchTransactionsCustomCompleted(Me, New searchTransactionsCustomCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The customer variant of the custom search, with the same eight-argument layout. Its
        ''' string reply is read from searchCustomersCustomReturn.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function searchCustomersCustom(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal FieldList() As String, ByVal Format As String, ByVal Sort As String) As <System.Xml.Serialization.SoapElementAttribute("searchCustomersCustomReturn")> String
            ' Invoke serializes each array element under the parameter name at the same position,
            ' so Format must stay seventh and Sort eighth.
            Dim results() As Object = Me.Invoke("searchCustomersCustom", New Object() {Token, Search, MatchAll, Start, Limit, FieldList, Format, Sort})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub searchCustomersCustomAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal FieldList() As String, ByVal Format As String, ByVal Sort As String)
            Me.searchCustomersCustomAsync(Token, Search, MatchAll, Start, Limit, FieldList, Format, Sort, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form. The outcome is reported through searchCustomersCustomCompleted.
        ''' </summary>
        Public Overloads Sub searchCustomersCustomAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, ByVal Start As String, ByVal Limit As String, ByVal FieldList() As String, ByVal Format As String, ByVal Sort As String, ByVal userState As Object)
            If (Me.searchCustomersCustomOperationCompleted Is Nothing) Then
                Me.searchCustomersCustomOperationCompleted = AddressOf Me.OnsearchCustomersCustomOperationCompleted
            End If
            ' The argument order is identical to the blocking searchCustomersCustom.
            Me.InvokeAsync("searchCustomersCustom", New Object() {Token, Search, MatchAll, Start, Limit, FieldList, Format, Sort}, Me.searchCustomersCustomOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delegate target cached in searchCustomersCustomOperationCompleted.
        ''' </summary>
        Private Sub OnsearchCustomersCustomOperationCompleted(ByVal arg As Object)
            If (Not (Me.searchCustomersCustomCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent searchCustomersCustomCompleted(Me, New searchCustomersCustomCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' CustNum and MethodID are strings typed on the wire as xsd:integer. The reply is read
        ''' from setDefaultPaymentMethodReturn as a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function setDefaultPaymentMethod(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal MethodID As String) As <System.Xml.Serialization.SoapElementAttribute("setDefaultPaymentMethodReturn")> Boolean
            ' Only three arguments are sent, in the order Token, CustNum, MethodID.
            Dim results() As Object = Me.Invoke("setDefaultPaymentMethod", New Object() {Token, CustNum, MethodID})
            ' Under VB conversion rules, a Nothing element becomes False. A reply with no value
            ' therefore reads the same as a False result.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with no user state.
        ''' </summary>
        Public Overloads Sub setDefaultPaymentMethodAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal MethodID As String)
            Me.setDefaultPaymentMethodAsync(Token, CustNum, MethodID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form. The Boolean outcome is delivered through setDefaultPaymentMethodCompleted.
        ''' </summary>
        Public Overloads Sub setDefaultPaymentMethodAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal MethodID As String, ByVal userState As Object)
            If (Me.setDefaultPaymentMethodOperationCompleted Is Nothing) Then
                Me.setDefaultPaymentMethodOperationCompleted = AddressOf Me.OnsetDefaultPaymentMethodOperationCompleted
            End If
            ' Keeps the same three-argument order as the blocking call.
            Me.InvokeAsync("setDefaultPaymentMethod", New Object() {Token, CustNum, MethodID}, Me.setDefaultPaymentMethodOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delegate target cached in setDefaultPaymentMethodOperationCompleted.
        ''' </summary>
        Private Sub OnsetDefaultPaymentMethodOperationCompleted(ByVal arg As Object)
            If (Not (Me.setDefaultPaymentMethodCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent setDefaultPaymentMethodCompleted(Me, New setDefaultPaymentMethodCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the token and a CheckOutRequest object, whose members are serialized as nested
        ''' elements. The server's string reply is returned unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function startCheckOut(ByVal Token As ueSecurityToken, ByVal Request As CheckOutRequest) As <System.Xml.Serialization.SoapElementAttribute("startCheckOutReturn")> String
            ' This call has two arguments. The string name must stay "startCheckOut" to match this
            ' function.
            Dim results() As Object = Me.Invoke("startCheckOut", New Object() {Token, Request})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with no user state.
        ''' </summary>
        Public Overloads Sub startCheckOutAsync(ByVal Token As ueSecurityToken, ByVal Request As CheckOutRequest)
            Me.startCheckOutAsync(Token, Request, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form. The string reply arrives through startCheckOutCompleted.
        ''' </summary>
        Public Overloads Sub startCheckOutAsync(ByVal Token As ueSecurityToken, ByVal Request As CheckOutRequest, ByVal userState As Object)
            If (Me.startCheckOutOperationCompleted Is Nothing) Then
                Me.startCheckOutOperationCompleted = AddressOf Me.OnstartCheckOutOperationCompleted
            End If
            ' Argument order matches the blocking startCheckOut.
            Me.InvokeAsync("startCheckOut", New Object() {Token, Request}, Me.startCheckOutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delegate target cached in startCheckOutOperationCompleted.
        ''' </summary>
        Private Sub OnstartCheckOutOperationCompleted(ByVal arg As Object)
            If (Not (Me.startCheckOutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent startCheckOutCompleted(Me, New startCheckOutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' RequestID is an untyped string here, unlike the xsd:integer identifiers elsewhere in
        ''' this file. It precedes the CheckOutRequest in the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function updateCheckOut(ByVal Token As ueSecurityToken, ByVal RequestID As String, ByVal Request As CheckOutRequest) As <System.Xml.Serialization.SoapElementAttribute("updateCheckOutReturn")> String
            ' The order Token, RequestID, Request must match the declaration. Putting Request
            ' before RequestID would fail at serialization because the types would no longer line
            ' up.
            Dim results() As Object = Me.Invoke("updateCheckOut", New Object() {Token, RequestID, Request})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with no user state.
        ''' </summary>
        Public Overloads Sub updateCheckOutAsync(ByVal Token As ueSecurityToken, ByVal RequestID As String, ByVal Request As CheckOutRequest)
            Me.updateCheckOutAsync(Token, RequestID, Request, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form. The string reply arrives through updateCheckOutCompleted.
        ''' </summary>
        Public Overloads Sub updateCheckOutAsync(ByVal Token As ueSecurityToken, ByVal RequestID As String, ByVal Request As CheckOutRequest, ByVal userState As Object)
            If (Me.updateCheckOutOperationCompleted Is Nothing) Then
                Me.updateCheckOutOperationCompleted = AddressOf Me.OnupdateCheckOutOperationCompleted
            End If
            ' Uses the same three positions as the blocking call.
            Me.InvokeAsync("updateCheckOut", New Object() {Token, RequestID, Request}, Me.updateCheckOutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delegate target cached in updateCheckOutOperationCompleted.
        ''' </summary>
        Private Sub OnupdateCheckOutOperationCompleted(ByVal arg As Object)
            If (Not (Me.updateCheckOutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent updateCheckOutCompleted(Me, New updateCheckOutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' CustNum is typed as xsd:integer, and CustomerData is a CustomerObject serialized as
        ''' nested elements. The reply is read from updateCustomerReturn as a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function updateCustomer(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String, ByVal CustomerData As CustomerObject) As <System.Xml.Serialization.SoapElementAttribute("updateCustomerReturn")> Boolean
            ' The three arguments are serialized in declared order under the names Token, CustNum
            ' and CustomerData.
            Dim results() As Object = Me.Invoke("updateCustomer", New Object() {Token, CustNum, CustomerData})
            ' A missing value converts to False, just as in setDefaultPaymentMethod.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with no user state.
        ''' </summary>
        Public Overloads Sub updateCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal CustomerData As CustomerObject)
            Me.updateCustomerAsync(Token, CustNum, CustomerData, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form. The Boolean outcome arrives through updateCustomerCompleted.
        ''' </summary>
        Public Overloads Sub updateCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal CustomerData As CustomerObject, ByVal userState As Object)
            If (Me.updateCustomerOperationCompleted Is Nothing) Then
                Me.updateCustomerOperationCompleted = AddressOf Me.OnupdateCustomerOperationCompleted
            End If
            ' The argument order matches the blocking updateCustomer.
            Me.InvokeAsync("updateCustomer", New Object() {Token, CustNum, CustomerData}, Me.updateCustomerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delegate target cached in updateCustomerOperationCompleted. It raises
        ''' updateCustomerCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnupdateCustomerOperationCompleted(ByVal arg As Object)
            If (Not (Me.updateCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent updateCustomerCompleted(Me, New updateCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
