' Wraps a set of remote SOAP operations as methods of a partial client class, each offered as a
' blocking call and as an event-based asynchronous call. A blocking method hands its arguments, in
' declaration order, to the base class's Invoke and casts the returned object array back to typed
' values, copying any extra results into ByRef parameters. The asynchronous overloads pass the
' same argument arrays to InvokeAsync together with a per-operation SendOrPostCallback field that
' is created on first use and then reused. The private On...OperationCompleted handlers turn the
' base class's completion arguments into operation-specific event args and raise the matching
' Completed event, but only when a handler is attached.
Option Strict On
Option Explicit On



Partial Public Class AllegroWebApiService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Completion callback for doFeedbackAsync; it stays Nothing until the first asynchronous call
    ''' assigns it, and after that every later call on this instance reuses the same delegate
    ''' instead of allocating a new one.
    ''' </summary>
    Private doFeedbackOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The fields below follow the same pattern, one lazily assigned callback per operation, each
    ''' touched only by its own Async overload.
    ''' </summary>
    Private doFeedbackManyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doFinishItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doFinishItemsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetAdminUserLicenceDateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetBidItem2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetBlackListUsersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetCategoryPathOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Assigned by doGetCatsDataAsync to OndoGetCatsDataOperationCompleted on its first use.
    ''' </summary>
    Private doGetCatsDataOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The first attribute argument is the SOAPAction sent with the request, and RPC style wraps
    ''' the parameters in an element for the operation in the given namespaces; each
    ''' SoapElementAttribute renames a parameter or the return value to its hyphenated wire name, so
    ''' renaming the Visual Basic parameters does not change the message.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dofeedback", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doFeedback(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("fe-item-id")> ByVal feitemid As Long, <System.Xml.Serialization.SoapElementAttribute("fe-use-comment-template")> ByVal feusecommenttemplate As Integer, <System.Xml.Serialization.SoapElementAttribute("fe-to-user-id")> ByVal fetouserid As Integer, <System.Xml.Serialization.SoapElementAttribute("fe-comment")> ByVal fecomment As String, <System.Xml.Serialization.SoapElementAttribute("fe-comment-type")> ByVal fecommenttype As String, <System.Xml.Serialization.SoapElementAttribute("fe-op")> ByVal feop As Integer, <System.Xml.Serialization.SoapElementAttribute("fe-rating")> ByVal ferating() As SellRatingEstimationStruct) As <System.Xml.Serialization.SoapElementAttribute("feedback-id")> Integer
        ' Invoke finds this method by the name passed, reads its SOAP attributes and serializes
        ' the array positionally, so the array order must match the parameter order; results(0) is
        ' the feedback-id element.
        Dim results() As Object = Me.Invoke("doFeedback", New Object() {sessionhandle, feitemid, feusecommenttemplate, fetouserid, fecomment, fecommenttype, feop, ferating})
        ' CType unboxes the returned Object; Option Strict On forbids an implicit conversion here,
        ' and a value of another type raises InvalidCastException.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing user state, so completions from several calls made through this
    ''' overload cannot be told apart by UserState.
    ''' </summary>
    Public Overloads Sub doFeedbackAsync(ByVal sessionhandle As String, ByVal feitemid As Long, ByVal feusecommenttemplate As Integer, ByVal fetouserid As Integer, ByVal fecomment As String, ByVal fecommenttype As String, ByVal feop As Integer, ByVal ferating() As SellRatingEstimationStruct)
        Me.doFeedbackAsync(sessionhandle, feitemid, feusecommenttemplate, fetouserid, fecomment, fecommenttype, feop, ferating, Nothing)
    End Sub
    
    ''' <summary>
    ''' Returns at once; the outcome, including any error, arrives through the doFeedbackCompleted
    ''' event instead of a return value or an exception here.
    ''' </summary>
    Public Overloads Sub doFeedbackAsync(ByVal sessionhandle As String, ByVal feitemid As Long, ByVal feusecommenttemplate As Integer, ByVal fetouserid As Integer, ByVal fecomment As String, ByVal fecommenttype As String, ByVal feop As Integer, ByVal ferating() As SellRatingEstimationStruct, ByVal userState As Object)
        ' Binding the callback on first use means the field is non-Nothing only after at least one
        ' asynchronous call on this instance.
        If (Me.doFeedbackOperationCompleted Is Nothing) Then
            Me.doFeedbackOperationCompleted = AddressOf Me.OndoFeedbackOperationCompleted
        End If
        ' The string must name the synchronous method, because the base class takes the SOAP
        ' metadata from that method; the same positional argument order applies.
        Me.InvokeAsync("doFeedback", New Object() {sessionhandle, feitemid, feusecommenttemplate, fetouserid, fecomment, fecommenttype, feop, ferating}, Me.doFeedbackOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the base class reports completion of doFeedback; arg is the
    ''' InvokeCompletedEventArgs built by InvokeAsync.
    ''' </summary>
    Private Sub OndoFeedbackOperationCompleted(ByVal arg As Object)
        ' doFeedbackCompletedEvent is the hidden delegate field Visual Basic creates for the
        ' doFeedbackCompleted event, so this check skips building event args when nobody is
        ' listening.
        If (Not (Me.doFeedbackCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState pass through unchanged; reading the typed
            ' result is left to doFeedbackCompletedEventArgs.
            RaiseEvent doFeedbackCompleted(Me, New doFeedbackCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a whole list of feedback entries in one request and receives one result array, the
    ''' fe-results element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dofeedbackmany", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doFeedbackMany(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("feedbacks-list")> ByVal feedbackslist() As FeedbackManyStruct) As <System.Xml.Serialization.SoapElementAttribute("fe-results")> FeedbackResultStruct()
        Dim results() As Object = Me.Invoke("doFeedbackMany", New Object() {sessionhandle, feedbackslist})
        ' CType on a Nothing value yields Nothing, so a response without results reaches the
        ' caller as Nothing rather than an empty array.
        Return CType(results(0),FeedbackResultStruct())
    End Function
    
    Public Overloads Sub doFeedbackManyAsync(ByVal sessionhandle As String, ByVal feedbackslist() As FeedbackManyStruct)
        Me.doFeedbackManyAsync(sessionhandle, feedbackslist, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same asynchronous pattern as doFeedbackAsync, keyed to the doFeedbackMany method name and
    ''' its own callback field.
    ''' </summary>
    Public Overloads Sub doFeedbackManyAsync(ByVal sessionhandle As String, ByVal feedbackslist() As FeedbackManyStruct, ByVal userState As Object)
        If (Me.doFeedbackManyOperationCompleted Is Nothing) Then
            Me.doFeedbackManyOperationCompleted = AddressOf Me.OndoFeedbackManyOperationCompleted
        End If
        Me.InvokeAsync("doFeedbackMany", New Object() {sessionhandle, feedbackslist}, Me.doFeedbackManyOperationCompleted, userState)
    End Sub
    
    Private Sub OndoFeedbackManyOperationCompleted(ByVal arg As Object)
        ' Skips work when no handler is attached to doFeedbackManyCompleted.
        If (Not (Me.doFeedbackManyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doFeedbackManyCompleted(Me, New doFeedbackManyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The cancel-all-bids option is sent as an Integer, so the accepted values are set by the
    ''' remote service and nothing here checks them.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dofinishitem", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doFinishItem(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("finish-item-id")> ByVal finishitemid As Long, <System.Xml.Serialization.SoapElementAttribute("finish-cancel-all-bids")> ByVal finishcancelallbids As Integer, <System.Xml.Serialization.SoapElementAttribute("finish-cancel-reason")> ByVal finishcancelreason As String) As <System.Xml.Serialization.SoapElementAttribute("finish-value")> Integer
        Dim results() As Object = Me.Invoke("doFinishItem", New Object() {sessionhandle, finishitemid, finishcancelallbids, finishcancelreason})
        ' results(0) is the finish-value element, unboxed to Integer.
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub doFinishItemAsync(ByVal sessionhandle As String, ByVal finishitemid As Long, ByVal finishcancelallbids As Integer, ByVal finishcancelreason As String)
        Me.doFinishItemAsync(sessionhandle, finishitemid, finishcancelallbids, finishcancelreason, Nothing)
    End Sub
    
    ''' <summary>
    ''' The argument array must keep the same four elements in the same order as in doFinishItem.
    ''' </summary>
    Public Overloads Sub doFinishItemAsync(ByVal sessionhandle As String, ByVal finishitemid As Long, ByVal finishcancelallbids As Integer, ByVal finishcancelreason As String, ByVal userState As Object)
        If (Me.doFinishItemOperationCompleted Is Nothing) Then
            Me.doFinishItemOperationCompleted = AddressOf Me.OndoFinishItemOperationCompleted
        End If
        Me.InvokeAsync("doFinishItem", New Object() {sessionhandle, finishitemid, finishcancelallbids, finishcancelreason}, Me.doFinishItemOperationCompleted, userState)
    End Sub
    
    Private Sub OndoFinishItemOperationCompleted(ByVal arg As Object)
        If (Not (Me.doFinishItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doFinishItemCompleted(Me, New doFinishItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Only the session handle and the item list are sent; finishitemsfailed is ByRef but absent
    ''' from the Invoke array, so whatever the caller puts in it is never sent and is replaced by
    ''' the response.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dofinishitems", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doFinishItems(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("finish-items-list")> ByVal finishitemslist() As FinishItemsStruct, <System.Xml.Serialization.SoapElementAttribute("finish-items-failed")> ByRef finishitemsfailed() As FinishFailureStruct) As <System.Xml.Serialization.SoapElementAttribute("finish-items-succeed")> Long()
        Dim results() As Object = Me.Invoke("doFinishItems", New Object() {sessionhandle, finishitemslist})
        ' Output values follow the return value in results: index 0 is finish-items-succeed and
        ' index 1 is finish-items-failed. For a response listing two succeeded ids and one
        ' failure, the returned Long array has two entries and finishitemsfailed holds one struct.
        finishitemsfailed = CType(results(1),FinishFailureStruct())
        Return CType(results(0),Long())
    End Function
    
    Public Overloads Sub doFinishItemsAsync(ByVal sessionhandle As String, ByVal finishitemslist() As FinishItemsStruct)
        Me.doFinishItemsAsync(sessionhandle, finishitemslist, Nothing)
    End Sub
    
    ''' <summary>
    ''' This form has no ByRef parameter, so the failure list cannot be handed back through an
    ''' argument as in doFinishItems.
    ''' </summary>
    Public Overloads Sub doFinishItemsAsync(ByVal sessionhandle As String, ByVal finishitemslist() As FinishItemsStruct, ByVal userState As Object)
        If (Me.doFinishItemsOperationCompleted Is Nothing) Then
            Me.doFinishItemsOperationCompleted = AddressOf Me.OndoFinishItemsOperationCompleted
        End If
        Me.InvokeAsync("doFinishItems", New Object() {sessionhandle, finishitemslist}, Me.doFinishItemsOperationCompleted, userState)
    End Sub
    
    Private Sub OndoFinishItemsOperationCompleted(ByVal arg As Object)
        ' The event args receive the full Results array, which for this operation carries both the
        ' succeeded and the failed lists.
        If (Not (Me.doFinishItemsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doFinishItemsCompleted(Me, New doFinishItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes an admin session handle instead of the ordinary session handle used by the other calls
    ''' here.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetadminuserlicencedate", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetAdminUserLicenceDate(<System.Xml.Serialization.SoapElementAttribute("admin-session-handle")> ByVal adminsessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("user-lic-login")> ByVal userliclogin As String) As <System.Xml.Serialization.SoapElementAttribute("get-date-value")> Single
        Dim results() As Object = Me.Invoke("doGetAdminUserLicenceDate", New Object() {adminsessionhandle, userliclogin})
        ' The value comes back as a Single and is returned as is; no conversion to a date type
        ' happens in this method.
        Return CType(results(0),Single)
    End Function
    
    Public Overloads Sub doGetAdminUserLicenceDateAsync(ByVal adminsessionhandle As String, ByVal userliclogin As String)
        Me.doGetAdminUserLicenceDateAsync(adminsessionhandle, userliclogin, Nothing)
    End Sub
    
    ''' <summary>
    ''' Uses the admin handle in the same position as the blocking form, ahead of the login.
    ''' </summary>
    Public Overloads Sub doGetAdminUserLicenceDateAsync(ByVal adminsessionhandle As String, ByVal userliclogin As String, ByVal userState As Object)
        If (Me.doGetAdminUserLicenceDateOperationCompleted Is Nothing) Then
            Me.doGetAdminUserLicenceDateOperationCompleted = AddressOf Me.OndoGetAdminUserLicenceDateOperationCompleted
        End If
        Me.InvokeAsync("doGetAdminUserLicenceDate", New Object() {adminsessionhandle, userliclogin}, Me.doGetAdminUserLicenceDateOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetAdminUserLicenceDateOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetAdminUserLicenceDateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetAdminUserLicenceDateCompleted(Me, New doGetAdminUserLicenceDateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Requests the bid list for one item id, sent as a Long.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetbiditem2", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetBidItem2(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("item-id")> ByVal itemid As Long) As <System.Xml.Serialization.SoapElementAttribute("biditem-list")> BidListStruct2()
        Dim results() As Object = Me.Invoke("doGetBidItem2", New Object() {sessionhandle, itemid})
        ' The item-list element is cast to BidListStruct2 array; an element of another type raises
        ' InvalidCastException.
        Return CType(results(0),BidListStruct2())
    End Function
    
    Public Overloads Sub doGetBidItem2Async(ByVal sessionhandle As String, ByVal itemid As Long)
        Me.doGetBidItem2Async(sessionhandle, itemid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Forwards both arguments in the same order as doGetBidItem2.
    ''' </summary>
    Public Overloads Sub doGetBidItem2Async(ByVal sessionhandle As String, ByVal itemid As Long, ByVal userState As Object)
        If (Me.doGetBidItem2OperationCompleted Is Nothing) Then
            Me.doGetBidItem2OperationCompleted = AddressOf Me.OndoGetBidItem2OperationCompleted
        End If
        Me.InvokeAsync("doGetBidItem2", New Object() {sessionhandle, itemid}, Me.doGetBidItem2OperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetBidItem2OperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetBidItem2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetBidItem2Completed(Me, New doGetBidItem2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes only the session handle, so the Invoke array has a single element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetblacklistusers", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetBlackListUsers(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String) As <System.Xml.Serialization.SoapElementAttribute("black-list-users")> BlackListStruct()
        Dim results() As Object = Me.Invoke("doGetBlackListUsers", New Object() {sessionhandle})
        Return CType(results(0),BlackListStruct())
    End Function
    
    Public Overloads Sub doGetBlackListUsersAsync(ByVal sessionhandle As String)
        Me.doGetBlackListUsersAsync(sessionhandle, Nothing)
    End Sub
    
    ''' <summary>
    ''' The one-element array must stay in step with doGetBlackListUsers, since the metadata comes
    ''' from that method.
    ''' </summary>
    Public Overloads Sub doGetBlackListUsersAsync(ByVal sessionhandle As String, ByVal userState As Object)
        If (Me.doGetBlackListUsersOperationCompleted Is Nothing) Then
            Me.doGetBlackListUsersOperationCompleted = AddressOf Me.OndoGetBlackListUsersOperationCompleted
        End If
        Me.InvokeAsync("doGetBlackListUsers", New Object() {sessionhandle}, Me.doGetBlackListUsersOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetBlackListUsersOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetBlackListUsersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetBlackListUsersCompleted(Me, New doGetBlackListUsersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The session value is sent as session-id here rather than session-handle, so the two wire
    ''' names must not be swapped when editing neighbouring calls.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetcategorypath", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetCategoryPath(<System.Xml.Serialization.SoapElementAttribute("session-id")> ByVal sessionid As String, <System.Xml.Serialization.SoapElementAttribute("category-id")> ByVal categoryid As Integer) As <System.Xml.Serialization.SoapElementAttribute("category-path")> CategoryData()
        Dim results() As Object = Me.Invoke("doGetCategoryPath", New Object() {sessionid, categoryid})
        ' The category-path element is cast to a CategoryData array.
        Return CType(results(0),CategoryData())
    End Function
    
    Public Overloads Sub doGetCategoryPathAsync(ByVal sessionid As String, ByVal categoryid As Integer)
        Me.doGetCategoryPathAsync(sessionid, categoryid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Sends sessionid then categoryid, matching doGetCategoryPath.
    ''' </summary>
    Public Overloads Sub doGetCategoryPathAsync(ByVal sessionid As String, ByVal categoryid As Integer, ByVal userState As Object)
        If (Me.doGetCategoryPathOperationCompleted Is Nothing) Then
            Me.doGetCategoryPathOperationCompleted = AddressOf Me.OndoGetCategoryPathOperationCompleted
        End If
        Me.InvokeAsync("doGetCategoryPath", New Object() {sessionid, categoryid}, Me.doGetCategoryPathOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetCategoryPathOperationCompleted(ByVal arg As Object)
        ' Skips event args construction when doGetCategoryPathCompleted has no handler.
        If (Not (Me.doGetCategoryPathCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetCategoryPathCompleted(Me, New doGetCategoryPathCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Needs no session: the request carries the country id, the caller's local version number and
    ''' the webapi key; verkey and verstr are ByRef but omitted from the request, so they serve only
    ''' as outputs.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetcatsdata", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetCatsData(<System.Xml.Serialization.SoapElementAttribute("country-id")> ByVal countryid As Integer, <System.Xml.Serialization.SoapElementAttribute("local-version")> ByVal localversion As Long, <System.Xml.Serialization.SoapElementAttribute("webapi-key")> ByVal webapikey As String, <System.Xml.Serialization.SoapElementAttribute("ver-key")> ByRef verkey As Long, <System.Xml.Serialization.SoapElementAttribute("ver-str")> ByRef verstr As String) As <System.Xml.Serialization.SoapElementAttribute("cats-list")> CatInfoType()
        ' The array holds exactly the three inputs; adding verkey or verstr here would shift the
        ' positional mapping against the method signature.
        Dim results() As Object = Me.Invoke("doGetCatsData", New Object() {countryid, localversion, webapikey})
        ' results(1) and results(2) are ver-key and ver-str, following the cats-list return value;
        ' both ByRef parameters are set before the return, and if Invoke throws neither is
        ' changed.
        verkey = CType(results(1),Long)
        verstr = CType(results(2),String)
        Return CType(results(0),CatInfoType())
    End Function
    
    ''' <summary>
    ''' Unlike the blocking form, this overload has no way to hand verkey or verstr back through its
    ''' parameters.
    ''' </summary>
    Public Overloads Sub doGetCatsDataAsync(ByVal countryid As Integer, ByVal localversion As Long, ByVal webapikey As String)
        Me.doGetCatsDataAsync(countryid, localversion, webapikey, Nothing)
    End Sub
    
    Public Overloads Sub doGetCatsDataAsync(ByVal countryid As Integer, ByVal localversion As Long, ByVal webapikey As String, ByVal userState As Object)
        If (Me.doGetCatsDataOperationCompleted Is Nothing) Then
            Me.doGetCatsDataOperationCompleted = AddressOf Me.OndoGetCatsDataOperationCompleted
        End If
        ' The callback field was bound just above, so InvokeAsync always receives a non-Nothing
        ' delegate.
        Me.InvokeAsync("doGetCatsData", New Object() {countryid, localversion, webapikey}, Me.doGetCatsDataOperationCompleted, userState)
    End Sub
    
End Class
