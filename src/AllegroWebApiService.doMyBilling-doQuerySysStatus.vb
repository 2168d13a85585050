
' Exposes operations of a SOAP web service, whose request and response namespace is
' "urn:AllegroWebApi", as .NET methods on a SoapHttpClientProtocol proxy. Each synchronous
' function packs its inputs, in declared order, into an Object array for Invoke, then unpacks the
' response array: slot 0 is the return value and later slots fill the ByRef outputs. Each async
' pair funnels into one overload that lazily caches a SendOrPostCallback field and calls
' InvokeAsync with the same operation name. On completion, a private On…Completed handler wraps
' the InvokeCompletedEventArgs in a typed event-args object and raises the matching Completed
' event, but only when a handler is attached.
Partial Public Class AllegroWebApiService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Cached completion delegate for doMyAccountItemsCount; it stays Nothing until the first async
    ''' call creates it, and the fields below follow the same pattern for their operations.
    ''' </summary>
    Private doMyAccountItemsCountOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doMyBillingOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doMyBillingItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doMyContactOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doMyFeedback2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private doMyFeedback2LimitOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doNewAuctionExtOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Separate from doQuerySysStatusOperationCompleted below, so that each status query raises its
    ''' own Completed event.
    ''' </summary>
    Private doQueryAllSysStatusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doQuerySysStatusOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Unlike the other operations here, this one has only the overload that takes userState, so
    ''' callers must pass Nothing themselves when they have no state to track.
    ''' </summary>
    Public Overloads Sub doMyAccountItemsCountAsync(ByVal sessionhandle As String, ByVal accounttype As String, ByVal itemsarray() As Long, ByVal userState As Object)
        ' The delegate is built once and then reused by every later call. Two threads racing on
        ' the first call could each assign one, but both point to the same handler, so either
        ' serves.
        If (Me.doMyAccountItemsCountOperationCompleted Is Nothing) Then
            Me.doMyAccountItemsCountOperationCompleted = AddressOf Me.OndoMyAccountItemsCountOperationCompleted
        End If
        ' InvokeAsync returns at once. The three arguments travel in the same order as the
        ' operation's parameters, and userState comes back unchanged in the completion arguments
        ' so overlapping calls can be told apart.
        Me.InvokeAsync("doMyAccountItemsCount", New Object() {sessionhandle, accounttype, itemsarray}, Me.doMyAccountItemsCountOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs through the cached delegate when the call finishes, whether it succeeded, failed or was
    ''' cancelled.
    ''' </summary>
    Private Sub OndoMyAccountItemsCountOperationCompleted(ByVal arg As Object)
        ' doMyAccountItemsCountCompletedEvent is the hidden backing field VB creates for the
        ' event. Testing it against Nothing skips building the event arguments when no one
        ' listens.
        If (Not (Me.doMyAccountItemsCountCompletedEvent) Is Nothing) Then
            ' A fault or transport failure does not throw here. It arrives in invokeArgs.Error,
            ' with Results left for the typed args to guard.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doMyAccountItemsCountCompleted(Me, New doMyAccountItemsCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Marks the call as RPC style with the SOAP action "#domybilling". Invoke reads this attribute
    ''' from the method named in its first argument, so that name string must match this function's
    ''' name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#domybilling", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doMyBilling(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String) As <System.Xml.Serialization.SoapElementAttribute("my-billing")> String
        ' The "session-handle" element name comes from the parameter's SoapElement attribute;
        ' parameters without one are sent under their own names.
        Dim results() As Object = Me.Invoke("doMyBilling", New Object() {sessionhandle})
        ' The single "my-billing" string in the response lands in slot 0.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Convenience overload that only forwards with a Nothing user state. The other operations'
    ''' short overloads below do the same.
    ''' </summary>
    Public Overloads Sub doMyBillingAsync(ByVal sessionhandle As String)
        Me.doMyBillingAsync(sessionhandle, Nothing)
    End Sub
    
    ''' <summary>
    ''' Passes "doMyBilling" to InvokeAsync, which uses that name to find the synchronous function's
    ''' SOAP metadata, so renaming doMyBilling would break both paths.
    ''' </summary>
    Public Overloads Sub doMyBillingAsync(ByVal sessionhandle As String, ByVal userState As Object)
        If (Me.doMyBillingOperationCompleted Is Nothing) Then
            Me.doMyBillingOperationCompleted = AddressOf Me.OndoMyBillingOperationCompleted
        End If
        ' The argument array must match the one the synchronous doMyBilling sends, element for
        ' element.
        Me.InvokeAsync("doMyBilling", New Object() {sessionhandle}, Me.doMyBillingOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the untyped completion argument into the doMyBillingCompleted event. Handlers should
    ''' inspect Error and Cancelled before reading a result.
    ''' </summary>
    Private Sub OndoMyBillingOperationCompleted(ByVal arg As Object)
        If (Not (Me.doMyBillingCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doMyBillingCompleted(Me, New doMyBillingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns two arrays from one call: the "entry-fees" list as the function result and the
    ''' "ending-fees" list through the ByRef parameter.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#domybillingitem", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doMyBillingItem(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("item-id")> ByVal itemid As Long, ByVal [option] As String, <System.Xml.Serialization.SoapElementAttribute("ending-fees")> ByRef endingfees As ItemBilling()) As <System.Xml.Serialization.SoapElementAttribute("entry-fees")> ItemBilling()
        ' endingfees is output only. Its incoming value is not placed in the request array, so
        ' whatever the caller passes in is overwritten and never sent.
        Dim results() As Object = Me.Invoke("doMyBillingItem", New Object() {sessionhandle, itemid, [option]})
        ' Slot 1 holds the second response part, "ending-fees". Swapping the indexes here and on
        ' the next line would swap entry and ending fees.
        endingfees = CType(results(1),ItemBilling())
        ' Slot 0 is the declared return part, "entry-fees".
        Return CType(results(0),ItemBilling())
    End Function
    
    ''' <summary>
    ''' The ByRef endingfees has no counterpart here. In the async path, both fee arrays come back
    ''' together in the Completed event's results.
    ''' </summary>
    Public Overloads Sub doMyBillingItemAsync(ByVal sessionhandle As String, ByVal itemid As Long, ByVal [option] As String)
        Me.doMyBillingItemAsync(sessionhandle, itemid, [option], Nothing)
    End Sub
    
    ''' <summary>
    ''' Sends the same three inputs as the synchronous call, in the same order.
    ''' </summary>
    Public Overloads Sub doMyBillingItemAsync(ByVal sessionhandle As String, ByVal itemid As Long, ByVal [option] As String, ByVal userState As Object)
        If (Me.doMyBillingItemOperationCompleted Is Nothing) Then
            Me.doMyBillingItemOperationCompleted = AddressOf Me.OndoMyBillingItemOperationCompleted
        End If
        Me.InvokeAsync("doMyBillingItem", New Object() {sessionhandle, itemid, [option]}, Me.doMyBillingItemOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises doMyBillingItemCompleted with the full results array, which carries both fee lists.
    ''' </summary>
    Private Sub OndoMyBillingItemOperationCompleted(ByVal arg As Object)
        If (Not (Me.doMyBillingItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doMyBillingItemCompleted(Me, New doMyBillingItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' offset and desc have no SoapElement attribute, so they travel under their own parameter
    ''' names next to "session-handle" and "auction-id-list".
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#domycontact", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doMyContact(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("auction-id-list")> ByVal auctionidlist() As Long, ByVal offset As Integer, ByVal desc As Integer) As <System.Xml.Serialization.SoapElementAttribute("mycontact-list")> MyContactList()
        ' Array order follows the signature: session handle, auction ids, offset, desc.
        Dim results() As Object = Me.Invoke("doMyContact", New Object() {sessionhandle, auctionidlist, offset, desc})
        Return CType(results(0),MyContactList())
    End Function
    
    ''' <summary>
    ''' Forwards to the five-argument overload with a Nothing user state.
    ''' </summary>
    Public Overloads Sub doMyContactAsync(ByVal sessionhandle As String, ByVal auctionidlist() As Long, ByVal offset As Integer, ByVal desc As Integer)
        Me.doMyContactAsync(sessionhandle, auctionidlist, offset, desc, Nothing)
    End Sub
    
    ''' <summary>
    ''' Shares one cached delegate across all concurrent doMyContact calls; userState is what
    ''' separates their completions.
    ''' </summary>
    Public Overloads Sub doMyContactAsync(ByVal sessionhandle As String, ByVal auctionidlist() As Long, ByVal offset As Integer, ByVal desc As Integer, ByVal userState As Object)
        If (Me.doMyContactOperationCompleted Is Nothing) Then
            Me.doMyContactOperationCompleted = AddressOf Me.OndoMyContactOperationCompleted
        End If
        Me.InvokeAsync("doMyContact", New Object() {sessionhandle, auctionidlist, offset, desc}, Me.doMyContactOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises doMyContactCompleted only when at least one handler is attached.
    ''' </summary>
    Private Sub OndoMyContactOperationCompleted(ByVal arg As Object)
        If (Not (Me.doMyContactCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doMyContactCompleted(Me, New doMyContactCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns the "myfeedback-list" array. The inputs are the session handle, the feedback type,
    ''' paging values offset and desc, and an "items-array" of ids.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#domyfeedback2", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doMyFeedback2(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("feedback-type")> ByVal feedbacktype As String, ByVal offset As Integer, ByVal desc As Integer, <System.Xml.Serialization.SoapElementAttribute("items-array")> ByVal itemsarray() As Long) As <System.Xml.Serialization.SoapElementAttribute("myfeedback-list")> MyFeedbackListStruct2()
        ' itemsarray is the last element here even though it is named "items-array" on the wire.
        ' Position, not name, ties array slots to parameters.
        Dim results() As Object = Me.Invoke("doMyFeedback2", New Object() {sessionhandle, feedbacktype, offset, desc, itemsarray})
        Return CType(results(0),MyFeedbackListStruct2())
    End Function
    
    Public Overloads Sub doMyFeedback2Async(ByVal sessionhandle As String, ByVal feedbacktype As String, ByVal offset As Integer, ByVal desc As Integer, ByVal itemsarray() As Long)
        Me.doMyFeedback2Async(sessionhandle, feedbacktype, offset, desc, itemsarray, Nothing)
    End Sub
    
    ''' <summary>
    ''' Must pass exactly the five inputs the synchronous doMyFeedback2 sends, in the same order.
    ''' </summary>
    Public Overloads Sub doMyFeedback2Async(ByVal sessionhandle As String, ByVal feedbacktype As String, ByVal offset As Integer, ByVal desc As Integer, ByVal itemsarray() As Long, ByVal userState As Object)
        If (Me.doMyFeedback2OperationCompleted Is Nothing) Then
            Me.doMyFeedback2OperationCompleted = AddressOf Me.OndoMyFeedback2OperationCompleted
        End If
        Me.InvokeAsync("doMyFeedback2", New Object() {sessionhandle, feedbacktype, offset, desc, itemsarray}, Me.doMyFeedback2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises doMyFeedback2Completed when the call ends.
    ''' </summary>
    Private Sub OndoMyFeedback2OperationCompleted(ByVal arg As Object)
        If (Not (Me.doMyFeedback2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doMyFeedback2Completed(Me, New doMyFeedback2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same request as doMyFeedback2 plus a trailing "package-element" integer, with the same
    ''' "myfeedback-list" result type.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#domyfeedback2limit", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doMyFeedback2Limit(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("feedback-type")> ByVal feedbacktype As String, ByVal offset As Integer, ByVal desc As Integer, <System.Xml.Serialization.SoapElementAttribute("items-array")> ByVal itemsarray() As Long, <System.Xml.Serialization.SoapElementAttribute("package-element")> ByVal packageelement As Integer) As <System.Xml.Serialization.SoapElementAttribute("myfeedback-list")> MyFeedbackListStruct2()
        ' packageelement is the sixth and last slot, matching its place in the signature.
        Dim results() As Object = Me.Invoke("doMyFeedback2Limit", New Object() {sessionhandle, feedbacktype, offset, desc, itemsarray, packageelement})
        Return CType(results(0),MyFeedbackListStruct2())
    End Function
    
    Public Overloads Sub doMyFeedback2LimitAsync(ByVal sessionhandle As String, ByVal feedbacktype As String, ByVal offset As Integer, ByVal desc As Integer, ByVal itemsarray() As Long, ByVal packageelement As Integer)
        Me.doMyFeedback2LimitAsync(sessionhandle, feedbacktype, offset, desc, itemsarray, packageelement, Nothing)
    End Sub
    
    ''' <summary>
    ''' Calls the service's "doMyFeedback2Limit" operation, not doMyFeedback2, and has its own
    ''' completion delegate and event.
    ''' </summary>
    Public Overloads Sub doMyFeedback2LimitAsync(ByVal sessionhandle As String, ByVal feedbacktype As String, ByVal offset As Integer, ByVal desc As Integer, ByVal itemsarray() As Long, ByVal packageelement As Integer, ByVal userState As Object)
        If (Me.doMyFeedback2LimitOperationCompleted Is Nothing) Then
            Me.doMyFeedback2LimitOperationCompleted = AddressOf Me.OndoMyFeedback2LimitOperationCompleted
        End If
        Me.InvokeAsync("doMyFeedback2Limit", New Object() {sessionhandle, feedbacktype, offset, desc, itemsarray, packageelement}, Me.doMyFeedback2LimitOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises doMyFeedback2LimitCompleted with the wrapped results.
    ''' </summary>
    Private Sub OndoMyFeedback2LimitOperationCompleted(ByVal arg As Object)
        If (Not (Me.doMyFeedback2LimitCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doMyFeedback2LimitCompleted(Me, New doMyFeedback2LimitCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends five inputs and receives three outputs: the "item-id" Long as the result, plus
    ''' "item-info" and "item-is-allegro-standard" through ByRef parameters.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#donewauctionext", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doNewAuctionExt(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, ByVal fields() As FieldsValue, <System.Xml.Serialization.SoapElementAttribute("item-template-id")> ByVal itemtemplateid As Integer, <System.Xml.Serialization.SoapElementAttribute("local-id")> ByVal localid As Integer, <System.Xml.Serialization.SoapElementAttribute("item-template-create")> ByVal itemtemplatecreate As ItemTemplateCreateStruct, <System.Xml.Serialization.SoapElementAttribute("item-info")> ByRef iteminfo As String, <System.Xml.Serialization.SoapElementAttribute("item-is-allegro-standard")> ByRef itemisallegrostandard As Integer) As <System.Xml.Serialization.SoapElementAttribute("item-id")> Long
        ' The two ByRef parameters are outputs only. They are left out of the request array, so
        ' any values the caller puts in them before the call are discarded.
        Dim results() As Object = Me.Invoke("doNewAuctionExt", New Object() {sessionhandle, fields, itemtemplateid, localid, itemtemplatecreate})
        ' Slot 1 is "item-info", the first response part after the return value.
        iteminfo = CType(results(1),String)
        ' Slot 2 is "item-is-allegro-standard". If that slot held Nothing, VB's CType would yield
        ' 0 instead of throwing.
        itemisallegrostandard = CType(results(2),Integer)
        ' Slot 0 is the new "item-id". For a three-part response, slots 0, 1 and 2 map to the
        ' return value, iteminfo and itemisallegrostandard.
        Return CType(results(0),Long)
    End Function
    
    Public Overloads Sub doNewAuctionExtAsync(ByVal sessionhandle As String, ByVal fields() As FieldsValue, ByVal itemtemplateid As Integer, ByVal localid As Integer, ByVal itemtemplatecreate As ItemTemplateCreateStruct)
        Me.doNewAuctionExtAsync(sessionhandle, fields, itemtemplateid, localid, itemtemplatecreate, Nothing)
    End Sub
    
    ''' <summary>
    ''' The async form returns all three outputs together through doNewAuctionExtCompleted rather
    ''' than through ByRef parameters.
    ''' </summary>
    Public Overloads Sub doNewAuctionExtAsync(ByVal sessionhandle As String, ByVal fields() As FieldsValue, ByVal itemtemplateid As Integer, ByVal localid As Integer, ByVal itemtemplatecreate As ItemTemplateCreateStruct, ByVal userState As Object)
        If (Me.doNewAuctionExtOperationCompleted Is Nothing) Then
            Me.doNewAuctionExtOperationCompleted = AddressOf Me.OndoNewAuctionExtOperationCompleted
        End If
        Me.InvokeAsync("doNewAuctionExt", New Object() {sessionhandle, fields, itemtemplateid, localid, itemtemplatecreate}, Me.doNewAuctionExtOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises doNewAuctionExtCompleted. Its results array holds the id, info and standard flag in
    ''' slots 0 to 2.
    ''' </summary>
    Private Sub OndoNewAuctionExtOperationCompleted(ByVal arg As Object)
        If (Not (Me.doNewAuctionExtCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doNewAuctionExtCompleted(Me, New doNewAuctionExtCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes no session handle. It is identified by "country-id" and "webapi-key" and returns a
    ''' "sys-country-status" array.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#doqueryallsysstatus", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doQueryAllSysStatus(<System.Xml.Serialization.SoapElementAttribute("country-id")> ByVal countryid As Integer, <System.Xml.Serialization.SoapElementAttribute("webapi-key")> ByVal webapikey As String) As <System.Xml.Serialization.SoapElementAttribute("sys-country-status")> SysStatusType()
        ' countryid goes first and webapikey second, matching the declared parameter order.
        Dim results() As Object = Me.Invoke("doQueryAllSysStatus", New Object() {countryid, webapikey})
        Return CType(results(0),SysStatusType())
    End Function
    
    Public Overloads Sub doQueryAllSysStatusAsync(ByVal countryid As Integer, ByVal webapikey As String)
        Me.doQueryAllSysStatusAsync(countryid, webapikey, Nothing)
    End Sub
    
    ''' <summary>
    ''' Sends the same two inputs as the synchronous call.
    ''' </summary>
    Public Overloads Sub doQueryAllSysStatusAsync(ByVal countryid As Integer, ByVal webapikey As String, ByVal userState As Object)
        If (Me.doQueryAllSysStatusOperationCompleted Is Nothing) Then
            Me.doQueryAllSysStatusOperationCompleted = AddressOf Me.OndoQueryAllSysStatusOperationCompleted
        End If
        Me.InvokeAsync("doQueryAllSysStatus", New Object() {countryid, webapikey}, Me.doQueryAllSysStatusOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises doQueryAllSysStatusCompleted when the call ends.
    ''' </summary>
    Private Sub OndoQueryAllSysStatusOperationCompleted(ByVal arg As Object)
        If (Not (Me.doQueryAllSysStatusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doQueryAllSysStatusCompleted(Me, New doQueryAllSysStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' sysvar has no SoapElement attribute and is sent under its own name. The response carries an
    ''' "info" string as the result and a "ver-key" Long through ByRef.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#doquerysysstatus", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doQuerySysStatus(ByVal sysvar As Integer, <System.Xml.Serialization.SoapElementAttribute("country-id")> ByVal countryid As Integer, <System.Xml.Serialization.SoapElementAttribute("webapi-key")> ByVal webapikey As String, <System.Xml.Serialization.SoapElementAttribute("ver-key")> ByRef verkey As Long) As <System.Xml.Serialization.SoapElementAttribute("info")> String
        ' verkey is not part of the request; only sysvar, countryid and webapikey are sent, in
        ' that order.
        Dim results() As Object = Me.Invoke("doQuerySysStatus", New Object() {sysvar, countryid, webapikey})
        ' Slot 1 holds "ver-key", copied into the caller's variable before returning.
        verkey = CType(results(1),Long)
        ' Slot 0 is the "info" string.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub doQuerySysStatusAsync(ByVal sysvar As Integer, ByVal countryid As Integer, ByVal webapikey As String)
        Me.doQuerySysStatusAsync(sysvar, countryid, webapikey, Nothing)
    End Sub
    
    ''' <summary>
    ''' In the async path, verkey arrives inside the Completed event's results instead of through a
    ''' ByRef parameter.
    ''' </summary>
    Public Overloads Sub doQuerySysStatusAsync(ByVal sysvar As Integer, ByVal countryid As Integer, ByVal webapikey As String, ByVal userState As Object)
        If (Me.doQuerySysStatusOperationCompleted Is Nothing) Then
            Me.doQuerySysStatusOperationCompleted = AddressOf Me.OndoQuerySysStatusOperationCompleted
        End If
        Me.InvokeAsync("doQuerySysStatus", New Object() {sysvar, countryid, webapikey}, Me.doQuerySysStatusOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises doQuerySysStatusCompleted, the last of the completion handlers, each of which follows
    ''' this same check, cast and raise sequence.
    ''' </summary>
    Private Sub OndoQuerySysStatusOperationCompleted(ByVal arg As Object)
        If (Not (Me.doQuerySysStatusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doQuerySysStatusCompleted(Me, New doQuerySysStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
