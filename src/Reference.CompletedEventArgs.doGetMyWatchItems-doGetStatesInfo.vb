' Defines, for each of a series of remote operations, a callback delegate type and an
' AsyncCompletedEventArgs subclass that carries that operation's outcome to the callback. Each
' args class takes an Object array of reply values plus an error, a cancellation flag and user
' state, and passes the last three to the base class. Every public property first calls
' RaiseExceptionIfNecessary, so reading data after a failed or cancelled call throws. Only after
' that check does a property cast one fixed slot of the array to its declared type. Slot 0 always
' backs Result, and any extra properties read slots 1, 2 and 3 in declaration order, so whoever
' fills the array must use exactly that order.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Handlers for the watch-items completion must match this signature: sender arrives as a plain
''' Object, and e is the typed args class declared next, whose properties give access to the reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetMyWatchItemsCompletedEventHandler(ByVal sender As Object, ByVal e As doGetMyWatchItemsCompletedEventArgs)

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class doGetMyWatchItemsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values by position: slot 0 is read as Integer by Result and slot 1 as a
    ''' WatchItemStruct array by watchitemslist. The array reference is kept as passed, so changes
    ''' its owner makes later show through these properties.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend access limits construction to code in the same assembly. When exception is set, every
    ''' property throws before indexing results, so the array's contents do not matter in that case.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class stores exception, cancelled and userState and exposes them as Error,
        ' Cancelled and UserState; VB requires this call to be the constructor's first statement.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            ' RaiseExceptionIfNecessary throws a TargetInvocationException wrapping Error when an
            ' error was recorded. Otherwise it throws InvalidOperationException when Cancelled is
            ' True, so only a successful completion reaches the cast below.
            Me.RaiseExceptionIfNecessary
            ' Converting a boxed Integer unboxes it, and a Nothing slot converts to 0 instead of
            ' throwing. For example, results = {3, list} gives Result = 3.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    Public ReadOnly Property watchitemslist() As WatchItemStruct()
        Get
            Me.RaiseExceptionIfNecessary
            ' This is a reference conversion: a Nothing slot yields Nothing, and an array of
            ' another element type throws InvalidCastException. A results array with fewer than
            ' two elements throws IndexOutOfRangeException here.
            Return CType(Me.results(1),WatchItemStruct())
        End Get
    End Property
End Class

