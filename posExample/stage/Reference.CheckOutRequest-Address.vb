Option Explicit On
Option Strict On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports posExample.stage

#Region "CheckOutResults"
Namespace stage
''' <summary>
''' The SoapType namespace is the type namespace used in the encoded message, and it has to match
''' the service's schema. The Serializable attribute lets runtime serialization store the private
''' field names, so renaming a field breaks data stored that way.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1009"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
Public Class CheckOutRequest
    Inherits Object
    
    ''' <summary>
    ''' None of these classes declares a constructor, so each has the implicit public parameterless
    ''' one that XmlSerializer needs to create instances while reading a response. Adding a
    ''' constructor that takes arguments, without also keeping a parameterless one, would stop these
    ''' types from deserializing. Every field starts at its type's default: Nothing for Strings and
    ''' arrays, False for Boolean, and 0 for numbers.
    ''' </summary>
    Private commandField As String
    
    ''' <summary>
    ''' The setter keeps whatever String is assigned, with no trimming, length limit or format
    ''' check, and the getter returns that same reference. Every String property in these classes
    ''' works this way.
    ''' </summary>
    Private cardCodeField As String
    
    Private clientIPField As String
    
    Private completionMessageField As String
    
    ''' <summary>
    ''' Nothing and a zero-length array are different values here. The property returns whichever
    ''' one was assigned and never substitutes one for the other, so code that loops over
    ''' CustomFields should test for Nothing first.
    ''' </summary>
    Private customFieldsField() As FieldValue
    
    ''' <summary>
    ''' CustReceipt is paired with custReceiptFieldSpecified just below. The pair only reaches the
    ''' message when the flag is True, and every other XxxFieldSpecified field in these classes
    ''' works the same way.
    ''' </summary>
    Private custReceiptField As Boolean
    
    Private custReceiptFieldSpecified As Boolean
    
    Private custReceiptEmailField As String
    
    Private custReceiptNameField As String
    
    ''' <summary>
    ''' When ManuallyKeySpecified is False, no element is written. When it is True and ManuallyKey
    ''' is still False, an explicit False is written. The Boolean holds the same value in both
    ''' cases, but the two messages differ.
    ''' </summary>
    Private manuallyKeyField As Boolean
    
    Private manuallyKeyFieldSpecified As Boolean
    
    Private merchReceiptField As Boolean
    
    Private merchReceiptFieldSpecified As Boolean
    
    Private merchReceiptEmailField As String
    
    Private merchReceiptNameField As String
    
    ''' <summary>
    ''' The request stores the TransactionDetail reference it is given, not a copy. Changing Amount
    ''' or any other member on that object after assigning it here changes what this request sends.
    ''' One TransactionDetail assigned to two requests is shared by both.
    ''' </summary>
    Private detailsField As TransactionDetail
    
    ''' <summary>
    ''' IgnoreDuplicate follows the same value-and-flag rule as CustReceipt. It reaches the message
    ''' only after IgnoreDuplicateSpecified has been set to True.
    ''' </summary>
    Private ignoreDuplicateField As Boolean
    
    Private ignoreDuplicateFieldSpecified As Boolean
    
    Private isRecurringField As Boolean
    
    Private isRecurringFieldSpecified As Boolean
    
    ''' <summary>
    ''' The serializer writes the entries in array index order, so LineItems(0) comes first. This
    ''' class does not skip or replace an entry that is Nothing inside the array.
    ''' </summary>
    Private lineItemsField() As LineItem
    
    Private screenHeaderField As String
    
    Private softwareField As String
    
    ''' <summary>
    ''' There is no SoapElement renaming anywhere in these classes, so each property name is its
    ''' element name on the wire. Renaming a property, including the lower-case isRecurring, changes
    ''' the message the service receives.
    ''' </summary>
    Public Property Command() As String
        Get
            ' Every accessor in these classes only reads or writes its own backing field. None of
            ' them validates, raises change notifications, locks or computes a derived value. Any
            ' coordination between threads that fill the same instance has to come from the
            ' caller.
            Return Me.commandField
        End Get
        Set
            Me.commandField = value
        End Set
    End Property
    
    Public Property CardCode() As String
        Get
            Return Me.cardCodeField
        End Get
        Set
            Me.cardCodeField = value
        End Set
    End Property
    
    Public Property ClientIP() As String
        Get
            Return Me.clientIPField
        End Get
        Set
            Me.clientIPField = value
        End Set
    End Property
    
    Public Property CompletionMessage() As String
        Get
            Return Me.completionMessageField
        End Get
        Set
            Me.completionMessageField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The same FieldValue type is used here and in CustomerObject.CustomFields. Each entry is one
    ''' Field and Value pair of Strings.
    ''' </summary>
    Public Property CustomFields() As FieldValue()
        Get
            Return Me.customFieldsField
        End Get
        Set
            Me.customFieldsField = value
        End Set
    End Property
    
    Public Property CustReceipt() As Boolean
        Get
            Return Me.custReceiptField
        End Get
        Set
            Me.custReceiptField = value
        End Set
    End Property
    
    ''' <summary>
    ''' When CustReceiptSpecified is False, the serializer leaves CustReceipt out of the message,
    ''' whatever its value. Setting CustReceipt = True without also setting this flag to True sends
    ''' nothing. SoapIgnore keeps the flag itself off the wire.
    ''' </summary>
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property CustReceiptSpecified() As Boolean
        Get
            Return Me.custReceiptFieldSpecified
        End Get
        Set
            Me.custReceiptFieldSpecified = value
        End Set
    End Property
    
    Public Property CustReceiptEmail() As String
        Get
            Return Me.custReceiptEmailField
        End Get
        Set
            Me.custReceiptEmailField = value
        End Set
    End Property
    
    Public Property CustReceiptName() As String
        Get
            Return Me.custReceiptNameField
        End Get
        Set
            Me.custReceiptNameField = value
        End Set
    End Property
    
    Public Property ManuallyKey() As Boolean
        Get
            Return Me.manuallyKeyField
        End Get
        Set
            Me.manuallyKeyField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer links a value to its flag purely by name: the value's name followed by
    ''' Specified. If ManuallyKeySpecified is renamed and ManuallyKey is not, the link is lost, and
    ''' ManuallyKey is then written on every request whatever the flag holds.
    ''' </summary>
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property ManuallyKeySpecified() As Boolean
        Get
            Return Me.manuallyKeyFieldSpecified
        End Get
        Set
            Me.manuallyKeyFieldSpecified = value
        End Set
    End Property
    
    Public Property MerchReceipt() As Boolean
        Get
            Return Me.merchReceiptField
        End Get
        Set
            Me.merchReceiptField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property MerchReceiptSpecified() As Boolean
        Get
            Return Me.merchReceiptFieldSpecified
        End Get
        Set
            Me.merchReceiptFieldSpecified = value
        End Set
    End Property
    
    Public Property MerchReceiptEmail() As String
        Get
            Return Me.merchReceiptEmailField
        End Get
        Set
            Me.merchReceiptEmailField = value
        End Set
    End Property
    
    Public Property MerchReceiptName() As String
        Get
            Return Me.merchReceiptNameField
        End Get
        Set
            Me.merchReceiptNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Details is Nothing until it is assigned. The transaction amounts and identifiers live only
    ''' in this nested object, not on the request itself.
    ''' </summary>
    Public Property Details() As TransactionDetail
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
        End Set
    End Property
    
    Public Property IgnoreDuplicate() As Boolean
        Get
            Return Me.ignoreDuplicateField
        End Get
        Set
            Me.ignoreDuplicateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property IgnoreDuplicateSpecified() As Boolean
        Get
            Return Me.ignoreDuplicateFieldSpecified
        End Get
        Set
            Me.ignoreDuplicateFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag is spelled isRecurringSpecified, with the same lower-case start. The name matching
    ''' is case-sensitive, so both spellings must stay identical for the flag to control this value.
    ''' </summary>
    Public Property isRecurring() As Boolean
        Get
            Return Me.isRecurringField
        End Get
        Set
            Me.isRecurringField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property isRecurringSpecified() As Boolean
        Get
            Return Me.isRecurringFieldSpecified
        End Get
        Set
            Me.isRecurringFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is a plain array with no copy on get or set. A caller that changes the array after
    ''' assigning it also changes what this request serializes.
    ''' </summary>
    Public Property LineItems() As LineItem()
        Get
            Return Me.lineItemsField
        End Get
        Set
            Me.lineItemsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' ScreenHeader and Software are plain text with no Specified flags. This class does not
    ''' replace a value left as Nothing with any default.
    ''' </summary>
    Public Property ScreenHeader() As String
        Get
            Return Me.screenHeaderField
        End Get
        Set
            Me.screenHeaderField = value
        End Set
    End Property
    
    Public Property Software() As String
        Get
            Return Me.softwareField
        End Get
        Set
            Me.softwareField = value
        End Set
    End Property
End Class

''' <summary>
''' FieldValue is a name and value pair of Strings. Nothing here prevents two entries from having
''' the same Field.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1009"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
Public Class FieldValue
    Inherits Object
    
    ''' <summary>
    ''' A FieldValue may have Field set and Value left as Nothing, or the reverse. Nothing here
    ''' requires both to be set, and one array may mix such entries with complete ones.
    ''' </summary>
    Private fieldField As String
    
    Private valueField As String
    
    Public Property Field() As String
        Get
            Return Me.fieldField
        End Get
        Set
            Me.fieldField = value
        End Set
    End Property
    
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
End Class

