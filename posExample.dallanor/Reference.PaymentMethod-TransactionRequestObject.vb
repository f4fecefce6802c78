' Defines the SOAP-encoded message shapes for a payment web service: stored payment methods, batch
' search results and batch totals, search criteria, and two kinds of transaction request with
' their detail, line-item and recurring-billing parts. Each property reads or writes one private
' field with no checks, so whatever a caller sets is exactly what the XmlSerializer writes under
' the urn:usaepay type namespace. Requests are built by filling properties and nesting
' TransactionDetail, LineItem and RecurringBilling instances; the serializer fills the same
' properties when it reads a message. Every Boolean, Double or Date member that has a companion
' ...Specified flag is written only when that flag is True, and the flag is set True on read when
' the element was present. Members marked as xsd:integer are carried as String.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapType([Namespace]:="urn:usaepay")>  _
Partial Public Class PaymentMethod
    
    ''' <summary>
    ''' Backing store for MethodType. Every property in this class passes straight through to one
    ''' such field, so nothing is validated, trimmed or defaulted, and a value set by a caller is
    ''' exactly what gets serialized.
    ''' </summary>
    Private methodTypeField As String
    
    ''' <summary>
    ''' Held as a String because the property is marked xsd:integer, a type with no size limit. The
    ''' text is kept as given, so turning it into a number, and coping with empty or non-numeric
    ''' text, is left to whoever reads it.
    ''' </summary>
    Private methodIDField As String
    
    Private methodNameField As String
    
    ''' <summary>
    ''' Also xsd:integer kept as text; no comparison or ordering is done with it in this class.
    ''' </summary>
    Private secondarySortField As String
    
    ''' <summary>
    ''' Date fields start at Date.MinValue. Because createdFieldSpecified also starts False, a newly
    ''' built PaymentMethod puts no creation time on the wire.
    ''' </summary>
    Private createdField As Date
    
    ''' <summary>
    ''' Presence flag for Created. The serializer writes Created only when this is True, and sets it
    ''' True when it reads a Created element. False after a read therefore means the element was
    ''' absent, not that the date was Date.MinValue.
    ''' </summary>
    Private createdFieldSpecified As Boolean
    
    ''' <summary>
    ''' Same pairing as Created: Modified is only sent when modifiedFieldSpecified is True.
    ''' </summary>
    Private modifiedField As Date
    
    Private modifiedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Account, AccountType, Routing and the two driver's license members sit beside the card
    ''' members below in one flat class. Nothing here requires either group, and nothing stops both
    ''' from being filled.
    ''' </summary>
    Private accountField As String
    
    Private accountTypeField As String
    
    Private driversLicenseField As String
    
    Private driversLicenseStateField As String
    
    Private recordTypeField As String
    
    Private routingField As String
    
    Private avsStreetField As String
    
    Private avsZipField As String
    
    Private cardCodeField As String
    
    ''' <summary>
    ''' Expiration is free text; no format or date range is imposed or checked here.
    ''' </summary>
    Private cardExpirationField As String
    
    Private cardNumberField As String
    
    Private cardTypeField As String
    
    ''' <summary>
    ''' Balance and MaxBalance are the only Double members of this class. Without BalanceSpecified,
    ''' a balance of 0 and a balance never given look the same, because a Double defaults to 0.0.
    ''' </summary>
    Private balanceField As Double
    
    ''' <summary>
    ''' Must be True for Balance to be written, including when Balance is 0.
    ''' </summary>
    Private balanceFieldSpecified As Boolean
    
    Private maxBalanceField As Double
    
    ''' <summary>
    ''' No relation between Balance and MaxBalance is checked. As far as this class is concerned,
    ''' Balance may exceed MaxBalance.
    ''' </summary>
    Private maxBalanceFieldSpecified As Boolean
    
    ''' <summary>
    ''' The reload members are all Strings, so ReloadThreshold and ReloadAmount, unlike Balance,
    ''' carry whatever text the caller formats. For example, "25.00" stays "25.00" rather than
    ''' becoming 25.
    ''' </summary>
    Private autoReloadField As String
    
    Private reloadScheduleField As String
    
    Private reloadThresholdField As String
    
    Private reloadAmountField As String
    
    ''' <summary>
    ''' xsd:integer text like MethodID. The class does not check that it refers to any existing
    ''' method or that it differs from MethodID.
    ''' </summary>
    Private reloadMethodIDField As String
    
    '''<remarks/>
    Public Property MethodType() As String
        Get
            Return Me.methodTypeField
        End Get
        Set
            Me.methodTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property MethodID() As String
        Get
            ' Returns the text unchanged; an unset MethodID is Nothing, not "0".
            Return Me.methodIDField
        End Get
        Set
            ' No numeric check on assignment. "abc" is accepted here and would only be caught by
            ' whatever later treats the value as an integer.
            Me.methodIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MethodName() As String
        Get
            Return Me.methodNameField
        End Get
        Set
            Me.methodNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property SecondarySort() As String
        Get
            Return Me.secondarySortField
        End Get
        Set
            Me.secondarySortField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Created() As Date
        Get
            ' Returns Date.MinValue until assigned; check CreatedSpecified before relying on this
            ' value.
            Return Me.createdField
        End Get
        Set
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
            ' Assigning Created does not raise this flag. Both must be set, in either order,
            ' before serialization for the date to be sent.
            Me.createdFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Modified() As Date
        Get
            Return Me.modifiedField
        End Get
        Set
            ' As with Created, assigning Modified leaves ModifiedSpecified False until it is set
            ' separately.
            Me.modifiedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property ModifiedSpecified() As Boolean
        Get
            Return Me.modifiedFieldSpecified
        End Get
        Set
            Me.modifiedFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Account() As String
        Get
            Return Me.accountField
        End Get
        Set
            Me.accountField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AccountType() As String
        Get
            Return Me.accountTypeField
        End Get
        Set
            Me.accountTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DriversLicense() As String
        Get
            Return Me.driversLicenseField
        End Get
        Set
            Me.driversLicenseField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DriversLicenseState() As String
        Get
            Return Me.driversLicenseStateField
        End Get
        Set
            Me.driversLicenseStateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RecordType() As String
        Get
            Return Me.recordTypeField
        End Get
        Set
            Me.recordTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Routing() As String
        Get
            Return Me.routingField
        End Get
        Set
            Me.routingField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AvsStreet() As String
        Get
            Return Me.avsStreetField
        End Get
        Set
            Me.avsStreetField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AvsZip() As String
        Get
            Return Me.avsZipField
        End Get
        Set
            Me.avsZipField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CardCode() As String
        Get
            Return Me.cardCodeField
        End Get
        Set
            Me.cardCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CardExpiration() As String
        Get
            Return Me.cardExpirationField
        End Get
        Set
            Me.cardExpirationField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CardNumber() As String
        Get
            Return Me.cardNumberField
        End Get
        Set
            Me.cardNumberField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CardType() As String
        Get
            Return Me.cardTypeField
        End Get
        Set
            Me.cardTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Balance() As Double
        Get
            ' Returns 0.0 both for a zero balance and for one never set; BalanceSpecified tells
            ' the two apart.
            Return Me.balanceField
        End Get
        Set
            Me.balanceField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property BalanceSpecified() As Boolean
        Get
            Return Me.balanceFieldSpecified
        End Get
        Set
            ' Clearing this flag keeps the stored Balance but leaves it out of the next message
            ' written.
            Me.balanceFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MaxBalance() As Double
        Get
            Return Me.maxBalanceField
        End Get
        Set
            Me.maxBalanceField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property MaxBalanceSpecified() As Boolean
        Get
            Return Me.maxBalanceFieldSpecified
        End Get
        Set
            Me.maxBalanceFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AutoReload() As String
        Get
            Return Me.autoReloadField
        End Get
        Set
            Me.autoReloadField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ReloadSchedule() As String
        Get
            Return Me.reloadScheduleField
        End Get
        Set
            Me.reloadScheduleField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ReloadThreshold() As String
        Get
            Return Me.reloadThresholdField
        End Get
        Set
            Me.reloadThresholdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ReloadAmount() As String
        Get
            Return Me.reloadAmountField
        End Get
        Set
            Me.reloadAmountField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property ReloadMethodID() As String
        Get
            ' Returns the stored text unchanged, or Nothing if unset.
            Return Me.reloadMethodIDField
        End Get
        Set
            Me.reloadMethodIDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapType([Namespace]:="urn:usaepay")>  _
