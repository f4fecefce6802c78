' Declares, in one part of the partial usaepayService SOAP client class, a public event for each
' named remote operation, each typed by its own handler delegate. Visual Basic lets only code
' inside the declaring class fire an event with RaiseEvent, so other parts of usaepayService raise
' these and outside callers can only subscribe. RaiseEvent on an event with no subscribers does
' nothing. Option Strict Off applies to this file alone and permits late binding and implicit
' narrowing conversions, while Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class usaepayService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Subscribers attach with AddHandler, or with a WithEvents field and a Handles clause. A
    ''' handler added with AddHandler stays referenced by this client until RemoveHandler, so a
    ''' long-lived client keeps its subscribers alive.
    ''' </summary>
    Public Event getBatchUploadStatusCompleted As getBatchUploadStatusCompletedEventHandler
    
    Public Event getCheckTraceCompleted As getCheckTraceCompletedEventHandler
    
    ''' <summary>
    ''' A handler runs synchronously on whichever thread executes RaiseEvent. A user-interface
    ''' handler must marshal to its own thread if the event is raised elsewhere.
    ''' </summary>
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
    
    ''' <summary>
    ''' When several handlers are attached to one event, they run in the order they were added. An
    ''' exception thrown by one handler stops the rest and propagates back to the code that raised
    ''' the event.
    ''' </summary>
    Public Event getReceiptCompleted As getReceiptCompletedEventHandler
    
    Public Event getReceiptByNameCompleted As getReceiptByNameCompletedEventHandler
    
    Public Event getReceiptsCompleted As getReceiptsCompletedEventHandler
    
    Public Event getRegistrationPinCompleted As getRegistrationPinCompletedEventHandler
    
    Public Event getReportCompleted As getReportCompletedEventHandler
    
    Public Event getSessionCompleted As getSessionCompletedEventHandler
    
    Public Event getSupportedCurrenciesCompleted As getSupportedCurrenciesCompletedEventHandler
    
    Public Event getSyncLogCompleted As getSyncLogCompletedEventHandler
    
    Public Event getSyncLogCurrentPositionCompleted As getSyncLogCurrentPositionCompletedEventHandler
    
    Public Event getSystemInfoCompleted As getSystemInfoCompletedEventHandler
    
    ''' <summary>
    ''' Each event is independent, so a handler attached to getTransactionCompleted is not called
    ''' for getTransactionStatusCompleted or any other similarly named event.
    ''' </summary>
    Public Event getTransactionCompleted As getTransactionCompletedEventHandler
    
    Public Event getTransactionCustomCompleted As getTransactionCustomCompletedEventHandler
    
    Public Event getTransactionProfileCompleted As getTransactionProfileCompletedEventHandler
    
    Public Event getTransactionReportCompleted As getTransactionReportCompletedEventHandler
    
    Public Event getTransactionStatusCompleted As getTransactionStatusCompletedEventHandler
    
    Public Event moveCustomerCompleted As moveCustomerCompletedEventHandler
    
    Public Event lookupCardTokenCompleted As lookupCardTokenCompletedEventHandler
    
    Public Event pauseBatchUploadCompleted As pauseBatchUploadCompletedEventHandler
    
    Public Event postAuthCompleted As postAuthCompletedEventHandler
    
    Public Event quickUpdateCustomerCompleted As quickUpdateCustomerCompletedEventHandler
    
    Public Event quickUpdateProductCompleted As quickUpdateProductCompletedEventHandler
    
    Public Event refundTransactionCompleted As refundTransactionCompletedEventHandler
    
    Public Event renderReceiptCompleted As renderReceiptCompletedEventHandler
    
    Public Event renderReceiptByNameCompleted As renderReceiptByNameCompletedEventHandler
    
    ''' <summary>
    ''' The run events are separate members, so code that handles every kind of charge or credit
    ''' must subscribe to each one it needs.
    ''' </summary>
    Public Event runBatchUploadCompleted As runBatchUploadCompletedEventHandler
    
    Public Event runCreditCompleted As runCreditCompletedEventHandler
    
    Public Event runCheckCreditCompleted As runCheckCreditCompletedEventHandler
    
    Public Event runCustomerTransactionCompleted As runCustomerTransactionCompletedEventHandler
    
    Public Event runQuickSaleCompleted As runQuickSaleCompletedEventHandler
    
    Public Event runQuickCreditCompleted As runQuickCreditCompletedEventHandler
    
    Public Event runAuthOnlyCompleted As runAuthOnlyCompletedEventHandler
    
    Public Event runSaleCompleted As runSaleCompletedEventHandler
    
    Public Event runCheckSaleCompleted As runCheckSaleCompletedEventHandler
    
    Public Event runTransactionCompleted As runTransactionCompletedEventHandler
    
    Public Event runTransactionAPICompleted As runTransactionAPICompletedEventHandler
    
    ''' <summary>
    ''' saveCardCompleted and saveCardsCompleted are distinct events with distinct delegate types,
    ''' so a handler written for one does not receive the other.
    ''' </summary>
    Public Event saveCardCompleted As saveCardCompletedEventHandler
    
    Public Event saveCardsCompleted As saveCardsCompletedEventHandler
    
    Public Event searchBatchesCompleted As searchBatchesCompletedEventHandler
    
    ''' <summary>
    ''' Each Count event is separate from its matching search event, so listening for search results
    ''' alone does not also deliver the count.
    ''' </summary>
    Public Event searchBatchesCountCompleted As searchBatchesCountCompletedEventHandler
    
    Public Event searchCustomerIDCompleted As searchCustomerIDCompletedEventHandler
    
    Public Event searchCustomersCompleted As searchCustomersCompletedEventHandler
    
    Public Event searchCustomersCountCompleted As searchCustomersCountCompletedEventHandler
    
    Public Event searchProductsCompleted As searchProductsCompletedEventHandler
    
    Public Event searchProductsCountCompleted As searchProductsCountCompletedEventHandler
    
    Public Event searchProductsCustomCompleted As searchProductsCustomCompletedEventHandler
    
    Public Event searchTransactionsCompleted As searchTransactionsCompletedEventHandler
    
    Public Event searchTransactionsCountCompleted As searchTransactionsCountCompletedEventHandler
    
    Public Event searchTransactionsCustomCompleted As searchTransactionsCustomCompletedEventHandler
    
    Public Event searchCustomersCustomCompleted As searchCustomersCustomCompletedEventHandler
    
    ''' <summary>
    ''' Like every event above, this one can be raised only from within usaepayService, and its
    ''' handler must match the signature of setDefaultPaymentMethodCompletedEventHandler.
    ''' </summary>
    Public Event setDefaultPaymentMethodCompleted As setDefaultPaymentMethodCompletedEventHandler
    
End Class