''' <summary>
''' TransactionDetail holds the money and reference fields of a checkout. Each numeric and Boolean
''' member is omitted from the message unless its matching Specified flag is True.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1009"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
Public Class TransactionDetail
    Inherits Object
    
    ''' <summary>
    ''' AllowPartialAuth is written only when AllowPartialAuthSpecified is True. A new
    ''' TransactionDetail therefore sends neither True nor False for it.
    ''' </summary>
    Private allowPartialAuthField As Boolean
    
    Private allowPartialAuthFieldSpecified As Boolean
    
    ''' <summary>
    ''' This Double goes on the wire in invariant culture form. For example, 12.5 is written as
    ''' "12.5" regardless of the machine's decimal separator.
    ''' </summary>
    Private amountField As Double
    
    Private amountFieldSpecified As Boolean
    
    ''' <summary>
    ''' Clerk, Description and Comments are free text. No length or character rule is applied here.
    ''' The serializer escapes characters such as &lt; and &amp;, so they do not need escaping by
    ''' hand.
    ''' </summary>
    Private clerkField As String
    
    ''' <summary>
    ''' Currency is free text. No code, length or letter case is enforced, so the string must
    ''' already be in whatever form the service expects.
    ''' </summary>
    Private currencyField As String
    
    Private descriptionField As String
    
    Private commentsField As String
    
    ''' <summary>
    ''' Discount, Duty, Shipping, Subtotal, Tax and Tip are independent Doubles, and no member
    ''' computes Amount from them. With Subtotal 20.00, Tax 1.65 and Shipping 3.35 the parts sum to
    ''' 25.00, but Amount still holds only what the caller assigned. Keeping the total consistent
    ''' with its parts is up to the caller.
    ''' </summary>
    Private discountField As Double
    
    ''' <summary>
    ''' To send a zero Discount explicitly, DiscountSpecified must be True. With the flag False,
    ''' Discount 0 and Discount 5.0 both produce a message with no Discount element.
    ''' </summary>
    Private discountFieldSpecified As Boolean
    
    ''' <summary>
    ''' Duty is written only when DutySpecified is True. Reading a response that contains a Duty
    ''' element sets that flag to True.
    ''' </summary>
    Private dutyField As Double
    
    Private dutyFieldSpecified As Boolean
    
    ''' <summary>
    ''' Invoice, OrderID and PONum are Strings, so leading zeros, as in 00042, are kept exactly as
    ''' assigned. No numeric conversion happens on the way out or on the way in.
    ''' </summary>
    Private invoiceField As String
    
    ''' <summary>
    ''' NonTax uses a flag like the other Booleans here. Unless NonTaxSpecified is True, the message
    ''' says nothing about it.
    ''' </summary>
    Private nonTaxField As Boolean
    
    Private nonTaxFieldSpecified As Boolean
    
    Private orderIDField As String
    
    Private pONumField As String
    
    Private sessionIDField As String
    
    ''' <summary>
    ''' ShipFromZip is a String, so a postal code with a leading zero, such as 01234, keeps that
    ''' zero. A numeric type would drop it.
    ''' </summary>
    Private shipFromZipField As String
    
    ''' <summary>
    ''' A Double cannot hold most decimal fractions exactly: 0.1 + 0.2 evaluates to
    ''' 0.30000000000000004. When Shipping or another amount is computed rather than typed, round it
    ''' first, for example with Math.Round(x, 2), before assigning it.
    ''' </summary>
    Private shippingField As Double
    
    Private shippingFieldSpecified As Boolean
    
    Private subtotalField As Double
    
    Private subtotalFieldSpecified As Boolean
    
    ''' <summary>
    ''' Table and Terminal are plain text with no flag and no validation.
    ''' </summary>
    Private tableField As String
    
    ''' <summary>
    ''' Tax here has TaxSpecified, as Tax does in CustomerObject, while CustomerObject.Amount has no
    ''' flag. The two classes do not treat amounts the same way.
    ''' </summary>
    Private taxField As Double
    
    Private taxFieldSpecified As Boolean
    
    Private terminalField As String
    
    ''' <summary>
    ''' A Tip of 2.5 reaches the message only when TipSpecified is True. Reading a response that has
    ''' a Tip element sets TipSpecified to True for the caller.
    ''' </summary>
    Private tipField As Double
    
    Private tipFieldSpecified As Boolean
    
    Public Property AllowPartialAuth() As Boolean
        Get
            Return Me.allowPartialAuthField
        End Get
        Set
            Me.allowPartialAuthField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property AllowPartialAuthSpecified() As Boolean
        Get
            Return Me.allowPartialAuthFieldSpecified
        End Get
        Set
            Me.allowPartialAuthFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The setter stores any Double unchanged, including negative values, NaN and infinity. Nothing
    ''' here limits Amount to a valid money value.
    ''' </summary>
    Public Property Amount() As Double
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Amount is only written when AmountSpecified is True. A request with Amount = 25.0 and this
    ''' flag left False carries no amount at all. After a response is read, a True flag means the
    ''' element was present.
    ''' </summary>
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property AmountSpecified() As Boolean
        Get
            Return Me.amountFieldSpecified
        End Get
        Set
            Me.amountFieldSpecified = value
        End Set
    End Property
    
    Public Property Clerk() As String
        Get
            Return Me.clerkField
        End Get
        Set
            Me.clerkField = value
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
    
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    Public Property Comments() As String
        Get
            Return Me.commentsField
        End Get
        Set
            Me.commentsField = value
        End Set
    End Property
    
    Public Property Discount() As Double
        Get
            Return Me.discountField
        End Get
        Set
            Me.discountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property DiscountSpecified() As Boolean
        Get
            Return Me.discountFieldSpecified
        End Get
        Set
            Me.discountFieldSpecified = value
        End Set
    End Property
    
    Public Property Duty() As Double
        Get
            Return Me.dutyField
        End Get
        Set
            Me.dutyField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property DutySpecified() As Boolean
        Get
            Return Me.dutyFieldSpecified
        End Get
        Set
            Me.dutyFieldSpecified = value
        End Set
    End Property
    
    Public Property Invoice() As String
        Get
            Return Me.invoiceField
        End Get
        Set
            Me.invoiceField = value
        End Set
    End Property
    
    Public Property NonTax() As Boolean
        Get
            Return Me.nonTaxField
        End Get
        Set
            Me.nonTaxField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property NonTaxSpecified() As Boolean
        Get
            Return Me.nonTaxFieldSpecified
        End Get
        Set
            Me.nonTaxFieldSpecified = value
        End Set
    End Property
    
    Public Property OrderID() As String
        Get
            Return Me.orderIDField
        End Get
        Set
            Me.orderIDField = value
        End Set
    End Property
    
    Public Property PONum() As String
        Get
            Return Me.pONumField
        End Get
        Set
            Me.pONumField = value
        End Set
    End Property
    
    Public Property SessionID() As String
        Get
            Return Me.sessionIDField
        End Get
        Set
            Me.sessionIDField = value
        End Set
    End Property
    
    Public Property ShipFromZip() As String
        Get
            Return Me.shipFromZipField
        End Get
        Set
            Me.shipFromZipField = value
        End Set
    End Property
    
    Public Property Shipping() As Double
        Get
            Return Me.shippingField
        End Get
        Set
            Me.shippingField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property ShippingSpecified() As Boolean
        Get
            Return Me.shippingFieldSpecified
        End Get
        Set
            Me.shippingFieldSpecified = value
        End Set
    End Property
    
    Public Property Subtotal() As Double
        Get
            Return Me.subtotalField
        End Get
        Set
            Me.subtotalField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property SubtotalSpecified() As Boolean
        Get
            Return Me.subtotalFieldSpecified
        End Get
        Set
            Me.subtotalFieldSpecified = value
        End Set
    End Property
    
    Public Property Table() As String
        Get
            Return Me.tableField
        End Get
        Set
            Me.tableField = value
        End Set
    End Property
    
    Public Property Tax() As Double
        Get
            Return Me.taxField
        End Get
        Set
            Me.taxField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property TaxSpecified() As Boolean
        Get
            Return Me.taxFieldSpecified
        End Get
        Set
            Me.taxFieldSpecified = value
        End Set
    End Property
    
    Public Property Terminal() As String
        Get
            Return Me.terminalField
        End Get
        Set
            Me.terminalField = value
        End Set
    End Property
    
    Public Property Tip() As Double
        Get
            Return Me.tipField
        End Get
        Set
            Me.tipField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property TipSpecified() As Boolean
        Get
            Return Me.tipFieldSpecified
        End Get
        Set
            Me.tipFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' LineItem is one line of a checkout. Apart from Taxable, every member is a String and is sent
''' without any validation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1009"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
Public Class LineItem
    Inherits Object
    
    ''' <summary>
    ''' Apart from Taxable, no member of LineItem has a Specified flag. Each String member is handed
    ''' to the serializer exactly as it is, including Nothing.
    ''' </summary>
    Private productRefNumField As String
    
    ''' <summary>
    ''' SKU, ProductRefNum and CommodityCode are separate Strings. Setting one neither fills in nor
    ''' checks the others.
    ''' </summary>
    Private sKUField As String
    
    Private commodityCodeField As String
    
    Private productNameField As String
    
    Private descriptionField As String
    
    ''' <summary>
    ''' The discount, price, quantity and tax values of a line item are Strings, not numbers. They
    ''' are sent exactly as assigned. Format them with the invariant culture, for example "12.50",
    ''' because a value like "12,50" is passed through unchanged.
    ''' </summary>
    Private discountAmountField As String
    
    ''' <summary>
    ''' DiscountRate is text, and this class does not relate a rate to its amount. DiscountRate "10"
    ''' with UnitPrice "20.00" does not produce DiscountAmount "2.00", so the caller has to set
    ''' both.
    ''' </summary>
    Private discountRateField As String
    
    Private unitOfMeasureField As String
    
    Private unitPriceField As String
    
    ''' <summary>
    ''' Qty is text, so "1.5" is stored just as readily as "2". No member multiplies Qty by
    ''' UnitPrice or fills in a line total.
    ''' </summary>
    Private qtyField As String
    
    ''' <summary>
    ''' Taxable only reaches the message when TaxableSpecified is True. The other fields of this
    ''' class are reference types with no flag.
    ''' </summary>
    Private taxableField As Boolean
    
    Private taxableFieldSpecified As Boolean
    
    ''' <summary>
    ''' TaxAmount and TaxRate are independent text values. Setting TaxRate does not compute
    ''' TaxAmount, and Taxable being False does not clear either of them.
    ''' </summary>
    Private taxAmountField As String
    
    Private taxRateField As String
    
    Public Property ProductRefNum() As String
        Get
            Return Me.productRefNumField
        End Get
        Set
            Me.productRefNumField = value
        End Set
    End Property
    
    Public Property SKU() As String
        Get
            Return Me.sKUField
        End Get
        Set
            Me.sKUField = value
        End Set
    End Property
    
    Public Property CommodityCode() As String
        Get
            Return Me.commodityCodeField
        End Get
        Set
            Me.commodityCodeField = value
        End Set
    End Property
    
    Public Property ProductName() As String
        Get
            Return Me.productNameField
        End Get
        Set
            Me.productNameField = value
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
    
    Public Property DiscountAmount() As String
        Get
            Return Me.discountAmountField
        End Get
        Set
            Me.discountAmountField = value
        End Set
    End Property
    
    Public Property DiscountRate() As String
        Get
            Return Me.discountRateField
        End Get
        Set
            Me.discountRateField = value
        End Set
    End Property
    
    Public Property UnitOfMeasure() As String
        Get
            Return Me.unitOfMeasureField
        End Get
        Set
            Me.unitOfMeasureField = value
        End Set
    End Property
    
    Public Property UnitPrice() As String
        Get
            Return Me.unitPriceField
        End Get
        Set
            Me.unitPriceField = value
        End Set
    End Property
    
    Public Property Qty() As String
        Get
            Return Me.qtyField
        End Get
        Set
            Me.qtyField = value
        End Set
    End Property
    
    Public Property Taxable() As Boolean
        Get
            Return Me.taxableField
        End Get
        Set
            Me.taxableField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property TaxableSpecified() As Boolean
        Get
            Return Me.taxableFieldSpecified
        End Get
        Set
            Me.taxableFieldSpecified = value
        End Set
    End Property
    
    Public Property TaxAmount() As String
        Get
            Return Me.taxAmountField
        End Get
        Set
            Me.taxAmountField = value
        End Set
    End Property
    
    Public Property TaxRate() As String
        Get
            Return Me.taxRateField
        End Get
        Set
            Me.taxRateField = value
        End Set
    End Property
