Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetSystemTimeCompletedEventHandler(ByVal sender As Object, ByVal e As doGetSystemTimeCompletedEventArgs)

''' <summary>
''' Holds the outcome of one asynchronous call, read through Result. Every getter checks the
''' call's error and cancel state before it touches the stored array. The classes below repeat
''' this layout, and only the slot count and types differ.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetSystemTimeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 carries the call's return value. The getters read fixed positions, so the order
    ''' of this array is the contract with whoever builds it.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in this assembly creates these. A Nothing or too-short results
    ''' array is accepted here without complaint. It fails later, as NullReferenceException or
    ''' IndexOutOfRangeException, when a getter indexes it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base constructor keeps the error, the cancel flag and the caller's state object, and
        ' exposes them as Error, Cancelled and UserState. Those three can be read without
        ' throwing, so a handler can test e.Error and e.Cancelled before it touches Result.
        MyBase.New(exception, cancelled, userState)
        ' The array reference is kept, not copied, so later changes to it by the creator show
        ' through the getters.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result reads slot 0 again on every call and caches nothing. A boxed Integer 7 in the slot
    ''' widens to 7. A boxed String "42" is parsed to 42, while a String such as "abc" throws
    ''' InvalidCastException.
    ''' </summary>
    Public ReadOnly Property Result() As Long
        Get
            ' Throws TargetInvocationException wrapping Error when the call failed, and
            ' InvalidOperationException when it was cancelled, so a failure never reads as a
            ' value. Keep this check ahead of the index read.
            Me.RaiseExceptionIfNecessary
            ' CType from Object goes through the Visual Basic conversion rules, so an empty
            ' slot reads as 0 here rather than throwing. A 0 alone does not show that the
            ' service sent 0.
            Return CType(Me.results(0),Long)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetTransactionsIDsCompletedEventHandler(ByVal sender As Object, ByVal e As doGetTransactionsIDsCompletedEventArgs)

''' <summary>
''' Same layout as above, with an array in slot 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetTransactionsIDsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The only response storage in this class. The error, cancel flag and state go to the base
    ''' class, not into this array.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The length is not checked here, so a zero-length results array is accepted and Result throws
    ''' IndexOutOfRangeException at index 0 when it is first read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stored once and never reassigned, so every read of Result sees the array that was passed
        ' in at construction.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result returns the stored array itself, not a copy. A handler that sorts or edits its
    ''' elements changes what every later read of Result returns, including reads by other handlers
    ''' of the same event.
    ''' </summary>
    Public ReadOnly Property Result() As Long()
        Get
            ' Checked before the cast, so a cancelled call throws instead of handing back a
            ' stale or empty array.
            Me.RaiseExceptionIfNecessary
            ' An array cast converts no elements. A slot holding another array type throws
            ' InvalidCastException, and an empty slot gives Nothing, not an empty array, so
            ' check for Nothing before looping.
            Return CType(Me.results(0),Long())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetUserIDCompletedEventHandler(ByVal sender As Object, ByVal e As doGetUserIDCompletedEventArgs)

''' <summary>
''' Carries one Integer taken from slot 0. DebuggerStepThrough makes the debugger step over these
''' members, and the "code" designer category makes designers open the class as code.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetUserIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is the only position this class reads, so any extra entries in the array are ignored.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The three trailing arguments go straight to AsyncCompletedEventArgs. Only the results array
    ''' is kept by this class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference, as in the classes above.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Integer here, while the userid values of the login results are Long. Mixing them needs a
    ''' widening conversion to stay clear of overflow.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            ' The base check tests Error before Cancelled. If a call both failed and was marked
            ' cancelled, the handler sees TargetInvocationException, not
            ' InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            ' A boxed Long 5 converts to 5, but 3000000000 is above 2147483647 and throws
            ' OverflowException. A boxed Double 2.5 rounds to 2 and 3.5 rounds to 4, because
            ' Visual Basic rounds halves to the even number.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetUserItemsCompletedEventHandler(ByVal sender As Object, ByVal e As doGetUserItemsCompletedEventArgs)

