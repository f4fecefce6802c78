' Plain data classes that XmlSerializer maps to and from SOAP-encoded XML types in the namespace
' named on each class, for exchange with a SOAP web service. Each class is only private backing
' fields behind public get/set properties, with no logic, so values pass through unchanged in both
' directions. TransactionObject is the hub: it nests CheckData, CheckTrace, CreditCardData and
' TransactionResponse together with address, detail, line item and field value objects, and
' TransactionSearchResult carries an array of TransactionObject beside its summary totals. A few
' value-type members are paired with a Specified flag that decides whether they are written at
' all.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' Every class here carries the same five attributes. The generated-code marker tags the code as
''' tool output. Serializable lets runtime serializers copy the whole object graph.
''' DebuggerStepThrough makes the debugger step over these trivial accessors. DesignerCategory code
''' makes the IDE open the file as code rather than as a designer. SoapType binds the class to an
''' XML type of the same name in the service namespace, so renaming the class changes the type name
''' the serializer reads and writes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
Public Class Bank

    ''' <summary>
    ''' Both backing fields start as Nothing and stay that way until a setter runs or
    ''' deserialization fills them; the getters hand them back with no trimming or validation.
    ''' </summary>
    Private codeField As String

    Private nameField As String

    ''' <summary>
    ''' No element name override is given, so the serializer uses the property name as the element
    ''' name; renaming Code or Name would stop them matching the Bank type the service expects.
    ''' </summary>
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
Public Class CurrencyObject

    ''' <summary>
    ''' CurrencyObject instances appear as the elements of AccountDetails.SupportedCurrencies; the
    ''' class holds no reference back to the AccountDetails that contains it.
    ''' </summary>
    Private currencyField As String

    Private decimalPlacesField As String

    Private numericCodeField As String

    ''' <summary>
    ''' Rate is a Double with no Specified companion, so it is always written: an instance whose
    ''' Rate was never set is sent as 0 rather than omitted, and a reply that lacks the element also
    ''' leaves it at 0.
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
    ''' The SOAP type is integer but the member is a String, so the digits are kept as text with no
    ''' size limit and nothing here parses or checks them. Callers convert it themselves:
    ''' Integer.Parse on "2" gives 2, while Integer.Parse throws on Nothing or on text that is not
    ''' digits.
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
    ''' NumericCode is also integer-typed text. Leading zeros in a value such as "0042" survive in
    ''' the string, but they are lost once a caller parses it, since Integer.Parse("0042") gives 42.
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

    ''' <summary>
    ''' TextCode has no DataType override, so unlike DecimalPlaces and NumericCode it maps to the
    ''' ordinary string type, and any text is accepted.
    ''' </summary>
    Public Property TextCode() As String
        Get
            Return Me.textCodeField
        End Get
        Set
            Me.textCodeField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
Public Class AccountDetails

    ''' <summary>
    ''' AccountDetails holds six scalar values and one array. The String members carry whatever text
    ''' the service sends; nothing here limits them to a fixed set of values.
    ''' </summary>
    Private cardholderAuthenticationField As String

    Private checkPlatformField As String

    Private creditCardPlatformField As String

    ''' <summary>
    ''' DebitCardSupport has no Specified companion, so a False read from this property cannot be
    ''' told apart from an element the service never sent.
    ''' </summary>
    Private debitCardSupportField As Boolean

    Private directPayPlatformField As String

    Private industryField As String

    ''' <summary>
    ''' The array starts as Nothing, so check it before iterating. An empty array and Nothing are
    ''' different states for the caller even though both mean no currencies.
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

    ''' <summary>
    ''' The getter returns the stored array reference itself, and the setter stores the reference
    ''' without copying. Changing an element through either reference therefore changes what this
    ''' object will later serialize.
    ''' </summary>
    Public Property SupportedCurrencies() As CurrencyObject()
        Get
            Return Me.supportedCurrenciesField
        End Get
        Set
            Me.supportedCurrenciesField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
Public Class CheckData

    ''' <summary>
    ''' Every CheckData member is a String, so values such as Account and Routing keep any leading
    ''' zeros exactly as they were entered.
    ''' </summary>
    Private accountField As String

    Private accountTypeField As String

    Private checkNumberField As String

    Private driversLicenseField As String

    Private driversLicenseStateField As String

    Private recordTypeField As String

    Private routingField As String

    Private mICRField As String

    Private auxOnUSField As String

    Private epcCodeField As String

    ''' <summary>
    ''' FrontImage and BackImage are plain Strings. Whatever content goes in is carried as text, and
    ''' this class does no encoding or decoding of it.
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
    ''' CheckNumber is integer-typed text. A caller that needs the number must parse it and handle
    ''' Nothing, because an unset check number is Nothing, not 0.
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
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
Public Class CheckTrace

    ''' <summary>
    ''' All ten CheckTrace members are Strings, including Effective, Processed, Returned and
    ''' Settled. No date type is applied, so values come back exactly as the service sent them, and
    ''' any parsing is up to the caller.
    ''' </summary>
    Private statusField As String

    ''' <summary>
    ''' Status and StatusCode are stored independently, and so are ReturnCode and Reason. Nothing
    ''' here keeps a text field consistent with its code field.
    ''' </summary>
    Private statusCodeField As String

    Private bankNoteField As String

    Private effectiveField As String

    Private processedField As String

    Private returnedField As String

    Private returnCodeField As String

    Private reasonField As String

    Private settledField As String

    Private trackingNumField As String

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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
Public Class CreditCardData

    ''' <summary>
    ''' Of the nineteen backing fields, two are Booleans sent as values and two are the Specified
    ''' flags that control them. The other fifteen are Strings that stay Nothing until they are set.
    ''' </summary>
    Private avsStreetField As String

    Private avsZipField As String

    Private cardCodeField As String

    Private cardExpirationField As String

    Private cardNumberField As String

    ''' <summary>
    ''' cardPresentField only reaches the wire when cardPresentFieldSpecified is True. Setting
    ''' CardPresent = True on its own leaves the flag False, so the element is omitted and the
    ''' service never sees True. Set both.
    ''' </summary>
    Private cardPresentField As Boolean

    ''' <summary>
    ''' Follows the XmlSerializer Specified naming convention: the flag is matched to CardPresent by
    ''' name, so renaming either property breaks the pairing. On deserialization the serializer sets
    ''' the flag True when the element is present.
    ''' </summary>
    Private cardPresentFieldSpecified As Boolean

    Private cardTypeField As String

    Private cAVVField As String

    Private dUKPTField As String

    Private eCIField As String

    ''' <summary>
    ''' InternalCardAuth works the same way as CardPresent: it is written only while
    ''' InternalCardAuthSpecified is True, and a reply without the element leaves both at False.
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

    ''' <summary>
    ''' CardExpiration is free text. No format is enforced, so "1225" and "12/25" are both passed
    ''' through unchanged, and whichever form the service expects must be produced by the caller.
    ''' </summary>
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
    ''' SoapIgnore keeps the flag itself out of the XML. The serializer still reads it to decide
    ''' whether CardPresent is written, so it is a control switch, not data.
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
    ''' ECI is integer-typed text, like the other DataType integer members. It is Nothing until set
    ''' and is never parsed here.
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
    ''' When an instance is read back from XML, this flag tells whether InternalCardAuth was
    ''' actually present: False with False means the element was absent, while True with False means
    ''' the service sent False.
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
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
Public Class CreditCardToken

    ''' <summary>
    ''' CreditCardToken repeats CardExpiration, CardNumber and CardType from CreditCardData and adds
    ''' CardRef. The two classes share no base type, so moving values between them means copying
    ''' them member by member.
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
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
Public Class SystemInfo

    ''' <summary>
    ''' All four SystemInfo members are Strings, Time included. Nothing is parsed into a date or a
    ''' number, so formats are whatever the service returns.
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
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
Public Class SyncLog

    ''' <summary>
    ''' SyncLog mixes text members with a single Date. Each property maps to its own element, so the
    ''' entries can only be ordered by what the caller does with SyncPosition or ChangeDate.
    ''' </summary>
    Private syncPositionField As String

    Private objectNameField As String

    Private refNumField As String

    ''' <summary>
    ''' ChangeDate is the only Date-typed member in these classes. Unset, it holds Date.MinValue,
    ''' and with no Specified flag it is still written.
    ''' </summary>
    Private changeDateField As Date

    Private actionField As String

    ''' <summary>
    ''' SyncPosition is integer-typed text, so ordering positions needs a numeric parse. As strings,
    ''' "9" sorts after "10" because "9" is greater than "1", but as numbers 9 comes first.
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

    ''' <summary>
    ''' RefNum here is a plain String with no integer DataType, unlike TransactionResponse.RefNum.
    ''' The two members map to different XML types even though they share a name.
    ''' </summary>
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
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
Public Class TransactionProfile

    Private deviceIDField As String

    Private policyField As String

    ''' <summary>
    ''' ProfileData and Scoring are separate FieldValue arrays with no link between them. Each is
    ''' Nothing until assigned, and the getters return the stored reference without copying it.
    ''' </summary>
    Private profileDataField() As FieldValue

    Private riskRatingField As String

    ''' <summary>
    ''' Score and RiskRating are text. A numeric comparison needs a parse first, and Double.Parse
    ''' throws on Nothing, which is what an unset or absent value leaves here.
    ''' </summary>
    Private scoreField As String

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
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
Public Class TransactionResponse

    ''' <summary>
    ''' Of the thirty backing fields, only remainingBalanceField has a Specified flag. That makes it
    ''' the one numeric member whose absence can be told apart from zero.
    ''' </summary>
    Private acsUrlField As String

    ''' <summary>
    ''' AuthAmount, ConversionRate, ConvertedAmount and RemainingBalance are binary Doubles. Most
    ''' decimal fractions are not exact in this type: 0.1 + 0.2 gives 0.30000000000000004, so round
    ''' with Math.Round(x, 2) before comparing or displaying amounts.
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
    ''' ConversionRate and ConvertedAmount have no Specified flags, so each always holds a number. A
    ''' reply that omits them leaves them at 0, which reads the same as a value of 0 that the
    ''' service sent.
    ''' </summary>
    Private conversionRateField As Double

    Private convertedAmountField As Double

    Private convertedAmountCurrencyField As String

    Private custNumField As String

    Private errorField As String

    Private errorCodeField As String

    ''' <summary>
    ''' isDuplicateField defaults to False, and a reply without the element leaves it False.
    ''' </summary>
    Private isDuplicateField As Boolean

    Private payloadField As String

    Private profilerScoreField As String

    Private profilerResponseField As String

    Private profilerReasonField As String

    Private refNumField As String

    Private remainingBalanceField As Double

    Private remainingBalanceFieldSpecified As Boolean

    Private resultField As String

    Private resultCodeField As String

    Private statusField As String

    Private statusCodeField As String

    Private vpasResultCodeField As String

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
    ''' BatchNum and BatchRefNum are integer-typed text. Large values round-trip without overflow
    ''' because nothing converts them to a fixed-size integer, but a caller that does convert them
    ''' can overflow.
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
    ''' CustNum is integer-typed text as well; it is Nothing when the reply did not include it.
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
    ''' Error is a Visual Basic keyword, so the property name is bracketed. The brackets are not
    ''' part of the name, and the element is still written and read as Error.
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
    ''' ErrorCode is integer-typed text, while Error is free text. Check ErrorCode for Nothing
    ''' before parsing it, because a reply without the element leaves it Nothing.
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
    ''' The lower-case first letter carries through to the element name, since no override is given.
    ''' Renaming the property to IsDuplicate would change the XML name and stop it matching.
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
    ''' RefNum is integer-typed text here. It maps to a different XML type from SyncLog.RefNum,
    ''' which is an ordinary string.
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

    ''' <summary>
    ''' RemainingBalance is meaningful only with RemainingBalanceSpecified. When reading, a 0 with
    ''' the flag False means the service sent no balance, and a 0 with the flag True means a balance
    ''' of zero. When writing, set the flag or the value is dropped.
    ''' </summary>
    Public Property RemainingBalance() As Double
        Get
            Return Me.remainingBalanceField
        End Get
        Set
            Me.remainingBalanceField = value
        End Set
    End Property

    ''' <summary>
    ''' SoapIgnore keeps the flag out of the XML. The serializer uses it only to decide whether
    ''' RemainingBalance is written, and it sets the flag when reading the element back.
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

    ''' <summary>
    ''' Result and ResultCode, like Status and StatusCode, are independent Strings. Nothing here
    ''' derives one from the other or checks that they agree.
    ''' </summary>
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
Public Class TransactionSession

    ''' <summary>
    ''' TransactionSession carries two Strings and no other state; any link to
    ''' TransactionProfile.SessionID exists only through the values the caller puts in.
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

    Public Property SessionID() As String
        Get
            Return Me.sessionIDField
        End Get
        Set
            Me.sessionIDField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
Public Class TransactionSearchResult

    ''' <summary>
    ''' The five amount fields are Singles, which keep only about seven significant digits. A total
    ''' of 1234567.89 is stored as 1234567.875, so cent-level detail is lost once amounts reach the
    ''' millions.
    ''' </summary>
    Private authOnlyAmountField As Single

    ''' <summary>
    ''' The matching counts are integer-typed text, unlike the Single amounts, so each count must be
    ''' parsed before it can be added up or compared with an amount.
    ''' </summary>
    Private authOnlyCountField As String

    Private creditsAmountField As Single

    Private creditsCountField As String

    Private declinesAmountField As Single

    Private declinesCountField As String

    Private errorsAmountField As Single

    Private errorsCountField As String

    ''' <summary>
    ''' Limit and StartIndex are integer-typed text carried as given. Nothing here checks them
    ''' against the Transactions array or against each other.
    ''' </summary>
    Private limitField As String

    Private salesAmountField As Single

    Private salesCountField As String

    Private startIndexField As String

    ''' <summary>
    ''' transactionsField is Nothing until set or filled by deserialization. Nothing here ties its
    ''' length to TransactionsReturned, so compare the two yourself rather than assume they match.
    ''' </summary>
    Private transactionsField() As TransactionObject

    ''' <summary>
    ''' TransactionsMatched and TransactionsReturned are separate counts with no relation enforced
    ''' between them, and both may be Nothing when the reply omits them.
    ''' </summary>
    Private transactionsMatchedField As String

    Private transactionsReturnedField As String

    Private voidsAmountField As Single

    Private voidsCountField As String

    Public Property AuthOnlyAmount() As Single
        Get
            Return Me.authOnlyAmountField
        End Get
        Set
            Me.authOnlyAmountField = value
        End Set
    End Property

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
    ''' Returns the stored array itself. Editing an element of the returned array edits the
    ''' TransactionObject held by this result, because TransactionObject is a class.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