End Class

''' <summary>
''' ProductSearchResult is one page of a product search. Products stays Nothing when the response
''' has no Products element, so check it before reading its Length.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1009"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
Public Class ProductSearchResult
    Inherits Object
    
    ''' <summary>
    ''' Products holds the entries the service returned. Its Length can differ from the parsed
    ''' ProductsMatched value, and this class never compares the two.
    ''' </summary>
    Private productsField() As Product
    
    ''' <summary>
    ''' ProductsMatched is Nothing when the response lacks the element. Integer.TryParse returns
    ''' False for Nothing or out-of-range text instead of throwing, which makes it suitable for
    ''' these counts.
    ''' </summary>
    Private productsMatchedField As String
    
    Private productsReturnedField As String
    
    ''' <summary>
    ''' Limit and StartIndex are text as well, and this class does no paging arithmetic. Any offset
    ''' for a further request has to be computed by the caller after parsing them.
    ''' </summary>
    Private limitField As String
    
    Private startIndexField As String
    
    Public Property Products() As Product()
        Get
            Return Me.productsField
        End Get
        Set
            Me.productsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The wire type is xsd:integer, which has no size limit, so the count is held as a String.
    ''' Parse it into a type wide enough for the data. Integer.Parse throws on any value above
    ''' 2147483647.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property ProductsMatched() As String
        Get
            Return Me.productsMatchedField
        End Get
        Set
            Me.productsMatchedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' DataType integer sets the XML schema type of the element while the .NET member stays a
    ''' String. No number conversion takes place in the getter or setter.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property ProductsReturned() As String
        Get
            Return Me.productsReturnedField
        End Get
        Set
            Me.productsReturnedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property Limit() As String
        Get
            Return Me.limitField
        End Get
        Set
            Me.limitField = value
        End Set
    End Property
    
    ''' <summary>
    ''' StartIndex is also an xsd:integer carried as text. Assign a plain decimal string such as "0"
    ''' or "20", with no group separators.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property StartIndex() As String
        Get
            Return Me.startIndexField
        End Get
        Set
            Me.startIndexField = value
        End Set
    End Property
