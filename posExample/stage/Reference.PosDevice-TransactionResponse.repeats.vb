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
    Partial Public Class PosDevice
        
        ''' <summary>
        ''' This is a device record. Every member is a String, including Registered and DeviceIP, so
        ''' no format is checked on assignment.
        ''' </summary>
        Private stateField As String
        
        ''' <summary>
        ''' DeviceIP keeps whatever text arrives, such as an IPv6 address, a host name or an empty
        ''' string. When an address object is needed, convert it with System.Net.IPAddress.TryParse
        ''' and handle the False case.
        ''' </summary>
        Private deviceIPField As String
        
        ''' <summary>
        ''' Model and SerialNum pass through unchanged in both directions. Any trimming, case
        ''' folding or padding has to be done by the caller before a value is set or compared.
        ''' </summary>
        Private modelField As String
        
        Private serialNumField As String
        
        ''' <summary>
        ''' Under Option Strict Off, If device.Registered Then converts the text with CBool. "True"
        ''' and "false" convert in any case, "1" becomes True, and text such as "yes" or Nothing
        ''' throws InvalidCastException. Test the text first when the content is uncertain.
        ''' </summary>
        Private registeredField As String
        
        ''' <summary>
        ''' Each accessor in this class only stores or returns its field. A value that is set goes
        ''' out as is when the object is serialized. After deserialization, a property whose element
        ''' was absent reads Nothing, because nothing ever assigns its field.
        ''' </summary>
        Public Property State() As String
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
            End Set
        End Property
        
        Public Property DeviceIP() As String
            Get
                Return Me.deviceIPField
            End Get
            Set
                Me.deviceIPField = value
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
        
        Public Property SerialNum() As String
            Get
                Return Me.serialNumField
            End Get
            Set
                Me.serialNumField = value
            End Set
        End Property
        
        Public Property Registered() As String
            Get
                Return Me.registeredField
            End Get
            Set
                Me.registeredField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.SerializableAttribute()>  _
    Partial Public Class TransactionSearchResult
        
        ''' <summary>
        ''' The totals in this class are Single, which keeps about seven significant digits. A total
        ''' of 123456.78 is held as 123456.78125, and above 16,777,216 odd whole units can no longer
        ''' be represented. Round before display, and don't expect these to match sums of Double
        ''' amounts exactly.
        ''' </summary>
        Private authOnlyAmountField As Single
        
        ''' <summary>
        ''' Every count here is String on the .NET side but xsd:integer on the wire, because
        ''' xsd:integer has no size limit. Convert before comparing or sorting: as text "10" sorts
        ''' before "9".
        ''' </summary>
        Private authOnlyCountField As String
        
        ''' <summary>
        ''' CreditsAmount, DeclinesAmount, ErrorsAmount, SalesAmount and VoidsAmount all share the
        ''' Single precision of AuthOnlyAmount. Adding several of them in Single compounds the
        ''' rounding, so widen each one to Double or Decimal before summing.
        ''' </summary>
        Private creditsAmountField As Single
        
        ''' <summary>
        ''' Integer.Parse(CreditsCount) throws ArgumentNullException when the count is Nothing and
        ''' OverflowException above 2,147,483,647. Long.TryParse, or
        ''' System.Numerics.BigInteger.TryParse, covers larger totals without an exception.
        ''' </summary>
        Private creditsCountField As String
        
        Private declinesAmountField As Single
        
        Private declinesCountField As String
        
        Private errorsAmountField As Single
        
        Private errorsCountField As String
        
        ''' <summary>
        ''' For paging, convert first and then add. With StartIndex "20" and Limit "10", StartIndex
        ''' + Limit gives "2010", while CInt(StartIndex) + CInt(Limit) gives 30.
        ''' </summary>
        Private limitField As String
        
        ''' <summary>
        ''' Option Strict Off lets a Double be assigned to these Single properties with no cast.
        ''' Setting SalesAmount = 0.1 and reading it back into a Double gives 0.100000001490116, not
        ''' 0.1.
        ''' </summary>
        Private salesAmountField As Single
        
        ''' <summary>
        ''' Option Strict Off also lets a number go straight into a count property: SalesCount = 25
        ''' stores the text "25". Converting back with CInt works for numeric text, but text such as
        ''' "n/a" throws InvalidCastException at the point of reading.
        ''' </summary>
        Private salesCountField As String
        
        ''' <summary>
        ''' StartIndex, Limit, TransactionsMatched and TransactionsReturned are integer text as
        ''' well. Parse them before any paging arithmetic; adding them as strings under Option
        ''' Strict Off can concatenate instead of add.
        ''' </summary>
        Private startIndexField As String
        
        ''' <summary>
        ''' Transactions is Nothing when no array came back, so check it before iterating. The
        ''' stored array is returned without copying.
        ''' </summary>
        Private transactionsField() As TransactionObject
        
        ''' <summary>
        ''' TransactionsMatched and TransactionsReturned are separate text values that nothing here
        ''' keeps consistent with each other or with Transactions. Comparing them as strings gives
        ''' "9" &gt; "10" as True, so convert both first.
        ''' </summary>
        Private transactionsMatchedField As String
        
        Private transactionsReturnedField As String
        
        Private voidsAmountField As Single
        
        Private voidsCountField As String
        
        ''' <summary>
        ''' The amount properties have no Specified flag. An amount missing from the response
        ''' therefore reads 0.0, the same as a real zero total.
        ''' </summary>
        Public Property AuthOnlyAmount() As Single
            Get
                Return Me.authOnlyAmountField
            End Get
            Set
                Me.authOnlyAmountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The DataType setting is what declares this String as xsd:integer on the wire. Without it
        ''' the element would be described as xsd:string, so the setting has to match what the
        ''' service expects for each count.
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
        
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property Limit() As String
            Get
                Return Me.limitField
            End Get
            Set
                ' Setting Limit stores the text exactly as given. A value such as "-1" or "" is
                ' not rejected here; only the receiving side can refuse it.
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
        ''' Use Transactions.Length, after the Nothing check, as the loop bound. The serializer does
        ''' not compare the array with any parsed count, so the array is the only reliable record of
        ''' how many items are present.
        ''' </summary>
        Public Property Transactions() As TransactionObject()
            Get
                Return Me.transactionsField
            End Get
            Set
                ' The setter keeps the caller's array reference. Later changes to that array's
                ' elements are seen through this property as well.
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
        
        ''' <summary>
        ''' VoidsAmount, like the other totals, is xsd:float on the wire. Serialization formats it
        ''' with the invariant culture, so a decimal point is written whatever the thread culture
        ''' is.
        ''' </summary>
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.SerializableAttribute()>  _
    Partial Public Class TransactionObject
        
        ''' <summary>
        ''' This is a transaction record returned by searches. It reuses the request-side Address,
        ''' CheckData, CreditCardData and LineItem types and adds a nested TransactionResponse and
        ''' CheckTrace, either of which may be Nothing.
        ''' </summary>
        Private accountHolderField As String
        
        ''' <summary>
        ''' BillingAddress and ShippingAddress are independent references. Assigning the same
        ''' Address object to both makes them share it, so a later change through one shows through
        ''' the other.
        ''' </summary>
        Private billingAddressField As Address
        
        Private checkDataField As CheckData
        
        ''' <summary>
        ''' Reading any member through a Nothing CheckTrace throws NullReferenceException. Test
        ''' CheckTrace IsNot Nothing first.
        ''' </summary>
        Private checkTraceField As CheckTrace
        
        Private clientIPField As String
        
        ''' <summary>
        ''' CreditCardData and CheckData are separate members, so a record can carry either one,
        ''' both or neither. Test each for Nothing instead of inferring which is present from
        ''' TransactionType text.
        ''' </summary>
        Private creditCardDataField As CreditCardData
        
        Private customerIDField As String
        
        ''' <summary>
        ''' CustomFields is Nothing when no array came back. Otherwise its entries keep the order in
        ''' which they were deserialized, so a lookup by name needs a loop over the array.
        ''' </summary>
        Private customFieldsField() As FieldValue
        
        ''' <summary>
        ''' Inside this class and any partial extension of it, the bare name DateTime resolves to
        ''' this String property and not to System.DateTime. Write System.DateTime when the type is
        ''' meant.
        ''' </summary>
        Private dateTimeField As String
        
        ''' <summary>
        ''' Details is a nested object that stays Nothing when its element is absent. Check it
        ''' before reading any of its members.
        ''' </summary>
        Private detailsField As TransactionDetail
        
        ''' <summary>
        ''' LineItems follows the same rules as CustomFields: it is Nothing when absent, and the
        ''' getter hands back the stored array itself, so changes to its elements affect this
        ''' record.
        ''' </summary>
        Private lineItemsField() As LineItem
        
        ''' <summary>
        ''' Response carries the gateway reply for this record. Its RemainingBalanceSpecified flag,
        ''' and the zero-or-False defaults of its value members, apply here just as they do for a
        ''' direct transaction reply.
        ''' </summary>
        Private responseField As TransactionResponse
        
        ''' <summary>
        ''' ServerIP and ClientIP are plain text, like DeviceIP. Nothing checks that they hold an
        ''' address, and either may be Nothing.
        ''' </summary>
        Private serverIPField As String
        
        Private shippingAddressField As Address
        
        Private sourceField As String
        
        ''' <summary>
        ''' Status, Source and TransactionType are stored as received. Compare them with an explicit
        ''' StringComparison so that case and culture do not change the outcome.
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
        
        ''' <summary>
        ''' The setter stores the caller's array as given. Replacing CustomFields swaps the whole
        ''' array; assigning Nothing removes it, so no element is written when the object is
        ''' serialized.
        ''' </summary>
        Public Property CustomFields() As FieldValue()
            Get
                Return Me.customFieldsField
            End Get
            Set
                Me.customFieldsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DateTime is text as received. Parse it with System.DateTime and an explicit format
        ''' rather than relying on the current culture.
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
        
        ''' <summary>
        ''' A missing reply element leaves Response as Nothing. Guard it with IsNot Nothing before
        ''' reading Result, RefNum or any other member through it.
        ''' </summary>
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
        
        ''' <summary>
        ''' User is a plain String member. Nothing links its value to any account object.
        ''' </summary>
        Public Property User() As String
            Get
                Return Me.userField
            End Get
            Set
                Me.userField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.SerializableAttribute()>  _
    Partial Public Class CheckTrace
        
        ''' <summary>
        ''' These are check processing details. Every member is a String, including the date-like
        ''' ones, so convert them before comparing or sorting.
        ''' </summary>
        Private statusField As String
        
        ''' <summary>
        ''' Status and StatusCode are stored separately, and nothing here keeps the two consistent.
        ''' Read whichever one the calling code actually tests against.
        ''' </summary>
        Private statusCodeField As String
        
        Private bankNoteField As String
        
        ''' <summary>
        ''' Effective, Processed, Returned and Settled can each be Nothing when their element is
        ''' absent. Convert them with System.DateTime.TryParseExact so that a missing or malformed
        ''' value yields False instead of an exception.
        ''' </summary>
        Private effectiveField As String
        
        Private processedField As String
        
        Private returnedField As String
        
        ''' <summary>
        ''' ReturnCode is text, so a code with a leading zero keeps it. Converting it to a number
        ''' would lose that zero and change the comparison.
        ''' </summary>
        Private returnCodeField As String
        
        Private reasonField As String
        
        Private settledField As String
        
        ''' <summary>
        ''' TrackingNum stays text, which keeps leading zeros and digit runs longer than a Long can
        ''' hold. Avoid converting it to a number for storage or matching.
        ''' </summary>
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.SerializableAttribute()>  _
    Partial Public Class TransactionResponse
        
        ''' <summary>
        ''' This is the gateway's reply to a transaction. Value-typed members other than
        ''' RemainingBalance have no Specified flag, so a missing element reads as 0 or False and
        ''' cannot be told apart from a real 0 or False.
        ''' </summary>
        Private acsUrlField As String
        
        ''' <summary>
        ''' AuthAmount reads 0 when the response carries no amount.
        ''' </summary>
        Private authAmountField As Double
        
        ''' <summary>
        ''' AuthCode is kept as text and compared character by character. A code such as "012345"
        ''' loses its leading zero if it passes through a numeric type.
        ''' </summary>
        Private authCodeField As String
        
        ''' <summary>
        ''' AvsResult and AvsResultCode are stored separately. Setting one does not change the
        ''' other.
        ''' </summary>
        Private avsResultField As String
        
        Private avsResultCodeField As String
        
        Private batchNumField As String
        
        Private batchRefNumField As String
        
        Private cardCodeResultField As String
        
        Private cardCodeResultCodeField As String
        
        Private cardLevelResultField As String
        
        Private cardLevelResultCodeField As String
        
        ''' <summary>
        ''' ConversionRate is 0 when no rate was returned. Dividing a Double by it gives Infinity or
        ''' NaN rather than throwing, so test for 0 first.
        ''' </summary>
        Private conversionRateField As Double
        
        ''' <summary>
        ''' Double amounts hold binary fractions: 19.99 is stored as 19.989999999999998. Format with
        ''' ToString("F2"), or convert with CDec, before money arithmetic or equality tests.
        ''' </summary>
        Private convertedAmountField As Double
        
        Private convertedAmountCurrencyField As String
        
        Private custNumField As String
        
        ''' <summary>
        ''' Error is text and is Nothing when the reply had no such element. Test it with
        ''' String.IsNullOrEmpty rather than comparing it with "".
        ''' </summary>
        Private errorField As String
        
        Private errorCodeField As String
        
        ''' <summary>
        ''' The lowercase name is deliberate as far as the wire goes. With no ElementName given,
        ''' member names are the element names that are written and matched, so renaming this to
        ''' IsDuplicate stops the value from binding and it stays False.
        ''' </summary>
        Private isDuplicateField As Boolean
        
        ''' <summary>
        ''' Payload is opaque text here. Nothing in this class parses or checks its content.
        ''' </summary>
        Private payloadField As String
        
        ''' <summary>
        ''' ProfilerScore is text, not a number. Convert it with Double.TryParse or Integer.TryParse
        ''' before comparing it with any threshold, otherwise "9" ranks above "10".
        ''' </summary>
        Private profilerScoreField As String
        
        Private profilerResponseField As String
        
        Private profilerReasonField As String
        
        Private refNumField As String
        
        ''' <summary>
        ''' A zero here is ambiguous until RemainingBalanceSpecified is read, because both an absent
        ''' element and a real zero leave the field at 0.
        ''' </summary>
        Private remainingBalanceField As Double
        
        ''' <summary>
        ''' After a response is parsed, this flag is True only if the element was present. Check it
        ''' before using RemainingBalance, because a missing balance and a real balance of 0 both
        ''' read as 0.
        ''' </summary>
        Private remainingBalanceFieldSpecified As Boolean
        
        Private resultField As String
        
        Private resultCodeField As String
        
        Private statusField As String
        
        Private statusCodeField As String
        
        Private vpasResultCodeField As String
        
        ''' <summary>
        ''' AcsUrl is not checked as a URL. Use Uri.TryCreate before following it, and expect
        ''' Nothing when the reply did not include it.
        ''' </summary>
        Public Property AcsUrl() As String
            Get
                Return Me.acsUrlField
            End Get
            Set
                Me.acsUrlField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because AuthAmount is a Double, comparing it with a requested amount using = can fail on
        ''' binary fractions. Compare Math.Round(AuthAmount, 2) with the rounded request instead.
        ''' </summary>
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
        ''' BatchNum, BatchRefNum, CustNum, ErrorCode and RefNum in this class are all declared as
        ''' xsd:integer and held as text. Parse them before any numeric comparison.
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
        
        ''' <summary>
        ''' BatchRefNum keeps any digits that arrive, even beyond the Long range. Only an explicit
        ''' conversion by the caller can fail.
        ''' </summary>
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
        
        ''' <summary>
        ''' ConversionRate is xsd:double, written and read with invariant formatting, so a decimal
        ''' comma never appears on the wire.
        ''' </summary>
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
        ''' CustNum, like RefNum, is integer text. Keep it as a String when passing it back to the
        ''' service so that its digits are not reformatted.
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
        ''' The brackets are there only because Error is a VB keyword; the element name is Error.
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
        ''' Compare ErrorCode numerically. As text, "10" sorts before "9".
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
        ''' The serializer uses this public property name as the element name, not the private field
        ''' name. The field can be renamed freely, but this property must keep its exact spelling
        ''' and case.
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
        ''' This RefNum carries the integer DataType, while the request's RefNum is plain text.
        ''' Copying this value into a request passes it along as the same characters.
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
        ''' When an object is serialized, RemainingBalance is written only if
        ''' RemainingBalanceSpecified is True. Setting a balance without also setting the flag
        ''' leaves the element out.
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
        ''' SoapIgnore keeps the flag itself off the wire. The serializer pairs the flag with
        ''' RemainingBalance through the name pattern member plus Specified, so renaming either
        ''' property breaks that pairing.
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
        ''' Result and ResultCode are stored independently as received. Code that branches on the
        ''' outcome should use one of them consistently and handle Nothing.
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
        
        ''' <summary>
        ''' Status and StatusCode here are separate from the fields of the same names in CheckTrace,
        ''' even though the names match.
        ''' </summary>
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
        
        ''' <summary>
        ''' VpasResultCode is text and may be Nothing. Compare it with an explicit StringComparison
        ''' rather than relying on the culture default.
        ''' </summary>
        Public Property VpasResultCode() As String
            Get
                Return Me.vpasResultCodeField
            End Get
            Set
                Me.vpasResultCodeField = value
            End Set
        End Property
    End Class
    
End Namespace
