Namespace stage
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapType([Namespace]:="urn:usaepay")>  _
    Partial Public Class PaymentMethod
        
        ''' <summary>
        ''' PaymentMethod holds one stored payment method for the urn:usaepay SOAP type. Each public
        ''' property reads or writes exactly one private field below with no checks or conversion.
        ''' The SOAP XmlSerializer walks those properties to build or read the encoded element.
        ''' Reference-typed fields left as Nothing are treated as absent. Value-typed fields (Date,
        ''' Double) cannot be Nothing, so they rely on a companion Specified flag to be omitted.
        ''' </summary>
        Private methodTypeField As String
        
        ''' <summary>
        ''' MethodID is text here but is sent as xsd:integer because of the SoapElementAttribute on
        ''' its property. This class never parses it, so a value such as "12a" is kept unchanged and
        ''' only fails when it is serialized or read by the service.
        ''' </summary>
        Private methodIDField As String
        
        Private methodNameField As String
        
        ''' <summary>
        ''' SecondarySort uses the same integer-typed string convention as MethodID, so ordering by
        ''' it in code needs an explicit numeric parse: as strings "10" sorts before "9".
        ''' </summary>
        Private secondarySortField As String
        
        ''' <summary>
        ''' A Date always has a value, so Created alone cannot say "not provided";
        ''' createdFieldSpecified, exposed as CreatedSpecified, decides whether the serializer
        ''' writes the Created element at all.
        ''' </summary>
        Private createdField As Date
        
        ''' <summary>
        ''' Defaults to False, so a Created value assigned without also setting CreatedSpecified =
        ''' True is silently left out of the outgoing XML.
        ''' </summary>
        Private createdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Modified follows the same pairing as Created: the Date value plus
        ''' modifiedFieldSpecified, and both must be set for the element to be sent.
        ''' </summary>
        Private modifiedField As Date
        
        Private modifiedFieldSpecified As Boolean
        
        ''' <summary>
        ''' Bank-account fields (Account, AccountType, Routing, DriversLicense, DriversLicenseState,
        ''' RecordType) sit beside the card fields in the same type; nothing here requires one group
        ''' or forbids filling both, so any rule tying MethodType to the fields that should be set
        ''' is up to callers.
        ''' </summary>
        Private accountField As String
        
        Private accountTypeField As String
        
        Private driversLicenseField As String
        
        Private driversLicenseStateField As String
        
        Private recordTypeField As String
        
        Private routingField As String
        
        ''' <summary>
        ''' AvsStreet and AvsZip are free text; no length or format check is made before they are
        ''' sent.
        ''' </summary>
        Private avsStreetField As String
        
        Private avsZipField As String
        
        Private cardCodeField As String
        
        ''' <summary>
        ''' CardExpiration is a plain string rather than a Date, so it carries no Specified flag and
        ''' is omitted only when Nothing; its format is not validated here.
        ''' </summary>
        Private cardExpirationField As String
        
        Private cardNumberField As String
        
        Private cardTypeField As String
        
        ''' <summary>
        ''' Balance is a Double with a Specified companion: if BalanceSpecified stays False the
        ''' element is dropped, so a genuine balance of 0.0 is sent only when the flag is True.
        ''' </summary>
        Private balanceField As Double
        
        Private balanceFieldSpecified As Boolean
        
        ''' <summary>
        ''' MaxBalance pairs with maxBalanceFieldSpecified in the same way as Balance; setting
        ''' MaxBalance = 500 with the flag False sends nothing for it.
        ''' </summary>
        Private maxBalanceField As Double
        
        Private maxBalanceFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reload settings are all strings, including ReloadThreshold and ReloadAmount, so
        ''' comparing a Balance (Double) to a threshold requires the caller to parse the string
        ''' first.
        ''' </summary>
        Private autoReloadField As String
        
        Private reloadScheduleField As String
        
        Private reloadThresholdField As String
        
        Private reloadAmountField As String
        
        ''' <summary>
        ''' ReloadMethodID is another integer-typed string, serialized as xsd:integer like MethodID.
        ''' </summary>
        Private reloadMethodIDField As String
        
        '''<remarks/>
        Public Property MethodType() As String
            Get
                ' Getters in this class return the stored field directly; a property never
                ' assigned returns Nothing for strings and arrays, or the type default (0, False,
                ' Date.MinValue) for value types.
                Return Me.methodTypeField
            End Get
            Set
                ' Setters store the value as given with no validation, trimming or change
                ' notification.
                Me.methodTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property MethodID() As String
            Get
                Return Me.methodIDField
            End Get
            Set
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
                Return Me.createdField
            End Get
            Set
                ' Assigning Created does not touch createdFieldSpecified; callers must set
                ' CreatedSpecified themselves.
                Me.createdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property CreatedSpecified() As Boolean
            Get
                ' SoapIgnoreAttribute keeps this flag out of the XML itself; the serializer
                ' consults the XxxSpecified naming convention to decide whether Created is
                ' written, and on reading sets it when the element is present.
                Return Me.createdFieldSpecified
            End Get
            Set
                ' Setting this to False after Created was assigned keeps the stored date but stops
                ' it from being serialized.
                Me.createdFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Modified() As Date
            Get
                Return Me.modifiedField
            End Get
            Set
                ' Like Created, assigning Modified leaves ModifiedSpecified unchanged.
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
                Return Me.balanceField
            End Get
            Set
                ' Writing Balance does not set BalanceSpecified, so both steps are needed for the
                ' value to reach the service.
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
                ' Because of SoapIgnoreAttribute this flag is local state only; after a response
                ' is read it tells whether the Balance element was actually present or Balance is
                ' just the default 0.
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
                ' Same rule as BalanceSpecified, applied to MaxBalance.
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
                Return Me.reloadMethodIDField
            End Get
            Set
                ' The setter accepts any text; the integer typing is only applied at
                ' serialization.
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
        ''' BatchSearchResult carries one page of batch search output: the Batches array plus count
        ''' and paging values. Batches may be Nothing when the element is absent, which callers must
        ''' handle separately from an empty array before using Length or For Each.
        ''' </summary>
        Private batchesField() As BatchStatus
        
        ''' <summary>
        ''' BatchesMatched and BatchesReturned are integer-typed strings; nothing in this class ties
        ''' BatchesReturned to Batches.Length, so code should not assume they agree without
        ''' checking.
        ''' </summary>
        Private batchesMatchedField As String
        
        Private batchesReturnedField As String
        
        ''' <summary>
        ''' Limit and StartIndex are likewise integer-typed strings and must be parsed before doing
        ''' paging arithmetic such as StartIndex + Limit.
        ''' </summary>
        Private limitField As String
        
        Private startIndexField As String
        
        '''<remarks/>
        Public Property Batches() As BatchStatus()
            Get
                ' Returns the array object itself, so changing an element through this property
                ' changes the result held by this instance.
                Return Me.batchesField
            End Get
            Set
                ' Stores the given array reference without copying it.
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
                ' Text as received; Integer.Parse on Nothing or non-numeric text throws, so use
                ' TryParse when reading responses.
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
                ' StartIndex is kept as text; convert it before using it as an array index.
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
        ''' BatchStatus describes one batch: reference number, open/close markers, per-category
        ''' counts and amounts, and status text. BatchRefNum is an integer-typed string.
        ''' </summary>
        Private batchRefNumField As String
        
        ''' <summary>
        ''' Closed, Opened and Scheduled are strings, not Date, so no Specified flags exist and no
        ''' date parsing or format checking happens here.
        ''' </summary>
        Private closedField As String
        
        ''' <summary>
        ''' Amount fields are Double with no Specified companion, so they are always serialized; an
        ''' unset amount goes out as 0 and cannot be told apart from a real zero.
        ''' </summary>
        Private creditsAmountField As Double
        
        Private creditsCountField As String
        
        ''' <summary>
        ''' NetAmount is stored as its own value and is not computed here from SalesAmount,
        ''' CreditsAmount or VoidsAmount.
        ''' </summary>
        Private netAmountField As Double
        
        Private openedField As String
        
        ''' <summary>
        ''' Double is binary floating point: adding 0.1 and 0.2 gives 0.30000000000000004, so round
        ''' to cents before comparing summed amounts.
        ''' </summary>
        Private salesAmountField As Double
        
        Private salesCountField As String
        
        Private scheduledField As String
        
        Private sequenceField As String
        
        Private statusField As String
        
        Private transactionCountField As String
        
        ''' <summary>
        ''' VoidsAmount follows the same always-serialized Double rule as the other amounts, paired
        ''' with the VoidsCount string.
        ''' </summary>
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
                ' Returns 0 when never set, since the field has no Specified flag to mark it
                ' missing.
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
                ' No consistency with the sales, credit or void totals is enforced on get or set.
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
        ''' SearchParam is one search criterion made of Field, Type and Value strings, and it can
        ''' nest further criteria through SearchParams. No member is required and Value is kept as
        ''' text whatever Type says.
        ''' </summary>
        Private fieldField As String
        
        Private typeField As String
        
        Private valueField As String
        
        ''' <summary>
        ''' SearchParams is an array of this same type, so criteria can form a tree; the class sets
        ''' no depth limit, and serialization follows each nested array in turn.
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
                ' Returns the array object itself, so edits through it change this parameter's
                ' children.
                Return Me.searchParamsField
            End Get
            Set
                ' Assigning Nothing means no nested criteria are sent; an empty array is a
                ' different value.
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
        ''' CustomerTransactionRequest holds the options for running a transaction with the Command,
        ''' Details, receipt settings, custom fields and line items. Each Boolean option has a
        ''' Specified companion so that "not set" can be told apart from False.
        ''' </summary>
        Private commandField As String
        
        Private cardCodeField As String
        
        Private clientIPField As String
        
        ''' <summary>
        ''' CustomFields holds FieldValue entries as an array; Nothing and an empty array are both
        ''' allowed here and are distinct values.
        ''' </summary>
        Private customFieldsField() As FieldValue
        
        ''' <summary>
        ''' custReceiptField is only written when custReceiptFieldSpecified is True; setting
        ''' CustReceipt = True alone sends no receipt element.
        ''' </summary>
        Private custReceiptField As Boolean
        
        Private custReceiptFieldSpecified As Boolean
        
        Private custReceiptEmailField As String
        
        Private custReceiptNameField As String
        
        Private merchReceiptField As Boolean
        
        Private merchReceiptFieldSpecified As Boolean
        
        Private merchReceiptEmailField As String
        
        Private merchReceiptNameField As String
        
        ''' <summary>
        ''' Details is a reference to a TransactionDetail; Nothing leaves the element out, and the
        ''' object is held by reference, not copied.
        ''' </summary>
        Private detailsField As TransactionDetail
        
        ''' <summary>
        ''' IgnoreDuplicate uses the same value-plus-Specified pairing as CustReceipt and
        ''' MerchReceipt.
        ''' </summary>
        Private ignoreDuplicateField As Boolean
        
        Private ignoreDuplicateFieldSpecified As Boolean
        
        Private inventoryLocationField As String
        
        ''' <summary>
        ''' isRecurring keeps its lowercase name because the property name becomes the XML element
        ''' name when no explicit name is given; renaming any property here changes the wire format.
        ''' </summary>
        Private isRecurringField As Boolean
        
        Private isRecurringFieldSpecified As Boolean
        
        ''' <summary>
        ''' LineItems is an array of LineItem objects held by reference; callers that keep modifying
        ''' the array after assignment also change what is sent.
        ''' </summary>
        Private lineItemsField() As LineItem
        
        ''' <summary>
        ''' Software and InventoryLocation are free text with no checks in this class.
        ''' </summary>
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
                Return Me.custReceiptField
            End Get
            Set
                ' Does not set CustReceiptSpecified; callers must set both for the choice to be
                ' sent.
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
                ' SoapIgnoreAttribute keeps this flag out of the XML; it only controls whether
                ' CustReceipt is written.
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
                ' Stores the reference as given, so later edits to that TransactionDetail show up
                ' in this request.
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
                ' As with the other Boolean options, isRecurringSpecified must also be True for
                ' this value to be sent.
                Me.isRecurringField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property isRecurringSpecified() As Boolean
            Get
                ' The Specified name must match the property name exactly, including the lowercase
                ' "is", for the serializer to pair them.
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
                ' Stores the array reference without copying it.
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
    Partial Public Class SignatureStatus
        
        ''' <summary>
        ''' SignatureStatus holds three strings, Status, Detail and Signature, that are read and
        ''' written as given without parsing.
        ''' </summary>
        Private statusField As String
        
        Private detailField As String
        
        ''' <summary>
        ''' The signature data is held as one string; this class does not decode, measure or
        ''' validate it.
        ''' </summary>
        Private signatureField As String
        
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
        Public Property Signature() As String
            Get
                ' Returns Nothing if no Signature element was present or the property was never
                ' set.
                Return Me.signatureField
            End Get
            Set
                Me.signatureField = value
            End Set
        End Property
    End Class
End Namespace