End Class

''' <summary>
''' Product is read back from a product search. Inventory and PriceTiers are arrays that stay
''' Nothing when absent, and some Double and Date members carry Specified flags while Price does
''' not.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1009"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
Public Class Product
    Inherits Object
    
    ''' <summary>
    ''' ProductRefNum and ProductID are separate Strings, and nothing here keeps them in step with
    ''' each other.
    ''' </summary>
    Private productRefNumField As String
    
    Private productIDField As String
    
    Private sKUField As String
    
    Private uPCField As String
    
    Private categoryField As String
    
    ''' <summary>
    ''' On Product, Enabled has a flag; CustomerObject.Enabled does not. Reading a Product without
    ''' an Enabled element leaves both EnabledSpecified and Enabled False, so check the flag before
    ''' treating False as an answer.
    ''' </summary>
    Private enabledField As Boolean
    
    Private enabledFieldSpecified As Boolean
    
    Private nameField As String
    
    Private descriptionField As String
    
    Private modelField As String
    
    ''' <summary>
    ''' Weight and ShipWeight each need their own flag. Setting Weight to 2.5 with WeightSpecified
    ''' False sends no weight at all.
    ''' </summary>
    Private weightField As Double
    
    Private weightFieldSpecified As Boolean
    
    Private shipWeightField As Double
    
    Private shipWeightFieldSpecified As Boolean
    
    ''' <summary>
    ''' Price has no PriceSpecified companion, so it is always serialized. An unset Price is sent as
    ''' 0 rather than omitted.
    ''' </summary>
    Private priceField As Double
    
    ''' <summary>
    ''' Price is always written, but WholesalePrice and ListPrice are written only when their flags
    ''' are set. A Product given only Price = 9.99 sends that price and no WholesalePrice or
    ''' ListPrice elements.
    ''' </summary>
    Private wholesalePriceField As Double
    
    Private wholesalePriceFieldSpecified As Boolean
    
    Private listPriceField As Double
    
    Private listPriceFieldSpecified As Boolean
    
    ''' <summary>
    ''' DateAvailable is a String, while Created and Modified are Date values. No date parsing
    ''' happens for it, so whatever text arrives is kept, and the caller must parse it.
    ''' </summary>
    Private dateAvailableField As String
    
    Private manufacturerField As String
    
    ''' <summary>
    ''' PhysicalGood follows the flag rule. With PhysicalGoodSpecified False, the False default is
    ''' not sent.
    ''' </summary>
    Private physicalGoodField As Boolean
    
    Private physicalGoodFieldSpecified As Boolean
    
    ''' <summary>
    ''' TaxClass is free text with no link to any tax amount in these classes.
    ''' </summary>
    Private taxClassField As String
    
    Private minQuantityField As String
    
    ''' <summary>
    ''' ImageURL and URL are plain Strings, not Uri objects, so nothing checks that they are well
    ''' formed.
    ''' </summary>
    Private imageURLField As String
    
    Private uRLField As String
    
    ''' <summary>
    ''' Date fields default to Date.MinValue. That default is only suppressed while CreatedSpecified
    ''' stays False.
    ''' </summary>
    Private createdField As Date
    
    ''' <summary>
    ''' Reading a response that contains Created sets CreatedSpecified to True. When the element is
    ''' absent, Created stays Date.MinValue, so test the flag before treating the date as real.
    ''' </summary>
    Private createdFieldSpecified As Boolean
    
    Private modifiedField As Date
    
    ''' <summary>
    ''' ModifiedSpecified works the same way for Modified. A False flag means the Date value is only
    ''' the type's default.
    ''' </summary>
    Private modifiedFieldSpecified As Boolean
    
    Private inventoryField() As ProductInventory
    
    ''' <summary>
    ''' PriceTiers follows the same rule as Inventory and is Nothing when absent. Its entries are
    ''' PriceTier objects with text members, so choosing a tier for a quantity requires parsing
    ''' first.
    ''' </summary>
    Private priceTiersField() As PriceTier
    
    Public Property ProductRefNum() As String
        Get
            Return Me.productRefNumField
        End Get
        Set
            Me.productRefNumField = value
        End Set
    End Property
    
    Public Property ProductID() As String
        Get
            Return Me.productIDField
        End Get
        Set
            Me.productIDField = value
        End Set
    End Property
    
    Public Property SKU() As String
        Get
            Return Me.sKUField
        End Get
        Set
            Me.sKUField = value
        End Set
    End Property
    
    Public Property UPC() As String
        Get
            Return Me.uPCField
        End Get
        Set
            Me.uPCField = value
        End Set
    End Property
    
    Public Property Category() As String
        Get
            Return Me.categoryField
        End Get
        Set
            Me.categoryField = value
        End Set
    End Property
    
    Public Property Enabled() As Boolean
        Get
            Return Me.enabledField
        End Get
        Set
            Me.enabledField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property EnabledSpecified() As Boolean
        Get
            Return Me.enabledFieldSpecified
        End Get
        Set
            Me.enabledFieldSpecified = value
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
    
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    Public Property Model() As String
        Get
            Return Me.modelField
        End Get
        Set
            Me.modelField = value
        End Set
    End Property
    
    Public Property Weight() As Double
        Get
            Return Me.weightField
        End Get
        Set
            Me.weightField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property WeightSpecified() As Boolean
        Get
            Return Me.weightFieldSpecified
        End Get
        Set
            Me.weightFieldSpecified = value
        End Set
    End Property
    
    Public Property ShipWeight() As Double
        Get
            Return Me.shipWeightField
        End Get
        Set
            Me.shipWeightField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property ShipWeightSpecified() As Boolean
        Get
            Return Me.shipWeightFieldSpecified
        End Get
        Set
            Me.shipWeightFieldSpecified = value
        End Set
    End Property
    
    Public Property Price() As Double
        Get
            Return Me.priceField
        End Get
        Set
            Me.priceField = value
        End Set
    End Property
    
    Public Property WholesalePrice() As Double
        Get
            Return Me.wholesalePriceField
        End Get
        Set
            Me.wholesalePriceField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property WholesalePriceSpecified() As Boolean
        Get
            Return Me.wholesalePriceFieldSpecified
        End Get
        Set
            Me.wholesalePriceFieldSpecified = value
        End Set
    End Property
    
    Public Property ListPrice() As Double
        Get
            Return Me.listPriceField
        End Get
        Set
            Me.listPriceField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property ListPriceSpecified() As Boolean
        Get
            Return Me.listPriceFieldSpecified
        End Get
        Set
            Me.listPriceFieldSpecified = value
        End Set
    End Property
    
    Public Property DateAvailable() As String
        Get
            Return Me.dateAvailableField
        End Get
        Set
            Me.dateAvailableField = value
        End Set
    End Property
    
    Public Property Manufacturer() As String
        Get
            Return Me.manufacturerField
        End Get
        Set
            Me.manufacturerField = value
        End Set
    End Property
    
    Public Property PhysicalGood() As Boolean
        Get
            Return Me.physicalGoodField
        End Get
        Set
            Me.physicalGoodField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property PhysicalGoodSpecified() As Boolean
        Get
            Return Me.physicalGoodFieldSpecified
        End Get
        Set
            Me.physicalGoodFieldSpecified = value
        End Set
    End Property
    
    Public Property TaxClass() As String
        Get
            Return Me.taxClassField
        End Get
        Set
            Me.taxClassField = value
        End Set
    End Property
    
    ''' <summary>
    ''' MinQuantity is an xsd:integer held as text. Compare it numerically only after parsing,
    ''' because as strings "10" sorts before "9".
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property MinQuantity() As String
        Get
            Return Me.minQuantityField
        End Get
        Set
            Me.minQuantityField = value
        End Set
    End Property
    
    Public Property ImageURL() As String
        Get
            Return Me.imageURLField
        End Get
        Set
            Me.imageURLField = value
        End Set
    End Property
    
    Public Property URL() As String
        Get
            Return Me.uRLField
        End Get
        Set
            Me.uRLField = value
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
    
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property CreatedSpecified() As Boolean
        Get
            Return Me.createdFieldSpecified
        End Get
        Set
            Me.createdFieldSpecified = value
        End Set
    End Property
    
    Public Property Modified() As Date
        Get
            Return Me.modifiedField
        End Get
        Set
            Me.modifiedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property ModifiedSpecified() As Boolean
        Get
            Return Me.modifiedFieldSpecified
        End Get
        Set
            Me.modifiedFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Inventory is Nothing if the element is missing, so guard the reference before looping over
    ''' it.
    ''' </summary>
    Public Property Inventory() As ProductInventory()
        Get
            Return Me.inventoryField
        End Get
        Set
            Me.inventoryField = value
        End Set
    End Property
    
    Public Property PriceTiers() As PriceTier()
        Get
            Return Me.priceTiersField
        End Get
        Set
            Me.priceTiersField = value
        End Set
    End Property
End Class

''' <summary>
''' ProductInventory holds the stock figures for one location. All four members are Strings.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1009"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
Public Class ProductInventory
    Inherits Object
    
    ''' <summary>
    ''' InventoryLocation is a String with no uniqueness rule. One Product's Inventory array may
    ''' hold two entries for the same location.
    ''' </summary>
    Private inventoryLocationField As String
    
    ''' <summary>
    ''' QtyOnHand and QtyOnOrder arrive as text. Either may be Nothing when the service leaves the
    ''' element out.
    ''' </summary>
    Private qtyOnHandField As String
    
    Private qtyOnOrderField As String
    
    ''' <summary>
    ''' DateAvailable is another text date, stored without parsing, as in Product.DateAvailable.
    ''' </summary>
    Private dateAvailableField As String
    
    Public Property InventoryLocation() As String
        Get
            Return Me.inventoryLocationField
        End Get
        Set
            Me.inventoryLocationField = value
        End Set
    End Property
    
    Public Property QtyOnHand() As String
        Get
            Return Me.qtyOnHandField
        End Get
        Set
            Me.qtyOnHandField = value
        End Set
    End Property
    
    Public Property QtyOnOrder() As String
        Get
            Return Me.qtyOnOrderField
        End Get
        Set
            Me.qtyOnOrderField = value
        End Set
    End Property
    
    Public Property DateAvailable() As String
        Get
            Return Me.dateAvailableField
        End Get
        Set
            Me.dateAvailableField = value
        End Set
    End Property
