' Holds the data classes for a SOAP-encoded web service and the event-argument classes that return
' results from its asynchronous calls. Each data class keeps private fields behind public get/set
' properties that store and return values exactly as given, with no checks. The XmlSerializer
' reads and writes these properties by name, under the namespace set in each class's
' SoapTypeAttribute. Objects nest by reference: a search result holds an array of transaction
' objects, a transaction holds a response, trace, addresses and arrays, and a checkout status
' holds a response. Values typed as xsd:integer travel as strings, and some optional value types
' are paired with a Specified flag that decides whether they are written. Each event-argument
' class keeps the raw results array and lets Result be read only after the base class has
' confirmed that the call neither failed nor was cancelled.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace stage
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class PosDevice
        
        ''' <summary>
        ''' Every PosDevice member is a String, Registered included, so values stay the service's
        ''' text and nothing here parses them. The XML element names come from the public property
        ''' names, but SerializableAttribute makes runtime serialization use these private field
        ''' names, so renaming either side changes a different format.
        ''' </summary>
        Private stateField As String
        
        ''' <summary>
        ''' DeviceIP is free text. Nothing checks that it is a valid address, so a malformed value
        ''' only fails where some other code later parses it.
        ''' </summary>
        Private deviceIPField As String
        
        Private modelField As String
        
        Private serialNumField As String
        
        ''' <summary>
        ''' Registered is a String, not a Boolean, so comparing it to a literal depends on the exact
        ''' spelling that arrives; no conversion happens in this class.
        ''' </summary>
        Private registeredField As String
        
        '''<remarks/>
        Public Property State() As String
            Get
                ' Returns Nothing until State is assigned or filled in by deserialization, because
                ' the field has no initializer.
                Return Me.stateField
            End Get
            Set
                ' Stores any string as given, including an empty string or Nothing, and it is
                ' written back unchanged.
                Me.stateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DeviceIP() As String
            Get
                Return Me.deviceIPField
            End Get
            Set
                ' The setter does no trimming or format check, so leading or trailing spaces in an
                ' address are kept as given.
                Me.deviceIPField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Model() As String
            Get
                Return Me.modelField
            End Get
            Set
                Me.modelField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SerialNum() As String
            Get
                Return Me.serialNumField
            End Get
            Set
                Me.serialNumField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Registered() As String
            Get
                Return Me.registeredField
            End Get
            Set
                Me.registeredField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TransactionSearchResult
        
        ''' <summary>
        ''' The amount totals are Single, which keeps about seven significant digits. For example,
        ''' 123456.78 is held as 123456.78125, so formatting to two decimals shows 123456.78, but an
        ''' equality test against the Double 123456.78 is False.
        ''' </summary>
        Private authOnlyAmountField As Single
        
        ''' <summary>
        ''' The counts are Strings because their properties carry DataType integer, which maps to
        ''' xsd:integer and has no size limit. Callers parse them themselves, and a count that was
        ''' never set reads as Nothing rather than 0.
        ''' </summary>
        Private authOnlyCountField As String
        
        Private creditsAmountField As Single
        
        Private creditsCountField As String
        
        Private declinesAmountField As Single
        
        Private declinesCountField As String
        
        Private errorsAmountField As Single
        
        Private errorsCountField As String
        
        ''' <summary>
        ''' Limit and StartIndex are also xsd:integer text. As strings, "10" sorts before "9" in an
        ''' ordinal comparison, so parse them before doing any range or order logic.
        ''' </summary>
        Private limitField As String
        
        Private salesAmountField As Single
        
        Private salesCountField As String
        
        Private startIndexField As String
        
        ''' <summary>
        ''' Transactions is the only nested member of this class. It is Nothing until assigned, and
        ''' nothing here ties its length to TransactionsReturned or TransactionsMatched, so those
        ''' counts and the array can disagree.
        ''' </summary>
        Private transactionsField() As TransactionObject
        
        ''' <summary>
        ''' TransactionsMatched and TransactionsReturned are separate text values. No code relates
        ''' one to the other.
        ''' </summary>
        Private transactionsMatchedField As String
        
        Private transactionsReturnedField As String
        
        Private voidsAmountField As Single
        
        Private voidsCountField As String
        
        '''<remarks/>
        Public Property AuthOnlyAmount() As Single
            Get
                ' An unset Single reads as 0. With no Specified flag, that 0 is also written on
                ' serialization and cannot be told apart from a real zero total.
                Return Me.authOnlyAmountField
            End Get
            Set
                ' Any Single is accepted, negative values and NaN included. The setter applies no
                ' range rule.
                Me.authOnlyAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property AuthOnlyCount() As String
            Get
                ' Returns the raw xsd:integer text. A value such as "12" must be converted with
                ' Integer.Parse or Long.Parse, and Nothing means the count was never set.
                Return Me.authOnlyCountField
            End Get
            Set
                ' Accepts any text. Nothing here checks that the string is a whole number.
                Me.authOnlyCountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CreditsAmount() As Single
            Get
                ' CreditsAmount follows the same Single rules as AuthOnlyAmount: 0 when unset and
                ' about seven significant digits of precision.
                Return Me.creditsAmountField
            End Get
            Set
                Me.creditsAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property CreditsCount() As String
            Get
                Return Me.creditsCountField
            End Get
            Set
                Me.creditsCountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DeclinesAmount() As Single
            Get
                Return Me.declinesAmountField
            End Get
            Set
                ' Nothing checks DeclinesAmount against DeclinesCount. A nonzero amount with a
                ' count of "0" is stored as given.
                Me.declinesAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property DeclinesCount() As String
            Get
                Return Me.declinesCountField
            End Get
            Set
                Me.declinesCountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ErrorsAmount() As Single
            Get
                Return Me.errorsAmountField
            End Get
            Set
                Me.errorsAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property ErrorsCount() As String
            Get
                ' ErrorsCount is text under the same integer data type as the other counts, so
                ' summing counts across categories needs each one parsed first.
                Return Me.errorsCountField
            End Get
            Set
                Me.errorsCountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property Limit() As String
            Get
                Return Me.limitField
            End Get
            Set
                Me.limitField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SalesAmount() As Single
            Get
                ' SalesAmount is one of the six Single totals in this class. None of them is
                ' derived from the Transactions array, so adding items to that array leaves every
                ' total unchanged.
                Return Me.salesAmountField
            End Get
            Set
                Me.salesAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property SalesCount() As String
            Get
                Return Me.salesCountField
            End Get
            Set
                Me.salesCountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property StartIndex() As String
            Get
                ' StartIndex is returned as text. An empty string or Nothing both fail
                ' Integer.Parse, so callers must handle those cases before converting.
                Return Me.startIndexField
            End Get
            Set
                Me.startIndexField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Transactions() As TransactionObject()
            Get
                ' Returns the stored array itself, not a copy, so changing an element through this
                ' getter changes this result too.
                Return Me.transactionsField
            End Get
            Set
                ' Keeps the caller's array reference. Later edits the caller makes to that same
                ' array are visible through Transactions.
                Me.transactionsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property TransactionsMatched() As String
            Get
                ' TransactionsMatched is xsd:integer text, so a large value such as "3000000000"
                ' fits even though it overflows Integer and needs Long.Parse.
                Return Me.transactionsMatchedField
            End Get
            Set
                Me.transactionsMatchedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property TransactionsReturned() As String
            Get
                Return Me.transactionsReturnedField
            End Get
            Set
                ' Assigning TransactionsReturned does not resize or check Transactions. The two
                ' are kept apart.
                Me.transactionsReturnedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VoidsAmount() As Single
            Get
                Return Me.voidsAmountField
            End Get
            Set
                ' VoidsAmount is stored as Single like the other totals, so values near 16,777,217
                ' or above can no longer hold every whole number exactly.
                Me.voidsAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property VoidsCount() As String
            Get
                ' VoidsCount has the same integer data type as the other counts, so it is written
                ' and read as text, and unset is Nothing.
                Return Me.voidsCountField
            End Get
            Set
                Me.voidsCountField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TransactionObject
        
        ''' <summary>
        ''' TransactionObject mixes plain strings with references to other classes. Each reference
        ''' field is Nothing until assigned, so code reading something like Response.Result must
        ''' test Response first.
        ''' </summary>
        Private accountHolderField As String
        
        ''' <summary>
        ''' BillingAddress and ShippingAddress share the Address type but are separate fields.
        ''' Assigning the same instance to both makes one edit show in both places.
        ''' </summary>
        Private billingAddressField As Address
        
        ''' <summary>
        ''' CheckData and CreditCardData are independent references. Nothing here requires exactly
        ''' one of them to be set, so both or neither may be present.
        ''' </summary>
        Private checkDataField As CheckData
        
        ''' <summary>
        ''' CheckTrace holds a CheckTrace object, defined further down in this document. It stays
        ''' Nothing unless assigned or deserialized.
        ''' </summary>
        Private checkTraceField As CheckTrace
        
        Private clientIPField As String
        
        Private creditCardDataField As CreditCardData
        
        Private customerIDField As String
        
        ''' <summary>
        ''' CustomFields and LineItems are arrays that are Nothing until set. An empty array and
        ''' Nothing are different states for code that loops over them.
        ''' </summary>
        Private customFieldsField() As FieldValue
        
        ''' <summary>
        ''' DateTime is held as a String, not as System.DateTime, so its format is whatever text
        ''' arrives. Inside this class the bare name DateTime refers to this property, so the
        ''' framework type needs its full name here.
        ''' </summary>
        Private dateTimeField As String
        
        ''' <summary>
        ''' Details holds a TransactionDetail reference. It is returned and stored as the same
        ''' object, never copied.
        ''' </summary>
        Private detailsField As TransactionDetail
        
        Private lineItemsField() As LineItem
        
        ''' <summary>
        ''' Response holds the TransactionResponse for this transaction. It is the same class that
        ''' CheckOutStatus.Response uses, so code written for one works on the other.
        ''' </summary>
        Private responseField As TransactionResponse
        
        Private serverIPField As String
        
        Private shippingAddressField As Address
        
        Private sourceField As String
        
        ''' <summary>
        ''' Status, Source, TransactionType and User are free text. No enumeration or check limits
        ''' their values.
        ''' </summary>
        Private statusField As String
        
        Private transactionTypeField As String
        
        Private userField As String
        
        '''<remarks/>
        Public Property AccountHolder() As String
            Get
                Return Me.accountHolderField
            End Get
            Set
                Me.accountHolderField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BillingAddress() As Address
            Get
                ' Returns the stored Address reference, so edits through it change this
                ' transaction's billing address directly.
                Return Me.billingAddressField
            End Get
            Set
                ' Accepts Nothing, which clears the billing address without any error.
                Me.billingAddressField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CheckData() As CheckData
            Get
                ' The property shares its name with its type, CheckData. In the As clause the name
                ' resolves to the type, so the declaration compiles despite the match.
                Return Me.checkDataField
            End Get
            Set
                Me.checkDataField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CheckTrace() As CheckTrace
            Get
                Return Me.checkTraceField
            End Get
            Set
                Me.checkTraceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ClientIP() As String
            Get
                Return Me.clientIPField
            End Get
            Set
                Me.clientIPField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CreditCardData() As CreditCardData
            Get
                ' Returns Nothing when the transaction carries no card data. Callers must check
                ' before reading any member of it.
                Return Me.creditCardDataField
            End Get
            Set
                Me.creditCardDataField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomerID() As String
            Get
                Return Me.customerIDField
            End Get
            Set
                Me.customerIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomFields() As FieldValue()
            Get
                ' Returns the array reference itself. Replacing an element through it changes this
                ' transaction's custom fields.
                Return Me.customFieldsField
            End Get
            Set
                Me.customFieldsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DateTime() As String
            Get
                ' Returns the text exactly as stored, so any parsing into a date value happens in
                ' the calling code.
                Return Me.dateTimeField
            End Get
            Set
                Me.dateTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Details() As TransactionDetail
            Get
                ' Details is returned by reference. A caller that keeps it sees later edits made
                ' through this object.
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LineItems() As LineItem()
            Get
                Return Me.lineItemsField
            End Get
            Set
                ' Stores the caller's LineItem array reference. Nothing checks or counts the
                ' items.
                Me.lineItemsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Response() As TransactionResponse
            Get
                ' Returns Nothing until a response is assigned or deserialized. It is the usual
                ' entry point for reading result codes and amounts.
                Return Me.responseField
            End Get
            Set
                Me.responseField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ServerIP() As String
            Get
                Return Me.serverIPField
            End Get
            Set
                Me.serverIPField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShippingAddress() As Address
            Get
                ' ShippingAddress is independent of BillingAddress unless the same instance was
                ' assigned to both.
                Return Me.shippingAddressField
            End Get
            Set
                Me.shippingAddressField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Source() As String
            Get
                Return Me.sourceField
            End Get
            Set
                Me.sourceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                ' Status accepts any text, including Nothing.
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TransactionType() As String
            Get
                Return Me.transactionTypeField
            End Get
            Set
                Me.transactionTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property User() As String
            Get
                Return Me.userField
            End Get
            Set
                ' User is stored as given. The setter does no lookup or check.
                Me.userField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CheckTrace
        
        ''' <summary>
        ''' All ten CheckTrace members are Strings, Effective, Processed, Returned and Settled
        ''' included, so whatever those carry stays unparsed text.
        ''' </summary>
        Private statusField As String
        
        ''' <summary>
        ''' StatusCode and ReturnCode carry no integer data type, unlike the counts elsewhere.
        ''' Leading zeros or letters in them survive unchanged.
        ''' </summary>
        Private statusCodeField As String
        
        ''' <summary>
        ''' BankNote is free text, stored and returned as given.
        ''' </summary>
        Private bankNoteField As String
        
        Private effectiveField As String
        
        Private processedField As String
        
        Private returnedField As String
        
        Private returnCodeField As String
        
        ''' <summary>
        ''' Reason is kept apart from ReturnCode. Setting one does not fill in or clear the other.
        ''' </summary>
        Private reasonField As String
        
        Private settledField As String
        
        Private trackingNumField As String
        
        '''<remarks/>
        Public Property Status() As String
            Get
                ' Returns Nothing when no status was set or received.
                Return Me.statusField
            End Get
            Set
                ' Status and StatusCode are set independently. Nothing keeps them consistent with
                ' each other.
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property StatusCode() As String
            Get
                Return Me.statusCodeField
            End Get
            Set
                Me.statusCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BankNote() As String
            Get
                Return Me.bankNoteField
            End Get
            Set
                Me.bankNoteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Effective() As String
            Get
                Return Me.effectiveField
            End Get
            Set
                Me.effectiveField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Processed() As String
            Get
                Return Me.processedField
            End Get
            Set
                Me.processedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Returned() As String
            Get
                ' Returned is text, not a Boolean, so testing it means comparing strings or
                ' parsing them first.
                Return Me.returnedField
            End Get
            Set
                Me.returnedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReturnCode() As String
            Get
                Return Me.returnCodeField
            End Get
            Set
                Me.returnCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Reason() As String
            Get
                Return Me.reasonField
            End Get
            Set
                Me.reasonField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Settled() As String
            Get
                Return Me.settledField
            End Get
            Set
                Me.settledField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TrackingNum() As String
            Get
                ' TrackingNum is text with no integer data type, so a value with leading zeros
                ' such as "00123" keeps them.
                Return Me.trackingNumField
            End Get
            Set
                ' Any string is stored, including an empty one.
                Me.trackingNumField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TransactionResponse
        
        ''' <summary>
        ''' AcsUrl is plain text. Nothing checks that it forms a valid URL.
        ''' </summary>
        Private acsUrlField As String
        
        ''' <summary>
        ''' AuthAmount is a Double paired with authAmountFieldSpecified. The serializer writes
        ''' AuthAmount only when AuthAmountSpecified is True, and sets that flag True when the
        ''' element is present while reading.
        ''' </summary>
        Private authAmountField As Double
        
        ''' <summary>
        ''' The pairing works through the property names AuthAmount and AuthAmountSpecified, not
        ''' through this field's name, so renaming the property AuthAmountSpecified would break the
        ''' link.
        ''' </summary>
        Private authAmountFieldSpecified As Boolean
        
        Private authCodeField As String
        
        Private avsResultField As String
        
        ''' <summary>
        ''' AvsResult and AvsResultCode are separate strings, as are the CardCodeResult and
        ''' CardLevelResult pairs. Nothing derives one member of a pair from the other.
        ''' </summary>
        Private avsResultCodeField As String
        
        ''' <summary>
        ''' BatchNum and BatchRefNum are xsd:integer text, like CustNum, ErrorCode and RefNum
        ''' further down.
        ''' </summary>
        Private batchNumField As String
        
        Private batchRefNumField As String
        
        Private cardCodeResultField As String
        
        Private cardCodeResultCodeField As String
        
        Private cardLevelResultField As String
        
        Private cardLevelResultCodeField As String
        
        ''' <summary>
        ''' ConversionRate and ConvertedAmount have no Specified flag. They are always written, as 0
        ''' when never set, and a missing element also reads back as 0.
        ''' </summary>
        Private conversionRateField As Double
        
        Private convertedAmountField As Double
        
        Private convertedAmountCurrencyField As String
        
        Private custNumField As String
        
        Private errorField As String
        
        Private errorCodeField As String
        
        ''' <summary>
        ''' isDuplicate is a Boolean without a Specified flag. It is always serialized and reads
        ''' False when unset or absent.
        ''' </summary>
        Private isDuplicateField As Boolean
        
        Private payloadField As String
        
        Private profilerScoreField As String
        
        Private profilerResponseField As String
        
        Private profilerReasonField As String
        
        Private refNumField As String
        
        ''' <summary>
        ''' RemainingBalance follows the same optional pattern as AuthAmount, using
        ''' remainingBalanceFieldSpecified as its presence flag.
        ''' </summary>
        Private remainingBalanceField As Double
        
        Private remainingBalanceFieldSpecified As Boolean
        
        Private resultField As String
        
        Private resultCodeField As String
        
        Private statusField As String
        
        Private statusCodeField As String
        
        Private vpasResultCodeField As String
        
        '''<remarks/>
        Public Property AcsUrl() As String
            Get
                Return Me.acsUrlField
            End Get
            Set
                Me.acsUrlField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AuthAmount() As Double
            Get
                ' Reading AuthAmount does not consult the flag. When AuthAmountSpecified is False
                ' the value is 0 or whatever was last assigned, so check the flag to tell a real
                ' amount from an absent one.
                Return Me.authAmountField
            End Get
            Set
                ' Setting AuthAmount alone does not get it serialized. For example, AuthAmount =
                ' 10.5 with AuthAmountSpecified still False sends no AuthAmount element at all.
                Me.authAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property AuthAmountSpecified() As Boolean
            Get
                ' SoapIgnore keeps this flag itself off the wire. Its only job is to steer whether
                ' AuthAmount is written and to report whether it was read.
                Return Me.authAmountFieldSpecified
            End Get
            Set
                ' Setting the flag to True with AuthAmount never assigned sends an amount of 0.
                Me.authAmountFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AuthCode() As String
            Get
                Return Me.authCodeField
            End Get
            Set
                Me.authCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AvsResult() As String
            Get
                Return Me.avsResultField
            End Get
            Set
                Me.avsResultField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AvsResultCode() As String
            Get
                Return Me.avsResultCodeField
            End Get
            Set
                Me.avsResultCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property BatchNum() As String
            Get
                ' Returns the batch number as text. Nothing means it was not set or not received.
                Return Me.batchNumField
            End Get
            Set
                Me.batchNumField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property BatchRefNum() As String
            Get
                ' BatchRefNum has the same xsd:integer data type, so parsing large values may need
                ' Long rather than Integer.
                Return Me.batchRefNumField
            End Get
            Set
                Me.batchRefNumField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CardCodeResult() As String
            Get
                Return Me.cardCodeResultField
            End Get
            Set
                Me.cardCodeResultField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CardCodeResultCode() As String
            Get
                Return Me.cardCodeResultCodeField
            End Get
            Set
                Me.cardCodeResultCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CardLevelResult() As String
            Get
                Return Me.cardLevelResultField
            End Get
            Set
                Me.cardLevelResultField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CardLevelResultCode() As String
            Get
                Return Me.cardLevelResultCodeField
            End Get
            Set
                Me.cardLevelResultCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ConversionRate() As Double
            Get
                ' Returns 0 when unset. Because there is no Specified flag, that 0 cannot be told
                ' apart from a rate actually sent as 0.
                Return Me.conversionRateField
            End Get
            Set
                Me.conversionRateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ConvertedAmount() As Double
            Get
                ' ConvertedAmount is stored independently. Nothing here multiplies AuthAmount by
                ' ConversionRate to produce it.
                Return Me.convertedAmountField
            End Get
            Set
                Me.convertedAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ConvertedAmountCurrency() As String
            Get
                ' ConvertedAmountCurrency is free text, kept separate from the amount it labels.
                Return Me.convertedAmountCurrencyField
            End Get
            Set
                Me.convertedAmountCurrencyField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property CustNum() As String
            Get
                ' CustNum is xsd:integer text and is returned as given.
                Return Me.custNumField
            End Get
            Set
                Me.custNumField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [Error]() As String
            Get
                ' Error is a Visual Basic keyword, so the name is bracketed. The brackets are not
                ' part of the name, and the element is still called Error.
                Return Me.errorField
            End Get
            Set
                Me.errorField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property ErrorCode() As String
            Get
                ' ErrorCode is typed as xsd:integer, while Error is free text. The pair is stored
                ' independently.
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property isDuplicate() As Boolean
            Get
                ' The property name starts in lower case, and the serializer uses the member name
                ' as the element name, so renaming it IsDuplicate would change which element it
                ' reads and writes.
                Return Me.isDuplicateField
            End Get
            Set
                ' Assigning False still writes the element, since there is no presence flag for
                ' this member.
                Me.isDuplicateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Payload() As String
            Get
                ' Payload is an opaque string here. Nothing parses or checks it.
                Return Me.payloadField
            End Get
            Set
                Me.payloadField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProfilerScore() As String
            Get
                ' ProfilerScore, ProfilerResponse and ProfilerReason are independent text members.
                ' The score is not numeric here.
                Return Me.profilerScoreField
            End Get
            Set
                Me.profilerScoreField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProfilerResponse() As String
            Get
                Return Me.profilerResponseField
            End Get
            Set
                Me.profilerResponseField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProfilerReason() As String
            Get
                Return Me.profilerReasonField
            End Get
            Set
                Me.profilerReasonField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property RefNum() As String
            Get
                ' RefNum is xsd:integer text, so it can hold values beyond Long as long as they
                ' are digits, but parsing such values needs a larger numeric type.
                Return Me.refNumField
            End Get
            Set
                Me.refNumField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RemainingBalance() As Double
            Get
                ' Like AuthAmount, this getter ignores RemainingBalanceSpecified and returns 0
                ' when no balance was set.
                Return Me.remainingBalanceField
            End Get
            Set
                ' RemainingBalanceSpecified must also be True for this value to be sent.
                Me.remainingBalanceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property RemainingBalanceSpecified() As Boolean
            Get
                ' SoapIgnore keeps this flag off the wire. The serializer only uses it to decide
                ' on RemainingBalance.
                Return Me.remainingBalanceFieldSpecified
            End Get
            Set
                ' Clearing the flag drops RemainingBalance from the output but leaves the stored
                ' Double untouched.
                Me.remainingBalanceFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Result() As String
            Get
                ' Result and ResultCode are separate strings. Either can be set without the other.
                Return Me.resultField
            End Get
            Set
                Me.resultField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ResultCode() As String
            Get
                Return Me.resultCodeField
            End Get
            Set
                Me.resultCodeField = value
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
        Public Property StatusCode() As String
            Get
                ' StatusCode is plain text with no integer data type, so it is kept exactly as
                ' received.
                Return Me.statusCodeField
            End Get
            Set
                Me.statusCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VpasResultCode() As String
            Get
                ' VpasResultCode is free text, returned as stored.
                Return Me.vpasResultCodeField
            End Get
            Set
                Me.vpasResultCodeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CheckOutStatus
        
        ''' <summary>
        ''' CheckOutStatus pairs three strings with a TransactionResponse. Status, Detail and
        ''' Started can all be set while Response is still Nothing.
        ''' </summary>
        Private statusField As String
        
        Private detailField As String
        
        Private startedField As String
        
        ''' <summary>
        ''' Response is a reference to a full TransactionResponse, so its AuthAmountSpecified and
        ''' RemainingBalanceSpecified rules apply here too.
        ''' </summary>
        Private responseField As TransactionResponse
        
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
        Public Property Detail() As String
            Get
                Return Me.detailField
            End Get
            Set
                Me.detailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Started() As String
            Get
                ' Started is a String, not a Date, so any time it carries is unparsed text.
                Return Me.startedField
            End Get
            Set
                Me.startedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Response() As TransactionResponse
            Get
                ' Returns Nothing until a response is attached. Callers must check before reading
                ' any member of it.
                Return Me.responseField
            End Get
            Set
                Me.responseField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Bank
        
        ''' <summary>
        ''' Code and Name are both free text. Code has no integer data type, so leading zeros in it
        ''' are kept.
        ''' </summary>
        Private codeField As String
        
        Private nameField As String
        
        '''<remarks/>
        Public Property Code() As String
            Get
                ' Returns the code as stored, or Nothing if it was never set.
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                ' Name accepts any string, including an empty one.
                Me.nameField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CurrencyObject
        
        ''' <summary>
        ''' Currency, TextCode and NumericCode are separate members. Setting one does not look up or
        ''' fill in the others.
        ''' </summary>
        Private currencyField As String
        
        ''' <summary>
        ''' DecimalPlaces is xsd:integer text. A value of "2" must be converted to the Integer 2
        ''' before it can serve as a digit count.
        ''' </summary>
        Private decimalPlacesField As String
        
        Private numericCodeField As String
        
        ''' <summary>
        ''' Rate is a Double without a Specified flag. An unset rate reads and serializes as 0.
        ''' </summary>
        Private rateField As Double
        
        Private textCodeField As String
        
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
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property DecimalPlaces() As String
            Get
                ' Returns the raw text. Nothing means no decimal count was given.
                Return Me.decimalPlacesField
            End Get
            Set
                Me.decimalPlacesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property NumericCode() As String
            Get
                ' NumericCode is xsd:integer text, so a code with leading zeros such as "036" may
                ' not keep them after an integer round trip through the service.
                Return Me.numericCodeField
            End Get
            Set
                Me.numericCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Rate() As Double
            Get
                ' Returns the stored rate with Double precision. It is not tied to any amount in
                ' this class.
                Return Me.rateField
            End Get
            Set
                Me.rateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TextCode() As String
            Get
                Return Me.textCodeField
            End Get
            Set
                Me.textCodeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class AccountDetails
        
        ''' <summary>
        ''' Most AccountDetails members are free text. DebitCardSupport is a Boolean and
        ''' SupportedCurrencies is an array.
        ''' </summary>
        Private cardholderAuthenticationField As String
        
        Private checkPlatformField As String
        
        Private creditCardPlatformField As String
        
        ''' <summary>
        ''' DebitCardSupport has no Specified flag, so it is always sent and reads False when unset
        ''' or absent.
        ''' </summary>
        Private debitCardSupportField As Boolean
        
        Private directPayPlatformField As String
        
        Private industryField As String
        
        ''' <summary>
        ''' SupportedCurrencies is Nothing until assigned. An empty array and Nothing are distinct
        ''' states for code that loops over it.
        ''' </summary>
        Private supportedCurrenciesField() As CurrencyObject
        
        '''<remarks/>
        Public Property CardholderAuthentication() As String
            Get
                Return Me.cardholderAuthenticationField
            End Get
            Set
                Me.cardholderAuthenticationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CheckPlatform() As String
            Get
                Return Me.checkPlatformField
            End Get
            Set
                Me.checkPlatformField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CreditCardPlatform() As String
            Get
                Return Me.creditCardPlatformField
            End Get
            Set
                Me.creditCardPlatformField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DebitCardSupport() As Boolean
            Get
                ' Returns False both when support is reported as False and when nothing was
                ' received.
                Return Me.debitCardSupportField
            End Get
            Set
                Me.debitCardSupportField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DirectPayPlatform() As String
            Get
                Return Me.directPayPlatformField
            End Get
            Set
                Me.directPayPlatformField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Industry() As String
            Get
                Return Me.industryField
            End Get
            Set
                Me.industryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SupportedCurrencies() As CurrencyObject()
            Get
                ' Returns the array itself, so edits to its CurrencyObject elements change this
                ' object.
                Return Me.supportedCurrenciesField
            End Get
            Set
                ' Stores the caller's array reference without copying or checking its elements.
                Me.supportedCurrenciesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class BatchUploadStatus
        
        ''' <summary>
        ''' The BatchUploadStatus counts and UploadRefNum are xsd:integer text. Nothing here checks
        ''' that Approved, Declined and Errors add up to Transactions.
        ''' </summary>
        Private approvedField As String
        
        ''' <summary>
        ''' UploadRefNum is stored as text so that large reference numbers are not limited by a
        ''' fixed-size integer.
        ''' </summary>
        Private uploadRefNumField As String
        
        Private declinedField As String
        
        Private errorsField As String
        
        ''' <summary>
        ''' Finished and Started carry no data type, so they are plain unparsed text.
        ''' </summary>
        Private finishedField As String
        
        Private remainingField As String
        
        Private startedField As String
        
        Private statusField As String
        
        ''' <summary>
        ''' Unlike TransactionSearchResult.Transactions, which is an array, Transactions here is a
        ''' single count held as xsd:integer text.
        ''' </summary>
        Private transactionsField As String
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property Approved() As String
            Get
                ' Returns Nothing when no approved count was set or received.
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
                ' Remaining is not computed from the other counts. It holds whatever text was
                ' assigned or received.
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
                ' Parse this count before comparing it with the others. As text, "10" sorts before
                ' "9".
                Return Me.transactionsField
            End Get
            Set
                Me.transactionsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CurrencyConversion
        
        ''' <summary>
        ''' Amount, FromAmount and Rate are Doubles without Specified flags, so all three are always
        ''' written and default to 0. Nothing here derives one from the others: FromAmount 100 with
        ''' Rate 0.9 leaves Amount at 0 until it is set.
        ''' </summary>
        Private amountField As Double
        
        ''' <summary>
        ''' Currency and FromCurrency are free text. Neither is checked against the other or against
        ''' any currency list.
        ''' </summary>
        Private currencyField As String
        
        Private fromAmountField As Double
        
        Private fromCurrencyField As String
        
        Private rateField As Double
        
        '''<remarks/>
        Public Property Amount() As Double
            Get
                ' Returns the stored Amount, which is 0 if it was never set.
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
                ' FromAmount is stored independently of Amount and Rate.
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
                ' Returns the stored rate. It is not recalculated from Amount and FromAmount.
                Return Me.rateField
            End Get
            Set
                ' Any Double is accepted, including 0 and negative values.
                Me.rateField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Receipt
        
        ''' <summary>
        ''' ReceiptRefNum is xsd:integer text. The other Receipt members are free strings.
        ''' </summary>
        Private receiptRefNumField As String
        
        Private nameField As String
        
        Private subjectField As String
        
        ''' <summary>
        ''' FromEmail is stored unchecked. Nothing here confirms it is a well-formed address.
        ''' </summary>
        Private fromEmailField As String
        
        Private targetField As String
        
        ''' <summary>
        ''' ContentType is text, stored independently of which template members are filled in.
        ''' </summary>
        Private contentTypeField As String
        
        ''' <summary>
        ''' TemplateHTML and TemplateText are kept apart. Setting one never generates or clears the
        ''' other.
        ''' </summary>
        Private templateHTMLField As String
        
        Private templateTextField As String
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property ReceiptRefNum() As String
            Get
                ' Returns the reference number as text, or Nothing if it was not set.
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
                ' Returns FromEmail exactly as stored, with no trimming.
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
                ' Returns the full HTML template text. This class does no encoding or checking of
                ' it.
                Return Me.templateHTMLField
            End Get
            Set
                Me.templateHTMLField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TemplateText() As String
            Get
                ' Returns the plain-text template, which is independent of TemplateHTML.
                Return Me.templateTextField
            End Get
            Set
                Me.templateTextField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ProductInventoryLocation
        
        ''' <summary>
        ''' All three ProductInventoryLocation members are plain strings. InventoryLocation carries
        ''' no integer data type, unlike the reference numbers in other classes.
        ''' </summary>
        Private inventoryLocationField As String
        
        Private locationNameField As String
        
        Private descriptionField As String
        
        '''<remarks/>
        Public Property InventoryLocation() As String
            Get
                ' Returns Nothing when no location was set or received.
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
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ProductCategory
        
        ''' <summary>
        ''' ProductCategoryRefNum is plain text here, not xsd:integer, so it is sent exactly as
        ''' stored.
        ''' </summary>
        Private productCategoryRefNumField As String
        
        Private nameField As String
        
        ''' <summary>
        ''' Created is a Date with a Specified flag. The serializer writes it only when
        ''' CreatedSpecified is True, and sets that flag True when Created appears in the input.
        ''' </summary>
        Private createdField As Date
        
        ''' <summary>
        ''' The pairing runs through the property names Created and CreatedSpecified, not through
        ''' this field's name.
        ''' </summary>
        Private createdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Modified follows the same optional pattern, using modifiedFieldSpecified.
        ''' </summary>
        Private modifiedField As Date
        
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
                ' Returns the default Date value, Date.MinValue, when Created was never set,
                ' whatever CreatedSpecified says. Check the flag to know whether a real date is
                ' present.
                Return Me.createdField
            End Get
            Set
                ' Setting Created alone leaves CreatedSpecified False, so the date is not sent
                ' until the flag is also set True.
                Me.createdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property CreatedSpecified() As Boolean
            Get
                ' SoapIgnore keeps this flag itself off the wire.
                Return Me.createdFieldSpecified
            End Get
            Set
                ' Setting the flag True without assigning Created sends Date.MinValue.
                Me.createdFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Modified() As Date
            Get
                ' Modified has the same rules as Created: it defaults to Date.MinValue and matters
                ' only when ModifiedSpecified is True.
                Return Me.modifiedField
            End Get
            Set
                ' Assigning Modified does not set ModifiedSpecified.
                Me.modifiedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property ModifiedSpecified() As Boolean
            Get
                ' Returns whether Modified will be written, or whether it was present when read.
                Return Me.modifiedFieldSpecified
            End Get
            Set
                ' Clearing this flag drops Modified from the output but keeps the stored Date.
                Me.modifiedFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class addCustomerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' results holds the raw return values of the finished call. Only element 0 is ever read,
        ''' and the array is kept as passed in, not copied.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Because the constructor is Friend, only code in this assembly can create these objects.
        ''' The exception, cancelled flag and user state go to the base class, which exposes them as
        ''' Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Visual Basic requires MyBase.New as the first statement, so the base state is set
            ' before results is stored.
            MyBase.New(exception, cancelled, userState)
            ' Stores the reference, not a copy. Later changes to the caller's array are seen by
            ' Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' RaiseExceptionIfNecessary throws a TargetInvocationException wrapping Error when
                ' the call failed, and an InvalidOperationException when it was cancelled, so
                ' Result never hands back a value from a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' CType from Object to String uses Visual Basic conversion: a String passes
                ' through, Nothing stays Nothing, and an Integer 42 would become "42". If results
                ' is Nothing or empty, reading index 0 throws.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class addCustomerPaymentMethodCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same layout as addCustomerCompletedEventArgs: Result reads only the first element of
        ''' this array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in the same assembly builds this object after the call completes.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' The exception check must come before the index read, so that a failure or
                ' cancellation surfaces as its own exception rather than an indexing error.
                Me.RaiseExceptionIfNecessary
                ' Converts the first result to a String with the same Visual Basic rules, so
                ' Nothing in slot 0 yields Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class addProductCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the completed call's return values. Only the first one is exposed.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Passes exception, cancelled and userState to AsyncCompletedEventArgs before keeping
        ''' results.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws instead of returning when Error is set or Cancelled is True.
                Me.RaiseExceptionIfNecessary
                ' The first element becomes the String result. A non-String value is converted
                ' rather than rejected.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class addProductCategoryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array for the completed call, stored by reference.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' No copy and no length check. An empty array only fails later, when Result reads
            ' index 0.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Guards Result the same way: a failed or cancelled call throws here.
                Me.RaiseExceptionIfNecessary
                ' Returns the first element as a String, or Nothing if that element is Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class addProductInventoryLocationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Return values of the completed call. Result uses only index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array as passed. Its contents are not examined until Result is read.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Stops the read with an exception when the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Index 0 is converted with CType, so a boxed number arrives as its text form.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class addReceiptCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw results of the completed call. Result reads only the first element.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor. The base class keeps the exception, cancellation flag and user
        ''' state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored without copying. Result reads it lazily.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Any failure or cancellation recorded by the base class is raised here, before
                ' results is touched.
                Me.RaiseExceptionIfNecessary
                ' Returns the first result as a String. Nothing stays Nothing, and a missing
                ' element throws an index error.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
End Namespace
