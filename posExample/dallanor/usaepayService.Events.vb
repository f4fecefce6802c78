' Declares the completion events of a SOAP client proxy, which reaches its web service over HTTP
' through the SoapHttpClientProtocol base class. The class is partial, so these events belong to
' the same type as the parts that hold its operations and state. In VB, only code inside that type
' can raise them with RaiseEvent, so outside callers can only subscribe. Each event has its own
' delegate type, so a handler written for one operation cannot be attached to another's event. A
' handler added with AddHandler or through a WithEvents field only sees raisings that happen after
' it is attached.
Namespace dallanor

    Partial Public Class usaepayService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Every event here is declared with an explicit delegate type, so its handler signature
        ''' comes from that delegate rather than from this line. Changing a delegate's parameters
        ''' changes what every handler of its event must accept.
        ''' </summary>
        Public Event emailTransactionReceiptByNameCompleted As emailTransactionReceiptByNameCompletedEventHandler

        Public Event enableCustomerCompleted As enableCustomerCompletedEventHandler

        Public Event getAccountDetailsCompleted As getAccountDetailsCompletedEventHandler

        Public Event getBankListCompleted As getBankListCompletedEventHandler

        Public Event getBatchStatusCompleted As getBatchStatusCompletedEventHandler

        Public Event getBatchTransactionsCompleted As getBatchTransactionsCompletedEventHandler

        Public Event getBatchUploadStatusCompleted As getBatchUploadStatusCompletedEventHandler

        Public Event getCheckTraceCompleted As getCheckTraceCompletedEventHandler

        Public Event getCustomerCompleted As getCustomerCompletedEventHandler

        Public Event getCustomerHistoryCompleted As getCustomerHistoryCompletedEventHandler

        Public Event getCustomerPaymentMethodCompleted As getCustomerPaymentMethodCompletedEventHandler

        Public Event getCustomerPaymentMethodsCompleted As getCustomerPaymentMethodsCompletedEventHandler

        Public Event getCustomerReportCompleted As getCustomerReportCompletedEventHandler

        Public Event getCustomFieldsCompleted As getCustomFieldsCompletedEventHandler

        Public Event getProductCompleted As getProductCompletedEventHandler

        Public Event getProductCategoryCompleted As getProductCategoryCompletedEventHandler

        Public Event getProductCategoriesCompleted As getProductCategoriesCompletedEventHandler

        Public Event getProductInventoryCompleted As getProductInventoryCompletedEventHandler

        Public Event getProductInventoryLocationCompleted As getProductInventoryLocationCompletedEventHandler

        Public Event getProductInventoryLocationsCompleted As getProductInventoryLocationsCompletedEventHandler

        Public Event getReceiptCompleted As getReceiptCompletedEventHandler

        Public Event getReceiptByNameCompleted As getReceiptByNameCompletedEventHandler

        Public Event getReceiptsCompleted As getReceiptsCompletedEventHandler

        Public Event getRegistrationPinCompleted As getRegistrationPinCompletedEventHandler

        Public Event getReportCompleted As getReportCompletedEventHandler

        ''' <summary>
        ''' RaiseEvent on an event that has no handlers attached does nothing and throws no error,
        ''' so subscribing to this event, or to any other here, is optional.
        ''' </summary>
        Public Event getSessionCompleted As getSessionCompletedEventHandler

        Public Event getSupportedCurrenciesCompleted As getSupportedCurrenciesCompletedEventHandler

        Public Event getSyncLogCompleted As getSyncLogCompletedEventHandler

        Public Event getSyncLogCurrentPositionCompleted As getSyncLogCurrentPositionCompletedEventHandler

        Public Event getSystemInfoCompleted As getSystemInfoCompletedEventHandler

        Public Event getTransactionCompleted As getTransactionCompletedEventHandler

        Public Event getTransactionCustomCompleted As getTransactionCustomCompletedEventHandler

        Public Event getTransactionProfileCompleted As getTransactionProfileCompletedEventHandler

        Public Event getTransactionReportCompleted As getTransactionReportCompletedEventHandler

        Public Event getTransactionStatusCompleted As getTransactionStatusCompletedEventHandler

        Public Event moveCustomerCompleted As moveCustomerCompletedEventHandler

        Public Event lookupCardTokenCompleted As lookupCardTokenCompletedEventHandler

        Public Event pauseBatchUploadCompleted As pauseBatchUploadCompletedEventHandler

        ''' <summary>
        ''' One event can have several handlers attached. They run in the order they were added, and
        ''' an exception thrown by one stops the later ones from running.
        ''' </summary>
        Public Event postAuthCompleted As postAuthCompletedEventHandler

        Public Event quickUpdateCustomerCompleted As quickUpdateCustomerCompletedEventHandler

        Public Event quickUpdateProductCompleted As quickUpdateProductCompletedEventHandler

        Public Event refundTransactionCompleted As refundTransactionCompletedEventHandler

        Public Event renderReceiptCompleted As renderReceiptCompletedEventHandler

        Public Event renderReceiptByNameCompleted As renderReceiptByNameCompletedEventHandler

        Public Event runBatchUploadCompleted As runBatchUploadCompletedEventHandler

        Public Event runCreditCompleted As runCreditCompletedEventHandler

        Public Event runCheckCreditCompleted As runCheckCreditCompletedEventHandler

        Public Event runCustomerTransactionCompleted As runCustomerTransactionCompletedEventHandler

        Public Event runQuickSaleCompleted As runQuickSaleCompletedEventHandler

        Public Event runQuickCreditCompleted As runQuickCreditCompletedEventHandler

        Public Event runAuthOnlyCompleted As runAuthOnlyCompletedEventHandler

        ''' <summary>
        ''' A handler stays attached for the life of the proxy object unless it is removed with
        ''' RemoveHandler. If a reused proxy gets the same handler added before each call, that
        ''' handler runs once per attachment every time this event is raised.
        ''' </summary>
        Public Event runSaleCompleted As runSaleCompletedEventHandler

    End Class

End Namespace
