' Defines the SOAP-encoded message types that a web-service client exchanges with the payment
' service: recurring-billing schedules, transaction requests with check or card details, card
' tokens, risk profiles, system information, sync log entries and transaction sessions. Every
' property reads or writes a private backing field with no validation, so whatever a caller
' assigns is exactly what XmlSerializer writes into the message. TransactionRequestObject is the
' hub: it holds references to CheckData, CreditCardData, RecurringBilling and other nested
' objects, and serializing it walks those references in turn. Optional Boolean values travel only
' when their paired Specified flag is True, and several String properties are declared to the
' serializer as xsd:integer.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace stage
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.SerializableAttribute()>  _
    Partial Public Class RecurringBilling
        
        ''' <summary>
        ''' Repeating-charge schedule reached through TransactionRequestObject.RecurringBilling.
        ''' Backing fields carry a Field suffix because Visual Basic names are case-insensitive, so
        ''' a field called amount would clash with the property Amount. Serializable lets runtime
        ''' formatters copy an instance, and they copy these private fields directly rather than
        ''' going through the properties.
        ''' </summary>
        Private amountField As Double
        
        ''' <summary>
        ''' Enabled has no Specified companion, so an instance that never sets it still sends an
        ''' explicit False rather than leaving the element out.
        ''' </summary>
        Private enabledField As Boolean
        
        ''' <summary>
        ''' Expire and Next are plain strings, so no date parsing or formatting happens here; the
        ''' text travels in whatever format the caller supplies.
        ''' </summary>
        Private expireField As String
        
        Private nextField As String
        
        ''' <summary>
        ''' Kept as String rather than Integer because NumLeft is declared as xsd:integer, which has
        ''' no fixed size; no Integer overflow can happen on this side.
        ''' </summary>
        Private numLeftField As String
        
        Private scheduleField As String
        
        ''' <summary>
        ''' Amount is a Double with no Specified flag, so it is always serialized; an untouched
        ''' schedule sends 0 instead of omitting the amount.
        ''' </summary>
        Public Property Amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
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
        ''' The brackets escape the Visual Basic keyword Next so it can serve as a property name;
        ''' the serialized element is still named Next.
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
        ''' DataType integer makes the serializer treat this string as xsd:integer, so the text
        ''' assigned must be a whole number such as "12" for the message to match that type.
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
        
        ''' <summary>
        ''' Schedule is free text here; no accepted values are checked in this class.
        ''' </summary>
        Public Property Schedule() As String
            Get
                Return Me.scheduleField
            End Get
            Set
                Me.scheduleField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.SerializableAttribute()>  _
    Partial Public Class TransactionRequestObject
        
        ''' <summary>
        ''' Carries everything one transaction request sends. Nested objects are held by reference,
        ''' not copied: assigning one Address instance to both BillingAddress and ShippingAddress
        ''' shares it, so a later edit through either property shows in both.
        ''' </summary>
        Private accountHolderField As String
        
        Private authCodeField As String
        
        ''' <summary>
        ''' Address, TransactionDetail, FieldValue and LineItem are used only as stored references
        ''' here; their contents are serialized by their own types.
        ''' </summary>
        Private billingAddressField As Address
        
        Private checkDataField As CheckData
        
        Private clientIPField As String
        
        Private commandField As String
        
        Private creditCardDataField As CreditCardData
        
        Private customerIDField As String
        
        ''' <summary>
        ''' Arrays are stored and returned as the same reference, so editing an element of the
        ''' returned CustomFields or LineItems array changes this request directly; Nothing stays
        ''' Nothing and an empty array stays empty.
        ''' </summary>
        Private customFieldsField() As FieldValue
        
        ''' <summary>
        ''' CustReceipt is written only while custReceiptFieldSpecified is True, which lets a
        ''' request tell "not sent" apart from an explicit False. Setting CustReceipt = True alone
        ''' sends nothing; True plus CustReceiptSpecified = True sends True, and False plus the flag
        ''' sends an explicit False.
        ''' </summary>
        Private custReceiptField As Boolean
        
        ''' <summary>
        ''' Defaults to False, so every optional Boolean in this class starts out omitted until the
        ''' caller raises its flag.
        ''' </summary>
        Private custReceiptFieldSpecified As Boolean
        
        Private custReceiptNameField As String
        
        Private detailsField As TransactionDetail
        
        Private ifAuthExpiredField As String
        
        ''' <summary>
        ''' IgnoreDuplicate follows the same pairing: its value reaches the message only when
        ''' ignoreDuplicateFieldSpecified is True.
        ''' </summary>
        Private ignoreDuplicateField As Boolean
        
        Private ignoreDuplicateFieldSpecified As Boolean
        
        Private inventoryLocationField As String
        
        ''' <summary>
        ''' IsRecurring is independent of RecurringBilling; nothing in this class ties the flag to
        ''' whether a schedule object is attached, and each is serialized on its own terms.
        ''' </summary>
        Private isRecurringField As Boolean
        
        Private isRecurringFieldSpecified As Boolean
        
        Private lineItemsField() As LineItem
        
        ''' <summary>
        ''' Held by reference, so a RecurringBilling object shared between two requests carries the
        ''' same Amount and Schedule in both.
        ''' </summary>
        Private recurringBillingField As RecurringBilling
        
        Private refNumField As String
        
        Private shippingAddressField As Address
        
        Private softwareField As String
        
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
        
        ''' <summary>
        ''' Command is an unchecked string; the class enforces no set of allowed values.
        ''' </summary>
        Public Property Command() As String
            Get
                Return Me.commandField
            End Get
            Set
                Me.commandField = value
            End Set
        End Property
        
        ''' <summary>
        ''' CheckData and CreditCardData are separate nested objects, and this class does not stop
        ''' both from being set on one request.
        ''' </summary>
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
        
        Public Property CustReceipt() As Boolean
            Get
                Return Me.custReceiptField
            End Get
            Set
                Me.custReceiptField = value
            End Set
        End Property
        
        ''' <summary>
        ''' SoapIgnore keeps the flag itself out of the message; the serializer reads it only to
        ''' decide whether CustReceipt is emitted.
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
        ''' Same role as CustReceiptSpecified, for IgnoreDuplicate.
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
        ''' Same role as CustReceiptSpecified, for IsRecurring.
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
        
        ''' <summary>
        ''' The property shares its name with the RecurringBilling class; the As clause still
        ''' resolves to the type, and the backing field's distinct name avoids a member clash.
        ''' </summary>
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.SerializableAttribute()>  _
    Partial Public Class CheckData
        
        ''' <summary>
        ''' Bank-check details for TransactionRequestObject.CheckData. Every member is a String, so
        ''' account and routing numbers keep leading zeros: "012345678" stays nine characters
        ''' instead of becoming 12345678.
        ''' </summary>
        Private accountField As String
        
        Private accountTypeField As String
        
        ''' <summary>
        ''' CheckNumber is held as String but declared to the serializer as xsd:integer, so it must
        ''' be a whole number such as "1042".
        ''' </summary>
        Private checkNumberField As String
        
        Private driversLicenseField As String
        
        Private driversLicenseStateField As String
        
        Private recordTypeField As String
        
        Private routingField As String
        
        Private mICRField As String
        
        Private auxOnUSField As String
        
        Private epcCodeField As String
        
        ''' <summary>
        ''' Check images are carried as String, so any image content must already be in text form
        ''' when assigned; nothing here encodes or decodes it.
        ''' </summary>
        Private frontImageField As String
        
        Private backImageField As String
        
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
        ''' Unlike Account and Routing, CheckNumber is typed as integer in the message, so a leading
        ''' zero is not significant there.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.SerializableAttribute()>  _
    Partial Public Class CreditCardData
        
        ''' <summary>
        ''' Card payment details; no masking, trimming or formatting happens in this class, so
        ''' CardNumber and CardCode appear in the serialized message exactly as assigned.
        ''' </summary>
        Private avsStreetField As String
        
        Private avsZipField As String
        
        Private cardCodeField As String
        
        Private cardExpirationField As String
        
        Private cardNumberField As String
        
        ''' <summary>
        ''' CardPresent uses the Specified pairing: the value is written only while
        ''' cardPresentFieldSpecified is True.
        ''' </summary>
        Private cardPresentField As Boolean
        
        Private cardPresentFieldSpecified As Boolean
        
        Private cardTypeField As String
        
        Private cAVVField As String
        
        Private dUKPTField As String
        
        ''' <summary>
        ''' ECI is a String declared as xsd:integer, following the same rule as NumLeft and
        ''' CheckNumber.
        ''' </summary>
        Private eCIField As String
        
        ''' <summary>
        ''' InternalCardAuth is likewise sent only when its Specified flag is True; leaving the flag
        ''' False omits the element even if the value is True.
        ''' </summary>
        Private internalCardAuthField As Boolean
        
        Private internalCardAuthFieldSpecified As Boolean
        
        Private magStripeField As String
        
        Private magSupportField As String
        
        Private paresField As String
        
        Private signatureField As String
        
        Private termTypeField As String
        
        Private xIDField As String
        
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
        ''' SoapIgnore keeps this flag out of the message itself; it only controls whether
        ''' CardPresent is emitted.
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
        ''' The text assigned here must be a whole number, for example "5", to match the xsd:integer
        ''' type.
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
        ''' Controls InternalCardAuth exactly as CardPresentSpecified controls CardPresent.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.SerializableAttribute()>  _
    Partial Public Class CreditCardToken
        
        ''' <summary>
        ''' A smaller card record than CreditCardData: four strings with CardRef next to number,
        ''' expiration and type, and no Specified flags or integer typing.
        ''' </summary>
        Private cardRefField As String
        
        Private cardExpirationField As String
        
        Private cardNumberField As String
        
        Private cardTypeField As String
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.SerializableAttribute()>  _
    Partial Public Class TransactionProfile
        
        ''' <summary>
        ''' Groups device, policy and scoring results. ProfileData and Scoring are separate
        ''' FieldValue arrays, each returned by reference like the arrays on
        ''' TransactionRequestObject.
        ''' </summary>
        Private deviceIDField As String
        
        Private policyField As String
        
        Private profileDataField() As FieldValue
        
        Private riskRatingField As String
        
        ''' <summary>
        ''' Score and RiskRating are Strings, so comparing them numerically needs the caller to
        ''' parse them first.
        ''' </summary>
        Private scoreField As String
        
        ''' <summary>
        ''' This SessionID is separate from TransactionSession.SessionID; nothing here links the
        ''' two.
        ''' </summary>
        Private sessionIDField As String
        
        Private statusField As String
        
        Private scoringField() As FieldValue
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.SerializableAttribute()>  _
    Partial Public Class SystemInfo
        
        ''' <summary>
        ''' All four members are strings, so values such as Time come back as raw text with no date
        ''' conversion.
        ''' </summary>
        Private apiVersionField As String
        
        Private environmentField As String
        
        Private datacenterField As String
        
        Private timeField As String
        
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
        
        ''' <summary>
        ''' Callers that need a Date must parse this text themselves.
        ''' </summary>
        Public Property Time() As String
            Get
                Return Me.timeField
            End Get
            Set
                Me.timeField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.SerializableAttribute()>  _
    Partial Public Class SyncLog
        
        ''' <summary>
        ''' One sync log entry. SyncPosition is a String declared as xsd:integer, so positions
        ''' beyond the Long range still fit.
        ''' </summary>
        Private syncPositionField As String
        
        Private objectNameField As String
        
        Private refNumField As String
        
        ''' <summary>
        ''' ChangeDate is a Date value type with no Specified flag, so it is always serialized, and
        ''' an unset entry carries Date's default value.
        ''' </summary>
        Private changeDateField As Date
        
        Private actionField As String
        
        ''' <summary>
        ''' The text assigned must be a whole number such as "150" to match the declared integer
        ''' type.
        ''' </summary>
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.SerializableAttribute()>  _
    Partial Public Class TransactionSession
        
        ''' <summary>
        ''' Pairs an organization identifier with a session identifier; both are plain strings with
        ''' no format checks.
        ''' </summary>
        Private orgIDField As String
        
        Private sessionIDField As String
        
        Public Property OrgID() As String
            Get
                Return Me.orgIDField
            End Get
            Set
                Me.orgIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored and returned unchanged; no generation or validation of session identifiers
        ''' happens in this class.
        ''' </summary>
        Public Property SessionID() As String
            Get
                Return Me.sessionIDField
            End Get
            Set
                Me.sessionIDField = value
            End Set
        End Property
    End Class
    
End Namespace
