Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace stage
    
    ''' <summary>
    ''' This class gathers one checkout: the command, receipt options, Details, LineItems and
    ''' CustomFields. Its four Boolean options each need their Specified flag set to be sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
    Public Class CheckOutRequest
        
        ''' <summary>
        ''' XmlSerializer builds the SOAP message from the public read/write properties, not from
        ''' these private fields, so renaming a field leaves the message unchanged.
        ''' SerializableAttribute, however, makes runtime binary serialization record these field
        ''' names, so a field rename does change that form.
        ''' </summary>
        Private commandField As String
        
        ''' <summary>
        ''' CardCode keeps whatever String the caller assigns. Nothing here checks its length or its
        ''' characters, and it stays Nothing until it is set.
        ''' </summary>
        Private cardCodeField As String
        
        ''' <summary>
        ''' ClientIP is plain text with no address parsing, so any string assigned here is stored
        ''' and sent unchanged.
        ''' </summary>
        Private clientIPField As String
        
        ''' <summary>
        ''' The field holds only the array reference passed to the setter. Until then it is Nothing
        ''' rather than an empty array.
        ''' </summary>
        Private customFieldsField() As FieldValue
        
        ''' <summary>
        ''' Like every Boolean field in these classes, this starts False. It has no effect on the
        ''' message unless its partner at custReceiptFieldSpecified is also True.
        ''' </summary>
        Private custReceiptField As Boolean
        
        Private custReceiptFieldSpecified As Boolean
        
        Private custReceiptEmailField As String
        
        Private custReceiptNameField As String
        
        Private merchReceiptField As Boolean
        
        Private merchReceiptFieldSpecified As Boolean
        
        Private merchReceiptEmailField As String
        
        Private merchReceiptNameField As String
        
        Private detailsField As TransactionDetail
        
        Private ignoreDuplicateField As Boolean
        
        Private ignoreDuplicateFieldSpecified As Boolean
        
        Private isRecurringField As Boolean
        
        Private isRecurringFieldSpecified As Boolean
        
        Private lineItemsField() As LineItem
        
        Private softwareField As String
        
        ''' <summary>
        ''' Command, like each String member here, has no Specified partner. A reference type can be
        ''' left Nothing, which is how "not given" is expressed. Boolean and Double members always
        ''' hold a value, so they need a separate flag instead.
        ''' </summary>
        Public Property Command() As String
            Get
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
        
        ''' <summary>
        ''' Pairs are sent in array order. Duplicate Field names are not detected here.
        ''' </summary>
        Public Property CustomFields() As FieldValue()
            Get
                ' The getter returns the stored array itself, not a copy. Writing
                ' CustomFields(0).Value = "x" through it changes this request's data. Any later
                ' change to an array the caller passed to the setter shows up here too.
                Return Me.customFieldsField
            End Get
            Set
                Me.customFieldsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' CustReceipt alone does nothing to the message. While CustReceiptSpecified is False, True
        ''' and False both produce no element. The two assignments may come in either order, because
        ''' nothing is read until serialization.
        ''' </summary>
        Public Property CustReceipt() As Boolean
            Get
                Return Me.custReceiptField
            End Get
            Set
                Me.custReceiptField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This flag decides whether CustReceipt is put into the request at all. It starts False,
        ''' so setting CustReceipt = True without also setting CustReceiptSpecified = True sends no
        ''' receipt option. SoapIgnore keeps the flag itself out of the message.
        ''' </summary>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property CustReceiptSpecified() As Boolean
            Get
                ' When XmlSerializer reads a message into this type, it sets this flag True if the
                ' element was present. Reading code can use it to tell a received False from a
                ' missing value.
                Return Me.custReceiptFieldSpecified
            End Get
            Set
                Me.custReceiptFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' CustReceiptEmail and CustReceiptName go out whenever they are not Nothing. That happens
        ''' even if CustReceiptSpecified stays False, because no code here links the strings to the
        ''' flag.
        ''' </summary>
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
        
        ''' <summary>
        ''' MerchReceipt has its own value, flag and two strings. No member ties the merchant set to
        ''' the customer set, so each must be filled in separately.
        ''' </summary>
        Public Property MerchReceipt() As Boolean
            Get
                Return Me.merchReceiptField
            End Get
            Set
                Me.merchReceiptField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule as CustReceiptSpecified: MerchReceipt is sent only when this is True.
        ''' </summary>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property MerchReceiptSpecified() As Boolean
            Get
                Return Me.merchReceiptFieldSpecified
            End Get
            Set
                Me.merchReceiptFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' As with the customer pair, these strings are sent whenever they are set, whatever
        ''' MerchReceiptSpecified holds.
        ''' </summary>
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
        ''' The getter returns the same TransactionDetail object that was assigned, so
        ''' Details.Amount = 10 edits it in place. If Details was never set it is Nothing, and
        ''' Details.Amount then throws NullReferenceException. Assign New TransactionDetail() before
        ''' touching its members.
        ''' </summary>
        Public Property Details() As TransactionDetail
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IgnoreDuplicate defaults to False. That default is not the value sent; nothing is sent
        ''' for it until its flag is set.
        ''' </summary>
        Public Property IgnoreDuplicate() As Boolean
            Get
                Return Me.ignoreDuplicateField
            End Get
            Set
                Me.ignoreDuplicateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IgnoreDuplicate is sent only when this is True. Leaving it False is not the same as
        ''' sending False.
        ''' </summary>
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
        ''' The element name is taken from the member name, so renaming this property or changing
        ''' its casing changes what is sent.
        ''' </summary>
        Public Property isRecurring() As Boolean
            Get
                Return Me.isRecurringField
            End Get
            Set
                Me.isRecurringField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer finds this flag by name, as the member name followed by Specified. The
        ''' flag must therefore keep exactly the spelling and casing of isRecurring. Renaming one
        ''' without the other breaks the pairing, and the flag is then treated as an ordinary member
        ''' instead.
        ''' </summary>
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
        ''' Nothing ties these lines to Details.Subtotal or Details.Amount. The totals are set on
        ''' their own, and no check is made that they agree.
        ''' </summary>
        Public Property LineItems() As LineItem()
            Get
                ' Like CustomFields, this returns the stored array directly and sends lines in
                ' array order. An array of three LineItem objects yields three entries in that
                ' same order.
                Return Me.lineItemsField
            End Get
            Set
                Me.lineItemsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Software is a plain String with no default filled in, so it stays Nothing unless the
        ''' caller sets it.
        ''' </summary>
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
    ''' A single name and value pair, both sent as plain text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
    Public Class FieldValue
        
        ''' <summary>
        ''' Field and Value are independent Strings with no Specified flags. Either may be Nothing
        ''' without the other, and no check ties a name to its value.
        ''' </summary>
        Private fieldField As String
        
        Private valueField As String
        
        ''' <summary>
        ''' Only the implicit parameterless constructor exists. Each pair is therefore built with
        ''' New FieldValue() and then both properties are assigned.
        ''' </summary>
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
    ''' Money members here are Double, so sums carry binary rounding. For example, 0.1 + 0.2 gives
    ''' 0.30000000000000004, and that value is what gets serialized unless it is rounded first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
    Public Class TransactionDetail
        
        ''' <summary>
        ''' Nine members of this class carry Specified flags: AllowPartialAuth, NonTax and the seven
        ''' Double amounts. All of them start unspecified. Only the eleven String members can be
        ''' sent without touching a flag.
        ''' </summary>
        Private allowPartialAuthField As Boolean
        
        Private allowPartialAuthFieldSpecified As Boolean
        
        ''' <summary>
        ''' XmlSerializer writes Double values with culture-invariant XML formatting. Amount =
        ''' 1234.5 goes out as "1234.5" even under a comma-decimal culture. This differs from
        ''' LineItem, whose number-like members are Strings that the caller formats.
        ''' </summary>
        Private amountField As Double
        
        Private amountFieldSpecified As Boolean
        
        ''' <summary>
        ''' Clerk, Currency, Description and Comments are free text. None is checked against a list
        ''' or a length limit here.
        ''' </summary>
        Private clerkField As String
        
        Private currencyField As String
        
        Private descriptionField As String
        
        Private commentsField As String
        
        ''' <summary>
        ''' Discount is stored exactly as assigned, with no sign check. This class never subtracts
        ''' it from Amount or Subtotal.
        ''' </summary>
        Private discountField As Double
        
        Private discountFieldSpecified As Boolean
        
        Private dutyField As Double
        
        Private dutyFieldSpecified As Boolean
        
        Private invoiceField As String
        
        Private nonTaxField As Boolean
        
        Private nonTaxFieldSpecified As Boolean
        
        Private orderIDField As String
        
        Private pONumField As String
        
        Private sessionIDField As String
        
        Private shipFromZipField As String
        
        Private shippingField As Double
        
        Private shippingFieldSpecified As Boolean
        
        Private subtotalField As Double
        
        Private subtotalFieldSpecified As Boolean
        
        Private tableField As String
        
        Private taxField As Double
        
        Private taxFieldSpecified As Boolean
        
        Private terminalField As String
        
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
        
        ''' <summary>
        ''' AllowPartialAuth is sent only when this is True; a False flag leaves the element out
        ''' entirely.
        ''' </summary>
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
        ''' Amount is never derived. With Subtotal = 20, Tax = 1.6 and Shipping = 5, Amount still
        ''' reads 0 until it is assigned. None of those four values is sent until its own flag is
        ''' True.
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
        ''' Amount defaults to 0 and AmountSpecified starts False, so a detail with Amount = 25.0
        ''' and no AmountSpecified = True goes out with no amount element. The same pairing applies
        ''' to every Double and Boolean member of this class.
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
        
        ''' <summary>
        ''' Setting Discount = 2 and DiscountSpecified = True sends 2. Setting Discount = 2 alone
        ''' sends nothing for this member.
        ''' </summary>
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
        
        ''' <summary>
        ''' Duty follows the same pairing with DutySpecified. A value left at 0 with the flag False
        ''' is omitted, not sent as zero.
        ''' </summary>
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
        
        ''' <summary>
        ''' Nothing in this class links NonTax to Tax. NonTax = True together with Tax = 3.2 sends
        ''' both once both flags are True.
        ''' </summary>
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
        
        ''' <summary>
        ''' OrderID, PONum, SessionID and ShipFromZip are stored and sent as given. Because
        ''' ShipFromZip is a String, leading zeros such as "02110" survive, which a numeric type
        ''' would drop.
        ''' </summary>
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
        
        ''' <summary>
        ''' Shipping is a separate Double with its own flag. It is not added into Amount here.
        ''' </summary>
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
        
        ''' <summary>
        ''' Subtotal, Tax, Shipping, Discount, Duty and Tip are set independently of Amount. This
        ''' class computes none of them from the others.
        ''' </summary>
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
        
        ''' <summary>
        ''' Table and Terminal are free-text Strings with no flags. They go out whenever they are
        ''' not Nothing.
        ''' </summary>
        Public Property Table() As String
            Get
                Return Me.tableField
            End Get
            Set
                Me.tableField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tax here is a Double, while LineItem.TaxAmount is a String. Sending 3.20 on a line and
        ''' 3.2 in Details means formatting one value and assigning the other directly.
        ''' </summary>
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
        
        ''' <summary>
        ''' Tip is never added into Amount. With Amount = 50 and Tip = 5, both Specified, the
        ''' message carries 50 and 5 as two separate values.
        ''' </summary>
        Public Property Tip() As Double
            Get
                Return Me.tipField
            End Get
            Set
                Me.tipField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last of the nine flags. As with the others, the serializer treats it as a
        ''' control flag and never writes it as data.
        ''' </summary>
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
    ''' Money, rate and quantity members are String and are sent as given, with no formatting
    ''' applied. Under a culture with comma decimals, (1.5).ToString() gives "1,5" and that text is
    ''' what goes out. Formatting with CultureInfo.InvariantCulture yields "1.5".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
    Public Class LineItem
        
        ''' <summary>
        ''' LineItem holds twelve String members and one Boolean, Taxable, with its flag. Every
        ''' number on a line is therefore whatever text the caller assigned.
        ''' </summary>
        Private productRefNumField As String
        
        Private sKUField As String
        
        Private commodityCodeField As String
        
        Private productNameField As String
        
        Private descriptionField As String
        
        Private discountAmountField As String
        
        Private discountRateField As String
        
        Private unitOfMeasureField As String
        
        Private unitPriceField As String
        
        Private qtyField As String
        
        Private taxableField As Boolean
        
        Private taxableFieldSpecified As Boolean
        
        Private taxAmountField As String
        
        Private taxRateField As String
        
        ''' <summary>
        ''' ProductRefNum, SKU, CommodityCode and ProductName are independent identifiers. No lookup
        ''' or uniqueness check across lines happens here, so two lines may share a SKU.
        ''' </summary>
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
        
        ''' <summary>
        ''' DiscountAmount and DiscountRate are not checked against each other. Either, both or
        ''' neither may be set, and neither is computed from the other.
        ''' </summary>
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
        
        ''' <summary>
        ''' UnitPrice and Qty are separate Strings, and no product is formed. With "2.50" and "4",
        ''' no "10.00" appears anywhere in this class.
        ''' </summary>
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
        
        ''' <summary>
        ''' With TaxableSpecified False, Taxable is left out whether it holds True or False. Set
        ''' both to send it.
        ''' </summary>
        Public Property Taxable() As Boolean
            Get
                Return Me.taxableField
            End Get
            Set
                Me.taxableField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Taxable is the only value-typed member here, so it is the only one that needs a
        ''' Specified flag. String members can simply be left Nothing.
        ''' </summary>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property TaxableSpecified() As Boolean
            Get
                Return Me.taxableFieldSpecified
            End Get
            Set
                Me.taxableFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' TaxAmount and TaxRate are independent text. A rate of "0.08" and an amount of "1.60" are
        ''' sent as given, with no check that they match UnitPrice or Qty.
        ''' </summary>
        Public Property TaxAmount() As String
            Get
                Return Me.taxAmountField
            End Get
            Set
                Me.taxAmountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' TaxRate is text, so its written form, such as "0.08" or "8", reaches the message exactly
        ''' as assigned. No conversion between the two happens here.
        ''' </summary>
        Public Property TaxRate() As String
            Get
                Return Me.taxRateField
            End Get
            Set
                Me.taxRateField = value
            End Set
        End Property
    End Class
    
End Namespace
