' Client proxy members that expose seven remote SOAP operations of the web API: each RPC operation
' is available as a blocking function that calls Invoke and unpacks the returned object array, and
' as a pair of asynchronous overloads built on InvokeAsync. The asynchronous path always runs the
' same way: the short overload forwards with a Nothing userState to the long one, which stores a
' SendOrPostCallback in a private field on first use and passes it to InvokeAsync. When the
' request finishes, the base class calls the matching private On...OperationCompleted handler,
' which wraps the InvokeCompletedEventArgs in an operation-specific event args object and raises
' the Completed event. The only state these members share is the cached callback fields and the
' URL, credentials and timeout settings inherited from SoapHttpClientProtocol.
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
    ''' Each of these fields caches the delegate handed to InvokeAsync for one operation. It stays
    ''' Nothing until that operation's first asynchronous call and is then reused for every later
    ''' call on this proxy instance, so no new delegate is built per request.
    ''' </summary>
    Private doGetMyDataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetMyFutureItemsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetMyIncomingPaymentsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetMyIncomingPaymentsRefundsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetMyNotSoldItemsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetMyNotWonItemsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetMyPaymentsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The session handle is the only value sent to the server. userState is not serialized; it is
    ''' carried locally and returned untouched in the completed event args, which lets a caller
    ''' match overlapping requests to their completions.
    ''' </summary>
    Public Overloads Sub doGetMyDataAsync(ByVal sessionhandle As String, ByVal userState As Object)
        If (Me.doGetMyDataOperationCompleted Is Nothing) Then
            ' AddressOf binds the handler to this instance, so after the first call the Nothing
            ' check above is false for the rest of the proxy's life.
            Me.doGetMyDataOperationCompleted = AddressOf Me.OndoGetMyDataOperationCompleted
        End If
        ' InvokeAsync returns at once while the request runs in the background. The cached
        ' callback is called once when the request completes, whether it succeeded, faulted or was
        ' cancelled.
        Me.InvokeAsync("doGetMyData", New Object() {sessionhandle}, Me.doGetMyDataOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetMyDataOperationCompleted(ByVal arg As Object)
        ' doGetMyDataCompletedEvent is the backing delegate that Visual Basic generates for the
        ' doGetMyDataCompleted event. When no handler is attached it is Nothing, and the result is
        ' discarded without building any event args.
        If (Not (Me.doGetMyDataCompletedEvent) Is Nothing) Then
            ' Results, Error, Cancelled and UserState are copied across unchanged, so a SOAP fault
            ' reaches handlers through Error instead of being thrown from this callback.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetMyDataCompleted(Me, New doGetMyDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' SoapRpcMethodAttribute selects RPC-style SOAP: its first argument is the SOAPAction value,
    ''' and both messages use the urn:AllegroWebApi namespace. Each SoapElementAttribute string
    ''' fixes the wire element name, so renaming a Visual Basic parameter leaves the message
    ''' unchanged, while editing an attribute string changes what the server receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetmyfutureitems", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetMyFutureItems(<System.Xml.Serialization.SoapElementAttribute("session-id")> ByVal sessionid As String, <System.Xml.Serialization.SoapElementAttribute("sort-options")> ByVal sortoptions As SortOptionsStruct, <System.Xml.Serialization.SoapElementAttribute("filter-options")> ByVal filteroptions As FutureFilterOptionsStruct, <System.Xml.Serialization.SoapElementAttribute("category-id")> ByVal categoryid As Integer, <System.Xml.Serialization.SoapElementAttribute("item-ids")> ByVal itemids() As Long, <System.Xml.Serialization.SoapElementAttribute("page-size")> ByVal pagesize As Integer, <System.Xml.Serialization.SoapElementAttribute("page-number")> ByVal pagenumber As Integer, <System.Xml.Serialization.SoapElementAttribute("future-items-list")> ByRef futureitemslist() As FutureItemStruct) As <System.Xml.Serialization.SoapElementAttribute("future-items-counter")> Integer
        ' Invoke finds this method's metadata by the name string and serializes the array by
        ' position, so the array must follow the declaration order. futureitemslist is omitted
        ' because it is a ByRef output and is never sent. The call blocks until the response
        ' arrives, and a SOAP fault surfaces as a SoapException. Category, item ids and paging
        ' values are passed through without any checks.
        Dim results() As Object = Me.Invoke("doGetMyFutureItems", New Object() {sessionid, sortoptions, filteroptions, categoryid, itemids, pagesize, pagenumber})
        ' Invoke returns the return value first and then the output parameters. For example, if
        ' the response holds a counter of 42 and a list of 10 items, results is {42, list},
        ' futureitemslist receives the 10-element array, and the function returns 42.
        futureitemslist = CType(results(1),FutureItemStruct())
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Convenience overload that supplies Nothing as userState, so completions it starts cannot be
    ''' distinguished by state.
    ''' </summary>
    Public Overloads Sub doGetMyFutureItemsAsync(ByVal sessionid As String, ByVal sortoptions As SortOptionsStruct, ByVal filteroptions As FutureFilterOptionsStruct, ByVal categoryid As Integer, ByVal itemids() As Long, ByVal pagesize As Integer, ByVal pagenumber As Integer)
        Me.doGetMyFutureItemsAsync(sessionid, sortoptions, filteroptions, categoryid, itemids, pagesize, pagenumber, Nothing)
    End Sub
    
    ''' <summary>
    ''' The asynchronous form returns neither the counter nor the list. Both arrive later inside
    ''' doGetMyFutureItemsCompletedEventArgs, built from the same results array in the same order
    ''' that the synchronous version unpacks.
    ''' </summary>
    Public Overloads Sub doGetMyFutureItemsAsync(ByVal sessionid As String, ByVal sortoptions As SortOptionsStruct, ByVal filteroptions As FutureFilterOptionsStruct, ByVal categoryid As Integer, ByVal itemids() As Long, ByVal pagesize As Integer, ByVal pagenumber As Integer, ByVal userState As Object)
        If (Me.doGetMyFutureItemsOperationCompleted Is Nothing) Then
            Me.doGetMyFutureItemsOperationCompleted = AddressOf Me.OndoGetMyFutureItemsOperationCompleted
        End If
        ' This argument array must match the one in the synchronous call element for element,
        ' because both are serialized against the same method metadata.
        Me.InvokeAsync("doGetMyFutureItems", New Object() {sessionid, sortoptions, filteroptions, categoryid, itemids, pagesize, pagenumber}, Me.doGetMyFutureItemsOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetMyFutureItemsOperationCompleted(ByVal arg As Object)
        ' Same handler pattern as the other operations: nothing is built or raised unless a
        ' handler is attached to doGetMyFutureItemsCompleted.
        If (Not (Me.doGetMyFutureItemsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetMyFutureItemsCompleted(Me, New doGetMyFutureItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This operation pages with trans-page-limit and trans-offset instead of page-size and
    ''' page-number. The two received-date bounds are sent as raw Long values with no conversion
    ''' here.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetmyincomingpayments", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetMyIncomingPayments(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("buyer-id")> ByVal buyerid As Integer, <System.Xml.Serialization.SoapElementAttribute("item-id")> ByVal itemid As Long, <System.Xml.Serialization.SoapElementAttribute("trans-recv-date-from")> ByVal transrecvdatefrom As Long, <System.Xml.Serialization.SoapElementAttribute("trans-recv-date-to")> ByVal transrecvdateto As Long, <System.Xml.Serialization.SoapElementAttribute("trans-page-limit")> ByVal transpagelimit As Integer, <System.Xml.Serialization.SoapElementAttribute("trans-offset")> ByVal transoffset As Integer) As <System.Xml.Serialization.SoapElementAttribute("pay-trans-income")> UserIncomingPaymentStruct()
        ' There are no ByRef outputs, so the response array sits alone at index 0. If the server
        ' returns no array, CType yields Nothing and the caller receives Nothing.
        Dim results() As Object = Me.Invoke("doGetMyIncomingPayments", New Object() {sessionhandle, buyerid, itemid, transrecvdatefrom, transrecvdateto, transpagelimit, transoffset})
        Return CType(results(0),UserIncomingPaymentStruct())
    End Function
    
    Public Overloads Sub doGetMyIncomingPaymentsAsync(ByVal sessionhandle As String, ByVal buyerid As Integer, ByVal itemid As Long, ByVal transrecvdatefrom As Long, ByVal transrecvdateto As Long, ByVal transpagelimit As Integer, ByVal transoffset As Integer)
        Me.doGetMyIncomingPaymentsAsync(sessionhandle, buyerid, itemid, transrecvdatefrom, transrecvdateto, transpagelimit, transoffset, Nothing)
    End Sub
    
    ''' <summary>
    ''' The eight-argument overload is the only one that touches the callback field. The
    ''' seven-argument overload reaches InvokeAsync solely by forwarding here.
    ''' </summary>
    Public Overloads Sub doGetMyIncomingPaymentsAsync(ByVal sessionhandle As String, ByVal buyerid As Integer, ByVal itemid As Long, ByVal transrecvdatefrom As Long, ByVal transrecvdateto As Long, ByVal transpagelimit As Integer, ByVal transoffset As Integer, ByVal userState As Object)
        If (Me.doGetMyIncomingPaymentsOperationCompleted Is Nothing) Then
            Me.doGetMyIncomingPaymentsOperationCompleted = AddressOf Me.OndoGetMyIncomingPaymentsOperationCompleted
        End If
        Me.InvokeAsync("doGetMyIncomingPayments", New Object() {sessionhandle, buyerid, itemid, transrecvdatefrom, transrecvdateto, transpagelimit, transoffset}, Me.doGetMyIncomingPaymentsOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetMyIncomingPaymentsOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetMyIncomingPaymentsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args receive the raw results array, so unpacking the payment array for
            ' asynchronous callers happens inside doGetMyIncomingPaymentsCompletedEventArgs, not
            ' in this handler.
            RaiseEvent doGetMyIncomingPaymentsCompleted(Me, New doGetMyIncomingPaymentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' limit and offset carry no SoapElementAttribute, so their element names come from the
    ''' parameter names themselves. Renaming either one here would change the request on the wire,
    ''' unlike the attributed parameters.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetmyincomingpaymentsrefunds", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetMyIncomingPaymentsRefunds(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("buyer-id")> ByVal buyerid As Integer, <System.Xml.Serialization.SoapElementAttribute("item-id")> ByVal itemid As Long, ByVal limit As Integer, ByVal offset As Integer) As <System.Xml.Serialization.SoapElementAttribute("pay-trans-income-refunds")> UserIncomingPaymentRefundsStruct()
        ' Five arguments, listed in declaration order. The same order is repeated in the
        ' asynchronous call below.
        Dim results() As Object = Me.Invoke("doGetMyIncomingPaymentsRefunds", New Object() {sessionhandle, buyerid, itemid, limit, offset})
        Return CType(results(0),UserIncomingPaymentRefundsStruct())
    End Function
    
    Public Overloads Sub doGetMyIncomingPaymentsRefundsAsync(ByVal sessionhandle As String, ByVal buyerid As Integer, ByVal itemid As Long, ByVal limit As Integer, ByVal offset As Integer)
        Me.doGetMyIncomingPaymentsRefundsAsync(sessionhandle, buyerid, itemid, limit, offset, Nothing)
    End Sub
    
    Public Overloads Sub doGetMyIncomingPaymentsRefundsAsync(ByVal sessionhandle As String, ByVal buyerid As Integer, ByVal itemid As Long, ByVal limit As Integer, ByVal offset As Integer, ByVal userState As Object)
        If (Me.doGetMyIncomingPaymentsRefundsOperationCompleted Is Nothing) Then
            Me.doGetMyIncomingPaymentsRefundsOperationCompleted = AddressOf Me.OndoGetMyIncomingPaymentsRefundsOperationCompleted
        End If
        ' Keep this array in step with the synchronous call above if parameters are added or
        ' reordered.
        Me.InvokeAsync("doGetMyIncomingPaymentsRefunds", New Object() {sessionhandle, buyerid, itemid, limit, offset}, Me.doGetMyIncomingPaymentsRefundsOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetMyIncomingPaymentsRefundsOperationCompleted(ByVal arg As Object)
        ' With no handler attached, a completed refunds request is silently dropped, including any
        ' Error it carries.
        If (Not (Me.doGetMyIncomingPaymentsRefundsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetMyIncomingPaymentsRefundsCompleted(Me, New doGetMyIncomingPaymentsRefundsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Compared with doGetMyFutureItems, this operation inserts search-value between filter-options
    ''' and category-id and uses NotSoldFilterOptionsStruct, so the argument arrays must place
    ''' searchvalue in that same fourth position.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetmynotsolditems", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetMyNotSoldItems(<System.Xml.Serialization.SoapElementAttribute("session-id")> ByVal sessionid As String, <System.Xml.Serialization.SoapElementAttribute("sort-options")> ByVal sortoptions As SortOptionsStruct, <System.Xml.Serialization.SoapElementAttribute("filter-options")> ByVal filteroptions As NotSoldFilterOptionsStruct, <System.Xml.Serialization.SoapElementAttribute("search-value")> ByVal searchvalue As String, <System.Xml.Serialization.SoapElementAttribute("category-id")> ByVal categoryid As Integer, <System.Xml.Serialization.SoapElementAttribute("item-ids")> ByVal itemids() As Long, <System.Xml.Serialization.SoapElementAttribute("page-size")> ByVal pagesize As Integer, <System.Xml.Serialization.SoapElementAttribute("page-number")> ByVal pagenumber As Integer, <System.Xml.Serialization.SoapElementAttribute("not-sold-items-list")> ByRef notsolditemslist() As NotSoldItemStruct) As <System.Xml.Serialization.SoapElementAttribute("not-sold-items-counter")> Integer
        ' Eight request values. notsolditemslist is excluded because it is output only.
        Dim results() As Object = Me.Invoke("doGetMyNotSoldItems", New Object() {sessionid, sortoptions, filteroptions, searchvalue, categoryid, itemids, pagesize, pagenumber})
        ' Same unpacking as the future-items call: index 0 holds the counter and index 1 holds the
        ' list, so a response with counter 5 and 5 entries returns 5 and fills notsolditemslist
        ' with 5 elements.
        notsolditemslist = CType(results(1),NotSoldItemStruct())
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub doGetMyNotSoldItemsAsync(ByVal sessionid As String, ByVal sortoptions As SortOptionsStruct, ByVal filteroptions As NotSoldFilterOptionsStruct, ByVal searchvalue As String, ByVal categoryid As Integer, ByVal itemids() As Long, ByVal pagesize As Integer, ByVal pagenumber As Integer)
        Me.doGetMyNotSoldItemsAsync(sessionid, sortoptions, filteroptions, searchvalue, categoryid, itemids, pagesize, pagenumber, Nothing)
    End Sub
    
    Public Overloads Sub doGetMyNotSoldItemsAsync(ByVal sessionid As String, ByVal sortoptions As SortOptionsStruct, ByVal filteroptions As NotSoldFilterOptionsStruct, ByVal searchvalue As String, ByVal categoryid As Integer, ByVal itemids() As Long, ByVal pagesize As Integer, ByVal pagenumber As Integer, ByVal userState As Object)
        If (Me.doGetMyNotSoldItemsOperationCompleted Is Nothing) Then
            Me.doGetMyNotSoldItemsOperationCompleted = AddressOf Me.OndoGetMyNotSoldItemsOperationCompleted
        End If
        ' The argument order must match the synchronous call; a misplaced searchvalue and
        ' categoryid would be serialized under each other's element names.
        Me.InvokeAsync("doGetMyNotSoldItems", New Object() {sessionid, sortoptions, filteroptions, searchvalue, categoryid, itemids, pagesize, pagenumber}, Me.doGetMyNotSoldItemsOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetMyNotSoldItemsOperationCompleted(ByVal arg As Object)
        ' Raised only when a handler is attached to doGetMyNotSoldItemsCompleted.
        If (Not (Me.doGetMyNotSoldItemsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetMyNotSoldItemsCompleted(Me, New doGetMyNotSoldItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This operation takes no filter-options element. search-value therefore sits third, directly
    ''' after sort-options, in both the signature and the argument arrays.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetmynotwonitems", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetMyNotWonItems(<System.Xml.Serialization.SoapElementAttribute("session-id")> ByVal sessionid As String, <System.Xml.Serialization.SoapElementAttribute("sort-options")> ByVal sortoptions As SortOptionsStruct, <System.Xml.Serialization.SoapElementAttribute("search-value")> ByVal searchvalue As String, <System.Xml.Serialization.SoapElementAttribute("category-id")> ByVal categoryid As Integer, <System.Xml.Serialization.SoapElementAttribute("item-ids")> ByVal itemids() As Long, <System.Xml.Serialization.SoapElementAttribute("page-size")> ByVal pagesize As Integer, <System.Xml.Serialization.SoapElementAttribute("page-number")> ByVal pagenumber As Integer, <System.Xml.Serialization.SoapElementAttribute("not-won-items-list")> ByRef notwonitemslist() As NotWonItemStruct) As <System.Xml.Serialization.SoapElementAttribute("not-won-items-counter")> Integer
        ' Seven values; notwonitemslist is returned, not sent.
        Dim results() As Object = Me.Invoke("doGetMyNotWonItems", New Object() {sessionid, sortoptions, searchvalue, categoryid, itemids, pagesize, pagenumber})
        ' Index 1 holds the NotWonItemStruct array and index 0 the counter, following the
        ' return-value-first layout of Invoke.
        notwonitemslist = CType(results(1),NotWonItemStruct())
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub doGetMyNotWonItemsAsync(ByVal sessionid As String, ByVal sortoptions As SortOptionsStruct, ByVal searchvalue As String, ByVal categoryid As Integer, ByVal itemids() As Long, ByVal pagesize As Integer, ByVal pagenumber As Integer)
        Me.doGetMyNotWonItemsAsync(sessionid, sortoptions, searchvalue, categoryid, itemids, pagesize, pagenumber, Nothing)
    End Sub
    
    Public Overloads Sub doGetMyNotWonItemsAsync(ByVal sessionid As String, ByVal sortoptions As SortOptionsStruct, ByVal searchvalue As String, ByVal categoryid As Integer, ByVal itemids() As Long, ByVal pagesize As Integer, ByVal pagenumber As Integer, ByVal userState As Object)
        If (Me.doGetMyNotWonItemsOperationCompleted Is Nothing) Then
            Me.doGetMyNotWonItemsOperationCompleted = AddressOf Me.OndoGetMyNotWonItemsOperationCompleted
        End If
        ' Mirrors the synchronous argument array exactly.
        Me.InvokeAsync("doGetMyNotWonItems", New Object() {sessionid, sortoptions, searchvalue, categoryid, itemids, pagesize, pagenumber}, Me.doGetMyNotWonItemsOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetMyNotWonItemsOperationCompleted(ByVal arg As Object)
        ' No handler means no event args are created for this completion.
        If (Not (Me.doGetMyNotWonItemsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetMyNotWonItemsCompleted(Me, New doGetMyNotWonItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Payments made by the session's user are filtered by seller-id, where incoming payments are
    ''' filtered by buyer-id. Paging here uses page-size and page-number, and the payment-time
    ''' bounds are raw Long values.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetmypayments", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetMyPayments(<System.Xml.Serialization.SoapElementAttribute("session-id")> ByVal sessionid As String, <System.Xml.Serialization.SoapElementAttribute("seller-id")> ByVal sellerid As Integer, <System.Xml.Serialization.SoapElementAttribute("item-id")> ByVal itemid As Long, <System.Xml.Serialization.SoapElementAttribute("payment-time-from")> ByVal paymenttimefrom As Long, <System.Xml.Serialization.SoapElementAttribute("payment-time-to")> ByVal paymenttimeto As Long, <System.Xml.Serialization.SoapElementAttribute("page-size")> ByVal pagesize As Integer, <System.Xml.Serialization.SoapElementAttribute("page-number")> ByVal pagenumber As Integer) As <System.Xml.Serialization.SoapElementAttribute("pay-trans-payment")> UserPaymentStruct()
        ' Seven request values in declaration order. No ByRef outputs follow.
        Dim results() As Object = Me.Invoke("doGetMyPayments", New Object() {sessionid, sellerid, itemid, paymenttimefrom, paymenttimeto, pagesize, pagenumber})
        ' The single returned array is at index 0; a missing array comes back as Nothing.
        Return CType(results(0),UserPaymentStruct())
    End Function
    
    Public Overloads Sub doGetMyPaymentsAsync(ByVal sessionid As String, ByVal sellerid As Integer, ByVal itemid As Long, ByVal paymenttimefrom As Long, ByVal paymenttimeto As Long, ByVal pagesize As Integer, ByVal pagenumber As Integer)
        Me.doGetMyPaymentsAsync(sessionid, sellerid, itemid, paymenttimefrom, paymenttimeto, pagesize, pagenumber, Nothing)
    End Sub
    
    ''' <summary>
    ''' As with the other operations, the userState given here is what the doGetMyPaymentsCompleted
    ''' handler later sees in its event args.
    ''' </summary>
    Public Overloads Sub doGetMyPaymentsAsync(ByVal sessionid As String, ByVal sellerid As Integer, ByVal itemid As Long, ByVal paymenttimefrom As Long, ByVal paymenttimeto As Long, ByVal pagesize As Integer, ByVal pagenumber As Integer, ByVal userState As Object)
        If (Me.doGetMyPaymentsOperationCompleted Is Nothing) Then
            Me.doGetMyPaymentsOperationCompleted = AddressOf Me.OndoGetMyPaymentsOperationCompleted
        End If
        ' Keep in step with the synchronous argument array above.
        Me.InvokeAsync("doGetMyPayments", New Object() {sessionid, sellerid, itemid, paymenttimefrom, paymenttimeto, pagesize, pagenumber}, Me.doGetMyPaymentsOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetMyPaymentsOperationCompleted(ByVal arg As Object)
        ' Raises doGetMyPaymentsCompleted only when a handler is attached; otherwise the finished
        ' call, its results and any Error are discarded.
        If (Not (Me.doGetMyPaymentsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetMyPaymentsCompleted(Me, New doGetMyPaymentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