Partial Public Class BatchSearchResult
    
    ''' <summary>
    ''' Array of batch records, Nothing until assigned. Nothing and an empty array are distinct
    ''' values, so code that reads Length must handle both.
    ''' </summary>
    Private batchesField() As BatchStatus
    
    ''' <summary>
    ''' BatchesMatched, BatchesReturned, Limit and StartIndex are xsd:integer text that nothing ties
    ''' to Batches. For example, three records in Batches can sit beside a BatchesReturned of "10",
    ''' because no member recomputes the counts when the array changes.
    ''' </summary>
    Private batchesMatchedField As String
    
    Private batchesReturnedField As String
    
    ''' <summary>
    ''' Limit and StartIndex are stored as given; no range check or relation to the other counts is
    ''' applied.
    ''' </summary>
    Private limitField As String
    
    Private startIndexField As String
    
    '''<remarks/>
    Public Property Batches() As BatchStatus()
        Get
            ' Hands out the stored array itself, so changing an element through the returned array
            ' changes this object.
            Return Me.batchesField
        End Get
        Set
            ' Stores the caller's array without copying it, so later changes the caller makes to
            ' that array show up here.
            Me.batchesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property BatchesMatched() As String
        Get
            Return Me.batchesMatchedField
        End Get
        Set
            Me.batchesMatchedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property BatchesReturned() As String
        Get
            Return Me.batchesReturnedField
        End Get
        Set
            Me.batchesReturnedField = value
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapType([Namespace]:="urn:usaepay")>  _
Partial Public Class BatchStatus
    
    ''' <summary>
    ''' BatchRefNum is xsd:integer text. The amount fields below are Doubles with no Specified
    ''' flags, so each one is always written, and an unset one goes out as 0.
    ''' </summary>
    Private batchRefNumField As String
    
    Private closedField As String
    
    ''' <summary>
    ''' CreditsAmount, SalesAmount, VoidsAmount and NetAmount are stored independently, and values
    ''' read from a message are whatever the message held.
    ''' </summary>
    Private creditsAmountField As Double
    
    Private creditsCountField As String
    
    ''' <summary>
    ''' Not derived from the other amounts. For example, SalesAmount 100 and CreditsAmount 20 leave
    ''' NetAmount at 0 unless it is assigned too.
    ''' </summary>
    Private netAmountField As Double
    
    ''' <summary>
    ''' Opened, Closed and Scheduled are plain Strings rather than Dates, so this class does no date
    ''' parsing or time-zone conversion.
    ''' </summary>
    Private openedField As String
    
    Private salesAmountField As Double
    
    Private salesCountField As String
    
    Private scheduledField As String
    
    ''' <summary>
    ''' Sequence is xsd:integer text with no range enforced here.
    ''' </summary>
    Private sequenceField As String
    
    ''' <summary>
    ''' Free text; the class does not limit it to any set of values.
    ''' </summary>
    Private statusField As String
    
    ''' <summary>
    ''' Not checked against SalesCount, CreditsCount or VoidsCount; each count is stored as
    ''' received.
    ''' </summary>
    Private transactionCountField As String
    
    Private voidsAmountField As Double
    
    Private voidsCountField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property BatchRefNum() As String
        Get
            Return Me.batchRefNumField
        End Get
        Set
            Me.batchRefNumField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Closed() As String
        Get
            Return Me.closedField
        End Get
        Set
            Me.closedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CreditsAmount() As Double
        Get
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
    Public Property NetAmount() As Double
        Get
            ' Returns the stored value only; no arithmetic over the other amounts happens here.
            Return Me.netAmountField
        End Get
        Set
            Me.netAmountField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Opened() As String
        Get
            Return Me.openedField
        End Get
        Set
            Me.openedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SalesAmount() As Double
        Get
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
    Public Property Scheduled() As String
        Get
            Return Me.scheduledField
        End Get
        Set
            Me.scheduledField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property Sequence() As String
        Get
            Return Me.sequenceField
        End Get
        Set
            Me.sequenceField = value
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
    Public Property TransactionCount() As String
        Get
            Return Me.transactionCountField
        End Get
        Set
            Me.transactionCountField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property VoidsAmount() As Double
        Get
            Return Me.voidsAmountField
        End Get
        Set
            Me.voidsAmountField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapType([Namespace]:="urn:usaepay")>  _