''' <summary>
''' Callback signature for the watched-items completion; its args class keeps the same two-slot
''' layout as the watch-items args, but with a different element type in slot 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetMyWatchedItemsCompletedEventHandler(ByVal sender As Object, ByVal e As doGetMyWatchedItemsCompletedEventArgs)

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class doGetMyWatchedItemsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds an Integer for Result and slot 1 a WatchedItemStruct array; for example,
    ''' results = {5, arr} yields Result = 5 and watcheditemslist = arr.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Callers in the same assembly create this once per completed call. The base keeps the error,
    ''' cancellation and state, while the reply stays in results untouched.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            ' Reading Result after a cancelled call raises InvalidOperationException here, even
            ' when slot 0 already holds a number.
            Me.RaiseExceptionIfNecessary
            ' A Nothing in slot 0 comes back as 0, the same value an explicit zero reply would
            ' give.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    Public ReadOnly Property watcheditemslist() As WatchedItemStruct()
        Get
            Me.RaiseExceptionIfNecessary
            ' If slot 1 holds a WatchItemStruct array instead of WatchedItemStruct, the cast
            ' throws InvalidCastException rather than converting the elements.
            Return CType(Me.results(1),WatchedItemStruct())
        End Get
    End Property
End Class

''' <summary>
''' Callback signature for the won-items completion, whose args again pair an Integer in slot 0 with
''' a typed list in slot 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetMyWonItemsCompletedEventHandler(ByVal sender As Object, ByVal e As doGetMyWonItemsCompletedEventArgs)

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class doGetMyWonItemsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is an Integer read by Result and slot 1 a WonItemStruct array read by wonitemslist;
    ''' an array of length 1 makes only Result readable.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            ' Each getter repeats this check on its own, so reading wonitemslist alone still
            ' surfaces a recorded error.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    Public ReadOnly Property wonitemslist() As WonItemStruct()
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot gives Nothing here, so callers that loop over the list must test for
            ' Nothing before reading Length.
            Return CType(Me.results(1),WonItemStruct())
        End Get
    End Property
End Class

''' <summary>
''' Callback signature for the payment-data completion, whose args expose only a single array
''' result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetPaymentDataCompletedEventHandler(ByVal sender As Object, ByVal e As doGetPaymentDataCompletedEventArgs)

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class doGetPaymentDataCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only slot 0 is ever read, as a BillingDataType array; any further elements in results are
    ''' ignored.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As BillingDataType()
        Get
            ' Because an error is raised before the cast, Result never returns partial data from a
            ' failed call.
            Me.RaiseExceptionIfNecessary
            ' This returns the same array instance stored in results, so changing its elements
            ' also changes what other readers of Result see.
            Return CType(Me.results(0),BillingDataType())
        End Get
    End Property
End Class

''' <summary>
''' Callback signature for the payment-methods completion, with a single array result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetPaymentMethodsCompletedEventHandler(ByVal sender As Object, ByVal e As doGetPaymentMethodsCompletedEventArgs)

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class doGetPaymentMethodsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 carries a PaymentMethodStruct array; nothing else in results is used.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As PaymentMethodStruct()
        Get
            Me.RaiseExceptionIfNecessary
            ' An empty array and Nothing are returned as they stand; the getter adds no
            ' normalisation.
            Return CType(Me.results(0),PaymentMethodStruct())
        End Get
    End Property
End Class

''' <summary>
''' Callback signature for the post-buy data completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetPostBuyDataCompletedEventHandler(ByVal sender As Object, ByVal e As doGetPostBuyDataCompletedEventArgs)

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class doGetPostBuyDataCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only slot 0 matters here and is read as an ItemPostBuyDataStruct array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As ItemPostBuyDataStruct()
        Get
            Me.RaiseExceptionIfNecessary
            ' If results is Nothing on a successful completion, indexing it throws
            ' NullReferenceException.
            Return CType(Me.results(0),ItemPostBuyDataStruct())
        End Get
    End Property
End Class

''' <summary>
''' Callback signature for the buyer post-buy-forms completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetPostBuyFormsDataForBuyersCompletedEventHandler(ByVal sender As Object, ByVal e As doGetPostBuyFormsDataForBuyersCompletedEventArgs)

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class doGetPostBuyFormsDataForBuyersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds a PostBuyFormForBuyersDataStruct array, which is a different element type from
    ''' the sellers' variant declared below.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As PostBuyFormForBuyersDataStruct()
        Get
            Me.RaiseExceptionIfNecessary
            ' If a PostBuyFormDataStruct array is placed here by mistake, the cast fails with
            ' InvalidCastException at read time.
            Return CType(Me.results(0),PostBuyFormForBuyersDataStruct())
        End Get
    End Property
End Class

''' <summary>
''' Callback signature for the seller post-buy-forms completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetPostBuyFormsDataForSellersCompletedEventHandler(ByVal sender As Object, ByVal e As doGetPostBuyFormsDataForSellersCompletedEventArgs)

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class doGetPostBuyFormsDataForSellersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is read as a PostBuyFormDataStruct array; no other slot is consulted.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As PostBuyFormDataStruct()
        Get
            Me.RaiseExceptionIfNecessary
            ' This property is the only accessor, so the check and the cast happen once for each
            ' read, never in advance.
            Return CType(Me.results(0),PostBuyFormDataStruct())
        End Get
    End Property
End Class

''' <summary>
''' Callback signature for the post-buy item-info completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetPostBuyItemInfoCompletedEventHandler(ByVal sender As Object, ByVal e As doGetPostBuyItemInfoCompletedEventArgs)

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class doGetPostBuyItemInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds a PostBuyItemInfoStruct array, and other positions are unused.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As PostBuyItemInfoStruct()
        Get
            Me.RaiseExceptionIfNecessary
            ' A cancelled call throws before this line is reached, so the cast runs only on
            ' completed replies.
            Return CType(Me.results(0),PostBuyItemInfoStruct())
        End Get
    End Property
