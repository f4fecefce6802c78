' Exposes remote SOAP operations as methods of a SoapHttpClientProtocol proxy, most of them in
' both a blocking form and a callback-driven asynchronous form. A blocking call packs its
' arguments into an Object array in parameter order, hands them to Invoke under the operation's
' name, and casts the first element of the returned array to the declared type. An asynchronous
' call goes through a pair of overloads: the short one forwards Nothing as user state, and the
' long one lazily creates a completion delegate for that operation, stores it in a field and
' passes it to InvokeAsync. When the request finishes, the matching completion handler turns the
' base class's InvokeCompletedEventArgs into an operation-specific argument object and raises the
' Completed event, but only if something has subscribed. Each request sends a ueSecurityToken as
' its first argument, and all operations share one SOAPAction value, with request and response
' elements in the urn:usaepay namespace.
Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace dallanor
    
    Partial Public Class usaepayService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Convenience overload for callers that need no correlation data; it forwards Nothing as
        ''' userState, so handlers of getSyncLogCurrentPositionCompleted see UserState as Nothing
        ''' and cannot tell overlapping calls apart by that value.
        ''' </summary>
        Public Overloads Sub getSyncLogCurrentPositionAsync(ByVal Token As ueSecurityToken, ByVal ObjectName As String)
            Me.getSyncLogCurrentPositionAsync(Token, ObjectName, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is handed to the base class untouched and comes back on the completion event's
        ''' UserState. This lets a caller with several requests in flight match each result to its
        ''' request, for example by passing the ObjectName itself.
        ''' </summary>
        Public Overloads Sub getSyncLogCurrentPositionAsync(ByVal Token As ueSecurityToken, ByVal ObjectName As String, ByVal userState As Object)
            ' The callback delegate is created on first use and then reused for every later call
            ' on this proxy instance, so repeated asynchronous calls do not allocate a new
            ' delegate each time.
            If (Me.getSyncLogCurrentPositionOperationCompleted Is Nothing) Then
                Me.getSyncLogCurrentPositionOperationCompleted = AddressOf Me.OngetSyncLogCurrentPositionOperationCompleted
            End If
            ' The string must equal the name of a method on this class that carries
            ' SoapRpcMethodAttribute, because the base class finds the SOAP metadata by that name.
            ' The array order (Token, then ObjectName) must match that method's parameter order,
            ' or the values are serialized under the wrong element names. InvokeAsync returns at
            ' once, and the result arrives later through the delegate.
            Me.InvokeAsync("getSyncLogCurrentPosition", New Object() {Token, ObjectName}, Me.getSyncLogCurrentPositionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the base class reports the request finished, whether it succeeded, failed or
        ''' was cancelled. The base class always passes an InvokeCompletedEventArgs, which is what
        ''' makes the unchecked cast below workable.
        ''' </summary>
        Private Sub OngetSyncLogCurrentPositionOperationCompleted(ByVal arg As Object)
            ' Tests the compiler-generated backing delegate of the event. With no subscriber, the
            ' result and any error are dropped without notice, so a caller that never attaches a
            ' handler never learns that the call failed.
            If (Not (Me.getSyncLogCurrentPositionCompletedEvent) Is Nothing) Then
                ' InvokeCompletedEventArgs carries the raw Object array from the response together
                ' with the Error, Cancelled and UserState values.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are passed through unchanged, so a failure
                ' reaches the subscriber as data instead of being thrown on this thread.
                RaiseEvent getSyncLogCurrentPositionCompleted(Me, New getSyncLogCurrentPositionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' RPC-style SOAP: the operation name becomes the body element, and the arguments become
        ''' its children in the urn:usaepay namespace. Every operation in this class sends the same
        ''' SOAPAction, so only the body element tells the server which operation is meant.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function getSystemInfo(ByVal Token As ueSecurityToken) As <System.Xml.Serialization.SoapElementAttribute("getSystemInfoReturn")> SystemInfo
            ' Invoke blocks until the response is parsed. A SOAP fault from the server is raised
            ' here as an exception, not returned in the array.
            Dim results() As Object = Me.Invoke("getSystemInfo", New Object() {Token})
            ' The response's return element, named getSystemInfoReturn by the attribute on the
            ' return type, is deserialized into results(0). The cast fails at run time if the
            ' server sends a type the serializer did not map to SystemInfo.
            Return CType(results(0),SystemInfo)
        End Function
        
        ''' <summary>
        ''' Same forwarding pattern as the other short overloads: no user state is attached.
        ''' </summary>
        Public Overloads Sub getSystemInfoAsync(ByVal Token As ueSecurityToken)
            Me.getSystemInfoAsync(Token, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same lazy-delegate and InvokeAsync steps as every other asynchronous
        ''' operation here; only the name, the argument array and the completion field differ.
        ''' </summary>
        Public Overloads Sub getSystemInfoAsync(ByVal Token As ueSecurityToken, ByVal userState As Object)
            If (Me.getSystemInfoOperationCompleted Is Nothing) Then
                Me.getSystemInfoOperationCompleted = AddressOf Me.OngetSystemInfoOperationCompleted
            End If
            ' The only argument is the token, so the array holds a single element.
            Me.InvokeAsync("getSystemInfo", New Object() {Token}, Me.getSystemInfoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the raw results in getSystemInfoCompletedEventArgs, from which subscribers read
        ''' the SystemInfo instead of indexing the Object array themselves.
        ''' </summary>
        Private Sub OngetSystemInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.getSystemInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getSystemInfoCompleted(Me, New getSystemInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' RefNum is a String in .NET but is typed as xsd:integer in the SOAP message by
        ''' DataType:="integer", so callers pass the number as text, such as "12345", and the
        ''' serializer writes it as an integer element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function getTransaction(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String) As <System.Xml.Serialization.SoapElementAttribute("getTransactionReturn")> TransactionObject
            ' The two-element array maps positionally onto Token and RefNum. Swapping them would
            ' put the token where the server expects the reference number.
            Dim results() As Object = Me.Invoke("getTransaction", New Object() {Token, RefNum})
            Return CType(results(0),TransactionObject)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as the user state.
        ''' </summary>
        Public Overloads Sub getTransactionAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String)
            Me.getTransactionAsync(Token, RefNum, Nothing)
        End Sub
        
        ''' <summary>
        ''' Reuses getTransactionOperationCompleted across calls once it has been set on the first
        ''' call.
        ''' </summary>
        Public Overloads Sub getTransactionAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal userState As Object)
            If (Me.getTransactionOperationCompleted Is Nothing) Then
                Me.getTransactionOperationCompleted = AddressOf Me.OngetTransactionOperationCompleted
            End If
            Me.InvokeAsync("getTransaction", New Object() {Token, RefNum}, Me.getTransactionOperationCompleted, userState)
        End Sub
        
        Private Sub OngetTransactionOperationCompleted(ByVal arg As Object)
            If (Not (Me.getTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getTransactionCompleted(Me, New getTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fields lists the names of the values wanted for one transaction, and the reply comes
        ''' back as an array of FieldValue items instead of a full TransactionObject.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function getTransactionCustom(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal Fields() As String) As <System.Xml.Serialization.SoapElementAttribute("getTransactionCustomReturn")> FieldValue()
            ' Fields travels as one element of the argument array, and the serializer writes it as
            ' a SOAP-encoded array.
            Dim results() As Object = Me.Invoke("getTransactionCustom", New Object() {Token, RefNum, Fields})
            ' The cast is to FieldValue(), an array type, because the whole return element
            ' deserializes into a single array object held in results(0).
            Return CType(results(0),FieldValue())
        End Function
        
        Public Overloads Sub getTransactionCustomAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal Fields() As String)
            Me.getTransactionCustomAsync(Token, RefNum, Fields, Nothing)
        End Sub
        
        Public Overloads Sub getTransactionCustomAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal Fields() As String, ByVal userState As Object)
            If (Me.getTransactionCustomOperationCompleted Is Nothing) Then
                Me.getTransactionCustomOperationCompleted = AddressOf Me.OngetTransactionCustomOperationCompleted
            End If
            Me.InvokeAsync("getTransactionCustom", New Object() {Token, RefNum, Fields}, Me.getTransactionCustomOperationCompleted, userState)
        End Sub
        
        Private Sub OngetTransactionCustomOperationCompleted(ByVal arg As Object)
            If (Not (Me.getTransactionCustomCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getTransactionCustomCompleted(Me, New getTransactionCustomCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same call shape as getTransaction, but the reply is deserialized into a
        ''' TransactionProfile.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function getTransactionProfile(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String) As <System.Xml.Serialization.SoapElementAttribute("getTransactionProfileReturn")> TransactionProfile
            Dim results() As Object = Me.Invoke("getTransactionProfile", New Object() {Token, RefNum})
            Return CType(results(0),TransactionProfile)
        End Function
        
        Public Overloads Sub getTransactionProfileAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String)
            Me.getTransactionProfileAsync(Token, RefNum, Nothing)
        End Sub
        
        ''' <summary>
        ''' Argument order here (Token, RefNum) must stay in step with getTransactionProfile's
        ''' parameters, since InvokeAsync matches the array to that method's metadata.
        ''' </summary>
        Public Overloads Sub getTransactionProfileAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal userState As Object)
            If (Me.getTransactionProfileOperationCompleted Is Nothing) Then
                Me.getTransactionProfileOperationCompleted = AddressOf Me.OngetTransactionProfileOperationCompleted
            End If
            Me.InvokeAsync("getTransactionProfile", New Object() {Token, RefNum}, Me.getTransactionProfileOperationCompleted, userState)
        End Sub
        
        Private Sub OngetTransactionProfileOperationCompleted(ByVal arg As Object)
            If (Not (Me.getTransactionProfileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getTransactionProfileCompleted(Me, New getTransactionProfileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' StartDate, EndDate, Report and Format are all sent as plain strings, so the server alone
        ''' interprets them. Nothing here checks date format or that StartDate comes before EndDate.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function getTransactionReport(ByVal Token As ueSecurityToken, ByVal StartDate As String, ByVal EndDate As String, ByVal Report As String, ByVal Format As String) As <System.Xml.Serialization.SoapElementAttribute("getTransactionReportReturn")> String
            ' Five arguments, in the exact order of the parameter list; a mismatch in count or
            ' order against the method's metadata makes serialization fail or send values under
            ' the wrong element names.
            Dim results() As Object = Me.Invoke("getTransactionReport", New Object() {Token, StartDate, EndDate, Report, Format})
            ' The report comes back as one String. If the return element is absent or nil, CType
            ' of Nothing to String gives Nothing.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub getTransactionReportAsync(ByVal Token As ueSecurityToken, ByVal StartDate As String, ByVal EndDate As String, ByVal Report As String, ByVal Format As String)
            Me.getTransactionReportAsync(Token, StartDate, EndDate, Report, Format, Nothing)
        End Sub
        
        ''' <summary>
        ''' Carries the same five values as the blocking call, with userState added last for
        ''' matching up the completion.
        ''' </summary>
        Public Overloads Sub getTransactionReportAsync(ByVal Token As ueSecurityToken, ByVal StartDate As String, ByVal EndDate As String, ByVal Report As String, ByVal Format As String, ByVal userState As Object)
            If (Me.getTransactionReportOperationCompleted Is Nothing) Then
                Me.getTransactionReportOperationCompleted = AddressOf Me.OngetTransactionReportOperationCompleted
            End If
            Me.InvokeAsync("getTransactionReport", New Object() {Token, StartDate, EndDate, Report, Format}, Me.getTransactionReportOperationCompleted, userState)
        End Sub
        
        Private Sub OngetTransactionReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.getTransactionReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getTransactionReportCompleted(Me, New getTransactionReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The returned TransactionResponse is the same type that postAuth and refundTransaction
        ''' produce, so callers can share one code path for reading results.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function getTransactionStatus(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String) As <System.Xml.Serialization.SoapElementAttribute("getTransactionStatusReturn")> TransactionResponse
            Dim results() As Object = Me.Invoke("getTransactionStatus", New Object() {Token, RefNum})
            Return CType(results(0),TransactionResponse)
        End Function
        
        Public Overloads Sub getTransactionStatusAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String)
            Me.getTransactionStatusAsync(Token, RefNum, Nothing)
        End Sub
        
        Public Overloads Sub getTransactionStatusAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal userState As Object)
            If (Me.getTransactionStatusOperationCompleted Is Nothing) Then
                Me.getTransactionStatusOperationCompleted = AddressOf Me.OngetTransactionStatusOperationCompleted
            End If
            ' The argument array is rebuilt on every call, so arguments from one call never reach
            ' another.
            Me.InvokeAsync("getTransactionStatus", New Object() {Token, RefNum}, Me.getTransactionStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OngetTransactionStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.getTransactionStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getTransactionStatusCompleted(Me, New getTransactionStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes two security tokens: MoveFromToken comes first and MoveToToken last, with CustNum
        ''' between them. The return is typed as xsd:integer in the SOAP message but surfaces as a
        ''' String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function moveCustomer(ByVal MoveFromToken As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String, ByVal MoveToToken As ueSecurityToken) As <System.Xml.Serialization.SoapElementAttribute("moveCustomerReturn", DataType:="integer")> String
            ' The order MoveFromToken, CustNum, MoveToToken is what the server receives. Swapping
            ' the tokens would reverse the direction of the move.
            Dim results() As Object = Me.Invoke("moveCustomer", New Object() {MoveFromToken, CustNum, MoveToToken})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub moveCustomerAsync(ByVal MoveFromToken As ueSecurityToken, ByVal CustNum As String, ByVal MoveToToken As ueSecurityToken)
            Me.moveCustomerAsync(MoveFromToken, CustNum, MoveToToken, Nothing)
        End Sub
        
        ''' <summary>
        ''' Passes both tokens through in the same positions as the blocking call, so the
        ''' asynchronous move behaves like moveCustomer apart from how the result is delivered.
        ''' </summary>
        Public Overloads Sub moveCustomerAsync(ByVal MoveFromToken As ueSecurityToken, ByVal CustNum As String, ByVal MoveToToken As ueSecurityToken, ByVal userState As Object)
            If (Me.moveCustomerOperationCompleted Is Nothing) Then
                Me.moveCustomerOperationCompleted = AddressOf Me.OnmoveCustomerOperationCompleted
            End If
            Me.InvokeAsync("moveCustomer", New Object() {MoveFromToken, CustNum, MoveToToken}, Me.moveCustomerOperationCompleted, userState)
        End Sub
        
        Private Sub OnmoveCustomerOperationCompleted(ByVal arg As Object)
            If (Not (Me.moveCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent moveCustomerCompleted(Me, New moveCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lookup is sent as free text, and the reply is deserialized into a CreditCardToken.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function lookupCardToken(ByVal Token As ueSecurityToken, ByVal Lookup As String) As <System.Xml.Serialization.SoapElementAttribute("lookupCardTokenReturn")> CreditCardToken
            Dim results() As Object = Me.Invoke("lookupCardToken", New Object() {Token, Lookup})
            Return CType(results(0),CreditCardToken)
        End Function
        
        Public Overloads Sub lookupCardTokenAsync(ByVal Token As ueSecurityToken, ByVal Lookup As String)
            Me.lookupCardTokenAsync(Token, Lookup, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup; lookupCardTokenOperationCompleted stays bound to this
        ''' instance's handler once set.
        ''' </summary>
        Public Overloads Sub lookupCardTokenAsync(ByVal Token As ueSecurityToken, ByVal Lookup As String, ByVal userState As Object)
            If (Me.lookupCardTokenOperationCompleted Is Nothing) Then
                Me.lookupCardTokenOperationCompleted = AddressOf Me.OnlookupCardTokenOperationCompleted
            End If
            Me.InvokeAsync("lookupCardToken", New Object() {Token, Lookup}, Me.lookupCardTokenOperationCompleted, userState)
        End Sub
        
        Private Sub OnlookupCardTokenOperationCompleted(ByVal arg As Object)
            If (Not (Me.lookupCardTokenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent lookupCardTokenCompleted(Me, New lookupCardTokenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' UploadRefNum is sent as xsd:integer though held as a String, as with the other reference
        ''' numbers.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function pauseBatchUpload(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal UploadRefNum As String) As <System.Xml.Serialization.SoapElementAttribute("pauseBatchUploadReturn")> Boolean
            Dim results() As Object = Me.Invoke("pauseBatchUpload", New Object() {Token, UploadRefNum})
            ' CType of Nothing to Boolean yields False in Visual Basic, so a missing return value
            ' reads the same as an explicit False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub pauseBatchUploadAsync(ByVal Token As ueSecurityToken, ByVal UploadRefNum As String)
            Me.pauseBatchUploadAsync(Token, UploadRefNum, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState flows through to pauseBatchUploadCompleted unchanged.
        ''' </summary>
        Public Overloads Sub pauseBatchUploadAsync(ByVal Token As ueSecurityToken, ByVal UploadRefNum As String, ByVal userState As Object)
            If (Me.pauseBatchUploadOperationCompleted Is Nothing) Then
                Me.pauseBatchUploadOperationCompleted = AddressOf Me.OnpauseBatchUploadOperationCompleted
            End If
            Me.InvokeAsync("pauseBatchUpload", New Object() {Token, UploadRefNum}, Me.pauseBatchUploadOperationCompleted, userState)
        End Sub
        
        Private Sub OnpauseBatchUploadOperationCompleted(ByVal arg As Object)
            If (Not (Me.pauseBatchUploadCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pauseBatchUploadCompleted(Me, New pauseBatchUploadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Params is one TransactionRequestObject, which the serializer expands into its fields
        ''' under a single element. The reply shares the TransactionResponse type with the status
        ''' and refund calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function postAuth(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject) As <System.Xml.Serialization.SoapElementAttribute("postAuthReturn")> TransactionResponse
            Dim results() As Object = Me.Invoke("postAuth", New Object() {Token, Params})
            Return CType(results(0),TransactionResponse)
        End Function
        
        Public Overloads Sub postAuthAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject)
            Me.postAuthAsync(Token, Params, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same sequence as the other asynchronous operations: make sure the delegate exists, then
        ''' queue the call.
        ''' </summary>
        Public Overloads Sub postAuthAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject, ByVal userState As Object)
            If (Me.postAuthOperationCompleted Is Nothing) Then
                Me.postAuthOperationCompleted = AddressOf Me.OnpostAuthOperationCompleted
            End If
            Me.InvokeAsync("postAuth", New Object() {Token, Params}, Me.postAuthOperationCompleted, userState)
        End Sub
        
        Private Sub OnpostAuthOperationCompleted(ByVal arg As Object)
            If (Not (Me.postAuthCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent postAuthCompleted(Me, New postAuthCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' UpdateData is an array of FieldValue entries applied to the customer numbered CustNum.
        ''' The Boolean result comes from the response's quickUpdateCustomerReturn element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function quickUpdateCustomer(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String, ByVal UpdateData() As FieldValue) As <System.Xml.Serialization.SoapElementAttribute("quickUpdateCustomerReturn")> Boolean
            Dim results() As Object = Me.Invoke("quickUpdateCustomer", New Object() {Token, CustNum, UpdateData})
            ' A missing return element reads as False here, through the same Nothing-to-Boolean
            ' conversion as pauseBatchUpload.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub quickUpdateCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal UpdateData() As FieldValue)
            Me.quickUpdateCustomerAsync(Token, CustNum, UpdateData, Nothing)
        End Sub
        
        ''' <summary>
        ''' The UpdateData array is placed in the argument array by reference, so changes a caller
        ''' makes to it before the request is serialized could still reach the message.
        ''' </summary>
        Public Overloads Sub quickUpdateCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustNum As String, ByVal UpdateData() As FieldValue, ByVal userState As Object)
            If (Me.quickUpdateCustomerOperationCompleted Is Nothing) Then
                Me.quickUpdateCustomerOperationCompleted = AddressOf Me.OnquickUpdateCustomerOperationCompleted
            End If
            Me.InvokeAsync("quickUpdateCustomer", New Object() {Token, CustNum, UpdateData}, Me.quickUpdateCustomerOperationCompleted, userState)
        End Sub
        
        Private Sub OnquickUpdateCustomerOperationCompleted(ByVal arg As Object)
            If (Not (Me.quickUpdateCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent quickUpdateCustomerCompleted(Me, New quickUpdateCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike CustNum in quickUpdateCustomer, ProductRefNum carries no integer DataType, so it
        ''' is sent as an ordinary string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function quickUpdateProduct(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal UpdateData() As FieldValue) As <System.Xml.Serialization.SoapElementAttribute("quickUpdateProductReturn")> Boolean
            Dim results() As Object = Me.Invoke("quickUpdateProduct", New Object() {Token, ProductRefNum, UpdateData})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub quickUpdateProductAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal UpdateData() As FieldValue)
            Me.quickUpdateProductAsync(Token, ProductRefNum, UpdateData, Nothing)
        End Sub
        
        ''' <summary>
        ''' Mirrors quickUpdateCustomerAsync, with the product reference in the middle position.
        ''' </summary>
        Public Overloads Sub quickUpdateProductAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal UpdateData() As FieldValue, ByVal userState As Object)
            If (Me.quickUpdateProductOperationCompleted Is Nothing) Then
                Me.quickUpdateProductOperationCompleted = AddressOf Me.OnquickUpdateProductOperationCompleted
            End If
            Me.InvokeAsync("quickUpdateProduct", New Object() {Token, ProductRefNum, UpdateData}, Me.quickUpdateProductOperationCompleted, userState)
        End Sub
        
        Private Sub OnquickUpdateProductOperationCompleted(ByVal arg As Object)
            If (Not (Me.quickUpdateProductCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent quickUpdateProductCompleted(Me, New quickUpdateProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Amount is a Double and is boxed into the argument array. Binary floating point holds
        ''' decimal amounts only approximately, so a value such as 10.10 is serialized from its
        ''' nearest Double.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function refundTransaction(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal Amount As Double) As <System.Xml.Serialization.SoapElementAttribute("refundTransactionReturn")> TransactionResponse
            ' The order Token, RefNum, Amount must match the parameter list, since the serializer
            ' names each value after the parameter in the same position.
            Dim results() As Object = Me.Invoke("refundTransaction", New Object() {Token, RefNum, Amount})
            Return CType(results(0),TransactionResponse)
        End Function
        
        Public Overloads Sub refundTransactionAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal Amount As Double)
            Me.refundTransactionAsync(Token, RefNum, Amount, Nothing)
        End Sub
        
        ''' <summary>
        ''' Amount is boxed when the array is built, so the value sent is the one current at this
        ''' call.
        ''' </summary>
        Public Overloads Sub refundTransactionAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal Amount As Double, ByVal userState As Object)
            If (Me.refundTransactionOperationCompleted Is Nothing) Then
                Me.refundTransactionOperationCompleted = AddressOf Me.OnrefundTransactionOperationCompleted
            End If
            Me.InvokeAsync("refundTransaction", New Object() {Token, RefNum, Amount}, Me.refundTransactionOperationCompleted, userState)
        End Sub
        
        Private Sub OnrefundTransactionOperationCompleted(ByVal arg As Object)
            If (Not (Me.refundTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent refundTransactionCompleted(Me, New refundTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' RefNum and ReceiptRefNum are both sent as xsd:integer. ContentType is a free string
        ''' passed through to the server, and the rendered receipt comes back as one String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
        Public Function renderReceipt(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal ReceiptRefNum As String, ByVal ContentType As String) As <System.Xml.Serialization.SoapElementAttribute("renderReceiptReturn")> String
            ' Four arguments in parameter order; ContentType is last.
            Dim results() As Object = Me.Invoke("renderReceipt", New Object() {Token, RefNum, ReceiptRefNum, ContentType})
            ' The rendered receipt is returned as received, with no decoding here. A nil return
            ' element gives Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as the user state, like every other short overload.
        ''' </summary>
        Public Overloads Sub renderReceiptAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal ReceiptRefNum As String, ByVal ContentType As String)
            Me.renderReceiptAsync(Token, RefNum, ReceiptRefNum, ContentType, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback is stored in renderReceiptOperationCompleted and bound to
        ''' OnrenderReceiptOperationCompleted, which raises the matching completion event, following
        ''' the same pattern as the other operations.
        ''' </summary>
        Public Overloads Sub renderReceiptAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal ReceiptRefNum As String, ByVal ContentType As String, ByVal userState As Object)
            If (Me.renderReceiptOperationCompleted Is Nothing) Then
                Me.renderReceiptOperationCompleted = AddressOf Me.OnrenderReceiptOperationCompleted
            End If
            ' Queues the request and returns at once; the receipt text arrives through the
            ' completion callback set up just above.
            Me.InvokeAsync("renderReceipt", New Object() {Token, RefNum, ReceiptRefNum, ContentType}, Me.renderReceiptOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