Partial Public Class SearchParam
    
    ''' <summary>
    ''' One search condition. Field, Type and Value are all free text, so a numeric or date Value
    ''' must be turned into a string by the caller.
    ''' </summary>
    Private fieldField As String
    
    Private typeField As String
    
    Private valueField As String
    
    ''' <summary>
    ''' Each SearchParam can hold an array of further SearchParam objects, so criteria can form a
    ''' tree; the class puts no limit on depth.
    ''' </summary>
    Private searchParamsField() As SearchParam
    
    '''<remarks/>
    Public Property Field() As String
        Get
            Return Me.fieldField
        End Get
        Set
            Me.fieldField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Type() As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SearchParams() As SearchParam()
        Get
            ' Returns the stored child array itself, or Nothing when no children were set.
            Return Me.searchParamsField
        End Get
        Set
            Me.searchParamsField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapType([Namespace]:="urn:usaepay")>  _
Partial Public Class CustomerTransactionRequest
    
    ''' <summary>
    ''' Command is free text; nothing in this class restricts it to particular values.
    ''' </summary>
    Private commandField As String
    
    ''' <summary>
    ''' Of the card details, only the card code is carried here; this class has no card number,
    ''' expiration or address members.
    ''' </summary>
    Private cardCodeField As String
    
    Private clientIPField As String
    
    ''' <summary>
    ''' Holds FieldValue objects; as with every array member in this file, Nothing and an empty
    ''' array are different values.
    ''' </summary>
    Private customFieldsField() As FieldValue
    
    ''' <summary>
    ''' Receipt flags follow the Specified pattern. CustReceipt = True is not sent unless
    ''' CustReceiptSpecified is also True, while False with the flag set is sent explicitly as
    ''' False.
    ''' </summary>
    Private custReceiptField As Boolean
    
    Private custReceiptFieldSpecified As Boolean
    
    ''' <summary>
    ''' The email and name are sent whether or not CustReceipt is set, because the class does not
    ''' link them.
    ''' </summary>
    Private custReceiptEmailField As String
    
    Private custReceiptNameField As String
    
    ''' <summary>
    ''' Same pairing as the customer receipt: MerchReceipt and MerchReceiptSpecified are set
    ''' independently.
    ''' </summary>
    Private merchReceiptField As Boolean
    
    Private merchReceiptFieldSpecified As Boolean
    
    Private merchReceiptEmailField As String
    
    Private merchReceiptNameField As String
    
    ''' <summary>
    ''' Uses the shared TransactionDetail type, which TransactionRequestObject also uses, so amounts
    ''' and order data are built the same way for both request kinds.
    ''' </summary>
    Private detailsField As TransactionDetail
    
    ''' <summary>
    ''' IgnoreDuplicate is only sent when IgnoreDuplicateSpecified is True; otherwise the element is
    ''' left out.
    ''' </summary>
    Private ignoreDuplicateField As Boolean
    
    Private ignoreDuplicateFieldSpecified As Boolean
    
    Private inventoryLocationField As String
    
    ''' <summary>
    ''' The lowercase name matters because the serializer uses member names as element names. This
    ''' class emits isRecurring while TransactionRequestObject emits IsRecurring, and renaming
    ''' either changes the message.
    ''' </summary>
    Private isRecurringField As Boolean
    
    Private isRecurringFieldSpecified As Boolean
    
    ''' <summary>
    ''' Stored as one array reference; the class does not inspect or total the items.
    ''' </summary>
    Private lineItemsField() As LineItem
    
    Private softwareField As String
    
    '''<remarks/>
    Public Property Command() As String
        Get
            Return Me.commandField
        End Get
        Set
            Me.commandField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CardCode() As String
        Get
            Return Me.cardCodeField
        End Get
        Set
            Me.cardCodeField = value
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
    Public Property CustomFields() As FieldValue()
        Get
            Return Me.customFieldsField
        End Get
        Set
            Me.customFieldsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CustReceipt() As Boolean
        Get
            ' Returns False both when no receipt is wanted and when the value was never set;
            ' CustReceiptSpecified tells which.
            Return Me.custReceiptField
        End Get
        Set
            ' Does not touch CustReceiptSpecified; both must be set for the value to be written.
            Me.custReceiptField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property CustReceiptSpecified() As Boolean
        Get
            Return Me.custReceiptFieldSpecified
        End Get
        Set
            Me.custReceiptFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CustReceiptEmail() As String
        Get
            Return Me.custReceiptEmailField
        End Get
        Set
            Me.custReceiptEmailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CustReceiptName() As String
        Get
            Return Me.custReceiptNameField
        End Get
        Set
            Me.custReceiptNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MerchReceipt() As Boolean
        Get
            Return Me.merchReceiptField
        End Get
        Set
            Me.merchReceiptField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property MerchReceiptSpecified() As Boolean
        Get
            Return Me.merchReceiptFieldSpecified
        End Get
        Set
            Me.merchReceiptFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MerchReceiptEmail() As String
        Get
            Return Me.merchReceiptEmailField
        End Get
        Set
            Me.merchReceiptEmailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MerchReceiptName() As String
        Get
            Return Me.merchReceiptNameField
        End Get
        Set
            Me.merchReceiptNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Details() As TransactionDetail
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property IgnoreDuplicate() As Boolean
        Get
            Return Me.ignoreDuplicateField
        End Get
        Set
            Me.ignoreDuplicateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property IgnoreDuplicateSpecified() As Boolean
        Get
            Return Me.ignoreDuplicateFieldSpecified
        End Get
        Set
            Me.ignoreDuplicateFieldSpecified = value
        End Set
    End Property
    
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
    Public Property isRecurring() As Boolean
        Get
            Return Me.isRecurringField
        End Get
        Set
            ' Leaves isRecurringSpecified unchanged, so a True assigned here is still omitted
            ' until that flag is set.
            Me.isRecurringField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property isRecurringSpecified() As Boolean
        Get
            Return Me.isRecurringFieldSpecified
        End Get
        Set
            Me.isRecurringFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LineItems() As LineItem()
        Get
            Return Me.lineItemsField
        End Get
        Set
            Me.lineItemsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Software() As String
        Get
            Return Me.softwareField
        End Get
        Set
            Me.softwareField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapType([Namespace]:="urn:usaepay")>  _
