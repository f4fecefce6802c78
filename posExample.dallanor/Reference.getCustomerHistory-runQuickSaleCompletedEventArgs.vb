' Hands the outcome of each finished asynchronous call to its completion handler, one class per
' call, each typed for what that call returns. Every class stores the object array given to its
' Friend constructor and passes the error, cancellation flag and user token to the
' AsyncCompletedEventArgs base. Result first calls the inherited RaiseExceptionIfNecessary, then
' casts element 0 of the stored array to the call's return type. A handler should therefore read
' Error and Cancelled before Result, because a failed or cancelled call makes Result throw instead
' of returning a value.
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
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class getCustomerHistoryCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Values returned by the finished operation. Result reads element 0 and ignores any later
    ''' elements.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in this assembly can build one; a handler receives it already filled
    ''' in.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base keeps the exception, the cancelled flag and the caller's token and exposes them
        ' as Error, Cancelled and UserState, which a handler can read without touching Result.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array reference itself rather than a copy, so later writes to the caller's
        ' array show through Result.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As TransactionSearchResult
        Get
            ' Throws before any cast: a TargetInvocationException wrapping Error when the call
            ' failed, otherwise an InvalidOperationException when it was cancelled.
            Me.RaiseExceptionIfNecessary
            ' A Nothing element comes back as Nothing, and an element of another type raises
            ' InvalidCastException. An empty array fails here with IndexOutOfRangeException, and a
            ' Nothing array fails with NullReferenceException.
            Return CType(Me.results(0),TransactionSearchResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class getCustomerPaymentMethodCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same single-slot layout as the other classes here: slot 0 holds the PaymentMethod.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The error is checked before the cancelled flag, so when both are passed, reading Result
        ' reports the exception rather than the cancellation.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As PaymentMethod
        Get
            ' Keeps a failed or cancelled call from handing back whatever happens to sit in slot
            ' 0.
            Me.RaiseExceptionIfNecessary
            ' A reference-type cast returns the object in slot 0 as it is, so every handler
            ' holding these arguments sees the same instance and any change made to it.
            Return CType(Me.results(0),PaymentMethod)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class getCustomerPaymentMethodsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds one element, the PaymentMethod array, wrapped in the outer Object array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' No argument is validated here, so a Nothing results array only shows up later, when
        ' Result is read.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Because a Nothing slot passes the cast unchanged, a handler must test for Nothing before
    ''' iterating. An empty array simply gives zero iterations.
    ''' </summary>
    Public ReadOnly Property Result() As PaymentMethod()
        Get
            Me.RaiseExceptionIfNecessary
            ' Succeeds when the stored array's element type is PaymentMethod or derives from it.
            ' An Object array holding PaymentMethod items still raises InvalidCastException.
            Return CType(Me.results(0),PaymentMethod())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class getCustomerReportCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is expected to hold the report text.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The exception, cancelled and userState arguments are passed straight through to the base in
    ''' that order.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' Reading Result on a cancelled call throws even when slot 0 holds text.
            Me.RaiseExceptionIfNecessary
            ' CType from Object to String goes through the VB runtime conversion, so a boxed
            ' number or Boolean is turned into text, for example 42 becomes "42"; Nothing stays
            ' Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class getCustomFieldsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The FieldValue array sits at index 0, the same shape used by
    ''' getTransactionCustomCompletedEventArgs.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Shares its return type with getTransactionCustomCompletedEventArgs.Result, so one routine
    ''' can process the values from either call.
    ''' </summary>
    Public ReadOnly Property Result() As FieldValue()
        Get
            ' Must come before the cast, or a failed call would show up as a cast or index error
            ' instead of its real exception.
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot 0 is returned as Nothing rather than as an empty array.
            Return CType(Me.results(0),FieldValue())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class getProductCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only element 0 matters; Result never reads a longer array past its first entry.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Each completed call gets a new instance, so results from different calls never share this
    ''' field.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns one Product instance, not a list.
    ''' </summary>
    Public ReadOnly Property Result() As Product
        Get
            ' A handler that checks e.Error and e.Cancelled first never reaches these throws.
            Me.RaiseExceptionIfNecessary
            ' Returns Nothing when slot 0 is empty and throws InvalidCastException when it holds
            ' something other than a Product.
            Return CType(Me.results(0),Product)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class getProductCategoryCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is expected to be a single ProductCategory.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The userState passed here comes back unchanged through UserState, letting a handler match
    ''' this completion to the call that started it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Single-category counterpart of getProductCategoriesCompletedEventArgs.Result.
    ''' </summary>
    Public ReadOnly Property Result() As ProductCategory
        Get
            Me.RaiseExceptionIfNecessary
            ' The instance in slot 0 is handed out directly, not cloned.
            Return CType(Me.results(0),ProductCategory)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class getProductCategoriesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is expected to hold a ProductCategory array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns the whole array at once, so a handler can read its Length before looping.
    ''' </summary>
    Public ReadOnly Property Result() As ProductCategory()
        Get
            Me.RaiseExceptionIfNecessary
            ' Array covariance lets an array whose elements derive from ProductCategory through,
            ' but an array of any other element type throws.
            Return CType(Me.results(0),ProductCategory())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class getProductInventoryCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is expected to hold an array of ProductInventory entries.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A zero-length array and Nothing both come back as they are, so a handler should test for
    ''' both.
    ''' </summary>
    Public ReadOnly Property Result() As ProductInventory()
        Get
            ' Repeated on every read: each access to Result on a failed call throws again.
            Me.RaiseExceptionIfNecessary
            ' No copy is made, so sorting or editing the returned array changes what later readers
            ' of Result see.
            Return CType(Me.results(0),ProductInventory())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class getProductInventoryLocationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is expected to hold one ProductInventoryLocation.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Single-location counterpart of getProductInventoryLocationsCompletedEventArgs.Result.
    ''' </summary>
    Public ReadOnly Property Result() As ProductInventoryLocation
        Get
            Me.RaiseExceptionIfNecessary
            ' InvalidCastException here means slot 0 held some other type, not that the call
            ' failed.
            Return CType(Me.results(0),ProductInventoryLocation)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class getProductInventoryLocationsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is expected to hold a ProductInventoryLocation array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns the array object itself each time it is read.
    ''' </summary>
    Public ReadOnly Property Result() As ProductInventoryLocation()
        Get
            Me.RaiseExceptionIfNecessary
            ' For example, an array typed as ProductInventoryLocation() with two entries comes
            ' back with Length 2, while an Object() array holding the same two entries throws
            ' here.
            Return CType(Me.results(0),ProductInventoryLocation())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class getReceiptCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is expected to hold one Receipt.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Same Receipt type as getReceiptByNameCompletedEventArgs.Result, so both calls can feed one
    ''' display routine.
    ''' </summary>
    Public ReadOnly Property Result() As Receipt
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot returns Nothing, so the handler must check before reading Receipt
            ' members.
            Return CType(Me.results(0),Receipt)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class getReceiptByNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Shaped like getReceiptCompletedEventArgs.results: one Receipt at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Identical in form to the constructor of getReceiptCompletedEventArgs; only the class name
    ''' tells the two completions apart.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Receipt
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the stored Receipt instance without copying it.
            Return CType(Me.results(0),Receipt)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class getReceiptsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is expected to hold a Receipt array, unlike the single Receipt of
    ''' getReceiptCompletedEventArgs.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A handler should test for Nothing before looping, since a Nothing slot passes the cast
    ''' unchanged.
    ''' </summary>
    Public ReadOnly Property Result() As Receipt()
        Get
            Me.RaiseExceptionIfNecessary
            ' Only an array typed as Receipt(), or as an array of a type derived from Receipt,
            ' passes this cast.
            Return CType(Me.results(0),Receipt())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class getRegistrationPinCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is expected to hold the pin as text.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The runtime conversion below turns a numeric value in slot 0 into text, so the value comes
    ''' back as a String even when the stored object is a number.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through as Nothing, so a handler must tell an absent value apart from
            ' an empty string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class getReportCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One element is expected, holding the report text.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' Runs before the cast, so an error in a failed call is raised here as a
            ' TargetInvocationException with the original exception as InnerException.
            Me.RaiseExceptionIfNecessary
            ' Converts through the VB runtime, so a non-string value such as a boxed Boolean True
            ' becomes "True" rather than throwing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class getSupportedCurrenciesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is expected to hold a CurrencyObject array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The array comes back in the order it was stored; nothing here sorts or filters it.
    ''' </summary>
    Public ReadOnly Property Result() As CurrencyObject()
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing or a zero-length array passes through unchanged, so a handler must handle
            ' both before indexing.
            Return CType(Me.results(0),CurrencyObject())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class getSyncLogCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is expected to hold a SyncLog array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns the same array object on every read, so entries removed by one handler are gone for
    ''' the next.
    ''' </summary>
    Public ReadOnly Property Result() As SyncLog()
        Get
            Me.RaiseExceptionIfNecessary
            ' InvalidCastException means the stored array's element type is neither SyncLog nor
            ' derived from it.
            Return CType(Me.results(0),SyncLog())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class getSyncLogCurrentPositionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is expected to hold the position as text.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The position is returned as text, not parsed, so any numeric comparison needs its own
    ''' conversion by the caller.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' A boxed number in slot 0 is turned into its decimal text, for example 1500 becomes
            ' "1500".
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class getSystemInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is expected to hold one SystemInfo.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns the SystemInfo instance itself, shared with anyone else holding these arguments.
    ''' </summary>
    Public ReadOnly Property Result() As SystemInfo
        Get
            ' A cancelled call makes this throw InvalidOperationException even though no exception
            ' was passed in.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SystemInfo)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class getTransactionCustomCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is expected to hold a FieldValue array, the same shape as in
    ''' getCustomFieldsCompletedEventArgs.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Same FieldValue array type as getCustomFieldsCompletedEventArgs.Result.
    ''' </summary>
    Public ReadOnly Property Result() As FieldValue()
        Get
            Me.RaiseExceptionIfNecessary
            ' The cast leaves the element order exactly as the array was stored.
            Return CType(Me.results(0),FieldValue())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class getTransactionProfileCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is expected to hold one TransactionProfile.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Nothing is a possible value, so a handler should test before reading profile members.
    ''' </summary>
    Public ReadOnly Property Result() As TransactionProfile
        Get
            Me.RaiseExceptionIfNecessary
            ' A slot holding a type unrelated to TransactionProfile raises InvalidCastException
            ' here.
            Return CType(Me.results(0),TransactionProfile)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class getTransactionReportCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is expected to hold the report text.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Text result, read through the same guard-then-convert steps as
    ''' getReportCompletedEventArgs.Result.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing stays Nothing, while a zero-length string comes back as a zero-length
            ' string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class moveCustomerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is expected to hold the text this call returns.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The value is passed on as text, uninterpreted; any meaning is left to the handler.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Uses the runtime String conversion, so non-string primitives are turned into text
            ' instead of throwing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class pauseBatchUploadCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is expected to hold a boxed Boolean.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Nothing in slot 0 reads as False, so "no value" and "False" look the same to a handler.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' CType to Boolean goes through the VB runtime: Nothing gives False, the string "true"
            ' gives True, and an Integer gives True unless it is 0.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class postAuthCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is expected to hold one TransactionResponse.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Shares the TransactionResponse type with the refund, credit, check credit, customer
    ''' transaction and quick sale classes here, so one handler can process all of them.
    ''' </summary>
    Public ReadOnly Property Result() As TransactionResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' The instance in slot 0 is returned as is; a Nothing slot returns Nothing.
            Return CType(Me.results(0),TransactionResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class quickUpdateCustomerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is expected to hold a boxed Boolean.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Same Boolean conversion as pauseBatchUploadCompletedEventArgs.Result, so a Nothing slot also
    ''' reads as False here.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' An unboxed string such as "False" converts to False, while text that is not a
            ' Boolean raises InvalidCastException.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class quickUpdateProductCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is expected to hold a boxed Boolean.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Read e.Error first: a failed call throws here instead of returning False.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' For example, a boxed Integer 1 in slot 0 converts to True and 0 converts to False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class refundTransactionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is expected to hold one TransactionResponse.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A Nothing result is possible even when Error is Nothing, so a handler should test the
    ''' returned value.
    ''' </summary>
    Public ReadOnly Property Result() As TransactionResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' InvalidCastException here means slot 0 held something other than a
            ' TransactionResponse.
            Return CType(Me.results(0),TransactionResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class renderReceiptCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is expected to hold the rendered text.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Same text conversion as renderReceiptByNameCompletedEventArgs.Result.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through, so a handler should test before using the text.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class renderReceiptByNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Shaped like the results of renderReceiptCompletedEventArgs: one text value at index 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns the text from slot 0 through the same guard and conversion as
    ''' renderReceiptCompletedEventArgs.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' A boxed non-string primitive is converted to text instead of raising an error.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class runBatchUploadCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is expected to hold a boxed Boolean.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A cancelled call throws here instead of returning False, so test e.Cancelled first.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing gives False, True gives True, and a non-Boolean string raises
            ' InvalidCastException.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class runCreditCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is expected to hold one TransactionResponse.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns the same TransactionResponse type as the other transaction calls in this group.
    ''' </summary>
    Public ReadOnly Property Result() As TransactionResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the stored instance as is, and an empty results array raises
            ' IndexOutOfRangeException.
            Return CType(Me.results(0),TransactionResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class runCheckCreditCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is expected to hold one TransactionResponse.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Read only after confirming e.Error is Nothing and e.Cancelled is False, or this getter
    ''' throws.
    ''' </summary>
    Public ReadOnly Property Result() As TransactionResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' A stored object of a type derived from TransactionResponse passes the cast and is
            ' returned as that object.
            Return CType(Me.results(0),TransactionResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class runCustomerTransactionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is expected to hold one TransactionResponse.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A Nothing slot returns Nothing rather than throwing.
    ''' </summary>
    Public ReadOnly Property Result() As TransactionResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Only slot 0 is read; any later elements are ignored.
            Return CType(Me.results(0),TransactionResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class runQuickSaleCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is expected to hold one TransactionResponse.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The last of these classes, built the same way: the array is kept here and the other three
    ''' arguments go to the base.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' When both an error and a cancellation are present, the TargetInvocationException for the
    ''' error is the one raised.
    ''' </summary>
    Public ReadOnly Property Result() As TransactionResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' A TransactionResponse in slot 0 comes back as the same instance, Nothing comes back
            ' as Nothing, and any other type raises InvalidCastException.
            Return CType(Me.results(0),TransactionResponse)
        End Get
    End Property
End Class