Public Class TransactionObject

    ''' <summary>
    ''' TransactionObject gathers one transaction's pieces into a single graph, mostly as nested
    ''' objects. Each nested member starts as Nothing, so callers must check it before reading its
    ''' members.
    ''' </summary>
    Private accountHolderField As String

    Private billingAddressField As Address

    ''' <summary>
    ''' CheckData and CreditCardData are independent members. Nothing in this class stops both from
    ''' being set or requires either one.
    ''' </summary>
    Private checkDataField As CheckData

    Private checkTraceField As CheckTrace

    Private clientIPField As String

    Private creditCardDataField As CreditCardData

    Private customerIDField As String

    Private customFieldsField() As FieldValue

    ''' <summary>
    ''' DateTime is text, not a Date, so it is passed through in whatever format the service uses
    ''' and is never parsed here.
    ''' </summary>
    Private dateTimeField As String

    Private detailsField As TransactionDetail

    ''' <summary>
    ''' LineItems and CustomFields are arrays that are stored and returned by reference without
    ''' copying, and they are Nothing until assigned.
    ''' </summary>
    Private lineItemsField() As LineItem

    ''' <summary>
    ''' Response nests a whole TransactionResponse object. Its Status and StatusCode are separate
    ''' from this object's own Status, and nothing here keeps them in step.
    ''' </summary>
    Private responseField As TransactionResponse

    Private serverIPField As String

    Private shippingAddressField As Address

    Private sourceField As String

    ''' <summary>
    ''' Status is a plain String with no fixed set of values enforced in this class.
    ''' </summary>
    Private statusField As String

    Private transactionTypeField As String

    Private userField As String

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