End Class

''' <summary>
''' Callback signature for the refund-form statuses completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetRefundFormsStatusesCompletedEventHandler(ByVal sender As Object, ByVal e As doGetRefundFormsStatusesCompletedEventArgs)

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class doGetRefundFormsStatusesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is a RefundFormStatusResultStruct array and is the whole reply as far as these
    ''' properties go.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As RefundFormStatusResultStruct()
        Get
            Me.RaiseExceptionIfNecessary
            ' Like the other array results, a Nothing slot passes through as Nothing and is not
            ' replaced by an empty array.
            Return CType(Me.results(0),RefundFormStatusResultStruct())
        End Get
    End Property
End Class

''' <summary>
''' Callback signature for the refund-reasons completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetRefundReasonsCompletedEventHandler(ByVal sender As Object, ByVal e As doGetRefundReasonsCompletedEventArgs)

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class doGetRefundReasonsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only slot 0, a RefundReasonStruct array, is exposed.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As RefundReasonStruct()
        Get
            Me.RaiseExceptionIfNecessary
            ' The getter has no caching: each read redoes the exception check and the cast on the
            ' stored array.
            Return CType(Me.results(0),RefundReasonStruct())
        End Get
    End Property
End Class

''' <summary>
''' Callback signature for the refund-transactions completion, whose args pair an Integer with a
''' list.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetRefundTransactionsCompletedEventHandler(ByVal sender As Object, ByVal e As doGetRefundTransactionsCompletedEventArgs)

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class doGetRefundTransactionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is an Integer for Result and slot 1 a RefundFormDataStruct array; for example,
    ''' results = {2, forms} gives Result = 2 and refundformslist = forms.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot reads as 0, so the Integer alone cannot show whether the reply
            ' supplied it.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    Public ReadOnly Property refundformslist() As RefundFormDataStruct()
        Get
            Me.RaiseExceptionIfNecessary
            ' This needs results to have at least two elements, or IndexOutOfRangeException is
            ' thrown.
            Return CType(Me.results(1),RefundFormDataStruct())
        End Get
    End Property
End Class

''' <summary>
''' Callback signature for the related-items completion, which returns one object instead of an
''' array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetRelatedItemsCompletedEventHandler(ByVal sender As Object, ByVal e As doGetRelatedItemsCompletedEventArgs)

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class doGetRelatedItemsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds a single RelatedItemsStruct value; no other slot is read.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As RelatedItemsStruct
        Get
            Me.RaiseExceptionIfNecessary
            ' The cast targets one RelatedItemsStruct, not an array, so an array placed in slot 0
            ' throws InvalidCastException.
            Return CType(Me.results(0),RelatedItemsStruct)
        End Get
    End Property
End Class

''' <summary>
''' Callback signature for the sell-form attributes completion, whose args expose three values.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetSellFormAttribsCompletedEventHandler(ByVal sender As Object, ByVal e As doGetSellFormAttribsCompletedEventArgs)

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class doGetSellFormAttribsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three-slot layout: slot 0 is a SellFormType array for Result, slot 1 a Long for verkey and
    ''' slot 2 a String for verstr, so results must have at least three elements to read verstr.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SellFormType()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SellFormType())
        End Get
    End Property
    
    ''' <summary>
    ''' verkey comes from slot 1 alone; it does not depend on Result being read first.
    ''' </summary>
    Public ReadOnly Property verkey() As Long
        Get
            Me.RaiseExceptionIfNecessary
            ' Converting to Long turns Nothing into 0 and widens a boxed Integer; for example, a
            ' boxed 42 comes back as 42L.
            Return CType(Me.results(1),Long)
        End Get
    End Property
    
    Public ReadOnly Property verstr() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Converting Object to String gives Nothing for a Nothing slot and turns a boxed
            ' number into its text instead of rejecting it.
            Return CType(Me.results(2),String)
        End Get
    End Property
End Class

