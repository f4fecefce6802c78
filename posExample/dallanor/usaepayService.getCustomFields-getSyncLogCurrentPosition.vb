' Exposes operations of a remote SOAP service as typed methods on a SoapHttpClientProtocol client,
' with one small group of methods per operation. Each synchronous function packs its arguments,
' security token first, into an object array in the order the service expects. It sends that array
' through Invoke under the operation's name and casts the first reply element to the declared
' return type. Each pair of Async overloads funnels into the overload that takes userState, which
' creates the instance's completion delegate on first use and then starts InvokeAsync. When the
' reply arrives, the matching completion handler rewraps the InvokeCompletedEventArgs and raises
' the operation's completed event, but only if a handler is attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace dallanor
    
    Partial Public Class usaepayService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' InvokeAsync calls this back when a customer report call finishes. The protocol base
        ''' always passes an InvokeCompletedEventArgs here, which is why the CType to that exact
        ''' type is safe to keep.
        ''' </summary>
        Private Sub OngetCustomerReportOperationCompleted(ByVal arg As Object)
            ' getCustomerReportCompletedEvent is the backing field Visual Basic creates for the
            ' getCustomerReportCompleted event. It is Nothing when no handler is attached, and in
            ' that case the reply is dropped without building any event args.
            If (Not (Me.getCustomerReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged, so a failed or
                ' cancelled call reaches handlers through Error and Cancelled rather than as a
                ' thrown exception. The event fires on the synchronization context that was
                ' current when InvokeAsync started the call.
                RaiseEvent getCustomerReportCompleted(Me, New getCustomerReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function getCustomFields(ByVal Token As ueSecurityToken) As <System.Xml.Serialization.SoapElementAttribute("getCustomFieldsReturn")> FieldValue()
            ' Invoke looks up the method's SOAP metadata by this string, so it must match the
            ' Visual Basic function name exactly; renaming one without the other breaks the call.
            ' The token is the only argument. A server fault is thrown from here as a
            ' SoapException instead of being returned.
            Dim results() As Object = Me.Invoke("getCustomFields", New Object() {Token})
            ' results(0) holds the deserialized getCustomFieldsReturn element. A nil return casts
            ' to Nothing rather than to an empty array, so callers should test for both cases.
            Return CType(results(0),FieldValue())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCustomFieldsAsync(ByVal Token As ueSecurityToken)
            ' Delegates to the full overload with Nothing as userState, so the completion args
            ' carry no caller token that could tell concurrent getCustomFields calls apart.
            Me.getCustomFieldsAsync(Token, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCustomFieldsAsync(ByVal Token As ueSecurityToken, ByVal userState As Object)
            ' The SendOrPostCallback is built once per client instance and reused by every later
            ' getCustomFields call. If two threads race here, both store a delegate to the same
            ' handler, so the result is the same either way.
            If (Me.getCustomFieldsOperationCompleted Is Nothing) Then
                Me.getCustomFieldsOperationCompleted = AddressOf Me.OngetCustomFieldsOperationCompleted
            End If
            ' Starts the request and returns at once. The argument array must match the
            ' synchronous version, because both are serialized against the same metadata.
            ' userState comes back in the completion args and is the key CancelAsync uses to find
            ' this call, so a non-Nothing value should be unique among calls still in flight.
            Me.InvokeAsync("getCustomFields", New Object() {Token}, Me.getCustomFieldsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for getCustomFields. It turns the base class's generic args into
        ''' getCustomFieldsCompletedEventArgs so that handlers receive the FieldValue array through
        ''' a typed event.
        ''' </summary>
        Private Sub OngetCustomFieldsOperationCompleted(ByVal arg As Object)
            ' Skips all work when nothing subscribes to getCustomFieldsCompleted. The reply was
            ' still fetched and deserialized, but it is discarded here.
            If (Not (Me.getCustomFieldsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is set when the transport or the service failed, and in that case the
                ' results array should not be relied on.
                RaiseEvent getCustomFieldsCompleted(Me, New getCustomFieldsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function getProduct(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String) As <System.Xml.Serialization.SoapElementAttribute("getProductReturn")> Product
            ' Sends the token and the product reference number in that order, matching the RPC
            ' parameter list. ProductRefNum is not checked locally, so an empty or Nothing value
            ' reaches the service as given.
            Dim results() As Object = Me.Invoke("getProduct", New Object() {Token, ProductRefNum})
            ' Returns a single Product rather than an array. It is Nothing if the service returns
            ' a nil element.
            Return CType(results(0),Product)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getProductAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String)
            ' Uses Nothing as userState, like every short Async overload here.
            Me.getProductAsync(Token, ProductRefNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getProductAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal userState As Object)
            ' Creates the getProduct callback lazily and reuses it for all later calls on this
            ' instance.
            If (Me.getProductOperationCompleted Is Nothing) Then
                Me.getProductOperationCompleted = AddressOf Me.OngetProductOperationCompleted
            End If
            ' The reference number is captured in the array now, so changing the caller's variable
            ' afterwards does not affect the request already started.
            Me.InvokeAsync("getProduct", New Object() {Token, ProductRefNum}, Me.getProductOperationCompleted, userState)
        End Sub
        
        Private Sub OngetProductOperationCompleted(ByVal arg As Object)
            ' No subscribers means no getProductCompletedEventArgs is allocated.
            If (Not (Me.getProductCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args object carries the raw results array along with the error, cancel flag
                ' and caller state.
                RaiseEvent getProductCompleted(Me, New getProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function getProductCategory(ByVal Token As ueSecurityToken, ByVal ProductCategoryRefNum As String) As <System.Xml.Serialization.SoapElementAttribute("getProductCategoryReturn")> ProductCategory
            ' Fetches one category by its reference string. The same "urn:ueSoapServerAction"
            ' action is shared with the other operations, so the server distinguishes them only by
            ' the RPC element name, getProductCategory.
            Dim results() As Object = Me.Invoke("getProductCategory", New Object() {Token, ProductCategoryRefNum})
            ' The result is cast to a single ProductCategory, and a nil element gives Nothing.
            Return CType(results(0),ProductCategory)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getProductCategoryAsync(ByVal Token As ueSecurityToken, ByVal ProductCategoryRefNum As String)
            ' Short form that passes Nothing for userState.
            Me.getProductCategoryAsync(Token, ProductCategoryRefNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getProductCategoryAsync(ByVal Token As ueSecurityToken, ByVal ProductCategoryRefNum As String, ByVal userState As Object)
            ' Lazily binds OngetProductCategoryOperationCompleted as this operation's callback.
            If (Me.getProductCategoryOperationCompleted Is Nothing) Then
                Me.getProductCategoryOperationCompleted = AddressOf Me.OngetProductCategoryOperationCompleted
            End If
            ' Passes the same two-element array as the synchronous call, so both paths send
            ' identical requests.
            Me.InvokeAsync("getProductCategory", New Object() {Token, ProductCategoryRefNum}, Me.getProductCategoryOperationCompleted, userState)
        End Sub
        
        Private Sub OngetProductCategoryOperationCompleted(ByVal arg As Object)
            ' Raises the event only when a handler is attached.
            If (Not (Me.getProductCategoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getProductCategoryCompleted(Me, New getProductCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function getProductCategories(ByVal Token As ueSecurityToken) As <System.Xml.Serialization.SoapElementAttribute("getProductCategoriesReturn")> ProductCategory()
            ' Takes only the token and returns every category the service reports, with no filter
            ' argument.
            Dim results() As Object = Me.Invoke("getProductCategories", New Object() {Token})
            ' The cast gives a ProductCategory array, or Nothing for a nil reply.
            Return CType(results(0),ProductCategory())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getProductCategoriesAsync(ByVal Token As ueSecurityToken)
            Me.getProductCategoriesAsync(Token, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getProductCategoriesAsync(ByVal Token As ueSecurityToken, ByVal userState As Object)
            ' The delegate field is specific to this operation and is not shared with
            ' getProductCategory, so each operation routes to its own completion handler.
            If (Me.getProductCategoriesOperationCompleted Is Nothing) Then
                Me.getProductCategoriesOperationCompleted = AddressOf Me.OngetProductCategoriesOperationCompleted
            End If
            ' userState can later be matched against the args to tell overlapping calls apart.
            Me.InvokeAsync("getProductCategories", New Object() {Token}, Me.getProductCategoriesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetProductCategoriesOperationCompleted(ByVal arg As Object)
            ' Drops the reply silently when no handler is attached.
            If (Not (Me.getProductCategoriesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getProductCategoriesCompleted(Me, New getProductCategoriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function getProductInventory(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String) As <System.Xml.Serialization.SoapElementAttribute("getProductInventoryReturn")> ProductInventory()
            ' Sends a product reference and expects inventory entries for that product, possibly
            ' one per location, as an array.
            Dim results() As Object = Me.Invoke("getProductInventory", New Object() {Token, ProductRefNum})
            ' An array cast; Nothing results when the return element is nil.
            Return CType(results(0),ProductInventory())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getProductInventoryAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String)
            Me.getProductInventoryAsync(Token, ProductRefNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getProductInventoryAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal userState As Object)
            ' The callback is created once and then reused.
            If (Me.getProductInventoryOperationCompleted Is Nothing) Then
                Me.getProductInventoryOperationCompleted = AddressOf Me.OngetProductInventoryOperationCompleted
            End If
            ' Async request with the same argument order as the synchronous getProductInventory
            ' call.
            Me.InvokeAsync("getProductInventory", New Object() {Token, ProductRefNum}, Me.getProductInventoryOperationCompleted, userState)
        End Sub
        
        Private Sub OngetProductInventoryOperationCompleted(ByVal arg As Object)
            ' Builds the event args only for subscribers.
            If (Not (Me.getProductInventoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getProductInventoryCompleted(Me, New getProductInventoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function getProductInventoryLocation(ByVal Token As ueSecurityToken, ByVal InventoryLocation As String) As <System.Xml.Serialization.SoapElementAttribute("getProductInventoryLocationReturn")> ProductInventoryLocation
            ' InventoryLocation is sent as a string identifier. The result is a single
            ' ProductInventoryLocation, not a list.
            Dim results() As Object = Me.Invoke("getProductInventoryLocation", New Object() {Token, InventoryLocation})
            ' A nil reply casts to Nothing.
            Return CType(results(0),ProductInventoryLocation)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getProductInventoryLocationAsync(ByVal Token As ueSecurityToken, ByVal InventoryLocation As String)
            Me.getProductInventoryLocationAsync(Token, InventoryLocation, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getProductInventoryLocationAsync(ByVal Token As ueSecurityToken, ByVal InventoryLocation As String, ByVal userState As Object)
            ' Binds the completion handler on first use.
            If (Me.getProductInventoryLocationOperationCompleted Is Nothing) Then
                Me.getProductInventoryLocationOperationCompleted = AddressOf Me.OngetProductInventoryLocationOperationCompleted
            End If
            ' The operation name string must match getProductInventoryLocation for InvokeAsync to
            ' find its metadata.
            Me.InvokeAsync("getProductInventoryLocation", New Object() {Token, InventoryLocation}, Me.getProductInventoryLocationOperationCompleted, userState)
        End Sub
        
        Private Sub OngetProductInventoryLocationOperationCompleted(ByVal arg As Object)
            ' Handler check so that no args are built when the event is unused.
            If (Not (Me.getProductInventoryLocationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getProductInventoryLocationCompleted(Me, New getProductInventoryLocationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function getProductInventoryLocations(ByVal Token As ueSecurityToken) As <System.Xml.Serialization.SoapElementAttribute("getProductInventoryLocationsReturn")> ProductInventoryLocation()
            ' Token-only call that returns all inventory locations as an array.
            Dim results() As Object = Me.Invoke("getProductInventoryLocations", New Object() {Token})
            ' An array cast; callers should treat Nothing and an empty array alike.
            Return CType(results(0),ProductInventoryLocation())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getProductInventoryLocationsAsync(ByVal Token As ueSecurityToken)
            Me.getProductInventoryLocationsAsync(Token, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getProductInventoryLocationsAsync(ByVal Token As ueSecurityToken, ByVal userState As Object)
            ' Lazily sets up the getProductInventoryLocations callback.
            If (Me.getProductInventoryLocationsOperationCompleted Is Nothing) Then
                Me.getProductInventoryLocationsOperationCompleted = AddressOf Me.OngetProductInventoryLocationsOperationCompleted
            End If
            ' Starts the request without blocking the caller.
            Me.InvokeAsync("getProductInventoryLocations", New Object() {Token}, Me.getProductInventoryLocationsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetProductInventoryLocationsOperationCompleted(ByVal arg As Object)
            ' Raises the event only when at least one handler is attached.
            If (Not (Me.getProductInventoryLocationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getProductInventoryLocationsCompleted(Me, New getProductInventoryLocationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function getReceipt(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal ReceiptRefNum As String) As <System.Xml.Serialization.SoapElementAttribute("getReceiptReturn")> Receipt
            ' ReceiptRefNum is a String, but its parameter attribute declares it as xsd:integer,
            ' so it is written as an integer element and must hold whole-number text such as "42".
            ' A String is used because xsd:integer has no size limit that a fixed Visual Basic
            ' numeric type could match.
            Dim results() As Object = Me.Invoke("getReceipt", New Object() {Token, ReceiptRefNum})
            ' Returns one Receipt, or Nothing for a nil element.
            Return CType(results(0),Receipt)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getReceiptAsync(ByVal Token As ueSecurityToken, ByVal ReceiptRefNum As String)
            ' Passes Nothing as userState.
            Me.getReceiptAsync(Token, ReceiptRefNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getReceiptAsync(ByVal Token As ueSecurityToken, ByVal ReceiptRefNum As String, ByVal userState As Object)
            ' Creates the getReceipt callback once per instance.
            If (Me.getReceiptOperationCompleted Is Nothing) Then
                Me.getReceiptOperationCompleted = AddressOf Me.OngetReceiptOperationCompleted
            End If
            ' This overload has no DataType attribute of its own, but InvokeAsync serializes using
            ' the metadata of the synchronous getReceipt function. The integer typing of
            ' ReceiptRefNum therefore still applies here.
            Me.InvokeAsync("getReceipt", New Object() {Token, ReceiptRefNum}, Me.getReceiptOperationCompleted, userState)
        End Sub
        
        Private Sub OngetReceiptOperationCompleted(ByVal arg As Object)
            ' No subscribers, no args allocation.
            If (Not (Me.getReceiptCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getReceiptCompleted(Me, New getReceiptCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function getReceiptByName(ByVal Token As ueSecurityToken, ByVal Name As String) As <System.Xml.Serialization.SoapElementAttribute("getReceiptByNameReturn")> Receipt
            ' Looks a receipt up by Name instead of by reference number, and the result is the
            ' same Receipt type as getReceipt.
            Dim results() As Object = Me.Invoke("getReceiptByName", New Object() {Token, Name})
            ' Nothing is returned if the service sends a nil element.
            Return CType(results(0),Receipt)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getReceiptByNameAsync(ByVal Token As ueSecurityToken, ByVal Name As String)
            Me.getReceiptByNameAsync(Token, Name, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getReceiptByNameAsync(ByVal Token As ueSecurityToken, ByVal Name As String, ByVal userState As Object)
            ' Lazily binds this operation's completion handler.
            If (Me.getReceiptByNameOperationCompleted Is Nothing) Then
                Me.getReceiptByNameOperationCompleted = AddressOf Me.OngetReceiptByNameOperationCompleted
            End If
            ' The name is captured into the argument array at call time.
            Me.InvokeAsync("getReceiptByName", New Object() {Token, Name}, Me.getReceiptByNameOperationCompleted, userState)
        End Sub
        
        Private Sub OngetReceiptByNameOperationCompleted(ByVal arg As Object)
            ' The event is raised only when it has subscribers.
            If (Not (Me.getReceiptByNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getReceiptByNameCompleted(Me, New getReceiptByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function getReceipts(ByVal Token As ueSecurityToken, ByVal Target As String) As <System.Xml.Serialization.SoapElementAttribute("getReceiptsReturn")> Receipt()
            ' Target is sent as an unchecked string. The call returns an array of receipts.
            Dim results() As Object = Me.Invoke("getReceipts", New Object() {Token, Target})
            ' The cast gives a Receipt array, or Nothing.
            Return CType(results(0),Receipt())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getReceiptsAsync(ByVal Token As ueSecurityToken, ByVal Target As String)
            Me.getReceiptsAsync(Token, Target, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getReceiptsAsync(ByVal Token As ueSecurityToken, ByVal Target As String, ByVal userState As Object)
            ' Callback set up on first use.
            If (Me.getReceiptsOperationCompleted Is Nothing) Then
                Me.getReceiptsOperationCompleted = AddressOf Me.OngetReceiptsOperationCompleted
            End If
            ' Same argument order as the synchronous getReceipts call.
            Me.InvokeAsync("getReceipts", New Object() {Token, Target}, Me.getReceiptsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetReceiptsOperationCompleted(ByVal arg As Object)
            ' Skips raising when no one listens.
            If (Not (Me.getReceiptsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getReceiptsCompleted(Me, New getReceiptsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function getRegistrationPin(ByVal Token As ueSecurityToken) As <System.Xml.Serialization.SoapElementAttribute("getRegistrationPinReturn")> String
            ' Token-only call whose reply is a plain string.
            Dim results() As Object = Me.Invoke("getRegistrationPin", New Object() {Token})
            ' The result is a String, or Nothing if the return element is nil.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getRegistrationPinAsync(ByVal Token As ueSecurityToken)
            Me.getRegistrationPinAsync(Token, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getRegistrationPinAsync(ByVal Token As ueSecurityToken, ByVal userState As Object)
            ' Creates the registration pin callback once.
            If (Me.getRegistrationPinOperationCompleted Is Nothing) Then
                Me.getRegistrationPinOperationCompleted = AddressOf Me.OngetRegistrationPinOperationCompleted
            End If
            ' The request is sent with just the token.
            Me.InvokeAsync("getRegistrationPin", New Object() {Token}, Me.getRegistrationPinOperationCompleted, userState)
        End Sub
        
        Private Sub OngetRegistrationPinOperationCompleted(ByVal arg As Object)
            ' Event args are built only for subscribers.
            If (Not (Me.getRegistrationPinCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getRegistrationPinCompleted(Me, New getRegistrationPinCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function getReport(ByVal Token As ueSecurityToken, ByVal Report As String, ByVal Options() As FieldValue, ByVal Format As String) As <System.Xml.Serialization.SoapElementAttribute("getReportReturn")> String
            ' The four arguments must stay in this exact order, Token, Report, Options and Format,
            ' because RPC parameters are matched by position against the method signature. Options
            ' is an array of FieldValue pairs and may be passed as Nothing without a local check.
            Dim results() As Object = Me.Invoke("getReport", New Object() {Token, Report, Options, Format})
            ' The report comes back as a single String rather than as typed records.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getReportAsync(ByVal Token As ueSecurityToken, ByVal Report As String, ByVal Options() As FieldValue, ByVal Format As String)
            ' Forwards all four arguments and adds Nothing as userState.
            Me.getReportAsync(Token, Report, Options, Format, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getReportAsync(ByVal Token As ueSecurityToken, ByVal Report As String, ByVal Options() As FieldValue, ByVal Format As String, ByVal userState As Object)
            ' Lazily binds the getReport completion handler.
            If (Me.getReportOperationCompleted Is Nothing) Then
                Me.getReportOperationCompleted = AddressOf Me.OngetReportOperationCompleted
            End If
            ' Sends the same four-element array as the synchronous call.
            Me.InvokeAsync("getReport", New Object() {Token, Report, Options, Format}, Me.getReportOperationCompleted, userState)
        End Sub
        
        Private Sub OngetReportOperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler is attached.
            If (Not (Me.getReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getReportCompleted(Me, New getReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function getSession(ByVal Token As ueSecurityToken) As <System.Xml.Serialization.SoapElementAttribute("getSessionReturn")> TransactionSession
            ' Token-only call returning a TransactionSession object.
            Dim results() As Object = Me.Invoke("getSession", New Object() {Token})
            ' The result is Nothing if the service returns a nil element.
            Return CType(results(0),TransactionSession)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getSessionAsync(ByVal Token As ueSecurityToken)
            Me.getSessionAsync(Token, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getSessionAsync(ByVal Token As ueSecurityToken, ByVal userState As Object)
            ' Callback created on first use and kept for later calls.
            If (Me.getSessionOperationCompleted Is Nothing) Then
                Me.getSessionOperationCompleted = AddressOf Me.OngetSessionOperationCompleted
            End If
            ' Starts the session request asynchronously.
            Me.InvokeAsync("getSession", New Object() {Token}, Me.getSessionOperationCompleted, userState)
        End Sub
        
        Private Sub OngetSessionOperationCompleted(ByVal arg As Object)
            ' Builds no args when getSessionCompleted has no handlers.
            If (Not (Me.getSessionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getSessionCompleted(Me, New getSessionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function getSupportedCurrencies(ByVal Token As ueSecurityToken) As <System.Xml.Serialization.SoapElementAttribute("getSupportedCurrenciesReturn")> CurrencyObject()
            ' Token-only call returning the supported currencies as an array.
            Dim results() As Object = Me.Invoke("getSupportedCurrencies", New Object() {Token})
            ' The cast gives a CurrencyObject array, or Nothing.
            Return CType(results(0),CurrencyObject())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getSupportedCurrenciesAsync(ByVal Token As ueSecurityToken)
            Me.getSupportedCurrenciesAsync(Token, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getSupportedCurrenciesAsync(ByVal Token As ueSecurityToken, ByVal userState As Object)
            ' Lazily binds the currencies callback.
            If (Me.getSupportedCurrenciesOperationCompleted Is Nothing) Then
                Me.getSupportedCurrenciesOperationCompleted = AddressOf Me.OngetSupportedCurrenciesOperationCompleted
            End If
            ' Sends the token and returns at once.
            Me.InvokeAsync("getSupportedCurrencies", New Object() {Token}, Me.getSupportedCurrenciesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetSupportedCurrenciesOperationCompleted(ByVal arg As Object)
            ' The event is raised only for subscribers.
            If (Not (Me.getSupportedCurrenciesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getSupportedCurrenciesCompleted(Me, New getSupportedCurrenciesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function getSyncLog(ByVal Token As ueSecurityToken, ByVal ObjectName As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal FromPosition As String) As <System.Xml.Serialization.SoapElementAttribute("getSyncLogReturn")> SyncLog()
            ' FromPosition is integer text sent as xsd:integer, just as ReceiptRefNum is. It has
            ' the same String integer typing as the result of getSyncLogCurrentPosition, so that
            ' value fits this parameter without any conversion.
            Dim results() As Object = Me.Invoke("getSyncLog", New Object() {Token, ObjectName, FromPosition})
            ' The cast gives a SyncLog array, or Nothing for a nil reply.
            Return CType(results(0),SyncLog())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getSyncLogAsync(ByVal Token As ueSecurityToken, ByVal ObjectName As String, ByVal FromPosition As String)
            ' Passes Nothing as userState.
            Me.getSyncLogAsync(Token, ObjectName, FromPosition, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getSyncLogAsync(ByVal Token As ueSecurityToken, ByVal ObjectName As String, ByVal FromPosition As String, ByVal userState As Object)
            ' Creates the sync log callback once per instance.
            If (Me.getSyncLogOperationCompleted Is Nothing) Then
                Me.getSyncLogOperationCompleted = AddressOf Me.OngetSyncLogOperationCompleted
            End If
            ' The integer typing of FromPosition comes from the synchronous method's metadata,
            ' which InvokeAsync finds through the name "getSyncLog".
            Me.InvokeAsync("getSyncLog", New Object() {Token, ObjectName, FromPosition}, Me.getSyncLogOperationCompleted, userState)
        End Sub
        
        Private Sub OngetSyncLogOperationCompleted(ByVal arg As Object)
            ' Skips event args when no handler is attached.
            If (Not (Me.getSyncLogCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, error, cancel flag and state are forwarded to
                ' getSyncLogCompletedEventArgs.
                RaiseEvent getSyncLogCompleted(Me, New getSyncLogCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function getSyncLogCurrentPosition(ByVal Token As ueSecurityToken, ByVal ObjectName As String) As <System.Xml.Serialization.SoapElementAttribute("getSyncLogCurrentPositionReturn", DataType:="integer")> String
            ' Sends the token and an object name, and asks for a single position value rather than
            ' log entries.
            Dim results() As Object = Me.Invoke("getSyncLogCurrentPosition", New Object() {Token, ObjectName})
            ' The return attribute marks the element as xsd:integer, so the result is the
            ' integer's text, for example "1057", kept as a String so it cannot overflow. Callers
            ' who need arithmetic must parse it into a type that is large enough, such as Decimal.
            Return CType(results(0),String)
        End Function
        
    End Class
    
End Namespace
