' Client-side SOAP proxy members for a set of remote operations in the urn:AllegroWebApi
' namespace, each exposed as a blocking call and as an event-based asynchronous call. The blocking
' function puts its inputs into an object array in declared order and passes it to the inherited
' Invoke. It then unpacks the returned array: slot 0 is the return value, and later slots fill the
' ByRef parameters in the order they are declared. Each async overload pair lazily caches a
' SendOrPostCallback in a private field and hands it to InvokeAsync. When the call finishes, the
' matching private handler wraps the InvokeCompletedEventArgs in a typed completed-event args
' object and raises the event, but only if a handler is attached. Operation names are passed as
' strings and must equal the public method names, because Invoke finds the attributed method by
' that name.
Option Strict Off
Option Explicit On


Partial Public Class AllegroWebApiService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' One cached completion delegate per operation. Each starts as Nothing, is assigned on the
    ''' first async call of its operation, and is then reused for every later call. Concurrent
    ''' pending calls of one operation therefore share one handler and can be told apart only by
    ''' their userState.
    ''' </summary>
    Private doGetSellFormFieldsForCategoryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetSellFormFieldsLimitOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetSellRatingReasonsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetServiceInfoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetServiceInfoCategoriesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetServiceTemplatesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetSessionHandleForWidgetOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetShipmentDataOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' RPC-style SOAP binding: the request uses the action string shown, and both request and
    ''' response elements live in urn:AllegroWebApi. The SoapElement names on the parameters set the
    ''' hyphenated wire element names, so renaming a VB parameter that carries one does not change
    ''' the message.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetsellformfieldsforcategory", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetSellFormFieldsForCategory(<System.Xml.Serialization.SoapElementAttribute("webapi-key")> ByVal webapikey As String, <System.Xml.Serialization.SoapElementAttribute("country-id")> ByVal countryid As Integer, <System.Xml.Serialization.SoapElementAttribute("category-id")> ByVal categoryid As Integer) As <System.Xml.Serialization.SoapElementAttribute("sell-form-fields-for-category")> SellFormFieldsForCategoryStruct
        ' The array order must match the declared parameter order, because Invoke serializes the
        ' values positionally against the attributed method's signature. A SOAP fault surfaces as
        ' an exception thrown from Invoke, and nothing is returned.
        Dim results() As Object = Me.Invoke("doGetSellFormFieldsForCategory", New Object() {webapikey, countryid, categoryid})
        ' Slot 0 holds the deserialized return element; the cast fails at run time if the reply
        ' carries a different type.
        Return CType(results(0),SellFormFieldsForCategoryStruct)
    End Function
    
    ''' <summary>
    ''' Starts the call with no userState, so the completion handler sees Nothing in UserState and
    ''' cannot tell overlapping calls apart by it.
    ''' </summary>
    Public Overloads Sub doGetSellFormFieldsForCategoryAsync(ByVal webapikey As String, ByVal countryid As Integer, ByVal categoryid As Integer)
        Me.doGetSellFormFieldsForCategoryAsync(webapikey, countryid, categoryid, Nothing)
    End Sub
    
    Public Overloads Sub doGetSellFormFieldsForCategoryAsync(ByVal webapikey As String, ByVal countryid As Integer, ByVal categoryid As Integer, ByVal userState As Object)
        ' Lazy binding: the first async call creates the delegate, and later calls reuse the same
        ' instance instead of allocating a new one.
        If (Me.doGetSellFormFieldsForCategoryOperationCompleted Is Nothing) Then
            Me.doGetSellFormFieldsForCategoryOperationCompleted = AddressOf Me.OndoGetSellFormFieldsForCategoryOperationCompleted
        End If
        ' Returns at once. Completion is posted through the callback using the synchronization
        ' context captured when the call starts, so a call begun on a UI thread is completed on
        ' that thread.
        Me.InvokeAsync("doGetSellFormFieldsForCategory", New Object() {webapikey, countryid, categoryid}, Me.doGetSellFormFieldsForCategoryOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the base InvokeCompletedEventArgs typed as Object, which is what InvokeAsync passes
    ''' to its callback.
    ''' </summary>
    Private Sub OndoGetSellFormFieldsForCategoryOperationCompleted(ByVal arg As Object)
        ' The field ending in CompletedEvent is the hidden delegate field that Visual Basic
        ' creates for the event of the same name. When no handler is attached, the outcome,
        ' including any error, is silently dropped.
        If (Not (Me.doGetSellFormFieldsForCategoryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied unchanged into the
            ' operation-specific args, and this proxy instance is passed as the sender.
            RaiseEvent doGetSellFormFieldsForCategoryCompleted(Me, New doGetSellFormFieldsForCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' offset has no SoapElement attribute, so its wire element name comes from the parameter name
    ''' itself, and renaming that parameter changes the request. The three ByRef parameters are
    ''' reply-only values.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetsellformfieldslimit", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetSellFormFieldsLimit(<System.Xml.Serialization.SoapElementAttribute("country-code")> ByVal countrycode As Integer, <System.Xml.Serialization.SoapElementAttribute("local-version")> ByVal localversion As Long, <System.Xml.Serialization.SoapElementAttribute("webapi-key")> ByVal webapikey As String, ByVal offset As Integer, <System.Xml.Serialization.SoapElementAttribute("package-element")> ByVal packageelement As Integer, <System.Xml.Serialization.SoapElementAttribute("ver-key")> ByRef verkey As Long, <System.Xml.Serialization.SoapElementAttribute("ver-str")> ByRef verstr As String, <System.Xml.Serialization.SoapElementAttribute("form-fields-count")> ByRef formfieldscount As Integer) As <System.Xml.Serialization.SoapElementAttribute("sell-form-fields")> SellFormType()
        ' Only the five inputs are sent. verkey, verstr and formfieldscount are left out of the
        ' request, so whatever the caller passes in for them is ignored.
        Dim results() As Object = Me.Invoke("doGetSellFormFieldsLimit", New Object() {countrycode, localversion, webapikey, offset, packageelement})
        ' Outputs follow the return value in the order the ByRef parameters are declared: index 1
        ' is verkey, 2 is verstr and 3 is formfieldscount. They are assigned one by one, so a
        ' failed cast at index 2 or 3 leaves the earlier ByRef arguments already overwritten.
        verkey = CType(results(1),Long)
        verstr = CType(results(2),String)
        formfieldscount = CType(results(3),Integer)
        ' The field array is returned only after all three outputs have been written back to the
        ' caller's variables.
        Return CType(results(0),SellFormType())
    End Function
    
    ''' <summary>
    ''' The async form has no output parameters. Version key, version string and field count reach
    ''' the caller only through the completed event's Results array, alongside the field array.
    ''' </summary>
    Public Overloads Sub doGetSellFormFieldsLimitAsync(ByVal countrycode As Integer, ByVal localversion As Long, ByVal webapikey As String, ByVal offset As Integer, ByVal packageelement As Integer)
        Me.doGetSellFormFieldsLimitAsync(countrycode, localversion, webapikey, offset, packageelement, Nothing)
    End Sub
    
    Public Overloads Sub doGetSellFormFieldsLimitAsync(ByVal countrycode As Integer, ByVal localversion As Long, ByVal webapikey As String, ByVal offset As Integer, ByVal packageelement As Integer, ByVal userState As Object)
        If (Me.doGetSellFormFieldsLimitOperationCompleted Is Nothing) Then
            Me.doGetSellFormFieldsLimitOperationCompleted = AddressOf Me.OndoGetSellFormFieldsLimitOperationCompleted
        End If
        ' The request array must list the same five values, in the same order, as the blocking
        ' call sends.
        Me.InvokeAsync("doGetSellFormFieldsLimit", New Object() {countrycode, localversion, webapikey, offset, packageelement}, Me.doGetSellFormFieldsLimitOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetSellFormFieldsLimitOperationCompleted(ByVal arg As Object)
        ' Drops the result when nobody has subscribed to doGetSellFormFieldsLimitCompleted.
        If (Not (Me.doGetSellFormFieldsLimitCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetSellFormFieldsLimitCompleted(Me, New doGetSellFormFieldsLimitCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetsellratingreasons", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetSellRatingReasons(<System.Xml.Serialization.SoapElementAttribute("webapi-key")> ByVal webapikey As String, <System.Xml.Serialization.SoapElementAttribute("country-code")> ByVal countrycode As Integer) As <System.Xml.Serialization.SoapElementAttribute("sell-rating-info")> SellRatingInfoStruct()
        ' The key comes first and the country code second, the reverse of the service-info calls
        ' below, so this array must keep that order.
        Dim results() As Object = Me.Invoke("doGetSellRatingReasons", New Object() {webapikey, countrycode})
        Return CType(results(0),SellRatingInfoStruct())
    End Function
    
    Public Overloads Sub doGetSellRatingReasonsAsync(ByVal webapikey As String, ByVal countrycode As Integer)
        Me.doGetSellRatingReasonsAsync(webapikey, countrycode, Nothing)
    End Sub
    
    ''' <summary>
    ''' This overload carries the full flow: it binds the callback once and then starts the call
    ''' tagged with userState.
    ''' </summary>
    Public Overloads Sub doGetSellRatingReasonsAsync(ByVal webapikey As String, ByVal countrycode As Integer, ByVal userState As Object)
        If (Me.doGetSellRatingReasonsOperationCompleted Is Nothing) Then
            Me.doGetSellRatingReasonsOperationCompleted = AddressOf Me.OndoGetSellRatingReasonsOperationCompleted
        End If
        Me.InvokeAsync("doGetSellRatingReasons", New Object() {webapikey, countrycode}, Me.doGetSellRatingReasonsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs on the context captured at start and re-raises the outcome as
    ''' doGetSellRatingReasonsCompleted.
    ''' </summary>
    Private Sub OndoGetSellRatingReasonsOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetSellRatingReasonsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetSellRatingReasonsCompleted(Me, New doGetSellRatingReasonsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetserviceinfo", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetServiceInfo(<System.Xml.Serialization.SoapElementAttribute("country-code")> ByVal countrycode As Integer, <System.Xml.Serialization.SoapElementAttribute("an-cat-id")> ByVal ancatid As Integer, <System.Xml.Serialization.SoapElementAttribute("an-it-date")> ByVal anitdate As Long, <System.Xml.Serialization.SoapElementAttribute("an-it-id")> ByVal anitid As Integer, <System.Xml.Serialization.SoapElementAttribute("webapi-key")> ByVal webapikey As String) As <System.Xml.Serialization.SoapElementAttribute("service-info-items-list")> ServiceInfoStruct()
        ' ancatid and anitid are both Integer, so swapping them in this array would still compile
        ' but send each value under the other's element name. Keep the array aligned with the
        ' signature.
        Dim results() As Object = Me.Invoke("doGetServiceInfo", New Object() {countrycode, ancatid, anitdate, anitid, webapikey})
        Return CType(results(0),ServiceInfoStruct())
    End Function
    
    ''' <summary>
    ''' Same five inputs as the blocking call, in the same order, with Nothing supplied as
    ''' userState.
    ''' </summary>
    Public Overloads Sub doGetServiceInfoAsync(ByVal countrycode As Integer, ByVal ancatid As Integer, ByVal anitdate As Long, ByVal anitid As Integer, ByVal webapikey As String)
        Me.doGetServiceInfoAsync(countrycode, ancatid, anitdate, anitid, webapikey, Nothing)
    End Sub
    
    Public Overloads Sub doGetServiceInfoAsync(ByVal countrycode As Integer, ByVal ancatid As Integer, ByVal anitdate As Long, ByVal anitid As Integer, ByVal webapikey As String, ByVal userState As Object)
        If (Me.doGetServiceInfoOperationCompleted Is Nothing) Then
            Me.doGetServiceInfoOperationCompleted = AddressOf Me.OndoGetServiceInfoOperationCompleted
        End If
        ' The argument array here duplicates the blocking call's array and must change together
        ' with it.
        Me.InvokeAsync("doGetServiceInfo", New Object() {countrycode, ancatid, anitdate, anitid, webapikey}, Me.doGetServiceInfoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards completion of the service-info call to subscribers of doGetServiceInfoCompleted.
    ''' </summary>
    Private Sub OndoGetServiceInfoOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetServiceInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetServiceInfoCompleted(Me, New doGetServiceInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetserviceinfocategories", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetServiceInfoCategories(<System.Xml.Serialization.SoapElementAttribute("country-code")> ByVal countrycode As Integer, <System.Xml.Serialization.SoapElementAttribute("webapi-key")> ByVal webapikey As String) As <System.Xml.Serialization.SoapElementAttribute("service-info-cats-list")> ServiceInfoCatStruct()
        ' Country code comes before the key here; the array follows the declared order.
        Dim results() As Object = Me.Invoke("doGetServiceInfoCategories", New Object() {countrycode, webapikey})
        Return CType(results(0),ServiceInfoCatStruct())
    End Function
    
    Public Overloads Sub doGetServiceInfoCategoriesAsync(ByVal countrycode As Integer, ByVal webapikey As String)
        Me.doGetServiceInfoCategoriesAsync(countrycode, webapikey, Nothing)
    End Sub
    
    ''' <summary>
    ''' Uses its own cached callback field, so completions of this operation never reach another
    ''' operation's handler.
    ''' </summary>
    Public Overloads Sub doGetServiceInfoCategoriesAsync(ByVal countrycode As Integer, ByVal webapikey As String, ByVal userState As Object)
        If (Me.doGetServiceInfoCategoriesOperationCompleted Is Nothing) Then
            Me.doGetServiceInfoCategoriesOperationCompleted = AddressOf Me.OndoGetServiceInfoCategoriesOperationCompleted
        End If
        Me.InvokeAsync("doGetServiceInfoCategories", New Object() {countrycode, webapikey}, Me.doGetServiceInfoCategoriesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises doGetServiceInfoCategoriesCompleted only when a handler is attached.
    ''' </summary>
    Private Sub OndoGetServiceInfoCategoriesOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetServiceInfoCategoriesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetServiceInfoCategoriesCompleted(Me, New doGetServiceInfoCategoriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetservicetemplates", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetServiceTemplates(<System.Xml.Serialization.SoapElementAttribute("country-code")> ByVal countrycode As Integer, <System.Xml.Serialization.SoapElementAttribute("webapi-key")> ByVal webapikey As String) As <System.Xml.Serialization.SoapElementAttribute("templates-array")> TemplateInfoType()
        ' Same two-input shape as doGetServiceInfoCategories. To add a similar operation, the
        ' attribute action, the Invoke name string and the result cast must all change together.
        Dim results() As Object = Me.Invoke("doGetServiceTemplates", New Object() {countrycode, webapikey})
        Return CType(results(0),TemplateInfoType())
    End Function
    
    Public Overloads Sub doGetServiceTemplatesAsync(ByVal countrycode As Integer, ByVal webapikey As String)
        Me.doGetServiceTemplatesAsync(countrycode, webapikey, Nothing)
    End Sub
    
    ''' <summary>
    ''' Binds the templates callback on first use, then starts the call.
    ''' </summary>
    Public Overloads Sub doGetServiceTemplatesAsync(ByVal countrycode As Integer, ByVal webapikey As String, ByVal userState As Object)
        If (Me.doGetServiceTemplatesOperationCompleted Is Nothing) Then
            Me.doGetServiceTemplatesOperationCompleted = AddressOf Me.OndoGetServiceTemplatesOperationCompleted
        End If
        Me.InvokeAsync("doGetServiceTemplates", New Object() {countrycode, webapikey}, Me.doGetServiceTemplatesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises doGetServiceTemplatesCompleted with this proxy as sender.
    ''' </summary>
    Private Sub OndoGetServiceTemplatesOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetServiceTemplatesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetServiceTemplatesCompleted(Me, New doGetServiceTemplatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetsessionhandleforwidget", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetSessionHandleForWidget(<System.Xml.Serialization.SoapElementAttribute("webapi-key")> ByVal webapikey As String, <System.Xml.Serialization.SoapElementAttribute("country-code")> ByVal countrycode As Integer, <System.Xml.Serialization.SoapElementAttribute("server-time")> ByRef servertime As Long) As <System.Xml.Serialization.SoapElementAttribute("session-handle")> String
        ' servertime is reply-only and is not part of the request array.
        Dim results() As Object = Me.Invoke("doGetSessionHandleForWidget", New Object() {webapikey, countrycode})
        ' The server time is read from slot 1 and written to the caller's variable before the
        ' session handle string in slot 0 is returned.
        servertime = CType(results(1),Long)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Async callers receive the server time only through the completed event's Results, not
    ''' through a ByRef argument.
    ''' </summary>
    Public Overloads Sub doGetSessionHandleForWidgetAsync(ByVal webapikey As String, ByVal countrycode As Integer)
        Me.doGetSessionHandleForWidgetAsync(webapikey, countrycode, Nothing)
    End Sub
    
    Public Overloads Sub doGetSessionHandleForWidgetAsync(ByVal webapikey As String, ByVal countrycode As Integer, ByVal userState As Object)
        If (Me.doGetSessionHandleForWidgetOperationCompleted Is Nothing) Then
            Me.doGetSessionHandleForWidgetOperationCompleted = AddressOf Me.OndoGetSessionHandleForWidgetOperationCompleted
        End If
        Me.InvokeAsync("doGetSessionHandleForWidget", New Object() {webapikey, countrycode}, Me.doGetSessionHandleForWidgetOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Drops the session-handle result when no handler is attached to
    ''' doGetSessionHandleForWidgetCompleted.
    ''' </summary>
    Private Sub OndoGetSessionHandleForWidgetOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetSessionHandleForWidgetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetSessionHandleForWidgetCompleted(Me, New doGetSessionHandleForWidgetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetshipmentdata", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetShipmentData(<System.Xml.Serialization.SoapElementAttribute("country-id")> ByVal countryid As Integer, <System.Xml.Serialization.SoapElementAttribute("webapi-key")> ByVal webapikey As String, <System.Xml.Serialization.SoapElementAttribute("local-version")> ByRef localversion As Long) As <System.Xml.Serialization.SoapElementAttribute("shipment-data-list")> ShipmentDataStruct()
        ' localversion is ByRef here but is not sent; the caller's incoming value is ignored. In
        ' doGetSellFormFieldsLimit, by contrast, local-version is an input.
        Dim results() As Object = Me.Invoke("doGetShipmentData", New Object() {countryid, webapikey})
        ' The value in slot 1 replaces the caller's localversion before the shipment list is
        ' returned.
        localversion = CType(results(1),Long)
        Return CType(results(0),ShipmentDataStruct())
    End Function
    
    Public Overloads Sub doGetShipmentDataAsync(ByVal countryid As Integer, ByVal webapikey As String)
        Me.doGetShipmentDataAsync(countryid, webapikey, Nothing)
    End Sub
    
    ''' <summary>
    ''' The async variant sends the same two inputs; the version value comes back only in the
    ''' event's Results.
    ''' </summary>
    Public Overloads Sub doGetShipmentDataAsync(ByVal countryid As Integer, ByVal webapikey As String, ByVal userState As Object)
        If (Me.doGetShipmentDataOperationCompleted Is Nothing) Then
            Me.doGetShipmentDataOperationCompleted = AddressOf Me.OndoGetShipmentDataOperationCompleted
        End If
        Me.InvokeAsync("doGetShipmentData", New Object() {countryid, webapikey}, Me.doGetShipmentDataOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises doGetShipmentDataCompleted with the base args copied into the typed args.
    ''' </summary>
    Private Sub OndoGetShipmentDataOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetShipmentDataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetShipmentDataCompleted(Me, New doGetShipmentDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetshipmentdataforrelateditems", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetShipmentDataForRelatedItems(<System.Xml.Serialization.SoapElementAttribute("session-id")> ByVal sessionid As String, <System.Xml.Serialization.SoapElementAttribute("item-ids")> ByVal itemids() As Long) As <System.Xml.Serialization.SoapElementAttribute("related-items-shipment-data")> RelatedItemsShipmentDataStruct
        ' itemids is passed unchanged as a single array element, so Nothing or an empty array goes
        ' to the serializer as-is. Unlike the other calls here, this one takes a session
        ' identifier rather than a country and key.
        Dim results() As Object = Me.Invoke("doGetShipmentDataForRelatedItems", New Object() {sessionid, itemids})
        Return CType(results(0),RelatedItemsShipmentDataStruct)
    End Function
    
    ''' <summary>
    ''' Starts the related-items call without userState by forwarding Nothing to the overload that
    ''' accepts one.
    ''' </summary>
    Public Overloads Sub doGetShipmentDataForRelatedItemsAsync(ByVal sessionid As String, ByVal itemids() As Long)
        Me.doGetShipmentDataForRelatedItemsAsync(sessionid, itemids, Nothing)
    End Sub
    
End Class