''' <summary>
''' Callback signature for the sell-form fields completion, which uses the same three-slot layout as
''' the attributes args.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetSellFormFieldsCompletedEventHandler(ByVal sender As Object, ByVal e As doGetSellFormFieldsCompletedEventArgs)

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class doGetSellFormFieldsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is a SellFormType array, slot 1 a Long and slot 2 a String, read by Result, verkey
    ''' and verstr in that order.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SellFormType()
        Get
            Me.RaiseExceptionIfNecessary
            ' Result returns the array reference from slot 0, so verkey and verstr describe the
            ' same reply because all three come from one results array.
            Return CType(Me.results(0),SellFormType())
        End Get
    End Property
    
    Public ReadOnly Property verkey() As Long
        Get
            Me.RaiseExceptionIfNecessary
            ' An error raised by the check above stops this read before slot 1 is touched.
            Return CType(Me.results(1),Long)
        End Get
    End Property
    
    Public ReadOnly Property verstr() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' With a two-element results array, this read throws IndexOutOfRangeException while
            ' Result and verkey still work.
            Return CType(Me.results(2),String)
        End Get
    End Property
End Class

''' <summary>
''' Callback signature for the extended sell-form fields completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetSellFormFieldsExtCompletedEventHandler(ByVal sender As Object, ByVal e As doGetSellFormFieldsExtCompletedEventArgs)

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class doGetSellFormFieldsExtCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds a SellFormType array, slot 1 a Long and slot 2 a String; the positions match
    ''' the plain sell-form fields args exactly.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SellFormType()
        Get
            Me.RaiseExceptionIfNecessary
            ' The element type is SellFormType, the same as in the non-extended variant, so one
            ' array-handling routine can serve both.
            Return CType(Me.results(0),SellFormType())
        End Get
    End Property
    
    Public ReadOnly Property verkey() As Long
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot 1 yields 0L instead of an exception.
            Return CType(Me.results(1),Long)
        End Get
    End Property
    
    Public ReadOnly Property verstr() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' verstr can be Nothing even on success, when slot 2 itself is Nothing.
            Return CType(Me.results(2),String)
        End Get
    End Property
End Class

''' <summary>
''' Callback signature for the limited extended sell-form fields completion, whose args add a fourth
''' value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetSellFormFieldsExtLimitCompletedEventHandler(ByVal sender As Object, ByVal e As doGetSellFormFieldsExtLimitCompletedEventArgs)

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class doGetSellFormFieldsExtLimitCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Four slots: 0 is a SellFormType array, 1 a Long, 2 a String and 3 an Integer; for example,
    ''' {forms, 7L, s, 12} gives verkey = 7 and formfieldscount = 12.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SellFormType()
        Get
            Me.RaiseExceptionIfNecessary
            ' The check runs before indexing, so a failed call throws here even when results holds
            ' four elements.
            Return CType(Me.results(0),SellFormType())
        End Get
    End Property
    
    Public ReadOnly Property verkey() As Long
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 1 goes through Long conversion, so a boxed Integer 7 is widened to 7L.
            Return CType(Me.results(1),Long)
        End Get
    End Property
    
    Public ReadOnly Property verstr() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 2 is converted to String, and Nothing stays Nothing.
            Return CType(Me.results(2),String)
        End Get
    End Property
    
    ''' <summary>
    ''' formfieldscount is read independently of the Result array; nothing here checks that it
    ''' equals that array's Length.
    ''' </summary>
    Public ReadOnly Property formfieldscount() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Needs results to have at least four elements; a three-element array throws
            ' IndexOutOfRangeException only on this property.
            Return CType(Me.results(3),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Callback signature for the per-category sell-form fields completion, whose result is a single
''' object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetSellFormFieldsForCategoryCompletedEventHandler(ByVal sender As Object, ByVal e As doGetSellFormFieldsForCategoryCompletedEventArgs)

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class doGetSellFormFieldsForCategoryCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only slot 0 is used, holding one SellFormFieldsForCategoryStruct.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SellFormFieldsForCategoryStruct
        Get
            Me.RaiseExceptionIfNecessary
            ' This is a single-object cast; passing a SellFormType array here throws
            ' InvalidCastException.
            Return CType(Me.results(0),SellFormFieldsForCategoryStruct)
        End Get
    End Property
