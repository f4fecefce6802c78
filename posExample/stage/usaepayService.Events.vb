Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace stage
    
    Partial Public Class usaepayService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event deletePosDeviceRegistrationCompleted As deletePosDeviceRegistrationCompletedEventHandler
        
        '''<remarks/>
        Public Event deleteProductCompleted As deleteProductCompletedEventHandler
        
        '''<remarks/>
        Public Event deleteProductCategoryCompleted As deleteProductCategoryCompletedEventHandler
        
        '''<remarks/>
        Public Event deleteReceiptCompleted As deleteReceiptCompletedEventHandler
        
        '''<remarks/>
        Public Event disableCustomerCompleted As disableCustomerCompletedEventHandler
        
        '''<remarks/>
        Public Event displayPosDeviceScreenCompleted As displayPosDeviceScreenCompletedEventHandler
        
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
        
        '''<remarks/>
        Public Event getBatchUploadStatusCompleted As getBatchUploadStatusCompletedEventHandler
        
        '''<remarks/>
        Public Event getCheckOutStatusCompleted As getCheckOutStatusCompletedEventHandler
        
        '''<remarks/>
        Public Event getCheckTraceCompleted As getCheckTraceCompletedEventHandler
        
        '''<remarks/>
        Public Event getCustomerCompleted As getCustomerCompletedEventHandler
        
        '''<remarks/>
        Public Event getCustomerHistoryCompleted As getCustomerHistoryCompletedEventHandler
        
        '''<remarks/>
        Public Event getCustomerPaymentMethodCompleted As getCustomerPaymentMethodCompletedEventHandler
        
        '''<remarks/>
        Public Event getCustomerPaymentMethodsCompleted As getCustomerPaymentMethodsCompletedEventHandler
        
        '''<remarks/>
        Public Event getCustomerReportCompleted As getCustomerReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getCustomFieldsCompleted As getCustomFieldsCompletedEventHandler
        
        '''<remarks/>
        Public Event getPosDeviceCompleted As getPosDeviceCompletedEventHandler
        
        '''<remarks/>
        Public Event getPosDeviceScreenCompleted As getPosDeviceScreenCompletedEventHandler
        
        '''<remarks/>
        Public Event getProductCompleted As getProductCompletedEventHandler
        
        '''<remarks/>
        Public Event getProductCategoryCompleted As getProductCategoryCompletedEventHandler
        
        '''<remarks/>
        Public Event getProductCategoriesCompleted As getProductCategoriesCompletedEventHandler
        
        '''<remarks/>
        Public Event getProductInventoryCompleted As getProductInventoryCompletedEventHandler
        
        '''<remarks/>
        Public Event getProductInventoryLocationCompleted As getProductInventoryLocationCompletedEventHandler
        
        '''<remarks/>
        Public Event getProductInventoryLocationsCompleted As getProductInventoryLocationsCompletedEventHandler
        
        '''<remarks/>
        Public Event getReceiptCompleted As getReceiptCompletedEventHandler
        
        '''<remarks/>
        Public Event getReceiptByNameCompleted As getReceiptByNameCompletedEventHandler
        
        '''<remarks/>
        Public Event getReceiptsCompleted As getReceiptsCompletedEventHandler
        
        '''<remarks/>
        Public Event getRegistrationPinCompleted As getRegistrationPinCompletedEventHandler
        
        '''<remarks/>
        Public Event getReportCompleted As getReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getSessionCompleted As getSessionCompletedEventHandler
        
        '''<remarks/>
        Public Event getSupportedCurrenciesCompleted As getSupportedCurrenciesCompletedEventHandler
        
        '''<remarks/>
        Public Event getSyncLogCompleted As getSyncLogCompletedEventHandler
        
        '''<remarks/>
        Public Event getSyncLogCurrentPositionCompleted As getSyncLogCurrentPositionCompletedEventHandler
        
        '''<remarks/>
        Public Event getSystemInfoCompleted As getSystemInfoCompletedEventHandler
        
        '''<remarks/>
        Public Event getTransactionCompleted As getTransactionCompletedEventHandler
        
        '''<remarks/>
        Public Event getTransactionCustomCompleted As getTransactionCustomCompletedEventHandler
        
        '''<remarks/>
        Public Event getTransactionProfileCompleted As getTransactionProfileCompletedEventHandler
        
        '''<remarks/>
        Public Event getTransactionReportCompleted As getTransactionReportCompletedEventHandler
        
        '''<remarks/>
        Public Event getTransactionStatusCompleted As getTransactionStatusCompletedEventHandler
        
        '''<remarks/>
        Public Event moveCustomerCompleted As moveCustomerCompletedEventHandler
        
        '''<remarks/>
        Public Event lookupCardTokenCompleted As lookupCardTokenCompletedEventHandler
        
        '''<remarks/>
        Public Event pauseBatchUploadCompleted As pauseBatchUploadCompletedEventHandler
        
        '''<remarks/>
        Public Event postAuthCompleted As postAuthCompletedEventHandler
        
        '''<remarks/>
        Public Event quickUpdateCustomerCompleted As quickUpdateCustomerCompletedEventHandler
        
        '''<remarks/>
        Public Event quickUpdateProductCompleted As quickUpdateProductCompletedEventHandler
        
    End Class
    
End Namespace
