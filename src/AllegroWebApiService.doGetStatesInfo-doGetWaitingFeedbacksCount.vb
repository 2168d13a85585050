' Wraps a set of remote SOAP RPC operations as methods on the shared client class, and each
' operation can be reached in two ways. The blocking function packs its arguments into an object
' array, calls the base Invoke with its own method name, and casts the first returned value to the
' declared type. The Async overloads pass the same array to InvokeAsync along with a cached
' callback field. That callback turns the base class's completion data into a typed event. The
' shorter Async overloads forward with a Nothing user state, so callers need the longer form to
' tell concurrent calls apart.
Option Strict On
Option Explicit On



Partial Public Class AllegroWebApiService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Each of these callback fields starts as Nothing and is filled on the first Async call of its
    ''' operation. After that it is reused, so one delegate per operation serves every later call on
    ''' this instance.
    ''' </summary>
    Private doGetSpecialItemsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetStatesInfoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetSystemTimeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetTransactionsIDsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetUserIDOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetUserItemsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetUserLicenceDateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetUserLoginOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetWaitingFeedbacksOperationCompleted As System.Threading.SendOrPostCallback
    
    '''<remarks/>
    Public Overloads Sub doGetSpecialItemsAsync(ByVal sessionhandle As String, ByVal specialtype As Integer, ByVal specialgroup As Integer, ByVal offset As Integer, ByVal orderfulfillmenttime As Integer)
        ' The base class keys pending calls by user state, and this overload always passes
        ' Nothing. A second call made this way before the first one finishes is therefore
        ' rejected, and the completion event cannot tell the calls apart.
        Me.doGetSpecialItemsAsync(sessionhandle, specialtype, specialgroup, offset, orderfulfillmenttime, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doGetSpecialItemsAsync(ByVal sessionhandle As String, ByVal specialtype As Integer, ByVal specialgroup As Integer, ByVal offset As Integer, ByVal orderfulfillmenttime As Integer, ByVal userState As Object)
        ' Lazy creation keeps one delegate for the life of the proxy instead of allocating one per
        ' call. The delegate is bound to this instance, so completions come back to its own
        ' handler.
        If (Me.doGetSpecialItemsOperationCompleted Is Nothing) Then
            Me.doGetSpecialItemsOperationCompleted = AddressOf Me.OndoGetSpecialItemsOperationCompleted
        End If
        ' The operation name must match a method of this class that carries the SOAP attribute,
        ' because the base class reads the parameter and namespace mapping from it, and the array
        ' order must follow that method's parameters. InvokeAsync returns at once, and the
        ' callback is posted through the synchronization context current at the call, so a UI
        ' caller receives it on its own thread.
        Me.InvokeAsync("doGetSpecialItems", New Object() {sessionhandle, specialtype, specialgroup, offset, orderfulfillmenttime}, Me.doGetSpecialItemsOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetSpecialItemsOperationCompleted(ByVal arg As Object)
        ' The field tested here is the hidden backing delegate that Visual Basic declares for the
        ' event, so the cast and the argument object are skipped when nobody has subscribed.
        If (Not (Me.doGetSpecialItemsCompletedEvent) Is Nothing) Then
            ' Results holds the decoded response values, Error holds any exception raised by the
            ' call, and Cancelled shows whether CancelAsync was used with this user state.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is passed on unchanged, leaving conversion to the event-argument type. When
            ' Error is set, Results may carry no usable values.
            RaiseEvent doGetSpecialItemsCompleted(Me, New doGetSpecialItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetstatesinfo", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetStatesInfo(<System.Xml.Serialization.SoapElementAttribute("country-code")> ByVal countrycode As Integer, <System.Xml.Serialization.SoapElementAttribute("webapi-key")> ByVal webapikey As String) As <System.Xml.Serialization.SoapElementAttribute("states-info-array")> StateInfoStruct()
        ' The order of this array becomes the order of values in the RPC request, and each value
        ' is written under the element name set on its parameter, for example country-code for
        ' countrycode.
        Dim results() As Object = Me.Invoke("doGetStatesInfo", New Object() {countrycode, webapikey})
        ' Index 0 holds the operation's return value. A decoded value that is not a
        ' StateInfoStruct array makes this cast throw InvalidCastException.
        Return CType(results(0),StateInfoStruct())
    End Function
    
    '''<remarks/>
    Public Overloads Sub doGetStatesInfoAsync(ByVal countrycode As Integer, ByVal webapikey As String)
        Me.doGetStatesInfoAsync(countrycode, webapikey, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doGetStatesInfoAsync(ByVal countrycode As Integer, ByVal webapikey As String, ByVal userState As Object)
        If (Me.doGetStatesInfoOperationCompleted Is Nothing) Then
            Me.doGetStatesInfoOperationCompleted = AddressOf Me.OndoGetStatesInfoOperationCompleted
        End If
        ' Here the doGetStatesInfoCompleted event reports the outcome instead of a return value,
        ' so a fault from the remote call arrives in the event's Error rather than being thrown
        ' from this method.
        Me.InvokeAsync("doGetStatesInfo", New Object() {countrycode, webapikey}, Me.doGetStatesInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetStatesInfoOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetStatesInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetStatesInfoCompleted(Me, New doGetStatesInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetsystemtime", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetSystemTime(<System.Xml.Serialization.SoapElementAttribute("country-id")> ByVal countryid As Integer, <System.Xml.Serialization.SoapElementAttribute("webapi-key")> ByVal webapikey As String) As <System.Xml.Serialization.SoapElementAttribute("server-time")> Long
        Dim results() As Object = Me.Invoke("doGetSystemTime", New Object() {countryid, webapikey})
        ' Converting an Object to Long follows Visual Basic's conversion rules, so a response with
        ' no value here becomes 0 rather than throwing.
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    Public Overloads Sub doGetSystemTimeAsync(ByVal countryid As Integer, ByVal webapikey As String)
        Me.doGetSystemTimeAsync(countryid, webapikey, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doGetSystemTimeAsync(ByVal countryid As Integer, ByVal webapikey As String, ByVal userState As Object)
        If (Me.doGetSystemTimeOperationCompleted Is Nothing) Then
            Me.doGetSystemTimeOperationCompleted = AddressOf Me.OndoGetSystemTimeOperationCompleted
        End If
        Me.InvokeAsync("doGetSystemTime", New Object() {countryid, webapikey}, Me.doGetSystemTimeOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetSystemTimeOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetSystemTimeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetSystemTimeCompleted(Me, New doGetSystemTimeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogettransactionsids", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetTransactionsIDs(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("items-id-array")> ByVal itemsidarray() As Long, <System.Xml.Serialization.SoapElementAttribute("user-role")> ByVal userrole As String, <System.Xml.Serialization.SoapElementAttribute("shipment-id-array")> ByVal shipmentidarray() As Long) As <System.Xml.Serialization.SoapElementAttribute("transactions-ids-array")> Long()
        ' Both id arrays are sent exactly as given, so a Nothing or empty array reaches the
        ' serializer unchanged. The userrole value is not checked before sending.
        Dim results() As Object = Me.Invoke("doGetTransactionsIDs", New Object() {sessionhandle, itemsidarray, userrole, shipmentidarray})
        ' The decoded response is cast to an array of Long. A response with no value stays Nothing
        ' here rather than becoming an empty array.
        Return CType(results(0),Long())
    End Function
    
    '''<remarks/>
    Public Overloads Sub doGetTransactionsIDsAsync(ByVal sessionhandle As String, ByVal itemsidarray() As Long, ByVal userrole As String, ByVal shipmentidarray() As Long)
        Me.doGetTransactionsIDsAsync(sessionhandle, itemsidarray, userrole, shipmentidarray, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doGetTransactionsIDsAsync(ByVal sessionhandle As String, ByVal itemsidarray() As Long, ByVal userrole As String, ByVal shipmentidarray() As Long, ByVal userState As Object)
        If (Me.doGetTransactionsIDsOperationCompleted Is Nothing) Then
            Me.doGetTransactionsIDsOperationCompleted = AddressOf Me.OndoGetTransactionsIDsOperationCompleted
        End If
        Me.InvokeAsync("doGetTransactionsIDs", New Object() {sessionhandle, itemsidarray, userrole, shipmentidarray}, Me.doGetTransactionsIDsOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetTransactionsIDsOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetTransactionsIDsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetTransactionsIDsCompleted(Me, New doGetTransactionsIDsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetuserid", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetUserID(<System.Xml.Serialization.SoapElementAttribute("country-id")> ByVal countryid As Integer, <System.Xml.Serialization.SoapElementAttribute("user-login")> ByVal userlogin As String, <System.Xml.Serialization.SoapElementAttribute("user-email")> ByVal useremail As String, <System.Xml.Serialization.SoapElementAttribute("webapi-key")> ByVal webapikey As String) As <System.Xml.Serialization.SoapElementAttribute("user-id")> Integer
        ' Both userlogin and useremail are sent on every call, Nothing included, since nothing
        ' here picks one of them.
        Dim results() As Object = Me.Invoke("doGetUserID", New Object() {countryid, userlogin, useremail, webapikey})
        ' As with the other numeric results, a missing value converts to 0 instead of raising an
        ' error.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub doGetUserIDAsync(ByVal countryid As Integer, ByVal userlogin As String, ByVal useremail As String, ByVal webapikey As String)
        Me.doGetUserIDAsync(countryid, userlogin, useremail, webapikey, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doGetUserIDAsync(ByVal countryid As Integer, ByVal userlogin As String, ByVal useremail As String, ByVal webapikey As String, ByVal userState As Object)
        If (Me.doGetUserIDOperationCompleted Is Nothing) Then
            Me.doGetUserIDOperationCompleted = AddressOf Me.OndoGetUserIDOperationCompleted
        End If
        Me.InvokeAsync("doGetUserID", New Object() {countryid, userlogin, useremail, webapikey}, Me.doGetUserIDOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetUserIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetUserIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetUserIDCompleted(Me, New doGetUserIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetuseritems", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetUserItems(<System.Xml.Serialization.SoapElementAttribute("user-id")> ByVal userid As Integer, <System.Xml.Serialization.SoapElementAttribute("webapi-key")> ByVal webapikey As String, <System.Xml.Serialization.SoapElementAttribute("country-id")> ByVal countryid As Integer, ByVal offset As Integer, ByVal limit As Integer, <System.Xml.Serialization.SoapElementAttribute("user-item-count")> ByRef useritemcount As Integer) As <System.Xml.Serialization.SoapElementAttribute("user-item-list")> UserItemList()
        ' The array has five entries while the method declares six parameters, because the ByRef
        ' useritemcount is output only and its incoming value is never sent. The offset and limit
        ' parameters carry no element attribute, so they are written under their own parameter
        ' names.
        Dim results() As Object = Me.Invoke("doGetUserItems", New Object() {userid, webapikey, countryid, offset, limit})
        ' The base class places output values after the return value, so results(1) holds the
        ' count and results(0) holds the item list. This assignment is what carries the count back
        ' into the caller's variable.
        useritemcount = CType(results(1),Integer)
        Return CType(results(0),UserItemList())
    End Function
    
    '''<remarks/>
    Public Overloads Sub doGetUserItemsAsync(ByVal userid As Integer, ByVal webapikey As String, ByVal countryid As Integer, ByVal offset As Integer, ByVal limit As Integer)
        Me.doGetUserItemsAsync(userid, webapikey, countryid, offset, limit, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doGetUserItemsAsync(ByVal userid As Integer, ByVal webapikey As String, ByVal countryid As Integer, ByVal offset As Integer, ByVal limit As Integer, ByVal userState As Object)
        If (Me.doGetUserItemsOperationCompleted Is Nothing) Then
            Me.doGetUserItemsOperationCompleted = AddressOf Me.OndoGetUserItemsOperationCompleted
        End If
        ' The asynchronous form has no count parameter. Both the item list and the count come back
        ' through the completion event's results array, in the same two positions as in the
        ' synchronous call.
        Me.InvokeAsync("doGetUserItems", New Object() {userid, webapikey, countryid, offset, limit}, Me.doGetUserItemsOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetUserItemsOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetUserItemsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetUserItemsCompleted(Me, New doGetUserItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetuserlicencedate", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetUserLicenceDate(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String) As <System.Xml.Serialization.SoapElementAttribute("get-date-value")> Single
        ' Only the session handle is sent; no web API key goes with this request, unlike the
        ' country-based operations.
        Dim results() As Object = Me.Invoke("doGetUserLicenceDate", New Object() {sessionhandle})
        ' The value is decoded as a Single, so the caller receives a floating-point number rather
        ' than a date type and must interpret it.
        Return CType(results(0),Single)
    End Function
    
    '''<remarks/>
    Public Overloads Sub doGetUserLicenceDateAsync(ByVal sessionhandle As String)
        Me.doGetUserLicenceDateAsync(sessionhandle, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doGetUserLicenceDateAsync(ByVal sessionhandle As String, ByVal userState As Object)
        If (Me.doGetUserLicenceDateOperationCompleted Is Nothing) Then
            Me.doGetUserLicenceDateOperationCompleted = AddressOf Me.OndoGetUserLicenceDateOperationCompleted
        End If
        Me.InvokeAsync("doGetUserLicenceDate", New Object() {sessionhandle}, Me.doGetUserLicenceDateOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetUserLicenceDateOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetUserLicenceDateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetUserLicenceDateCompleted(Me, New doGetUserLicenceDateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetuserlogin", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetUserLogin(<System.Xml.Serialization.SoapElementAttribute("country-id")> ByVal countryid As Integer, <System.Xml.Serialization.SoapElementAttribute("user-id")> ByVal userid As Integer, <System.Xml.Serialization.SoapElementAttribute("webapi-key")> ByVal webapikey As String) As <System.Xml.Serialization.SoapElementAttribute("user-login")> String
        Dim results() As Object = Me.Invoke("doGetUserLogin", New Object() {countryid, userid, webapikey})
        ' A string result is cast without any conversion, so a response with no value yields
        ' Nothing, not an empty string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub doGetUserLoginAsync(ByVal countryid As Integer, ByVal userid As Integer, ByVal webapikey As String)
        Me.doGetUserLoginAsync(countryid, userid, webapikey, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doGetUserLoginAsync(ByVal countryid As Integer, ByVal userid As Integer, ByVal webapikey As String, ByVal userState As Object)
        If (Me.doGetUserLoginOperationCompleted Is Nothing) Then
            Me.doGetUserLoginOperationCompleted = AddressOf Me.OndoGetUserLoginOperationCompleted
        End If
        Me.InvokeAsync("doGetUserLogin", New Object() {countryid, userid, webapikey}, Me.doGetUserLoginOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetUserLoginOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetUserLoginCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetUserLoginCompleted(Me, New doGetUserLoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetwaitingfeedbacks", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetWaitingFeedbacks(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, ByVal offset As Integer, <System.Xml.Serialization.SoapElementAttribute("package-size")> ByVal packagesize As Integer) As <System.Xml.Serialization.SoapElementAttribute("fe-wait-list")> WaitFeedbackStruct()
        ' The offset parameter has no element attribute and is sent under its own name, while
        ' packagesize goes out as package-size. Neither value is checked, so zero or negative
        ' values reach the service as they are.
        Dim results() As Object = Me.Invoke("doGetWaitingFeedbacks", New Object() {sessionhandle, offset, packagesize})
        Return CType(results(0),WaitFeedbackStruct())
    End Function
    
    '''<remarks/>
    Public Overloads Sub doGetWaitingFeedbacksAsync(ByVal sessionhandle As String, ByVal offset As Integer, ByVal packagesize As Integer)
        Me.doGetWaitingFeedbacksAsync(sessionhandle, offset, packagesize, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doGetWaitingFeedbacksAsync(ByVal sessionhandle As String, ByVal offset As Integer, ByVal packagesize As Integer, ByVal userState As Object)
        If (Me.doGetWaitingFeedbacksOperationCompleted Is Nothing) Then
            Me.doGetWaitingFeedbacksOperationCompleted = AddressOf Me.OndoGetWaitingFeedbacksOperationCompleted
        End If
        Me.InvokeAsync("doGetWaitingFeedbacks", New Object() {sessionhandle, offset, packagesize}, Me.doGetWaitingFeedbacksOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetWaitingFeedbacksOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetWaitingFeedbacksCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The arg value is read only after the subscriber check, so a completion with no
            ' listeners costs no cast. Because the check runs at completion time, a listener added
            ' after the call was started still receives the event.
            RaiseEvent doGetWaitingFeedbacksCompleted(Me, New doGetWaitingFeedbacksCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetwaitingfeedbackscount", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetWaitingFeedbacksCount(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String) As <System.Xml.Serialization.SoapElementAttribute("feedback-count")> Integer
        ' The request has the same shape as the list call but carries only the session handle, and
        ' it returns a single Integer read from feedback-count.
        Dim results() As Object = Me.Invoke("doGetWaitingFeedbacksCount", New Object() {sessionhandle})
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub doGetWaitingFeedbacksCountAsync(ByVal sessionhandle As String)
        ' Forwards to the two-argument overload with a Nothing user state, which gives the same
        ' one-outstanding-call limit as the other short forms.
        Me.doGetWaitingFeedbacksCountAsync(sessionhandle, Nothing)
    End Sub
    
End Class