End Class

''' <summary>
''' Callback signature for the limited sell-form fields completion, with the same four-slot layout
''' as the extended limited variant.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetSellFormFieldsLimitCompletedEventHandler(ByVal sender As Object, ByVal e As doGetSellFormFieldsLimitCompletedEventArgs)

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class doGetSellFormFieldsLimitCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is a SellFormType array, slot 1 a Long, slot 2 a String and slot 3 an Integer count.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SellFormType()
        Get
            Me.RaiseExceptionIfNecessary
            ' Result reads only slot 0, so it still works when results has fewer than four
            ' elements.
            Return CType(Me.results(0),SellFormType())
        End Get
    End Property
    
    Public ReadOnly Property verkey() As Long
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot 1 gives 0L.
            Return CType(Me.results(1),Long)
        End Get
    End Property
    
    Public ReadOnly Property verstr() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot 2 is returned as Nothing, not as an empty string.
            Return CType(Me.results(2),String)
        End Get
    End Property
    
    Public ReadOnly Property formfieldscount() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot 3 reads as 0, and a missing slot 3 throws IndexOutOfRangeException.
            Return CType(Me.results(3),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Callback signature for the sell-rating reasons completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetSellRatingReasonsCompletedEventHandler(ByVal sender As Object, ByVal e As doGetSellRatingReasonsCompletedEventArgs)

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class doGetSellRatingReasonsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is a SellRatingInfoStruct array, which is all the args expose.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SellRatingInfoStruct()
        Get
            Me.RaiseExceptionIfNecessary
            ' A type mismatch in slot 0 surfaces here as InvalidCastException, after the error and
            ' cancellation checks have passed.
            Return CType(Me.results(0),SellRatingInfoStruct())
        End Get
    End Property
End Class

''' <summary>
''' Callback signature for the service-info completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetServiceInfoCompletedEventHandler(ByVal sender As Object, ByVal e As doGetServiceInfoCompletedEventArgs)

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class doGetServiceInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only slot 0 is read, as a ServiceInfoStruct array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As ServiceInfoStruct()
        Get
            Me.RaiseExceptionIfNecessary
            ' The returned array is the stored instance, not a copy.
            Return CType(Me.results(0),ServiceInfoStruct())
        End Get
    End Property
End Class

''' <summary>
''' Callback signature for the service-info categories completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetServiceInfoCategoriesCompletedEventHandler(ByVal sender As Object, ByVal e As doGetServiceInfoCategoriesCompletedEventArgs)

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class doGetServiceInfoCategoriesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds a ServiceInfoCatStruct array, which is a different element type from the
    ''' ServiceInfoStruct in the args above.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As ServiceInfoCatStruct()
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot 0 passes through as Nothing.
            Return CType(Me.results(0),ServiceInfoCatStruct())
        End Get
    End Property
End Class

''' <summary>
''' Callback signature for the service-templates completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetServiceTemplatesCompletedEventHandler(ByVal sender As Object, ByVal e As doGetServiceTemplatesCompletedEventArgs)

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class doGetServiceTemplatesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is a TemplateInfoType array; other slots are unused.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As TemplateInfoType()
        Get
            Me.RaiseExceptionIfNecessary
            ' The check above guarantees this cast only runs on a reply that completed without an
            ' error or cancellation.
            Return CType(Me.results(0),TemplateInfoType())
        End Get
    End Property
End Class

