' Holds the results of a family of asynchronous web-service calls. For each operation there is a
' handler delegate and an AsyncCompletedEventArgs subclass, and the delegate takes that subclass
' as its e parameter. An args object is built from an Object array of outputs plus the error, the
' cancellation flag and the user state. Every typed property first calls
' RaiseExceptionIfNecessary, so reading a failed or cancelled call throws instead of returning
' data. The property then casts one fixed slot of the stored array. Slot 0 always backs Result,
' and later slots back the extra outputs in the order they are declared.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doFinishItemCompletedEventHandler(ByVal sender As Object, ByVal e As doFinishItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doFinishItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw outputs of the call, read by position. Only slot 0 is read here, as an Integer. This
    ''' class never writes to the array after the constructor stores it.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in this assembly can build these args. Result needs results to have at
    ''' least one element; a shorter array throws IndexOutOfRangeException. A Nothing array throws
    ''' NullReferenceException, but only once the error and cancel checks have passed.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' VB requires a MyBase.New call to be the first statement. The base class keeps exception,
        ' cancelled and userState behind its Error, Cancelled and UserState properties, and
        ' RaiseExceptionIfNecessary checks those properties later.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array reference itself, not a copy. If the caller changes its array after
        ' construction, Result sees the change.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' If Error is set, this throws TargetInvocationException with Error as its inner
            ' exception. Otherwise, if Cancelled is true, it throws InvalidOperationException.
            ' Only a successful completion reaches the cast below, and an error takes precedence
            ' over cancellation.
            Me.RaiseExceptionIfNecessary
            ' CType from Object to Integer uses the VB runtime conversion, not a plain unbox. A
            ' boxed Long 7 becomes 7, a String "12" becomes 12 and Nothing becomes 0. A value
            ' outside the Integer range raises OverflowException.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doFinishItemsCompletedEventHandler(ByVal sender As Object, ByVal e As doFinishItemsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doFinishItemsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Two slots are read here: slot 0 as a Long array for Result and slot 1 as a
    ''' FinishFailureStruct array. The array therefore needs length 2 before finishitemsfailed can
    ''' be read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Same construction contract as the other args classes here. The base class takes the
    ''' completion status, and the outputs array is kept for the typed getters.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Long()
        Get
            ' The check runs again on every read. A handler that reads only finishitemsfailed
            ' still gets the exception when the call failed.
            Me.RaiseExceptionIfNecessary
            ' An array cast is a reference conversion. The array stored in slot 0 is returned as
            ' is, and Nothing in that slot comes back as Nothing, not as an empty array. An array
            ' of any other element type raises InvalidCastException.
            Return CType(Me.results(0),Long())
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property finishitemsfailed() As FinishFailureStruct()
        Get
            Me.RaiseExceptionIfNecessary
            ' Reads the second output. The returned array is the stored one, so if a handler
            ' changes its elements, any later reader of this same args object sees the change.
            Return CType(Me.results(1),FinishFailureStruct())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetAdminUserLicenceDateCompletedEventHandler(ByVal sender As Object, ByVal e As doGetAdminUserLicenceDateCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetAdminUserLicenceDateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-output operation whose slot 0 holds a floating-point value.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference, like the other constructors in this file.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Single
        Get
            ' A cancelled call throws here even though the result is a value type, so a handler
            ' cannot read a default 0 by mistake.
            Me.RaiseExceptionIfNecessary
            ' The VB Single conversion accepts other numeric types: a boxed Double 0.5 becomes
            ' 0.5F, and Nothing in the slot becomes 0.
            Return CType(Me.results(0),Single)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetBidItem2CompletedEventHandler(ByVal sender As Object, ByVal e As doGetBidItem2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetBidItem2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 carries a BidListStruct2 array, and no other slot is read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The base class keeps the status values that the getter checks before it touches results.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As BidListStruct2()
        Get
            ' Must come before the cast, so that a failed call surfaces its own error and not a
            ' cast or index error from an incomplete results array.
            Me.RaiseExceptionIfNecessary
            ' Returns the stored array instance. When slot 0 holds Nothing, the caller receives
            ' Nothing.
            Return CType(Me.results(0),BidListStruct2())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetBlackListUsersCompletedEventHandler(ByVal sender As Object, ByVal e As doGetBlackListUsersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetBlackListUsersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One output, read from slot 0 as a BlackListStruct array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' No validation happens at construction. A wrong type or length surfaces only when a
        ' property is read.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As BlackListStruct()
        Get
            ' This guard is repeated in every getter because each property can be read on its own.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 must hold a BlackListStruct array or Nothing; anything else throws
            ' InvalidCastException when Result is read.
            Return CType(Me.results(0),BlackListStruct())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetCategoryPathCompletedEventHandler(ByVal sender As Object, ByVal e As doGetCategoryPathCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetCategoryPathCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One output: a CategoryData array in slot 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array reference is shared with whoever built the args.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CategoryData()
        Get
            ' When the call was cancelled, this throws InvalidOperationException before slot 0 is
            ' read.
            Me.RaiseExceptionIfNecessary
            ' Reference cast of slot 0 with no copy, so the caller works on the same array.
            Return CType(Me.results(0),CategoryData())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetCatsDataCompletedEventHandler(ByVal sender As Object, ByVal e As doGetCatsDataCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetCatsDataCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three outputs: slot 0 is a CatInfoType array, slot 1 a Long and slot 2 a String. To read
    ''' verstr, results needs length 3.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Same contract as the other constructors. The array must keep the slot order that the three
    ''' getters expect.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CatInfoType()
        Get
            ' The guard runs before the cast, so a failed call cannot return a partially filled
            ' result.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 backs Result here, as in every class in this file.
            Return CType(Me.results(0),CatInfoType())
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property verkey() As Long
        Get
            ' Rechecks the status, so reading verkey alone after a failure still throws.
            Me.RaiseExceptionIfNecessary
            ' Uses the VB Long conversion: a boxed Integer 3 becomes 3L, a String "42" becomes 42L
            ' and Nothing becomes 0L.
            Return CType(Me.results(1),Long)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property verstr() As String
        Get
            ' The third output goes through the same guard as the first two.
            Me.RaiseExceptionIfNecessary
            ' A String in slot 2 is returned as is, and a boxed number would be formatted as text
            ' instead of failing the cast.
            Return CType(Me.results(2),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetCatsDataCountCompletedEventHandler(ByVal sender As Object, ByVal e As doGetCatsDataCountCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetCatsDataCountCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same slot layout as the CatsData args, except that slot 0 is read as an Integer, not an
    ''' array.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Builds the args from the output array and the completion status. A shorter array fails only
    ''' in the getters whose slots are missing.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' Checks the error before cancellation, so a call that both failed and was cancelled
            ' reports the error.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 converts to Integer with VB rules, so Nothing yields 0, not an exception.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property verkey() As Long
        Get
            ' Guard repeated so that verkey is never read from a failed call.
            Me.RaiseExceptionIfNecessary
            ' Slot 1 becomes a Long. With a two-element array this works, while verstr would throw
            ' IndexOutOfRangeException.
            Return CType(Me.results(1),Long)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property verstr() As String
        Get
            ' Same guard for the last output.
            Me.RaiseExceptionIfNecessary
            ' Slot 2 is read as text. It is the highest index this class uses, so results needs at
            ' least three elements.
            Return CType(Me.results(2),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetCatsDataLimitCompletedEventHandler(ByVal sender As Object, ByVal e As doGetCatsDataLimitCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetCatsDataLimitCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same three-slot layout as the CatsData and CatsDataCount args: a CatInfoType array, a Long
    ''' and a String.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the caller's array without copying it.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CatInfoType()
        Get
            ' Throws instead of returning data when the call did not complete successfully.
            Me.RaiseExceptionIfNecessary
            ' Reference cast of slot 0 to a CatInfoType array.
            Return CType(Me.results(0),CatInfoType())
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property verkey() As Long
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 1 goes through the VB Long conversion, so a value that does not fit or parse as
            ' a Long throws.
            Return CType(Me.results(1),Long)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property verstr() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 2 is returned as a String.
            Return CType(Me.results(2),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetCountriesCompletedEventHandler(ByVal sender As Object, ByVal e As doGetCountriesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetCountriesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One output: a CountryInfoType array in slot 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CountryInfoType()
        Get
            ' Status check before the cast.
            Me.RaiseExceptionIfNecessary
            ' Returns the stored array itself.
            Return CType(Me.results(0),CountryInfoType())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetDealsCompletedEventHandler(ByVal sender As Object, ByVal e As doGetDealsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetDealsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One output: a DealsStruct array in slot 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DealsStruct()
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 must hold a DealsStruct array or Nothing.
            Return CType(Me.results(0),DealsStruct())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetFavouriteCategoriesCompletedEventHandler(ByVal sender As Object, ByVal e As doGetFavouriteCategoriesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetFavouriteCategoriesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One output: a FavouritesCategoriesStruct array in slot 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As FavouritesCategoriesStruct()
        Get
            Me.RaiseExceptionIfNecessary
            ' The returned array is shared with any other reader of these args.
            Return CType(Me.results(0),FavouritesCategoriesStruct())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetFavouriteSellersCompletedEventHandler(ByVal sender As Object, ByVal e As doGetFavouriteSellersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetFavouriteSellersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One output: a FavouritesSellersStruct array in slot 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As FavouritesSellersStruct()
        Get
            Me.RaiseExceptionIfNecessary
            ' Reference cast with no conversion; a wrong element type throws InvalidCastException.
            Return CType(Me.results(0),FavouritesSellersStruct())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetFeedbackCompletedEventHandler(ByVal sender As Object, ByVal e As doGetFeedbackCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetFeedbackCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Two outputs: slot 0 is a FeedbackList array and slot 1 an Integer.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As FeedbackList()
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the FeedbackList array from slot 0.
            Return CType(Me.results(0),FeedbackList())
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property feedbackcount() As Integer
        Get
            ' Guarded separately, so feedbackcount cannot be read after a failure either.
            Me.RaiseExceptionIfNecessary
            ' Read on its own, independently of Result; nothing here compares it with the length
            ' of the Result array.
            Return CType(Me.results(1),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetFilledPostBuyFormsCompletedEventHandler(ByVal sender As Object, ByVal e As doGetFilledPostBuyFormsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetFilledPostBuyFormsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds a single FilledPostBuyFormsStruct, not an array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As FilledPostBuyFormsStruct
        Get
            Me.RaiseExceptionIfNecessary
            ' A non-array cast of slot 0. A value of any other type throws InvalidCastException.
            Return CType(Me.results(0),FilledPostBuyFormsStruct)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetItemFieldsCompletedEventHandler(ByVal sender As Object, ByVal e As doGetItemFieldsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetItemFieldsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One output: a FieldsValue array in slot 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As FieldsValue()
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is returned by reference.
            Return CType(Me.results(0),FieldsValue())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetItemTemplatesCompletedEventHandler(ByVal sender As Object, ByVal e As doGetItemTemplatesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetItemTemplatesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds a single ItemTemplatesStruct.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ItemTemplatesStruct
        Get
            Me.RaiseExceptionIfNecessary
            ' Cast of slot 0 to the single ItemTemplatesStruct.
            Return CType(Me.results(0),ItemTemplatesStruct)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetItemsImagesCompletedEventHandler(ByVal sender As Object, ByVal e As doGetItemsImagesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetItemsImagesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One output: an ItemImagesStruct array in slot 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ItemImagesStruct()
        Get
            Me.RaiseExceptionIfNecessary
            ' Reference cast of slot 0.
            Return CType(Me.results(0),ItemImagesStruct())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetItemsInfoCompletedEventHandler(ByVal sender As Object, ByVal e As doGetItemsInfoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetItemsInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three outputs: slot 0 is an ItemInfoStruct array, and slots 1 and 2 are both Long arrays.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ItemInfoStruct()
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the ItemInfoStruct array from slot 0.
            Return CType(Me.results(0),ItemInfoStruct())
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property arrayitemsnotfound() As Long()
        Get
            Me.RaiseExceptionIfNecessary
            ' Slots 1 and 2 have the same type, Long(). If the indexes were swapped, both casts
            ' would still succeed and the two lists would silently trade places.
            Return CType(Me.results(1),Long())
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property arrayitemsadminkilled() As Long()
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 2 is the highest index here, so reading this property needs results to have
            ' length 3.
            Return CType(Me.results(2),Long())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetMessageToBuyerCompletedEventHandler(ByVal sender As Object, ByVal e As doGetMessageToBuyerCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetMessageToBuyerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds a single MessageToBuyerStruct.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As MessageToBuyerStruct
        Get
            Me.RaiseExceptionIfNecessary
            ' Cast of slot 0 to the single MessageToBuyerStruct.
            Return CType(Me.results(0),MessageToBuyerStruct)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetMyAddressesCompletedEventHandler(ByVal sender As Object, ByVal e As doGetMyAddressesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetMyAddressesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One output: an AddressInfoStruct array in slot 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As AddressInfoStruct()
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the stored array.
            Return CType(Me.results(0),AddressInfoStruct())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetMyBidItemsCompletedEventHandler(ByVal sender As Object, ByVal e As doGetMyBidItemsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetMyBidItemsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Two outputs: an Integer in slot 0 and a BidItemStruct array in slot 1.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is converted with VB Integer rules, so Nothing reads as 0.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property biditemslist() As BidItemStruct()
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 1 is cast to a BidItemStruct array by reference.
            Return CType(Me.results(1),BidItemStruct())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetMyCurrentShipmentPriceTypeCompletedEventHandler(ByVal sender As Object, ByVal e As doGetMyCurrentShipmentPriceTypeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetMyCurrentShipmentPriceTypeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One output: an Integer in slot 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' VB Integer conversion of slot 0. A boxed Long above Integer.MaxValue raises
            ' OverflowException.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetMyDataCompletedEventHandler(ByVal sender As Object, ByVal e As doGetMyDataCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetMyDataCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Seven outputs in slots 0 through 6, each read as a single object, not an array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UserDataStruct
        Get
            ' Slot 0 backs Result as a UserDataStruct.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),UserDataStruct)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property invoicedata() As InvoiceDataStruct
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 1 is read as an InvoiceDataStruct.
            Return CType(Me.results(1),InvoiceDataStruct)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property companyextradata() As CompanyExtraDataStruct
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 2 is read as a CompanyExtraDataStruct.
            Return CType(Me.results(2),CompanyExtraDataStruct)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property companysecondaddress() As CompanySecondAddressStruct
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 3 is read as a CompanySecondAddressStruct.
            Return CType(Me.results(3),CompanySecondAddressStruct)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property pharmacydata() As PharmacyDataStruct
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 4 is read as a PharmacyDataStruct.
            Return CType(Me.results(4),PharmacyDataStruct)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property alcoholdata() As AlcoholDataStruct
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 5 is read as an AlcoholDataStruct.
            Return CType(Me.results(5),AlcoholDataStruct)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property relatedpersons() As RelatedPersonsStruct
        Get
            ' The guard still runs on the last getter, so even the last property never exposes
            ' data from a failed call.
            Me.RaiseExceptionIfNecessary
            ' Slot 6 is the highest index, so relatedpersons needs results to have at least 7
            ' elements.
            Return CType(Me.results(6),RelatedPersonsStruct)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetMyFutureItemsCompletedEventHandler(ByVal sender As Object, ByVal e As doGetMyFutureItemsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetMyFutureItemsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Two outputs: an Integer in slot 0 and a FutureItemStruct array in slot 1.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property futureitemslist() As FutureItemStruct()
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 1 is returned as a FutureItemStruct array.
            Return CType(Me.results(1),FutureItemStruct())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetMyIncomingPaymentsCompletedEventHandler(ByVal sender As Object, ByVal e As doGetMyIncomingPaymentsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetMyIncomingPaymentsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One output: a UserIncomingPaymentStruct array in slot 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UserIncomingPaymentStruct()
        Get
            Me.RaiseExceptionIfNecessary
            ' Reference cast of slot 0.
            Return CType(Me.results(0),UserIncomingPaymentStruct())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetMyIncomingPaymentsRefundsCompletedEventHandler(ByVal sender As Object, ByVal e As doGetMyIncomingPaymentsRefundsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetMyIncomingPaymentsRefundsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One output: a UserIncomingPaymentRefundsStruct array in slot 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UserIncomingPaymentRefundsStruct()
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the stored array.
            Return CType(Me.results(0),UserIncomingPaymentRefundsStruct())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetMyNotSoldItemsCompletedEventHandler(ByVal sender As Object, ByVal e As doGetMyNotSoldItemsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetMyNotSoldItemsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Two outputs: an Integer in slot 0 and a NotSoldItemStruct array in slot 1.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property notsolditemslist() As NotSoldItemStruct()
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 1 is returned as a NotSoldItemStruct array.
            Return CType(Me.results(1),NotSoldItemStruct())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetMyNotWonItemsCompletedEventHandler(ByVal sender As Object, ByVal e As doGetMyNotWonItemsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetMyNotWonItemsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Two outputs: an Integer in slot 0 and a NotWonItemStruct array in slot 1.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property notwonitemslist() As NotWonItemStruct()
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 1 is returned as a NotWonItemStruct array.
            Return CType(Me.results(1),NotWonItemStruct())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetMyPaymentsCompletedEventHandler(ByVal sender As Object, ByVal e As doGetMyPaymentsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetMyPaymentsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One output: a UserPaymentStruct array in slot 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UserPaymentStruct()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),UserPaymentStruct())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetMyPaymentsInfoCompletedEventHandler(ByVal sender As Object, ByVal e As doGetMyPaymentsInfoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetMyPaymentsInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds a single PaymentsInfoStruct.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As PaymentsInfoStruct
        Get
            Me.RaiseExceptionIfNecessary
            ' Cast of slot 0 to the single PaymentsInfoStruct.
            Return CType(Me.results(0),PaymentsInfoStruct)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetMyPaymentsRefundsCompletedEventHandler(ByVal sender As Object, ByVal e As doGetMyPaymentsRefundsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetMyPaymentsRefundsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One output: a UserPaymentRefundsStruct array in slot 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UserPaymentRefundsStruct()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),UserPaymentRefundsStruct())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetMyPayoutsCompletedEventHandler(ByVal sender As Object, ByVal e As doGetMyPayoutsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetMyPayoutsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One output: a UserPayoutStruct array in slot 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UserPayoutStruct()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),UserPayoutStruct())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetMySellItemsCompletedEventHandler(ByVal sender As Object, ByVal e As doGetMySellItemsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetMySellItemsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Two outputs: an Integer in slot 0 and a SellItemStruct array in slot 1.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property sellitemslist() As SellItemStruct()
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 1 is returned as a SellItemStruct array.
            Return CType(Me.results(1),SellItemStruct())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetMySellRatingCompletedEventHandler(ByVal sender As Object, ByVal e As doGetMySellRatingCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetMySellRatingCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Four outputs: an Integer in slot 0, then three arrays of rating structures in slots 1
    ''' through 3.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is converted with VB Integer rules.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property sellratingaverage() As SellRatingAverageStruct()
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 1 is returned as a SellRatingAverageStruct array.
            Return CType(Me.results(1),SellRatingAverageStruct())
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property sellratingdetails() As SellRatingDetailStruct()
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 2 is returned as a SellRatingDetailStruct array.
            Return CType(Me.results(2),SellRatingDetailStruct())
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property sellratingstatspermonth() As SellRatingAveragePerMonthStruct()
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 3 is the highest index here, so reading sellratingstatspermonth needs results
            ' to have at least 4 elements.
            Return CType(Me.results(3),SellRatingAveragePerMonthStruct())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doGetMySoldItemsCompletedEventHandler(ByVal sender As Object, ByVal e As doGetMySoldItemsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doGetMySoldItemsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Two outputs: an Integer in slot 0 and a SoldItemStruct array in slot 1.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' Like every getter in this file, it throws on a failed or cancelled call before any
            ' slot is read.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property solditemslist() As SoldItemStruct()
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 1 is returned as a SoldItemStruct array; Nothing stays Nothing.
            Return CType(Me.results(1),SoldItemStruct())
        End Get
    End Property
End Class
