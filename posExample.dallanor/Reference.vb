' Client-side SOAP proxy together with the plain data classes that travel in its messages. The
' service class sends each operation through the base protocol's blocking Invoke or its
' event-based InvokeAsync. Every operation takes a ueSecurityToken first, followed by its own
' arguments packed into an Object array in parameter order. Async calls lazily create one
' completion delegate per operation, which turns the base class's InvokeCompletedEventArgs into an
' operation-specific event. The remaining classes are property bags that the XML serializer maps
' to and from the encoded message, using ...Specified flags and integer-typed strings to control
' what is written.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class usaepayService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Completion delegate for updateReceipt. It stays Nothing until the first async call, then
    ''' that one instance is reused by every later updateReceipt call on this proxy.
    ''' </summary>
    Private updateReceiptOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Same lazily created, per-proxy completion delegate, here for uploadProductFile.
    ''' </summary>
    Private uploadProductFileOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Lazily created completion delegate shared by every voidTransactionAsync call on this
    ''' instance.
    ''' </summary>
    Private voidTransactionOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Lazily created completion delegate shared by every overrideTransactionAsync call on this
    ''' instance.
    ''' </summary>
    Private overrideTransactionOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Starts updateReceipt with Nothing as user state. The caller then has no per-call key to
    ''' match in the completed event or to hand to CancelAsync, so use the other overload when
    ''' several calls may be in flight.
    ''' </summary>
    Public Overloads Sub updateReceiptAsync(ByVal Token As ueSecurityToken, ByVal ReceiptRefNum As String, ByVal Receipt As Receipt)
        Me.updateReceiptAsync(Token, ReceiptRefNum, Receipt, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts updateReceipt without blocking. InvokeAsync serializes the three arguments and
    ''' returns at once. When the response or a failure arrives, the base class calls the stored
    ''' delegate with an InvokeCompletedEventArgs that carries the results, error, cancel flag and
    ''' the userState given here.
    ''' </summary>
    Public Overloads Sub updateReceiptAsync(ByVal Token As ueSecurityToken, ByVal ReceiptRefNum As String, ByVal Receipt As Receipt, ByVal userState As Object)
        ' The delegate is created only once, so repeated calls neither allocate a new one nor
        ' replace the one that earlier pending calls will use.
        If (Me.updateReceiptOperationCompleted Is Nothing) Then
            Me.updateReceiptOperationCompleted = AddressOf Me.OnupdateReceiptOperationCompleted
        End If
        ' The name string selects the SOAP method description the message is built from and is
        ' looked up when the call runs, so a misspelling surfaces at run time rather than at
        ' compile time.
        Me.InvokeAsync("updateReceipt", New Object() {Token, ReceiptRefNum, Receipt}, Me.updateReceiptOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when an async updateReceipt finishes, on the synchronization context captured when the
    ''' call started (on a UI thread, that thread). If nothing is subscribed to
    ''' updateReceiptCompleted, the outcome is silently dropped, errors included.
    ''' </summary>
    Private Sub OnupdateReceiptOperationCompleted(ByVal arg As Object)
        ' updateReceiptCompletedEvent is the hidden backing delegate of the event. Testing it for
        ' Nothing skips building event args that nobody would read.
        If (Not (Me.updateReceiptCompletedEvent) Is Nothing) Then
            ' The parameter is typed Object only because SendOrPostCallback requires it. The base
            ' class hands over InvokeCompletedEventArgs, so this cast holds.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged. After a fault or a
            ' cancel, Error or Cancelled is set instead of there being a usable result.
            RaiseEvent updateReceiptCompleted(Me, New updateReceiptCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' RPC-style encoded SOAP. Every operation in this class uses the same SOAPAction URI, so the
    ''' action header alone does not distinguish the calls; the body element name inside the request
    ''' namespace does.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function uploadProductFile(ByVal Token As ueSecurityToken, ByVal ExistingProducts As String, ByVal DefaultCategory As String, ByVal DefaultWarehouse As String, ByVal Columns As String, ByVal Data As String) As <System.Xml.Serialization.SoapElementAttribute("uploadProductFileReturn")> Boolean
        ' Blocks until the response arrives. A SOAP fault comes back as a SoapException thrown
        ' from Invoke, not as a False return, so callers must handle both outcomes.
        Dim results() As Object = Me.Invoke("uploadProductFile", New Object() {Token, ExistingProducts, DefaultCategory, DefaultWarehouse, Columns, Data})
        ' The response has a single return part, uploadProductFileReturn, which lands at index 0
        ' of the results array. CType turns that Object into the Boolean result.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Starts uploadProductFile with Nothing as user state. The call can't then be singled out for
    ''' CancelAsync or told apart in the completed event.
    ''' </summary>
    Public Overloads Sub uploadProductFileAsync(ByVal Token As ueSecurityToken, ByVal ExistingProducts As String, ByVal DefaultCategory As String, ByVal DefaultWarehouse As String, ByVal Columns As String, ByVal Data As String)
        Me.uploadProductFileAsync(Token, ExistingProducts, DefaultCategory, DefaultWarehouse, Columns, Data, Nothing)
    End Sub
    
    ''' <summary>
    ''' Async form of uploadProductFile. The six values must stay in the same order as in the
    ''' blocking call, because the Object array is matched to the method's parameter list by
    ''' position.
    ''' </summary>
    Public Overloads Sub uploadProductFileAsync(ByVal Token As ueSecurityToken, ByVal ExistingProducts As String, ByVal DefaultCategory As String, ByVal DefaultWarehouse As String, ByVal Columns As String, ByVal Data As String, ByVal userState As Object)
        ' Create the completion delegate on first use only; later calls reuse it.
        If (Me.uploadProductFileOperationCompleted Is Nothing) Then
            Me.uploadProductFileOperationCompleted = AddressOf Me.OnuploadProductFileOperationCompleted
        End If
        ' Returns immediately. The Boolean result arrives later through
        ' uploadProductFileCompleted, not from this Sub.
        Me.InvokeAsync("uploadProductFile", New Object() {Token, ExistingProducts, DefaultCategory, DefaultWarehouse, Columns, Data}, Me.uploadProductFileOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for uploadProductFile. It runs on the captured context and drops the
    ''' result when no handler is attached to uploadProductFileCompleted.
    ''' </summary>
    Private Sub OnuploadProductFileOperationCompleted(ByVal arg As Object)
        ' No subscribers means no event args are built and any error from the call goes
        ' unreported.
        If (Not (Me.uploadProductFileCompletedEvent) Is Nothing) Then
            ' The base class passes InvokeCompletedEventArgs through the Object parameter.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results(0) of the wrapped array holds the Boolean return when Error is Nothing and
            ' Cancelled is False.
            RaiseEvent uploadProductFileCompleted(Me, New uploadProductFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' RefNum is a String in .NET but is declared xsd:integer in the message. That XML type has no
    ''' fixed size, so large reference numbers are carried as text without an Int32 or Int64 limit;
    ''' the value is expected to be a string of digits.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function voidTransaction(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String) As <System.Xml.Serialization.SoapElementAttribute("voidTransactionReturn")> Boolean
        ' Synchronous call. It blocks the calling thread for the full round trip and throws on a
        ' SOAP fault or a transport failure.
        Dim results() As Object = Me.Invoke("voidTransaction", New Object() {Token, RefNum})
        ' The single return value, voidTransactionReturn, is the first element of the results
        ' array.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Async voidTransaction without user state. It is not cancellable by key, and its completion
    ''' can't be matched to a particular call.
    ''' </summary>
    Public Overloads Sub voidTransactionAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String)
        Me.voidTransactionAsync(Token, RefNum, Nothing)
    End Sub
    
    ''' <summary>
    ''' Async voidTransaction. The token and RefNum are serialized in that order, and the Boolean
    ''' outcome is delivered later through voidTransactionCompleted.
    ''' </summary>
    Public Overloads Sub voidTransactionAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal userState As Object)
        ' Create the delegate on first use so all voidTransaction calls share one instance.
        If (Me.voidTransactionOperationCompleted Is Nothing) Then
            Me.voidTransactionOperationCompleted = AddressOf Me.OnvoidTransactionOperationCompleted
        End If
        ' Returns at once. Any exception from the call is reported later through the completed
        ' event's Error rather than thrown here.
        Me.InvokeAsync("voidTransaction", New Object() {Token, RefNum}, Me.voidTransactionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for voidTransaction. It raises the event on the captured context, or does
    ''' nothing when there are no subscribers.
    ''' </summary>
    Private Sub OnvoidTransactionOperationCompleted(ByVal arg As Object)
        ' The backing delegate of voidTransactionCompleted is Nothing when there are no
        ' subscribers.
        If (Not (Me.voidTransactionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the raw results, error, cancel flag and caller's state into the
            ' operation-specific args type.
            RaiseEvent voidTransactionCompleted(Me, New voidTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' RPC-style call whose RefNum is again an integer-typed string. Reason is sent as a plain
    ''' string with no length or content check here.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:ueSoapServerAction", RequestNamespace:="urn:usaepay", ResponseNamespace:="urn:usaepay")>  _
    Public Function overrideTransaction(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal Reason As String) As <System.Xml.Serialization.SoapElementAttribute("overrideTransactionReturn")> Boolean
        ' Blocks until the response arrives. The three arguments are sent in the order Token,
        ' RefNum, Reason.
        Dim results() As Object = Me.Invoke("overrideTransaction", New Object() {Token, RefNum, Reason})
        ' overrideTransactionReturn is the sole entry of the results array.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Async overrideTransaction with Nothing as user state, so it has no distinct key for
    ''' cancellation or matching.
    ''' </summary>
    Public Overloads Sub overrideTransactionAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal Reason As String)
        Me.overrideTransactionAsync(Token, RefNum, Reason, Nothing)
    End Sub
    
    ''' <summary>
    ''' Async overrideTransaction. The result comes back through overrideTransactionCompleted
    ''' together with the userState given here.
    ''' </summary>
    Public Overloads Sub overrideTransactionAsync(ByVal Token As ueSecurityToken, ByVal RefNum As String, ByVal Reason As String, ByVal userState As Object)
        ' Create the completion delegate on first use; later calls reuse it.
        If (Me.overrideTransactionOperationCompleted Is Nothing) Then
            Me.overrideTransactionOperationCompleted = AddressOf Me.OnoverrideTransactionOperationCompleted
        End If
        ' Same argument order as the blocking overrideTransaction.
        Me.InvokeAsync("overrideTransaction", New Object() {Token, RefNum, Reason}, Me.overrideTransactionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for overrideTransaction. It does nothing unless
    ''' overrideTransactionCompleted has at least one subscriber.
    ''' </summary>
    Private Sub OnoverrideTransactionOperationCompleted(ByVal arg As Object)
        ' The backing delegate is tested first so that unobserved completions cost nothing.
        If (Not (Me.overrideTransactionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The caller's userState comes back here, which is how concurrent overrides are told
            ' apart.
            RaiseEvent overrideTransactionCompleted(Me, New overrideTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Re-exposes the base class's cancel as a public member. Pass the userState given to an
    ''' ...Async call; that call then completes with Cancelled set in its event args instead of
    ''' delivering a result.
    ''' </summary>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        MyBase.CancelAsync(userState)
    End Sub
    
    Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
        ' Nothing returns False before parsing, since the Uri constructor would throw on it.
        If ((url Is Nothing)  _
                    OrElse (url Is String.Empty)) Then
            Return false
        End If
        ' A relative or malformed URL makes the Uri constructor throw a UriFormatException instead
        ' of returning False.
        Dim wsUri As System.Uri = New System.Uri(url)
        ' Port is the explicit port or, when none is written, the scheme default (80 for http, 443
        ' for https). For those schemes, a URL without an explicit port therefore never passes.
        If ((wsUri.Port >= 1024)  _
                    AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
            Return true
        End If
        Return false
    End Function
End Class

''' <summary>
''' Credentials sent as the first argument of every operation in the service class: a source key, an
''' optional PIN hash object and the client IP. The serializer writes them as an encoded SOAP type
''' in the urn namespace. Nothing here computes, checks or hides any of the values.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ueSecurityToken
    
    ''' <summary>
    ''' Client IP kept as a plain string; its format is not checked here.
    ''' </summary>
    Private clientIPField As String
    
    ''' <summary>
    ''' Left as Nothing when no PIN hash is sent. Otherwise it holds a ueHash that the caller has
    ''' already filled in.
    ''' </summary>
    Private pinHashField As ueHash
    
    ''' <summary>
    ''' Sent as given in every request that carries this token.
    ''' </summary>
    Private sourceKeyField As String
    
    Public Property ClientIP() As String
        Get
            Return Me.clientIPField
        End Get
        Set
            Me.clientIPField = Value
        End Set
    End Property
    
    Public Property PinHash() As ueHash
        Get
            Return Me.pinHashField
        End Get
        Set
            Me.pinHashField = Value
        End Set
    End Property
    
    Public Property SourceKey() As String
        Get
            Return Me.sourceKeyField
        End Get
        Set
            Me.sourceKeyField = Value
        End Set
    End Property
End Class

''' <summary>
''' Hash value with the seed and type label that accompany it. All three are plain strings set by
''' the caller. This class performs no hashing, so HashValue must be computed before the token is
''' sent.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ueHash
    
    ''' <summary>
    ''' Stored and sent exactly as assigned, with no encoding applied here.
    ''' </summary>
    Private hashValueField As String
    
    ''' <summary>
    ''' Seed string carried next to the hash value; it is not used in any computation inside this
    ''' class.
    ''' </summary>
    Private seedField As String
    
    ''' <summary>
    ''' Free-form type label with no allowed values enforced here.
    ''' </summary>
    Private typeField As String
    
    Public Property HashValue() As String
        Get
            Return Me.hashValueField
        End Get
        Set
            Me.hashValueField = Value
        End Set
    End Property
    
    Public Property Seed() As String
        Get
            Return Me.seedField
        End Get
        Set
            Me.seedField = Value
        End Set
    End Property
    
    Public Property Type() As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = Value
        End Set
    End Property
End Class

''' <summary>
''' One page of a product search, holding the products array plus matched count, returned count,
''' limit and start index. The counts are strings typed as xsd:integer. Parse them before comparing
''' or adding, since as text "10" sorts before "9".
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ProductSearchResult
    
    ''' <summary>
    ''' Stays Nothing if the response has no products element, so check before iterating.
    ''' </summary>
    Private productsField() As Product
    
    ''' <summary>
    ''' Integer-typed string, so it is not limited to Int32 range.
    ''' </summary>
    Private productsMatchedField As String
    
    Private productsReturnedField As String
    
    ''' <summary>
    ''' Integer-typed string. Convert it to a number before paging arithmetic.
    ''' </summary>
    Private limitField As String
    
    ''' <summary>
    ''' Integer-typed string, also held as text.
    ''' </summary>
    Private startIndexField As String
    
    Public Property Products() As Product()
        Get
            Return Me.productsField
        End Get
        Set
            Me.productsField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' DataType integer makes the serializer write this String as xsd:integer, so it must contain
    ''' digits only.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property ProductsMatched() As String
        Get
            Return Me.productsMatchedField
        End Get
        Set
            Me.productsMatchedField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Integer-typed string, like ProductsMatched.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property ProductsReturned() As String
        Get
            Return Me.productsReturnedField
        End Get
        Set
            Me.productsReturnedField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Integer-typed string carried as text.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property Limit() As String
        Get
            Return Me.limitField
        End Get
        Set
            Me.limitField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Integer-typed string. Parse it before adding counts to it.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property StartIndex() As String
        Get
            Return Me.startIndexField
        End Get
        Set
            Me.startIndexField = Value
        End Set
    End Property
End Class

''' <summary>
''' One product as sent or received. Every value-type member except Price has a companion
''' ...Specified flag. The serializer writes such a member only when its flag is True, and sets the
''' flag on read when the element was present. For example, Weight = 2.5 with WeightSpecified left
''' False sends no weight at all, while Price = 0 is always sent.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Product
    
    Private productRefNumField As String
    
    Private productIDField As String
    
    Private sKUField As String
    
    Private uPCField As String
    
    Private categoryField As String
    
    ''' <summary>
    ''' A Boolean can't be Nothing, so without enabledFieldSpecified an unset False would look the
    ''' same as an explicit False.
    ''' </summary>
    Private enabledField As Boolean
    
    ''' <summary>
    ''' Stays False until set, so Enabled is omitted by default.
    ''' </summary>
    Private enabledFieldSpecified As Boolean
    
    Private nameField As String
    
    Private descriptionField As String
    
    Private modelField As String
    
    ''' <summary>
    ''' Sent only when weightFieldSpecified is True; otherwise the 0 default stays off the wire.
    ''' </summary>
    Private weightField As Double
    
    Private weightFieldSpecified As Boolean
    
    ''' <summary>
    ''' Omitted unless shipWeightFieldSpecified is True.
    ''' </summary>
    Private shipWeightField As Double
    
    Private shipWeightFieldSpecified As Boolean
    
    ''' <summary>
    ''' The only Double in this class with no Specified flag, so it is always written, as 0 when
    ''' never assigned.
    ''' </summary>
    Private priceField As Double
    
    ''' <summary>
    ''' Written only when wholesalePriceFieldSpecified is set.
    ''' </summary>
    Private wholesalePriceField As Double
    
    Private wholesalePriceFieldSpecified As Boolean
    
    ''' <summary>
    ''' Written only when listPriceFieldSpecified is set.
    ''' </summary>
    Private listPriceField As Double
    
    Private listPriceFieldSpecified As Boolean
    
    ''' <summary>
    ''' Kept as a String, so no date parsing or time-zone conversion happens, unlike Created and
    ''' Modified.
    ''' </summary>
    Private dateAvailableField As String
    
    Private manufacturerField As String
    
    ''' <summary>
    ''' Omitted unless physicalGoodFieldSpecified is True.
    ''' </summary>
    Private physicalGoodField As Boolean
    
    Private physicalGoodFieldSpecified As Boolean
    
    Private taxClassField As String
    
    ''' <summary>
    ''' Integer-typed string (see MinQuantity).
    ''' </summary>
    Private minQuantityField As String
    
    Private imageURLField As String
    
    Private uRLField As String
    
    ''' <summary>
    ''' Defaults to Date.MinValue. createdFieldSpecified keeps that default out of the message.
    ''' </summary>
    Private createdField As Date
    
    Private createdFieldSpecified As Boolean
    
    ''' <summary>
    ''' Same MinValue default as createdField, guarded by modifiedFieldSpecified.
    ''' </summary>
    Private modifiedField As Date
    
    Private modifiedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Stays Nothing when the message has no inventory element.
    ''' </summary>
    Private inventoryField() As ProductInventory
    
    ''' <summary>
    ''' Stays Nothing when no price tiers are present.
    ''' </summary>
    Private priceTiersField() As PriceTier
    
    Public Property ProductRefNum() As String
        Get
            Return Me.productRefNumField
        End Get
        Set
            Me.productRefNumField = Value
        End Set
    End Property
    
    Public Property ProductID() As String
        Get
            Return Me.productIDField
        End Get
        Set
            Me.productIDField = Value
        End Set
    End Property
    
    Public Property SKU() As String
        Get
            Return Me.sKUField
        End Get
        Set
            Me.sKUField = Value
        End Set
    End Property
    
    Public Property UPC() As String
        Get
            Return Me.uPCField
        End Get
        Set
            Me.uPCField = Value
        End Set
    End Property
    
    Public Property Category() As String
        Get
            Return Me.categoryField
        End Get
        Set
            Me.categoryField = Value
        End Set
    End Property
    
    Public Property Enabled() As Boolean
        Get
            Return Me.enabledField
        End Get
        Set
            Me.enabledField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' SoapIgnore keeps the flag itself out of the message; it only steers whether Enabled is
    ''' written.
    ''' </summary>
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property EnabledSpecified() As Boolean
        Get
            Return Me.enabledFieldSpecified
        End Get
        Set
            Me.enabledFieldSpecified = Value
        End Set
    End Property
    
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = Value
        End Set
    End Property
    
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = Value
        End Set
    End Property
    
    Public Property Model() As String
        Get
            Return Me.modelField
        End Get
        Set
            Me.modelField = Value
        End Set
    End Property
    
    Public Property Weight() As Double
        Get
            Return Me.weightField
        End Get
        Set
            Me.weightField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Set this to True together with Weight, or the weight is not sent.
    ''' </summary>
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property WeightSpecified() As Boolean
        Get
            Return Me.weightFieldSpecified
        End Get
        Set
            Me.weightFieldSpecified = Value
        End Set
    End Property
    
    Public Property ShipWeight() As Double
        Get
            Return Me.shipWeightField
        End Get
        Set
            Me.shipWeightField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Governs ShipWeight in the same way.
    ''' </summary>
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property ShipWeightSpecified() As Boolean
        Get
            Return Me.shipWeightFieldSpecified
        End Get
        Set
            Me.shipWeightFieldSpecified = Value
        End Set
    End Property
    
    Public Property Price() As Double
        Get
            Return Me.priceField
        End Get
        Set
            Me.priceField = Value
        End Set
    End Property
    
    Public Property WholesalePrice() As Double
        Get
            Return Me.wholesalePriceField
        End Get
        Set
            Me.wholesalePriceField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for WholesalePrice to be serialized.
    ''' </summary>
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property WholesalePriceSpecified() As Boolean
        Get
            Return Me.wholesalePriceFieldSpecified
        End Get
        Set
            Me.wholesalePriceFieldSpecified = Value
        End Set
    End Property
    
    Public Property ListPrice() As Double
        Get
            Return Me.listPriceField
        End Get
        Set
            Me.listPriceField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for ListPrice to be serialized.
    ''' </summary>
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property ListPriceSpecified() As Boolean
        Get
            Return Me.listPriceFieldSpecified
        End Get
        Set
            Me.listPriceFieldSpecified = Value
        End Set
    End Property
    
    Public Property DateAvailable() As String
        Get
            Return Me.dateAvailableField
        End Get
        Set
            Me.dateAvailableField = Value
        End Set
    End Property
    
    Public Property Manufacturer() As String
        Get
            Return Me.manufacturerField
        End Get
        Set
            Me.manufacturerField = Value
        End Set
    End Property
    
    Public Property PhysicalGood() As Boolean
        Get
            Return Me.physicalGoodField
        End Get
        Set
            Me.physicalGoodField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Governs PhysicalGood. Without it, False and "not given" can't be told apart.
    ''' </summary>
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property PhysicalGoodSpecified() As Boolean
        Get
            Return Me.physicalGoodFieldSpecified
        End Get
        Set
            Me.physicalGoodFieldSpecified = Value
        End Set
    End Property
    
    Public Property TaxClass() As String
        Get
            Return Me.taxClassField
        End Get
        Set
            Me.taxClassField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as xsd:integer, so the string must hold digits only. Parse it before comparing it
    ''' with an order quantity.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property MinQuantity() As String
        Get
            Return Me.minQuantityField
        End Get
        Set
            Me.minQuantityField = Value
        End Set
    End Property
    
    Public Property ImageURL() As String
        Get
            Return Me.imageURLField
        End Get
        Set
            Me.imageURLField = Value
        End Set
    End Property
    
    Public Property URL() As String
        Get
            Return Me.uRLField
        End Get
        Set
            Me.uRLField = Value
        End Set
    End Property
    
    Public Property Created() As Date
        Get
            Return Me.createdField
        End Get
        Set
            Me.createdField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Set to True, or Created (even a real date) is left out of the message.
    ''' </summary>
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property CreatedSpecified() As Boolean
        Get
            Return Me.createdFieldSpecified
        End Get
        Set
            Me.createdFieldSpecified = Value
        End Set
    End Property
    
    Public Property Modified() As Date
        Get
            Return Me.modifiedField
        End Get
        Set
            Me.modifiedField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Governs Modified in the same way as CreatedSpecified governs Created.
    ''' </summary>
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property ModifiedSpecified() As Boolean
        Get
            Return Me.modifiedFieldSpecified
        End Get
        Set
            Me.modifiedFieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Holds one entry per inventory location when present.
    ''' </summary>
    Public Property Inventory() As ProductInventory()
        Get
            Return Me.inventoryField
        End Get
        Set
            Me.inventoryField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Holds one entry per quantity break when present.
    ''' </summary>
    Public Property PriceTiers() As PriceTier()
        Get
            Return Me.priceTiersField
        End Get
        Set
            Me.priceTiersField = Value
        End Set
    End Property
End Class

''' <summary>
''' Stock for one inventory location. Quantities and the date carry no integer or date typing, so
''' they are sent as plain strings, and callers must parse QtyOnHand before doing arithmetic with
''' it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ProductInventory
    
    ''' <summary>
    ''' Location name or code, used as given.
    ''' </summary>
    Private inventoryLocationField As String
    
    ''' <summary>
    ''' String, not a number. For example, adding "5" and "3" as strings concatenates them to "53".
    ''' </summary>
    Private qtyOnHandField As String
    
    Private qtyOnOrderField As String
    
    ''' <summary>
    ''' Text date, with no Specified flag and no parsing here.
    ''' </summary>
    Private dateAvailableField As String
    
    Public Property InventoryLocation() As String
        Get
            Return Me.inventoryLocationField
        End Get
        Set
            Me.inventoryLocationField = Value
        End Set
    End Property
    
    Public Property QtyOnHand() As String
        Get
            Return Me.qtyOnHandField
        End Get
        Set
            Me.qtyOnHandField = Value
        End Set
    End Property
    
    Public Property QtyOnOrder() As String
        Get
            Return Me.qtyOnOrderField
        End Get
        Set
            Me.qtyOnOrderField = Value
        End Set
    End Property
    
    Public Property DateAvailable() As String
        Get
            Return Me.dateAvailableField
        End Get
        Set
            Me.dateAvailableField = Value
        End Set
    End Property
End Class

''' <summary>
''' One quantity break. Price here is a String, unlike the Double Product.Price, so it is carried as
''' text with no rounding or numeric conversion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class PriceTier
    
    ''' <summary>
    ''' Quantity threshold as text, without the integer typing used elsewhere.
    ''' </summary>
    Private qtyField As String
    
    ''' <summary>
    ''' Kept as text; convert it to Decimal before doing arithmetic with it.
    ''' </summary>
    Private priceField As String
    
    ''' <summary>
    ''' Tier label, matched against CustomerObject.PriceTier by the caller if at all.
    ''' </summary>
    Private customerTierField As String
    
    Public Property Qty() As String
        Get
            Return Me.qtyField
        End Get
        Set
            Me.qtyField = Value
        End Set
    End Property
    
    Public Property Price() As String
        Get
            Return Me.priceField
        End Get
        Set
            Me.priceField = Value
        End Set
    End Property
    
    Public Property CustomerTier() As String
        Get
            Return Me.customerTierField
        End Get
        Set
            Me.customerTierField = Value
        End Set
    End Property
End Class

''' <summary>
''' One page of a customer search, laid out like ProductSearchResult. The customers array comes with
''' matched, returned, limit and start-index counts held as integer-typed strings.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CustomerSearchResult
    
    ''' <summary>
    ''' Stays Nothing when the response has no customers element.
    ''' </summary>
    Private customersField() As CustomerObject
    
    ''' <summary>
    ''' Integer-typed string. Parse it before use.
    ''' </summary>
    Private customersMatchedField As String
    
    Private customersReturnedField As String
    
    ''' <summary>
    ''' Integer-typed string held as text.
    ''' </summary>
    Private limitField As String
    
    Private startIndexField As String
    
    Public Property Customers() As CustomerObject()
        Get
            Return Me.customersField
        End Get
        Set
            Me.customersField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as xsd:integer; the string must contain digits only.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property CustomersMatched() As String
        Get
            Return Me.customersMatchedField
        End Get
        Set
            Me.customersMatchedField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Integer-typed string, like CustomersMatched.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property CustomersReturned() As String
        Get
            Return Me.customersReturnedField
        End Get
        Set
            Me.customersReturnedField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Integer-typed string.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property Limit() As String
        Get
            Return Me.limitField
        End Get
        Set
            Me.limitField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Integer-typed string. Convert it before computing the next offset.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property StartIndex() As String
        Get
            Return Me.startIndexField
        End Get
        Set
            Me.startIndexField = Value
        End Set
    End Property
End Class

''' <summary>
''' Customer record with a billing address, custom fields and stored payment methods. Only Created,
''' Modified, Failures and Tax have Specified flags. Amount, Enabled and SendReceipt are always
''' written, so an unset Amount goes out as 0 and an unset Enabled as False.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CustomerObject
    
    ''' <summary>
    ''' Has no Specified flag, so it is always serialized, including its 0 default.
    ''' </summary>
    Private amountField As Double
    
    ''' <summary>
    ''' Nothing when no address is sent.
    ''' </summary>
    Private billingAddressField As Address
    
    Private createdField As Date
    
    Private createdFieldSpecified As Boolean
    
    Private currencyField As String
    
    Private custNumField As String
    
    Private customDataField As String
    
    ''' <summary>
    ''' Stays Nothing when the customer has no custom fields element.
    ''' </summary>
    Private customFieldsField() As FieldValue
    
    Private customerIDField As String
    
    Private descriptionField As String
    
    ''' <summary>
    ''' Always written; False is sent when it is never set.
    ''' </summary>
    Private enabledField As Boolean
    
    ''' <summary>
    ''' Integer, unlike the string counters elsewhere. It is written only when
    ''' failuresFieldSpecified is True.
    ''' </summary>
    Private failuresField As Integer
    
    Private failuresFieldSpecified As Boolean
    
    Private lookupCodeField As String
    
    Private modifiedField As Date
    
    Private modifiedFieldSpecified As Boolean
    
    ''' <summary>
    ''' String, with no date typing or parsing here.
    ''' </summary>
    Private nextField As String
    
    Private notesField As String
    
    ''' <summary>
    ''' Integer-typed string (see NumLeft).
    ''' </summary>
    Private numLeftField As String
    
    Private orderIDField As String
    
    ''' <summary>
    ''' Stays Nothing when no payment methods are present.
    ''' </summary>
    Private paymentMethodsField() As PaymentMethod
    
    Private priceTierField As String
    
    Private receiptNoteField As String
    
    Private scheduleField As String
    
    ''' <summary>
    ''' Always written, with False as the default.
    ''' </summary>
    Private sendReceiptField As Boolean
    
    Private sourceField As String
    
    ''' <summary>
    ''' Written only when taxFieldSpecified is True. An unset 0 is otherwise omitted.
    ''' </summary>
    Private taxField As Double
    
    Private taxFieldSpecified As Boolean
    
    Private taxClassField As String
    
    Private userField As String
    
    Private uRLField As String
    
    Public Property Amount() As Double
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = Value
        End Set
    End Property
    
    Public Property BillingAddress() As Address
        Get
            Return Me.billingAddressField
        End Get
        Set
            Me.billingAddressField = Value
        End Set
    End Property
    
    Public Property Created() As Date
        Get
            Return Me.createdField
        End Get
        Set
            Me.createdField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for Created to appear in the message.
    ''' </summary>
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property CreatedSpecified() As Boolean
        Get
            Return Me.createdFieldSpecified
        End Get
        Set
            Me.createdFieldSpecified = Value
        End Set
    End Property
    
    Public Property Currency() As String
        Get
            Return Me.currencyField
        End Get
        Set
            Me.currencyField = Value
        End Set
    End Property
    
    Public Property CustNum() As String
        Get
            Return Me.custNumField
        End Get
        Set
            Me.custNumField = Value
        End Set
    End Property
    
    Public Property CustomData() As String
        Get
            Return Me.customDataField
        End Get
        Set
            Me.customDataField = Value
        End Set
    End Property
    
    Public Property CustomFields() As FieldValue()
        Get
            Return Me.customFieldsField
        End Get
        Set
            Me.customFieldsField = Value
        End Set
    End Property
    
    Public Property CustomerID() As String
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = Value
        End Set
    End Property
    
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = Value
        End Set
    End Property
    
    Public Property Enabled() As Boolean
        Get
            Return Me.enabledField
        End Get
        Set
            Me.enabledField = Value
        End Set
    End Property
    
    Public Property Failures() As Integer
        Get
            Return Me.failuresField
        End Get
        Set
            Me.failuresField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for Failures to appear in the message. A count of 0 is still sent when this
    ''' flag is True.
    ''' </summary>
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property FailuresSpecified() As Boolean
        Get
            Return Me.failuresFieldSpecified
        End Get
        Set
            Me.failuresFieldSpecified = Value
        End Set
    End Property
    
    Public Property LookupCode() As String
        Get
            Return Me.lookupCodeField
        End Get
        Set
            Me.lookupCodeField = Value
        End Set
    End Property
    
    Public Property Modified() As Date
        Get
            Return Me.modifiedField
        End Get
        Set
            Me.modifiedField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for Modified to be sent.
    ''' </summary>
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property ModifiedSpecified() As Boolean
        Get
            Return Me.modifiedFieldSpecified
        End Get
        Set
            Me.modifiedFieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' The brackets are needed because Next is a Visual Basic keyword. The serialized element is
    ''' still named Next.
    ''' </summary>
    Public Property [Next]() As String
        Get
            Return Me.nextField
        End Get
        Set
            Me.nextField = Value
        End Set
    End Property
    
    Public Property Notes() As String
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as xsd:integer, so the string must be digits only; parse it before doing arithmetic.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property NumLeft() As String
        Get
            Return Me.numLeftField
        End Get
        Set
            Me.numLeftField = Value
        End Set
    End Property
    
    Public Property OrderID() As String
        Get
            Return Me.orderIDField
        End Get
        Set
            Me.orderIDField = Value
        End Set
    End Property
    
    Public Property PaymentMethods() As PaymentMethod()
        Get
            Return Me.paymentMethodsField
        End Get
        Set
            Me.paymentMethodsField = Value
        End Set
    End Property
    
    Public Property PriceTier() As String
        Get
            Return Me.priceTierField
        End Get
        Set
            Me.priceTierField = Value
        End Set
    End Property
    
    Public Property ReceiptNote() As String
        Get
            Return Me.receiptNoteField
        End Get
        Set
            Me.receiptNoteField = Value
        End Set
    End Property
    
    Public Property Schedule() As String
        Get
            Return Me.scheduleField
        End Get
        Set
            Me.scheduleField = Value
        End Set
    End Property
    
    Public Property SendReceipt() As Boolean
        Get
            Return Me.sendReceiptField
        End Get
        Set
            Me.sendReceiptField = Value
        End Set
    End Property
    
    Public Property Source() As String
        Get
            Return Me.sourceField
        End Get
        Set
            Me.sourceField = Value
        End Set
    End Property
    
    Public Property Tax() As Double
        Get
            Return Me.taxField
        End Get
        Set
            Me.taxField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Set this together with Tax, or the tax amount is not sent.
    ''' </summary>
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property TaxSpecified() As Boolean
        Get
            Return Me.taxFieldSpecified
        End Get
        Set
            Me.taxFieldSpecified = Value
        End Set
    End Property
    
    Public Property TaxClass() As String
        Get
            Return Me.taxClassField
        End Get
        Set
            Me.taxClassField = Value
        End Set
    End Property
    
    Public Property User() As String
        Get
            Return Me.userField
        End Get
        Set
            Me.userField = Value
        End Set
    End Property
    
    Public Property URL() As String
        Get
            Return Me.uRLField
        End Get
        Set
            Me.uRLField = Value
        End Set
    End Property
End Class

''' <summary>
''' Postal and contact details. Every member is a String with no Specified flag and no format check,
''' so values such as Email or Zip go out exactly as assigned.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Address
    
    Private cityField As String
    
    Private companyField As String
    
    Private countryField As String
    
    Private emailField As String
    
    Private faxField As String
    
    Private firstNameField As String
    
    Private lastNameField As String
    
    Private phoneField As String
    
    ''' <summary>
    ''' Free text, not checked against any list of states.
    ''' </summary>
    Private stateField As String
    
    Private streetField As String
    
    Private street2Field As String
    
    ''' <summary>
    ''' String, so leading zeros in postal codes are kept.
    ''' </summary>
    Private zipField As String
    
    Public Property City() As String
        Get
            Return Me.cityField
        End Get
        Set
            Me.cityField = Value
        End Set
    End Property
    
    Public Property Company() As String
        Get
            Return Me.companyField
        End Get
        Set
            Me.companyField = Value
        End Set
    End Property
    
    Public Property Country() As String
        Get
            Return Me.countryField
        End Get
        Set
            Me.countryField = Value
        End Set
    End Property
    
    Public Property Email() As String
        Get
            Return Me.emailField
        End Get
        Set
            Me.emailField = Value
        End Set
    End Property
    
    Public Property Fax() As String
        Get
            Return Me.faxField
        End Get
        Set
            Me.faxField = Value
        End Set
    End Property
    
    Public Property FirstName() As String
        Get
            Return Me.firstNameField
        End Get
        Set
            Me.firstNameField = Value
        End Set
    End Property
    
    Public Property LastName() As String
        Get
            Return Me.lastNameField
        End Get
        Set
            Me.lastNameField = Value
        End Set
    End Property
    
    Public Property Phone() As String
        Get
            Return Me.phoneField
        End Get
        Set
            Me.phoneField = Value
        End Set
    End Property
    
    Public Property State() As String
        Get
            Return Me.stateField
        End Get
        Set
            Me.stateField = Value
        End Set
    End Property
    
    Public Property Street() As String
        Get
            Return Me.streetField
        End Get
        Set
            Me.streetField = Value
        End Set
    End Property
    
    Public Property Street2() As String
        Get
            Return Me.street2Field
        End Get
        Set
            Me.street2Field = Value
        End Set
    End Property
    
    Public Property Zip() As String
        Get
            Return Me.zipField
        End Get
        Set
            Me.zipField = Value
        End Set
    End Property
End Class

''' <summary>
''' Name and value pair used in CustomerObject.CustomFields. Both parts are strings, so numbers or
''' dates must be formatted by the caller.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class FieldValue
    
    Private fieldField As String
    
    Private valueField As String
    
    Public Property Field() As String
        Get
            Return Me.fieldField
        End Get
        Set
            Me.fieldField = Value
        End Set
    End Property
    
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            ' Inside this setter, Value is the implicit parameter. It shadows the property of the
            ' same name, so this line stores the incoming value instead of calling the property
            ' again.
            Me.valueField = Value
        End Set
    End Property
End Class
