
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub addCustomerCompletedEventHandler(ByVal sender As Object, ByVal e As addCustomerCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub addCustomerPaymentMethodCompletedEventHandler(ByVal sender As Object, ByVal e As addCustomerPaymentMethodCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub addProductCompletedEventHandler(ByVal sender As Object, ByVal e As addProductCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub addProductCategoryCompletedEventHandler(ByVal sender As Object, ByVal e As addProductCategoryCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub addProductInventoryLocationCompletedEventHandler(ByVal sender As Object, ByVal e As addProductInventoryLocationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub addReceiptCompletedEventHandler(ByVal sender As Object, ByVal e As addReceiptCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub adjustInventoryCompletedEventHandler(ByVal sender As Object, ByVal e As adjustInventoryCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub bulkCurrencyConversionCompletedEventHandler(ByVal sender As Object, ByVal e As bulkCurrencyConversionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub captureTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As captureTransactionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub closeBatchCompletedEventHandler(ByVal sender As Object, ByVal e As closeBatchCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub convertTranToCustCompletedEventHandler(ByVal sender As Object, ByVal e As convertTranToCustCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub convertTranToPayMethodCompletedEventHandler(ByVal sender As Object, ByVal e As convertTranToPayMethodCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub copyCustomerCompletedEventHandler(ByVal sender As Object, ByVal e As copyCustomerCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub createBatchUploadCompletedEventHandler(ByVal sender As Object, ByVal e As createBatchUploadCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub currencyConversionCompletedEventHandler(ByVal sender As Object, ByVal e As currencyConversionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub deleteCustomerCompletedEventHandler(ByVal sender As Object, ByVal e As deleteCustomerCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub deleteCustomerPaymentMethodCompletedEventHandler(ByVal sender As Object, ByVal e As deleteCustomerPaymentMethodCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub deleteProductCompletedEventHandler(ByVal sender As Object, ByVal e As deleteProductCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub deleteProductCategoryCompletedEventHandler(ByVal sender As Object, ByVal e As deleteProductCategoryCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub deleteReceiptCompletedEventHandler(ByVal sender As Object, ByVal e As deleteReceiptCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub disableCustomerCompletedEventHandler(ByVal sender As Object, ByVal e As disableCustomerCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub emailTransactionReceiptCompletedEventHandler(ByVal sender As Object, ByVal e As emailTransactionReceiptCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub emailTransactionReceiptByNameCompletedEventHandler(ByVal sender As Object, ByVal e As emailTransactionReceiptByNameCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub enableCustomerCompletedEventHandler(ByVal sender As Object, ByVal e As enableCustomerCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub getAccountDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getAccountDetailsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub getBankListCompletedEventHandler(ByVal sender As Object, ByVal e As getBankListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub getBatchStatusCompletedEventHandler(ByVal sender As Object, ByVal e As getBatchStatusCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub getBatchTransactionsCompletedEventHandler(ByVal sender As Object, ByVal e As getBatchTransactionsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub getBatchUploadStatusCompletedEventHandler(ByVal sender As Object, ByVal e As getBatchUploadStatusCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub getCheckTraceCompletedEventHandler(ByVal sender As Object, ByVal e As getCheckTraceCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub getCustomerCompletedEventHandler(ByVal sender As Object, ByVal e As getCustomerCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub getCustomerHistoryCompletedEventHandler(ByVal sender As Object, ByVal e As getCustomerHistoryCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub getCustomerPaymentMethodCompletedEventHandler(ByVal sender As Object, ByVal e As getCustomerPaymentMethodCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub getCustomerPaymentMethodsCompletedEventHandler(ByVal sender As Object, ByVal e As getCustomerPaymentMethodsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub getCustomerReportCompletedEventHandler(ByVal sender As Object, ByVal e As getCustomerReportCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub getCustomFieldsCompletedEventHandler(ByVal sender As Object, ByVal e As getCustomFieldsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub getProductCompletedEventHandler(ByVal sender As Object, ByVal e As getProductCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub getProductCategoriesCompletedEventHandler(ByVal sender As Object, ByVal e As getProductCategoriesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub getProductCategoryCompletedEventHandler(ByVal sender As Object, ByVal e As getProductCategoryCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub getProductInventoryCompletedEventHandler(ByVal sender As Object, ByVal e As getProductInventoryCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub getProductInventoryLocationCompletedEventHandler(ByVal sender As Object, ByVal e As getProductInventoryLocationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub getProductInventoryLocationsCompletedEventHandler(ByVal sender As Object, ByVal e As getProductInventoryLocationsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub getReceiptCompletedEventHandler(ByVal sender As Object, ByVal e As getReceiptCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub getReceiptByNameCompletedEventHandler(ByVal sender As Object, ByVal e As getReceiptByNameCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub getReceiptsCompletedEventHandler(ByVal sender As Object, ByVal e As getReceiptsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub getRegistrationPinCompletedEventHandler(ByVal sender As Object, ByVal e As getRegistrationPinCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub getReportCompletedEventHandler(ByVal sender As Object, ByVal e As getReportCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub getSessionCompletedEventHandler(ByVal sender As Object, ByVal e As getSessionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub getSupportedCurrenciesCompletedEventHandler(ByVal sender As Object, ByVal e As getSupportedCurrenciesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub getSyncLogCompletedEventHandler(ByVal sender As Object, ByVal e As getSyncLogCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub getSyncLogCurrentPositionCompletedEventHandler(ByVal sender As Object, ByVal e As getSyncLogCurrentPositionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub getSystemInfoCompletedEventHandler(ByVal sender As Object, ByVal e As getSystemInfoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub getTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As getTransactionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub getTransactionCustomCompletedEventHandler(ByVal sender As Object, ByVal e As getTransactionCustomCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub getTransactionProfileCompletedEventHandler(ByVal sender As Object, ByVal e As getTransactionProfileCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub getTransactionReportCompletedEventHandler(ByVal sender As Object, ByVal e As getTransactionReportCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub getTransactionStatusCompletedEventHandler(ByVal sender As Object, ByVal e As getTransactionStatusCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub lookupCardTokenCompletedEventHandler(ByVal sender As Object, ByVal e As lookupCardTokenCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub moveCustomerCompletedEventHandler(ByVal sender As Object, ByVal e As moveCustomerCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub overrideTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As overrideTransactionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub pauseBatchUploadCompletedEventHandler(ByVal sender As Object, ByVal e As pauseBatchUploadCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub postAuthCompletedEventHandler(ByVal sender As Object, ByVal e As postAuthCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub quickUpdateCustomerCompletedEventHandler(ByVal sender As Object, ByVal e As quickUpdateCustomerCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub quickUpdateProductCompletedEventHandler(ByVal sender As Object, ByVal e As quickUpdateProductCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub refundTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As refundTransactionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub renderReceiptCompletedEventHandler(ByVal sender As Object, ByVal e As renderReceiptCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub renderReceiptByNameCompletedEventHandler(ByVal sender As Object, ByVal e As renderReceiptByNameCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub runAuthOnlyCompletedEventHandler(ByVal sender As Object, ByVal e As runAuthOnlyCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub runBatchUploadCompletedEventHandler(ByVal sender As Object, ByVal e As runBatchUploadCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub runCheckCreditCompletedEventHandler(ByVal sender As Object, ByVal e As runCheckCreditCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub runCheckSaleCompletedEventHandler(ByVal sender As Object, ByVal e As runCheckSaleCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub runCreditCompletedEventHandler(ByVal sender As Object, ByVal e As runCreditCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub runCustomerTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As runCustomerTransactionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub runQuickCreditCompletedEventHandler(ByVal sender As Object, ByVal e As runQuickCreditCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub runQuickSaleCompletedEventHandler(ByVal sender As Object, ByVal e As runQuickSaleCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub runSaleCompletedEventHandler(ByVal sender As Object, ByVal e As runSaleCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub runTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As runTransactionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub runTransactionAPICompletedEventHandler(ByVal sender As Object, ByVal e As runTransactionAPICompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub saveCardCompletedEventHandler(ByVal sender As Object, ByVal e As saveCardCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub saveCardsCompletedEventHandler(ByVal sender As Object, ByVal e As saveCardsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub searchBatchesCompletedEventHandler(ByVal sender As Object, ByVal e As searchBatchesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub searchBatchesCountCompletedEventHandler(ByVal sender As Object, ByVal e As searchBatchesCountCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub searchCustomerIDCompletedEventHandler(ByVal sender As Object, ByVal e As searchCustomerIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub searchCustomersCompletedEventHandler(ByVal sender As Object, ByVal e As searchCustomersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub searchCustomersCountCompletedEventHandler(ByVal sender As Object, ByVal e As searchCustomersCountCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub searchCustomersCustomCompletedEventHandler(ByVal sender As Object, ByVal e As searchCustomersCustomCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub searchProductsCompletedEventHandler(ByVal sender As Object, ByVal e As searchProductsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub searchProductsCountCompletedEventHandler(ByVal sender As Object, ByVal e As searchProductsCountCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub searchProductsCustomCompletedEventHandler(ByVal sender As Object, ByVal e As searchProductsCustomCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub searchTransactionsCompletedEventHandler(ByVal sender As Object, ByVal e As searchTransactionsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub searchTransactionsCountCompletedEventHandler(ByVal sender As Object, ByVal e As searchTransactionsCountCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub searchTransactionsCustomCompletedEventHandler(ByVal sender As Object, ByVal e As searchTransactionsCustomCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub setDefaultPaymentMethodCompletedEventHandler(ByVal sender As Object, ByVal e As setDefaultPaymentMethodCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub updateCustomerCompletedEventHandler(ByVal sender As Object, ByVal e As updateCustomerCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub updateCustomerPaymentMethodCompletedEventHandler(ByVal sender As Object, ByVal e As updateCustomerPaymentMethodCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub updateProductCompletedEventHandler(ByVal sender As Object, ByVal e As updateProductCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub updateProductCategoryCompletedEventHandler(ByVal sender As Object, ByVal e As updateProductCategoryCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub updateReceiptCompletedEventHandler(ByVal sender As Object, ByVal e As updateReceiptCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub uploadProductFileCompletedEventHandler(ByVal sender As Object, ByVal e As uploadProductFileCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub voidTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As voidTransactionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getSessionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the service reply in element 0, the only slot Result reads. The array passed to the
    ''' constructor is kept by reference, so it is shared with whoever built it rather than copied.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in this assembly can create one. A handler receives it ready made and
    ''' reads the outcome through Error, Cancelled, UserState and Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base keeps the exception, the cancelled flag and the user state. Result relies on
        ' them, because RaiseExceptionIfNecessary consults them before any element is read.
        MyBase.New(exception, cancelled, userState)
        ' The array is not checked here. A Nothing or empty array is accepted, and the problem
        ' surfaces only when Result indexes it (NullReferenceException or
        ' IndexOutOfRangeException), and only for a call that neither failed nor was cancelled.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As TransactionSession
        Get
            ' Runs first, so a failed call throws TargetInvocationException with Error as its
            ' inner exception and a cancelled one throws InvalidOperationException, all before
            ' results is touched. A handler that wants no exception must test e.Error and
            ' e.Cancelled itself, as the runSaleCompleted handler in Sale.vb tests e.Error before
            ' reading Result.
            Me.RaiseExceptionIfNecessary
            ' A Nothing element comes back as Nothing, so check for it before reading the
            ' session's fields. An element of another reference type throws InvalidCastException.
            ' Each read repeats the check and the cast, with nothing cached.
            Return CType(Me.results(0),TransactionSession)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getTransactionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same single-slot layout as getSessionCompletedEventArgs. Element 0 is expected to hold a
    ''' TransactionObject.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, like the other event-args constructors here, so handlers never build one and only
    ''' read what they are given.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Stores the failure and cancellation state that Result checks before it returns anything.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the caller's array itself, so a later change to element 0 by its owner is what
        ' Result returns.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As TransactionObject
        Get
            ' Throws for a failed or cancelled call, so reading Result without first checking
            ' Error and Cancelled needs a Try block around it.
            Me.RaiseExceptionIfNecessary
            ' The type is TransactionObject, not TransactionResponse as in
            ' getTransactionStatusCompletedEventArgs, so code that reads one cannot be reused
            ' unchanged for the other. A Nothing element passes through as Nothing.
            Return CType(Me.results(0),TransactionObject)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class getTransactionStatusCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 is expected to hold a TransactionResponse, the same type that
    ''' runSaleCompletedEventArgs returns.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Construction stays inside this assembly. The event handler only consumes the finished
    ''' object.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base keeps the values that RaiseExceptionIfNecessary reads in Result. UserState is
        ' returned unchanged, so callers can use it to match a completion to the request that
        ' started it.
        MyBase.New(exception, cancelled, userState)
        ' A reference to the caller's array is kept, with no copy and no length check.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As TransactionResponse
        Get
            ' A failure or cancellation throws here instead of yielding a response, so a returned
            ' value always comes from a call that neither failed nor was cancelled.
            Me.RaiseExceptionIfNecessary
            ' Returns the same response type as runSaleCompleted, so its Result and RefNum can be
            ' read the way the handler in Sale.vb reads them. A Nothing element returns Nothing,
            ' which that handler would not survive.
            Return CType(Me.results(0),TransactionResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class updateCustomerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 holds the reply that Result converts to Boolean.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only this assembly creates these. Handlers read the outcome through Error, Cancelled and
    ''' Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Passes the failure and cancellation state to the base, where Result's first step checks
        ' it.
        MyBase.New(exception, cancelled, userState)
        ' The array is stored as given, so a Nothing or empty array fails only when Result indexes
        ' it.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Checked before the conversion, so a failed call throws rather than reading as False.
            ' Without this check, a failure and a False reply would look alike.
            Me.RaiseExceptionIfNecessary
            ' Converting from Object to Boolean uses Visual Basic conversion rules. Nothing gives
            ' False, a boxed Boolean is unboxed, any non-zero number gives True, and strings such
            ' as "True" or "False" are parsed, while other values throw InvalidCastException. So a
            ' missing reply and a False reply give the same Result.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class
