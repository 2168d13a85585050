' Wraps remote SOAP operations as methods on a web service client proxy, each exposed both as a
' blocking call and as an event-based asynchronous call. A blocking method packs its arguments
' into an object array for Invoke and casts the first returned element to the result type;
' operations with ByRef outputs read them from the following elements. An asynchronous method
' lazily caches a SendOrPostCallback in a per-operation field and passes it to InvokeAsync. When
' the call finishes, that callback wraps the outcome in an operation-specific event-args object
' and raises the matching Completed event, but only when a handler is attached.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class AllegroWebApiService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Each OperationCompleted field holds the completion delegate for one operation. It stays
    ''' Nothing until that operation's first asynchronous call and is then reused by every later
    ''' call on this instance.
    ''' </summary>
    Private doGetWaitingFeedbacksCountOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doInternalIStoreChangeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doInternalSendMessageOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doLoginOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doLoginEncOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doMakeDiscountOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doMakeDiscountByCouponOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This delegate is created on the first doMyAccount2Async call and routes its completion to
    ''' OndoMyAccount2OperationCompleted.
    ''' </summary>
    Private doMyAccount2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Starts the call without blocking and returns at once. userState comes back unchanged in the
    ''' completed event args, so a caller running several calls at the same time can tell their
    ''' results apart.
    ''' </summary>
    Public Overloads Sub doGetWaitingFeedbacksCountAsync(ByVal sessionhandle As String, ByVal userState As Object)
        ' Building the delegate only once avoids allocating a new one on every asynchronous call,
        ' and the same delegate serves every call.
        If (Me.doGetWaitingFeedbacksCountOperationCompleted Is Nothing) Then
            Me.doGetWaitingFeedbacksCountOperationCompleted = AddressOf Me.OndoGetWaitingFeedbacksCountOperationCompleted
        End If
        ' InvokeAsync sends the request in the background and later calls the cached delegate with
        ' an InvokeCompletedEventArgs, normally on the synchronization context that was current
        ' when the call started.
        Me.InvokeAsync("doGetWaitingFeedbacksCount", New Object() {sessionhandle}, Me.doGetWaitingFeedbacksCountOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the generic completion data into this operation's event args before handing it to
    ''' subscribers.
    ''' </summary>
    Private Sub OndoGetWaitingFeedbacksCountOperationCompleted(ByVal arg As Object)
        ' The event's backing field is Nothing when no handler is attached. The completion is then
        ' dropped silently, including any error it carries.
        If (Not (Me.doGetWaitingFeedbacksCountCompletedEvent) Is Nothing) Then
            ' The cast assumes arg is the InvokeCompletedEventArgs that InvokeAsync supplies.
            ' Passing anything else makes CType throw InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded as they are. A subscriber must
            ' check Error and Cancelled before reading the result, because Results carries nothing
            ' useful when the call failed.
            RaiseEvent doGetWaitingFeedbacksCountCompleted(Me, New doGetWaitingFeedbacksCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' RPC-style SOAP with the given action, and both request and response bound to the service's
    ''' namespace. Each SoapElementAttribute renames a parameter to the hyphenated element name the
    ''' server expects, for example webapikey to webapi-key.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dointernalistorechange", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doInternalIStoreChange(<System.Xml.Serialization.SoapElementAttribute("webapi-key")> ByVal webapikey As String, <System.Xml.Serialization.SoapElementAttribute("user-id")> ByVal userid As Long, <System.Xml.Serialization.SoapElementAttribute("istore-id")> ByVal istoreid As Long, <System.Xml.Serialization.SoapElementAttribute("action-type")> ByVal actiontype As String, <System.Xml.Serialization.SoapElementAttribute("action-date")> ByVal actiondate As Long, <System.Xml.Serialization.SoapElementAttribute("valid-date")> ByVal validdate As Long) As <System.Xml.Serialization.SoapElementAttribute("result")> Integer
        ' Invoke blocks until the response arrives. The order of values in the array must match
        ' the parameter order of this method, because the values are matched to parameters by
        ' position, not by name. A SOAP fault surfaces here as an exception.
        Dim results() As Object = Me.Invoke("doInternalIStoreChange", New Object() {webapikey, userid, istoreid, actiontype, actiondate, validdate})
        ' Element 0 of the results is always the return value. Here it is unboxed to Integer, so a
        ' response of another type fails at this cast.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' A convenience overload that forwards with Nothing as userState, so its completed event
    ''' carries a Nothing UserState.
    ''' </summary>
    Public Overloads Sub doInternalIStoreChangeAsync(ByVal webapikey As String, ByVal userid As Long, ByVal istoreid As Long, ByVal actiontype As String, ByVal actiondate As Long, ByVal validdate As Long)
        Me.doInternalIStoreChangeAsync(webapikey, userid, istoreid, actiontype, actiondate, validdate, Nothing)
    End Sub
    
    ''' <summary>
    ''' Mirrors the synchronous doInternalIStoreChange argument list and adds userState. Its result
    ''' is delivered through doInternalIStoreChangeCompleted instead of a return value.
    ''' </summary>
    Public Overloads Sub doInternalIStoreChangeAsync(ByVal webapikey As String, ByVal userid As Long, ByVal istoreid As Long, ByVal actiontype As String, ByVal actiondate As Long, ByVal validdate As Long, ByVal userState As Object)
        If (Me.doInternalIStoreChangeOperationCompleted Is Nothing) Then
            Me.doInternalIStoreChangeOperationCompleted = AddressOf Me.OndoInternalIStoreChangeOperationCompleted
        End If
        ' The argument array here must list the same values in the same order as in the
        ' synchronous method. Otherwise the two paths would send different requests.
        Me.InvokeAsync("doInternalIStoreChange", New Object() {webapikey, userid, istoreid, actiontype, actiondate, validdate}, Me.doInternalIStoreChangeOperationCompleted, userState)
    End Sub
    
    Private Sub OndoInternalIStoreChangeOperationCompleted(ByVal arg As Object)
        ' With no subscriber attached, the Integer result and any failure of this call are
        ' discarded.
        If (Not (Me.doInternalIStoreChangeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doInternalIStoreChangeCompleted(Me, New doInternalIStoreChangeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' mail_template_id has no SoapElementAttribute, so its element keeps the parameter name
    ''' exactly, underscores included, while the other parameters use their hyphenated names.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dointernalsendmessage", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doInternalSendMessage(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("user-id")> ByVal userid As Integer, ByVal mail_template_id As Integer, <System.Xml.Serialization.SoapElementAttribute("array-of-additional-data")> ByVal arrayofadditionaldata() As String) As <System.Xml.Serialization.SoapElementAttribute("result")> Integer
        ' The whole String array travels as one element, array-of-additional-data. An empty array
        ' and Nothing are both passed on to serialization as they are.
        Dim results() As Object = Me.Invoke("doInternalSendMessage", New Object() {sessionhandle, userid, mail_template_id, arrayofadditionaldata})
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Forwards to the overload below with no user state.
    ''' </summary>
    Public Overloads Sub doInternalSendMessageAsync(ByVal sessionhandle As String, ByVal userid As Integer, ByVal mail_template_id As Integer, ByVal arrayofadditionaldata() As String)
        Me.doInternalSendMessageAsync(sessionhandle, userid, mail_template_id, arrayofadditionaldata, Nothing)
    End Sub
    
    Public Overloads Sub doInternalSendMessageAsync(ByVal sessionhandle As String, ByVal userid As Integer, ByVal mail_template_id As Integer, ByVal arrayofadditionaldata() As String, ByVal userState As Object)
        If (Me.doInternalSendMessageOperationCompleted Is Nothing) Then
            Me.doInternalSendMessageOperationCompleted = AddressOf Me.OndoInternalSendMessageOperationCompleted
        End If
        Me.InvokeAsync("doInternalSendMessage", New Object() {sessionhandle, userid, mail_template_id, arrayofadditionaldata}, Me.doInternalSendMessageOperationCompleted, userState)
    End Sub
    
    Private Sub OndoInternalSendMessageOperationCompleted(ByVal arg As Object)
        If (Not (Me.doInternalSendMessageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doInternalSendMessageCompleted(Me, New doInternalSendMessageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Besides the returned session-handle-part string, the server reply fills user-id and
    ''' server-time through the two ByRef parameters.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dologin", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doLogin(<System.Xml.Serialization.SoapElementAttribute("user-login")> ByVal userlogin As String, <System.Xml.Serialization.SoapElementAttribute("user-password")> ByVal userpassword As String, <System.Xml.Serialization.SoapElementAttribute("country-code")> ByVal countrycode As Integer, <System.Xml.Serialization.SoapElementAttribute("webapi-key")> ByVal webapikey As String, <System.Xml.Serialization.SoapElementAttribute("local-version")> ByVal localversion As Long, <System.Xml.Serialization.SoapElementAttribute("user-id")> ByRef userid As Long, <System.Xml.Serialization.SoapElementAttribute("server-time")> ByRef servertime As Long) As <System.Xml.Serialization.SoapElementAttribute("session-handle-part")> String
        ' Only the five input values are sent. The ByRef userid and servertime are left out of the
        ' request and filled only from the response.
        Dim results() As Object = Me.Invoke("doLogin", New Object() {userlogin, userpassword, countrycode, webapikey, localversion})
        ' Reply elements follow the return value in declaration order. For a reply array {"h", 7L,
        ' 1000L}, this line sets userid to 7, the next line sets servertime to 1000, and the
        ' method returns "h".
        userid = CType(results(1),Long)
        servertime = CType(results(2),Long)
        ' The ByRef outputs are assigned before the return. If the call throws, the caller's
        ' userid and servertime keep their earlier values.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub doLoginAsync(ByVal userlogin As String, ByVal userpassword As String, ByVal countrycode As Integer, ByVal webapikey As String, ByVal localversion As Long)
        Me.doLoginAsync(userlogin, userpassword, countrycode, webapikey, localversion, Nothing)
    End Sub
    
    ''' <summary>
    ''' The asynchronous form has no ByRef outputs. The user id and server time become available
    ''' only from the results held by doLoginCompletedEventArgs.
    ''' </summary>
    Public Overloads Sub doLoginAsync(ByVal userlogin As String, ByVal userpassword As String, ByVal countrycode As Integer, ByVal webapikey As String, ByVal localversion As Long, ByVal userState As Object)
        If (Me.doLoginOperationCompleted Is Nothing) Then
            Me.doLoginOperationCompleted = AddressOf Me.OndoLoginOperationCompleted
        End If
        Me.InvokeAsync("doLogin", New Object() {userlogin, userpassword, countrycode, webapikey, localversion}, Me.doLoginOperationCompleted, userState)
    End Sub
    
    Private Sub OndoLoginOperationCompleted(ByVal arg As Object)
        If (Not (Me.doLoginCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doLoginCompleted(Me, New doLoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same request and reply shape as doLogin, except that the credential element is
    ''' user-hash-password. The caller supplies a value already in that form, and nothing here
    ''' hashes it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dologinenc", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doLoginEnc(<System.Xml.Serialization.SoapElementAttribute("user-login")> ByVal userlogin As String, <System.Xml.Serialization.SoapElementAttribute("user-hash-password")> ByVal userhashpassword As String, <System.Xml.Serialization.SoapElementAttribute("country-code")> ByVal countrycode As Integer, <System.Xml.Serialization.SoapElementAttribute("webapi-key")> ByVal webapikey As String, <System.Xml.Serialization.SoapElementAttribute("local-version")> ByVal localversion As Long, <System.Xml.Serialization.SoapElementAttribute("user-id")> ByRef userid As Long, <System.Xml.Serialization.SoapElementAttribute("server-time")> ByRef servertime As Long) As <System.Xml.Serialization.SoapElementAttribute("session-handle-part")> String
        ' Element order matches doLogin, so results are read the same way: element 0 is the handle
        ' part, element 1 the user id, element 2 the server time.
        Dim results() As Object = Me.Invoke("doLoginEnc", New Object() {userlogin, userhashpassword, countrycode, webapikey, localversion})
        userid = CType(results(1),Long)
        servertime = CType(results(2),Long)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub doLoginEncAsync(ByVal userlogin As String, ByVal userhashpassword As String, ByVal countrycode As Integer, ByVal webapikey As String, ByVal localversion As Long)
        Me.doLoginEncAsync(userlogin, userhashpassword, countrycode, webapikey, localversion, Nothing)
    End Sub
    
    ''' <summary>
    ''' The userState overload caches its own delegate, separate from the one doLogin uses, so
    ''' completions of the two login operations never raise each other's events.
    ''' </summary>
    Public Overloads Sub doLoginEncAsync(ByVal userlogin As String, ByVal userhashpassword As String, ByVal countrycode As Integer, ByVal webapikey As String, ByVal localversion As Long, ByVal userState As Object)
        If (Me.doLoginEncOperationCompleted Is Nothing) Then
            Me.doLoginEncOperationCompleted = AddressOf Me.OndoLoginEncOperationCompleted
        End If
        Me.InvokeAsync("doLoginEnc", New Object() {userlogin, userhashpassword, countrycode, webapikey, localversion}, Me.doLoginEncOperationCompleted, userState)
    End Sub
    
    Private Sub OndoLoginEncOperationCompleted(ByVal arg As Object)
        If (Not (Me.doLoginEncCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doLoginEncCompleted(Me, New doLoginEncCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The amount and percentage are both Single and both always sent. The method does not check or
    ''' combine them; the server returns the discounted deal amount as a Single.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#domakediscount", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doMakeDiscount(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("deal-id")> ByVal dealid As Long, <System.Xml.Serialization.SoapElementAttribute("discount-amount")> ByVal discountamount As Single, <System.Xml.Serialization.SoapElementAttribute("discount-percentage")> ByVal discountpercentage As Single) As <System.Xml.Serialization.SoapElementAttribute("deal-amount-discounted")> Single
        Dim results() As Object = Me.Invoke("doMakeDiscount", New Object() {sessionhandle, dealid, discountamount, discountpercentage})
        ' Returns the discounted amount as the server computed it. No rounding is applied on this
        ' side.
        Return CType(results(0),Single)
    End Function
    
    Public Overloads Sub doMakeDiscountAsync(ByVal sessionhandle As String, ByVal dealid As Long, ByVal discountamount As Single, ByVal discountpercentage As Single)
        Me.doMakeDiscountAsync(sessionhandle, dealid, discountamount, discountpercentage, Nothing)
    End Sub
    
    Public Overloads Sub doMakeDiscountAsync(ByVal sessionhandle As String, ByVal dealid As Long, ByVal discountamount As Single, ByVal discountpercentage As Single, ByVal userState As Object)
        If (Me.doMakeDiscountOperationCompleted Is Nothing) Then
            Me.doMakeDiscountOperationCompleted = AddressOf Me.OndoMakeDiscountOperationCompleted
        End If
        Me.InvokeAsync("doMakeDiscount", New Object() {sessionhandle, dealid, discountamount, discountpercentage}, Me.doMakeDiscountOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises doMakeDiscountCompleted only when a handler is attached, otherwise the discounted
    ''' amount is lost.
    ''' </summary>
    Private Sub OndoMakeDiscountOperationCompleted(ByVal arg As Object)
        If (Not (Me.doMakeDiscountCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doMakeDiscountCompleted(Me, New doMakeDiscountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The first parameter goes out as the element session-id, unlike most other operations here,
    ''' which use session-handle. The structured argument and result are serialized through the SOAP
    ''' encoding rules for DiscountDataStruct and ItemDiscountCouponStruct.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#domakediscountbycoupon", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doMakeDiscountByCoupon(<System.Xml.Serialization.SoapElementAttribute("session-id")> ByVal sessionid As String, <System.Xml.Serialization.SoapElementAttribute("discount-data")> ByVal discountdata As DiscountDataStruct) As <System.Xml.Serialization.SoapElementAttribute("item-discount-coupon")> ItemDiscountCouponStruct
        Dim results() As Object = Me.Invoke("doMakeDiscountByCoupon", New Object() {sessionid, discountdata})
        ' The cast to ItemDiscountCouponStruct relies on the deserialized response element being
        ' of that type.
        Return CType(results(0),ItemDiscountCouponStruct)
    End Function
    
    Public Overloads Sub doMakeDiscountByCouponAsync(ByVal sessionid As String, ByVal discountdata As DiscountDataStruct)
        Me.doMakeDiscountByCouponAsync(sessionid, discountdata, Nothing)
    End Sub
    
    ''' <summary>
    ''' Mirrors doMakeDiscountByCoupon's inputs and delivers the coupon struct through the completed
    ''' event args.
    ''' </summary>
    Public Overloads Sub doMakeDiscountByCouponAsync(ByVal sessionid As String, ByVal discountdata As DiscountDataStruct, ByVal userState As Object)
        If (Me.doMakeDiscountByCouponOperationCompleted Is Nothing) Then
            Me.doMakeDiscountByCouponOperationCompleted = AddressOf Me.OndoMakeDiscountByCouponOperationCompleted
        End If
        Me.InvokeAsync("doMakeDiscountByCoupon", New Object() {sessionid, discountdata}, Me.doMakeDiscountByCouponOperationCompleted, userState)
    End Sub
    
    Private Sub OndoMakeDiscountByCouponOperationCompleted(ByVal arg As Object)
        If (Not (Me.doMakeDiscountByCouponCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doMakeDiscountByCouponCompleted(Me, New doMakeDiscountByCouponCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' offset and limit carry no SoapElementAttribute, so they are sent under their own names. They
    ''' sit apart in the signature, and the Invoke array below keeps that order: offset third, limit
    ''' fifth.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#domyaccount2", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doMyAccount2(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("account-type")> ByVal accounttype As String, ByVal offset As Integer, <System.Xml.Serialization.SoapElementAttribute("items-array")> ByVal itemsarray() As Long, ByVal limit As Integer) As <System.Xml.Serialization.SoapElementAttribute("myaccount-list")> MyAccountStruct2()
        ' Placing limit before itemsarray in this array would pair the values with the wrong
        ' parameters, because they are matched by position.
        Dim results() As Object = Me.Invoke("doMyAccount2", New Object() {sessionhandle, accounttype, offset, itemsarray, limit})
        ' The result is cast as a whole MyAccountStruct2 array. What it holds for an empty or
        ' missing list depends on the deserialized response.
        Return CType(results(0),MyAccountStruct2())
    End Function
    
    Public Overloads Sub doMyAccount2Async(ByVal sessionhandle As String, ByVal accounttype As String, ByVal offset As Integer, ByVal itemsarray() As Long, ByVal limit As Integer)
        Me.doMyAccount2Async(sessionhandle, accounttype, offset, itemsarray, limit, Nothing)
    End Sub
    
    ''' <summary>
    ''' Uses the same argument order as the synchronous call, plus userState for matching the
    ''' completion to this request.
    ''' </summary>
    Public Overloads Sub doMyAccount2Async(ByVal sessionhandle As String, ByVal accounttype As String, ByVal offset As Integer, ByVal itemsarray() As Long, ByVal limit As Integer, ByVal userState As Object)
        If (Me.doMyAccount2OperationCompleted Is Nothing) Then
            Me.doMyAccount2OperationCompleted = AddressOf Me.OndoMyAccount2OperationCompleted
        End If
        Me.InvokeAsync("doMyAccount2", New Object() {sessionhandle, accounttype, offset, itemsarray, limit}, Me.doMyAccount2OperationCompleted, userState)
    End Sub
    
    Private Sub OndoMyAccount2OperationCompleted(ByVal arg As Object)
        If (Not (Me.doMyAccount2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doMyAccount2Completed(Me, New doMyAccount2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes the same session, account type and item filter as doMyAccount2, without paging, and
    ''' returns a single Integer count read from the myaccount-items-count element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#domyaccountitemscount", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doMyAccountItemsCount(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("account-type")> ByVal accounttype As String, <System.Xml.Serialization.SoapElementAttribute("items-array")> ByVal itemsarray() As Long) As <System.Xml.Serialization.SoapElementAttribute("myaccount-items-count")> Integer
        ' Sends three values only. Changing their order would send the account type and item array
        ' under the wrong elements.
        Dim results() As Object = Me.Invoke("doMyAccountItemsCount", New Object() {sessionhandle, accounttype, itemsarray})
        ' The count arrives boxed in element 0 and is unboxed to Integer.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Forwards to the userState overload with Nothing, so handlers see a Nothing UserState for
    ''' calls started this way.
    ''' </summary>
    Public Overloads Sub doMyAccountItemsCountAsync(ByVal sessionhandle As String, ByVal accounttype As String, ByVal itemsarray() As Long)
        Me.doMyAccountItemsCountAsync(sessionhandle, accounttype, itemsarray, Nothing)
    End Sub
    
End Class
