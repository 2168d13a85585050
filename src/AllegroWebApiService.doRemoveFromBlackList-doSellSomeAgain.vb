Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class AllegroWebApiService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Created on first async call and reused after that. A cached callback is never replaced.
    ''' </summary>
    Private doRemoveFromBlackListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Caches the callback for doRemoveFromWatchListAsync. It stays Nothing until that method is
    ''' first called, and later calls pass the same delegate to InvokeAsync.
    ''' </summary>
    Private doRemoveFromWatchListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Callback cache for doRemoveItemTemplatesAsync. It is filled on first use, in the same way as
    ''' the black-list field above.
    ''' </summary>
    Private doRemoveItemTemplatesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Callback cache for doRequestCancelBidAsync. Each operation has its own delegate, so the
    ''' completion routine knows which event to raise without looking at the result.
    ''' </summary>
    Private doRequestCancelBidOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Callback cache for doRequestPayoutAsync, set on its first call.
    ''' </summary>
    Private doRequestPayoutOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Callback cache for doRequestSurchargeAsync, set on its first call.
    ''' </summary>
    Private doRequestSurchargeOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Callback cache for doSearchAsync. Its completion passes the five-part search response on to
    ''' doSearchCompleted.
    ''' </summary>
    Private doSearchOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Callback cache for doSellSomeAgainAsync. Its completion passes the three-part sell response
    ''' on to doSellSomeAgainCompleted.
    ''' </summary>
    Private doSellSomeAgainOperationCompleted As System.Threading.SendOrPostCallback
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#doremovefromblacklist", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doRemoveFromBlackList(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("users-id-array")> ByVal usersidarray() As Long) As <System.Xml.Serialization.SoapElementAttribute("black-list-result")> BlackListResStruct()
        ' Invoke looks up this method by the name given, so the string must match the function
        ' name. The arrays must hold the arguments in declared order. Arrays are passed on
        ' unchecked, so an empty or Nothing array is left to the server. A SOAP fault is
        ' thrown here as an exception.
        Dim results() As Object = Me.Invoke("doRemoveFromBlackList", New Object() {sessionhandle, usersidarray})
        ' results(0) holds the value of the first response part, which here is the result
        ' array.
        Return CType(results(0),BlackListResStruct())
    End Function
    
    '''<remarks/>
    Public Overloads Sub doRemoveFromBlackListAsync(ByVal sessionhandle As String, ByVal usersidarray() As Long)
        ' With no userState the call cannot be singled out later, for example to cancel it.
        Me.doRemoveFromBlackListAsync(sessionhandle, usersidarray, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doRemoveFromBlackListAsync(ByVal sessionhandle As String, ByVal usersidarray() As Long, ByVal userState As Object)
        ' Check-then-assign is not locked. A race only stores an equal delegate twice, so it
        ' does no harm.
        If (Me.doRemoveFromBlackListOperationCompleted Is Nothing) Then
            ' AddressOf builds a delegate bound to this instance, so the completion runs against
            ' the same proxy object that started the call.
            Me.doRemoveFromBlackListOperationCompleted = AddressOf Me.OndoRemoveFromBlackListOperationCompleted
        End If
        ' Returns at once. Errors are not thrown here; they arrive later through the completed
        ' event.
        Me.InvokeAsync("doRemoveFromBlackList", New Object() {sessionhandle, usersidarray}, Me.doRemoveFromBlackListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs on the synchronization context captured by InvokeAsync. In Windows Forms that is
    ''' the UI thread, so handlers may touch controls.
    ''' </summary>
    Private Sub OndoRemoveFromBlackListOperationCompleted(ByVal arg As Object)
        ' doRemoveFromBlackListCompletedEvent is the hidden field behind the event. If no
        ' handler is attached, the result is dropped without building event args.
        If (Not (Me.doRemoveFromBlackListCompletedEvent) Is Nothing) Then
            ' InvokeAsync gives its callback an InvokeCompletedEventArgs as the state object,
            ' which is why this cast from Object succeeds. Under Option Strict Off, any other type
            ' would fail here with InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The full results array is handed on, along with the error, the cancel flag and
            ' the caller's userState.
            RaiseEvent doRemoveFromBlackListCompleted(Me, New doRemoveFromBlackListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#doremovefromwatchlist", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doRemoveFromWatchList(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("items-id-array")> ByVal itemsidarray() As Long) As <System.Xml.Serialization.SoapElementAttribute("watch-list-result")> ItemRemoveWatchStruct()
        ' The name string must match this function so Invoke can read its SOAP attributes. The two
        ' arguments go in the declared parameter order.
        Dim results() As Object = Me.Invoke("doRemoveFromWatchList", New Object() {sessionhandle, itemsidarray})
        ' The cast expects an ItemRemoveWatchStruct array. If results(0) is Nothing, CType gives
        ' Nothing, not an empty array, so callers must check for Nothing before looping.
        Return CType(results(0),ItemRemoveWatchStruct())
    End Function
    
    '''<remarks/>
    Public Overloads Sub doRemoveFromWatchListAsync(ByVal sessionhandle As String, ByVal itemsidarray() As Long)
        ' Forwards with a Nothing userState. Handlers then see UserState as Nothing and cannot
        ' tell apart concurrent calls made through this overload.
        Me.doRemoveFromWatchListAsync(sessionhandle, itemsidarray, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doRemoveFromWatchListAsync(ByVal sessionhandle As String, ByVal itemsidarray() As Long, ByVal userState As Object)
        ' Creates the callback lazily, as the black-list operation does. An unlocked race here
        ' only assigns an equivalent delegate.
        If (Me.doRemoveFromWatchListOperationCompleted Is Nothing) Then
            Me.doRemoveFromWatchListOperationCompleted = AddressOf Me.OndoRemoveFromWatchListOperationCompleted
        End If
        ' The operation name picks the same SOAP method data as the synchronous
        ' doRemoveFromWatchList, so the request sent is the same. Only how the result returns
        ' differs.
        Me.InvokeAsync("doRemoveFromWatchList", New Object() {sessionhandle, itemsidarray}, Me.doRemoveFromWatchListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs through doRemoveFromWatchListOperationCompleted once the async call ends, whether it
    ''' succeeded, failed or was cancelled.
    ''' </summary>
    Private Sub OndoRemoveFromWatchListOperationCompleted(ByVal arg As Object)
        ' With no handler attached, no event args are built, so the result and any error of an
        ' unobserved call are dropped.
        If (Not (Me.doRemoveFromWatchListCompletedEvent) Is Nothing) Then
            ' This cast relies on InvokeAsync passing its InvokeCompletedEventArgs to the callback
            ' as the state object.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers should check Error and Cancelled before reading the results, because
            ' Results may hold Nothing when the call failed.
            RaiseEvent doRemoveFromWatchListCompleted(Me, New doRemoveFromWatchListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#doremoveitemtemplates", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doRemoveItemTemplates(<System.Xml.Serialization.SoapElementAttribute("session-id")> ByVal sessionid As String, <System.Xml.Serialization.SoapElementAttribute("item-template-ids")> ByVal itemtemplateids() As Integer) As <System.Xml.Serialization.SoapElementAttribute("removed-item-templates")> RemovedItemTemplatesStruct
        ' This operation sends session-id instead of session-handle, and Integer template IDs
        ' instead of Long item IDs. The element names come from the parameter attributes, not from
        ' the order in this array.
        Dim results() As Object = Me.Invoke("doRemoveItemTemplates", New Object() {sessionid, itemtemplateids})
        ' The response is a single RemovedItemTemplatesStruct, not an array, so results(0) is cast
        ' straight to that type.
        Return CType(results(0),RemovedItemTemplatesStruct)
    End Function
    
    '''<remarks/>
    Public Overloads Sub doRemoveItemTemplatesAsync(ByVal sessionid As String, ByVal itemtemplateids() As Integer)
        ' Forwards to the three-argument overload with a Nothing userState.
        Me.doRemoveItemTemplatesAsync(sessionid, itemtemplateids, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doRemoveItemTemplatesAsync(ByVal sessionid As String, ByVal itemtemplateids() As Integer, ByVal userState As Object)
        ' Same lazy check as the other operations, so normally one delegate is created and reused.
        If (Me.doRemoveItemTemplatesOperationCompleted Is Nothing) Then
            ' Binds the completion to OndoRemoveItemTemplatesOperationCompleted, which raises
            ' doRemoveItemTemplatesCompleted.
            Me.doRemoveItemTemplatesOperationCompleted = AddressOf Me.OndoRemoveItemTemplatesOperationCompleted
        End If
        ' The argument order, sessionid then itemtemplateids, must match the synchronous call so
        ' the same parameter attributes apply.
        Me.InvokeAsync("doRemoveItemTemplates", New Object() {sessionid, itemtemplateids}, Me.doRemoveItemTemplatesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion routine for doRemoveItemTemplatesAsync. It runs on the context that InvokeAsync
    ''' captured.
    ''' </summary>
    Private Sub OndoRemoveItemTemplatesOperationCompleted(ByVal arg As Object)
        ' Without a handler, the outcome is discarded and no event args are created.
        If (Not (Me.doRemoveItemTemplatesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole results array is handed on. The struct sits at index 0, as in the
            ' synchronous form.
            RaiseEvent doRemoveItemTemplatesCompleted(Me, New doRemoveItemTemplatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dorequestcancelbid", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doRequestCancelBid(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("request-item-id")> ByVal requestitemid As Long, <System.Xml.Serialization.SoapElementAttribute("request-cancel-reason")> ByVal requestcancelreason As String) As <System.Xml.Serialization.SoapElementAttribute("request-value")> Integer
        ' requestitemid is a Long and is boxed into the argument array. The reply is a single
        ' Integer.
        Dim results() As Object = Me.Invoke("doRequestCancelBid", New Object() {sessionhandle, requestitemid, requestcancelreason})
        ' When the response value is Nothing, CType to Integer yields 0.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub doRequestCancelBidAsync(ByVal sessionhandle As String, ByVal requestitemid As Long, ByVal requestcancelreason As String)
        ' Forwards with a Nothing userState, so the event cannot single out this call later.
        Me.doRequestCancelBidAsync(sessionhandle, requestitemid, requestcancelreason, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doRequestCancelBidAsync(ByVal sessionhandle As String, ByVal requestitemid As Long, ByVal requestcancelreason As String, ByVal userState As Object)
        ' Lazy callback creation, as in the other async methods.
        If (Me.doRequestCancelBidOperationCompleted Is Nothing) Then
            Me.doRequestCancelBidOperationCompleted = AddressOf Me.OndoRequestCancelBidOperationCompleted
        End If
        ' The three arguments keep the synchronous order: session handle, item ID, reason text.
        Me.InvokeAsync("doRequestCancelBid", New Object() {sessionhandle, requestitemid, requestcancelreason}, Me.doRequestCancelBidOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion routine for doRequestCancelBidAsync.
    ''' </summary>
    Private Sub OndoRequestCancelBidOperationCompleted(ByVal arg As Object)
        ' If no handler is attached to doRequestCancelBidCompleted, the Integer reply is lost.
        If (Not (Me.doRequestCancelBidCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The boxed Integer reply is handed on inside Results at index 0, the same slot the
            ' synchronous method reads.
            RaiseEvent doRequestCancelBidCompleted(Me, New doRequestCancelBidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dorequestpayout", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doRequestPayout(<System.Xml.Serialization.SoapElementAttribute("session-id")> ByVal sessionid As String) As <System.Xml.Serialization.SoapElementAttribute("request-payout")> RequestPayoutStruct
        ' The only input is the session ID, sent as a one-element argument array.
        Dim results() As Object = Me.Invoke("doRequestPayout", New Object() {sessionid})
        ' results(0) must be a RequestPayoutStruct. Any other type fails here with
        ' InvalidCastException.
        Return CType(results(0),RequestPayoutStruct)
    End Function
    
    '''<remarks/>
    Public Overloads Sub doRequestPayoutAsync(ByVal sessionid As String)
        ' Forwards with a Nothing userState.
        Me.doRequestPayoutAsync(sessionid, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doRequestPayoutAsync(ByVal sessionid As String, ByVal userState As Object)
        ' Lazy callback creation, as for the other operations.
        If (Me.doRequestPayoutOperationCompleted Is Nothing) Then
            Me.doRequestPayoutOperationCompleted = AddressOf Me.OndoRequestPayoutOperationCompleted
        End If
        ' Sends the same one-element array as the synchronous form.
        Me.InvokeAsync("doRequestPayout", New Object() {sessionid}, Me.doRequestPayoutOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion routine for doRequestPayoutAsync.
    ''' </summary>
    Private Sub OndoRequestPayoutOperationCompleted(ByVal arg As Object)
        If (Not (Me.doRequestPayoutCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The struct is handed on inside Results at index 0, together with the error, cancel
            ' flag and userState.
            RaiseEvent doRequestPayoutCompleted(Me, New doRequestPayoutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dorequestsurcharge", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doRequestSurcharge(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("transaction-id")> ByVal transactionid As Long, <System.Xml.Serialization.SoapElementAttribute("surcharge-value")> ByVal surchargevalue As Single, <System.Xml.Serialization.SoapElementAttribute("surcharge-message-to-buyer")> ByVal surchargemessagetobuyer As String) As <System.Xml.Serialization.SoapElementAttribute("surcharge-result")> Integer
        ' surchargevalue is a Single, so the amount is sent at single precision. For example, 10.1
        ' is stored as the nearest Single, which is close to 10.1 but not exactly equal to it.
        Dim results() As Object = Me.Invoke("doRequestSurcharge", New Object() {sessionhandle, transactionid, surchargevalue, surchargemessagetobuyer})
        ' As with doRequestCancelBid, a missing value converts to 0 through CType. A 0 result can
        ' therefore come from a real 0 or from no value.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub doRequestSurchargeAsync(ByVal sessionhandle As String, ByVal transactionid As Long, ByVal surchargevalue As Single, ByVal surchargemessagetobuyer As String)
        ' Forwards the four inputs with a Nothing userState.
        Me.doRequestSurchargeAsync(sessionhandle, transactionid, surchargevalue, surchargemessagetobuyer, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doRequestSurchargeAsync(ByVal sessionhandle As String, ByVal transactionid As Long, ByVal surchargevalue As Single, ByVal surchargemessagetobuyer As String, ByVal userState As Object)
        ' Lazy callback creation, as for the other operations.
        If (Me.doRequestSurchargeOperationCompleted Is Nothing) Then
            Me.doRequestSurchargeOperationCompleted = AddressOf Me.OndoRequestSurchargeOperationCompleted
        End If
        ' The four arguments follow the parameter order. The Single stays boxed as a Single and is
        ' not widened to Double.
        Me.InvokeAsync("doRequestSurcharge", New Object() {sessionhandle, transactionid, surchargevalue, surchargemessagetobuyer}, Me.doRequestSurchargeOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion routine for doRequestSurchargeAsync.
    ''' </summary>
    Private Sub OndoRequestSurchargeOperationCompleted(ByVal arg As Object)
        If (Not (Me.doRequestSurchargeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Integer result is handed on inside Results at index 0.
            RaiseEvent doRequestSurchargeCompleted(Me, New doRequestSurchargeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dosearch", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doSearch(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("search-query")> ByVal searchquery As SearchOptType, <System.Xml.Serialization.SoapElementAttribute("search-count-featured")> ByRef searchcountfeatured As Integer, <System.Xml.Serialization.SoapElementAttribute("search-array")> ByRef searcharray() As SearchResponseType, <System.Xml.Serialization.SoapElementAttribute("search-excluded-words")> ByRef searchexcludedwords() As String, <System.Xml.Serialization.SoapElementAttribute("search-categories")> ByRef searchcategories() As CategoriesStruct) As <System.Xml.Serialization.SoapElementAttribute("search-count")> Integer
        ' The response parts come back in this order: search-count at index 0, then featured
        ' count, offers, excluded words and categories at 1 to 4.
        Dim results() As Object = Me.Invoke("doSearch", New Object() {sessionhandle, searchquery})
        ' The output parameters are filled only after Invoke returns. On an exception they
        ' keep their entry values.
        searchcountfeatured = CType(results(1),Integer)
        ' Each ByRef array is replaced by the deserialized array, not filled in place, so any
        ' array the caller passed in stays unchanged.
        searcharray = CType(results(2),SearchResponseType())
        ' Excluded words come back as a plain String array at index 3.
        searchexcludedwords = CType(results(3),String())
        ' The categories are assigned last, so all four output parameters are set before the
        ' return value is read.
        searchcategories = CType(results(4),CategoriesStruct())
        ' The return value is the total count. It is separate from the number of offers in
        ' searcharray.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub doSearchAsync(ByVal sessionhandle As String, ByVal searchquery As SearchOptType)
        ' The async form sends the same two inputs. The completed event args receive the full
        ' results array, with the same part order as the synchronous call.
        Me.doSearchAsync(sessionhandle, searchquery, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doSearchAsync(ByVal sessionhandle As String, ByVal searchquery As SearchOptType, ByVal userState As Object)
        ' Lazy callback creation, as for the other operations.
        If (Me.doSearchOperationCompleted Is Nothing) Then
            Me.doSearchOperationCompleted = AddressOf Me.OndoSearchOperationCompleted
        End If
        ' Only sessionhandle and searchquery are sent. The ByRef outputs of the synchronous form
        ' have no parameters here and come back only inside the completed event args.
        Me.InvokeAsync("doSearch", New Object() {sessionhandle, searchquery}, Me.doSearchOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion routine for doSearchAsync.
    ''' </summary>
    Private Sub OndoSearchOperationCompleted(ByVal arg As Object)
        ' With no handler on doSearchCompleted, the whole search response, including counts and
        ' categories, is dropped.
        If (Not (Me.doSearchCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A handler must read the count at index 0 and the featured count, offers, excluded
            ' words and categories at 1 to 4.
            RaiseEvent doSearchCompleted(Me, New doSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dosellsomeagain", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doSellSomeAgain(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("sell-items-array")> ByVal sellitemsarray() As Long, <System.Xml.Serialization.SoapElementAttribute("sell-starting-time")> ByVal sellstartingtime As Long, <System.Xml.Serialization.SoapElementAttribute("sell-auction-duration")> ByVal sellauctionduration As Integer, <System.Xml.Serialization.SoapElementAttribute("sell-options")> ByVal selloptions As Integer, <System.Xml.Serialization.SoapElementAttribute("local-ids")> ByVal localids() As Integer, <System.Xml.Serialization.SoapElementAttribute("items-sell-failed")> ByRef itemssellfailed() As StructSellFailed, <System.Xml.Serialization.SoapElementAttribute("items-sell-not-found")> ByRef itemssellnotfound() As Long) As <System.Xml.Serialization.SoapElementAttribute("items-sell-again")> StructSellAgain()
        ' An item ID may end up in the returned array, in items-sell-failed or in
        ' items-sell-not-found. A caller must read all three to account for every requested
        ' item.
        Dim results() As Object = Me.Invoke("doSellSomeAgain", New Object() {sessionhandle, sellitemsarray, sellstartingtime, sellauctionduration, selloptions, localids})
        ' This is assigned before the return value is read. If Invoke throws, neither ByRef
        ' array is touched.
        itemssellfailed = CType(results(1),StructSellFailed())
        ' The Long IDs of items that were not found sit at index 2.
        itemssellnotfound = CType(results(2),Long())
        ' The StructSellAgain array at index 0 is read last, after both output arrays are set.
        Return CType(results(0),StructSellAgain())
    End Function
    
    '''<remarks/>
    Public Overloads Sub doSellSomeAgainAsync(ByVal sessionhandle As String, ByVal sellitemsarray() As Long, ByVal sellstartingtime As Long, ByVal sellauctionduration As Integer, ByVal selloptions As Integer, ByVal localids() As Integer)
        ' Forwards the six inputs plus a Nothing userState.
        Me.doSellSomeAgainAsync(sessionhandle, sellitemsarray, sellstartingtime, sellauctionduration, selloptions, localids, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doSellSomeAgainAsync(ByVal sessionhandle As String, ByVal sellitemsarray() As Long, ByVal sellstartingtime As Long, ByVal sellauctionduration As Integer, ByVal selloptions As Integer, ByVal localids() As Integer, ByVal userState As Object)
        ' Lazy callback creation, as for the other operations.
        If (Me.doSellSomeAgainOperationCompleted Is Nothing) Then
            Me.doSellSomeAgainOperationCompleted = AddressOf Me.OndoSellSomeAgainOperationCompleted
        End If
        ' The six inputs keep the synchronous order: session, item IDs, starting time, duration,
        ' options, local IDs. The two ByRef outputs are not sent.
        Me.InvokeAsync("doSellSomeAgain", New Object() {sessionhandle, sellitemsarray, sellstartingtime, sellauctionduration, selloptions, localids}, Me.doSellSomeAgainOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion routine for doSellSomeAgainAsync.
    ''' </summary>
    Private Sub OndoSellSomeAgainOperationCompleted(ByVal arg As Object)
        ' Without a handler, the failed and not-found lists are lost along with the main result.
        If (Not (Me.doSellSomeAgainCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers must read Results at indexes 0 to 2 to account for every requested item, as
            ' the synchronous method does.
            RaiseEvent doSellSomeAgainCompleted(Me, New doSellSomeAgainCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
