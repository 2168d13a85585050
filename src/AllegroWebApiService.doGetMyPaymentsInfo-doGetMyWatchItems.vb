' Calls seven remote SOAP RPC operations in the urn:AllegroWebApi namespace, each of which takes a
' session value and returns payment, refund, payout, item or rating data, and offers every
' operation both synchronously and asynchronously. A synchronous function packs its inputs into an
' object array in parameter order, passes it to the inherited Invoke, and casts the returned array
' back into its return value and any ByRef outputs. The Async overloads funnel into one core
' overload. That overload lazily caches a SendOrPostCallback in a per-operation field and passes
' it to InvokeAsync. When the call ends, a private handler wraps the framework's
' InvokeCompletedEventArgs in an operation-specific args object and raises the completed event,
' but only if a handler is attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class AllegroWebApiService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Each of these seven fields holds the completion callback for one operation. It stays Nothing
    ''' until that operation's first asynchronous call, and the same delegate instance is then
    ''' reused for every later call on this proxy object.
    ''' </summary>
    Private doGetMyPaymentsInfoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetMyPaymentsRefundsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetMyPayoutsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetMySellItemsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetMySellRatingOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetMySoldItemsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetMyWatchItemsOperationCompleted As System.Threading.SendOrPostCallback
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetmypaymentsinfo", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetMyPaymentsInfo(<System.Xml.Serialization.SoapElementAttribute("session-id")> ByVal sessionid As String) As <System.Xml.Serialization.SoapElementAttribute("payments-info")> PaymentsInfoStruct
        ' Invoke blocks until the response arrives and serialises this array by position against
        ' this method's parameters. The single element must therefore stay the session id. A SOAP
        ' fault surfaces here as a thrown exception rather than as a return value.
        Dim results() As Object = Me.Invoke("doGetMyPaymentsInfo", New Object() {sessionid})
        ' With no ByRef outputs, the results array carries only the payments-info return element
        ' at index 0. CType just narrows it from Object to the declared type.
        Return CType(results(0),PaymentsInfoStruct)
    End Function
    
    '''<remarks/>
    Public Overloads Sub doGetMyPaymentsInfoAsync(ByVal sessionid As String)
        ' Passing Nothing as userState leaves UserState empty in the completed event. A caller
        ' with several overlapping requests should use the two-argument overload to tell the
        ' results apart.
        Me.doGetMyPaymentsInfoAsync(sessionid, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doGetMyPaymentsInfoAsync(ByVal sessionid As String, ByVal userState As Object)
        ' The delegate is bound on the first asynchronous call and cached afterwards. Without this
        ' check, each call would allocate a fresh delegate pointing at the same handler.
        If (Me.doGetMyPaymentsInfoOperationCompleted Is Nothing) Then
            Me.doGetMyPaymentsInfoOperationCompleted = AddressOf Me.OndoGetMyPaymentsInfoOperationCompleted
        End If
        ' The method name string must match the synchronous function exactly, because InvokeAsync
        ' looks up that method's SOAP metadata to serialise the array. The call returns at once,
        ' and the callback later receives the results, any error, the cancelled flag and this
        ' userState.
        Me.InvokeAsync("doGetMyPaymentsInfo", New Object() {sessionid}, Me.doGetMyPaymentsInfoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once the asynchronous call finishes, whether it succeeded, failed or was cancelled. The
    ''' Object argument is the InvokeCompletedEventArgs that InvokeAsync produced, so the cast below
    ''' matches it.
    ''' </summary>
    Private Sub OndoGetMyPaymentsInfoOperationCompleted(ByVal arg As Object)
        ' In Visual Basic, the hidden backing field of an event is its name with Event appended.
        ' That field is Nothing while no handler is attached, and in that case the finished call's
        ' result is simply dropped.
        If (Not (Me.doGetMyPaymentsInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are forwarded unchanged, so a failed call is reported through
            ' the event instead of being thrown from this handler.
            RaiseEvent doGetMyPaymentsInfoCompleted(Me, New doGetMyPaymentsInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetmypaymentsrefunds", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetMyPaymentsRefunds(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("seller-id")> ByVal sellerid As Integer, <System.Xml.Serialization.SoapElementAttribute("item-id")> ByVal itemid As Long, ByVal limit As Integer, ByVal offset As Integer) As <System.Xml.Serialization.SoapElementAttribute("pay-trans-payment-refunds")> UserPaymentRefundsStruct()
        ' Five elements go out in parameter order. For example, ("h", 7, 12345L, 50, 100) sends
        ' session-handle "h", seller-id 7, item-id 12345, then limit 50 and offset 100. Limit and
        ' offset have no SoapElementAttribute, so they are serialised under their own parameter
        ' names.
        Dim results() As Object = Me.Invoke("doGetMyPaymentsRefunds", New Object() {sessionhandle, sellerid, itemid, limit, offset})
        ' The response element is an array, so index 0 is cast to UserPaymentRefundsStruct(). No
        ' length or Nothing check happens here, so the caller gets whatever was deserialised.
        Return CType(results(0),UserPaymentRefundsStruct())
    End Function
    
    '''<remarks/>
    Public Overloads Sub doGetMyPaymentsRefundsAsync(ByVal sessionhandle As String, ByVal sellerid As Integer, ByVal itemid As Long, ByVal limit As Integer, ByVal offset As Integer)
        ' Forwards to the core overload with a Nothing userState. The argument order must stay
        ' identical to the synchronous function.
        Me.doGetMyPaymentsRefundsAsync(sessionhandle, sellerid, itemid, limit, offset, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doGetMyPaymentsRefundsAsync(ByVal sessionhandle As String, ByVal sellerid As Integer, ByVal itemid As Long, ByVal limit As Integer, ByVal offset As Integer, ByVal userState As Object)
        If (Me.doGetMyPaymentsRefundsOperationCompleted Is Nothing) Then
            Me.doGetMyPaymentsRefundsOperationCompleted = AddressOf Me.OndoGetMyPaymentsRefundsOperationCompleted
        End If
        ' This array must match the one built in doGetMyPaymentsRefunds element for element. Both
        ' are serialised against that method's parameter metadata, so any mismatch in count or
        ' order mislabels values on the wire.
        Me.InvokeAsync("doGetMyPaymentsRefunds", New Object() {sessionhandle, sellerid, itemid, limit, offset}, Me.doGetMyPaymentsRefundsOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetMyPaymentsRefundsOperationCompleted(ByVal arg As Object)
        ' Same pattern as the other handlers: no attached handler means the refunds result is
        ' discarded.
        If (Not (Me.doGetMyPaymentsRefundsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetMyPaymentsRefundsCompleted(Me, New doGetMyPaymentsRefundsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetmypayouts", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetMyPayouts(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("trans-create-date-from")> ByVal transcreatedatefrom As Long, <System.Xml.Serialization.SoapElementAttribute("trans-create-date-to")> ByVal transcreatedateto As Long, <System.Xml.Serialization.SoapElementAttribute("trans-page-limit")> ByVal transpagelimit As Integer, <System.Xml.Serialization.SoapElementAttribute("trans-offset")> ByVal transoffset As Integer) As <System.Xml.Serialization.SoapElementAttribute("pay-trans-payout")> UserPayoutStruct()
        ' The two trans-create-date values are Long and are sent exactly as given. This proxy does
        ' no DateTime conversion, so the caller must supply them in the numeric form the service
        ' expects.
        Dim results() As Object = Me.Invoke("doGetMyPayouts", New Object() {sessionhandle, transcreatedatefrom, transcreatedateto, transpagelimit, transoffset})
        ' The pay-trans-payout element comes back as an array of UserPayoutStruct at index 0.
        Return CType(results(0),UserPayoutStruct())
    End Function
    
    '''<remarks/>
    Public Overloads Sub doGetMyPayoutsAsync(ByVal sessionhandle As String, ByVal transcreatedatefrom As Long, ByVal transcreatedateto As Long, ByVal transpagelimit As Integer, ByVal transoffset As Integer)
        Me.doGetMyPayoutsAsync(sessionhandle, transcreatedatefrom, transcreatedateto, transpagelimit, transoffset, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doGetMyPayoutsAsync(ByVal sessionhandle As String, ByVal transcreatedatefrom As Long, ByVal transcreatedateto As Long, ByVal transpagelimit As Integer, ByVal transoffset As Integer, ByVal userState As Object)
        If (Me.doGetMyPayoutsOperationCompleted Is Nothing) Then
            Me.doGetMyPayoutsOperationCompleted = AddressOf Me.OndoGetMyPayoutsOperationCompleted
        End If
        ' Five inputs are passed in the same order as the synchronous doGetMyPayouts, so both
        ' paths serialise identically.
        Me.InvokeAsync("doGetMyPayouts", New Object() {sessionhandle, transcreatedatefrom, transcreatedateto, transpagelimit, transoffset}, Me.doGetMyPayoutsOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetMyPayoutsOperationCompleted(ByVal arg As Object)
        ' Checks the hidden event field before casting, so the cast and args allocation are
        ' skipped when nobody listens.
        If (Not (Me.doGetMyPayoutsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetMyPayoutsCompleted(Me, New doGetMyPayoutsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetmysellitems", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetMySellItems(<System.Xml.Serialization.SoapElementAttribute("session-id")> ByVal sessionid As String, <System.Xml.Serialization.SoapElementAttribute("sort-options")> ByVal sortoptions As SortOptionsStruct, <System.Xml.Serialization.SoapElementAttribute("filter-options")> ByVal filteroptions As SellFilterOptionsStruct, <System.Xml.Serialization.SoapElementAttribute("search-value")> ByVal searchvalue As String, <System.Xml.Serialization.SoapElementAttribute("category-id")> ByVal categoryid As Integer, <System.Xml.Serialization.SoapElementAttribute("item-ids")> ByVal itemids() As Long, <System.Xml.Serialization.SoapElementAttribute("page-size")> ByVal pagesize As Integer, <System.Xml.Serialization.SoapElementAttribute("page-number")> ByVal pagenumber As Integer, <System.Xml.Serialization.SoapElementAttribute("sell-items-list")> ByRef sellitemslist() As SellItemStruct) As <System.Xml.Serialization.SoapElementAttribute("sell-items-counter")> Integer
        ' The ByRef sellitemslist is absent from the request array because it is output only.
        ' Whatever the caller passes in is overwritten. itemids travels as an array of Long in
        ' position 6.
        Dim results() As Object = Me.Invoke("doGetMySellItems", New Object() {sessionid, sortoptions, filteroptions, searchvalue, categoryid, itemids, pagesize, pagenumber})
        ' Invoke returns the declared return value first, then each ByRef output in signature
        ' order. So results(1) is sell-items-list and results(0) is sell-items-counter.
        sellitemslist = CType(results(1),SellItemStruct())
        ' The counter is returned separately from the list. The caller must read both: the list
        ' through the ByRef argument, the count through the return value.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub doGetMySellItemsAsync(ByVal sessionid As String, ByVal sortoptions As SortOptionsStruct, ByVal filteroptions As SellFilterOptionsStruct, ByVal searchvalue As String, ByVal categoryid As Integer, ByVal itemids() As Long, ByVal pagesize As Integer, ByVal pagenumber As Integer)
        Me.doGetMySellItemsAsync(sessionid, sortoptions, filteroptions, searchvalue, categoryid, itemids, pagesize, pagenumber, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doGetMySellItemsAsync(ByVal sessionid As String, ByVal sortoptions As SortOptionsStruct, ByVal filteroptions As SellFilterOptionsStruct, ByVal searchvalue As String, ByVal categoryid As Integer, ByVal itemids() As Long, ByVal pagesize As Integer, ByVal pagenumber As Integer, ByVal userState As Object)
        If (Me.doGetMySellItemsOperationCompleted Is Nothing) Then
            Me.doGetMySellItemsOperationCompleted = AddressOf Me.OndoGetMySellItemsOperationCompleted
        End If
        ' The async request carries the same eight inputs. The list and counter outputs stay
        ' inside the Results array of the completed event args.
        Me.InvokeAsync("doGetMySellItems", New Object() {sessionid, sortoptions, filteroptions, searchvalue, categoryid, itemids, pagesize, pagenumber}, Me.doGetMySellItemsOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetMySellItemsOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetMySellItemsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetMySellItemsCompleted(Me, New doGetMySellItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetmysellrating", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetMySellRating(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("sell-rating-average")> ByRef sellratingaverage() As SellRatingAverageStruct, <System.Xml.Serialization.SoapElementAttribute("sell-rating-details")> ByRef sellratingdetails() As SellRatingDetailStruct, <System.Xml.Serialization.SoapElementAttribute("sell-rating-stats-per-month")> ByRef sellratingstatspermonth() As SellRatingAveragePerMonthStruct) As <System.Xml.Serialization.SoapElementAttribute("sell-rating-total-count")> Integer
        ' Only the session handle is sent. The three ByRef arrays are pure outputs, so any values
        ' the caller passes in are replaced.
        Dim results() As Object = Me.Invoke("doGetMySellRating", New Object() {sessionhandle})
        ' The results indices follow the ByRef parameter order. Index 0 is
        ' sell-rating-total-count, 1 is the average, 2 the details and 3 the per-month stats.
        ' Reordering those parameters in the signature would shift every index.
        sellratingaverage = CType(results(1),SellRatingAverageStruct())
        sellratingdetails = CType(results(2),SellRatingDetailStruct())
        sellratingstatspermonth = CType(results(3),SellRatingAveragePerMonthStruct())
        ' The total count is read last but sits at index 0 as the operation's return element. It
        ' is an Integer independent of the three array lengths.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub doGetMySellRatingAsync(ByVal sessionhandle As String)
        Me.doGetMySellRatingAsync(sessionhandle, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doGetMySellRatingAsync(ByVal sessionhandle As String, ByVal userState As Object)
        If (Me.doGetMySellRatingOperationCompleted Is Nothing) Then
            Me.doGetMySellRatingOperationCompleted = AddressOf Me.OndoGetMySellRatingOperationCompleted
        End If
        ' The asynchronous form sends just the session handle as well. The four outputs arrive
        ' together in the completed event's Results.
        Me.InvokeAsync("doGetMySellRating", New Object() {sessionhandle}, Me.doGetMySellRatingOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetMySellRatingOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetMySellRatingCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetMySellRatingCompleted(Me, New doGetMySellRatingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetmysolditems", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetMySoldItems(<System.Xml.Serialization.SoapElementAttribute("session-id")> ByVal sessionid As String, <System.Xml.Serialization.SoapElementAttribute("sort-options")> ByVal sortoptions As SortOptionsStruct, <System.Xml.Serialization.SoapElementAttribute("filter-options")> ByVal filteroptions As SoldFilterOptionsStruct, <System.Xml.Serialization.SoapElementAttribute("search-value")> ByVal searchvalue As String, <System.Xml.Serialization.SoapElementAttribute("category-id")> ByVal categoryid As Integer, <System.Xml.Serialization.SoapElementAttribute("item-ids")> ByVal itemids() As Long, <System.Xml.Serialization.SoapElementAttribute("page-size")> ByVal pagesize As Integer, <System.Xml.Serialization.SoapElementAttribute("page-number")> ByVal pagenumber As Integer, <System.Xml.Serialization.SoapElementAttribute("sold-items-list")> ByRef solditemslist() As SoldItemStruct) As <System.Xml.Serialization.SoapElementAttribute("sold-items-counter")> Integer
        ' Same eight-element layout as doGetMySellItems, except position 3 holds a
        ' SoldFilterOptionsStruct. Because the parameter types differ, passing a sell filter here
        ' fails at compile time.
        Dim results() As Object = Me.Invoke("doGetMySoldItems", New Object() {sessionid, sortoptions, filteroptions, searchvalue, categoryid, itemids, pagesize, pagenumber})
        ' results(1) is sold-items-list and results(0) the sold-items-counter, following the same
        ' return-then-ByRef ordering.
        solditemslist = CType(results(1),SoldItemStruct())
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub doGetMySoldItemsAsync(ByVal sessionid As String, ByVal sortoptions As SortOptionsStruct, ByVal filteroptions As SoldFilterOptionsStruct, ByVal searchvalue As String, ByVal categoryid As Integer, ByVal itemids() As Long, ByVal pagesize As Integer, ByVal pagenumber As Integer)
        Me.doGetMySoldItemsAsync(sessionid, sortoptions, filteroptions, searchvalue, categoryid, itemids, pagesize, pagenumber, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doGetMySoldItemsAsync(ByVal sessionid As String, ByVal sortoptions As SortOptionsStruct, ByVal filteroptions As SoldFilterOptionsStruct, ByVal searchvalue As String, ByVal categoryid As Integer, ByVal itemids() As Long, ByVal pagesize As Integer, ByVal pagenumber As Integer, ByVal userState As Object)
        If (Me.doGetMySoldItemsOperationCompleted Is Nothing) Then
            Me.doGetMySoldItemsOperationCompleted = AddressOf Me.OndoGetMySoldItemsOperationCompleted
        End If
        ' Mirrors the synchronous argument order so both paths produce the same request.
        Me.InvokeAsync("doGetMySoldItems", New Object() {sessionid, sortoptions, filteroptions, searchvalue, categoryid, itemids, pagesize, pagenumber}, Me.doGetMySoldItemsOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetMySoldItemsOperationCompleted(ByVal arg As Object)
        ' The sold-items result is raised only when a handler is attached.
        If (Not (Me.doGetMySoldItemsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetMySoldItemsCompleted(Me, New doGetMySoldItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetmywatchitems", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetMyWatchItems(<System.Xml.Serialization.SoapElementAttribute("session-id")> ByVal sessionid As String, <System.Xml.Serialization.SoapElementAttribute("sort-options")> ByVal sortoptions As SortOptionsStruct, <System.Xml.Serialization.SoapElementAttribute("search-value")> ByVal searchvalue As String, <System.Xml.Serialization.SoapElementAttribute("category-id")> ByVal categoryid As Integer, <System.Xml.Serialization.SoapElementAttribute("item-ids")> ByVal itemids() As Long, <System.Xml.Serialization.SoapElementAttribute("page-size")> ByVal pagesize As Integer, <System.Xml.Serialization.SoapElementAttribute("page-number")> ByVal pagenumber As Integer, <System.Xml.Serialization.SoapElementAttribute("watch-items-list")> ByRef watchitemslist() As WatchItemStruct) As <System.Xml.Serialization.SoapElementAttribute("watch-items-counter")> Integer
        ' Unlike the sell and sold listings, this request has no filter-options. The array
        ' therefore holds seven elements, with sort-options followed directly by search-value.
        Dim results() As Object = Me.Invoke("doGetMyWatchItems", New Object() {sessionid, sortoptions, searchvalue, categoryid, itemids, pagesize, pagenumber})
        ' The output indices are unaffected by the shorter request: results(1) is still the list
        ' and results(0) the watch-items-counter.
        watchitemslist = CType(results(1),WatchItemStruct())
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub doGetMyWatchItemsAsync(ByVal sessionid As String, ByVal sortoptions As SortOptionsStruct, ByVal searchvalue As String, ByVal categoryid As Integer, ByVal itemids() As Long, ByVal pagesize As Integer, ByVal pagenumber As Integer)
        ' Forwards with Nothing as userState. The seven inputs keep the synchronous order.
        Me.doGetMyWatchItemsAsync(sessionid, sortoptions, searchvalue, categoryid, itemids, pagesize, pagenumber, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doGetMyWatchItemsAsync(ByVal sessionid As String, ByVal sortoptions As SortOptionsStruct, ByVal searchvalue As String, ByVal categoryid As Integer, ByVal itemids() As Long, ByVal pagesize As Integer, ByVal pagenumber As Integer, ByVal userState As Object)
        If (Me.doGetMyWatchItemsOperationCompleted Is Nothing) Then
            Me.doGetMyWatchItemsOperationCompleted = AddressOf Me.OndoGetMyWatchItemsOperationCompleted
        End If
        ' The seven-element array must match doGetMyWatchItems exactly, since that method's
        ' metadata, named by the string, drives serialisation.
        Me.InvokeAsync("doGetMyWatchItems", New Object() {sessionid, sortoptions, searchvalue, categoryid, itemids, pagesize, pagenumber}, Me.doGetMyWatchItemsOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetMyWatchItemsOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetMyWatchItemsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results reach the event args unconverted, together with the error, cancelled flag
            ' and userState from the original request.
            RaiseEvent doGetMyWatchItemsCompleted(Me, New doGetMyWatchItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