Partial Public Class TransactionDetail
    
    ''' <summary>
    ''' AllowPartialAuth and every Double below come with a ...Specified flag, so each can be left
    ''' out of the message; only the String members have no flag.
    ''' </summary>
    Private allowPartialAuthField As Boolean
    
    Private allowPartialAuthFieldSpecified As Boolean
    
    ''' <summary>
    ''' Amount is not computed from Subtotal, Tax, Tip, Shipping, Duty or Discount. For example,
    ''' Subtotal 10.00, Tax 0.80 and Tip 2.00 leave Amount at 0 until the caller assigns 12.80 and
    ''' sets AmountSpecified.
    ''' </summary>
    Private amountField As Double
    
    ''' <summary>
    ''' Defaults to False: an Amount assigned without this flag is kept in the object but not
    ''' written.
    ''' </summary>
    Private amountFieldSpecified As Boolean
    
    Private clerkField As String
    
    ''' <summary>
    ''' Currency is free text with no format checked here.
    ''' </summary>
    Private currencyField As String
    
    Private descriptionField As String
    
    Private commentsField As String
    
    ''' <summary>
    ''' Discount is stored as given; it is not subtracted from anything in this class.
    ''' </summary>
    Private discountField As Double
    
    Private discountFieldSpecified As Boolean
    
    Private dutyField As Double
    
    Private dutyFieldSpecified As Boolean
    
    Private invoiceField As String
    
    ''' <summary>
    ''' NonTax is independent of Tax; setting one does not change the other.
    ''' </summary>
    Private nonTaxField As Boolean
    
    Private nonTaxFieldSpecified As Boolean
    
    Private orderIDField As String
    
    Private pONumField As String
    
    Private sessionIDField As String
    
    Private shipFromZipField As String
    
    ''' <summary>
    ''' Shipping is kept separate from ShipFromZip and Amount, with its own Specified flag.
    ''' </summary>
    Private shippingField As Double
    
    Private shippingFieldSpecified As Boolean
    
    ''' <summary>
    ''' Subtotal is stored as given and is not checked against the line items of the request.
    ''' </summary>
    Private subtotalField As Double
    
    Private subtotalFieldSpecified As Boolean
    
    Private tableField As String
    
    ''' <summary>
    ''' A Double, so sums or percentages computed before assignment carry binary rounding (0.1 + 0.2
    ''' gives 0.30000000000000004); the value set is the value stored.
    ''' </summary>
    Private taxField As Double
    
    Private taxFieldSpecified As Boolean
    
    Private terminalField As String
    
    ''' <summary>
    ''' Tip has its own Specified flag and, like the other amounts, is not folded into Amount.
    ''' </summary>
    Private tipField As Double
    
    Private tipFieldSpecified As Boolean
    
    '''<remarks/>
    Public Property AllowPartialAuth() As Boolean
        Get
            Return Me.allowPartialAuthField
        End Get
        Set
            Me.allowPartialAuthField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property AllowPartialAuthSpecified() As Boolean
        Get
            Return Me.allowPartialAuthFieldSpecified
        End Get
        Set
            Me.allowPartialAuthFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Amount() As Double
        Get
            ' Returns 0.0 when unset, which cannot be told apart from a zero amount without
            ' AmountSpecified.
            Return Me.amountField
        End Get
        Set
            ' Does not touch AmountSpecified; callers must set both.
            Me.amountField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property AmountSpecified() As Boolean
        Get
            Return Me.amountFieldSpecified
        End Get
        Set
            ' Setting False drops Amount from the next message while keeping the stored value.
            Me.amountFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Clerk() As String
        Get
            Return Me.clerkField
        End Get
        Set
            Me.clerkField = value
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
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Comments() As String
        Get
            Return Me.commentsField
        End Get
        Set
            Me.commentsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Discount() As Double
        Get
            Return Me.discountField
        End Get
        Set
            Me.discountField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property DiscountSpecified() As Boolean
        Get
            Return Me.discountFieldSpecified
        End Get
        Set
            Me.discountFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Duty() As Double
        Get
            Return Me.dutyField
        End Get
        Set
            Me.dutyField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property DutySpecified() As Boolean
        Get
            Return Me.dutyFieldSpecified
        End Get
        Set
            Me.dutyFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Invoice() As String
        Get
            Return Me.invoiceField
        End Get
        Set
            Me.invoiceField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property NonTax() As Boolean
        Get
            Return Me.nonTaxField
        End Get
        Set
            ' Assigning NonTax alone does not send it; NonTaxSpecified must also be True.
            Me.nonTaxField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property NonTaxSpecified() As Boolean
        Get
            Return Me.nonTaxFieldSpecified
        End Get
        Set
            Me.nonTaxFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OrderID() As String
        Get
            Return Me.orderIDField
        End Get
        Set
            Me.orderIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PONum() As String
        Get
            Return Me.pONumField
        End Get
        Set
            Me.pONumField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SessionID() As String
        Get
            Return Me.sessionIDField
        End Get
        Set
            Me.sessionIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ShipFromZip() As String
        Get
            Return Me.shipFromZipField
        End Get
        Set
            Me.shipFromZipField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Shipping() As Double
        Get
            Return Me.shippingField
        End Get
        Set
            Me.shippingField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property ShippingSpecified() As Boolean
        Get
            Return Me.shippingFieldSpecified
        End Get
        Set
            Me.shippingFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Subtotal() As Double
        Get
            Return Me.subtotalField
        End Get
        Set
            Me.subtotalField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property SubtotalSpecified() As Boolean
        Get
            Return Me.subtotalFieldSpecified
        End Get
        Set
            Me.subtotalFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Table() As String
        Get
            Return Me.tableField
        End Get
        Set
            Me.tableField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Tax() As Double
        Get
            Return Me.taxField
        End Get
        Set
            ' Does not raise TaxSpecified, so a tax assigned here is omitted until that flag is
            ' set.
            Me.taxField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property TaxSpecified() As Boolean
        Get
            Return Me.taxFieldSpecified
        End Get
        Set
            Me.taxFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Terminal() As String
        Get
            Return Me.terminalField
        End Get
        Set
            Me.terminalField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Tip() As Double
        Get
            Return Me.tipField
        End Get
        Set
            ' Like every amount here, a tip assigned without TipSpecified stays local to the
            ' object.
            Me.tipField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapType([Namespace]:="urn:usaepay")>  _
Partial Public Class LineItem
    
    ''' <summary>
    ''' Unlike TransactionDetail, every price, rate and quantity here is a String, so the text is
    ''' sent exactly as the caller formats it; "2" and "2.00" for Qty stay different.
    ''' </summary>
    Private productRefNumField As String
    
    ''' <summary>
    ''' SKU, ProductRefNum and CommodityCode are independent strings with no lookup or cross-check.
    ''' </summary>
    Private sKUField As String
    
    Private commodityCodeField As String
    
    Private productNameField As String
    
    Private descriptionField As String
    
    ''' <summary>
    ''' DiscountAmount and DiscountRate are independent; neither is computed from the other or from
    ''' UnitPrice.
    ''' </summary>
    Private discountAmountField As String
    
    Private discountRateField As String
    
    Private unitOfMeasureField As String
    
    ''' <summary>
    ''' No line total is derived. Qty "3" and UnitPrice "4.50" are stored as text, and their product
    ''' 13.50 is never calculated here.
    ''' </summary>
    Private unitPriceField As String
    
    Private qtyField As String
    
    ''' <summary>
    ''' Taxable is the only value-type member of LineItem and so the only one paired with a
    ''' Specified flag.
    ''' </summary>
    Private taxableField As Boolean
    
    Private taxableFieldSpecified As Boolean
    
    ''' <summary>
    ''' TaxAmount and TaxRate are stored separately; neither is computed from the other or checked
    ''' against Taxable.
    ''' </summary>
    Private taxAmountField As String
    
    Private taxRateField As String
    
    '''<remarks/>
    Public Property ProductRefNum() As String
        Get
            Return Me.productRefNumField
        End Get
        Set
            Me.productRefNumField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SKU() As String
        Get
            Return Me.sKUField
        End Get
        Set
            Me.sKUField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CommodityCode() As String
        Get
            Return Me.commodityCodeField
        End Get
        Set
            Me.commodityCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ProductName() As String
        Get
            Return Me.productNameField
        End Get
        Set
            Me.productNameField = value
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
    
    '''<remarks/>
    Public Property DiscountAmount() As String
        Get
            Return Me.discountAmountField
        End Get
        Set
            Me.discountAmountField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DiscountRate() As String
        Get
            Return Me.discountRateField
        End Get
        Set
            Me.discountRateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property UnitOfMeasure() As String
        Get
            Return Me.unitOfMeasureField
        End Get
        Set
            Me.unitOfMeasureField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property UnitPrice() As String
        Get
            Return Me.unitPriceField
        End Get
        Set
            Me.unitPriceField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Qty() As String
        Get
            Return Me.qtyField
        End Get
        Set
            Me.qtyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Taxable() As Boolean
        Get
            ' Returns False when unset; TaxableSpecified shows whether False was actually given.
            Return Me.taxableField
        End Get
        Set
            ' Does not set TaxableSpecified; both must be set for the value to be written.
            Me.taxableField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property TaxableSpecified() As Boolean
        Get
            Return Me.taxableFieldSpecified
        End Get
        Set
            Me.taxableFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TaxAmount() As String
        Get
            Return Me.taxAmountField
        End Get
        Set
            Me.taxAmountField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TaxRate() As String
        Get
            Return Me.taxRateField
        End Get
        Set
            Me.taxRateField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapType([Namespace]:="urn:usaepay")>  _
Partial Public Class RecurringBilling
    
    ''' <summary>
    ''' Amount and Enabled have no Specified flags, so both are always written. A new instance sends
    ''' Amount 0 and Enabled False unless they are assigned.
    ''' </summary>
    Private amountField As Double
    
    Private enabledField As Boolean
    
    ''' <summary>
    ''' Expire, Next and Schedule are plain Strings, so any date or schedule format is the caller's
    ''' choice and is not parsed here.
    ''' </summary>
    Private expireField As String
    
    Private nextField As String
    
    ''' <summary>
    ''' NumLeft is xsd:integer text; no count-down or range check happens in this class.
    ''' </summary>
    Private numLeftField As String
    
    Private scheduleField As String
    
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
    Public Property Enabled() As Boolean
        Get
            Return Me.enabledField
        End Get
        Set
            Me.enabledField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Expire() As String
        Get
            Return Me.expireField
        End Get
        Set
            Me.expireField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property [Next]() As String
        Get
            ' Next is bracketed because it is a Visual Basic keyword. Callers still write
            ' obj.Next, and the element name is Next.
            Return Me.nextField
        End Get
        Set
            Me.nextField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
    Public Property NumLeft() As String
        Get
            ' Returns the stored text, Nothing if unset; it is not decremented anywhere in this
            ' class.
            Return Me.numLeftField
        End Get
        Set
            Me.numLeftField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Schedule() As String
        Get
            Return Me.scheduleField
        End Get
        Set
            Me.scheduleField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapType([Namespace]:="urn:usaepay")>  _
Partial Public Class TransactionRequestObject
    
    ''' <summary>
    ''' The widest request shape. It carries payment source objects, billing and shipping addresses,
    ''' an existing RefNum and AuthCode, recurring setup, and the same detail and line-item parts as
    ''' CustomerTransactionRequest. Which of these a given Command needs is not checked here.
    ''' </summary>
    Private accountHolderField As String
    
    Private authCodeField As String
    
    ''' <summary>
    ''' BillingAddress and ShippingAddress are separate fields; assigning one does not fill the
    ''' other.
    ''' </summary>
    Private billingAddressField As Address
    
    ''' <summary>
    ''' CheckData and CreditCardData can both be set, or both left Nothing; the class makes no
    ''' choice between them.
    ''' </summary>
    Private checkDataField As CheckData
    
    Private clientIPField As String
    
    Private commandField As String
    
    Private creditCardDataField As CreditCardData
    
    ''' <summary>
    ''' CustomerID is a plain String, not marked xsd:integer, so any text is written as is.
    ''' </summary>
    Private customerIDField As String
    
    Private customFieldsField() As FieldValue
    
    Private custReceiptField As Boolean
    
    Private custReceiptFieldSpecified As Boolean
    
    ''' <summary>
    ''' This class has CustReceiptName but no receipt email or merchant receipt members, unlike
    ''' CustomerTransactionRequest.
    ''' </summary>
    Private custReceiptNameField As String
    
    Private detailsField As TransactionDetail
    
    ''' <summary>
    ''' Free text; how it is interpreted is not decided in this class.
    ''' </summary>
    Private ifAuthExpiredField As String
    
    Private ignoreDuplicateField As Boolean
    
    Private ignoreDuplicateFieldSpecified As Boolean
    
    Private inventoryLocationField As String
    
    ''' <summary>
    ''' Capitalised here, so the element is IsRecurring, while the matching member in
    ''' CustomerTransactionRequest is written isRecurring.
    ''' </summary>
    Private isRecurringField As Boolean
    
    Private isRecurringFieldSpecified As Boolean
    
    Private lineItemsField() As LineItem
    
    ''' <summary>
    ''' The property shares its type's name, which Visual Basic allows; the serializer names the
    ''' element RecurringBilling.
    ''' </summary>
    Private recurringBillingField As RecurringBilling
    
    ''' <summary>
    ''' RefNum and AuthCode are plain text, and nothing checks them against Command.
    ''' </summary>
    Private refNumField As String
    
    Private shippingAddressField As Address
    
    Private softwareField As String
    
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
    Public Property AuthCode() As String
        Get
            Return Me.authCodeField
        End Get
        Set
            Me.authCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BillingAddress() As Address
        Get
            Return Me.billingAddressField
        End Get
        Set
            Me.billingAddressField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CheckData() As CheckData
        Get
            Return Me.checkDataField
        End Get
        Set
            Me.checkDataField = value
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
    Public Property Command() As String
        Get
            Return Me.commandField
        End Get
        Set
            Me.commandField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CreditCardData() As CreditCardData
        Get
            Return Me.creditCardDataField
        End Get
        Set
            ' Setting this does not clear CheckData, and setting CheckData does not clear this.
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
            Return Me.customFieldsField
        End Get
        Set
            Me.customFieldsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CustReceipt() As Boolean
        Get
            Return Me.custReceiptField
        End Get
        Set
            Me.custReceiptField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property CustReceiptSpecified() As Boolean
        Get
            Return Me.custReceiptFieldSpecified
        End Get
        Set
            Me.custReceiptFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CustReceiptName() As String
        Get
            Return Me.custReceiptNameField
        End Get
        Set
            Me.custReceiptNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Details() As TransactionDetail
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property IfAuthExpired() As String
        Get
            Return Me.ifAuthExpiredField
        End Get
        Set
            Me.ifAuthExpiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property IgnoreDuplicate() As Boolean
        Get
            Return Me.ignoreDuplicateField
        End Get
        Set
            Me.ignoreDuplicateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property IgnoreDuplicateSpecified() As Boolean
        Get
            Return Me.ignoreDuplicateFieldSpecified
        End Get
        Set
            Me.ignoreDuplicateFieldSpecified = value
        End Set
    End Property
    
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
    Public Property IsRecurring() As Boolean
        Get
            Return Me.isRecurringField
        End Get
        Set
            ' Does not set IsRecurringSpecified, and does not create or require a RecurringBilling
            ' object.
            Me.isRecurringField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property IsRecurringSpecified() As Boolean
        Get
            Return Me.isRecurringFieldSpecified
        End Get
        Set
            Me.isRecurringFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LineItems() As LineItem()
        Get
            Return Me.lineItemsField
        End Get
        Set
            Me.lineItemsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RecurringBilling() As RecurringBilling
        Get
            Return Me.recurringBillingField
        End Get
        Set
            ' Independent of IsRecurring: the class does not require either one when the other is
            ' set.
            Me.recurringBillingField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RefNum() As String
        Get
            Return Me.refNumField
        End Get
        Set
            Me.refNumField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ShippingAddress() As Address
        Get
            Return Me.shippingAddressField
        End Get
        Set
            Me.shippingAddressField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Software() As String
        Get
            Return Me.softwareField
        End Get
        Set
            ' Free text written as given, like the matching member of CustomerTransactionRequest.
            Me.softwareField = value
        End Set
    End Property
End Class