End Class

''' <summary>
''' PriceTier holds one quantity and price pair. All three members are Strings.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1009"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
Public Class PriceTier
    Inherits Object
    
    ''' <summary>
    ''' Qty and Price in a tier are plain text and are not checked here. Parse them before using a
    ''' tier to choose a price.
    ''' </summary>
    Private qtyField As String
    
    Private priceField As String
    
    ''' <summary>
    ''' CustomerTier is text. This class does not link it to CustomerObject.PriceTier, so any
    ''' matching between the two is the caller's job.
    ''' </summary>
    Private customerTierField As String
    
    Public Property Qty() As String
        Get
            Return Me.qtyField
        End Get
        Set
            Me.qtyField = value
        End Set
    End Property
    
    Public Property Price() As String
        Get
            Return Me.priceField
        End Get
        Set
            Me.priceField = value
        End Set
    End Property
    
    Public Property CustomerTier() As String
        Get
            Return Me.customerTierField
        End Get
        Set
            Me.customerTierField = value
        End Set
    End Property
End Class

''' <summary>
''' CustomerSearchResult is one page of a customer search. The paging counts are xsd:integer text,
''' and Customers stays Nothing when absent.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1009"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
Public Class CustomerSearchResult
    Inherits Object
    
    ''' <summary>
    ''' Compare this array's Length with a parsed CustomersReturned, not with the raw string.
    ''' </summary>
    Private customersField() As CustomerObject
    
    ''' <summary>
    ''' CustomersMatched, CustomersReturned, Limit and StartIndex are Strings of schema type
    ''' integer. Nothing means the element was absent, and any arithmetic needs parsing first.
    ''' Integer.TryParse returns False rather than throwing on such input.
    ''' </summary>
    Private customersMatchedField As String
    
    Private customersReturnedField As String
    
    Private limitField As String
    
    Private startIndexField As String
    
    Public Property Customers() As CustomerObject()
        Get
            Return Me.customersField
        End Get
        Set
            Me.customersField = value
        End Set
    End Property
    
    ''' <summary>
    ''' DataType integer only sets the schema type written for the element. The member stays a
    ''' String and is never converted.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property CustomersMatched() As String
        Get
            Return Me.customersMatchedField
        End Get
        Set
            Me.customersMatchedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property CustomersReturned() As String
        Get
            Return Me.customersReturnedField
        End Get
        Set
            Me.customersReturnedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property Limit() As String
        Get
            Return Me.limitField
        End Get
        Set
            Me.limitField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property StartIndex() As String
        Get
            Return Me.startIndexField
        End Get
        Set
            Me.startIndexField = value
        End Set
    End Property
