' Carries the outcome of asynchronous web service calls, with one small class per operation, and
' every class derives from AsyncCompletedEventArgs. The code that finishes a call passes in the
' reply values as an Object array, along with any exception, the cancelled flag and the caller's
' user state. The class keeps the array and hands the other three values to the base class. When a
' handler reads Result, the base check runs first, so a failed or cancelled call throws instead of
' returning data. Only after that check is the first array element cast to the operation's reply
' type, so handlers should test Error and Cancelled before touching Result.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Completion data for runAuthOnly. The attributes make the debugger step over these members and
''' keep design tools on the code view; none of them change what Result returns or throws.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class runAuthOnlyCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values as received. Only index 0 is ever read, and the field holds the caller's array
    ''' by reference, so a later change to that array by the creating code shows through Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The constructor is Friend, so only code in the same assembly can build one. The exception,
    ''' cancelled and userState arguments become the base class's Error, Cancelled and UserState
    ''' properties.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base constructor stores the error and cancel state that RaiseExceptionIfNecessary
        ' checks later. This class keeps no copy of them, so the base class is the only place they
        ' live.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As TransactionResponse
        Get
            ' The guard runs before any cast. If Error is set, it throws a
            ' TargetInvocationException with that error as InnerException; otherwise, if Cancelled
            ' is True, it throws an InvalidOperationException. In either case results(0) is never
            ' read.
            Me.RaiseExceptionIfNecessary
            ' An empty array throws IndexOutOfRangeException here, and an element 0 that is not a
            ' TransactionResponse makes CType throw InvalidCastException. A Nothing element comes
            ' back as Nothing.
            Return CType(Me.results(0),TransactionResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for runSale. It follows the same store-then-guard pattern as runAuthOnly and
''' exposes a TransactionResponse through Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class runSaleCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor: the reply array is kept here, and the error, cancel flag and user state
    ''' go to the base class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As TransactionResponse
        Get
            ' If the call failed or was cancelled, Result throws instead of returning stale or
            ' partial data. Reading Error first avoids the exception.
            Me.RaiseExceptionIfNecessary
            ' CType on a reference type hands back the same object held in the array, so changes a
            ' handler makes to it are seen by any other reader of Result.
            Return CType(Me.results(0),TransactionResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for runCheckSale, which also returns a TransactionResponse from element 0 of the
''' reply array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class runCheckSaleCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As TransactionResponse
        Get
            ' Every read of Result repeats this check, so reading Result twice on a failed call
            ' throws twice; the outcome is never cached.
            Me.RaiseExceptionIfNecessary
            ' A TransactionResponse is returned unchanged. A Nothing reply reaches the handler as
            ' Nothing, so a null check is still needed after a successful call.
            Return CType(Me.results(0),TransactionResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for runTransaction; its Result has the same TransactionResponse type as the
''' other run operations.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class runTransactionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Constructed once per completed call; its state is fixed after this point, since no member
    ''' changes results.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As TransactionResponse
        Get
            ' Throws TargetInvocationException for a failed call and InvalidOperationException for
            ' a cancelled one, with Error checked first, before the cast runs.
            Me.RaiseExceptionIfNecessary
            ' Index 0 is the only element read; any further entries in the reply array are
            ' ignored.
            Return CType(Me.results(0),TransactionResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for runTransactionAPI, again with a TransactionResponse as its result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class runTransactionAPICompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As TransactionResponse
        Get
            ' The guard sits inside the getter rather than the constructor, so the object can be
            ' built and delivered to a handler even when the call failed.
            Me.RaiseExceptionIfNecessary
            ' An empty reply array would throw IndexOutOfRangeException here rather than return
            ' Nothing.
            Return CType(Me.results(0),TransactionResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for saveCard, whose result is a single CreditCardToken.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class saveCardCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreditCardToken
        Get
            ' No token is returned for a failed or cancelled call: this line throws first.
            Me.RaiseExceptionIfNecessary
            ' Element 0 must be a CreditCardToken or Nothing; any other type makes CType throw
            ' InvalidCastException.
            Return CType(Me.results(0),CreditCardToken)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for saveCards, whose result is an array of tokens rather than one token.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class saveCardsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreditCardToken()
        Get
            ' The same error and cancel guard applies to the whole array: a failed call yields no
            ' tokens at all, not a partial array.
            Me.RaiseExceptionIfNecessary
            ' Element 0 must itself be a CreditCardToken array. An Object array that happens to
            ' hold tokens fails this cast, and an empty token array comes back empty.
            Return CType(Me.results(0),CreditCardToken())
        End Get
    End Property
End Class

''' <summary>
''' Completion data for searchBatches, returning a BatchSearchResult.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class searchBatchesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As BatchSearchResult
        Get
            Me.RaiseExceptionIfNecessary
            ' The BatchSearchResult object stored in the array is returned as is, with no copy
            ' made by this cast.
            Return CType(Me.results(0),BatchSearchResult)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for searchBatchesCount. Its Result is declared as BatchSearchResult, the same
''' type searchBatchesCompletedEventArgs uses.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class searchBatchesCountCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As BatchSearchResult
        Get
            ' A cancelled search throws InvalidOperationException here, unless Error is also set,
            ' in which case TargetInvocationException wins.
            Me.RaiseExceptionIfNecessary
            ' Because the type matches searchBatches, the same code can read the value from either
            ' event.
            Return CType(Me.results(0),BatchSearchResult)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for searchCustomerID, whose result is a String.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class searchCustomerIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' The guard runs first, so a Nothing string from this property always means the call
            ' succeeded and the reply itself was Nothing.
            Me.RaiseExceptionIfNecessary
            ' CType from Object to String passes Nothing through, so handlers should test for
            ' Nothing as well as for empty text.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for searchCustomers, returning a CustomerSearchResult.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class searchCustomersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CustomerSearchResult
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 is cast to CustomerSearchResult; a mismatched type raises
            ' InvalidCastException in the handler that reads Result.
            Return CType(Me.results(0),CustomerSearchResult)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for searchCustomersCount, declared with the same CustomerSearchResult type as
''' searchCustomers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class searchCustomersCountCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CustomerSearchResult
        Get
            ' Both Error and Cancelled are checked on each read, before element 0 is touched.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),CustomerSearchResult)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for searchProducts, returning a ProductSearchResult.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class searchProductsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ProductSearchResult
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the array's ProductSearchResult; a Nothing entry is passed on as Nothing.
            Return CType(Me.results(0),ProductSearchResult)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for searchProductsCount, which also exposes a ProductSearchResult.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class searchProductsCountCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ProductSearchResult
        Get
            Me.RaiseExceptionIfNecessary
            ' The cast type matches searchProducts, so a handler can treat both results alike.
            Return CType(Me.results(0),ProductSearchResult)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for searchProductsCustom, whose result is returned as a String rather than a
''' ProductSearchResult.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class searchProductsCustomCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' The text is handed over as received, with no parsing or trimming here; Nothing stays
            ' Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for searchTransactions, returning a TransactionSearchResult.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class searchTransactionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As TransactionSearchResult
        Get
            Me.RaiseExceptionIfNecessary
            ' After the guard, element 0 is cast to TransactionSearchResult.
            Return CType(Me.results(0),TransactionSearchResult)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for searchTransactionsCount, declared with the same TransactionSearchResult type
''' as searchTransactions.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class searchTransactionsCountCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As TransactionSearchResult
        Get
            ' A failed count call throws here and returns no result.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),TransactionSearchResult)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for searchTransactionsCustom, whose result is a String.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class searchTransactionsCustomCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' The String comes straight from element 0, so any format it has is set by the reply.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for searchCustomersCustom, which also returns a String.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class searchCustomersCustomCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' A wrong element type throws InvalidCastException; Nothing comes back as Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for setDefaultPaymentMethod, whose result is a Boolean.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class setDefaultPaymentMethodCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' CType unboxes element 0 to Boolean. A Nothing element converts to False, so a
            ' missing reply looks the same as a False reply to the handler.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for updateCustomerPaymentMethod, with a Boolean result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class updateCustomerPaymentMethodCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' A failed call throws here instead of reporting False, so False from Result means the
            ' call completed.
            Me.RaiseExceptionIfNecessary
            ' The Boolean is unboxed from element 0; Nothing there yields False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for updateProduct, with a Boolean result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class updateProductCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 is converted to Boolean after the error and cancel check.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for updateProductCategory, with a Boolean result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class updateProductCategoryCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' As in the other Boolean results, Nothing in element 0 reads as False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for updateReceipt, whose result is a String.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class updateReceiptCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns element 0 as a String; Nothing passes through unchanged.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for uploadProductFile, with a Boolean result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class uploadProductFileCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' A failed upload throws here rather than returning False.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for voidTransaction, with a Boolean result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class voidTransactionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 is unboxed to Boolean only after the guard has passed.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for overrideTransaction, with a Boolean result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class overrideTransactionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing element converts to False here, the same as for the other Boolean results.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class lookupCardTokenCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for lookupCardToken, set once in the constructor and read only by Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor for lookupCardToken; the exception and cancel flag go to the base
        ''' class for the Result guard.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreditCardToken
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as a CreditCardToken; Nothing stays Nothing, and a wrong type
                ' throws InvalidCastException.
                Return CType(Me.results(0),CreditCardToken)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class runQuickCreditCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for runQuickCredit, set once in the constructor and read only by Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The constructor for runQuickCredit follows the same pattern: the array is kept here, and
        ''' the remaining arguments go to AsyncCompletedEventArgs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As TransactionResponse
            Get
                ' The guard throws for a failed or cancelled call, so no TransactionResponse is
                ' returned in those cases.
                Me.RaiseExceptionIfNecessary
                ' Element 0 is cast to TransactionResponse; an empty array throws
                ' IndexOutOfRangeException.
                Return CType(Me.results(0),TransactionResponse)
            End Get
        End Property
    End Class
