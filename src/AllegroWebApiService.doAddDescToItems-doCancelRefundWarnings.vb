' Client-side proxy methods for eight SOAP RPC operations of a remote web service, each offered as
' a blocking call and as an event-based asynchronous call. A blocking method packs its ByVal
' inputs into an object array in parameter order, hands it to the inherited Invoke, and casts the
' returned array back: slot 0 is the return value and any later slots are the ByRef outputs. Each
' Async overload lazily creates a SendOrPostCallback kept in a per-operation field and passes it
' to InvokeAsync with the caller's userState. The matching On...OperationCompleted method then
' wraps the library's InvokeCompletedEventArgs in a typed args object and raises that operation's
' Completed event. The callback fields are the only state kept between calls, and a handler must
' be attached before a call finishes or its result is dropped.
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
    ''' Completion callbacks, one per operation. Each stays Nothing until the first Async call of
    ''' its operation creates it, and that same delegate is then reused for every later call.
    ''' </summary>
    Private doAddDescToItemsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doAddPackageInfoToPostBuyFormOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doAddToBlackListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doAddToWatchListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doBidItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doCancelBidItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doCancelRefundFormsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doCancelRefundWarningsOperationCompleted As System.Threading.SendOrPostCallback
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#doadddesctoitems", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doAddDescToItems(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("items-id-array")> ByVal itemsidarray() As Long, <System.Xml.Serialization.SoapElementAttribute("it-description")> ByVal itdescription As String, <System.Xml.Serialization.SoapElementAttribute("array-items-desc-to-long")> ByRef arrayitemsdesctolong() As Long, <System.Xml.Serialization.SoapElementAttribute("array-items-not-found")> ByRef arrayitemsnotfound() As Long) As <System.Xml.Serialization.SoapElementAttribute("array-items-add-id")> Long()
        ' Invoke serialises only the three ByVal inputs, in parameter order, as the
        ' doadddesctoitems RPC request and blocks until the reply arrives. It throws on a SOAP
        ' fault or transport error, so the ByRef arrays below are then left holding whatever the
        ' caller passed in.
        Dim results() As Object = Me.Invoke("doAddDescToItems", New Object() {sessionhandle, itemsidarray, itdescription})
        ' Slots 1 and 2 hold the reply's out values in the order the ByRef parameters are
        ' declared: slot 1 goes to array-items-desc-to-long and slot 2 to array-items-not-found.
        ' Both are Long(), so swapping the indexes would mix the two lists without any cast error.
        arrayitemsdesctolong = CType(results(1),Long())
        arrayitemsnotfound = CType(results(2),Long())
        ' Slot 0 is the element named by the return attribute, array-items-add-id. For example, a
        ' reply carrying three arrays arrives as results(0), results(1) and results(2); this
        ' returns the first, and the other two reach the caller through the ByRef parameters set
        ' above.
        Return CType(results(0),Long())
    End Function
    
    '''<remarks/>
    Public Overloads Sub doAddDescToItemsAsync(ByVal sessionhandle As String, ByVal itemsidarray() As Long, ByVal itdescription As String)
        ' Passing Nothing as userState means the completion event carries no caller token that
        ' could tell concurrent calls of this operation apart.
        Me.doAddDescToItemsAsync(sessionhandle, itemsidarray, itdescription, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doAddDescToItemsAsync(ByVal sessionhandle As String, ByVal itemsidarray() As Long, ByVal itdescription As String, ByVal userState As Object)
        ' The delegate is built only on the first call; later calls reuse it instead of allocating
        ' a new one each time.
        If (Me.doAddDescToItemsOperationCompleted Is Nothing) Then
            Me.doAddDescToItemsOperationCompleted = AddressOf Me.OndoAddDescToItemsOperationCompleted
        End If
        ' InvokeAsync returns at once. When the request succeeds, fails or is cancelled, the
        ' library posts the callback, with an InvokeCompletedEventArgs, through the
        ' synchronization context captured at the start. The two ByRef outputs of the blocking
        ' form cannot be returned from a Sub, so here they arrive inside that args object's
        ' Results.
        Me.InvokeAsync("doAddDescToItems", New Object() {sessionhandle, itemsidarray, itdescription}, Me.doAddDescToItemsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the library's InvokeCompletedEventArgs typed as Object, as SendOrPostCallback
    ''' requires, which is why it is cast back before use.
    ''' </summary>
    Private Sub OndoAddDescToItemsOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the whole outcome, including any error, is discarded here.
        If (Not (Me.doAddDescToItemsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array (return value plus both out arrays), Error, Cancelled and
            ' userState are handed to the typed args. Error is passed along instead of being
            ' thrown, so a failed asynchronous call reaches the handler as an event, not as an
            ' exception.
            RaiseEvent doAddDescToItemsCompleted(Me, New doAddDescToItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#doaddpackageinfotopostbuyform", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doAddPackageInfoToPostBuyForm(<System.Xml.Serialization.SoapElementAttribute("session-id")> ByVal sessionid As String, <System.Xml.Serialization.SoapElementAttribute("transaction-id")> ByVal transactionid As Long, <System.Xml.Serialization.SoapElementAttribute("package-info")> ByVal packageinfo() As PackageInfoStruct) As <System.Xml.Serialization.SoapElementAttribute("post-buy-form-package-info")> PostBuyFormPackageInfoStruct
        ' Uses session-id rather than session-handle as the element name. The reply is read from
        ' slot 0 only, because this method declares no ByRef outputs.
        Dim results() As Object = Me.Invoke("doAddPackageInfoToPostBuyForm", New Object() {sessionid, transactionid, packageinfo})
        Return CType(results(0),PostBuyFormPackageInfoStruct)
    End Function
    
    '''<remarks/>
    Public Overloads Sub doAddPackageInfoToPostBuyFormAsync(ByVal sessionid As String, ByVal transactionid As Long, ByVal packageinfo() As PackageInfoStruct)
        ' Convenience overload; it behaves exactly like the four-argument form with no userState.
        Me.doAddPackageInfoToPostBuyFormAsync(sessionid, transactionid, packageinfo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doAddPackageInfoToPostBuyFormAsync(ByVal sessionid As String, ByVal transactionid As Long, ByVal packageinfo() As PackageInfoStruct, ByVal userState As Object)
        ' The callback field is specific to this operation, so completions of different operations
        ' never share a delegate or an event.
        If (Me.doAddPackageInfoToPostBuyFormOperationCompleted Is Nothing) Then
            Me.doAddPackageInfoToPostBuyFormOperationCompleted = AddressOf Me.OndoAddPackageInfoToPostBuyFormOperationCompleted
        End If
        ' The element order must stay sessionid, transactionid, packageinfo, matching the
        ' parameter list the RPC message is built from; transactionid is boxed as a Long here.
        Me.InvokeAsync("doAddPackageInfoToPostBuyForm", New Object() {sessionid, transactionid, packageinfo}, Me.doAddPackageInfoToPostBuyFormOperationCompleted, userState)
    End Sub
    
    Private Sub OndoAddPackageInfoToPostBuyFormOperationCompleted(ByVal arg As Object)
        If (Not (Me.doAddPackageInfoToPostBuyFormCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results holds a single element for this operation, the post-buy-form-package-info
            ' reply.
            RaiseEvent doAddPackageInfoToPostBuyFormCompleted(Me, New doAddPackageInfoToPostBuyFormCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#doaddtoblacklist", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doAddToBlackList(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("users-black-list-array")> ByVal usersblacklistarray() As UserBlackListStruct) As <System.Xml.Serialization.SoapElementAttribute("user-black-list-results-arr")> UserBlackListAddResultStruct()
        ' The whole usersblacklistarray goes out in one request. The reply array of result structs
        ' is returned as received, without any matching against the input entries here.
        Dim results() As Object = Me.Invoke("doAddToBlackList", New Object() {sessionhandle, usersblacklistarray})
        Return CType(results(0),UserBlackListAddResultStruct())
    End Function
    
    '''<remarks/>
    Public Overloads Sub doAddToBlackListAsync(ByVal sessionhandle As String, ByVal usersblacklistarray() As UserBlackListStruct)
        ' Forwards with a Nothing userState, like the other short overloads.
        Me.doAddToBlackListAsync(sessionhandle, usersblacklistarray, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doAddToBlackListAsync(ByVal sessionhandle As String, ByVal usersblacklistarray() As UserBlackListStruct, ByVal userState As Object)
        If (Me.doAddToBlackListOperationCompleted Is Nothing) Then
            Me.doAddToBlackListOperationCompleted = AddressOf Me.OndoAddToBlackListOperationCompleted
        End If
        ' Only the session handle and the struct array are sent, so the request shape is identical
        ' to the blocking call's.
        Me.InvokeAsync("doAddToBlackList", New Object() {sessionhandle, usersblacklistarray}, Me.doAddToBlackListOperationCompleted, userState)
    End Sub
    
    Private Sub OndoAddToBlackListOperationCompleted(ByVal arg As Object)
        If (Not (Me.doAddToBlackListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler gets the result array through the typed args and must check Error and
            ' Cancelled itself.
            RaiseEvent doAddToBlackListCompleted(Me, New doAddToBlackListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#doaddtowatchlist", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doAddToWatchList(<System.Xml.Serialization.SoapElementAttribute("session-id")> ByVal sessionid As String, <System.Xml.Serialization.SoapElementAttribute("item-ids")> ByVal itemids() As Long) As <System.Xml.Serialization.SoapElementAttribute("watch-list-info")> WatchListInfoStruct
        ' itemids goes out as one Long array in a single request, and the reply is one
        ' watch-list-info element read from slot 0.
        Dim results() As Object = Me.Invoke("doAddToWatchList", New Object() {sessionid, itemids})
        Return CType(results(0),WatchListInfoStruct)
    End Function
    
    '''<remarks/>
    Public Overloads Sub doAddToWatchListAsync(ByVal sessionid As String, ByVal itemids() As Long)
        Me.doAddToWatchListAsync(sessionid, itemids, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doAddToWatchListAsync(ByVal sessionid As String, ByVal itemids() As Long, ByVal userState As Object)
        If (Me.doAddToWatchListOperationCompleted Is Nothing) Then
            Me.doAddToWatchListOperationCompleted = AddressOf Me.OndoAddToWatchListOperationCompleted
        End If
        ' Element order is sessionid then itemids, the same as in the blocking call.
        Me.InvokeAsync("doAddToWatchList", New Object() {sessionid, itemids}, Me.doAddToWatchListOperationCompleted, userState)
    End Sub
    
    Private Sub OndoAddToWatchListOperationCompleted(ByVal arg As Object)
        If (Not (Me.doAddToWatchListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' As with the other operations, the event fires only if at least one handler is
            ' attached when the callback runs.
            RaiseEvent doAddToWatchListCompleted(Me, New doAddToWatchListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dobiditem", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doBidItem(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("bid-it-id")> ByVal biditid As Long, <System.Xml.Serialization.SoapElementAttribute("bid-user-price")> ByVal biduserprice As Single, <System.Xml.Serialization.SoapElementAttribute("bid-quantity")> ByVal bidquantity As Long, <System.Xml.Serialization.SoapElementAttribute("bid-buy-now")> ByVal bidbuynow As Long, <System.Xml.Serialization.SoapElementAttribute("pharmacy-recipient-data")> ByVal pharmacyrecipientdata As PharmacyRecipientDataStruct) As <System.Xml.Serialization.SoapElementAttribute("bid-price")> String
        ' Six values are sent. biduserprice travels as a Single, so only about seven significant
        ' digits survive: 1234567.89 is held as 1234567.875 before it is serialised.
        Dim results() As Object = Me.Invoke("doBidItem", New Object() {sessionhandle, biditid, biduserprice, bidquantity, bidbuynow, pharmacyrecipientdata})
        ' The bid-price reply is a String, not a number, so any parsing is left to the caller.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub doBidItemAsync(ByVal sessionhandle As String, ByVal biditid As Long, ByVal biduserprice As Single, ByVal bidquantity As Long, ByVal bidbuynow As Long, ByVal pharmacyrecipientdata As PharmacyRecipientDataStruct)
        ' pharmacyrecipientdata is forwarded as given, and userState is Nothing.
        Me.doBidItemAsync(sessionhandle, biditid, biduserprice, bidquantity, bidbuynow, pharmacyrecipientdata, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doBidItemAsync(ByVal sessionhandle As String, ByVal biditid As Long, ByVal biduserprice As Single, ByVal bidquantity As Long, ByVal bidbuynow As Long, ByVal pharmacyrecipientdata As PharmacyRecipientDataStruct, ByVal userState As Object)
        If (Me.doBidItemOperationCompleted Is Nothing) Then
            Me.doBidItemOperationCompleted = AddressOf Me.OndoBidItemOperationCompleted
        End If
        ' The argument array mirrors the blocking call's six inputs and their order exactly.
        Me.InvokeAsync("doBidItem", New Object() {sessionhandle, biditid, biduserprice, bidquantity, bidbuynow, pharmacyrecipientdata}, Me.doBidItemOperationCompleted, userState)
    End Sub
    
    Private Sub OndoBidItemOperationCompleted(ByVal arg As Object)
        If (Not (Me.doBidItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args receive the bid-price String in Results(0), along with the error and
            ' cancellation state.
            RaiseEvent doBidItemCompleted(Me, New doBidItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#docancelbiditem", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doCancelBidItem(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("cancel-item-id")> ByVal cancelitemid As Long, <System.Xml.Serialization.SoapElementAttribute("cancel-bids-array")> ByVal cancelbidsarray() As Integer, <System.Xml.Serialization.SoapElementAttribute("cancel-bids-reason")> ByVal cancelbidsreason As String, <System.Xml.Serialization.SoapElementAttribute("cancel-add-to-black-list")> ByVal canceladdtoblacklist As Long, <System.Xml.Serialization.SoapElementAttribute("cancelled-bids")> ByRef cancelledbids() As Integer, <System.Xml.Serialization.SoapElementAttribute("not-cancelled-bids")> ByRef notcancelledbids() As Integer) As <System.Xml.Serialization.SoapElementAttribute("cancel-bid-value")> Integer
        ' Only the five ByVal inputs are sent; cancelledbids and notcancelledbids are filled from
        ' the reply, not transmitted.
        Dim results() As Object = Me.Invoke("doCancelBidItem", New Object() {sessionhandle, cancelitemid, cancelbidsarray, cancelbidsreason, canceladdtoblacklist})
        ' The bid lists are Integer(), unlike the Long item id, so the cast must stay Integer() to
        ' match what is deserialised into these slots.
        cancelledbids = CType(results(1),Integer())
        notcancelledbids = CType(results(2),Integer())
        ' The return value is read last, after both ByRef arrays have been set; if Invoke throws,
        ' none of the three is produced.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub doCancelBidItemAsync(ByVal sessionhandle As String, ByVal cancelitemid As Long, ByVal cancelbidsarray() As Integer, ByVal cancelbidsreason As String, ByVal canceladdtoblacklist As Long)
        Me.doCancelBidItemAsync(sessionhandle, cancelitemid, cancelbidsarray, cancelbidsreason, canceladdtoblacklist, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doCancelBidItemAsync(ByVal sessionhandle As String, ByVal cancelitemid As Long, ByVal cancelbidsarray() As Integer, ByVal cancelbidsreason As String, ByVal canceladdtoblacklist As Long, ByVal userState As Object)
        If (Me.doCancelBidItemOperationCompleted Is Nothing) Then
            Me.doCancelBidItemOperationCompleted = AddressOf Me.OndoCancelBidItemOperationCompleted
        End If
        ' The two out arrays are not parameters of this overload; they arrive in the completion
        ' args' Results after the return value.
        Me.InvokeAsync("doCancelBidItem", New Object() {sessionhandle, cancelitemid, cancelbidsarray, cancelbidsreason, canceladdtoblacklist}, Me.doCancelBidItemOperationCompleted, userState)
    End Sub
    
    Private Sub OndoCancelBidItemOperationCompleted(ByVal arg As Object)
        If (Not (Me.doCancelBidItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results here has three slots, in the same layout as the blocking call:
            ' cancel-bid-value, then cancelled-bids, then not-cancelled-bids.
            RaiseEvent doCancelBidItemCompleted(Me, New doCancelBidItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#docancelrefundforms", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doCancelRefundForms(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("refund-cancel-data-arr")> ByVal refundcanceldataarr() As CancelRefundDataStruct) As <System.Xml.Serialization.SoapElementAttribute("cancel-refund-forms-results-arr")> CancelRefundFormResultStruct()
        ' Sends the whole array of cancellation requests at once and returns the service's result
        ' array from slot 0 unchanged.
        Dim results() As Object = Me.Invoke("doCancelRefundForms", New Object() {sessionhandle, refundcanceldataarr})
        Return CType(results(0),CancelRefundFormResultStruct())
    End Function
    
    '''<remarks/>
    Public Overloads Sub doCancelRefundFormsAsync(ByVal sessionhandle As String, ByVal refundcanceldataarr() As CancelRefundDataStruct)
        Me.doCancelRefundFormsAsync(sessionhandle, refundcanceldataarr, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doCancelRefundFormsAsync(ByVal sessionhandle As String, ByVal refundcanceldataarr() As CancelRefundDataStruct, ByVal userState As Object)
        If (Me.doCancelRefundFormsOperationCompleted Is Nothing) Then
            Me.doCancelRefundFormsOperationCompleted = AddressOf Me.OndoCancelRefundFormsOperationCompleted
        End If
        ' The same lazily created callback serves every asynchronous call of this operation.
        Me.InvokeAsync("doCancelRefundForms", New Object() {sessionhandle, refundcanceldataarr}, Me.doCancelRefundFormsOperationCompleted, userState)
    End Sub
    
    Private Sub OndoCancelRefundFormsOperationCompleted(ByVal arg As Object)
        If (Not (Me.doCancelRefundFormsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and userState are copied straight from the library's args without
            ' any inspection here.
            RaiseEvent doCancelRefundFormsCompleted(Me, New doCancelRefundFormsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#docancelrefundwarnings", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doCancelRefundWarnings(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("cancel-refund-warnings-data-arr")> ByVal cancelrefundwarningsdataarr() As CancelRefundWarningStruct) As <System.Xml.Serialization.SoapElementAttribute("cancel-refund-warnings-results-arr")> CancelRefundWarningResultStruct()
        ' Follows the same single-request pattern as doCancelRefundForms, but with the warning
        ' struct types and the cancel-refund-warnings element names.
        Dim results() As Object = Me.Invoke("doCancelRefundWarnings", New Object() {sessionhandle, cancelrefundwarningsdataarr})
        Return CType(results(0),CancelRefundWarningResultStruct())
    End Function
    
    '''<remarks/>
    Public Overloads Sub doCancelRefundWarningsAsync(ByVal sessionhandle As String, ByVal cancelrefundwarningsdataarr() As CancelRefundWarningStruct)
        ' Forwards with no userState.
        Me.doCancelRefundWarningsAsync(sessionhandle, cancelrefundwarningsdataarr, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doCancelRefundWarningsAsync(ByVal sessionhandle As String, ByVal cancelrefundwarningsdataarr() As CancelRefundWarningStruct, ByVal userState As Object)
        If (Me.doCancelRefundWarningsOperationCompleted Is Nothing) Then
            Me.doCancelRefundWarningsOperationCompleted = AddressOf Me.OndoCancelRefundWarningsOperationCompleted
        End If
        ' Element order is sessionhandle then cancelrefundwarningsdataarr, matching the blocking
        ' call.
        Me.InvokeAsync("doCancelRefundWarnings", New Object() {sessionhandle, cancelrefundwarningsdataarr}, Me.doCancelRefundWarningsOperationCompleted, userState)
    End Sub
    
    Private Sub OndoCancelRefundWarningsOperationCompleted(ByVal arg As Object)
        If (Not (Me.doCancelRefundWarningsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' This is the last operation in the class, and its completion is surfaced through the
            ' same guarded RaiseEvent pattern as the other seven.
            RaiseEvent doCancelRefundWarningsCompleted(Me, New doCancelRefundWarningsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
