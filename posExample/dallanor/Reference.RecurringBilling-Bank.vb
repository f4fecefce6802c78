' Defines the data classes that carry payment requests, transaction records, search summaries and
' small lookup results to and from a SOAP service. Each class is tagged with SoapType in the same
' urn namespace so the XmlSerializer's SOAP encoding writes and reads them consistently. Each one
' has a parameterless constructor and get/set properties over private fields, with no validation,
' so assigned values are exactly what gets serialized. A request is built by filling a
' TransactionRequestObject and its nested CheckData, CreditCardData and RecurringBilling objects.
' Results arrive as TransactionSearchResult holding TransactionObject entries, which nest
' TransactionResponse and CheckTrace. Optional Boolean or Double members pair with a SoapIgnore'd
' Specified flag that decides whether they are sent.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace dallanor
    
    ''' <summary>
    ''' Serializable allows runtime serialization, and SoapType places the type in the shared urn
    ''' namespace for SOAP-encoded XML. DesignerCategory("code") makes the IDE open the class as
    ''' code rather than in a designer, and DebuggerStepThrough lets the debugger skip its
    ''' accessors. The same attribute set, in varying order, sits on each class below with the same
    ''' effect. Within this code RecurringBilling is referenced only by
    ''' TransactionRequestObject.RecurringBilling, so a schedule travels inside a request.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082")>  _
    Public Class RecurringBilling
        
        ''' <summary>
        ''' Double, so fractional amounts are binary approximations: 0.1 + 0.2 yields
        ''' 0.30000000000000004, and totals should be rounded to the currency's decimals before
        ''' display or comparison. No Specified flag pairs with it, so it is always written, and an
        ''' untouched instance sends 0.
        ''' </summary>
        Private amountField As Double
        
        ''' <summary>
        ''' Also always written, since no flag lets the serializer omit it; a fresh instance sends
        ''' False until the caller assigns True.
        ''' </summary>
        Private enabledField As Boolean
        
        ''' <summary>
        ''' Kept as raw text with no parsing or format check in this class, so whatever the caller
        ''' supplies is what gets sent; Nothing until set.
        ''' </summary>
        Private expireField As String
        
        ''' <summary>
        ''' Same treatment as the expiry text: an unchecked string exposed through the escaped
        ''' [Next] property.
        ''' </summary>
        Private nextField As String
        
        ''' <summary>
        ''' Stored as a String because its property is typed xsd:integer, whose unbounded range has
        ''' no fixed-size .NET counterpart; it should hold integer text such as "12".
        ''' </summary>
        Private numLeftField As String
        
        ''' <summary>
        ''' Free text with no list of allowed values or validation in this class.
        ''' </summary>
        Private scheduleField As String
        
        ''' <summary>
        ''' Only chains to Object's constructor, so each field starts at its type default: Nothing
        ''' for the strings, 0 for Amount and False for Enabled.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property Amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                ' Accepts any Double, including negatives, NaN or infinity; this class applies no
                ' range check before storing it.
                Me.amountField = value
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
        
        Public Property Expire() As String
            Get
                Return Me.expireField
            End Get
            Set
                Me.expireField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Brackets escape the Visual Basic keyword Next so it can serve as a property name. The
        ''' serialized element still takes the bare name Next, so renaming the property would change
        ''' the element the service sees.
        ''' </summary>
        Public Property [Next]() As String
            Get
                Return Me.nextField
            End Get
            Set
                Me.nextField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType "integer" maps the member to xsd:integer, which the serializer models as a
        ''' String. Callers needing arithmetic must parse it: Long.Parse("12") gives 12, while
        ''' Integer.Parse(Nothing) throws ArgumentNullException, so check for Nothing on an unset
        ''' instance first.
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
        
        Public Property Schedule() As String
            Get
                Return Me.scheduleField
            End Get
            Set
                Me.scheduleField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Gathers everything one outgoing transaction carries: payer and command strings, a CheckData
    ''' or CreditCardData payment block, billing and shipping Address objects, line items, custom
    ''' fields, a TransactionDetail and an optional RecurringBilling schedule. Nested objects and
    ''' arrays are stored by plain assignment, not copied. One Address assigned to both
    ''' BillingAddress and ShippingAddress is therefore a single shared instance, and an edit
    ''' through either property shows in both.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
    Public Class TransactionRequestObject
        
        Private accountHolderField As String
        
        Private authCodeField As String
        
        Private billingAddressField As Address
        
        ''' <summary>
        ''' Both payment blocks can be set at once; no code here ties CheckData and CreditCardData
        ''' together or chooses between them.
        ''' </summary>
        Private checkDataField As CheckData
        
        Private clientIPField As String
        
        ''' <summary>
        ''' Plain string with no list of allowed commands in this class; whatever text is assigned
        ''' is sent unchanged.
        ''' </summary>
        Private commandField As String
        
        Private creditCardDataField As CreditCardData
        
        Private customerIDField As String
        
        ''' <summary>
        ''' Array of FieldValue entries, Nothing until assigned. The array object is stored as
        ''' given, so later changes to its elements alter what this request serializes.
        ''' </summary>
        Private customFieldsField() As FieldValue
        
        ''' <summary>
        ''' Holds only the Boolean value; whether it is sent at all is decided by
        ''' custReceiptFieldSpecified.
        ''' </summary>
        Private custReceiptField As Boolean
        
        ''' <summary>
        ''' Backs the companion flag that the XmlSerializer finds by naming convention: CustReceipt
        ''' is written only while this is True. Setting CustReceipt = True alone sends nothing. A
        ''' Boolean cannot be Nothing, so without the flag a default False could not be told apart
        ''' from an unset value.
        ''' </summary>
        Private custReceiptFieldSpecified As Boolean
        
        Private custReceiptNameField As String
        
        Private detailsField As TransactionDetail
        
        Private ifAuthExpiredField As String
        
        ''' <summary>
        ''' Sent only while IgnoreDuplicateSpecified is True, following the same pairing as the
        ''' receipt flag.
        ''' </summary>
        Private ignoreDuplicateField As Boolean
        
        Private ignoreDuplicateFieldSpecified As Boolean
        
        Private inventoryLocationField As String
        
        ''' <summary>
        ''' Third optional Boolean in this class, governed by isRecurringFieldSpecified in the same
        ''' way as the two above.
        ''' </summary>
        Private isRecurringField As Boolean
        
        Private isRecurringFieldSpecified As Boolean
        
        ''' <summary>
        ''' Line item array, held by reference like CustomFields and Nothing until assigned.
        ''' </summary>
        Private lineItemsField() As LineItem
        
        ''' <summary>
        ''' Nothing unless the caller attaches a schedule. The object is stored by reference, so
        ''' edits made to that RecurringBilling instance after assignment still reach this request.
        ''' </summary>
        Private recurringBillingField As RecurringBilling
        
        ''' <summary>
        ''' Plain string here, whereas TransactionResponse.RefNum is marked xsd:integer; text copied
        ''' from a response into this property passes through without conversion.
        ''' </summary>
        Private refNumField As String
        
        Private shippingAddressField As Address
        
        Private softwareField As String
        
        ''' <summary>
        ''' Leaves every reference member Nothing and every Boolean, including the three Specified
        ''' flags, False, so a default request sends none of the optional Booleans.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property AccountHolder() As String
            Get
                Return Me.accountHolderField
            End Get
            Set
                Me.accountHolderField = value
            End Set
        End Property
        
        Public Property AuthCode() As String
            Get
                Return Me.authCodeField
            End Get
            Set
                Me.authCodeField = value
            End Set
        End Property
        
        Public Property BillingAddress() As Address
            Get
                Return Me.billingAddressField
            End Get
            Set
                Me.billingAddressField = value
            End Set
        End Property
        
        Public Property CheckData() As CheckData
            Get
                Return Me.checkDataField
            End Get
            Set
                Me.checkDataField = value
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
        
        Public Property Command() As String
            Get
                Return Me.commandField
            End Get
            Set
                Me.commandField = value
            End Set
        End Property
        
        Public Property CreditCardData() As CreditCardData
            Get
                Return Me.creditCardDataField
            End Get
            Set
                Me.creditCardDataField = value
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
        
        Public Property CustomFields() As FieldValue()
            Get
                ' Returns the stored array itself, not a copy; editing the returned elements
                ' changes this request in place.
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
        ''' SoapIgnore keeps the flag itself out of the XML, while the serializer still reads it to
        ''' decide about CustReceipt. The pairing depends on the exact name CustReceiptSpecified, so
        ''' renaming either property breaks it.
        ''' </summary>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property CustReceiptSpecified() As Boolean
            Get
                Return Me.custReceiptFieldSpecified
            End Get
            Set
                ' On deserialization the serializer sets this True when the element was present,
                ' so reading code can tell a received False from a missing value.
                Me.custReceiptFieldSpecified = value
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
        
        Public Property Details() As TransactionDetail
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
            End Set
        End Property
        
        Public Property IfAuthExpired() As String
            Get
                Return Me.ifAuthExpiredField
            End Get
            Set
                Me.ifAuthExpiredField = value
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
        
        ''' <summary>
        ''' Same ignored companion pattern: IgnoreDuplicate is written only while this returns True.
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
        
        Public Property InventoryLocation() As String
            Get
                Return Me.inventoryLocationField
            End Get
            Set
                Me.inventoryLocationField = value
            End Set
        End Property
        
        Public Property IsRecurring() As Boolean
            Get
                Return Me.isRecurringField
            End Get
            Set
                Me.isRecurringField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Controls IsRecurring the same way, so sending True needs both IsRecurring = True and
        ''' IsRecurringSpecified = True.
        ''' </summary>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property IsRecurringSpecified() As Boolean
            Get
                Return Me.isRecurringFieldSpecified
            End Get
            Set
                Me.isRecurringFieldSpecified = value
            End Set
        End Property
        
        Public Property LineItems() As LineItem()
            Get
                Return Me.lineItemsField
            End Get
            Set
                Me.lineItemsField = value
            End Set
        End Property
        
        Public Property RecurringBilling() As RecurringBilling
            Get
                Return Me.recurringBillingField
            End Get
            Set
                Me.recurringBillingField = value
            End Set
        End Property
        
        Public Property RefNum() As String
            Get
                Return Me.refNumField
            End Get
            Set
                Me.refNumField = value
            End Set
        End Property
        
        Public Property ShippingAddress() As Address
            Get
                Return Me.shippingAddressField
            End Get
            Set
                Me.shippingAddressField = value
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
    ''' Carries the details of a check payment. TransactionRequestObject uses it for outgoing
    ''' requests and TransactionObject uses it for returned records, so changing its members affects
    ''' both directions. All members are Strings; only CheckNumber carries an xsd:integer type on
    ''' the wire.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082")>  _
    Public Class CheckData
        
        ''' <summary>
        ''' Held in memory and serialized exactly as assigned; no masking or trimming happens in
        ''' this class.
        ''' </summary>
        Private accountField As String
        
        Private accountTypeField As String
        
        Private checkNumberField As String
        
        Private driversLicenseField As String
        
        Private driversLicenseStateField As String
        
        Private recordTypeField As String
        
        ''' <summary>
        ''' Kept as text, so leading zeros in the value are preserved exactly as assigned.
        ''' </summary>
        Private routingField As String
        
        Private mICRField As String
        
        Private auxOnUSField As String
        
        Private epcCodeField As String
        
        Private frontImageField As String
        
        Private backImageField As String
        
        ''' <summary>
        ''' Only chains to Object's constructor, so all twelve string fields start as Nothing.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property Account() As String
            Get
                Return Me.accountField
            End Get
            Set
                Me.accountField = value
            End Set
        End Property
        
        Public Property AccountType() As String
            Get
                Return Me.accountTypeField
            End Get
            Set
                Me.accountTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed xsd:integer on the wire but kept as a String. xsd:integer permits leading zeros,
        ''' so "00123" is valid text yet denotes 123 to any consumer reading it as a number; a check
        ''' number that depends on those zeros may not survive such a reading.
        ''' </summary>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property CheckNumber() As String
            Get
                Return Me.checkNumberField
            End Get
            Set
                Me.checkNumberField = value
            End Set
        End Property
        
        Public Property DriversLicense() As String
            Get
                Return Me.driversLicenseField
            End Get
            Set
                Me.driversLicenseField = value
            End Set
        End Property
        
        Public Property DriversLicenseState() As String
            Get
                Return Me.driversLicenseStateField
            End Get
            Set
                Me.driversLicenseStateField = value
            End Set
        End Property
        
        Public Property RecordType() As String
            Get
                Return Me.recordTypeField
            End Get
            Set
                Me.recordTypeField = value
            End Set
        End Property
        
        Public Property Routing() As String
            Get
                Return Me.routingField
            End Get
            Set
                Me.routingField = value
            End Set
        End Property
        
        Public Property MICR() As String
            Get
                Return Me.mICRField
            End Get
            Set
                Me.mICRField = value
            End Set
        End Property
        
        Public Property AuxOnUS() As String
            Get
                Return Me.auxOnUSField
            End Get
            Set
                Me.auxOnUSField = value
            End Set
        End Property
        
        Public Property EpcCode() As String
            Get
                Return Me.epcCodeField
            End Get
            Set
                Me.epcCodeField = value
            End Set
        End Property
        
        Public Property FrontImage() As String
            Get
                Return Me.frontImageField
            End Get
            Set
                Me.frontImageField = value
            End Set
        End Property
        
        Public Property BackImage() As String
            Get
                Return Me.backImageField
            End Get
            Set
                Me.backImageField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds card payment details and is shared, like CheckData, between TransactionRequestObject
    ''' and TransactionObject. Most members are strings passed through unchanged. CardPresent and
    ''' InternalCardAuth are Booleans guarded by Specified flags, and ECI is typed xsd:integer.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
    Public Class CreditCardData
        
        Private avsStreetField As String
        
        Private avsZipField As String
        
        Private cardCodeField As String
        
        ''' <summary>
        ''' Text with no format enforced; the caller decides how the expiry is written.
        ''' </summary>
        Private cardExpirationField As String
        
        Private cardNumberField As String
        
        ''' <summary>
        ''' Written only while cardPresentFieldSpecified is True.
        ''' </summary>
        Private cardPresentField As Boolean
        
        ''' <summary>
        ''' Companion flag for CardPresent; both start False, so a new instance sends no CardPresent
        ''' element.
        ''' </summary>
        Private cardPresentFieldSpecified As Boolean
        
        Private cardTypeField As String
        
        Private cAVVField As String
        
        Private dUKPTField As String
        
        Private eCIField As String
        
        ''' <summary>
        ''' Second optional Boolean of this class, paired with internalCardAuthFieldSpecified.
        ''' </summary>
        Private internalCardAuthField As Boolean
        
        Private internalCardAuthFieldSpecified As Boolean
        
        Private magStripeField As String
        
        Private magSupportField As String
        
        Private paresField As String
        
        Private signatureField As String
        
        Private termTypeField As String
        
        Private xIDField As String
        
        ''' <summary>
        ''' Leaves the nineteen fields at their defaults: the strings Nothing, and both Booleans and
        ''' their flags False.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property AvsStreet() As String
            Get
                Return Me.avsStreetField
            End Get
            Set
                Me.avsStreetField = value
            End Set
        End Property
        
        Public Property AvsZip() As String
            Get
                Return Me.avsZipField
            End Get
            Set
                Me.avsZipField = value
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
        
        Public Property CardExpiration() As String
            Get
                Return Me.cardExpirationField
            End Get
            Set
                Me.cardExpirationField = value
            End Set
        End Property
        
        Public Property CardNumber() As String
            Get
                Return Me.cardNumberField
            End Get
            Set
                Me.cardNumberField = value
            End Set
        End Property
        
        Public Property CardPresent() As Boolean
            Get
                Return Me.cardPresentField
            End Get
            Set
                Me.cardPresentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ignored on the wire; the serializer matches it to CardPresent by name, so it must keep
        ''' the exact Specified suffix.
        ''' </summary>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property CardPresentSpecified() As Boolean
            Get
                Return Me.cardPresentFieldSpecified
            End Get
            Set
                Me.cardPresentFieldSpecified = value
            End Set
        End Property
        
        Public Property CardType() As String
            Get
                Return Me.cardTypeField
            End Get
            Set
                Me.cardTypeField = value
            End Set
        End Property
        
        Public Property CAVV() As String
            Get
                Return Me.cAVVField
            End Get
            Set
                Me.cAVVField = value
            End Set
        End Property
        
        Public Property DUKPT() As String
            Get
                Return Me.dUKPTField
            End Get
            Set
                Me.dUKPTField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Declared xsd:integer but stored as a String; assigning non-integer text produces a value
        ''' that does not fit the declared wire type.
        ''' </summary>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property ECI() As String
            Get
                Return Me.eCIField
            End Get
            Set
                Me.eCIField = value
            End Set
        End Property
        
        Public Property InternalCardAuth() As Boolean
            Get
                Return Me.internalCardAuthField
            End Get
            Set
                Me.internalCardAuthField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Companion for InternalCardAuth, working the same way as CardPresentSpecified.
        ''' </summary>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property InternalCardAuthSpecified() As Boolean
            Get
                Return Me.internalCardAuthFieldSpecified
            End Get
            Set
                Me.internalCardAuthFieldSpecified = value
            End Set
        End Property
        
        Public Property MagStripe() As String
            Get
                Return Me.magStripeField
            End Get
            Set
                Me.magStripeField = value
            End Set
        End Property
        
        Public Property MagSupport() As String
            Get
                Return Me.magSupportField
            End Get
            Set
                Me.magSupportField = value
            End Set
        End Property
        
        Public Property Pares() As String
            Get
                Return Me.paresField
            End Get
            Set
                Me.paresField = value
            End Set
        End Property
        
        Public Property Signature() As String
            Get
                Return Me.signatureField
            End Get
            Set
                Me.signatureField = value
            End Set
        End Property
        
        Public Property TermType() As String
            Get
                Return Me.termTypeField
            End Get
            Set
                Me.termTypeField = value
            End Set
        End Property
        
        Public Property XID() As String
            Get
                Return Me.xIDField
            End Get
            Set
                Me.xIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Groups four card-related strings under CardRef. It reuses the CardExpiration, CardNumber and
    ''' CardType names from CreditCardData but is a separate class, and nothing here copies values
    ''' between the two, so the caller must move the data.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     DebuggerStepThrough()>  _
    Public Class CreditCardToken
        
        Private cardRefField As String
        
        Private cardExpirationField As String
        
        Private cardNumberField As String
        
        Private cardTypeField As String
        
        ''' <summary>
        ''' All four strings start as Nothing.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property CardRef() As String
            Get
                Return Me.cardRefField
            End Get
            Set
                Me.cardRefField = value
            End Set
        End Property
        
        Public Property CardExpiration() As String
            Get
                Return Me.cardExpirationField
            End Get
            Set
                Me.cardExpirationField = value
            End Set
        End Property
        
        Public Property CardNumber() As String
            Get
                Return Me.cardNumberField
            End Get
            Set
                Me.cardNumberField = value
            End Set
        End Property
        
        Public Property CardType() As String
            Get
                Return Me.cardTypeField
            End Get
            Set
                Me.cardTypeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Collects string results plus two FieldValue arrays, ProfileData and Scoring. Score and
    ''' RiskRating are plain strings without the xsd:integer marking used elsewhere, so any text is
    ''' accepted. Numeric comparison needs explicit parsing with an invariant culture, since "42.5"
    ''' reads differently under cultures that use a decimal comma.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TransactionProfile
        
        Private deviceIDField As String
        
        Private policyField As String
        
        ''' <summary>
        ''' Held by reference like the other arrays here; Nothing until assigned or deserialized.
        ''' </summary>
        Private profileDataField() As FieldValue
        
        Private riskRatingField As String
        
        Private scoreField As String
        
        Private sessionIDField As String
        
        Private statusField As String
        
        ''' <summary>
        ''' Second FieldValue array, independent of ProfileData; the two are never merged or
        ''' compared in this class.
        ''' </summary>
        Private scoringField() As FieldValue
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property DeviceID() As String
            Get
                Return Me.deviceIDField
            End Get
            Set
                Me.deviceIDField = value
            End Set
        End Property
        
        Public Property Policy() As String
            Get
                Return Me.policyField
            End Get
            Set
                Me.policyField = value
            End Set
        End Property
        
        Public Property ProfileData() As FieldValue()
            Get
                Return Me.profileDataField
            End Get
            Set
                Me.profileDataField = value
            End Set
        End Property
        
        Public Property RiskRating() As String
            Get
                Return Me.riskRatingField
            End Get
            Set
                Me.riskRatingField = value
            End Set
        End Property
        
        Public Property Score() As String
            Get
                Return Me.scoreField
            End Get
            Set
                Me.scoreField = value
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
        
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property Scoring() As FieldValue()
            Get
                Return Me.scoringField
            End Get
            Set
                Me.scoringField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Four strings describing the remote system. Time is a String, not a Date, so no conversion
    ''' happens during deserialization, and a caller wanting a timestamp must parse the text.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     DebuggerStepThrough()>  _
    Public Class SystemInfo
        
        Private apiVersionField As String
        
        Private environmentField As String
        
        Private datacenterField As String
        
        Private timeField As String
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property ApiVersion() As String
            Get
                Return Me.apiVersionField
            End Get
            Set
                Me.apiVersionField = value
            End Set
        End Property
        
        Public Property Environment() As String
            Get
                Return Me.environmentField
            End Get
            Set
                Me.environmentField = value
            End Set
        End Property
        
        Public Property Datacenter() As String
            Get
                Return Me.datacenterField
            End Get
            Set
                Me.datacenterField = value
            End Set
        End Property
        
        Public Property Time() As String
            Get
                Return Me.timeField
            End Get
            Set
                Me.timeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Describes one change entry: a position, an object name and reference number, a change time
    ''' and an action string. SyncPosition is xsd:integer text, while ChangeDate is the only
    ''' Date-typed member in these classes.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     DebuggerStepThrough()>  _
    Public Class SyncLog
        
        ''' <summary>
        ''' Integer text, so ordering positions as strings goes wrong: "9" sorts after "10". Parse
        ''' before comparing; because xsd:integer is unbounded, BigInteger.Parse is the parse that
        ''' cannot overflow.
        ''' </summary>
        Private syncPositionField As String
        
        Private objectNameField As String
        
        Private refNumField As String
        
        ''' <summary>
        ''' Date is a value type with no Specified flag, so it is always serialized. An unset
        ''' instance carries Date.MinValue, 0001-01-01 00:00:00, rather than an empty value.
        ''' </summary>
        Private changeDateField As Date
        
        Private actionField As String
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property SyncPosition() As String
            Get
                Return Me.syncPositionField
            End Get
            Set
                Me.syncPositionField = value
            End Set
        End Property
        
        Public Property ObjectName() As String
            Get
                Return Me.objectNameField
            End Get
            Set
                Me.objectNameField = value
            End Set
        End Property
        
        Public Property RefNum() As String
            Get
                Return Me.refNumField
            End Get
            Set
                Me.refNumField = value
            End Set
        End Property
        
        Public Property ChangeDate() As Date
            Get
                Return Me.changeDateField
            End Get
            Set
                Me.changeDateField = value
            End Set
        End Property
        
        Public Property Action() As String
            Get
                Return Me.actionField
            End Get
            Set
                Me.actionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs an OrgID string with a SessionID string. Nothing in this class links it to
    ''' TransactionProfile.SessionID, which is a separate member.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     DebuggerStepThrough()>  _
    Public Class TransactionSession
        
        Private orgIDField As String
        
        Private sessionIDField As String
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property OrgID() As String
            Get
                Return Me.orgIDField
            End Get
            Set
                Me.orgIDField = value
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
    End Class
    
    ''' <summary>
    ''' Summarizes a search by pairing a Single amount with an xsd:integer count string for six
    ''' categories: auth-only, credits, declines, errors, sales and voids. It adds Limit,
    ''' StartIndex, TransactionsMatched, TransactionsReturned and the Transactions array. No member
    ''' is computed from another here, so totals and counts are just what was deserialized or
    ''' assigned.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TransactionSearchResult
        
        ''' <summary>
        ''' Single keeps about seven significant digits: 123456.78 is stored as 123456.78125, and
        ''' 12345678.91 becomes 12345679, so large totals lose cents. Widening to Double or Decimal
        ''' afterwards cannot restore the dropped digits.
        ''' </summary>
        Private authOnlyAmountField As Single
        
        ''' <summary>
        ''' Count text paired with the amount above; Nothing until filled.
        ''' </summary>
        Private authOnlyCountField As String
        
        Private creditsAmountField As Single
        
        Private creditsCountField As String
        
        Private declinesAmountField As Single
        
        Private declinesCountField As String
        
        Private errorsAmountField As Single
        
        Private errorsCountField As String
        
        ''' <summary>
        ''' Integer text rather than Integer, so any arithmetic with StartIndex needs parsing first.
        ''' </summary>
        Private limitField As String
        
        Private salesAmountField As Single
        
        Private salesCountField As String
        
        Private startIndexField As String
        
        ''' <summary>
        ''' Array of TransactionObject records that may be Nothing, so check before reading Length;
        ''' it is stored as given, not copied.
        ''' </summary>
        Private transactionsField() As TransactionObject
        
        ''' <summary>
        ''' Integer text; no code here ties it to the length of the Transactions array.
        ''' </summary>
        Private transactionsMatchedField As String
        
        Private transactionsReturnedField As String
        
        Private voidsAmountField As Single
        
        Private voidsCountField As String
        
        ''' <summary>
        ''' Sets nothing: the six amounts start at 0, and every count, index and the array start at
        ''' Nothing.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property AuthOnlyAmount() As Single
            Get
                Return Me.authOnlyAmountField
            End Get
            Set
                Me.authOnlyAmountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because xsd:integer is unbounded, Integer.Parse can fail on large counts: "3000000000"
        ''' exceeds Int32.MaxValue (2147483647) and throws OverflowException, while Long.Parse
        ''' handles it.
        ''' </summary>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property AuthOnlyCount() As String
            Get
                Return Me.authOnlyCountField
            End Get
            Set
                Me.authOnlyCountField = value
            End Set
        End Property
        
        Public Property CreditsAmount() As Single
            Get
                Return Me.creditsAmountField
            End Get
            Set
                Me.creditsAmountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property CreditsCount() As String
            Get
                Return Me.creditsCountField
            End Get
            Set
                Me.creditsCountField = value
            End Set
        End Property
        
        Public Property DeclinesAmount() As Single
            Get
                Return Me.declinesAmountField
            End Get
            Set
                Me.declinesAmountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property DeclinesCount() As String
            Get
                Return Me.declinesCountField
            End Get
            Set
                Me.declinesCountField = value
            End Set
        End Property
        
        Public Property ErrorsAmount() As Single
            Get
                Return Me.errorsAmountField
            End Get
            Set
                Me.errorsAmountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property ErrorsCount() As String
            Get
                Return Me.errorsCountField
            End Get
            Set
                Me.errorsCountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Paging value kept as integer text, like StartIndex below.
        ''' </summary>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property Limit() As String
            Get
                Return Me.limitField
            End Get
            Set
                Me.limitField = value
            End Set
        End Property
        
        Public Property SalesAmount() As Single
            Get
                Return Me.salesAmountField
            End Get
            Set
                Me.salesAmountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property SalesCount() As String
            Get
                Return Me.salesCountField
            End Get
            Set
                Me.salesCountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer text; an offset for the returned page that this class neither checks against
        ''' Limit nor adjusts.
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
        
        ''' <summary>
        ''' Returns the array itself, so editing its elements alters this result object.
        ''' </summary>
        Public Property Transactions() As TransactionObject()
            Get
                Return Me.transactionsField
            End Get
            Set
                Me.transactionsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property TransactionsMatched() As String
            Get
                Return Me.transactionsMatchedField
            End Get
            Set
                Me.transactionsMatchedField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property TransactionsReturned() As String
            Get
                Return Me.transactionsReturnedField
            End Get
            Set
                Me.transactionsReturnedField = value
            End Set
        End Property
        
        Public Property VoidsAmount() As Single
            Get
                Return Me.voidsAmountField
            End Get
            Set
                Me.voidsAmountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property VoidsCount() As String
            Get
                Return Me.voidsCountField
            End Get
            Set
                Me.voidsCountField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Describes a transaction record as returned data. It repeats the request's payer, address,
    ''' payment and line-item members and adds CheckTrace, the TransactionResponse, ServerIP,
    ''' Source, Status, TransactionType, User and a DateTime string. Every member is a reference or
    ''' a string, so an unfilled record holds Nothing throughout.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     DebuggerStepThrough()>  _
    Public Class TransactionObject
        
        Private accountHolderField As String
        
        Private billingAddressField As Address
        
        Private checkDataField As CheckData
        
        ''' <summary>
        ''' Nothing unless a check trace was supplied; guard before reading its members.
        ''' </summary>
        Private checkTraceField As CheckTrace
        
        Private clientIPField As String
        
        Private creditCardDataField As CreditCardData
        
        Private customerIDField As String
        
        Private customFieldsField() As FieldValue
        
        ''' <summary>
        ''' Kept as text with no conversion to Date, so sorting records by this value compares
        ''' strings, not times.
        ''' </summary>
        Private dateTimeField As String
        
        Private detailsField As TransactionDetail
        
        Private lineItemsField() As LineItem
        
        ''' <summary>
        ''' Links the record to its TransactionResponse. It is Nothing until set, so reading
        ''' Response.Result on an empty record throws NullReferenceException.
        ''' </summary>
        Private responseField As TransactionResponse
        
        Private serverIPField As String
        
        Private shippingAddressField As Address
        
        Private sourceField As String
        
        Private statusField As String
        
        Private transactionTypeField As String
        
        Private userField As String
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property AccountHolder() As String
            Get
                Return Me.accountHolderField
            End Get
            Set
                Me.accountHolderField = value
            End Set
        End Property
        
        Public Property BillingAddress() As Address
            Get
                Return Me.billingAddressField
            End Get
            Set
                Me.billingAddressField = value
            End Set
        End Property
        
        Public Property CheckData() As CheckData
            Get
                Return Me.checkDataField
            End Get
            Set
                Me.checkDataField = value
            End Set
        End Property
        
        Public Property CheckTrace() As CheckTrace
            Get
                Return Me.checkTraceField
            End Get
            Set
                Me.checkTraceField = value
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
        
        Public Property CreditCardData() As CreditCardData
            Get
                Return Me.creditCardDataField
            End Get
            Set
                Me.creditCardDataField = value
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
        
        Public Property CustomFields() As FieldValue()
            Get
                Return Me.customFieldsField
            End Get
            Set
                Me.customFieldsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Named DateTime but typed String; reading it yields text, never a Date.
        ''' </summary>
        Public Property DateTime() As String
            Get
                Return Me.dateTimeField
            End Get
            Set
                Me.dateTimeField = value
            End Set
        End Property
        
        Public Property Details() As TransactionDetail
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
            End Set
        End Property
        
        Public Property LineItems() As LineItem()
            Get
                Return Me.lineItemsField
            End Get
            Set
                Me.lineItemsField = value
            End Set
        End Property
        
        Public Property Response() As TransactionResponse
            Get
                Return Me.responseField
            End Get
            Set
                Me.responseField = value
            End Set
        End Property
        
        Public Property ServerIP() As String
            Get
                Return Me.serverIPField
            End Get
            Set
                Me.serverIPField = value
            End Set
        End Property
        
        Public Property ShippingAddress() As Address
            Get
                Return Me.shippingAddressField
            End Get
            Set
                Me.shippingAddressField = value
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
        
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property TransactionType() As String
            Get
                Return Me.transactionTypeField
            End Get
            Set
                Me.transactionTypeField = value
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
    End Class
    
    ''' <summary>
    ''' Ten strings tracking a check after submission. Effective, Processed, Returned and Settled
    ''' are text rather than Date, so no parsing or time-zone handling happens here.
    ''' Status/StatusCode and Returned/ReturnCode/Reason sit side by side as independent strings,
    ''' and nothing in this class keeps them consistent.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     DebuggerStepThrough()>  _
    Public Class CheckTrace
        
        Private statusField As String
        
        Private statusCodeField As String
        
        Private bankNoteField As String
        
        Private effectiveField As String
        
        Private processedField As String
        
        Private returnedField As String
        
        Private returnCodeField As String
        
        Private reasonField As String
        
        Private settledField As String
        
        Private trackingNumField As String
        
        ''' <summary>
        ''' All ten strings start as Nothing.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property StatusCode() As String
            Get
                Return Me.statusCodeField
            End Get
            Set
                Me.statusCodeField = value
            End Set
        End Property
        
        Public Property BankNote() As String
            Get
                Return Me.bankNoteField
            End Get
            Set
                Me.bankNoteField = value
            End Set
        End Property
        
        Public Property Effective() As String
            Get
                Return Me.effectiveField
            End Get
            Set
                Me.effectiveField = value
            End Set
        End Property
        
        Public Property Processed() As String
            Get
                Return Me.processedField
            End Get
            Set
                Me.processedField = value
            End Set
        End Property
        
        Public Property Returned() As String
            Get
                Return Me.returnedField
            End Get
            Set
                Me.returnedField = value
            End Set
        End Property
        
        Public Property ReturnCode() As String
            Get
                Return Me.returnCodeField
            End Get
            Set
                Me.returnCodeField = value
            End Set
        End Property
        
        Public Property Reason() As String
            Get
                Return Me.reasonField
            End Get
            Set
                Me.reasonField = value
            End Set
        End Property
        
        Public Property Settled() As String
            Get
                Return Me.settledField
            End Get
            Set
                Me.settledField = value
            End Set
        End Property
        
        Public Property TrackingNum() As String
            Get
                Return Me.trackingNumField
            End Get
            Set
                Me.trackingNumField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the outcome of one transaction. Several results come as independent text-and-code
    ''' pairs: AvsResult, CardCodeResult, CardLevelResult, Result, Status and Error, each with a
    ''' matching code member. AuthAmount, ConversionRate, ConvertedAmount and isDuplicate are always
    ''' serialized. RemainingBalance alone has a Specified flag, so it is the only numeric member
    ''' whose absence can be told apart from zero.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     DebuggerStepThrough()>  _
    Public Class TransactionResponse
        
        Private acsUrlField As String
        
        ''' <summary>
        ''' Double with no flag, so 0 may mean a zero amount or no amount received; nothing marks it
        ''' as unset.
        ''' </summary>
        Private authAmountField As Double
        
        Private authCodeField As String
        
        Private avsResultField As String
        
        Private avsResultCodeField As String
        
        Private batchNumField As String
        
        Private batchRefNumField As String
        
        Private cardCodeResultField As String
        
        Private cardCodeResultCodeField As String
        
        Private cardLevelResultField As String
        
        Private cardLevelResultCodeField As String
        
        ''' <summary>
        ''' Double rate with no Specified flag, 0 by default; like ConvertedAmount below, an absent
        ''' value reads as 0.
        ''' </summary>
        Private conversionRateField As Double
        
        Private convertedAmountField As Double
        
        ''' <summary>
        ''' Currency text set alongside ConvertedAmount; no code here checks that the two agree.
        ''' </summary>
        Private convertedAmountCurrencyField As String
        
        Private custNumField As String
        
        ''' <summary>
        ''' Text paired with the integer-typed ErrorCode; the two are set independently.
        ''' </summary>
        Private errorField As String
        
        Private errorCodeField As String
        
        ''' <summary>
        ''' Boolean that is always written; a default instance reports False.
        ''' </summary>
        Private isDuplicateField As Boolean
        
        Private payloadField As String
        
        Private profilerScoreField As String
        
        Private profilerResponseField As String
        
        Private profilerReasonField As String
        
        Private refNumField As String
        
        ''' <summary>
        ''' Double that the serializer writes or reads only in step with
        ''' remainingBalanceFieldSpecified.
        ''' </summary>
        Private remainingBalanceField As Double
        
        ''' <summary>
        ''' After deserialization, True means the element was present. While it is False,
        ''' RemainingBalance stays 0 and should be read as absent, not as a zero balance.
        ''' </summary>
        Private remainingBalanceFieldSpecified As Boolean
        
        Private resultField As String
        
        Private resultCodeField As String
        
        Private statusField As String
        
        Private statusCodeField As String
        
        Private vpasResultCodeField As String
        
        ''' <summary>
        ''' Doubles start at 0, isDuplicate and the Specified flag at False, and the strings at
        ''' Nothing.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property AcsUrl() As String
            Get
                Return Me.acsUrlField
            End Get
            Set
                Me.acsUrlField = value
            End Set
        End Property
        
        Public Property AuthAmount() As Double
            Get
                Return Me.authAmountField
            End Get
            Set
                Me.authAmountField = value
            End Set
        End Property
        
        Public Property AuthCode() As String
            Get
                Return Me.authCodeField
            End Get
            Set
                Me.authCodeField = value
            End Set
        End Property
        
        Public Property AvsResult() As String
            Get
                Return Me.avsResultField
            End Get
            Set
                Me.avsResultField = value
            End Set
        End Property
        
        Public Property AvsResultCode() As String
            Get
                Return Me.avsResultCodeField
            End Get
            Set
                Me.avsResultCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' BatchNum and BatchRefNum are both integer text; parse them before any numeric use.
        ''' </summary>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property BatchNum() As String
            Get
                Return Me.batchNumField
            End Get
            Set
                Me.batchNumField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property BatchRefNum() As String
            Get
                Return Me.batchRefNumField
            End Get
            Set
                Me.batchRefNumField = value
            End Set
        End Property
        
        Public Property CardCodeResult() As String
            Get
                Return Me.cardCodeResultField
            End Get
            Set
                Me.cardCodeResultField = value
            End Set
        End Property
        
        Public Property CardCodeResultCode() As String
            Get
                Return Me.cardCodeResultCodeField
            End Get
            Set
                Me.cardCodeResultCodeField = value
            End Set
        End Property
        
        Public Property CardLevelResult() As String
            Get
                Return Me.cardLevelResultField
            End Get
            Set
                Me.cardLevelResultField = value
            End Set
        End Property
        
        Public Property CardLevelResultCode() As String
            Get
                Return Me.cardLevelResultCodeField
            End Get
            Set
                Me.cardLevelResultCodeField = value
            End Set
        End Property
        
        Public Property ConversionRate() As Double
            Get
                Return Me.conversionRateField
            End Get
            Set
                Me.conversionRateField = value
            End Set
        End Property
        
        Public Property ConvertedAmount() As Double
            Get
                Return Me.convertedAmountField
            End Get
            Set
                Me.convertedAmountField = value
            End Set
        End Property
        
        Public Property ConvertedAmountCurrency() As String
            Get
                Return Me.convertedAmountCurrencyField
            End Get
            Set
                Me.convertedAmountCurrencyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer text like the batch numbers; Nothing on a default instance.
        ''' </summary>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property CustNum() As String
            Get
                Return Me.custNumField
            End Get
            Set
                Me.custNumField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Brackets escape the Error keyword; the serialized element is still named Error.
        ''' </summary>
        Public Property [Error]() As String
            Get
                Return Me.errorField
            End Get
            Set
                Me.errorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer-typed code kept as text, so compare after parsing: "07" and "7" are different
        ''' strings but the same integer value.
        ''' </summary>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property ErrorCode() As String
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Starts with a lower-case letter, unlike its neighbours. The element name follows the
        ''' property name, so changing the case would change the name the serializer reads and
        ''' writes.
        ''' </summary>
        Public Property isDuplicate() As Boolean
            Get
                Return Me.isDuplicateField
            End Get
            Set
                Me.isDuplicateField = value
            End Set
        End Property
        
        Public Property Payload() As String
            Get
                Return Me.payloadField
            End Get
            Set
                Me.payloadField = value
            End Set
        End Property
        
        Public Property ProfilerScore() As String
            Get
                Return Me.profilerScoreField
            End Get
            Set
                Me.profilerScoreField = value
            End Set
        End Property
        
        Public Property ProfilerResponse() As String
            Get
                Return Me.profilerResponseField
            End Get
            Set
                Me.profilerResponseField = value
            End Set
        End Property
        
        Public Property ProfilerReason() As String
            Get
                Return Me.profilerReasonField
            End Get
            Set
                Me.profilerReasonField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Marked xsd:integer here but plain String in TransactionRequestObject and SyncLog; the
        ''' text moves between them unchanged.
        ''' </summary>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property RefNum() As String
            Get
                Return Me.refNumField
            End Get
            Set
                Me.refNumField = value
            End Set
        End Property
        
        Public Property RemainingBalance() As Double
            Get
                Return Me.remainingBalanceField
            End Get
            Set
                Me.remainingBalanceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ignored on the wire and matched to RemainingBalance by name, so it must keep the exact
        ''' Specified suffix.
        ''' </summary>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property RemainingBalanceSpecified() As Boolean
            Get
                Return Me.remainingBalanceFieldSpecified
            End Get
            Set
                Me.remainingBalanceFieldSpecified = value
            End Set
        End Property
        
        Public Property Result() As String
            Get
                Return Me.resultField
            End Get
            Set
                Me.resultField = value
            End Set
        End Property
        
        Public Property ResultCode() As String
            Get
                Return Me.resultCodeField
            End Get
            Set
                Me.resultCodeField = value
            End Set
        End Property
        
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property StatusCode() As String
            Get
                Return Me.statusCodeField
            End Get
            Set
                Me.statusCodeField = value
            End Set
        End Property
        
        Public Property VpasResultCode() As String
            Get
                Return Me.vpasResultCodeField
            End Get
            Set
                Me.vpasResultCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Smallest class here: a Code string and a Name string, both Nothing until set, with no lookup
    ''' or validation.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     DebuggerStepThrough(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
    Public Class Bank
        
        Private codeField As String
        
        Private nameField As String
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property Code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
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
    End Class
    
End Namespace
