' A SOAP client for a payment-gateway web service whose operations cover customers, payment
' methods, products and inventory, receipts, batches, currency conversion and transactions. It
' builds on SoapHttpClientProtocol and registers the service's complex types with SoapInclude so
' they can be serialized in SOAP-encoded messages. The constructor takes the endpoint from
' application settings. The shadowed Url and UseDefaultCredentials properties share the
' useDefaultCredentialsSetExplicitly flag, which decides whether moving off a local file-system
' endpoint turns default credentials off. Each operation has a SendOrPostCallback field and a
' public Completed event named after it, and the class is declared partial.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="ueSoapServerBinding", [Namespace]:="urn:usaepay"),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(LineItem)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(PriceTier)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(ProductInventory)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(CurrencyObject)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(Bank)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(SearchParam)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(SyncLog)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(FieldValue))>  _
Partial Public Class usaepayService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' One SendOrPostCallback field per service operation, each named after the operation and
    ''' paired with the matching Completed event declared further down. No code here assigns or
    ''' reads them, so adding an operation means adding the field, the event and its handler type
    ''' with matching names.
    ''' </summary>
    Private addCustomerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private addCustomerPaymentMethodOperationCompleted As System.Threading.SendOrPostCallback
    
    Private addProductOperationCompleted As System.Threading.SendOrPostCallback
    
    Private addProductCategoryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private addProductInventoryLocationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private addReceiptOperationCompleted As System.Threading.SendOrPostCallback
    
    Private adjustInventoryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private bulkCurrencyConversionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private captureTransactionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private closeBatchOperationCompleted As System.Threading.SendOrPostCallback
    
    Private convertTranToCustOperationCompleted As System.Threading.SendOrPostCallback
    
    Private convertTranToPayMethodOperationCompleted As System.Threading.SendOrPostCallback
    
    Private copyCustomerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private createBatchUploadOperationCompleted As System.Threading.SendOrPostCallback
    
    Private currencyConversionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private deleteCustomerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private deleteCustomerPaymentMethodOperationCompleted As System.Threading.SendOrPostCallback
    
    Private deleteProductOperationCompleted As System.Threading.SendOrPostCallback
    
    Private deleteProductCategoryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private deleteReceiptOperationCompleted As System.Threading.SendOrPostCallback
    
    Private disableCustomerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private emailTransactionReceiptOperationCompleted As System.Threading.SendOrPostCallback
    
    Private emailTransactionReceiptByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private enableCustomerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getAccountDetailsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getBankListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getBatchStatusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getBatchTransactionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getBatchUploadStatusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getCheckTraceOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getCustomerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getCustomerHistoryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getCustomerPaymentMethodOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getCustomerPaymentMethodsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getCustomerReportOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getCustomFieldsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getProductOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getProductCategoryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getProductCategoriesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getProductInventoryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getProductInventoryLocationOperationCompleted As System.Threading.SendOrPostCallback
    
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
    
    Private updateCustomerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private updateCustomerPaymentMethodOperationCompleted As System.Threading.SendOrPostCallback
    
    Private updateProductOperationCompleted As System.Threading.SendOrPostCallback
    
    Private updateProductCategoryOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Records whether the caller chose the credential setting. False means the credential value
    ''' came from the constructor's local-endpoint rule, so the Url setter may still turn default
    ''' credentials off. True means the Url setter must leave credentials alone.
    ''' </summary>
    Private useDefaultCredentialsSetExplicitly As Boolean
    
    '''<remarks/>
    Public Sub New()
        ' The base SOAP protocol has to be constructed before any of its properties are set below.
        MyBase.New
        ' The endpoint comes from the application's settings, so it can be repointed in
        ' configuration without recompiling. The assignment goes through the shadowed Url
        ' property, so that setter's credential check runs here too.
        Me.Url = Global.posExample.dallanor.My.MySettings.Default.POS_Example_dallanor_usaepayService
        ' Only a URL that IsLocalFileSystemWebService accepts gets default credentials turned on
        ' automatically. Any other endpoint keeps the base class's credential setting.
        If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
            Me.UseDefaultCredentials = true
            ' This line must come after the assignment above. The shadowed UseDefaultCredentials
            ' setter has just set the flag to True, and this resets it to False to mark the value
            ' as automatic. In the opposite order the flag would stay True, and a later move to a
            ' remote URL would keep sending default credentials.
            Me.useDefaultCredentialsSetExplicitly = false
        Else
            ' For a non-local endpoint the flag is set to True, so no later Url change will alter
            ' the credential setting on the caller's behalf.
            Me.useDefaultCredentialsSetExplicitly = true
        End If
    End Sub
    
    ''' <summary>
    ''' Shadows only hides the base property. Code that holds this object through a
    ''' SoapHttpClientProtocol or WebClientProtocol reference sets the base Url directly and skips
    ''' the credential check below.
    ''' </summary>
    Public Shadows Property Url() As String
        Get
            Return MyBase.Url
        End Get
        Set
            ' All three conditions must hold: the current URL is local, credentials were set only
            ' automatically, and the new URL is not local. Example: the constructor gets a local
            ' URL, so UseDefaultCredentials is True and the flag is False. Setting Url to a remote
            ' address then meets every condition, and default credentials are switched off. If the
            ' caller had assigned UseDefaultCredentials in between, the flag would be True and the
            ' setting would stay.
            If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                        AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                        AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                ' This writes through MyBase rather than Me so the flag stays False. Going through
                ' the shadowed setter would mark the value as explicit. Moving back to a local URL
                ' afterwards does not turn default credentials on again, because only the
                ' constructor does that.
                MyBase.UseDefaultCredentials = false
            End If
            ' The old URL is replaced only after the check above, which has to read the previous
            ' value from MyBase.Url before it is overwritten.
            MyBase.Url = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadows the base property so that every assignment made through this class is recorded as an
    ''' explicit choice, which stops the Url setter from changing credentials afterwards.
    ''' </summary>
    Public Shadows Property UseDefaultCredentials() As Boolean
        Get
            ' Reading the value has no side effects and returns whatever the base class holds,
            ' including a value set automatically by the constructor.
            Return MyBase.UseDefaultCredentials
        End Get
        Set
            ' The base value is stored before the flag is raised. Any assignment counts as
            ' explicit, even one that sets False or repeats the current value.
            MyBase.UseDefaultCredentials = value
            ' Once this flag is True, nothing in this class sets it back to False. The constructor
            ' is the only place that writes False, and it does so right after its own automatic
            ' assignment.
            Me.useDefaultCredentialsSetExplicitly = true
        End Set
    End Property
    
    '''<remarks/>
    Public Event addCustomerCompleted As addCustomerCompletedEventHandler
    
    '''<remarks/>
    Public Event addCustomerPaymentMethodCompleted As addCustomerPaymentMethodCompletedEventHandler
    
    '''<remarks/>
    Public Event addProductCompleted As addProductCompletedEventHandler
    
    '''<remarks/>
    Public Event addProductCategoryCompleted As addProductCategoryCompletedEventHandler
    
    '''<remarks/>
    Public Event addProductInventoryLocationCompleted As addProductInventoryLocationCompletedEventHandler
    
    '''<remarks/>
    Public Event addReceiptCompleted As addReceiptCompletedEventHandler
    
    '''<remarks/>
    Public Event adjustInventoryCompleted As adjustInventoryCompletedEventHandler
    
    '''<remarks/>
    Public Event bulkCurrencyConversionCompleted As bulkCurrencyConversionCompletedEventHandler
    
    '''<remarks/>
    Public Event captureTransactionCompleted As captureTransactionCompletedEventHandler
    
    '''<remarks/>
    Public Event closeBatchCompleted As closeBatchCompletedEventHandler
    
    '''<remarks/>
    Public Event convertTranToCustCompleted As convertTranToCustCompletedEventHandler
    
    '''<remarks/>
    Public Event convertTranToPayMethodCompleted As convertTranToPayMethodCompletedEventHandler
    
    '''<remarks/>
    Public Event copyCustomerCompleted As copyCustomerCompletedEventHandler
    
    '''<remarks/>
    Public Event createBatchUploadCompleted As createBatchUploadCompletedEventHandler
    
    '''<remarks/>
    Public Event currencyConversionCompleted As currencyConversionCompletedEventHandler
    
    '''<remarks/>
    Public Event deleteCustomerCompleted As deleteCustomerCompletedEventHandler
    
    '''<remarks/>
    Public Event deleteCustomerPaymentMethodCompleted As deleteCustomerPaymentMethodCompletedEventHandler
    
    '''<remarks/>
    Public Event deleteProductCompleted As deleteProductCompletedEventHandler
    
    '''<remarks/>
    Public Event deleteProductCategoryCompleted As deleteProductCategoryCompletedEventHandler
    
    '''<remarks/>
    Public Event deleteReceiptCompleted As deleteReceiptCompletedEventHandler
    
    '''<remarks/>
    Public Event disableCustomerCompleted As disableCustomerCompletedEventHandler
    
    '''<remarks/>
    Public Event emailTransactionReceiptCompleted As emailTransactionReceiptCompletedEventHandler
    
    '''<remarks/>
    Public Event emailTransactionReceiptByNameCompleted As emailTransactionReceiptByNameCompletedEventHandler
    
    '''<remarks/>
    Public Event enableCustomerCompleted As enableCustomerCompletedEventHandler
    
    '''<remarks/>
    Public Event getAccountDetailsCompleted As getAccountDetailsCompletedEventHandler
    
    '''<remarks/>
    Public Event getBankListCompleted As getBankListCompletedEventHandler
    
    '''<remarks/>
    Public Event getBatchStatusCompleted As getBatchStatusCompletedEventHandler
    
    '''<remarks/>
    Public Event getBatchTransactionsCompleted As getBatchTransactionsCompletedEventHandler
    
End Class