''' <summary>
''' Callback signature for the widget session-handle completion, whose args pair a String with a
''' Long.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetSessionHandleForWidgetCompletedEventHandler(ByVal sender As Object, ByVal e As doGetSessionHandleForWidgetCompletedEventArgs)

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class doGetSessionHandleForWidgetCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is a String read by Result and slot 1 a Long read by servertime.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Here Result is a String rather than a count or array; a Nothing slot gives Nothing,
            ' and a boxed number would come back as its text.
            Return CType(Me.results(0),String)
        End Get
    End Property
    
    Public ReadOnly Property servertime() As Long
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot 1 converts to 0L, which is the same value as an explicit zero.
            Return CType(Me.results(1),Long)
        End Get
    End Property
End Class

''' <summary>
''' Callback signature for the shipment-data completion, which returns a list and a Long.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetShipmentDataCompletedEventHandler(ByVal sender As Object, ByVal e As doGetShipmentDataCompletedEventArgs)

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class doGetShipmentDataCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is a ShipmentDataStruct array for Result and slot 1 a Long for localversion.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As ShipmentDataStruct()
        Get
            Me.RaiseExceptionIfNecessary
            ' Reading Result does not require slot 1 to exist.
            Return CType(Me.results(0),ShipmentDataStruct())
        End Get
    End Property
    
    Public ReadOnly Property localversion() As Long
        Get
            Me.RaiseExceptionIfNecessary
            ' This needs results to have at least two elements; a Nothing slot yields 0L.
            Return CType(Me.results(1),Long)
        End Get
    End Property
End Class

''' <summary>
''' Callback signature for the related-items shipment completion, whose result is a single object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetShipmentDataForRelatedItemsCompletedEventHandler(ByVal sender As Object, ByVal e As doGetShipmentDataForRelatedItemsCompletedEventArgs)

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class doGetShipmentDataForRelatedItemsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds one RelatedItemsShipmentDataStruct, and no other slot is read.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As RelatedItemsShipmentDataStruct
        Get
            Me.RaiseExceptionIfNecessary
            ' Single-object cast: an array in slot 0 throws InvalidCastException.
            Return CType(Me.results(0),RelatedItemsShipmentDataStruct)
        End Get
    End Property
End Class

''' <summary>
''' Callback signature for the shipment price-types completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetShipmentPriceTypesCompletedEventHandler(ByVal sender As Object, ByVal e As doGetShipmentPriceTypesCompletedEventArgs)

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class doGetShipmentPriceTypesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only slot 0 is used, as a ShipmentPriceTypeStruct array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As ShipmentPriceTypeStruct()
        Get
            Me.RaiseExceptionIfNecessary
            ' An empty array is returned as is, so callers see Length 0, not Nothing.
            Return CType(Me.results(0),ShipmentPriceTypeStruct())
        End Get
    End Property
End Class

''' <summary>
''' Callback signature for the shop categories completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetShopCatsDataCompletedEventHandler(ByVal sender As Object, ByVal e As doGetShopCatsDataCompletedEventArgs)

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class doGetShopCatsDataCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 carries a CatInfoType array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As CatInfoType()
        Get
            Me.RaiseExceptionIfNecessary
            ' Each read repeats the error check, so handlers may read Result more than once
            ' without any state changing.
            Return CType(Me.results(0),CatInfoType())
        End Get
    End Property
End Class

''' <summary>
''' Callback signature for the site-journal completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetSiteJournalCompletedEventHandler(ByVal sender As Object, ByVal e As doGetSiteJournalCompletedEventArgs)

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class doGetSiteJournalCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only slot 0 is read, as a SiteJournal array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SiteJournal()
        Get
            Me.RaiseExceptionIfNecessary
            ' A failed call throws TargetInvocationException, and its InnerException is the error
            ' passed to the constructor.
            Return CType(Me.results(0),SiteJournal())
        End Get
    End Property
End Class

''' <summary>
''' Callback signature for the journal deals completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetSiteJournalDealsCompletedEventHandler(ByVal sender As Object, ByVal e As doGetSiteJournalDealsCompletedEventArgs)

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class doGetSiteJournalDealsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is a SiteJournalDealsStruct array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SiteJournalDealsStruct()
        Get
            Me.RaiseExceptionIfNecessary
            ' This is a reference conversion; a SiteJournal array in this slot throws
            ' InvalidCastException.
            Return CType(Me.results(0),SiteJournalDealsStruct())
        End Get
    End Property
End Class

''' <summary>
''' Callback signature for the journal deals info completion, whose result is a single object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetSiteJournalDealsInfoCompletedEventHandler(ByVal sender As Object, ByVal e As doGetSiteJournalDealsInfoCompletedEventArgs)

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class doGetSiteJournalDealsInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds one SiteJournalDealsInfoStruct.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SiteJournalDealsInfoStruct
        Get
            Me.RaiseExceptionIfNecessary
            ' This cast is to a single SiteJournalDealsInfoStruct, not an array, unlike the deals
            ' args just above.
            Return CType(Me.results(0),SiteJournalDealsInfoStruct)
        End Get
    End Property
End Class

''' <summary>
''' Callback signature for the journal info completion, with a single-object result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetSiteJournalInfoCompletedEventHandler(ByVal sender As Object, ByVal e As doGetSiteJournalInfoCompletedEventArgs)

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class doGetSiteJournalInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only slot 0 is read, as one SiteJournalInfo.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SiteJournalInfo
        Get
            Me.RaiseExceptionIfNecessary
            ' Because the check comes first, a cancelled call never reaches this cast.
            Return CType(Me.results(0),SiteJournalInfo)
        End Get
    End Property
End Class

''' <summary>
''' Callback signature for the sites flag-info completion, which uses the three-slot layout with
''' verkey and verstr.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetSitesFlagInfoCompletedEventHandler(ByVal sender As Object, ByVal e As doGetSitesFlagInfoCompletedEventArgs)

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class doGetSitesFlagInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is a SiteFlagInfoType array, slot 1 a Long and slot 2 a String.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SiteFlagInfoType()
        Get
            Me.RaiseExceptionIfNecessary
            ' Result reads only slot 0, so it works even with a one-element results array.
            Return CType(Me.results(0),SiteFlagInfoType())
        End Get
    End Property
    
    Public ReadOnly Property verkey() As Long
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot 1 yields 0L, and a boxed Integer is widened.
            Return CType(Me.results(1),Long)
        End Get
    End Property
    
    Public ReadOnly Property verstr() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 2 is converted to String; a results array with only two elements throws
            ' IndexOutOfRangeException here.
            Return CType(Me.results(2),String)
        End Get
    End Property
