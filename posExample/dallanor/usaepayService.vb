' Client-side proxy for a SOAP web service bound as ueSoapServerBinding in the urn:usaepay
' namespace. It inherits HTTP transport and SOAP serialization from SoapHttpClientProtocol, and
' its SoapInclude attributes name extra types the serializer must be able to write and read. The
' constructor takes the endpoint URL from the application settings. The shadowed Url and
' UseDefaultCredentials properties share the useDefaultCredentialsSetExplicitly flag, so default
' credentials switched on for a local endpoint are switched off again when the URL moves
' elsewhere, unless the caller set them directly. The class also holds one SendOrPostCallback
' field per remote operation and a Completed event for part of those operations.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace dallanor
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ueSoapServerBinding", [Namespace]:="urn:usaepay"),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(PriceTier)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(ProductInventory)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(SearchParam)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(LineItem)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(FieldValue)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(CurrencyObject)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(Bank)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(SyncLog))>  _
    Partial Public Class usaepayService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each of these fields takes its name from a remote operation, and many match a Completed
        ''' event declared below. A SendOrPostCallback is a delegate that takes a single Object
        ''' state argument, the shape the .NET asynchronous-operation helpers use to post a
        ''' completion back to the caller's synchronization context.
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
        
        ''' <summary>
        ''' Like its neighbours, this callback belongs to the operation in its name. Keeping one
        ''' field per operation means one operation's completion never runs another operation's
        ''' callback.
        ''' </summary>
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
        
        ''' <summary>
        ''' Records whether the current UseDefaultCredentials value counts as a deliberate choice.
        ''' It is False only in one case: the constructor found a local endpoint and enabled default
        ''' credentials itself. It becomes True for any other configured URL and whenever the
        ''' shadowed UseDefaultCredentials setter runs. The Url setter reads it to decide whether it
        ''' may reset the credentials.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' The base constructor must run before anything else so the inherited protocol state
            ' exists before Url and credentials are written.
            MyBase.New
            ' The endpoint comes from a named entry in the project's settings, so it can change
            ' without changing code. Assigning through Me.Url uses the shadowed setter below
            ' rather than the base property directly.
            Me.Url = Global.posExample.My.MySettings.Default.POS_Example_dallanor_usaepayService
            ' If IsLocalFileSystemWebService returns True for the configured URL, default
            ' credentials are enabled automatically. That choice stays open to reversal by a later
            ' Url change.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This goes through the shadowed UseDefaultCredentials setter, which also sets the
                ' flag to True.
                Me.UseDefaultCredentials = true
                ' This must come after the line above. Reversed, the setter would leave the flag
                ' True, and the Url setter would never turn the automatic credentials off again.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' Any other starting URL marks the credentials as fixed. Later Url changes then
                ' leave UseDefaultCredentials alone, whatever its value.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base Url rather than overriding it. This setter's credential logic
        ''' runs only when the object is used through a variable of this class's type. A reference
        ''' typed as the base protocol class sets MyBase.Url directly and skips the check.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Credentials are cleared only when all three conditions hold: the old URL is
                ' flagged local, the credentials were not chosen explicitly, and the new value is
                ' not flagged local. For example, the constructor enables default credentials for
                ' a local settings URL and leaves the flag False. If the caller then sets Url to a
                ' URL that is not flagged local, this test passes and the credentials are turned
                ' off. If the caller had set UseDefaultCredentials in between, the flag is True
                ' and nothing changes.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes the base property directly so that the flag stays False. Going
                    ' through the shadowed setter would wrongly record the reset as an explicit
                    ' caller choice.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The URL is stored only after the check, because the condition above must compare
                ' the old MyBase.Url with the incoming value.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows this base property so that every write made through this class also records that
        ''' the value was chosen deliberately.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Once set to True, the flag is never cleared again. Only the constructor's
                ' automatic path ever leaves it False, so any explicit assignment, even one that
                ' repeats the current value, stops later Url changes from altering the
                ' credentials.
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
        
    End Class
    
End Namespace
