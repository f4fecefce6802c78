Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace stage
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ueSoapServerBinding", [Namespace]:="urn:usaepay"),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(SearchParam)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(LineItem)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(ProductInventory)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(PriceTier)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(CurrencyObject)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(FieldValue)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(SyncLog)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(Bank))>  _
    Partial Public Class usaepayService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each OperationCompleted field holds a SendOrPostCallback for one service operation,
        ''' named after that operation. These fields are private, so callers see completions only
        ''' through the matching public events further down.
        ''' </summary>
        Private addCustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Like every callback field in this list, this one has no initializer, so it holds Nothing
        ''' until code in the class assigns a delegate to it. Any call through one of these fields
        ''' has to allow for a field that was never filled.
        ''' </summary>
        Private addCustomerPaymentMethodOperationCompleted As System.Threading.SendOrPostCallback
        
        Private addProductOperationCompleted As System.Threading.SendOrPostCallback
        
        Private addProductCategoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private addProductInventoryLocationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private addReceiptOperationCompleted As System.Threading.SendOrPostCallback
        
        Private adjustInventoryOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The bulk conversion keeps its own callback, separate from the single currencyConversion
        ''' field further down. Each operation name maps to exactly one field, and no field is
        ''' shared between two operations.
        ''' </summary>
        Private bulkCurrencyConversionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private cancelCheckOutOperationCompleted As System.Threading.SendOrPostCallback
        
        Private captureTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private clearPosDeviceScreenOperationCompleted As System.Threading.SendOrPostCallback
        
        Private closeBatchOperationCompleted As System.Threading.SendOrPostCallback
        
        Private convertTranToCustOperationCompleted As System.Threading.SendOrPostCallback
        
        Private convertTranToPayMethodOperationCompleted As System.Threading.SendOrPostCallback
        
        Private copyCustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private createBatchUploadOperationCompleted As System.Threading.SendOrPostCallback
        
        Private currencyConversionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private deleteCustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private deleteCustomerPaymentMethodOperationCompleted As System.Threading.SendOrPostCallback
        
        Private deletePosDeviceRegistrationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private deleteProductOperationCompleted As System.Threading.SendOrPostCallback
        
        Private deleteProductCategoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private deleteReceiptOperationCompleted As System.Threading.SendOrPostCallback
        
        Private disableCustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private displayPosDeviceScreenOperationCompleted As System.Threading.SendOrPostCallback
        
        Private emailTransactionReceiptOperationCompleted As System.Threading.SendOrPostCallback
        
        Private emailTransactionReceiptByNameOperationCompleted As System.Threading.SendOrPostCallback
        
        Private enableCustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getAccountDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getBankListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getBatchStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getBatchTransactionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getBatchUploadStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCheckOutStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCheckTraceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCustomerHistoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCustomerPaymentMethodOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCustomerPaymentMethodsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCustomerReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCustomFieldsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getPosDeviceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getPosDeviceScreenOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getProductOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getProductCategoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getProductCategoriesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getProductInventoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getProductInventoryLocationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The singular and plural location lookups have separate fields one line apart. When
        ''' adding an operation, the new field must follow the same
        ''' operation-name-plus-OperationCompleted pattern so it lines up with its event and
        ''' delegate type.
        ''' </summary>
        Private getProductInventoryLocationsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getReceiptOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getReceiptByNameOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getReceiptsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getRegistrationPinOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getSessionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getSupportedCurrenciesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getSyncLogOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getSyncLogCurrentPositionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getSystemInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getTransactionCustomOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getTransactionProfileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getTransactionReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getTransactionStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private moveCustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private lookupCardTokenOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pauseBatchUploadOperationCompleted As System.Threading.SendOrPostCallback
        
        Private postAuthOperationCompleted As System.Threading.SendOrPostCallback
        
        Private quickUpdateCustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private quickUpdateProductOperationCompleted As System.Threading.SendOrPostCallback
        
        Private refundTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private renderReceiptOperationCompleted As System.Threading.SendOrPostCallback
        
        Private renderReceiptByNameOperationCompleted As System.Threading.SendOrPostCallback
        
        Private runBatchUploadOperationCompleted As System.Threading.SendOrPostCallback
        
        Private runCreditOperationCompleted As System.Threading.SendOrPostCallback
        
        Private runCheckCreditOperationCompleted As System.Threading.SendOrPostCallback
        
        Private runCustomerTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private runQuickSaleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private runQuickCreditOperationCompleted As System.Threading.SendOrPostCallback
        
        Private runAuthOnlyOperationCompleted As System.Threading.SendOrPostCallback
        
        Private runSaleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private runCheckSaleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private runTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' runTransactionAPI sits next to runTransaction but has its own field. The names differ
        ''' only by a suffix, so check the exact operation name before editing either one.
        ''' </summary>
        Private runTransactionAPIOperationCompleted As System.Threading.SendOrPostCallback
        
        Private saveCardOperationCompleted As System.Threading.SendOrPostCallback
        
        Private saveCardsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private searchBatchesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private searchBatchesCountOperationCompleted As System.Threading.SendOrPostCallback
        
        Private searchCustomerIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private searchCustomersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private searchCustomersCountOperationCompleted As System.Threading.SendOrPostCallback
        
        Private searchProductsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private searchProductsCountOperationCompleted As System.Threading.SendOrPostCallback
        
        Private searchProductsCustomOperationCompleted As System.Threading.SendOrPostCallback
        
        Private searchTransactionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private searchTransactionsCountOperationCompleted As System.Threading.SendOrPostCallback
        
        Private searchTransactionsCustomOperationCompleted As System.Threading.SendOrPostCallback
        
        Private searchCustomersCustomOperationCompleted As System.Threading.SendOrPostCallback
        
        Private setDefaultPaymentMethodOperationCompleted As System.Threading.SendOrPostCallback
        
        Private startCheckOutOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updateCheckOutOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The callback list ends here. The credential flag that follows belongs to a separate
        ''' concern and does not interact with any of these fields.
        ''' </summary>
        Private updateCustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once a caller has assigned UseDefaultCredentials, or when the constructor's address
        ''' was not local. False only while the class's own local-address default is in effect.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' The constructor decides who owns the UseDefaultCredentials setting. For a local address
        ''' the class supplies default credentials itself. For any other address the flag is marked
        ''' explicit, so later Url changes never touch credentials.
        ''' </summary>
        Public Sub New()
            ' The base constructor runs first, so by the next line MyBase.Url already holds
            ' whatever the base class starts it with. The Url setter then compares that prior
            ' value with the configured address. At this point useDefaultCredentialsSetExplicitly
            ' still has its Boolean default of False. So during construction the setter's
            ' credential check depends only on the two addresses.
            MyBase.New
            ' The service address comes from application settings, so pointing the client at
            ' another endpoint means changing that setting. This assignment goes through the
            ' shadowed Url setter below, not straight to the base property.
            Me.Url = My.MySettings.Default.POS_Example_stage_usaepayService
            ' The test uses the address just read from settings, not the base class default. If
            ' the settings address is local, the next two lines run. If it is remote, only the
            ' flag changes and credentials stay at whatever the base class and the Url setter left
            ' them.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Assigning through the shadowed property has a side effect. Besides setting the
                ' base value to True, its setter marks useDefaultCredentialsSetExplicitly as True.
                Me.UseDefaultCredentials = true
                ' This line must come after the one above, because that assignment has just set
                ' the flag to True. If the two lines were swapped, the flag would end up True. The
                ' Url setter would then never clear credentials when the client is later pointed
                ' at a remote address.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' Non-local start: credentials keep the base class value, and the Url setter will
                ' not change them.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows, not Overrides: code that holds this object as SoapHttpClientProtocol or another
        ''' base type calls the base Url directly. That skips the credential adjustment below.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' The getter keeps no copy of its own. It reads the base value directly, so Me.Url
                ' and a base-type reference always return the same address, even when the base
                ' setter was used to change it.
                Return MyBase.Url
            End Get
            Set
                ' MyBase.Url is read here before the assignment at the end of the setter, so this
                ' test sees the old address. All three conditions must hold for credentials to be
                ' cleared. Worked through: old address local, flag False, new address remote means
                ' credentials become False. Local to local changes nothing. Remote to local also
                ' changes nothing, so default credentials are not restored on the way back. Any
                ' move made after a caller assigned UseDefaultCredentials changes nothing either.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes to MyBase so the explicit flag stays false. Going through
                    ' Me.UseDefaultCredentials would mark it explicit, and a later switch back to
                    ' a local address and out again would no longer clear it.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The address is stored whatever the outcome of the credential check.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Also Shadows, so assignments made through a base-type reference do not set the explicit
        ''' flag.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' This reads the base value. A value assigned through a base-type reference
                ' therefore shows up here, even though that assignment left the explicit flag
                ' untouched.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' The base value is written before the flag. Both steps always run together, and
                ' the setter does not compare the new value with the old one.
                MyBase.UseDefaultCredentials = value
                ' Any assignment counts as explicit, including False or the value already held.
                ' After that the Url setter never changes credentials again for this instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' One public completion event per operation, each typed by its own CompletedEventHandler
        ''' delegate, with names matching the callback fields above.
        ''' </summary>
        Public Event addCustomerCompleted As addCustomerCompletedEventHandler
        
        ''' <summary>
        ''' Each event declared As a delegate type gets compiler-generated add and remove accessors.
        ''' Handlers attach through AddHandler or a WithEvents variable with a Handles clause. A
        ''' RaiseEvent on an event with no handlers attached does nothing and does not throw.
        ''' </summary>
        Public Event addCustomerPaymentMethodCompleted As addCustomerPaymentMethodCompletedEventHandler
        
        Public Event addProductCompleted As addProductCompletedEventHandler
        
        Public Event addProductCategoryCompleted As addProductCategoryCompletedEventHandler
        
        Public Event addProductInventoryLocationCompleted As addProductInventoryLocationCompletedEventHandler
        
        Public Event addReceiptCompleted As addReceiptCompletedEventHandler
        
        Public Event adjustInventoryCompleted As adjustInventoryCompletedEventHandler
        
        Public Event bulkCurrencyConversionCompleted As bulkCurrencyConversionCompletedEventHandler
        
        Public Event cancelCheckOutCompleted As cancelCheckOutCompletedEventHandler
        
        ''' <summary>
        ''' The handler's parameter list comes from the captureTransactionCompletedEventHandler
        ''' delegate, not from this declaration. Changing the data a handler receives means changing
        ''' that delegate type. Every method subscribed to this event must then be updated to match.
        ''' </summary>
        Public Event captureTransactionCompleted As captureTransactionCompletedEventHandler
        
        Public Event clearPosDeviceScreenCompleted As clearPosDeviceScreenCompletedEventHandler
        
        Public Event closeBatchCompleted As closeBatchCompletedEventHandler
        
        Public Event convertTranToCustCompleted As convertTranToCustCompletedEventHandler
        
        Public Event convertTranToPayMethodCompleted As convertTranToPayMethodCompletedEventHandler
        
        Public Event copyCustomerCompleted As copyCustomerCompletedEventHandler
        
        Public Event createBatchUploadCompleted As createBatchUploadCompletedEventHandler
        
        Public Event currencyConversionCompleted As currencyConversionCompletedEventHandler
        
        Public Event deleteCustomerCompleted As deleteCustomerCompletedEventHandler
        
        ''' <summary>
        ''' SendOrPostCallback, the type of the fields above, is the delegate type that
        ''' SynchronizationContext.Post and AsyncOperation.Post accept. Which thread a handler for
        ''' this or any other completion event runs on depends on the code that invokes those
        ''' callbacks.
        ''' </summary>
        Public Event deleteCustomerPaymentMethodCompleted As deleteCustomerPaymentMethodCompletedEventHandler
        
    End Class
    
End Namespace
