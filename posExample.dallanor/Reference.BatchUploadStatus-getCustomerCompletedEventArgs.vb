' Defines the data shapes and async-completion wrappers for a SOAP web-service client. Five
' serializable classes hold field values, which the XmlSerializer maps to SOAP-encoded elements in
' the service namespace named by SoapType. A run of AsyncCompletedEventArgs subclasses returns
' each asynchronous call's outcome: the caller builds one from the response array, the error, the
' cancel flag and a user-state token, and the handler then reads Result. Every Result getter here
' checks for error or cancellation before it unboxes the first slot of the response. That way a
' failed call shows up as an exception at that read, not as a bad cast.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' The SoapType namespace binds this class to the service's encoded type, so it must match the
''' service schema. DebuggerStepThrough makes the debugger step over these accessors, and
''' Serializable allows runtime serialization as well as XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class BatchUploadStatus
    
    ''' <summary>
    ''' Held as a String even though the wire type is integer. The serializer passes the digits
    ''' through as text, so any arithmetic needs a parse first; a missing element leaves this
    ''' Nothing.
    ''' </summary>
    Private approvedField As String
    
    ''' <summary>
    ''' A reference number kept as integer-typed text. Compare it as a string, because parsing and
    ''' reformatting could drop leading characters the service expects back.
    ''' </summary>
    Private uploadRefNumField As String
    
    ''' <summary>
    ''' Integer-typed text like the other counters; Nothing until a response fills it.
    ''' </summary>
    Private declinedField As String
    
    ''' <summary>
    ''' A count carried as text. It stays Nothing, not "0", when the element is absent, so test for
    ''' Nothing before parsing.
    ''' </summary>
    Private errorsField As String
    
    ''' <summary>
    ''' Finished has no DataType override, so it is serialized as a plain string in whatever format
    ''' the service sends.
    ''' </summary>
    Private finishedField As String
    
    Private remainingField As String
    
    ''' <summary>
    ''' A plain string with no integer mapping; no date parsing happens here, so callers must parse
    ''' the service's format themselves.
    ''' </summary>
    Private startedField As String
    
    ''' <summary>
    ''' Free-form status text; nothing in this class restricts its values.
    ''' </summary>
    Private statusField As String
    
    ''' <summary>
    ''' A count kept as integer-typed text; no code here checks it against the other counts.
    ''' </summary>
    Private transactionsField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property Approved() As String
        Get
            ' The getter returns the raw text unchanged; no conversion or defaulting happens on
            ' read.
            Return Me.approvedField
        End Get
        Set
            Me.approvedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property UploadRefNum() As String
        Get
            Return Me.uploadRefNumField
        End Get
        Set
            Me.uploadRefNumField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property Declined() As String
        Get
            Return Me.declinedField
        End Get
        Set
            Me.declinedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property Errors() As String
        Get
            Return Me.errorsField
        End Get
        Set
            Me.errorsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Finished() As String
        Get
            Return Me.finishedField
        End Get
        Set
            Me.finishedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property Remaining() As String
        Get
            Return Me.remainingField
        End Get
        Set
            Me.remainingField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Started() As String
        Get
            Return Me.startedField
        End Get
        Set
            Me.startedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Status() As String
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property Transactions() As String
        Get
            Return Me.transactionsField
        End Get
        Set
            ' Like every setter here, it stores the value with no validation, so non-numeric text
            ' is only caught when the serializer writes it.
            Me.transactionsField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CurrencyConversion
    
    ''' <summary>
    ''' Amounts are Double, so they carry binary rounding; for example, 0.1 + 0.2 gives
    ''' 0.30000000000000004. Round before display or equality checks.
    ''' </summary>
    Private amountField As Double
    
    ''' <summary>
    ''' Currency is stored as a String with no format check.
    ''' </summary>
    Private currencyField As String
    
    ''' <summary>
    ''' Being a Double value type, FromAmount defaults to 0 rather than Nothing, so a missing
    ''' element can't be told apart from a real zero.
    ''' </summary>
    Private fromAmountField As Double
    
    Private fromCurrencyField As String
    
    ''' <summary>
    ''' Nothing in this class computes Rate from the amounts; all three values are whatever the
    ''' response held.
    ''' </summary>
    Private rateField As Double
    
    '''<remarks/>
    Public Property Amount() As Double
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Currency() As String
        Get
            Return Me.currencyField
        End Get
        Set
            Me.currencyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FromAmount() As Double
        Get
            Return Me.fromAmountField
        End Get
        Set
            Me.fromAmountField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FromCurrency() As String
        Get
            Return Me.fromCurrencyField
        End Get
        Set
            Me.fromCurrencyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Rate() As Double
        Get
            ' Returns the stored Double directly; a rate that was never set reads as 0, so guard
            ' before dividing by it.
            Return Me.rateField
        End Get
        Set
            Me.rateField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Receipt
    
    ''' <summary>
    ''' An identifier mapped as integer but held as text, so it round-trips without numeric
    ''' conversion.
    ''' </summary>
    Private receiptRefNumField As String
    
    ''' <summary>
    ''' Name is plain text; no uniqueness is enforced here.
    ''' </summary>
    Private nameField As String
    
    Private subjectField As String
    
    ''' <summary>
    ''' Stored verbatim; no address format is checked in this class.
    ''' </summary>
    Private fromEmailField As String
    
    Private targetField As String
    
    ''' <summary>
    ''' ContentType is a plain string, and nothing here checks it against which template fields are
    ''' set.
    ''' </summary>
    Private contentTypeField As String
    
    ''' <summary>
    ''' The HTML and text templates are independent strings; setting one does not fill or clear the
    ''' other.
    ''' </summary>
    Private templateHTMLField As String
    
    ''' <summary>
    ''' May stay Nothing while TemplateHTML is set; the serializer then writes only what is present.
    ''' </summary>
    Private templateTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property ReceiptRefNum() As String
        Get
            Return Me.receiptRefNumField
        End Get
        Set
            Me.receiptRefNumField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Subject() As String
        Get
            Return Me.subjectField
        End Get
        Set
            Me.subjectField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FromEmail() As String
        Get
            Return Me.fromEmailField
        End Get
        Set
            Me.fromEmailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Target() As String
        Get
            Return Me.targetField
        End Get
        Set
            Me.targetField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ContentType() As String
        Get
            Return Me.contentTypeField
        End Get
        Set
            Me.contentTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TemplateHTML() As String
        Get
            Return Me.templateHTMLField
        End Get
        Set
            Me.templateHTMLField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TemplateText() As String
        Get
            Return Me.templateTextField
        End Get
        Set
            Me.templateTextField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ProductInventoryLocation
    
    ''' <summary>
    ''' Identifier text with no DataType mapping, so it is sent exactly as stored.
    ''' </summary>
    Private inventoryLocationField As String
    
    ''' <summary>
    ''' Display name; no constraint is applied here.
    ''' </summary>
    Private locationNameField As String
    
    ''' <summary>
    ''' Optional text that stays Nothing unless assigned.
    ''' </summary>
    Private descriptionField As String
    
    '''<remarks/>
    Public Property InventoryLocation() As String
        Get
            Return Me.inventoryLocationField
        End Get
        Set
            Me.inventoryLocationField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LocationName() As String
        Get
            Return Me.locationNameField
        End Get
        Set
            Me.locationNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ProductCategory
    
    ''' <summary>
    ''' Reference text sent as a plain string, unlike the integer-mapped ref numbers in other
    ''' classes.
    ''' </summary>
    Private productCategoryRefNumField As String
    
    Private nameField As String
    
    ''' <summary>
    ''' A Date value type defaults to Date.MinValue, so CreatedSpecified decides whether the value
    ''' is sent at all.
    ''' </summary>
    Private createdField As Date
    
    ''' <summary>
    ''' By XmlSerializer convention, a Boolean named after a member plus "Specified" decides whether
    ''' that member is written. While this is False, Created is left out of the request, and on read
    ''' the serializer sets it True when the element is present.
    ''' </summary>
    Private createdFieldSpecified As Boolean
    
    ''' <summary>
    ''' Like Created, Modified defaults to Date.MinValue and depends on its Specified flag.
    ''' </summary>
    Private modifiedField As Date
    
    ''' <summary>
    ''' Must be set to True along with Modified, or the assigned date is silently not serialized.
    ''' </summary>
    Private modifiedFieldSpecified As Boolean
    
    '''<remarks/>
    Public Property ProductCategoryRefNum() As String
        Get
            Return Me.productCategoryRefNumField
        End Get
        Set
            Me.productCategoryRefNumField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Created() As Date
        Get
            Return Me.createdField
        End Get
        Set
            ' Assigning Created does not set CreatedSpecified; set both, or the value never leaves
            ' the client.
            Me.createdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property CreatedSpecified() As Boolean
        Get
            Return Me.createdFieldSpecified
        End Get
        Set
            Me.createdFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Modified() As Date
        Get
            Return Me.modifiedField
        End Get
        Set
            ' Does not touch ModifiedSpecified, so the flag and the value have to be kept in step
            ' by hand.
            Me.modifiedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property ModifiedSpecified() As Boolean
        Get
            ' Read this before trusting Modified on a response; False means the element was absent
            ' and Modified holds its default.
            Return Me.modifiedFieldSpecified
        End Get
        Set
            Me.modifiedFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class addCustomerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw response values from the completed call; only slot 0 is read, as the return value.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend scope limits construction to this assembly, so the client code that finishes the call
    ''' is the only creator.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class stores the error, cancel flag and user state, which drive Error,
        ' Cancelled, UserState and the check in Result.
        MyBase.New(exception, cancelled, userState)
        ' Keeps a reference to the caller's array; since arrays are reference types, later changes
        ' to it show through Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Must come before indexing. If the call failed or was cancelled, it throws first, so
            ' a null or empty results array is never touched in those cases.
            Me.RaiseExceptionIfNecessary
            ' CType from Object to String; a Nothing slot yields Nothing rather than an exception.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class addCustomerPaymentMethodCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the response array; slot 0 is the only element Result uses.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Passes the failure and cancellation state to the base class, where
        ' RaiseExceptionIfNecessary reads them.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' If Error is set, this throws a TargetInvocationException wrapping it; if Cancelled,
            ' an InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            ' Returns the first response value as text.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class addProductCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base constructor records the outcome before the results are stored.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Reading Result after a failed call throws here, so handlers that expect failure
            ' should check Error first.
            Me.RaiseExceptionIfNecessary
            ' Unboxes slot 0 as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class addProductCategoryCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Checks the error and cancel state before the response is trusted.
            Me.RaiseExceptionIfNecessary
            ' Returns slot 0 as a String; Nothing passes through unchanged.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class addProductInventoryLocationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Throws on a failed or cancelled call instead of returning a partial value.
            Me.RaiseExceptionIfNecessary
            ' Text result from slot 0.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class addReceiptCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Same guard as the other Result getters: error or cancellation throws here.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class adjustInventoryCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ProductInventory()
        Get
            ' Guards against reading a response that never arrived.
            Me.RaiseExceptionIfNecessary
            ' Casts slot 0 to a ProductInventory array; an element of another type throws
            ' InvalidCastException, and Nothing is returned as Nothing, so check before looping.
            Return CType(Me.results(0),ProductInventory())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class bulkCurrencyConversionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CurrencyConversion()
        Get
            ' Ensures the call succeeded before the array is unboxed.
            Me.RaiseExceptionIfNecessary
            ' Returns an array of CurrencyConversion; it can be Nothing if the response held no
            ' value.
            Return CType(Me.results(0),CurrencyConversion())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class captureTransactionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As TransactionResponse
        Get
            ' Throws the stored failure before any cast is tried.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 as a TransactionResponse reference; a mismatched type raises
            ' InvalidCastException.
            Return CType(Me.results(0),TransactionResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class closeBatchCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Error or cancellation throws here, so False below can only come from a completed
            ' call.
            Me.RaiseExceptionIfNecessary
            ' Converts slot 0 to Boolean; a Nothing slot converts to False, so a missing value
            ' looks the same as a real False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class convertTranToCustCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Stops on failure before the text is read.
            Me.RaiseExceptionIfNecessary
            ' Returns slot 0 as text.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class convertTranToPayMethodCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Throws for a failed or cancelled call.
            Me.RaiseExceptionIfNecessary
            ' Text result from slot 0.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class copyCustomerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Guards the read below against a failed call.
            Me.RaiseExceptionIfNecessary
            ' Returns slot 0 as a String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class createBatchUploadCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As BatchUploadStatus
        Get
            ' Throws on error or cancellation before the status object is exposed.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 as a BatchUploadStatus, whose counters are still text that needs parsing.
            Return CType(Me.results(0),BatchUploadStatus)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class currencyConversionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CurrencyConversion
        Get
            ' Checks the outcome first, like every Result here.
            Me.RaiseExceptionIfNecessary
            ' Returns a single CurrencyConversion; its Double fields read as 0 if the response
            ' left them unset.
            Return CType(Me.results(0),CurrencyConversion)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class deleteCustomerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Failure throws here instead of returning False, so False means the service answered
            ' with False or with no value.
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot converts to False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class deleteCustomerPaymentMethodCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Raises any stored error before the Boolean is read.
            Me.RaiseExceptionIfNecessary
            ' Boolean from slot 0, with Nothing read as False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class deleteProductCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws on error or cancellation.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 converted to Boolean.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class deleteProductCategoryCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Guard before unboxing, as in the other delete results.
            Me.RaiseExceptionIfNecessary
            ' Boolean from slot 0; a missing value reads as False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class deleteReceiptCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws the recorded failure first.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 as Boolean.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class disableCustomerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Raises the stored exception, if any, before the result is read.
            Me.RaiseExceptionIfNecessary
            ' Boolean from slot 0, with Nothing read as False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class emailTransactionReceiptCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws if the call failed or was cancelled.
            Me.RaiseExceptionIfNecessary
            ' Boolean from slot 0.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class emailTransactionReceiptByNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws before the cast when the call did not complete normally.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 as Boolean.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class enableCustomerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Guards against reading after an error or cancellation.
            Me.RaiseExceptionIfNecessary
            ' Returns slot 0 as Boolean.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getAccountDetailsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As AccountDetails
        Get
            ' Throws on failure before the details object is returned.
            Me.RaiseExceptionIfNecessary
            ' Casts slot 0 to AccountDetails; the result may be Nothing if the response had no
            ' value.
            Return CType(Me.results(0),AccountDetails)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getBankListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Bank()
        Get
            ' Ensures success before the array is unboxed.
            Me.RaiseExceptionIfNecessary
            ' Returns slot 0 as a Bank array, possibly Nothing, so check before iterating.
            Return CType(Me.results(0),Bank())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getBatchStatusCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As BatchStatus
        Get
            ' Throws a stored error or a cancellation exception first.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 as a BatchStatus reference.
            Return CType(Me.results(0),BatchStatus)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getBatchTransactionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As TransactionObject()
        Get
            ' Stops on failure before the transaction list is read.
            Me.RaiseExceptionIfNecessary
            ' Casts slot 0 to a TransactionObject array; a wrong element type throws
            ' InvalidCastException.
            Return CType(Me.results(0),TransactionObject())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getBatchUploadStatusCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As BatchUploadStatus
        Get
            ' Same guard as createBatchUpload's result, which returns the same type.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 as a BatchUploadStatus.
            Return CType(Me.results(0),BatchUploadStatus)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getCheckTraceCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CheckTrace
        Get
            ' Throws on error or cancellation.
            Me.RaiseExceptionIfNecessary
            ' Returns slot 0 as a CheckTrace reference.
            Return CType(Me.results(0),CheckTrace)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getCustomerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CustomerObject
        Get
            ' Must run before the cast so a failed lookup throws its real error, not a null or
            ' cast error.
            Me.RaiseExceptionIfNecessary
            ' Returns slot 0 as a CustomerObject; Nothing passes through, so callers should
            ' null-check.
            Return CType(Me.results(0),CustomerObject)
        End Get
    End Property
End Class