''' <summary>
''' Two values from one response, with the items in slot 0 and the count in slot 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetUserItemsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds two entries, so the array must be at least two long for both getters to work.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' A one-entry array passes this constructor. With it, Result works and useritemcount throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Both getters index this same array, so they always describe the same response.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Each getter runs its own error check and reads its own slot. A failure in one getter leaves
    ''' the other unaffected, apart from the shared error and cancel state.
    ''' </summary>
    Public ReadOnly Property Result() As UserItemList()
        Get
            ' Guards the array read below. On a cancelled call, the array may hold no usable
            ' entries.
            Me.RaiseExceptionIfNecessary
            ' The returned array is the stored instance, so changes made through it show in later
            ' reads of Result.
            Return CType(Me.results(0),UserItemList())
        End Get
    End Property
    
    ''' <summary>
    ''' Slot 1 must hold a number. If the builder swaps the two slots, both getters throw
    ''' InvalidCastException.
    ''' </summary>
    Public ReadOnly Property useritemcount() As Integer
        Get
            ' The count is read from slot 1 and not computed from Result. Nothing here ties it to
            ' Result.Length, so size any loop by the array's own length.
            Me.RaiseExceptionIfNecessary
            ' An empty slot reads as 0, so a 0 count does not prove that Result is empty or
            ' non-empty. Check Result itself.
            Return CType(Me.results(1),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetUserLicenceDateCompletedEventHandler(ByVal sender As Object, ByVal e As doGetUserLicenceDateCompletedEventArgs)

''' <summary>
''' Carries one Single from slot 0. Single keeps 24 bits of mantissa, so whole numbers above
''' 16777216 are not all held exactly.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetUserLicenceDateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One entry, a boxed number in slot 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Nothing here checks that slot 0 holds a number. A wrong type shows up only when Result is
    ''' read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Only this field holds the response. The base class keeps the remaining arguments.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Declared Single. A boxed Double in the slot is converted, not rejected, and can lose
    ''' precision on the way.
    ''' </summary>
    Public ReadOnly Property Result() As Single
        Get
            ' Keep this before the conversion so that a failed call raises its own exception
            ' rather than a cast error.
            Me.RaiseExceptionIfNecessary
            ' A boxed Long 16777217 comes back as 16777216, because that is the nearest value
            ' Single can hold. A boxed Integer 3 comes back as exactly 3.
            Return CType(Me.results(0),Single)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetUserLoginCompletedEventHandler(ByVal sender As Object, ByVal e As doGetUserLoginCompletedEventArgs)

''' <summary>
''' Carries one String from slot 0, under the same error check and slot rules as the classes above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetUserLoginCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' A single slot, holding text.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Accepts any array. The type of slot 0 is checked only when Result converts it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The stored reference is shared with whoever built the array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' String result. An empty slot comes back as Nothing, not as an empty string, so compare
    ''' with String.IsNullOrEmpty rather than with "".
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            ' On a failed call this throws, so an empty or Nothing Result means the call succeeded
            ' and sent no text.
            Me.RaiseExceptionIfNecessary
            ' A boxed number is turned into its text, so an Integer 5 reads as "5". A value with
            ' no conversion to String, such as an array, throws InvalidCastException.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetWaitingFeedbacksCompletedEventHandler(ByVal sender As Object, ByVal e As doGetWaitingFeedbacksCompletedEventArgs)

''' <summary>
''' Carries one array of WaitFeedbackStruct from slot 0. The element type must match exactly,
''' because an array cast converts no elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetWaitingFeedbacksCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the array reference in slot 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, like the other constructors in this file, so only code in the same assembly builds
    ''' these.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Later edits to the slot by the array's creator show through Result.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result returns the stored array, so code that filters it in place changes what later reads
    ''' return.
    ''' </summary>
    Public ReadOnly Property Result() As WaitFeedbackStruct()
        Get
            ' Checked before the slot is read, so a cancelled call throws
            ' InvalidOperationException and returns no array.
            Me.RaiseExceptionIfNecessary
            ' An empty slot gives Nothing, and a For Each over Nothing throws
            ' NullReferenceException. Test for Nothing first.
            Return CType(Me.results(0),WaitFeedbackStruct())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetWaitingFeedbacksCountCompletedEventHandler(ByVal sender As Object, ByVal e As doGetWaitingFeedbacksCountCompletedEventArgs)

''' <summary>
''' Carries one Integer count from slot 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetWaitingFeedbacksCountCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One slot, a boxed number.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' No validation of the array happens here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The reference is kept as given.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Declared Integer, so a count above 2147483647 cannot be returned. A boxed Long that large
    ''' throws OverflowException in the getter.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            ' A failure never shows up as a count of 0, because this check throws first.
            Me.RaiseExceptionIfNecessary
            ' A boxed Boolean True reads as -1 and False reads as 0, under the Visual Basic
            ' conversion rules.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doInternalIStoreChangeCompletedEventHandler(ByVal sender As Object, ByVal e As doInternalIStoreChangeCompletedEventArgs)

''' <summary>
''' Single Integer result. The cast rules and the error check match
''' doGetUserIDCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doInternalIStoreChangeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 only.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The cancel flag passed here is what makes Result throw InvalidOperationException later.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stored without a copy.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns a new unboxed Integer on each read, so the caller cannot change the slot through it.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            ' The error check comes first, as in every getter of this file.
            Me.RaiseExceptionIfNecessary
            ' A boxed Double 1.5 rounds to 2 and 0.5 rounds to 0, because halves round to even.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doInternalSendMessageCompletedEventHandler(ByVal sender As Object, ByVal e As doInternalSendMessageCompletedEventArgs)

''' <summary>
''' Carries one Integer from slot 0, with the same conversion and error rules as
''' doGetUserIDCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doInternalSendMessageCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One slot.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The exception argument is what Result wraps in TargetInvocationException. The original stays
    ''' reachable as the inner exception and through Error.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The reference is kept as given.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' An unboxed copy is returned on each read.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            ' Raises before the conversion, so a failed call cannot read as a value.
            Me.RaiseExceptionIfNecessary
            ' A boxed String "12" is parsed to 12, and a String that is not a number throws
            ' InvalidCastException.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doLoginCompletedEventHandler(ByVal sender As Object, ByVal e As doLoginCompletedEventArgs)

''' <summary>
''' Three values from one response: slot 0 is Result, slot 1 is userid and slot 2 is servertime.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doLoginCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three slots: a String, then two Longs.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The array needs at least three entries for servertime to read. Shorter arrays fail only when
    ''' a getter reaches past the end.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The three getters index this one array, so their values always come from the same
        ' response.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Reads slot 0 independently of the other two getters. Reading Result alone does not touch
    ''' slots 1 and 2.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            ' Each of the three getters repeats this check, so any one of them can be the first to
            ' throw.
            Me.RaiseExceptionIfNecessary
            ' An empty slot gives Nothing. A boxed Long 99 would read as "99" rather than
            ' throwing.
            Return CType(Me.results(0),String)
        End Get
    End Property
    
    ''' <summary>
    ''' Slots 1 and 2 are both Long, so a builder that swaps them raises no error and the two
    ''' values quietly trade places.
    ''' </summary>
    Public ReadOnly Property userid() As Long
        Get
            ' Each getter repeats the check, so on a failed call reading all three values
            ' throws at the first one read.
            Me.RaiseExceptionIfNecessary
            ' A boxed Integer widens without loss, and a boxed Double 10.5 rounds to 10, because
            ' halves round to even.
            Return CType(Me.results(1),Long)
        End Get
    End Property
    
    ''' <summary>
    ''' An empty slot reads as 0 rather than throwing, like userid.
    ''' </summary>
    Public ReadOnly Property servertime() As Long
        Get
            ' The check comes first, so on a failed call servertime throws rather than reporting
            ' 0.
            Me.RaiseExceptionIfNecessary
            ' An unboxed copy is returned. Reading it twice gives the same value unless the slot
            ' is changed in between.
            Return CType(Me.results(2),Long)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doLoginEncCompletedEventHandler(ByVal sender As Object, ByVal e As doLoginEncCompletedEventArgs)

''' <summary>
''' Same slot layout as doLoginCompletedEventArgs. Keep the two in step when either changes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doLoginEncCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three slots, with the same types and order as the login class above.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in the same assembly builds it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stored by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A String from slot 0. An empty slot gives Nothing.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            ' The error check runs first, so a failure surfaces here as an exception.
            Me.RaiseExceptionIfNecessary
            ' A number in this slot would be turned into its text and would not be rejected.
            Return CType(Me.results(0),String)
        End Get
    End Property
    
    ''' <summary>
    ''' Slot 1. It has the same type as slot 2, so a swap between them raises no error.
    ''' </summary>
    Public ReadOnly Property userid() As Long
        Get
            ' Repeated in every getter, so reading only userid still reports a failed call.
            Me.RaiseExceptionIfNecessary
            ' An empty slot reads as 0, which cannot be told apart from a real 0.
            Return CType(Me.results(1),Long)
        End Get
    End Property
    
    ''' <summary>
    ''' Slot 2 is the highest index read here, so a results array must hold three entries.
    ''' </summary>
    Public ReadOnly Property servertime() As Long
        Get
            ' The check precedes the index read.
            Me.RaiseExceptionIfNecessary
            ' A boxed Single 2.5 rounds to 2, because halves round to even.
            Return CType(Me.results(2),Long)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doMakeDiscountCompletedEventHandler(ByVal sender As Object, ByVal e As doMakeDiscountCompletedEventArgs)

''' <summary>
''' Single result, under the same conversion rules as doGetUserLicenceDateCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doMakeDiscountCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One slot, a boxed number.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' No check of the array happens here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Declared Single, so whole values above 16777216 may come back rounded.
    ''' </summary>
    Public ReadOnly Property Result() As Single
        Get
            ' Throws on failure or cancellation rather than returning 0.
            Me.RaiseExceptionIfNecessary
            ' A boxed Decimal 0.1 converts to the nearest Single, which is not exactly 0.1. Do not
            ' compare the result for equality against decimal amounts.
            Return CType(Me.results(0),Single)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doMakeDiscountByCouponCompletedEventHandler(ByVal sender As Object, ByVal e As doMakeDiscountByCouponCompletedEventArgs)

''' <summary>
''' One structure in slot 0. Whether an empty slot yields Nothing depends on how
''' ItemDiscountCouponStruct is declared.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doMakeDiscountByCouponCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One structure in slot 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The slot type is not checked here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Reads slot 0 on every call. Nothing is cached between reads.
    ''' </summary>
    Public ReadOnly Property Result() As ItemDiscountCouponStruct
        Get
            ' The failure check comes before the cast.
            Me.RaiseExceptionIfNecessary
            ' A slot holding any type other than ItemDiscountCouponStruct throws
            ' InvalidCastException.
            Return CType(Me.results(0),ItemDiscountCouponStruct)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doMyAccount2CompletedEventHandler(ByVal sender As Object, ByVal e As doMyAccount2CompletedEventArgs)

''' <summary>
''' Carries one array of MyAccountStruct2 from slot 0. An empty slot gives Nothing, not an empty
''' array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doMyAccount2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One slot, an array reference.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, as in the other classes.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stored without a copy.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result returns the stored array, so sorting it changes the order every later reader sees.
    ''' </summary>
    Public ReadOnly Property Result() As MyAccountStruct2()
        Get
            ' On a cancelled call this throws InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            ' An array of any other element type throws InvalidCastException, because the cast
            ' converts no elements.
            Return CType(Me.results(0),MyAccountStruct2())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doMyAccountItemsCountCompletedEventHandler(ByVal sender As Object, ByVal e As doMyAccountItemsCountCompletedEventArgs)

''' <summary>
''' Carries one Integer count from slot 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doMyAccountItemsCountCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One slot.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' No validation of the array happens here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' An unboxed copy is returned on each read.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            ' A failed call throws here, so 0 is only ever a value that was actually read from the
            ' slot.
            Me.RaiseExceptionIfNecessary
            ' A boxed Long above 2147483647 throws OverflowException in this conversion.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doMyBillingCompletedEventHandler(ByVal sender As Object, ByVal e As doMyBillingCompletedEventArgs)

''' <summary>
''' The billing result arrives as one String in slot 0. An empty slot gives Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doMyBillingCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One slot, a String.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The array is accepted as given.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The reference is kept by this class.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The billing text comes back unchanged. This class does no parsing of it.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            ' Throws before the text is read if the call failed.
            Me.RaiseExceptionIfNecessary
            ' A boxed number in the slot would turn into its text, such as 3 into "3".
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doMyBillingItemCompletedEventHandler(ByVal sender As Object, ByVal e As doMyBillingItemCompletedEventArgs)

''' <summary>
''' Two arrays of the same type, in slot 0 and slot 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doMyBillingItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Two array slots of the same element type.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' An array with only one entry lets Result work and makes endingfees throw
    ''' IndexOutOfRangeException.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Both getters share this one array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Slot 0. Each getter returns its own stored array, and the two may be of different lengths or
    ''' Nothing independently.
    ''' </summary>
    Public ReadOnly Property Result() As ItemBilling()
        Get
            ' The check is repeated in each getter, so either one can report the failure first.
            Me.RaiseExceptionIfNecessary
            ' The stored instance is returned, not a copy.
            Return CType(Me.results(0),ItemBilling())
        End Get
    End Property
    
    ''' <summary>
    ''' Slots 0 and 1 share the type ItemBilling(), so a swapped builder throws nothing and the
    ''' two lists end up under the wrong property.
    ''' </summary>
    Public ReadOnly Property endingfees() As ItemBilling()
        Get
            ' The error check comes first, as in Result.
            Me.RaiseExceptionIfNecessary
            ' An empty slot 1 gives Nothing even when Result holds items. Test each array on its
            ' own.
            Return CType(Me.results(1),ItemBilling())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doMyContactCompletedEventHandler(ByVal sender As Object, ByVal e As doMyContactCompletedEventArgs)

''' <summary>
''' Carries one array of MyContactList from slot 0, under the same error check and shared-reference
''' rules.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doMyContactCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One slot.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in the same assembly builds it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns the stored array, so edits made through it persist.
    ''' </summary>
    Public ReadOnly Property Result() As MyContactList()
        Get
            ' Throws before the slot is read when the call failed.
            Me.RaiseExceptionIfNecessary
            ' An empty slot gives Nothing. Test for it before looping.
            Return CType(Me.results(0),MyContactList())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doMyFeedback2CompletedEventHandler(ByVal sender As Object, ByVal e As doMyFeedback2CompletedEventArgs)

''' <summary>
''' Result type matches doMyFeedback2LimitCompletedEventArgs, so one handler can serve both
''' classes' Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doMyFeedback2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One slot, an array.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Not validated here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The stored array is returned, so a caller that edits elements affects later reads.
    ''' </summary>
    Public ReadOnly Property Result() As MyFeedbackListStruct2()
        Get
            ' Checked ahead of the cast.
            Me.RaiseExceptionIfNecessary
            ' A mismatched element type throws InvalidCastException.
            Return CType(Me.results(0),MyFeedbackListStruct2())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doMyFeedback2LimitCompletedEventHandler(ByVal sender As Object, ByVal e As doMyFeedback2LimitCompletedEventArgs)

''' <summary>
''' Carries an array of MyFeedbackListStruct2 from slot 0, the same element type as
''' doMyFeedback2CompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doMyFeedback2LimitCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One slot.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Accepted as given.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Shares its return type with the previous class, but the two event args types are unrelated.
    ''' A handler written for one class cannot be attached to the other's event.
    ''' </summary>
    Public ReadOnly Property Result() As MyFeedbackListStruct2()
        Get
            ' The check comes first.
            Me.RaiseExceptionIfNecessary
            ' An empty slot gives Nothing, not an empty array.
            Return CType(Me.results(0),MyFeedbackListStruct2())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doNewAuctionExtCompletedEventHandler(ByVal sender As Object, ByVal e As doNewAuctionExtCompletedEventArgs)

''' <summary>
''' Three values of different types: Long in slot 0, String in slot 1 and Integer in slot 2. A
''' misordered builder therefore surfaces as InvalidCastException or as a converted value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doNewAuctionExtCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three slots of three different types.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The array needs three entries for the last getter.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' All three getters read this one array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Slot 0 as a Long. An empty slot reads as 0.
    ''' </summary>
    Public ReadOnly Property Result() As Long
        Get
            ' Each getter repeats this check.
            Me.RaiseExceptionIfNecessary
            ' A boxed Integer widens to Long without loss.
            Return CType(Me.results(0),Long)
        End Get
    End Property
    
    ''' <summary>
    ''' Slot 1 as text. A boxed Long placed here by mistake would read as its digits and would not
    ''' throw.
    ''' </summary>
    Public ReadOnly Property iteminfo() As String
        Get
            ' The check precedes the read.
            Me.RaiseExceptionIfNecessary
            ' Empty slot gives Nothing.
            Return CType(Me.results(1),String)
        End Get
    End Property
    
    ''' <summary>
    ''' Slot 2 as an Integer. A boxed Boolean True reads as -1.
    ''' </summary>
    Public ReadOnly Property itemisallegrostandard() As Integer
        Get
            ' A failed call throws here rather than reading as 0.
            Me.RaiseExceptionIfNecessary
            ' Empty slot reads as 0.
            Return CType(Me.results(2),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doQueryAllSysStatusCompletedEventHandler(ByVal sender As Object, ByVal e As doQueryAllSysStatusCompletedEventArgs)

''' <summary>
''' Array result. An empty slot gives Nothing, not an empty array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doQueryAllSysStatusCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One slot, an array.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, as elsewhere.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The stored array is returned, not a copy.
    ''' </summary>
    Public ReadOnly Property Result() As SysStatusType()
        Get
            ' Throws on a failed or cancelled call.
            Me.RaiseExceptionIfNecessary
            ' An array of another element type throws InvalidCastException.
            Return CType(Me.results(0),SysStatusType())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doQuerySysStatusCompletedEventHandler(ByVal sender As Object, ByVal e As doQuerySysStatusCompletedEventArgs)

''' <summary>
''' Two values, a String in slot 0 and verkey as a Long in slot 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doQuerySysStatusCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Two slots: a String, then a Long.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' A one-entry array makes verkey throw IndexOutOfRangeException, while Result still works.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Both getters share this array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Slot 0. An empty slot gives Nothing.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            ' The check comes first.
            Me.RaiseExceptionIfNecessary
            ' A number in this slot would read as its text.
            Return CType(Me.results(0),String)
        End Get
    End Property
    
    ''' <summary>
    ''' Slot 1. A boxed Integer widens without loss, and a non-numeric String throws
    ''' InvalidCastException.
    ''' </summary>
    Public ReadOnly Property verkey() As Long
        Get
            ' Repeated so that reading verkey alone still reports a failed call.
            Me.RaiseExceptionIfNecessary
            ' An empty slot reads as 0 here rather than throwing.
            Return CType(Me.results(1),Long)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doRemoveFromBlackListCompletedEventHandler(ByVal sender As Object, ByVal e As doRemoveFromBlackListCompletedEventArgs)

''' <summary>
''' Array result in slot 0. Check for Nothing before looping.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doRemoveFromBlackListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One slot, an array.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The array is not validated here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns the stored array, so edits persist for later readers.
    ''' </summary>
    Public ReadOnly Property Result() As BlackListResStruct()
        Get
            ' Throws before the slot is read if the call failed.
            Me.RaiseExceptionIfNecessary
            ' A mismatched element type throws InvalidCastException, because elements are not
            ' converted.
            Return CType(Me.results(0),BlackListResStruct())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doRemoveFromWatchListCompletedEventHandler(ByVal sender As Object, ByVal e As doRemoveFromWatchListCompletedEventArgs)

''' <summary>
''' Array result in slot 0. Check for Nothing before looping.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doRemoveFromWatchListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One slot.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, as elsewhere.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stored without a copy.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The stored array is returned to every caller.
    ''' </summary>
    Public ReadOnly Property Result() As ItemRemoveWatchStruct()
        Get
            ' The check comes first.
            Me.RaiseExceptionIfNecessary
            ' An empty slot gives Nothing.
            Return CType(Me.results(0),ItemRemoveWatchStruct())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doRemoveItemTemplatesCompletedEventHandler(ByVal sender As Object, ByVal e As doRemoveItemTemplatesCompletedEventArgs)

''' <summary>
''' Carries one RemovedItemTemplatesStruct from slot 0, under the same error check as the other
''' classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doRemoveItemTemplatesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One slot.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Accepted as given.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Reads slot 0 on every call.
    ''' </summary>
    Public ReadOnly Property Result() As RemovedItemTemplatesStruct
        Get
            ' Throws on failure before the cast.
            Me.RaiseExceptionIfNecessary
            ' Any other type in the slot throws InvalidCastException.
            Return CType(Me.results(0),RemovedItemTemplatesStruct)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doRequestCancelBidCompletedEventHandler(ByVal sender As Object, ByVal e As doRequestCancelBidCompletedEventArgs)

''' <summary>
''' Integer result. An empty slot reads as 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doRequestCancelBidCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One slot.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Not validated here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' An unboxed copy is returned.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            ' A failed call throws and never reads as 0.
            Me.RaiseExceptionIfNecessary
            ' A boxed Double 2.5 rounds to 2, because halves round to even.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doRequestPayoutCompletedEventHandler(ByVal sender As Object, ByVal e As doRequestPayoutCompletedEventArgs)

''' <summary>
''' One structure in slot 0, taken by a plain cast.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doRequestPayoutCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One slot, a structure.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, as elsewhere.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Reads slot 0 on every call.
    ''' </summary>
    Public ReadOnly Property Result() As RequestPayoutStruct
        Get
            ' The check comes first.
            Me.RaiseExceptionIfNecessary
            ' A value of another type throws InvalidCastException.
            Return CType(Me.results(0),RequestPayoutStruct)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doRequestSurchargeCompletedEventHandler(ByVal sender As Object, ByVal e As doRequestSurchargeCompletedEventArgs)

''' <summary>
''' Integer result. An empty slot reads as 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doRequestSurchargeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One slot.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Accepted as given.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' An unboxed copy is returned.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            ' Throws on a failed or cancelled call.
            Me.RaiseExceptionIfNecessary
            ' A boxed Long above 2147483647 throws OverflowException.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doSearchCompletedEventHandler(ByVal sender As Object, ByVal e As doSearchCompletedEventArgs)

''' <summary>
''' Five values from one response, with slots 0 to 4 in the order of the getters below.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doSearchCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Five slots. The highest index read is 4, so the array needs five entries.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Shorter arrays pass here and fail only in the getter that reaches past the end.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' All five getters share this array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Slot 0 as an Integer. An empty slot reads as 0.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            ' Each getter repeats the check, so reading any single value still reports a failed
            ' call.
            Me.RaiseExceptionIfNecessary
            ' A boxed Long above the Integer range throws OverflowException.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    ''' <summary>
    ''' Slots 0 and 1 are both Integer, so a builder that swaps them is not caught and the two
    ''' counts trade places.
    ''' </summary>
    Public ReadOnly Property searchcountfeatured() As Integer
        Get
            ' The check comes first.
            Me.RaiseExceptionIfNecessary
            ' A boxed Boolean True reads as -1.
            Return CType(Me.results(1),Integer)
        End Get
    End Property
    
    ''' <summary>
    ''' This array, and those in slots 3 and 4, can each be Nothing independently. Check each
    ''' one before use.
    ''' </summary>
    Public ReadOnly Property searcharray() As SearchResponseType()
        Get
            ' The check precedes the cast.
            Me.RaiseExceptionIfNecessary
            ' This element type also appears in slot 5 of doShowCatCompletedEventArgs, so one
            ' routine can process both arrays.
            Return CType(Me.results(2),SearchResponseType())
        End Get
    End Property
    
    ''' <summary>
    ''' Slot 3 holds a String array, and a mismatched array type throws InvalidCastException.
    ''' </summary>
    Public ReadOnly Property searchexcludedwords() As String()
        Get
            ' Throws before the slot is read on a failed call.
            Me.RaiseExceptionIfNecessary
            ' An empty slot gives Nothing, not an empty String array.
            Return CType(Me.results(3),String())
        End Get
    End Property
    
    ''' <summary>
    ''' Slot 4 is the last slot. A results array shorter than five throws
    ''' IndexOutOfRangeException here even after a successful call.
    ''' </summary>
    Public ReadOnly Property searchcategories() As CategoriesStruct()
        Get
            ' The check comes first.
            Me.RaiseExceptionIfNecessary
            ' A mismatched element type throws InvalidCastException.
            Return CType(Me.results(4),CategoriesStruct())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doSellSomeAgainCompletedEventHandler(ByVal sender As Object, ByVal e As doSellSomeAgainCompletedEventArgs)

''' <summary>
''' Three arrays of different element types in slots 0, 1 and 2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doSellSomeAgainCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three array slots, each with a different element type.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The array needs three entries for the last getter.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' All three getters read this one array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Slot 0. A misordered array throws InvalidCastException here unless the slot is empty,
    ''' because the three element types differ.
    ''' </summary>
    Public ReadOnly Property Result() As StructSellAgain()
        Get
            ' Each getter repeats the check.
            Me.RaiseExceptionIfNecessary
            ' The stored array is returned, not a copy.
            Return CType(Me.results(0),StructSellAgain())
        End Get
    End Property
    
    ''' <summary>
    ''' Slot 1 lists the failures separately from Result, so read both to cover every item sent.
    ''' </summary>
    Public ReadOnly Property itemssellfailed() As StructSellFailed()
        Get
            ' The check comes first.
            Me.RaiseExceptionIfNecessary
            ' An empty slot gives Nothing even when Result has entries.
            Return CType(Me.results(1),StructSellFailed())
        End Get
    End Property
    
    ''' <summary>
    ''' Slot 2 holds plain Long values, not structures. An empty slot gives Nothing.
    ''' </summary>
    Public ReadOnly Property itemssellnotfound() As Long()
        Get
            ' Throws on a failed call before the read.
            Me.RaiseExceptionIfNecessary
            ' A boxed Integer() in this slot throws InvalidCastException, because Integer() is not
            ' Long().
            Return CType(Me.results(2),Long())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doSellSomeAgainInShopCompletedEventHandler(ByVal sender As Object, ByVal e As doSellSomeAgainInShopCompletedEventArgs)

''' <summary>
''' Same slot layout as doSellSomeAgainCompletedEventArgs. Keep the two in step when either
''' changes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doSellSomeAgainInShopCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three array slots, with the same order and types as the previous class.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, as elsewhere.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Shared by the three getters.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Slot 0. The stored array is returned.
    ''' </summary>
    Public ReadOnly Property Result() As StructSellAgain()
        Get
            ' The check comes first.
            Me.RaiseExceptionIfNecessary
            ' An empty slot gives Nothing.
            Return CType(Me.results(0),StructSellAgain())
        End Get
    End Property
    
    ''' <summary>
    ''' Slot 1, read independently of Result.
    ''' </summary>
    Public ReadOnly Property itemssellfailed() As StructSellFailed()
        Get
            ' Repeated in each getter.
            Me.RaiseExceptionIfNecessary
            ' A mismatched element type throws InvalidCastException.
            Return CType(Me.results(1),StructSellFailed())
        End Get
    End Property
    
    ''' <summary>
    ''' Slot 2 holds plain numbers.
    ''' </summary>
    Public ReadOnly Property itemssellnotfound() As Long()
        Get
            ' Throws before the read on a failed call.
            Me.RaiseExceptionIfNecessary
            ' An empty slot gives Nothing, not an empty array.
            Return CType(Me.results(2),Long())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doSendEmailToUserCompletedEventHandler(ByVal sender As Object, ByVal e As doSendEmailToUserCompletedEventArgs)

''' <summary>
''' A String in slot 0 and a Long in slot 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doSendEmailToUserCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Two slots: a String, then a Long.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' A one-entry array makes mailtouserreceiverid throw IndexOutOfRangeException.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Both getters share this array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Slot 0 as text.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            ' The check comes first.
            Me.RaiseExceptionIfNecessary
            ' An empty slot gives Nothing. A number in the slot would read as its digits.
            Return CType(Me.results(0),String)
        End Get
    End Property
    
    ''' <summary>
    ''' Slot 1 as a Long.
    ''' </summary>
    Public ReadOnly Property mailtouserreceiverid() As Long
        Get
            ' Repeated so that reading this value alone still reports a failed call.
            Me.RaiseExceptionIfNecessary
            ' An empty slot reads as 0, which does not tell a missing value from a real 0.
            Return CType(Me.results(1),Long)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doSendPostBuyFormCompletedEventHandler(ByVal sender As Object, ByVal e As doSendPostBuyFormCompletedEventArgs)

''' <summary>
''' One structure in slot 0, taken by a plain cast.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doSendPostBuyFormCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One slot, a structure.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Accepted as given.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Reads slot 0 on every call.
    ''' </summary>
    Public ReadOnly Property Result() As PostBuyFormStruct
        Get
            ' Throws on failure before the cast.
            Me.RaiseExceptionIfNecessary
            ' Any other type in the slot throws InvalidCastException.
            Return CType(Me.results(0),PostBuyFormStruct)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doSendRefundFormsCompletedEventHandler(ByVal sender As Object, ByVal e As doSendRefundFormsCompletedEventArgs)

''' <summary>
''' Array result in slot 0. Check for Nothing before looping.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doSendRefundFormsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One slot.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, as elsewhere.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The stored array is returned to every caller.
    ''' </summary>
    Public ReadOnly Property Result() As SendRefundFormResultStruct()
        Get
            ' The check comes first.
            Me.RaiseExceptionIfNecessary
            ' A mismatched element type throws InvalidCastException.
            Return CType(Me.results(0),SendRefundFormResultStruct())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doSendReminderMessagesCompletedEventHandler(ByVal sender As Object, ByVal e As doSendReminderMessagesCompletedEventArgs)

''' <summary>
''' Array result in slot 0. Check for Nothing before looping.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doSendReminderMessagesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One slot.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Accepted as given.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns the stored array, so edits persist.
    ''' </summary>
    Public ReadOnly Property Result() As SendReminderMessageResultStruct()
        Get
            ' Throws on a failed or cancelled call.
            Me.RaiseExceptionIfNecessary
            ' An empty slot gives Nothing.
            Return CType(Me.results(0),SendReminderMessageResultStruct())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doSetShipmentPriceTypeCompletedEventHandler(ByVal sender As Object, ByVal e As doSetShipmentPriceTypeCompletedEventArgs)

''' <summary>
''' Integer result. An empty slot reads as 0 rather than throwing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doSetShipmentPriceTypeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One slot.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, as elsewhere.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' An unboxed copy is returned.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            ' The check tests Error before Cancelled.
            Me.RaiseExceptionIfNecessary
            ' This cast runs only after the error check. On a failed or cancelled call, Result
            ' throws instead of returning 0.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doSetUserLicenceDateCompletedEventHandler(ByVal sender As Object, ByVal e As doSetUserLicenceDateCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doSetUserLicenceDateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One slot, a boxed number.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Not validated here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' Throws before the read on failure.
            Me.RaiseExceptionIfNecessary
            ' A boxed Long above 2147483647 throws OverflowException, and a boxed Double 1.5
            ' rounds to 2.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doShowCatCompletedEventHandler(ByVal sender As Object, ByVal e As doShowCatCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doShowCatCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Six slots. The highest index read is 5, so the array needs six entries.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Shorter arrays pass here and fail only in the getter that reaches past the end.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' All six getters share this array.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As InfoCatList()
        Get
            ' Each getter repeats the check.
            Me.RaiseExceptionIfNecessary
            ' Slots 0, 1 and 2 share the type InfoCatList(). A swap among them raises no error,
            ' and the lists end up under the wrong property.
            Return CType(Me.results(0),InfoCatList())
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property catchildarray() As InfoCatList()
        Get
            ' The check comes first.
            Me.RaiseExceptionIfNecessary
            ' An empty slot gives Nothing even when Result has entries.
            Return CType(Me.results(1),InfoCatList())
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property catsisterarray() As InfoCatList()
        Get
            ' Throws on a failed call before the read.
            Me.RaiseExceptionIfNecessary
            ' The stored array is returned, not a copy.
            Return CType(Me.results(2),InfoCatList())
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property catitemscount() As Integer
        Get
            ' The check precedes the conversion.
            Me.RaiseExceptionIfNecessary
            ' Slots 3 and 4 are both Integer, so swapping them goes unnoticed. An empty slot reads
            ' as 0.
            Return CType(Me.results(3),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property catitemscountfeatured() As Integer
        Get
            ' Repeated in each getter.
            Me.RaiseExceptionIfNecessary
            ' A boxed Boolean True reads as -1.
            Return CType(Me.results(4),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property catitemsarray() As SearchResponseType()
        Get
            ' The check comes first.
            Me.RaiseExceptionIfNecessary
            ' Shares its element type with slot 2 of doSearchCompletedEventArgs.
            Return CType(Me.results(5),SearchResponseType())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doShowItemInfoExtCompletedEventHandler(ByVal sender As Object, ByVal e As doShowItemInfoExtCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doShowItemInfoExtCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Eight slots. The highest index read is 7, so the array needs eight entries.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, as elsewhere.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' All eight getters share this array.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ItemInfoExt
        Get
            ' Each getter repeats the check.
            Me.RaiseExceptionIfNecessary
            ' Slots 0 to 7 each hold a different type. A misordered array therefore throws
            ' InvalidCastException in whichever getter meets a wrong type, unless that slot is
            ' empty.
            Return CType(Me.results(0),ItemInfoExt)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property itemcatpath() As ItemCatList()
        Get
            ' The check comes first.
            Me.RaiseExceptionIfNecessary
            ' An empty slot gives Nothing.
            Return CType(Me.results(1),ItemCatList())
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property itemimglist() As ItemImageList()
        Get
            ' Throws on a failed call.
            Me.RaiseExceptionIfNecessary
            ' The stored array is returned, so edits persist.
            Return CType(Me.results(2),ItemImageList())
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property itemattriblist() As AttribStruct()
        Get
            ' The check precedes the cast.
            Me.RaiseExceptionIfNecessary
            ' A mismatched element type throws InvalidCastException.
            Return CType(Me.results(3),AttribStruct())
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property itempostageoptions() As PostageStruct()
        Get
            ' Repeated in each getter.
            Me.RaiseExceptionIfNecessary
            ' An empty slot gives Nothing, not an empty array.
            Return CType(Me.results(4),PostageStruct())
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property itempaymentoptions() As ItemPaymentOptions
        Get
            ' The check comes first.
            Me.RaiseExceptionIfNecessary
            ' Slot 5 holds a single value, not an array.
            Return CType(Me.results(5),ItemPaymentOptions)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property itemcompanyinfo() As CompanyInfoStruct
        Get
            ' Throws before the read on failure.
            Me.RaiseExceptionIfNecessary
            ' A value of any other type throws InvalidCastException.
            Return CType(Me.results(6),CompanyInfoStruct)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property itemproductinfo() As ProductStruct
        Get
            ' Slot 7 is the last slot. A seven-entry array throws IndexOutOfRangeException here
            ' even after a successful call.
            Me.RaiseExceptionIfNecessary
            ' Reads slot 7 on every call.
            Return CType(Me.results(7),ProductStruct)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doShowUserCompletedEventHandler(ByVal sender As Object, ByVal e As doShowUserCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doShowUserCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Twenty-four slots, indexes 0 to 23, so the array needs twenty-four entries.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Shorter arrays pass here and fail only in the getters that reach past the end.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' All getters share this one array.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' Each of the twenty-four getters repeats this check.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 as an Integer. An empty slot reads as 0.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property userid() As Long
        Get
            ' The check comes first.
            Me.RaiseExceptionIfNecessary
            ' A boxed Integer widens without loss.
            Return CType(Me.results(1),Long)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property userlogin() As String
        Get
            ' Throws on a failed call.
            Me.RaiseExceptionIfNecessary
            ' Slot 2 as text. An empty slot gives Nothing.
            Return CType(Me.results(2),String)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property usercreatedate() As Long
        Get
            ' The check precedes the read.
            Me.RaiseExceptionIfNecessary
            ' Slots 3 and 4 are both Long, so a swap between them goes unnoticed.
            Return CType(Me.results(3),Long)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property userlogindate() As Long
        Get
            ' Repeated in each getter.
            Me.RaiseExceptionIfNecessary
            ' An empty slot reads as 0.
            Return CType(Me.results(4),Long)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property userrating() As Integer
        Get
            ' The check comes first.
            Me.RaiseExceptionIfNecessary
            ' A boxed Double 4.5 rounds to 4, because halves round to even.
            Return CType(Me.results(5),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property userisnewuser() As Integer
        Get
            ' Throws before the read on failure.
            Me.RaiseExceptionIfNecessary
            ' Slots 6 to 13 are all Integer, so a misordered array raises no error among them.
            Return CType(Me.results(6),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property usernotactivated() As Integer
        Get
            ' The check comes first.
            Me.RaiseExceptionIfNecessary
            ' A boxed Boolean True reads as -1, not 1. Test these values against 0 rather than
            ' against 1.
            Return CType(Me.results(7),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property userclosed() As Integer
        Get
            ' Repeated in each getter.
            Me.RaiseExceptionIfNecessary
            ' An empty slot reads as 0.
            Return CType(Me.results(8),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property userblocked() As Integer
        Get
            ' The check precedes the read.
            Me.RaiseExceptionIfNecessary
            ' A boxed Boolean False reads as 0.
            Return CType(Me.results(9),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property userterminated() As Integer
        Get
            ' Throws on a failed call.
            Me.RaiseExceptionIfNecessary
            ' A non-numeric String throws InvalidCastException.
            Return CType(Me.results(10),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property userhaspage() As Integer
        Get
            ' The check comes first.
            Me.RaiseExceptionIfNecessary
            ' A boxed String "1" is parsed to 1.
            Return CType(Me.results(11),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property userissseller() As Integer
        Get
            ' Repeated in each getter.
            Me.RaiseExceptionIfNecessary
            ' An empty slot reads as 0.
            Return CType(Me.results(12),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property useriseco() As Integer
        Get
            ' The check precedes the read.
            Me.RaiseExceptionIfNecessary
            ' Slot 13 is the last of the run of Integer slots that starts at slot 6.
            Return CType(Me.results(13),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property userpositivefeedback() As ShowUserFeedbacks
        Get
            ' Throws on failure.
            Me.RaiseExceptionIfNecessary
            ' Slots 14, 15 and 16 share the type ShowUserFeedbacks, so a swap among them goes
            ' unnoticed.
            Return CType(Me.results(14),ShowUserFeedbacks)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property usernegativefeedback() As ShowUserFeedbacks
        Get
            ' The check comes first.
            Me.RaiseExceptionIfNecessary
            ' Any other type in the slot throws InvalidCastException.
            Return CType(Me.results(15),ShowUserFeedbacks)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property userneutralfeedback() As ShowUserFeedbacks
        Get
            ' Repeated in each getter.
            Me.RaiseExceptionIfNecessary
            ' Reads slot 16 on every call.
            Return CType(Me.results(16),ShowUserFeedbacks)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property userjuniorstatus() As Integer
        Get
            ' The check precedes the read.
            Me.RaiseExceptionIfNecessary
            ' A boxed Long above 2147483647 throws OverflowException.
            Return CType(Me.results(17),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property userhasshop() As Integer
        Get
            ' Throws on a failed call.
            Me.RaiseExceptionIfNecessary
            ' An empty slot reads as 0.
            Return CType(Me.results(18),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property usercompanyicon() As Integer
        Get
            ' The check comes first.
            Me.RaiseExceptionIfNecessary
            ' A boxed Boolean True reads as -1.
            Return CType(Me.results(19),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property usersellratingcount() As Integer
        Get
            ' Repeated in each getter.
            Me.RaiseExceptionIfNecessary
            ' The count is read as given, with nothing tying it to the length of the array in slot
            ' 21.
            Return CType(Me.results(20),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property usersellratingaverage() As SellRatingAverageStruct()
        Get
            ' The check precedes the cast.
            Me.RaiseExceptionIfNecessary
            ' An empty slot gives Nothing. Test for it before looping.
            Return CType(Me.results(21),SellRatingAverageStruct())
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property userisallegrostandard() As Integer
        Get
            ' Throws on failure.
            Me.RaiseExceptionIfNecessary
            ' Slot 22 as an Integer. An empty slot reads as 0.
            Return CType(Me.results(22),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property userisb2cseller() As Integer
        Get
            ' The check comes first.
            Me.RaiseExceptionIfNecessary
            ' Slot 23 is the last slot. A twenty-three-entry array throws IndexOutOfRangeException
            ' here even after a successful call.
            Return CType(Me.results(23),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doShowUserPageCompletedEventHandler(ByVal sender As Object, ByVal e As doShowUserPageCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doShowUserPageCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three slots, all String.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' A shorter array fails only in the getters that reach past the end.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' All three getters share this array.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Each getter repeats the check.
            Me.RaiseExceptionIfNecessary
            ' All three slots are String, so a swap between them raises no error.
            Return CType(Me.results(0),String)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property userpagepharmacypermit() As String
        Get
            ' The check comes first.
            Me.RaiseExceptionIfNecessary
            ' An empty slot gives Nothing, not an empty string.
            Return CType(Me.results(1),String)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property userpagealcoholpermit() As String
        Get
            ' Throws on a failed call.
            Me.RaiseExceptionIfNecessary
            ' A number in this slot would read as its digits.
            Return CType(Me.results(2),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doVerifyItemCompletedEventHandler(ByVal sender As Object, ByVal e As doVerifyItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doVerifyItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three slots: a Long, an Integer, then a Long.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, as elsewhere.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' All three getters share this array.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Long
        Get
            ' Each getter repeats the check.
            Me.RaiseExceptionIfNecessary
            ' Slots 0 and 2 are both Long, so a swap between them goes unnoticed.
            Return CType(Me.results(0),Long)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property itemlisted() As Integer
        Get
            ' The check comes first.
            Me.RaiseExceptionIfNecessary
            ' A boxed Boolean True reads as -1, and an empty slot reads as 0.
            Return CType(Me.results(1),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property itemstartingtime() As Long
        Get
            ' Throws on failure before the read.
            Me.RaiseExceptionIfNecessary
            ' A boxed Integer widens without loss. A boxed Double 7.5 rounds to 8, because halves
            ' round to even.
            Return CType(Me.results(2),Long)
        End Get
    End Property
End Class