End Class

''' <summary>
''' CustomerObject is one customer record. BillingAddress and PaymentMethods are separate objects
''' that may be Nothing, and PaymentMethod's code is not shown here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1009"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
Public Class CustomerObject
    Inherits Object
    
    ''' <summary>
    ''' Amount has no AmountSpecified companion, unlike TransactionDetail.Amount. It is always
    ''' written, so an unset Amount goes out as 0.
    ''' </summary>
    Private amountField As Double
    
    Private billingAddressField As Address
    
    ''' <summary>
    ''' Created and Modified each have a Specified flag. On a new CustomerObject they stay at
    ''' Date.MinValue and are left out of the message until their flags are set.
    ''' </summary>
    Private createdField As Date
    
    Private createdFieldSpecified As Boolean
    
    ''' <summary>
    ''' Currency is free text here too. Nothing ties it to the Currency of any TransactionDetail.
    ''' </summary>
    Private currencyField As String
    
    ''' <summary>
    ''' CustNum and CustomerID are separate Strings. Setting one neither sets nor checks the other.
    ''' </summary>
    Private custNumField As String
    
    ''' <summary>
    ''' CustomData is a single String, and this class does not parse it. Any structure inside it is
    ''' up to the caller, while the serializer handles XML escaping of characters such as &lt;.
    ''' </summary>
    Private customDataField As String
    
    Private customFieldsField() As FieldValue
    
    Private customerIDField As String
    
    Private descriptionField As String
    
    ''' <summary>
    ''' Enabled has no EnabledSpecified companion, so it is always written. An unset value goes out
    ''' as False, not as an absent element.
    ''' </summary>
    Private enabledField As Boolean
    
    ''' <summary>
    ''' Failures is a 32-bit Integer, unlike the text-typed counts in this file. It is written only
    ''' when FailuresSpecified is True.
    ''' </summary>
    Private failuresField As Integer
    
    Private failuresFieldSpecified As Boolean
    
    ''' <summary>
    ''' LookupCode is plain text with no uniqueness rule in this class.
    ''' </summary>
    Private lookupCodeField As String
    
    Private modifiedField As Date
    
    Private modifiedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Next is a String, so whatever text arrives is kept without parsing.
    ''' </summary>
    Private nextField As String
    
    Private notesField As String
    
    Private numLeftField As String
    
    Private orderIDField As String
    
    ''' <summary>
    ''' PaymentMethods is Nothing until it is assigned or read from a response that has the element.
    ''' Each entry is a separate PaymentMethod object held by reference.
    ''' </summary>
    Private paymentMethodsField() As PaymentMethod
    
    Private priceTierField As String
    
    Private receiptNoteField As String
    
    ''' <summary>
    ''' Schedule is free text. No format is checked, so any value reaches the service unchanged.
    ''' </summary>
    Private scheduleField As String
    
    ''' <summary>
    ''' SendReceipt has no Specified companion and is always written. Left unset, it is sent as
    ''' False.
    ''' </summary>
    Private sendReceiptField As Boolean
    
    Private sourceField As String
    
    Private taxField As Double
    
    ''' <summary>
    ''' Tax has a flag while Amount does not. A customer with Amount 10.0 and Tax 0.8 sends Tax only
    ''' when TaxSpecified is True, but sends Amount in every case.
    ''' </summary>
    Private taxFieldSpecified As Boolean
    
    Private taxClassField As String
    
    ''' <summary>
    ''' User and URL are plain Strings with no format check. URL is not a Uri object.
    ''' </summary>
    Private userField As String
    
    Private uRLField As String
    
    Public Property Amount() As Double
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = value
        End Set
    End Property
    
    ''' <summary>
    ''' BillingAddress is a reference. Assigning the same Address to two customers shares a single
    ''' instance between them.
    ''' </summary>
    Public Property BillingAddress() As Address
        Get
            Return Me.billingAddressField
        End Get
        Set
            Me.billingAddressField = value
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
    
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property CreatedSpecified() As Boolean
        Get
            Return Me.createdFieldSpecified
        End Get
        Set
            Me.createdFieldSpecified = value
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
    
    Public Property CustNum() As String
        Get
            Return Me.custNumField
        End Get
        Set
            Me.custNumField = value
        End Set
    End Property
    
    Public Property CustomData() As String
        Get
            Return Me.customDataField
        End Get
        Set
            Me.customDataField = value
        End Set
    End Property
    
    Public Property CustomFields() As FieldValue()
        Get
            Return Me.customFieldsField
        End Get
        Set
            Me.customFieldsField = value
        End Set
    End Property
    
    Public Property CustomerID() As String
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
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
    
    Public Property Enabled() As Boolean
        Get
            Return Me.enabledField
        End Get
        Set
            Me.enabledField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Under Option Strict, assigning a Long here requires an explicit conversion. CInt throws
    ''' OverflowException for a value such as 3000000000, which lies outside the Integer range.
    ''' </summary>
    Public Property Failures() As Integer
        Get
            Return Me.failuresField
        End Get
        Set
            Me.failuresField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property FailuresSpecified() As Boolean
        Get
            Return Me.failuresFieldSpecified
        End Get
        Set
            Me.failuresFieldSpecified = value
        End Set
    End Property
    
    Public Property LookupCode() As String
        Get
            Return Me.lookupCodeField
        End Get
        Set
            Me.lookupCodeField = value
        End Set
    End Property
    
    Public Property Modified() As Date
        Get
            Return Me.modifiedField
        End Get
        Set
            Me.modifiedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property ModifiedSpecified() As Boolean
        Get
            Return Me.modifiedFieldSpecified
        End Get
        Set
            Me.modifiedFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The brackets are required because Next is a Visual Basic keyword. The element name is still
    ''' Next.
    ''' </summary>
    Public Property [Next]() As String
        Get
            Return Me.nextField
        End Get
        Set
            Me.nextField = value
        End Set
    End Property
    
    Public Property Notes() As String
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
        End Set
    End Property
    
    ''' <summary>
    ''' NumLeft is an xsd:integer carried as text. It is Nothing when the element was absent, so
    ''' check for that before parsing.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property NumLeft() As String
        Get
            Return Me.numLeftField
        End Get
        Set
            Me.numLeftField = value
        End Set
    End Property
    
    Public Property OrderID() As String
        Get
            Return Me.orderIDField
        End Get
        Set
            Me.orderIDField = value
        End Set
    End Property
    
    Public Property PaymentMethods() As PaymentMethod()
        Get
            Return Me.paymentMethodsField
        End Get
        Set
            Me.paymentMethodsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Inside CustomerObject, this String property has the same name as the PriceTier class, and
    ''' the member takes precedence in name lookup. Code in this class that means the type has to
    ''' qualify it, for example stage.PriceTier.
    ''' </summary>
    Public Property PriceTier() As String
        Get
            Return Me.priceTierField
        End Get
        Set
            Me.priceTierField = value
        End Set
    End Property
    
    Public Property ReceiptNote() As String
        Get
            Return Me.receiptNoteField
        End Get
        Set
            Me.receiptNoteField = value
        End Set
    End Property
    
    Public Property Schedule() As String
        Get
            Return Me.scheduleField
        End Get
        Set
            Me.scheduleField = value
        End Set
    End Property
    
    Public Property SendReceipt() As Boolean
        Get
            Return Me.sendReceiptField
        End Get
        Set
            Me.sendReceiptField = value
        End Set
    End Property
    
    Public Property Source() As String
        Get
            Return Me.sourceField
        End Get
        Set
            Me.sourceField = value
        End Set
    End Property
    
    Public Property Tax() As Double
        Get
            Return Me.taxField
        End Get
        Set
            Me.taxField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property TaxSpecified() As Boolean
        Get
            Return Me.taxFieldSpecified
        End Get
        Set
            Me.taxFieldSpecified = value
        End Set
    End Property
    
    Public Property TaxClass() As String
        Get
            Return Me.taxClassField
        End Get
        Set
            Me.taxClassField = value
        End Set
    End Property
    
    Public Property User() As String
        Get
            Return Me.userField
        End Get
        Set
            Me.userField = value
        End Set
    End Property
    
    Public Property URL() As String
        Get
            Return Me.uRLField
        End Get
        Set
            Me.uRLField = value
        End Set
    End Property
End Class

''' <summary>
''' Address is made up only of String members with no Specified flags. A member left as Nothing is
''' not set to any default.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1009"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
Public Class Address
    Inherits Object
    
    ''' <summary>
    ''' Each Address member is independent text. The class never combines FirstName with LastName,
    ''' or Street with Street2, into a single value.
    ''' </summary>
    Private cityField As String
    
    Private companyField As String
    
    ''' <summary>
    ''' Country and State are free text. Nothing checks them against a code list or against each
    ''' other.
    ''' </summary>
    Private countryField As String
    
    ''' <summary>
    ''' Email is not checked for format. A value without an at sign is stored and sent as given.
    ''' </summary>
    Private emailField As String
    
    Private faxField As String
    
    Private firstNameField As String
    
    Private lastNameField As String
    
    ''' <summary>
    ''' Phone and Fax are Strings, so leading zeros, a leading plus sign and separators such as
    ''' dashes are kept as typed.
    ''' </summary>
    Private phoneField As String
    
    Private stateField As String
    
    Private streetField As String
    
    Private street2Field As String
    
    ''' <summary>
    ''' Zip is text, so a code like 01234 keeps its leading zero, and postal formats that contain
    ''' letters or a hyphen fit as well.
    ''' </summary>
    Private zipField As String
    
    Public Property City() As String
        Get
            Return Me.cityField
        End Get
        Set
            Me.cityField = value
        End Set
    End Property
    
    Public Property Company() As String
        Get
            Return Me.companyField
        End Get
        Set
            Me.companyField = value
        End Set
    End Property
    
    Public Property Country() As String
        Get
            Return Me.countryField
        End Get
        Set
            Me.countryField = value
        End Set
    End Property
    
    Public Property Email() As String
        Get
            Return Me.emailField
        End Get
        Set
            Me.emailField = value
        End Set
    End Property
    
    Public Property Fax() As String
        Get
            Return Me.faxField
        End Get
        Set
            Me.faxField = value
        End Set
    End Property
    
    Public Property FirstName() As String
        Get
            Return Me.firstNameField
        End Get
        Set
            Me.firstNameField = value
        End Set
    End Property
    
    Public Property LastName() As String
        Get
            Return Me.lastNameField
        End Get
        Set
            Me.lastNameField = value
        End Set
    End Property
    
    Public Property Phone() As String
        Get
            Return Me.phoneField
        End Get
        Set
            Me.phoneField = value
        End Set
    End Property
    
    Public Property State() As String
        Get
            Return Me.stateField
        End Get
        Set
            Me.stateField = value
        End Set
    End Property
    
    Public Property Street() As String
        Get
            Return Me.streetField
        End Get
        Set
            Me.streetField = value
        End Set
    End Property
    
    Public Property Street2() As String
        Get
            Return Me.street2Field
        End Get
        Set
            Me.street2Field = value
        End Set
    End Property
    
    Public Property Zip() As String
        Get
            Return Me.zipField
        End Get
        Set
            Me.zipField = value
        End Set
    End Property
End Class
End Namespace
#End Region
