' Client-side SOAP proxy for eight remote operations, built on the framework's
' SoapHttpClientProtocol base class. Each operation follows the same pattern. A synchronous
' function passes its arguments by position to Invoke and casts the returned object array. Two
' async overloads bind a cached SendOrPostCallback field and call InvokeAsync. A private
' completion handler wraps the framework's InvokeCompletedEventArgs in an operation-specific args
' object and raises the matching event. The only per-instance state is the set of callback fields,
' each created on first async use and reused afterward.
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
    ''' Holds the completion delegate for asynchronous doGetMyWatchedItems calls. It stays Nothing
    ''' until the first call to the async overload that takes userState, which creates it once so
    ''' every later call reuses the same delegate.
    ''' </summary>
    Private doGetMyWatchedItemsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetMyWonItemsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetPaymentDataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetPaymentMethodsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetPostBuyDataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetPostBuyFormsDataForBuyersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetPostBuyFormsDataForSellersOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Like the other callback fields above, this is filled lazily by its async overload and is
    ''' never reset. Replacing it with a different delegate would change which handler every later
    ''' completion reaches.
    ''' </summary>
    Private doGetPostBuyItemInfoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The SOAP action is "#dogetmywatcheditems" in RPC style, with both request and response in
    ''' the urn:AllegroWebApi namespace. Each SoapElement attribute gives a parameter its hyphenated
    ''' wire name, so renaming a VB parameter leaves the message unchanged, but editing an attribute
    ''' string does change it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetmywatcheditems", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetMyWatchedItems(<System.Xml.Serialization.SoapElementAttribute("session-id")> ByVal sessionid As String, <System.Xml.Serialization.SoapElementAttribute("sort-options")> ByVal sortoptions As SortOptionsStruct, <System.Xml.Serialization.SoapElementAttribute("search-value")> ByVal searchvalue As String, <System.Xml.Serialization.SoapElementAttribute("category-id")> ByVal categoryid As Integer, <System.Xml.Serialization.SoapElementAttribute("item-ids")> ByVal itemids() As Long, <System.Xml.Serialization.SoapElementAttribute("page-size")> ByVal pagesize As Integer, <System.Xml.Serialization.SoapElementAttribute("page-number")> ByVal pagenumber As Integer, <System.Xml.Serialization.SoapElementAttribute("watched-items-list")> ByRef watcheditemslist() As WatchedItemStruct) As <System.Xml.Serialization.SoapElementAttribute("watched-items-counter")> Integer
        ' Invoke finds this method by the name string and maps the array by position onto the
        ' declared input parameters, so the name must match the method and the order must match
        ' the signature. The ByRef list is output only and is left out of the request.
        Dim results() As Object = Me.Invoke("doGetMyWatchedItems", New Object() {sessionid, sortoptions, searchvalue, categoryid, itemids, pagesize, pagenumber})
        ' Results from Invoke put the return value at index 0, followed by the out and ByRef
        ' values in declaration order, so index 1 is the watched-items-list element. A SOAP fault
        ' makes Invoke throw before this point, and the caller's variable then stays unchanged.
        watcheditemslist = CType(results(1),WatchedItemStruct())
        ' Example: if results were {7, arr}, arr would already be in watcheditemslist and 7 would
        ' be returned as the counter.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Passing Nothing as userState means completions from several of these calls can't be told
    ''' apart by state in the event args.
    ''' </summary>
    Public Overloads Sub doGetMyWatchedItemsAsync(ByVal sessionid As String, ByVal sortoptions As SortOptionsStruct, ByVal searchvalue As String, ByVal categoryid As Integer, ByVal itemids() As Long, ByVal pagesize As Integer, ByVal pagenumber As Integer)
        Me.doGetMyWatchedItemsAsync(sessionid, sortoptions, searchvalue, categoryid, itemids, pagesize, pagenumber, Nothing)
    End Sub
    
    ''' <summary>
    ''' A non-null userState is passed back unchanged in the completed event. The base class rejects
    ''' a userState that is still in use by a pending call, so each concurrent call needs its own
    ''' state object.
    ''' </summary>
    Public Overloads Sub doGetMyWatchedItemsAsync(ByVal sessionid As String, ByVal sortoptions As SortOptionsStruct, ByVal searchvalue As String, ByVal categoryid As Integer, ByVal itemids() As Long, ByVal pagesize As Integer, ByVal pagenumber As Integer, ByVal userState As Object)
        ' The check makes delegate creation happen only once per proxy instance rather than on
        ' every call.
        If (Me.doGetMyWatchedItemsOperationCompleted Is Nothing) Then
            Me.doGetMyWatchedItemsOperationCompleted = AddressOf Me.OndoGetMyWatchedItemsOperationCompleted
        End If
        ' The argument array must keep the same order as in the synchronous call. InvokeAsync
        ' returns at once, and the callback is later posted through the synchronization context
        ' captured here, so UI callers get it on their own thread.
        Me.InvokeAsync("doGetMyWatchedItems", New Object() {sessionid, sortoptions, searchvalue, categoryid, itemids, pagesize, pagenumber}, Me.doGetMyWatchedItemsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the asynchronous call finishes, after success, failure or cancellation alike. The
    ''' argument arrives typed as Object and is always the framework's InvokeCompletedEventArgs.
    ''' </summary>
    Private Sub OndoGetMyWatchedItemsOperationCompleted(ByVal arg As Object)
        ' The ...CompletedEvent field is the backing delegate VB generates for the event. When no
        ' handler is attached, the result and any error are dropped without notice.
        If (Not (Me.doGetMyWatchedItemsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array is handed over with Error, Cancelled and UserState. The
            ' typed args object is therefore what exposes the counter and the list to handlers.
            RaiseEvent doGetMyWatchedItemsCompleted(Me, New doGetMyWatchedItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same shape as doGetMyWatchedItems, but the action is "#dogetmywonitems" and the output
    ''' elements are won-items-list and won-items-counter.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetmywonitems", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetMyWonItems(<System.Xml.Serialization.SoapElementAttribute("session-id")> ByVal sessionid As String, <System.Xml.Serialization.SoapElementAttribute("sort-options")> ByVal sortoptions As SortOptionsStruct, <System.Xml.Serialization.SoapElementAttribute("search-value")> ByVal searchvalue As String, <System.Xml.Serialization.SoapElementAttribute("category-id")> ByVal categoryid As Integer, <System.Xml.Serialization.SoapElementAttribute("item-ids")> ByVal itemids() As Long, <System.Xml.Serialization.SoapElementAttribute("page-size")> ByVal pagesize As Integer, <System.Xml.Serialization.SoapElementAttribute("page-number")> ByVal pagenumber As Integer, <System.Xml.Serialization.SoapElementAttribute("won-items-list")> ByRef wonitemslist() As WonItemStruct) As <System.Xml.Serialization.SoapElementAttribute("won-items-counter")> Integer
        ' Arguments are positional, as in the watched-items call, so the two methods must keep
        ' parallel orderings if either signature changes.
        Dim results() As Object = Me.Invoke("doGetMyWonItems", New Object() {sessionid, sortoptions, searchvalue, categoryid, itemids, pagesize, pagenumber})
        ' Index 1 holds the won-items list and index 0 the counter, following the return-first
        ' layout of Invoke results.
        wonitemslist = CType(results(1),WonItemStruct())
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub doGetMyWonItemsAsync(ByVal sessionid As String, ByVal sortoptions As SortOptionsStruct, ByVal searchvalue As String, ByVal categoryid As Integer, ByVal itemids() As Long, ByVal pagesize As Integer, ByVal pagenumber As Integer)
        Me.doGetMyWonItemsAsync(sessionid, sortoptions, searchvalue, categoryid, itemids, pagesize, pagenumber, Nothing)
    End Sub
    
    ''' <summary>
    ''' The callback field for this operation is separate, so asynchronous calls to different
    ''' operations never share a completion delegate.
    ''' </summary>
    Public Overloads Sub doGetMyWonItemsAsync(ByVal sessionid As String, ByVal sortoptions As SortOptionsStruct, ByVal searchvalue As String, ByVal categoryid As Integer, ByVal itemids() As Long, ByVal pagesize As Integer, ByVal pagenumber As Integer, ByVal userState As Object)
        If (Me.doGetMyWonItemsOperationCompleted Is Nothing) Then
            Me.doGetMyWonItemsOperationCompleted = AddressOf Me.OndoGetMyWonItemsOperationCompleted
        End If
        Me.InvokeAsync("doGetMyWonItems", New Object() {sessionid, sortoptions, searchvalue, categoryid, itemids, pagesize, pagenumber}, Me.doGetMyWonItemsOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetMyWonItemsOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetMyWonItemsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetMyWonItemsCompleted(Me, New doGetMyWonItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike the session-based calls, this one takes a country id and a webapi-key. The result
    ''' comes back as a single payment-list array with no ByRef outputs.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetpaymentdata", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetPaymentData(<System.Xml.Serialization.SoapElementAttribute("country-id")> ByVal countryid As Integer, <System.Xml.Serialization.SoapElementAttribute("webapi-key")> ByVal webapikey As String) As <System.Xml.Serialization.SoapElementAttribute("payment-list")> BillingDataType()
        ' With no output parameters, the response holds only the return value, so only index 0 is
        ' read.
        Dim results() As Object = Me.Invoke("doGetPaymentData", New Object() {countryid, webapikey})
        ' If the response element is empty, the cast yields Nothing rather than an empty array, so
        ' callers should check for Nothing before iterating.
        Return CType(results(0),BillingDataType())
    End Function
    
    Public Overloads Sub doGetPaymentDataAsync(ByVal countryid As Integer, ByVal webapikey As String)
        Me.doGetPaymentDataAsync(countryid, webapikey, Nothing)
    End Sub
    
    ''' <summary>
    ''' As with the other operations, the userState given here is the only value the completion
    ''' event carries to tell concurrent payment-data requests apart.
    ''' </summary>
    Public Overloads Sub doGetPaymentDataAsync(ByVal countryid As Integer, ByVal webapikey As String, ByVal userState As Object)
        If (Me.doGetPaymentDataOperationCompleted Is Nothing) Then
            Me.doGetPaymentDataOperationCompleted = AddressOf Me.OndoGetPaymentDataOperationCompleted
        End If
        Me.InvokeAsync("doGetPaymentData", New Object() {countryid, webapikey}, Me.doGetPaymentDataOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Both the success and failure paths come through here, so handlers should check Error before
    ''' reading results from the typed args.
    ''' </summary>
    Private Sub OndoGetPaymentDataOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetPaymentDataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetPaymentDataCompleted(Me, New doGetPaymentDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a session id and a list of item ids and returns one payment-methods array. The wire
    ''' names here are session-id and item-ids.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetpaymentmethods", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetPaymentMethods(<System.Xml.Serialization.SoapElementAttribute("session-id")> ByVal sessionid As String, <System.Xml.Serialization.SoapElementAttribute("item-ids")> ByVal itemids() As Long) As <System.Xml.Serialization.SoapElementAttribute("payment-methods")> PaymentMethodStruct()
        ' The order {sessionid, itemids} must match the two declared parameters.
        Dim results() As Object = Me.Invoke("doGetPaymentMethods", New Object() {sessionid, itemids})
        Return CType(results(0),PaymentMethodStruct())
    End Function
    
    Public Overloads Sub doGetPaymentMethodsAsync(ByVal sessionid As String, ByVal itemids() As Long)
        Me.doGetPaymentMethodsAsync(sessionid, itemids, Nothing)
    End Sub
    
    Public Overloads Sub doGetPaymentMethodsAsync(ByVal sessionid As String, ByVal itemids() As Long, ByVal userState As Object)
        If (Me.doGetPaymentMethodsOperationCompleted Is Nothing) Then
            Me.doGetPaymentMethodsOperationCompleted = AddressOf Me.OndoGetPaymentMethodsOperationCompleted
        End If
        Me.InvokeAsync("doGetPaymentMethods", New Object() {sessionid, itemids}, Me.doGetPaymentMethodsOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetPaymentMethodsOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetPaymentMethodsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetPaymentMethodsCompleted(Me, New doGetPaymentMethodsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This operation names its session argument session-handle on the wire, not session-id. The
    ''' attribute text must stay as written for the request to match.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetpostbuydata", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetPostBuyData(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("items-array")> ByVal itemsarray() As Long) As <System.Xml.Serialization.SoapElementAttribute("items-post-buy-data")> ItemPostBuyDataStruct()
        ' Positional order is handle first, then the item array, matching the declaration.
        Dim results() As Object = Me.Invoke("doGetPostBuyData", New Object() {sessionhandle, itemsarray})
        Return CType(results(0),ItemPostBuyDataStruct())
    End Function
    
    Public Overloads Sub doGetPostBuyDataAsync(ByVal sessionhandle As String, ByVal itemsarray() As Long)
        Me.doGetPostBuyDataAsync(sessionhandle, itemsarray, Nothing)
    End Sub
    
    ''' <summary>
    ''' Creates the delegate on first use and then queues the request. The call returns before any
    ''' network response arrives.
    ''' </summary>
    Public Overloads Sub doGetPostBuyDataAsync(ByVal sessionhandle As String, ByVal itemsarray() As Long, ByVal userState As Object)
        If (Me.doGetPostBuyDataOperationCompleted Is Nothing) Then
            Me.doGetPostBuyDataOperationCompleted = AddressOf Me.OndoGetPostBuyDataOperationCompleted
        End If
        Me.InvokeAsync("doGetPostBuyData", New Object() {sessionhandle, itemsarray}, Me.doGetPostBuyDataOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises doGetPostBuyDataCompleted only when at least one handler is attached at completion
    ''' time, not at the time of the call.
    ''' </summary>
    Private Sub OndoGetPostBuyDataOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetPostBuyDataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetPostBuyDataCompleted(Me, New doGetPostBuyDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The buyer and seller form-data calls take identical inputs, a session id and transaction
    ''' ids. They differ in action string and result type, and here the return element is
    ''' post-buy-form-data-for-buyers.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetpostbuyformsdataforbuyers", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetPostBuyFormsDataForBuyers(<System.Xml.Serialization.SoapElementAttribute("session-id")> ByVal sessionid As String, <System.Xml.Serialization.SoapElementAttribute("transactions-ids-array")> ByVal transactionsidsarray() As Long) As <System.Xml.Serialization.SoapElementAttribute("post-buy-form-data-for-buyers")> PostBuyFormForBuyersDataStruct()
        ' The action name string selects the buyer variant, so copying this line for the seller
        ' variant needs both the string and the cast type changed.
        Dim results() As Object = Me.Invoke("doGetPostBuyFormsDataForBuyers", New Object() {sessionid, transactionsidsarray})
        ' Casts to the buyer-specific struct array. Using the seller struct here would fail at run
        ' time, because the serializer builds the type declared on the method.
        Return CType(results(0),PostBuyFormForBuyersDataStruct())
    End Function
    
    Public Overloads Sub doGetPostBuyFormsDataForBuyersAsync(ByVal sessionid As String, ByVal transactionsidsarray() As Long)
        Me.doGetPostBuyFormsDataForBuyersAsync(sessionid, transactionsidsarray, Nothing)
    End Sub
    
    Public Overloads Sub doGetPostBuyFormsDataForBuyersAsync(ByVal sessionid As String, ByVal transactionsidsarray() As Long, ByVal userState As Object)
        If (Me.doGetPostBuyFormsDataForBuyersOperationCompleted Is Nothing) Then
            Me.doGetPostBuyFormsDataForBuyersOperationCompleted = AddressOf Me.OndoGetPostBuyFormsDataForBuyersOperationCompleted
        End If
        Me.InvokeAsync("doGetPostBuyFormsDataForBuyers", New Object() {sessionid, transactionsidsarray}, Me.doGetPostBuyFormsDataForBuyersOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetPostBuyFormsDataForBuyersOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetPostBuyFormsDataForBuyersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetPostBuyFormsDataForBuyersCompleted(Me, New doGetPostBuyFormsDataForBuyersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The seller counterpart returns PostBuyFormDataStruct under the element post-buy-form-data.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetpostbuyformsdataforsellers", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetPostBuyFormsDataForSellers(<System.Xml.Serialization.SoapElementAttribute("session-id")> ByVal sessionid As String, <System.Xml.Serialization.SoapElementAttribute("transactions-ids-array")> ByVal transactionsidsarray() As Long) As <System.Xml.Serialization.SoapElementAttribute("post-buy-form-data")> PostBuyFormDataStruct()
        ' The string must name this method exactly, or Invoke cannot find its metadata.
        Dim results() As Object = Me.Invoke("doGetPostBuyFormsDataForSellers", New Object() {sessionid, transactionsidsarray})
        Return CType(results(0),PostBuyFormDataStruct())
    End Function
    
    Public Overloads Sub doGetPostBuyFormsDataForSellersAsync(ByVal sessionid As String, ByVal transactionsidsarray() As Long)
        Me.doGetPostBuyFormsDataForSellersAsync(sessionid, transactionsidsarray, Nothing)
    End Sub
    
    ''' <summary>
    ''' Reuses the same cached-delegate pattern, bound to the seller completion handler.
    ''' </summary>
    Public Overloads Sub doGetPostBuyFormsDataForSellersAsync(ByVal sessionid As String, ByVal transactionsidsarray() As Long, ByVal userState As Object)
        If (Me.doGetPostBuyFormsDataForSellersOperationCompleted Is Nothing) Then
            Me.doGetPostBuyFormsDataForSellersOperationCompleted = AddressOf Me.OndoGetPostBuyFormsDataForSellersOperationCompleted
        End If
        Me.InvokeAsync("doGetPostBuyFormsDataForSellers", New Object() {sessionid, transactionsidsarray}, Me.doGetPostBuyFormsDataForSellersOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The args object built here is seller-specific. Handlers for the buyer event receive a
    ''' different args type even though the inputs are the same.
    ''' </summary>
    Private Sub OndoGetPostBuyFormsDataForSellersOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetPostBuyFormsDataForSellersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetPostBuyFormsDataForSellersCompleted(Me, New doGetPostBuyFormsDataForSellersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The action is "#dogetpostbuyiteminfo". It sends a session id and item ids, and the response
    ''' element is item-post-buy-form-info.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetpostbuyiteminfo", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetPostBuyItemInfo(<System.Xml.Serialization.SoapElementAttribute("session-id")> ByVal sessionid As String, <System.Xml.Serialization.SoapElementAttribute("item-ids")> ByVal itemids() As Long) As <System.Xml.Serialization.SoapElementAttribute("item-post-buy-form-info")> PostBuyItemInfoStruct()
        ' Item ids go second, matching the declared parameter order.
        Dim results() As Object = Me.Invoke("doGetPostBuyItemInfo", New Object() {sessionid, itemids})
        Return CType(results(0),PostBuyItemInfoStruct())
    End Function
    
    Public Overloads Sub doGetPostBuyItemInfoAsync(ByVal sessionid As String, ByVal itemids() As Long)
        Me.doGetPostBuyItemInfoAsync(sessionid, itemids, Nothing)
    End Sub
    
    ''' <summary>
    ''' Once set, the delegate field is kept for the life of the proxy, so every item-info
    ''' completion goes through the handler below.
    ''' </summary>
    Public Overloads Sub doGetPostBuyItemInfoAsync(ByVal sessionid As String, ByVal itemids() As Long, ByVal userState As Object)
        If (Me.doGetPostBuyItemInfoOperationCompleted Is Nothing) Then
            Me.doGetPostBuyItemInfoOperationCompleted = AddressOf Me.OndoGetPostBuyItemInfoOperationCompleted
        End If
        Me.InvokeAsync("doGetPostBuyItemInfo", New Object() {sessionid, itemids}, Me.doGetPostBuyItemInfoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This is the last of the completion handlers and follows the same cast-then-raise sequence as
    ''' the others.
    ''' </summary>
    Private Sub OndoGetPostBuyItemInfoOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetPostBuyItemInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Results array is passed unchanged. How the returned item-info array is exposed
            ' to handlers depends on the typed args class.
            RaiseEvent doGetPostBuyItemInfoCompleted(Me, New doGetPostBuyItemInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