End Class

''' <summary>
''' Callback signature for the sites-info completion, with the same three-slot layout.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetSitesInfoCompletedEventHandler(ByVal sender As Object, ByVal e As doGetSitesInfoCompletedEventArgs)

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class doGetSitesInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is a SiteInfoType array for Result, slot 1 a Long for verkey and slot 2 a String for
    ''' verstr.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SiteInfoType()
        Get
            Me.RaiseExceptionIfNecessary
            ' The element type is SiteInfoType, not the SiteFlagInfoType used by the flag-info
            ' args, so the two arrays cannot be swapped.
            Return CType(Me.results(0),SiteInfoType())
        End Get
    End Property
    
    Public ReadOnly Property verkey() As Long
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 1 goes through Long conversion, so Nothing becomes 0L.
            Return CType(Me.results(1),Long)
        End Get
    End Property
    
    Public ReadOnly Property verstr() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot 2 comes back as Nothing.
            Return CType(Me.results(2),String)
        End Get
    End Property
End Class

''' <summary>
''' Callback signature for the special-items completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetSpecialItemsCompletedEventHandler(ByVal sender As Object, ByVal e As doGetSpecialItemsCompletedEventArgs)

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class doGetSpecialItemsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds a SpecialAuctionStruct array, and nothing else is read.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SpecialAuctionStruct()
        Get
            Me.RaiseExceptionIfNecessary
            ' An element type other than SpecialAuctionStruct throws InvalidCastException at this
            ' point.
            Return CType(Me.results(0),SpecialAuctionStruct())
        End Get
    End Property
End Class

''' <summary>
''' Callback signature for the states-info completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetStatesInfoCompletedEventHandler(ByVal sender As Object, ByVal e As doGetStatesInfoCompletedEventArgs)

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class doGetStatesInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only slot 0 is used, as a StateInfoStruct array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As StateInfoStruct()
        Get
            Me.RaiseExceptionIfNecessary
            ' Like every getter here, this throws on error or cancellation before reading slot 0,
            ' then returns the stored array without copying it.
            Return CType(Me.results(0),StateInfoStruct())
        End Get
    End Property
End Class
