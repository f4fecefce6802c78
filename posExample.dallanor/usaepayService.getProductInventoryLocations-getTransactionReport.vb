' Wraps a remote SOAP payment-gateway service in a SoapHttpClientProtocol proxy, with operations
' that read inventory locations, receipts, reports, sessions, currencies, sync logs, system info
' and transactions. Each operation is a blocking function that packs its arguments into an object
' array for Invoke and casts the first returned element to the declared type. Each also has a pair
' of Async subs: the short overload forwards with a Nothing user state, and the long one caches a
' completion delegate in a per-operation field before calling InvokeAsync. That delegate later
' turns the framework's InvokeCompletedEventArgs into a typed event. Every operation sends a
' ueSecurityToken as the first element of its argument array.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class usaepayService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Completion target for an asynchronous inventory-location call, shaped to fit the callback
    ''' that InvokeAsync takes. It receives the framework's completion object typed only as Object.
    ''' </summary>
    Private Sub OngetProductInventoryLocationOperationCompleted(ByVal arg As Object)
        ' The implicit backing field of the event is Nothing while no handler is attached, so this
        ' check skips building the argument object when nobody listens.
        If (Not (Me.getProductInventoryLocationCompletedEvent) Is Nothing) Then
            ' For callbacks passed to InvokeAsync the argument is an InvokeCompletedEventArgs, so
            ' this cast succeeds there; any other object would make it throw InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed unchanged to the typed args. The
            ' framework posts this callback to the synchronization context captured when the call
            ' began, so WinForms handlers run on the UI thread.
            RaiseEvent getProductInventoryLocationCompleted(Me, New getProductInventoryLocationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function getProductInventoryLocations(ByVal Token As ueSecurityToken) As <System.Xml.Serialization.SoapElementAttribute("getProductInventoryLocationsReturn")> ProductInventoryLocation()
        ' Invoke looks up this method's SOAP attributes by the name given, so the string must
        ' match the function name exactly. It blocks until the reply arrives and throws a
        ' SoapException when the server answers with a fault.
        Dim results() As Object = Me.Invoke("getProductInventoryLocations", New Object() {Token})
        ' The reply carries one return part, so element 0 holds the decoded array; if no value
        ' comes back, the cast of Nothing returns Nothing rather than an empty array.
        Return CType(results(0),ProductInventoryLocation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getProductInventoryLocationsAsync(ByVal Token As ueSecurityToken)
        ' Forwards with a Nothing state, so completions from several overlapping calls made this
        ' way cannot be told apart by UserState or cancelled one by one.
        Me.getProductInventoryLocationsAsync(Token, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getProductInventoryLocationsAsync(ByVal Token As ueSecurityToken, ByVal userState As Object)
        ' The delegate field starts as Nothing and is filled only here, on the first asynchronous
        ' call of this operation.
        If (Me.getProductInventoryLocationsOperationCompleted Is Nothing) Then
            ' Later calls reuse the cached delegate instead of allocating a new one each time.
            Me.getProductInventoryLocationsOperationCompleted = AddressOf Me.OngetProductInventoryLocationsOperationCompleted
        End If
        ' The array order must follow the synchronous signature, because the serializer maps
        ' elements to parameters by position. A non-Nothing userState that already belongs to a
        ' pending call makes InvokeAsync throw an ArgumentException, so give each overlapping call
        ' its own state object.
        Me.InvokeAsync("getProductInventoryLocations", New Object() {Token}, Me.getProductInventoryLocationsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per completed getProductInventoryLocationsAsync call, whether it succeeded, failed
    ''' or was cancelled.
    ''' </summary>
    Private Sub OngetProductInventoryLocationsOperationCompleted(ByVal arg As Object)
        ' When no handler is attached, a failed call is dropped without any exception reaching the
        ' caller.
        If (Not (Me.getProductInventoryLocationsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A failure is not thrown here; it travels in invokeArgs.Error for the handler to
            ' inspect.
            RaiseEvent getProductInventoryLocationsCompleted(Me, New getProductInventoryLocationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function getReceipt(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal ReceiptRefNum As String) As <System.Xml.Serialization.SoapElementAttribute("getReceiptReturn")> Receipt
        ' ReceiptRefNum is a .NET String, but its attribute types the element as an XML integer.
        ' The caller's digits are sent as typed text, with no conversion through a .NET numeric
        ' type.
        Dim results() As Object = Me.Invoke("getReceipt", New Object() {Token, ReceiptRefNum})
        ' A missing receipt comes back as Nothing, not as an exception, unless the server sends a
        ' fault instead.
        Return CType(results(0),Receipt)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getReceiptAsync(ByVal Token As ueSecurityToken, ByVal ReceiptRefNum As String)
        ' Example: getReceiptAsync(token, "123") becomes getReceiptAsync(token, "123", Nothing),
        ' which in turn becomes InvokeAsync("getReceipt", {token, "123"}, callback, Nothing).
        Me.getReceiptAsync(Token, ReceiptRefNum, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getReceiptAsync(ByVal Token As ueSecurityToken, ByVal ReceiptRefNum As String, ByVal userState As Object)
        ' Created lazily, so instances that only make synchronous calls never allocate this
        ' delegate.
        If (Me.getReceiptOperationCompleted Is Nothing) Then
            Me.getReceiptOperationCompleted = AddressOf Me.OngetReceiptOperationCompleted
        End If
        ' Returns at once; the Receipt arrives later through OngetReceiptOperationCompleted and
        ' the getReceiptCompleted event.
        Me.InvokeAsync("getReceipt", New Object() {Token, ReceiptRefNum}, Me.getReceiptOperationCompleted, userState)
    End Sub
    
    Private Sub OngetReceiptOperationCompleted(ByVal arg As Object)
        ' Same guard as the other callbacks: no handler, no event argument object.
        If (Not (Me.getReceiptCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args receive the raw Results array, so the receipt sits at element 0 in
            ' the same way as in the synchronous path.
            RaiseEvent getReceiptCompleted(Me, New getReceiptCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function getReceiptByName(ByVal Token As ueSecurityToken, ByVal Name As String) As <System.Xml.Serialization.SoapElementAttribute("getReceiptByNameReturn")> Receipt
        ' Name is sent as an ordinary string element with no integer typing, unlike the
        ' reference-number lookup above.
        Dim results() As Object = Me.Invoke("getReceiptByName", New Object() {Token, Name})
        ' Returns a single Receipt, so the server's reply must decode to that type or the cast
        ' throws.
        Return CType(results(0),Receipt)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getReceiptByNameAsync(ByVal Token As ueSecurityToken, ByVal Name As String)
        ' Passes Nothing as the state, so this overload cannot be singled out later by
        ' CancelAsync.
        Me.getReceiptByNameAsync(Token, Name, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getReceiptByNameAsync(ByVal Token As ueSecurityToken, ByVal Name As String, ByVal userState As Object)
        ' Each operation has its own delegate field, so wiring one operation leaves the others
        ' untouched.
        If (Me.getReceiptByNameOperationCompleted Is Nothing) Then
            Me.getReceiptByNameOperationCompleted = AddressOf Me.OngetReceiptByNameOperationCompleted
        End If
        ' Token and Name go in that order to match the parameter order of getReceiptByName.
        Me.InvokeAsync("getReceiptByName", New Object() {Token, Name}, Me.getReceiptByNameOperationCompleted, userState)
    End Sub
    
    Private Sub OngetReceiptByNameOperationCompleted(ByVal arg As Object)
        ' Skips work when no one subscribes to getReceiptByNameCompleted.
        If (Not (Me.getReceiptByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is true when CancelAsync was called with this call's userState before the
            ' reply arrived.
            RaiseEvent getReceiptByNameCompleted(Me, New getReceiptByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function getReceipts(ByVal Token As ueSecurityToken, ByVal Target As String) As <System.Xml.Serialization.SoapElementAttribute("getReceiptsReturn")> Receipt()
        ' Target is passed as a plain string; this proxy does not validate or change it.
        Dim results() As Object = Me.Invoke("getReceipts", New Object() {Token, Target})
        ' Returns an array, so a reply with no elements may arrive as either an empty array or
        ' Nothing, and callers should handle both.
        Return CType(results(0),Receipt())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getReceiptsAsync(ByVal Token As ueSecurityToken, ByVal Target As String)
        ' Short form for callers that never cancel or correlate completions.
        Me.getReceiptsAsync(Token, Target, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getReceiptsAsync(ByVal Token As ueSecurityToken, ByVal Target As String, ByVal userState As Object)
        ' Checked on every call but assigned only once per proxy instance.
        If (Me.getReceiptsOperationCompleted Is Nothing) Then
            Me.getReceiptsOperationCompleted = AddressOf Me.OngetReceiptsOperationCompleted
        End If
        ' The two-element argument array here must stay in step with the one in the synchronous
        ' getReceipts.
        Me.InvokeAsync("getReceipts", New Object() {Token, Target}, Me.getReceiptsOperationCompleted, userState)
    End Sub
    
    Private Sub OngetReceiptsOperationCompleted(ByVal arg As Object)
        ' Without a handler the completed result is discarded.
        If (Not (Me.getReceiptsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error is set and Results should not be read when the call failed.
            RaiseEvent getReceiptsCompleted(Me, New getReceiptsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function getRegistrationPin(ByVal Token As ueSecurityToken) As <System.Xml.Serialization.SoapElementAttribute("getRegistrationPinReturn")> String
        ' Only the token is sent; the operation takes no other input.
        Dim results() As Object = Me.Invoke("getRegistrationPin", New Object() {Token})
        ' The PIN is returned as a String, not a number, so any leading zeros in the reply are
        ' kept.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getRegistrationPinAsync(ByVal Token As ueSecurityToken)
        ' Delegates to the two-argument overload with no user state.
        Me.getRegistrationPinAsync(Token, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getRegistrationPinAsync(ByVal Token As ueSecurityToken, ByVal userState As Object)
        ' Lazily binds the completion delegate on first use.
        If (Me.getRegistrationPinOperationCompleted Is Nothing) Then
            Me.getRegistrationPinOperationCompleted = AddressOf Me.OngetRegistrationPinOperationCompleted
        End If
        ' The result reaches the getRegistrationPinCompleted event rather than this method's
        ' caller.
        Me.InvokeAsync("getRegistrationPin", New Object() {Token}, Me.getRegistrationPinOperationCompleted, userState)
    End Sub
    
    Private Sub OngetRegistrationPinOperationCompleted(ByVal arg As Object)
        ' No handler means no event and no argument object.
        If (Not (Me.getRegistrationPinCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The arguments are forwarded as given, with no extra checks in this proxy.
            RaiseEvent getRegistrationPinCompleted(Me, New getRegistrationPinCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function getReport(ByVal Token As ueSecurityToken, ByVal Report As String, ByVal Options() As FieldValue, ByVal Format As String) As <System.Xml.Serialization.SoapElementAttribute("getReportReturn")> String
        ' Options is sent as a single array element in third place, so passing Nothing sends no
        ' options rather than an empty list.
        Dim results() As Object = Me.Invoke("getReport", New Object() {Token, Report, Options, Format})
        ' The whole report comes back as one string in the requested Format; this proxy does not
        ' parse it.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getReportAsync(ByVal Token As ueSecurityToken, ByVal Report As String, ByVal Options() As FieldValue, ByVal Format As String)
        ' Example: getReportAsync(t, r, opts, f) calls the five-argument overload with userState
        ' Nothing.
        Me.getReportAsync(Token, Report, Options, Format, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getReportAsync(ByVal Token As ueSecurityToken, ByVal Report As String, ByVal Options() As FieldValue, ByVal Format As String, ByVal userState As Object)
        ' Same lazy delegate setup as every other Async overload in this class.
        If (Me.getReportOperationCompleted Is Nothing) Then
            Me.getReportOperationCompleted = AddressOf Me.OngetReportOperationCompleted
        End If
        ' The four report arguments go in signature order: token, report name, options, format.
        Me.InvokeAsync("getReport", New Object() {Token, Report, Options, Format}, Me.getReportOperationCompleted, userState)
    End Sub
    
    Private Sub OngetReportOperationCompleted(ByVal arg As Object)
        ' Handlers attached after the call started still get the event, because the check runs
        ' only at completion.
        If (Not (Me.getReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Large reports arrive in memory as a single string inside Results.
            RaiseEvent getReportCompleted(Me, New getReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function getSession(ByVal Token As ueSecurityToken) As <System.Xml.Serialization.SoapElementAttribute("getSessionReturn")> TransactionSession
        ' Returns a TransactionSession decoded from the reply; only the token is sent.
        Dim results() As Object = Me.Invoke("getSession", New Object() {Token})
        ' A reply of another type makes this cast throw InvalidCastException.
        Return CType(results(0),TransactionSession)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getSessionAsync(ByVal Token As ueSecurityToken)
        ' Forwards without state, so overlapping session requests from this overload look alike on
        ' completion.
        Me.getSessionAsync(Token, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getSessionAsync(ByVal Token As ueSecurityToken, ByVal userState As Object)
        ' The cached delegate is shared by all getSession calls on this instance.
        If (Me.getSessionOperationCompleted Is Nothing) Then
            Me.getSessionOperationCompleted = AddressOf Me.OngetSessionOperationCompleted
        End If
        ' The single-element argument array holds only the token.
        Me.InvokeAsync("getSession", New Object() {Token}, Me.getSessionOperationCompleted, userState)
    End Sub
    
    Private Sub OngetSessionOperationCompleted(ByVal arg As Object)
        ' The guard reads the event's backing field, which VB generates by adding Event to the
        ' event name.
        If (Not (Me.getSessionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState lets the handler match this completion to the call that started it.
            RaiseEvent getSessionCompleted(Me, New getSessionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function getSupportedCurrencies(ByVal Token As ueSecurityToken) As <System.Xml.Serialization.SoapElementAttribute("getSupportedCurrenciesReturn")> CurrencyObject()
        ' Returns every currency object the server sends for this token, as one array.
        Dim results() As Object = Me.Invoke("getSupportedCurrencies", New Object() {Token})
        ' The array cast needs the reply to decode as CurrencyObject elements.
        Return CType(results(0),CurrencyObject())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getSupportedCurrenciesAsync(ByVal Token As ueSecurityToken)
        ' Short overload with a Nothing state.
        Me.getSupportedCurrenciesAsync(Token, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getSupportedCurrenciesAsync(ByVal Token As ueSecurityToken, ByVal userState As Object)
        ' Assigns the callback only when the field is still empty.
        If (Me.getSupportedCurrenciesOperationCompleted Is Nothing) Then
            Me.getSupportedCurrenciesOperationCompleted = AddressOf Me.OngetSupportedCurrenciesOperationCompleted
        End If
        ' Sends the token alone and returns at once.
        Me.InvokeAsync("getSupportedCurrencies", New Object() {Token}, Me.getSupportedCurrenciesOperationCompleted, userState)
    End Sub
    
    Private Sub OngetSupportedCurrenciesOperationCompleted(ByVal arg As Object)
        ' Skips raising when there are no subscribers.
        If (Not (Me.getSupportedCurrenciesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler should check Error and Cancelled before reading the currency array.
            RaiseEvent getSupportedCurrenciesCompleted(Me, New getSupportedCurrenciesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function getSyncLog(ByVal Token As ueSecurityToken, ByVal ObjectName As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal FromPosition As String) As <System.Xml.Serialization.SoapElementAttribute("getSyncLogReturn")> SyncLog()
        ' FromPosition is a String typed on the wire as an XML integer. A value returned by
        ' getSyncLogCurrentPosition, also an integer-typed String, can be passed here without
        ' conversion.
        Dim results() As Object = Me.Invoke("getSyncLog", New Object() {Token, ObjectName, FromPosition})
        ' Returns an array of SyncLog entries decoded from the reply.
        Return CType(results(0),SyncLog())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getSyncLogAsync(ByVal Token As ueSecurityToken, ByVal ObjectName As String, ByVal FromPosition As String)
        ' Forwards the three arguments with userState Nothing.
        Me.getSyncLogAsync(Token, ObjectName, FromPosition, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getSyncLogAsync(ByVal Token As ueSecurityToken, ByVal ObjectName As String, ByVal FromPosition As String, ByVal userState As Object)
        ' Lazy callback binding, as in the other Async overloads.
        If (Me.getSyncLogOperationCompleted Is Nothing) Then
            Me.getSyncLogOperationCompleted = AddressOf Me.OngetSyncLogOperationCompleted
        End If
        ' The order token, ObjectName, FromPosition must match the synchronous getSyncLog.
        Me.InvokeAsync("getSyncLog", New Object() {Token, ObjectName, FromPosition}, Me.getSyncLogOperationCompleted, userState)
    End Sub
    
    Private Sub OngetSyncLogOperationCompleted(ByVal arg As Object)
        ' Silently ignores the completion when no handler is attached.
        If (Not (Me.getSyncLogCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The SyncLog array sits at element 0 of Results, as in the synchronous call.
            RaiseEvent getSyncLogCompleted(Me, New getSyncLogCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function getSyncLogCurrentPosition(ByVal Token As ueSecurityToken, ByVal ObjectName As String) As <System.Xml.Serialization.SoapElementAttribute("getSyncLogCurrentPositionReturn", DataType:="integer")> String
        ' The return element is typed as an XML integer but read into a String, so a very large
        ' position is kept as text.
        Dim results() As Object = Me.Invoke("getSyncLogCurrentPosition", New Object() {Token, ObjectName})
        ' Casting to String keeps the value exactly as decoded, digits included.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getSyncLogCurrentPositionAsync(ByVal Token As ueSecurityToken, ByVal ObjectName As String)
        ' Passes Nothing as state to the three-argument overload.
        Me.getSyncLogCurrentPositionAsync(Token, ObjectName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getSyncLogCurrentPositionAsync(ByVal Token As ueSecurityToken, ByVal ObjectName As String, ByVal userState As Object)
        ' Binds OngetSyncLogCurrentPositionOperationCompleted the first time only.
        If (Me.getSyncLogCurrentPositionOperationCompleted Is Nothing) Then
            Me.getSyncLogCurrentPositionOperationCompleted = AddressOf Me.OngetSyncLogCurrentPositionOperationCompleted
        End If
        ' Token and ObjectName are sent in signature order.
        Me.InvokeAsync("getSyncLogCurrentPosition", New Object() {Token, ObjectName}, Me.getSyncLogCurrentPositionOperationCompleted, userState)
    End Sub
    
    Private Sub OngetSyncLogCurrentPositionOperationCompleted(ByVal arg As Object)
        ' Raises only when at least one handler is attached.
        If (Not (Me.getSyncLogCurrentPositionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler receives the position string through the typed args built from Results.
            RaiseEvent getSyncLogCurrentPositionCompleted(Me, New getSyncLogCurrentPositionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function getSystemInfo(ByVal Token As ueSecurityToken) As <System.Xml.Serialization.SoapElementAttribute("getSystemInfoReturn")> SystemInfo
        ' Sends only the token and blocks until the SystemInfo reply is decoded.
        Dim results() As Object = Me.Invoke("getSystemInfo", New Object() {Token})
        ' Throws InvalidCastException if the reply does not decode to SystemInfo.
        Return CType(results(0),SystemInfo)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getSystemInfoAsync(ByVal Token As ueSecurityToken)
        ' Short overload with no user state.
        Me.getSystemInfoAsync(Token, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getSystemInfoAsync(ByVal Token As ueSecurityToken, ByVal userState As Object)
        ' Cached per instance, so repeated calls do not rebind the delegate.
        If (Me.getSystemInfoOperationCompleted Is Nothing) Then
            Me.getSystemInfoOperationCompleted = AddressOf Me.OngetSystemInfoOperationCompleted
        End If
        ' Returns immediately; completion goes to OngetSystemInfoOperationCompleted.
        Me.InvokeAsync("getSystemInfo", New Object() {Token}, Me.getSystemInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OngetSystemInfoOperationCompleted(ByVal arg As Object)
        ' No subscribers means the result is discarded.
        If (Not (Me.getSystemInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are forwarded unchanged.
            RaiseEvent getSystemInfoCompleted(Me, New getSystemInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function getTransaction(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String) As <System.Xml.Serialization.SoapElementAttribute("getTransactionReturn")> TransactionObject
        ' RefNum is typed as an XML integer while held as a String, the same as ReceiptRefNum in
        ' getReceipt.
        Dim results() As Object = Me.Invoke("getTransaction", New Object() {Token, RefNum})
        ' Returns the TransactionObject at element 0 of the reply.
        Return CType(results(0),TransactionObject)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getTransactionAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String)
        ' Example: getTransactionAsync(t, "42") becomes InvokeAsync("getTransaction", {t, "42"},
        ' callback, Nothing).
        Me.getTransactionAsync(Token, RefNum, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getTransactionAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal userState As Object)
        ' Lazily stores the completion delegate.
        If (Me.getTransactionOperationCompleted Is Nothing) Then
            Me.getTransactionOperationCompleted = AddressOf Me.OngetTransactionOperationCompleted
        End If
        ' A second pending call with the same non-Nothing userState throws before any request is
        ' sent.
        Me.InvokeAsync("getTransaction", New Object() {Token, RefNum}, Me.getTransactionOperationCompleted, userState)
    End Sub
    
    Private Sub OngetTransactionOperationCompleted(ByVal arg As Object)
        ' Guard against building args when nobody listens.
        If (Not (Me.getTransactionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args wrap the raw results; the transaction is at element 0.
            RaiseEvent getTransactionCompleted(Me, New getTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function getTransactionCustom(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal Fields() As String) As <System.Xml.Serialization.SoapElementAttribute("getTransactionCustomReturn")> FieldValue()
        ' Fields lists the names to fetch, and the reply is a FieldValue array, so only the
        ' requested fields come back instead of a whole TransactionObject.
        Dim results() As Object = Me.Invoke("getTransactionCustom", New Object() {Token, RefNum, Fields})
        ' A reply that does not decode to FieldValue elements makes this cast throw.
        Return CType(results(0),FieldValue())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getTransactionCustomAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal Fields() As String)
        ' Forwards Fields unchanged, including Nothing.
        Me.getTransactionCustomAsync(Token, RefNum, Fields, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getTransactionCustomAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal Fields() As String, ByVal userState As Object)
        ' Binds the callback on first use only.
        If (Me.getTransactionCustomOperationCompleted Is Nothing) Then
            Me.getTransactionCustomOperationCompleted = AddressOf Me.OngetTransactionCustomOperationCompleted
        End If
        ' Three arguments in signature order: token, reference number, field list.
        Me.InvokeAsync("getTransactionCustom", New Object() {Token, RefNum, Fields}, Me.getTransactionCustomOperationCompleted, userState)
    End Sub
    
    Private Sub OngetTransactionCustomOperationCompleted(ByVal arg As Object)
        ' Skips raising when the event has no handlers.
        If (Not (Me.getTransactionCustomCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results carries the FieldValue array for the handler.
            RaiseEvent getTransactionCustomCompleted(Me, New getTransactionCustomCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function getTransactionProfile(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String) As <System.Xml.Serialization.SoapElementAttribute("getTransactionProfileReturn")> TransactionProfile
        ' Same integer-typed RefNum as getTransaction, but the reply decodes as a
        ' TransactionProfile.
        Dim results() As Object = Me.Invoke("getTransactionProfile", New Object() {Token, RefNum})
        ' Casts element 0 to TransactionProfile.
        Return CType(results(0),TransactionProfile)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getTransactionProfileAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String)
        ' Short overload forwarding a Nothing state.
        Me.getTransactionProfileAsync(Token, RefNum, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getTransactionProfileAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal userState As Object)
        ' Lazy one-time delegate assignment.
        If (Me.getTransactionProfileOperationCompleted Is Nothing) Then
            Me.getTransactionProfileOperationCompleted = AddressOf Me.OngetTransactionProfileOperationCompleted
        End If
        ' Returns at once; the profile arrives through getTransactionProfileCompleted.
        Me.InvokeAsync("getTransactionProfile", New Object() {Token, RefNum}, Me.getTransactionProfileOperationCompleted, userState)
    End Sub
    
    Private Sub OngetTransactionProfileOperationCompleted(ByVal arg As Object)
        ' Discards the completion when there is no handler.
        If (Not (Me.getTransactionProfileCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers must check Error before using the result.
            RaiseEvent getTransactionProfileCompleted(Me, New getTransactionProfileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function getTransactionReport(ByVal Token As ueSecurityToken, ByVal StartDate As String, ByVal EndDate As String, ByVal Report As String, ByVal Format As String) As <System.Xml.Serialization.SoapElementAttribute("getTransactionReportReturn")> String
        ' StartDate and EndDate are plain strings sent as given; this proxy does no date parsing
        ' or formatting, so their format is the caller's responsibility.
        Dim results() As Object = Me.Invoke("getTransactionReport", New Object() {Token, StartDate, EndDate, Report, Format})
        ' Like getReport, the report comes back as a single string in the requested Format.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getTransactionReportAsync(ByVal Token As ueSecurityToken, ByVal StartDate As String, ByVal EndDate As String, ByVal Report As String, ByVal Format As String)
        ' Forwards all five arguments with userState Nothing.
        Me.getTransactionReportAsync(Token, StartDate, EndDate, Report, Format, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getTransactionReportAsync(ByVal Token As ueSecurityToken, ByVal StartDate As String, ByVal EndDate As String, ByVal Report As String, ByVal Format As String, ByVal userState As Object)
        ' Binds OngetTransactionReportOperationCompleted once per instance.
        If (Me.getTransactionReportOperationCompleted Is Nothing) Then
            Me.getTransactionReportOperationCompleted = AddressOf Me.OngetTransactionReportOperationCompleted
        End If
        ' The five-element array must keep the order token, start, end, report, format used by the
        ' synchronous call.
        Me.InvokeAsync("getTransactionReport", New Object() {Token, StartDate, EndDate, Report, Format}, Me.getTransactionReportOperationCompleted, userState)
    End Sub
    
    Private Sub OngetTransactionReportOperationCompleted(ByVal arg As Object)
        ' Only builds and raises the event when a handler is attached.
        If (Not (Me.getTransactionReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the report string in Results, together with Error, Cancelled and UserState,
            ' to the typed event.
            RaiseEvent getTransactionReportCompleted(Me, New getTransactionReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
