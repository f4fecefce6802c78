' Exposes a run of remote SOAP operations as methods on the proxy class. They cover inventory
' locations, receipts, the registration pin, reports, the session, currencies, the sync log,
' system info and transaction lookups, mostly as a blocking method paired with callback-style
' overloads. A blocking method packs its arguments into an object array in parameter order and
' passes it with the operation name to the base class's Invoke, then casts the first element of
' the reply array to the declared return type. An async overload lazily stores a completion
' delegate in a per-operation field and starts InvokeAsync; when the call ends, the matching
' handler wraps the base class's completion data in a typed event. Option Strict is off, so
' implicit narrowing and late binding would compile, though every conversion shown here is an
' explicit CType.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace stage

Partial Public Class usaepayService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Overloads Sub getProductInventoryAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal userState As Object)
        ' The delegate is built only on the first async call of this operation and then reused
        ' from the field, so repeated calls do not allocate a new one each time.
        If (Me.getProductInventoryOperationCompleted Is Nothing) Then
            ' The field must point at the handler for this same operation, because InvokeAsync
            ' calls it on completion and that handler decides which event fires.
            Me.getProductInventoryOperationCompleted = AddressOf Me.OngetProductInventoryOperationCompleted
        End If
        ' The name string is how the base class finds the method carrying this operation's SOAP
        ' attributes and parameter layout, so a spelling mismatch shows up only at run time.
        ' Arguments must follow that method's parameter order. userState comes back unchanged in
        ' the completion arguments and is also the key the base class's CancelAsync takes.
        Me.InvokeAsync("getProductInventory", New Object() {Token, ProductRefNum}, Me.getProductInventoryOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when an async getProductInventory call finishes, succeeds, fails or is cancelled; for
    ''' calls started through InvokeAsync, arg is an InvokeCompletedEventArgs, which is what the
    ''' CType below relies on.
    ''' </summary>
    Private Sub OngetProductInventoryOperationCompleted(ByVal arg As Object)
        ' getProductInventoryCompletedEvent is the hidden field VB creates behind the event; it is
        ' Nothing while no handler is attached, and the check then skips building arguments nobody
        ' would read.
        If (Not (Me.getProductInventoryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed arguments receive the raw Results array, with the return value at index 0,
            ' plus Error, Cancelled and the caller's UserState. When Error is set or Cancelled is
            ' True, Results does not hold a usable reply, so handlers check those first.
            RaiseEvent getProductInventoryCompleted(Me, New getProductInventoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
    Public Function getProductInventoryLocation(ByVal Token As ueSecurityToken, ByVal InventoryLocation As String) As <System.Xml.Serialization.SoapElementAttribute("getProductInventoryLocationReturn")> ProductInventoryLocation
        ' Invoke blocks the calling thread until the reply arrives and serializes Token then
        ' InventoryLocation as RPC-style parameters under the request namespace from the
        ' attribute. A SOAP fault or transport failure surfaces as an exception here rather than
        ' as a return value.
        Dim results() As Object = Me.Invoke("getProductInventoryLocation", New Object() {Token, InventoryLocation})
        ' results(0) holds the element named by the return attribute; if it is Nothing, CType to a
        ' class type yields Nothing instead of throwing, so callers see Nothing in that case.
        Return CType(results(0),ProductInventoryLocation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getProductInventoryLocationAsync(ByVal Token As ueSecurityToken, ByVal InventoryLocation As String)
        ' Supplying Nothing as userState leaves the completion event without a caller token, so a
        ' handler cannot tell overlapping calls started through this overload apart.
        Me.getProductInventoryLocationAsync(Token, InventoryLocation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getProductInventoryLocationAsync(ByVal Token As ueSecurityToken, ByVal InventoryLocation As String, ByVal userState As Object)
        ' The same lazy caching as the other async overloads, with its own field, so each
        ' operation keeps its delegate independently of the others.
        If (Me.getProductInventoryLocationOperationCompleted Is Nothing) Then
            Me.getProductInventoryLocationOperationCompleted = AddressOf Me.OngetProductInventoryLocationOperationCompleted
        End If
        ' The name passed to InvokeAsync is that of the blocking getProductInventoryLocation, so
        ' the async path uses the same SoapRpcMethod attribute, namespaces and return element name
        ' as the synchronous one.
        Me.InvokeAsync("getProductInventoryLocation", New Object() {Token, InventoryLocation}, Me.getProductInventoryLocationOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for getProductInventoryLocation; it does no decoding of its own and only
    ''' forwards what the base class collected.
    ''' </summary>
    Private Sub OngetProductInventoryLocationOperationCompleted(ByVal arg As Object)
        If (Not (Me.getProductInventoryLocationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event is raised in whatever context the base class calls this handler from;
            ' handlers that touch UI state rely on that context, not on anything in this method.
            RaiseEvent getProductInventoryLocationCompleted(Me, New getProductInventoryLocationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
    Public Function getProductInventoryLocations(ByVal Token As ueSecurityToken) As <System.Xml.Serialization.SoapElementAttribute("getProductInventoryLocationsReturn")> ProductInventoryLocation()
        ' The only argument is the token, so the object array has one element; changing the
        ' signature means changing this array to match.
        Dim results() As Object = Me.Invoke("getProductInventoryLocations", New Object() {Token})
        ' The cast is to an array type, so a reply with no locations reaches the caller as
        ' whatever the deserializer produced, either Nothing or a zero-length array, and callers
        ' should allow for both.
        Return CType(results(0),ProductInventoryLocation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getProductInventoryLocationsAsync(ByVal Token As ueSecurityToken)
        ' Forwards to the overload below with no userState; any change to the operation name or
        ' arguments belongs in that overload only.
        Me.getProductInventoryLocationsAsync(Token, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getProductInventoryLocationsAsync(ByVal Token As ueSecurityToken, ByVal userState As Object)
        ' The cached delegate for the locations list is separate from the one for a single
        ' location, so the two operations raise their own events even when both are in flight.
        If (Me.getProductInventoryLocationsOperationCompleted Is Nothing) Then
            Me.getProductInventoryLocationsOperationCompleted = AddressOf Me.OngetProductInventoryLocationsOperationCompleted
        End If
        Me.InvokeAsync("getProductInventoryLocations", New Object() {Token}, Me.getProductInventoryLocationsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handler for the list form; its event carries the array reply in the same Results slot as the
    ''' single-location form.
    ''' </summary>
    Private Sub OngetProductInventoryLocationsOperationCompleted(ByVal arg As Object)
        If (Not (Me.getProductInventoryLocationsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' getProductInventoryLocationsCompletedEventArgs receives the untouched Results array;
            ' reading the location array from it depends on index 0 being the reply.
            RaiseEvent getProductInventoryLocationsCompleted(Me, New getProductInventoryLocationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
    Public Function getReceipt(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal ReceiptRefNum As String) As <System.Xml.Serialization.SoapElementAttribute("getReceiptReturn")> Receipt
        ' ReceiptRefNum is a String but is sent as xsd:integer, a type with no fixed bound, so
        ' callers pass decimal digits as text (for example "42") and no numeric conversion happens
        ' on this side.
        Dim results() As Object = Me.Invoke("getReceipt", New Object() {Token, ReceiptRefNum})
        Return CType(results(0),Receipt)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getReceiptAsync(ByVal Token As ueSecurityToken, ByVal ReceiptRefNum As String)
        ' No userState is attached, so getReceiptCompleted handlers receive Nothing in UserState
        ' for calls made through this overload.
        Me.getReceiptAsync(Token, ReceiptRefNum, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getReceiptAsync(ByVal Token As ueSecurityToken, ByVal ReceiptRefNum As String, ByVal userState As Object)
        If (Me.getReceiptOperationCompleted Is Nothing) Then
            Me.getReceiptOperationCompleted = AddressOf Me.OngetReceiptOperationCompleted
        End If
        ' Token then ReceiptRefNum, in the order of getReceipt's parameters; the integer data type
        ' from that method's parameter attribute also applies here.
        Me.InvokeAsync("getReceipt", New Object() {Token, ReceiptRefNum}, Me.getReceiptOperationCompleted, userState)
    End Sub
    
    Private Sub OngetReceiptOperationCompleted(ByVal arg As Object)
        If (Not (Me.getReceiptCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are copied through unchanged, so a failed receipt lookup reaches
            ' getReceiptCompleted handlers instead of being thrown on the completing thread.
            RaiseEvent getReceiptCompleted(Me, New getReceiptCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
    Public Function getReceiptByName(ByVal Token As ueSecurityToken, ByVal Name As String) As <System.Xml.Serialization.SoapElementAttribute("getReceiptByNameReturn")> Receipt
        ' Looks up a single receipt by a Name string rather than by reference number; both forms
        ' return one Receipt element cast the same way.
        Dim results() As Object = Me.Invoke("getReceiptByName", New Object() {Token, Name})
        Return CType(results(0),Receipt)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getReceiptByNameAsync(ByVal Token As ueSecurityToken, ByVal Name As String)
        Me.getReceiptByNameAsync(Token, Name, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getReceiptByNameAsync(ByVal Token As ueSecurityToken, ByVal Name As String, ByVal userState As Object)
        If (Me.getReceiptByNameOperationCompleted Is Nothing) Then
            Me.getReceiptByNameOperationCompleted = AddressOf Me.OngetReceiptByNameOperationCompleted
        End If
        ' Name is sent as a plain string element, with no integer data type attached as on
        ' ReceiptRefNum.
        Me.InvokeAsync("getReceiptByName", New Object() {Token, Name}, Me.getReceiptByNameOperationCompleted, userState)
    End Sub
    
    Private Sub OngetReceiptByNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.getReceiptByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getReceiptByNameCompleted(Me, New getReceiptByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
    Public Function getReceipts(ByVal Token As ueSecurityToken, ByVal Target As String) As <System.Xml.Serialization.SoapElementAttribute("getReceiptsReturn")> Receipt()
        ' Target is passed through as given; whatever filtering it implies happens on the remote
        ' side, and the reply is cast straight to a Receipt array.
        Dim results() As Object = Me.Invoke("getReceipts", New Object() {Token, Target})
        Return CType(results(0),Receipt())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getReceiptsAsync(ByVal Token As ueSecurityToken, ByVal Target As String)
        Me.getReceiptsAsync(Token, Target, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getReceiptsAsync(ByVal Token As ueSecurityToken, ByVal Target As String, ByVal userState As Object)
        If (Me.getReceiptsOperationCompleted Is Nothing) Then
            Me.getReceiptsOperationCompleted = AddressOf Me.OngetReceiptsOperationCompleted
        End If
        ' This async form has its own delegate field and event, separate from getReceipt and
        ' getReceiptByName, so their completions never cross.
        Me.InvokeAsync("getReceipts", New Object() {Token, Target}, Me.getReceiptsOperationCompleted, userState)
    End Sub
    
    Private Sub OngetReceiptsOperationCompleted(ByVal arg As Object)
        If (Not (Me.getReceiptsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getReceiptsCompleted(Me, New getReceiptsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
    Public Function getRegistrationPin(ByVal Token As ueSecurityToken) As <System.Xml.Serialization.SoapElementAttribute("getRegistrationPinReturn")> String
        ' The reply is a single string element named getRegistrationPinReturn; only the token is
        ' sent.
        Dim results() As Object = Me.Invoke("getRegistrationPin", New Object() {Token})
        ' CType to String on a string result does no parsing, so the value reaches the caller
        ' exactly as deserialized.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getRegistrationPinAsync(ByVal Token As ueSecurityToken)
        Me.getRegistrationPinAsync(Token, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getRegistrationPinAsync(ByVal Token As ueSecurityToken, ByVal userState As Object)
        If (Me.getRegistrationPinOperationCompleted Is Nothing) Then
            Me.getRegistrationPinOperationCompleted = AddressOf Me.OngetRegistrationPinOperationCompleted
        End If
        ' Results(0) in the completion arguments is this same string once the async call succeeds.
        Me.InvokeAsync("getRegistrationPin", New Object() {Token}, Me.getRegistrationPinOperationCompleted, userState)
    End Sub
    
    Private Sub OngetRegistrationPinOperationCompleted(ByVal arg As Object)
        If (Not (Me.getRegistrationPinCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getRegistrationPinCompleted(Me, New getRegistrationPinCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
    Public Function getReport(ByVal Token As ueSecurityToken, ByVal Report As String, ByVal Options() As FieldValue, ByVal Format As String) As <System.Xml.Serialization.SoapElementAttribute("getReportReturn")> String
        ' Options is an array of FieldValue sent as one parameter between Report and Format; its
        ' length is not checked here, and Nothing is passed through as given.
        Dim results() As Object = Me.Invoke("getReport", New Object() {Token, Report, Options, Format})
        ' The report comes back as one String whatever Format was requested; no decoding or
        ' splitting is done in this method.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getReportAsync(ByVal Token As ueSecurityToken, ByVal Report As String, ByVal Options() As FieldValue, ByVal Format As String)
        Me.getReportAsync(Token, Report, Options, Format, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getReportAsync(ByVal Token As ueSecurityToken, ByVal Report As String, ByVal Options() As FieldValue, ByVal Format As String, ByVal userState As Object)
        If (Me.getReportOperationCompleted Is Nothing) Then
            Me.getReportOperationCompleted = AddressOf Me.OngetReportOperationCompleted
        End If
        ' Four arguments, in the same order as getReport's parameters; reordering them here
        ' without matching the blocking method would send values under the wrong parameter names.
        Me.InvokeAsync("getReport", New Object() {Token, Report, Options, Format}, Me.getReportOperationCompleted, userState)
    End Sub
    
    Private Sub OngetReportOperationCompleted(ByVal arg As Object)
        If (Not (Me.getReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getReportCompleted(Me, New getReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
    Public Function getSession(ByVal Token As ueSecurityToken) As <System.Xml.Serialization.SoapElementAttribute("getSessionReturn")> TransactionSession
        ' Returns a TransactionSession built by the deserializer from the getSessionReturn
        ' element; only the token is sent.
        Dim results() As Object = Me.Invoke("getSession", New Object() {Token})
        Return CType(results(0),TransactionSession)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getSessionAsync(ByVal Token As ueSecurityToken)
        Me.getSessionAsync(Token, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getSessionAsync(ByVal Token As ueSecurityToken, ByVal userState As Object)
        If (Me.getSessionOperationCompleted Is Nothing) Then
            Me.getSessionOperationCompleted = AddressOf Me.OngetSessionOperationCompleted
        End If
        ' Same single-argument array as the blocking form, so both paths send an identical
        ' request.
        Me.InvokeAsync("getSession", New Object() {Token}, Me.getSessionOperationCompleted, userState)
    End Sub
    
    Private Sub OngetSessionOperationCompleted(ByVal arg As Object)
        If (Not (Me.getSessionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getSessionCompleted(Me, New getSessionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
    Public Function getSupportedCurrencies(ByVal Token As ueSecurityToken) As <System.Xml.Serialization.SoapElementAttribute("getSupportedCurrenciesReturn")> CurrencyObject()
        ' The cast is to a CurrencyObject array; the element type and return element name both
        ' come from the blocking method's attributes.
        Dim results() As Object = Me.Invoke("getSupportedCurrencies", New Object() {Token})
        Return CType(results(0),CurrencyObject())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getSupportedCurrenciesAsync(ByVal Token As ueSecurityToken)
        Me.getSupportedCurrenciesAsync(Token, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getSupportedCurrenciesAsync(ByVal Token As ueSecurityToken, ByVal userState As Object)
        If (Me.getSupportedCurrenciesOperationCompleted Is Nothing) Then
            Me.getSupportedCurrenciesOperationCompleted = AddressOf Me.OngetSupportedCurrenciesOperationCompleted
        End If
        ' The completion event carries the currency array in Results(0) when Error is Nothing and
        ' Cancelled is False.
        Me.InvokeAsync("getSupportedCurrencies", New Object() {Token}, Me.getSupportedCurrenciesOperationCompleted, userState)
    End Sub
    
    Private Sub OngetSupportedCurrenciesOperationCompleted(ByVal arg As Object)
        If (Not (Me.getSupportedCurrenciesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getSupportedCurrenciesCompleted(Me, New getSupportedCurrenciesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
    Public Function getSyncLog(ByVal Token As ueSecurityToken, ByVal ObjectName As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal FromPosition As String) As <System.Xml.Serialization.SoapElementAttribute("getSyncLogReturn")> SyncLog()
        ' FromPosition is text sent as xsd:integer, as with other integer-typed parameters here;
        ' ObjectName goes before it, matching the parameter order.
        Dim results() As Object = Me.Invoke("getSyncLog", New Object() {Token, ObjectName, FromPosition})
        Return CType(results(0),SyncLog())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getSyncLogAsync(ByVal Token As ueSecurityToken, ByVal ObjectName As String, ByVal FromPosition As String)
        Me.getSyncLogAsync(Token, ObjectName, FromPosition, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getSyncLogAsync(ByVal Token As ueSecurityToken, ByVal ObjectName As String, ByVal FromPosition As String, ByVal userState As Object)
        If (Me.getSyncLogOperationCompleted Is Nothing) Then
            Me.getSyncLogOperationCompleted = AddressOf Me.OngetSyncLogOperationCompleted
        End If
        ' The three arguments keep the getSyncLog order: token, object name, start position.
        Me.InvokeAsync("getSyncLog", New Object() {Token, ObjectName, FromPosition}, Me.getSyncLogOperationCompleted, userState)
    End Sub
    
    Private Sub OngetSyncLogOperationCompleted(ByVal arg As Object)
        If (Not (Me.getSyncLogCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getSyncLogCompleted(Me, New getSyncLogCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
    Public Function getSyncLogCurrentPosition(ByVal Token As ueSecurityToken, ByVal ObjectName As String) As <System.Xml.Serialization.SoapElementAttribute("getSyncLogCurrentPositionReturn", DataType:="integer")> String
        ' The return attribute types this reply as xsd:integer while the method returns String, so
        ' the position comes back as digits in text, the same form getSyncLog takes for
        ' FromPosition, with no numeric conversion in between.
        Dim results() As Object = Me.Invoke("getSyncLogCurrentPosition", New Object() {Token, ObjectName})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getSyncLogCurrentPositionAsync(ByVal Token As ueSecurityToken, ByVal ObjectName As String)
        Me.getSyncLogCurrentPositionAsync(Token, ObjectName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getSyncLogCurrentPositionAsync(ByVal Token As ueSecurityToken, ByVal ObjectName As String, ByVal userState As Object)
        If (Me.getSyncLogCurrentPositionOperationCompleted Is Nothing) Then
            Me.getSyncLogCurrentPositionOperationCompleted = AddressOf Me.OngetSyncLogCurrentPositionOperationCompleted
        End If
        ' As with the other operations, the async form relies on getSyncLogCurrentPosition's
        ' attributes, including the integer data type on its return value.
        Me.InvokeAsync("getSyncLogCurrentPosition", New Object() {Token, ObjectName}, Me.getSyncLogCurrentPositionOperationCompleted, userState)
    End Sub
    
    Private Sub OngetSyncLogCurrentPositionOperationCompleted(ByVal arg As Object)
        If (Not (Me.getSyncLogCurrentPositionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getSyncLogCurrentPositionCompleted(Me, New getSyncLogCurrentPositionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
    Public Function getSystemInfo(ByVal Token As ueSecurityToken) As <System.Xml.Serialization.SoapElementAttribute("getSystemInfoReturn")> SystemInfo
        ' Returns the SystemInfo element sent back for the token; nothing else is sent.
        Dim results() As Object = Me.Invoke("getSystemInfo", New Object() {Token})
        Return CType(results(0),SystemInfo)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getSystemInfoAsync(ByVal Token As ueSecurityToken)
        Me.getSystemInfoAsync(Token, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getSystemInfoAsync(ByVal Token As ueSecurityToken, ByVal userState As Object)
        If (Me.getSystemInfoOperationCompleted Is Nothing) Then
            Me.getSystemInfoOperationCompleted = AddressOf Me.OngetSystemInfoOperationCompleted
        End If
        ' Single-argument request identical to the blocking form; the reply arrives through
        ' getSystemInfoCompleted.
        Me.InvokeAsync("getSystemInfo", New Object() {Token}, Me.getSystemInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OngetSystemInfoOperationCompleted(ByVal arg As Object)
        If (Not (Me.getSystemInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getSystemInfoCompleted(Me, New getSystemInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
    Public Function getTransaction(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String) As <System.Xml.Serialization.SoapElementAttribute("getTransactionReturn")> TransactionObject
        ' RefNum is sent as xsd:integer text; a single TransactionObject is deserialized from
        ' getTransactionReturn.
        Dim results() As Object = Me.Invoke("getTransaction", New Object() {Token, RefNum})
        Return CType(results(0),TransactionObject)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getTransactionAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String)
        Me.getTransactionAsync(Token, RefNum, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getTransactionAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal userState As Object)
        If (Me.getTransactionOperationCompleted Is Nothing) Then
            Me.getTransactionOperationCompleted = AddressOf Me.OngetTransactionOperationCompleted
        End If
        ' Token and RefNum in getTransaction's order; RefNum keeps its integer data type on this
        ' path too.
        Me.InvokeAsync("getTransaction", New Object() {Token, RefNum}, Me.getTransactionOperationCompleted, userState)
    End Sub
    
    Private Sub OngetTransactionOperationCompleted(ByVal arg As Object)
        If (Not (Me.getTransactionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getTransactionCompleted(Me, New getTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
    Public Function getTransactionCustom(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal Fields() As String) As <System.Xml.Serialization.SoapElementAttribute("getTransactionCustomReturn")> FieldValue()
        ' Fields is a String array of field names sent after RefNum; the reply is a FieldValue
        ' array, so the caller gets name and value pairs rather than a full TransactionObject.
        Dim results() As Object = Me.Invoke("getTransactionCustom", New Object() {Token, RefNum, Fields})
        Return CType(results(0),FieldValue())
    End Function
    
    '''<remarks/>
    Public Overloads Sub getTransactionCustomAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal Fields() As String)
        Me.getTransactionCustomAsync(Token, RefNum, Fields, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getTransactionCustomAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal Fields() As String, ByVal userState As Object)
        If (Me.getTransactionCustomOperationCompleted Is Nothing) Then
            Me.getTransactionCustomOperationCompleted = AddressOf Me.OngetTransactionCustomOperationCompleted
        End If
        ' The Fields array is placed in the argument array as one element, not spread out,
        ' matching the single Fields parameter of the blocking method.
        Me.InvokeAsync("getTransactionCustom", New Object() {Token, RefNum, Fields}, Me.getTransactionCustomOperationCompleted, userState)
    End Sub
    
    Private Sub OngetTransactionCustomOperationCompleted(ByVal arg As Object)
        If (Not (Me.getTransactionCustomCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getTransactionCustomCompleted(Me, New getTransactionCustomCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")> _
    Public Function getTransactionProfile(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String) As <System.Xml.Serialization.SoapElementAttribute("getTransactionProfileReturn")> TransactionProfile
        ' Same reference-number rules as getTransaction, with the reply cast to TransactionProfile
        ' from the getTransactionProfileReturn element.
        Dim results() As Object = Me.Invoke("getTransactionProfile", New Object() {Token, RefNum})
        Return CType(results(0),TransactionProfile)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getTransactionProfileAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String)
        ' Forwards with Nothing as userState; the three-argument overload below does the work.
        Me.getTransactionProfileAsync(Token, RefNum, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getTransactionProfileAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal userState As Object)
        ' The delegate field is filled on first use and points at
        ' OngetTransactionProfileOperationCompleted, which InvokeAsync calls when the request
        ' ends.
        If (Me.getTransactionProfileOperationCompleted Is Nothing) Then
            Me.getTransactionProfileOperationCompleted = AddressOf Me.OngetTransactionProfileOperationCompleted
        End If
        ' Starts the call without blocking; the result, fault or cancellation is delivered only
        ' through the completion delegate stored just above.
        Me.InvokeAsync("getTransactionProfile", New Object() {Token, RefNum}, Me.getTransactionProfileOperationCompleted, userState)
    End Sub
    
End Class

End Namespace
