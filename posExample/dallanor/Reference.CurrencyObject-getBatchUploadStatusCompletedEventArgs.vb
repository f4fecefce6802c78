' Defines the SOAP-encoded data shapes exchanged with a payment web service, plus the argument
' objects that carry the results of its asynchronous calls to completion handlers. The data
' classes are plain field-backed property bags. XmlSerializer fills them from SOAP messages, or
' writes them out, in the namespace named by each SoapType attribute; nothing in them validates or
' computes a value. Each completion class takes the raw object array given to its Friend
' constructor, along with any error, cancellation flag and caller state, and exposes the first
' element as a typed Result. Reading Result rethrows a stored failure or cancellation first, so
' handlers should check Error and Cancelled before reading it.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace dallanor
    
    ''' <summary>
    ''' One currency entry as it appears inside AccountDetails.SupportedCurrencies. SoapType without
    ''' a TypeName binds the class to the encoded type of the same name, and each property maps to
    ''' an element named after it. Renaming the class or a property therefore changes what the
    ''' serializer expects on the wire. DebuggerStepThrough makes the debugger step over these
    ''' accessors instead of into them.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:usaepay"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class CurrencyObject
        
        Private currencyField As String
        
        Private decimalPlacesField As String
        
        Private numericCodeField As String
        
        ''' <summary>
        ''' A Double defaults to 0, so an entry whose rate element never arrives reads as 0. Nothing
        ''' here tells that case apart from a real zero rate.
        ''' </summary>
        Private rateField As Double
        
        Private textCodeField As String
        
        Public Property Currency() As String
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType integer describes the value as xsd:integer on the wire, while .NET keeps it as
        ''' a String. The caller must parse it, and must handle Nothing when the element is absent.
        ''' </summary>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property DecimalPlaces() As String
            Get
                Return Me.decimalPlacesField
            End Get
            Set
                Me.decimalPlacesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same integer-as-text mapping as DecimalPlaces. Because it stays text, any leading zeros
        ''' sent by the service are kept exactly as received, which a numeric type would drop.
        ''' </summary>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property NumericCode() As String
            Get
                Return Me.numericCodeField
            End Get
            Set
                Me.numericCodeField = value
            End Set
        End Property
        
        Public Property Rate() As Double
            Get
                Return Me.rateField
            End Get
            Set
                Me.rateField = value
            End Set
        End Property
        
        Public Property TextCode() As String
            Get
                Return Me.textCodeField
            End Get
            Set
                Me.textCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Account-level settings, returned through getAccountDetailsCompletedEventArgs.Result. Apart
    ''' from DebitCardSupport and SupportedCurrencies every member is free text, and the class
    ''' imposes no allowed values on any of them.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:usaepay"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AccountDetails
        
        Private cardholderAuthenticationField As String
        
        Private checkPlatformField As String
        
        Private creditCardPlatformField As String
        
        ''' <summary>
        ''' Boolean defaults to False, so a response without this element reads the same as one that
        ''' explicitly says False.
        ''' </summary>
        Private debitCardSupportField As Boolean
        
        Private directPayPlatformField As String
        
        Private industryField As String
        
        ''' <summary>
        ''' Stays Nothing until set or filled by deserialization, so callers should test for Nothing
        ''' before looping over SupportedCurrencies. The setter stores the array reference it is
        ''' given, so later changes to that array's elements show through the property.
        ''' </summary>
        Private supportedCurrenciesField() As CurrencyObject
        
        Public Property CardholderAuthentication() As String
            Get
                Return Me.cardholderAuthenticationField
            End Get
            Set
                Me.cardholderAuthenticationField = value
            End Set
        End Property
        
        Public Property CheckPlatform() As String
            Get
                Return Me.checkPlatformField
            End Get
            Set
                Me.checkPlatformField = value
            End Set
        End Property
        
        Public Property CreditCardPlatform() As String
            Get
                Return Me.creditCardPlatformField
            End Get
            Set
                Me.creditCardPlatformField = value
            End Set
        End Property
        
        Public Property DebitCardSupport() As Boolean
            Get
                Return Me.debitCardSupportField
            End Get
            Set
                Me.debitCardSupportField = value
            End Set
        End Property
        
        Public Property DirectPayPlatform() As String
            Get
                Return Me.directPayPlatformField
            End Get
            Set
                Me.directPayPlatformField = value
            End Set
        End Property
        
        Public Property Industry() As String
            Get
                Return Me.industryField
            End Get
            Set
                Me.industryField = value
            End Set
        End Property
        
        Public Property SupportedCurrencies() As CurrencyObject()
            Get
                Return Me.supportedCurrenciesField
            End Get
            Set
                Me.supportedCurrenciesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Progress snapshot of a batch upload. Both createBatchUploadCompletedEventArgs and
    ''' getBatchUploadStatusCompletedEventArgs return it, so a change here affects both calls. The
    ''' count-like members are integer on the wire but held as strings. Started, Finished and Status
    ''' are plain text with no format imposed.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:usaepay"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class BatchUploadStatus
        
        Private approvedField As String
        
        Private uploadRefNumField As String
        
        Private declinedField As String
        
        Private errorsField As String
        
        Private finishedField As String
        
        Private remainingField As String
        
        Private startedField As String
        
        Private statusField As String
        
        Private transactionsField As String
        
        ''' <summary>
        ''' Integer on the wire, String in .NET, with no parsing on either path. A value such as
        ''' "12" must be converted by the caller, for example with Long.TryParse, and Nothing means
        ''' the element was absent, which is not the same as "0".
        ''' </summary>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property Approved() As String
            Get
                Return Me.approvedField
            End Get
            Set
                Me.approvedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Held as text, so comparing two reference numbers without parsing them is an ordinal
        ''' string comparison. For example, "9" sorts after "10".
        ''' </summary>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property UploadRefNum() As String
            Get
                Return Me.uploadRefNumField
            End Get
            Set
                Me.uploadRefNumField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same integer-as-text mapping as Approved. An absent element leaves Nothing here rather
        ''' than zero.
        ''' </summary>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property Declined() As String
            Get
                Return Me.declinedField
            End Get
            Set
                Me.declinedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer-typed count kept as a String. Nothing here relates it to Transactions or the
        ''' other counts.
        ''' </summary>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property Errors() As String
            Get
                Return Me.errorsField
            End Get
            Set
                Me.errorsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Declared as String rather than Date, so no date parsing happens. Whatever text the
        ''' service sends is stored unchanged, and the caller must interpret its format.
        ''' </summary>
        Public Property Finished() As String
            Get
                Return Me.finishedField
            End Get
            Set
                Me.finishedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The counts are never checked against one another here. Transactions "100" with Approved
        ''' "60", Declined "30", Errors "5" and Remaining "5" is stored exactly as received, and so
        ''' is a set whose numbers do not add up.
        ''' </summary>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property Remaining() As String
            Get
                Return Me.remainingField
            End Get
            Set
                Me.remainingField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text, like Finished. It is not converted to Date, so culture-specific parsing is left to
        ''' the caller.
        ''' </summary>
        Public Property Started() As String
            Get
                Return Me.startedField
            End Get
            Set
                Me.startedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free text with no enumeration behind it. Any comparison against expected status words is
        ''' a plain string comparison done by the caller.
        ''' </summary>
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer-typed on the wire and held as a String. As with the other counts, an empty
        ''' response element gives Nothing, not "0".
        ''' </summary>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property Transactions() As String
            Get
                Return Me.transactionsField
            End Get
            Set
                Me.transactionsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One currency conversion entry; bulkCurrencyConversionCompletedEventArgs.Result returns an
    ''' array of these. The class only stores the five values and never derives Amount from
    ''' FromAmount and Rate. Any relation between them is whatever the service or caller put in.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:usaepay"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class CurrencyConversion
        
        ''' <summary>
        ''' Amounts are binary Doubles, so most decimal fractions are not exact. For example, 0.1 +
        ''' 0.2 compares unequal to 0.3, so round before displaying or comparing money values.
        ''' </summary>
        Private amountField As Double
        
        Private currencyField As String
        
        Private fromAmountField As Double
        
        Private fromCurrencyField As String
        
        ''' <summary>
        ''' Defaults to 0 when the element is missing, the same as CurrencyObject.Rate. Dividing by
        ''' it without a check gives Infinity or NaN instead of an exception, because that is how
        ''' Double division by zero behaves.
        ''' </summary>
        Private rateField As Double
        
        Public Property Amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        Public Property Currency() As String
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
            End Set
        End Property
        
        Public Property FromAmount() As Double
            Get
                Return Me.fromAmountField
            End Get
            Set
                Me.fromAmountField = value
            End Set
        End Property
        
        Public Property FromCurrency() As String
            Get
                Return Me.fromCurrencyField
            End Get
            Set
                Me.fromCurrencyField = value
            End Set
        End Property
        
        Public Property Rate() As Double
            Get
                Return Me.rateField
            End Get
            Set
                Me.rateField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A receipt template: an identifying number and name, sender and subject, a target, a content
    ''' type, and HTML and plain-text bodies. Only ReceiptRefNum is typed as integer on the wire;
    ''' everything else passes through as text.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:usaepay"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class Receipt
        
        Private receiptRefNumField As String
        
        Private nameField As String
        
        Private subjectField As String
        
        Private fromEmailField As String
        
        Private targetField As String
        
        Private contentTypeField As String
        
        Private templateHTMLField As String
        
        Private templateTextField As String
        
        ''' <summary>
        ''' Integer on the wire, String here, with Nothing when the element is absent. Parse it
        ''' before doing arithmetic or ordering on it.
        ''' </summary>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property ReceiptRefNum() As String
            Get
                Return Me.receiptRefNumField
            End Get
            Set
                Me.receiptRefNumField = value
            End Set
        End Property
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property Subject() As String
            Get
                Return Me.subjectField
            End Get
            Set
                Me.subjectField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as given. No address format is checked before the value is serialized.
        ''' </summary>
        Public Property FromEmail() As String
            Get
                Return Me.fromEmailField
            End Get
            Set
                Me.fromEmailField = value
            End Set
        End Property
        
        Public Property Target() As String
            Get
                Return Me.targetField
            End Get
            Set
                Me.targetField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing links this value to which template property is filled. TemplateHTML and
        ''' TemplateText can each be set or left Nothing independently of it.
        ''' </summary>
        Public Property ContentType() As String
            Get
                Return Me.contentTypeField
            End Get
            Set
                Me.contentTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored verbatim. The serializer escapes characters such as &lt; and &amp; when it writes
        ''' the element, so the caller passes raw HTML, not pre-escaped text.
        ''' </summary>
        Public Property TemplateHTML() As String
            Get
                Return Me.templateHTMLField
            End Get
            Set
                Me.templateHTMLField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain-text body, stored and sent exactly like TemplateHTML, with no conversion between
        ''' the two.
        ''' </summary>
        Public Property TemplateText() As String
            Get
                Return Me.templateTextField
            End Get
            Set
                Me.templateTextField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Describes one inventory location by an identifier, a display name and a description. All
    ''' three are free text with no checks or defaults beyond Nothing.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:usaepay"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ProductInventoryLocation
        
        Private inventoryLocationField As String
        
        Private locationNameField As String
        
        Private descriptionField As String
        
        Public Property InventoryLocation() As String
            Get
                Return Me.inventoryLocationField
            End Get
            Set
                Me.inventoryLocationField = value
            End Set
        End Property
        
        Public Property LocationName() As String
            Get
                Return Me.locationNameField
            End Get
            Set
                Me.locationNameField = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A product category with a reference, a name and optional created and modified timestamps.
    ''' Each timestamp has a Specified flag because a Date value can never be Nothing.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:usaepay"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ProductCategory
        
        Private productCategoryRefNumField As String
        
        Private nameField As String
        
        ''' <summary>
        ''' A Date defaults to DateTime.MinValue, so an unset Created cannot be told apart from that
        ''' value by looking at Created alone.
        ''' </summary>
        Private createdField As Date
        
        ''' <summary>
        ''' Follows XmlSerializer's Specified convention. When the flag is False the Created element
        ''' is left out on write, and when the element is present on read the serializer sets the
        ''' flag True. Setting Created without setting CreatedSpecified to True therefore sends no
        ''' created date at all.
        ''' </summary>
        Private createdFieldSpecified As Boolean
        
        Private modifiedField As Date
        
        Private modifiedFieldSpecified As Boolean
        
        Public Property ProductCategoryRefNum() As String
            Get
                Return Me.productCategoryRefNumField
            End Get
            Set
                Me.productCategoryRefNumField = value
            End Set
        End Property
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property Created() As Date
            Get
                Return Me.createdField
            End Get
            Set
                Me.createdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' SoapIgnore keeps the flag itself off the wire. It only steers whether Created is written
        ''' and records whether Created was read.
        ''' </summary>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property CreatedSpecified() As Boolean
            Get
                Return Me.createdFieldSpecified
            End Get
            Set
                Me.createdFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Date-plus-flag arrangement as Created, and the two flags are independent. A
        ''' category can carry a modified date with no created date, or the reverse.
        ''' </summary>
        Public Property Modified() As Date
            Get
                Return Me.modifiedField
            End Get
            Set
                Me.modifiedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for Modified to be written. Like CreatedSpecified, it is never serialized
        ''' itself.
        ''' </summary>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property ModifiedSpecified() As Boolean
            Get
                Return Me.modifiedFieldSpecified
            End Get
            Set
                Me.modifiedFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the outcome of the asynchronous add-customer-payment-method call to its completion
    ''' handler. Error, Cancelled and UserState come from AsyncCompletedEventArgs; Result unwraps
    ''' the first element of the stored results as a String. Every completion class below has this
    ''' same shape and differs only in Result's type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class addCustomerPaymentMethodCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The raw response values, in response order. Only index 0 is ever read here.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend limits construction to code in the same assembly. The array reference is kept as
        ''' passed, not copied, so whoever built it still shares it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passing exception and cancelled to the base class is what lets Result refuse to
            ' return a value after a failed or cancelled call.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Each read repeats the check and the conversion below; nothing is cached.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                ' Runs before the array is indexed. If Error is set it throws
                ' TargetInvocationException with Error as the inner exception; if the call was
                ' cancelled it throws InvalidOperationException. Indexing first would instead fail
                ' with NullReferenceException or IndexOutOfRangeException whenever a failed call
                ' left the array Nothing or empty.
                Me.RaiseExceptionIfNecessary
                ' With Option Strict Off, CType from Object to String goes through VB's runtime
                ' conversion. A Nothing element stays Nothing, and a non-string element such as a
                ' number is turned into its text rather than rejected.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the asynchronous add-product call. Result is the String at index 0 of
    ''' the response array, read only after the base-class error and cancellation check passes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class addProductCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' An empty results array with no error or cancellation throws
                ' IndexOutOfRangeException here.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for adding a product category. Result is a String converted from index 0 in
    ''' the same way as in addProductCompletedEventArgs.
    ''' </summary>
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
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for adding an inventory location. Result is the String at index 0. The
    ''' caller's token passed as userState returns unchanged through UserState, which lets one
    ''' handler tell overlapping calls apart.
    ''' </summary>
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
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for adding a receipt. Result is the String at index 0, after any stored
    ''' error or cancellation has been rethrown.
    ''' </summary>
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
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the inventory-adjustment call, whose Result is an array of
    ''' ProductInventory.
    ''' </summary>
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
        
        Public ReadOnly Property Result() As ProductInventory()
            Get
                Me.RaiseExceptionIfNecessary
                ' For an array target type, CType is a reference conversion, not a value
                ' conversion. A Nothing element comes back as Nothing, an element of another type
                ' throws InvalidCastException, and the array returned is the stored one, so a
                ' handler that changes its elements changes what later reads of Result see.
                Return CType(Me.results(0),ProductInventory())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the bulk currency conversion call. Result is an array of
    ''' CurrencyConversion, whose entries carry only the values received.
    ''' </summary>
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
        
        Public ReadOnly Property Result() As CurrencyConversion()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the stored array itself, not a copy. Check for Nothing before looping,
                ' because a response without the element converts to Nothing instead of throwing.
                Return CType(Me.results(0),CurrencyConversion())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for closing a batch, with a Boolean Result.
    ''' </summary>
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
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Converting Object to Boolean through CType turns a Nothing element into False. A
                ' missing value therefore reads exactly like an explicit False, and only Error and
                ' Cancelled reveal a failed call.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the transaction-to-customer conversion call. Result is the String at
    ''' index 0, and Nothing when the response element carried no value.
    ''' </summary>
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
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the transaction-to-payment-method conversion call. Result is a String
    ''' read from index 0 after the base-class check.
    ''' </summary>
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
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for copying a customer. Result is the String at index 0, converted with the
    ''' same runtime rules as the other String results.
    ''' </summary>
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
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for creating a batch upload. Result is a BatchUploadStatus, the same type
    ''' getBatchUploadStatusCompletedEventArgs returns, so one handler body can read either.
    ''' </summary>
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
        
        Public ReadOnly Property Result() As BatchUploadStatus
            Get
                Me.RaiseExceptionIfNecessary
                ' A reference conversion: Nothing passes through unchanged, and an element of any
                ' other type throws InvalidCastException.
                Return CType(Me.results(0),BatchUploadStatus)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for deleting a product. Result is a Boolean, with a Nothing element read as
    ''' False.
    ''' </summary>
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
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for deleting a product category. Result is a Boolean from index 0, converted
    ''' the same way as in closeBatchCompletedEventArgs.
    ''' </summary>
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
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for deleting a receipt. Result is a Boolean; check Error before treating
    ''' False as the service's answer.
    ''' </summary>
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
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for disabling a customer. Result is a Boolean read from index 0 after the
    ''' error and cancellation check.
    ''' </summary>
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
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for emailing a transaction receipt. Result is a Boolean from index 0.
    ''' </summary>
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
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for emailing a transaction receipt by name. It has the same Boolean Result
    ''' and the same conversion as emailTransactionReceiptCompletedEventArgs.
    ''' </summary>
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
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for enabling a customer. Result is a Boolean from index 0.
    ''' </summary>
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
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the account-details call. Result is an AccountDetails whose
    ''' SupportedCurrencies may itself be Nothing.
    ''' </summary>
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
        
        Public ReadOnly Property Result() As AccountDetails
            Get
                Me.RaiseExceptionIfNecessary
                ' The object returned is the stored instance, so property changes made by one
                ' reader are visible to every later read of Result on these same event arguments.
                Return CType(Me.results(0),AccountDetails)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the bank-list call. Result is a Bank array taken from index 0 by
    ''' reference conversion.
    ''' </summary>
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
        
        Public ReadOnly Property Result() As Bank()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Bank())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the batch-status call. Result is a BatchStatus taken from index 0.
    ''' </summary>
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
        
        Public ReadOnly Property Result() As BatchStatus
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BatchStatus)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the batch-transactions call. Result is a TransactionObject array,
    ''' returned as the stored reference.
    ''' </summary>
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
        
        Public ReadOnly Property Result() As TransactionObject()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),TransactionObject())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for polling a batch upload's status. Result has the same BatchUploadStatus
    ''' type as createBatchUploadCompletedEventArgs.Result.
    ''' </summary>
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
        
        Public ReadOnly Property Result() As BatchUploadStatus
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns Nothing if the response element was empty. An element of any other type
                ' throws InvalidCastException instead of being converted.
                Return CType(Me.results(0),BatchUploadStatus)
            End Get
        End Property
    End Class
    
End Namespace
