' Client-side SOAP proxy methods for seven remote operations, each sent as an RPC-style call in
' the "urn:AllegroWebApi" namespace. Each operation is exposed three ways: a blocking function
' that calls Invoke, an async overload that passes no state, and an async overload that calls
' InvokeAsync with a completion callback. Arguments go out as an object array in declaration
' order. The response comes back as an object array whose element 0 is the return value, followed
' by any ByRef outputs in order. Async completions flow through a cached SendOrPostCallback field
' into a private handler, which raises the matching Completed event only when something is
' subscribed.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class AllegroWebApiService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Each of the seven callback fields is Nothing until the first async call of its operation
    ''' binds it to the private handler. It is then reused for every later async call on this proxy
    ''' instance, so at most one delegate exists per operation.
    ''' </summary>
    Private doSellSomeAgainInShopOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doSendEmailToUserOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doSendPostBuyFormOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doSendRefundFormsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doSendReminderMessagesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doSetShipmentPriceTypeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doSetUserLicenceDateOperationCompleted As System.Threading.SendOrPostCallback
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dosellsomeagaininshop", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doSellSomeAgainInShop(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("sell-items-array")> ByVal sellitemsarray() As Long, <System.Xml.Serialization.SoapElementAttribute("sell-starting-time")> ByVal sellstartingtime As Long, <System.Xml.Serialization.SoapElementAttribute("sell-shop-duration")> ByVal sellshopduration As Integer, <System.Xml.Serialization.SoapElementAttribute("sell-shop-options")> ByVal sellshopoptions As Integer, <System.Xml.Serialization.SoapElementAttribute("sell-prolong-options")> ByVal sellprolongoptions As Integer, <System.Xml.Serialization.SoapElementAttribute("sell-shop-category")> ByVal sellshopcategory As Long, <System.Xml.Serialization.SoapElementAttribute("local-ids")> ByVal localids() As Integer, <System.Xml.Serialization.SoapElementAttribute("items-sell-failed")> ByRef itemssellfailed() As StructSellFailed, <System.Xml.Serialization.SoapElementAttribute("items-sell-not-found")> ByRef itemssellnotfound() As Long) As <System.Xml.Serialization.SoapElementAttribute("items-sell-again")> StructSellAgain()
        ' The name passed to Invoke must match this method's name, because the base class uses it
        ' to find the SOAP attributes on this method. Only the eight input arguments are sent. The
        ' two ByRef arrays are not in the request and are filled purely from the response.
        Dim results() As Object = Me.Invoke("doSellSomeAgainInShop", New Object() {sessionhandle, sellitemsarray, sellstartingtime, sellshopduration, sellshopoptions, sellprolongoptions, sellshopcategory, localids})
        ' The response array holds the return value at index 0 and the ByRef outputs after it, in
        ' parameter order. Here index 1 is items-sell-failed and index 2 is items-sell-not-found.
        ' If an element's type does not match, CType throws InvalidCastException.
        itemssellfailed = CType(results(1),StructSellFailed())
        itemssellnotfound = CType(results(2),Long())
        ' The ByRef outputs are assigned before returning, so a caller sees all three results
        ' together once the function returns without an exception.
        Return CType(results(0),StructSellAgain())
    End Function
    
    '''<remarks/>
    Public Overloads Sub doSellSomeAgainInShopAsync(ByVal sessionhandle As String, ByVal sellitemsarray() As Long, ByVal sellstartingtime As Long, ByVal sellshopduration As Integer, ByVal sellshopoptions As Integer, ByVal sellprolongoptions As Integer, ByVal sellshopcategory As Long, ByVal localids() As Integer)
        ' Passes Nothing as the user state. A caller that needs to tell overlapping calls apart,
        ' or cancel one of them through CancelAsync, should use the overload that takes userState.
        Me.doSellSomeAgainInShopAsync(sessionhandle, sellitemsarray, sellstartingtime, sellshopduration, sellshopoptions, sellprolongoptions, sellshopcategory, localids, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doSellSomeAgainInShopAsync(ByVal sessionhandle As String, ByVal sellitemsarray() As Long, ByVal sellstartingtime As Long, ByVal sellshopduration As Integer, ByVal sellshopoptions As Integer, ByVal sellprolongoptions As Integer, ByVal sellshopcategory As Long, ByVal localids() As Integer, ByVal userState As Object)
        ' This lazy initialisation means the handler delegate is bound only when async calls are
        ' actually used.
        If (Me.doSellSomeAgainInShopOperationCompleted Is Nothing) Then
            Me.doSellSomeAgainInShopOperationCompleted = AddressOf Me.OndoSellSomeAgainInShopOperationCompleted
        End If
        ' InvokeAsync returns at once without any results. The outcome, including the two output
        ' arrays, arrives only through the callback, with userState carried through to the event
        ' arguments.
        Me.InvokeAsync("doSellSomeAgainInShop", New Object() {sessionhandle, sellitemsarray, sellstartingtime, sellshopduration, sellshopoptions, sellprolongoptions, sellshopcategory, localids}, Me.doSellSomeAgainInShopOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the async call finishes, receiving an InvokeCompletedEventArgs boxed as Object.
    ''' The check reads the event's backing field, so with no subscribers the response and any error
    ''' are silently discarded. When there are subscribers, the raw Results array keeps the same
    ''' layout as in the synchronous call: index 0 is the returned array, and indexes 1 and 2 are
    ''' the failed and not-found arrays.
    ''' </summary>
    Private Sub OndoSellSomeAgainInShopOperationCompleted(ByVal arg As Object)
        If (Not (Me.doSellSomeAgainInShopCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doSellSomeAgainInShopCompleted(Me, New doSellSomeAgainInShopCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dosendemailtouser", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doSendEmailToUser(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("mail-to-user-item-id")> ByVal mailtouseritemid As Long, <System.Xml.Serialization.SoapElementAttribute("mail-to-user-receiver-id")> ByRef mailtouserreceiverid As Long, <System.Xml.Serialization.SoapElementAttribute("mail-to-user-subject-id")> ByVal mailtousersubjectid As Integer, <System.Xml.Serialization.SoapElementAttribute("mail-to-user-option")> ByVal mailtouseroption As Integer, <System.Xml.Serialization.SoapElementAttribute("mail-to-user-message")> ByVal mailtousermessage As String) As <System.Xml.Serialization.SoapElementAttribute("mail-to-user-result")> String
        ' The receiver id is ByRef and is also included in the request, so it acts as an in/out
        ' value. The caller's current value is sent, and the server's value replaces it
        ' afterwards. For example, a caller passing 0 gets back whatever id the response carries
        ' at index 1.
        Dim results() As Object = Me.Invoke("doSendEmailToUser", New Object() {sessionhandle, mailtouseritemid, mailtouserreceiverid, mailtousersubjectid, mailtouseroption, mailtousermessage})
        ' Results index 1 is the in/out receiver id. In VB, CType of a Nothing element to Long
        ' yields 0 rather than throwing.
        mailtouserreceiverid = CType(results(1),Long)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub doSendEmailToUserAsync(ByVal sessionhandle As String, ByVal mailtouseritemid As Long, ByVal mailtouserreceiverid As Long, ByVal mailtousersubjectid As Integer, ByVal mailtouseroption As Integer, ByVal mailtousermessage As String)
        ' In the async form the receiver id is ByVal, so the value updated by the server is only
        ' available from the Results array of the completion event, not from the caller's
        ' variable.
        Me.doSendEmailToUserAsync(sessionhandle, mailtouseritemid, mailtouserreceiverid, mailtousersubjectid, mailtouseroption, mailtousermessage, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doSendEmailToUserAsync(ByVal sessionhandle As String, ByVal mailtouseritemid As Long, ByVal mailtouserreceiverid As Long, ByVal mailtousersubjectid As Integer, ByVal mailtouseroption As Integer, ByVal mailtousermessage As String, ByVal userState As Object)
        If (Me.doSendEmailToUserOperationCompleted Is Nothing) Then
            Me.doSendEmailToUserOperationCompleted = AddressOf Me.OndoSendEmailToUserOperationCompleted
        End If
        ' The argument order must match the synchronous method's parameter order, because the same
        ' SOAP parameter mapping is applied to this array.
        Me.InvokeAsync("doSendEmailToUser", New Object() {sessionhandle, mailtouseritemid, mailtouserreceiverid, mailtousersubjectid, mailtouseroption, mailtousermessage}, Me.doSendEmailToUserOperationCompleted, userState)
    End Sub
    
    Private Sub OndoSendEmailToUserOperationCompleted(ByVal arg As Object)
        If (Not (Me.doSendEmailToUserCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doSendEmailToUserCompleted(Me, New doSendEmailToUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dosendpostbuyform", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doSendPostBuyForm(<System.Xml.Serialization.SoapElementAttribute("session-id")> ByVal sessionid As String, <System.Xml.Serialization.SoapElementAttribute("new-post-buy-form-seller")> ByVal newpostbuyformseller() As NewPostBuyFormSellerStruct, <System.Xml.Serialization.SoapElementAttribute("new-post-buy-form-common")> ByVal newpostbuyformcommon As NewPostBuyFormCommonStruct) As <System.Xml.Serialization.SoapElementAttribute("post-buy-form")> PostBuyFormStruct
        ' This operation names its session parameter session-id instead of session-handle and has
        ' no ByRef outputs, so only results(0) is read.
        Dim results() As Object = Me.Invoke("doSendPostBuyForm", New Object() {sessionid, newpostbuyformseller, newpostbuyformcommon})
        Return CType(results(0),PostBuyFormStruct)
    End Function
    
    '''<remarks/>
    Public Overloads Sub doSendPostBuyFormAsync(ByVal sessionid As String, ByVal newpostbuyformseller() As NewPostBuyFormSellerStruct, ByVal newpostbuyformcommon As NewPostBuyFormCommonStruct)
        Me.doSendPostBuyFormAsync(sessionid, newpostbuyformseller, newpostbuyformcommon, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doSendPostBuyFormAsync(ByVal sessionid As String, ByVal newpostbuyformseller() As NewPostBuyFormSellerStruct, ByVal newpostbuyformcommon As NewPostBuyFormCommonStruct, ByVal userState As Object)
        If (Me.doSendPostBuyFormOperationCompleted Is Nothing) Then
            Me.doSendPostBuyFormOperationCompleted = AddressOf Me.OndoSendPostBuyFormOperationCompleted
        End If
        ' The two struct arguments are serialised by the SOAP serializer from their own type
        ' definitions. This method does not inspect or validate them.
        Me.InvokeAsync("doSendPostBuyForm", New Object() {sessionid, newpostbuyformseller, newpostbuyformcommon}, Me.doSendPostBuyFormOperationCompleted, userState)
    End Sub
    
    Private Sub OndoSendPostBuyFormOperationCompleted(ByVal arg As Object)
        If (Not (Me.doSendPostBuyFormCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The same dispatch pattern as the other handlers. Error and Cancelled are forwarded
            ' unchanged, so subscribers must check them before reading results.
            RaiseEvent doSendPostBuyFormCompleted(Me, New doSendPostBuyFormCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dosendrefundforms", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doSendRefundForms(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("send-refund-forms-data-arr")> ByVal sendrefundformsdataarr() As SendRefundFormStruct) As <System.Xml.Serialization.SoapElementAttribute("send-refund-forms-results-arr")> SendRefundFormResultStruct()
        ' A batch call: one request carries the whole input array, and the response is a single
        ' result array taken from index 0. Any matching between input and result entries is not
        ' done here.
        Dim results() As Object = Me.Invoke("doSendRefundForms", New Object() {sessionhandle, sendrefundformsdataarr})
        Return CType(results(0),SendRefundFormResultStruct())
    End Function
    
    '''<remarks/>
    Public Overloads Sub doSendRefundFormsAsync(ByVal sessionhandle As String, ByVal sendrefundformsdataarr() As SendRefundFormStruct)
        Me.doSendRefundFormsAsync(sessionhandle, sendrefundformsdataarr, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doSendRefundFormsAsync(ByVal sessionhandle As String, ByVal sendrefundformsdataarr() As SendRefundFormStruct, ByVal userState As Object)
        If (Me.doSendRefundFormsOperationCompleted Is Nothing) Then
            Me.doSendRefundFormsOperationCompleted = AddressOf Me.OndoSendRefundFormsOperationCompleted
        End If
        ' With a non-Nothing userState, the completion event can be correlated with this
        ' particular batch when several batches are in flight.
        Me.InvokeAsync("doSendRefundForms", New Object() {sessionhandle, sendrefundformsdataarr}, Me.doSendRefundFormsOperationCompleted, userState)
    End Sub
    
    Private Sub OndoSendRefundFormsOperationCompleted(ByVal arg As Object)
        If (Not (Me.doSendRefundFormsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doSendRefundFormsCompleted(Me, New doSendRefundFormsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dosendremindermessages", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doSendReminderMessages(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("send-reminder-messages-data-arr")> ByVal sendremindermessagesdataarr() As SendReminderMessageStruct) As <System.Xml.Serialization.SoapElementAttribute("send-reminder-messages-results-arr")> SendReminderMessageResultStruct()
        ' Same batch shape as doSendRefundForms. A single SOAP request carries all entries, and
        ' one array of result structs comes back.
        Dim results() As Object = Me.Invoke("doSendReminderMessages", New Object() {sessionhandle, sendremindermessagesdataarr})
        Return CType(results(0),SendReminderMessageResultStruct())
    End Function
    
    '''<remarks/>
    Public Overloads Sub doSendReminderMessagesAsync(ByVal sessionhandle As String, ByVal sendremindermessagesdataarr() As SendReminderMessageStruct)
        Me.doSendReminderMessagesAsync(sessionhandle, sendremindermessagesdataarr, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doSendReminderMessagesAsync(ByVal sessionhandle As String, ByVal sendremindermessagesdataarr() As SendReminderMessageStruct, ByVal userState As Object)
        If (Me.doSendReminderMessagesOperationCompleted Is Nothing) Then
            Me.doSendReminderMessagesOperationCompleted = AddressOf Me.OndoSendReminderMessagesOperationCompleted
        End If
        ' The callback field is bound on first use, and the call is dispatched in the same way as
        ' the other async operations.
        Me.InvokeAsync("doSendReminderMessages", New Object() {sessionhandle, sendremindermessagesdataarr}, Me.doSendReminderMessagesOperationCompleted, userState)
    End Sub
    
    Private Sub OndoSendReminderMessagesOperationCompleted(ByVal arg As Object)
        If (Not (Me.doSendReminderMessagesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doSendReminderMessagesCompleted(Me, New doSendReminderMessagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dosetshipmentpricetype", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doSetShipmentPriceType(<System.Xml.Serialization.SoapElementAttribute("session-id")> ByVal sessionid As String, <System.Xml.Serialization.SoapElementAttribute("shipment-price-type-id")> ByVal shipmentpricetypeid As Integer) As <System.Xml.Serialization.SoapElementAttribute("operation-result")> Integer
        ' The Integer return is unboxed from results(0). A Nothing element would come back as 0,
        ' which the caller cannot tell apart from a real 0 result.
        Dim results() As Object = Me.Invoke("doSetShipmentPriceType", New Object() {sessionid, shipmentpricetypeid})
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub doSetShipmentPriceTypeAsync(ByVal sessionid As String, ByVal shipmentpricetypeid As Integer)
        Me.doSetShipmentPriceTypeAsync(sessionid, shipmentpricetypeid, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doSetShipmentPriceTypeAsync(ByVal sessionid As String, ByVal shipmentpricetypeid As Integer, ByVal userState As Object)
        If (Me.doSetShipmentPriceTypeOperationCompleted Is Nothing) Then
            Me.doSetShipmentPriceTypeOperationCompleted = AddressOf Me.OndoSetShipmentPriceTypeOperationCompleted
        End If
        ' Only the session id and the type id are sent. The Integer result is available only
        ' through the completion event's Results array.
        Me.InvokeAsync("doSetShipmentPriceType", New Object() {sessionid, shipmentpricetypeid}, Me.doSetShipmentPriceTypeOperationCompleted, userState)
    End Sub
    
    Private Sub OndoSetShipmentPriceTypeOperationCompleted(ByVal arg As Object)
        If (Not (Me.doSetShipmentPriceTypeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doSetShipmentPriceTypeCompleted(Me, New doSetShipmentPriceTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dosetuserlicencedate", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doSetUserLicenceDate(<System.Xml.Serialization.SoapElementAttribute("admin-session-handle")> ByVal adminsessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("user-lic-login")> ByVal userliclogin As String, <System.Xml.Serialization.SoapElementAttribute("user-lic-country")> ByVal userliccountry As Integer, <System.Xml.Serialization.SoapElementAttribute("user-lic-date")> ByVal userlicdate As Single) As <System.Xml.Serialization.SoapElementAttribute("set-date-value")> Integer
        ' This operation sends an admin session handle rather than a user session handle. The date
        ' goes out as a Single, which holds about seven significant decimal digits. For example,
        ' 16777217 converted to Single becomes 16777216 before it is serialised.
        Dim results() As Object = Me.Invoke("doSetUserLicenceDate", New Object() {adminsessionhandle, userliclogin, userliccountry, userlicdate})
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub doSetUserLicenceDateAsync(ByVal adminsessionhandle As String, ByVal userliclogin As String, ByVal userliccountry As Integer, ByVal userlicdate As Single)
        ' The Single parameter means the same precision limit applies to the async path. Callers
        ' converting from Long or Double lose digits at the call site.
        Me.doSetUserLicenceDateAsync(adminsessionhandle, userliclogin, userliccountry, userlicdate, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doSetUserLicenceDateAsync(ByVal adminsessionhandle As String, ByVal userliclogin As String, ByVal userliccountry As Integer, ByVal userlicdate As Single, ByVal userState As Object)
        If (Me.doSetUserLicenceDateOperationCompleted Is Nothing) Then
            Me.doSetUserLicenceDateOperationCompleted = AddressOf Me.OndoSetUserLicenceDateOperationCompleted
        End If
        ' The request array mirrors the synchronous call's four inputs in the same order. A change
        ' to one method's signature must be reflected in both arrays.
        Me.InvokeAsync("doSetUserLicenceDate", New Object() {adminsessionhandle, userliclogin, userliccountry, userlicdate}, Me.doSetUserLicenceDateOperationCompleted, userState)
    End Sub
    
    Private Sub OndoSetUserLicenceDateOperationCompleted(ByVal arg As Object)
        ' When no handler is attached to doSetUserLicenceDateCompleted, the returned value and any
        ' fault from this administrative call are dropped without notice.
        If (Not (Me.doSetUserLicenceDateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are handed to the event arguments exactly as
            ' InvokeCompletedEventArgs reports them, with no conversion in this handler.
            RaiseEvent doSetUserLicenceDateCompleted(Me, New doSetUserLicenceDateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
