' Wraps a set of remote SOAP RPC operations as methods on a client proxy that inherits
' SoapHttpClientProtocol. Each synchronous function packs its ByVal arguments into an object
' array, calls Invoke with the operation's name, and unpacks the returned array. Element 0 is the
' return value, and any later elements fill the ByRef outputs in declaration order. Each Async
' pair funnels into a userState overload that lazily stores a SendOrPostCallback pointing at a
' private On…OperationCompleted handler and passes it to InvokeAsync. When the call ends, that
' handler wraps the InvokeCompletedEventArgs in a typed event-args object and raises the matching
' Completed event, but only when a handler is attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class AllegroWebApiService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Completion delegate handed to InvokeAsync by doGetCatsDataCountAsync. It stays Nothing until
    ''' the first async call, then the same delegate is reused for every later call on this proxy
    ''' instance.
    ''' </summary>
    Private doGetCatsDataCountOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Same lazily created completion delegate, here bound to
    ''' OndoGetCatsDataLimitOperationCompleted on the first doGetCatsDataLimitAsync call.
    ''' </summary>
    Private doGetCatsDataLimitOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetCountriesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetDealsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetFavouriteCategoriesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetFavouriteSellersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetFeedbackOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Like the fields above, each of these delegates belongs to one operation and is shared by all
    ''' async calls of that operation on this instance.
    ''' </summary>
    Private doGetFilledPostBuyFormsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Receives the completion of an async doGetCatsData call. The argument is typed Object only
    ''' because SendOrPostCallback requires that signature; it is always cast back to
    ''' InvokeCompletedEventArgs.
    ''' </summary>
    Private Sub OndoGetCatsDataOperationCompleted(ByVal arg As Object)
        ' doGetCatsDataCompletedEvent is the backing delegate VB keeps for the event, and it is
        ' Nothing while no handler is attached. The condition reads as Not (x Is Nothing), so no
        ' args object is built when nobody would receive it.
        If (Not (Me.doGetCatsDataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState pass through unchanged. A failed or
            ' cancelled call is reported through these values rather than by an exception thrown
            ' here.
            RaiseEvent doGetCatsDataCompleted(Me, New doGetCatsDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same completion pattern for doGetCatsDataCount. Its Results array holds the count at index
    ''' 0, then ver-key and ver-str, in the same order the synchronous form unpacks them.
    ''' </summary>
    Private Sub OndoGetCatsDataCountOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetCatsDataCountCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetCatsDataCountCompleted(Me, New doGetCatsDataCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Completion handler for doGetCatsDataLimitAsync. Its Results carry the category array at
    ''' index 0, followed by the version outputs.
    ''' </summary>
    Private Sub OndoGetCatsDataLimitOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetCatsDataLimitCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetCatsDataLimitCompleted(Me, New doGetCatsDataLimitCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Completion handler for doGetCountriesAsync. That operation has no ByRef outputs, so Results
    ''' holds only the country array.
    ''' </summary>
    Private Sub OndoGetCountriesOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetCountriesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetCountriesCompleted(Me, New doGetCountriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    Private Sub OndoGetDealsOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetDealsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetDealsCompleted(Me, New doGetDealsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    Private Sub OndoGetFavouriteCategoriesOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetFavouriteCategoriesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetFavouriteCategoriesCompleted(Me, New doGetFavouriteCategoriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    Private Sub OndoGetFavouriteSellersOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetFavouriteSellersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetFavouriteSellersCompleted(Me, New doGetFavouriteSellersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Completion handler for doGetFeedbackAsync. Results index 0 is the feedback list and index 1
    ''' is the total feedback count.
    ''' </summary>
    Private Sub OndoGetFeedbackOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetFeedbackCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetFeedbackCompleted(Me, New doGetFeedbackCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Completion handler for doGetFilledPostBuyFormsAsync. Results holds a single struct rather
    ''' than an array.
    ''' </summary>
    Private Sub OndoGetFilledPostBuyFormsOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetFilledPostBuyFormsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetFilledPostBuyFormsCompleted(Me, New doGetFilledPostBuyFormsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetcatsdatacount", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetCatsDataCount(<System.Xml.Serialization.SoapElementAttribute("country-id")> ByVal countryid As Integer, <System.Xml.Serialization.SoapElementAttribute("local-version")> ByVal localversion As Long, <System.Xml.Serialization.SoapElementAttribute("webapi-key")> ByVal webapikey As String, <System.Xml.Serialization.SoapElementAttribute("ver-key")> ByRef verkey As Long, <System.Xml.Serialization.SoapElementAttribute("ver-str")> ByRef verstr As String) As <System.Xml.Serialization.SoapElementAttribute("cats-count")> Integer
        ' Only the three ByVal arguments are sent, in declaration order; the ByRef verkey and
        ' verstr are filled from the response instead. The string must equal this function's name,
        ' because Invoke looks up this method's SOAP attributes by that name.
        Dim results() As Object = Me.Invoke("doGetCatsDataCount", New Object() {countryid, localversion, webapikey})
        ' Outputs follow the return value in the results array. For example, a response unpacked
        ' as {42, 7, s} returns 42 as cats-count, sets verkey to 7 and sets verstr to s.
        verkey = CType(results(1),Long)
        verstr = CType(results(2),String)
        ' The cast comes last so that both ByRef outputs are already assigned when the function
        ' returns. CType of Nothing to Integer yields 0.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub doGetCatsDataCountAsync(ByVal countryid As Integer, ByVal localversion As Long, ByVal webapikey As String)
        ' Supplies Nothing as userState, so the completion event's UserState is Nothing and
        ' concurrent calls cannot be told apart by it.
        Me.doGetCatsDataCountAsync(countryid, localversion, webapikey, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doGetCatsDataCountAsync(ByVal countryid As Integer, ByVal localversion As Long, ByVal webapikey As String, ByVal userState As Object)
        ' Creates the callback only once per instance; later calls reuse the stored delegate.
        If (Me.doGetCatsDataCountOperationCompleted Is Nothing) Then
            Me.doGetCatsDataCountOperationCompleted = AddressOf Me.OndoGetCatsDataCountOperationCompleted
        End If
        ' Returns at once; the reply reaches OndoGetCatsDataCountOperationCompleted. The ver-key
        ' and ver-str values that the synchronous form returns through ByRef arrive here as extra
        ' entries in the event args' Results array.
        Me.InvokeAsync("doGetCatsDataCount", New Object() {countryid, localversion, webapikey}, Me.doGetCatsDataCountOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetcatsdatalimit", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetCatsDataLimit(<System.Xml.Serialization.SoapElementAttribute("country-id")> ByVal countryid As Integer, <System.Xml.Serialization.SoapElementAttribute("local-version")> ByVal localversion As Long, <System.Xml.Serialization.SoapElementAttribute("webapi-key")> ByVal webapikey As String, ByVal offset As Integer, <System.Xml.Serialization.SoapElementAttribute("package-element")> ByVal packageelement As Integer, <System.Xml.Serialization.SoapElementAttribute("ver-key")> ByRef verkey As Long, <System.Xml.Serialization.SoapElementAttribute("ver-str")> ByRef verstr As String) As <System.Xml.Serialization.SoapElementAttribute("cats-list")> CatInfoType()
        ' offset carries no SoapElementAttribute, so its element name is the parameter name
        ' itself, unlike the hyphenated names of the other arguments. offset and packageelement
        ' are sent after the key, in this order.
        Dim results() As Object = Me.Invoke("doGetCatsDataLimit", New Object() {countryid, localversion, webapikey, offset, packageelement})
        verkey = CType(results(1),Long)
        verstr = CType(results(2),String)
        ' Read after both version outputs are set. If the response carries no list, the cast gives
        ' Nothing rather than an empty array.
        Return CType(results(0),CatInfoType())
    End Function
    
    '''<remarks/>
    Public Overloads Sub doGetCatsDataLimitAsync(ByVal countryid As Integer, ByVal localversion As Long, ByVal webapikey As String, ByVal offset As Integer, ByVal packageelement As Integer)
        ' Convenience overload that forwards all five request values with a Nothing userState.
        Me.doGetCatsDataLimitAsync(countryid, localversion, webapikey, offset, packageelement, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doGetCatsDataLimitAsync(ByVal countryid As Integer, ByVal localversion As Long, ByVal webapikey As String, ByVal offset As Integer, ByVal packageelement As Integer, ByVal userState As Object)
        If (Me.doGetCatsDataLimitOperationCompleted Is Nothing) Then
            Me.doGetCatsDataLimitOperationCompleted = AddressOf Me.OndoGetCatsDataLimitOperationCompleted
        End If
        ' The argument array must match the synchronous call exactly in count and order, because
        ' both use the same SOAP method description looked up by name.
        Me.InvokeAsync("doGetCatsDataLimit", New Object() {countryid, localversion, webapikey, offset, packageelement}, Me.doGetCatsDataLimitOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetcountries", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetCountries(<System.Xml.Serialization.SoapElementAttribute("country-code")> ByVal countrycode As Integer, <System.Xml.Serialization.SoapElementAttribute("webapi-key")> ByVal webapikey As String) As <System.Xml.Serialization.SoapElementAttribute("country-array")> CountryInfoType()
        ' Only two request values and no ByRef outputs, so only results(0) is read.
        Dim results() As Object = Me.Invoke("doGetCountries", New Object() {countrycode, webapikey})
        Return CType(results(0),CountryInfoType())
    End Function
    
    '''<remarks/>
    Public Overloads Sub doGetCountriesAsync(ByVal countrycode As Integer, ByVal webapikey As String)
        ' Forwards to the userState overload with Nothing.
        Me.doGetCountriesAsync(countrycode, webapikey, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doGetCountriesAsync(ByVal countrycode As Integer, ByVal webapikey As String, ByVal userState As Object)
        If (Me.doGetCountriesOperationCompleted Is Nothing) Then
            Me.doGetCountriesOperationCompleted = AddressOf Me.OndoGetCountriesOperationCompleted
        End If
        ' Lazily binds OndoGetCountriesOperationCompleted on first use, then starts the call
        ' without blocking.
        Me.InvokeAsync("doGetCountries", New Object() {countrycode, webapikey}, Me.doGetCountriesOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetdeals", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetDeals(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("item-id")> ByVal itemid As Long, <System.Xml.Serialization.SoapElementAttribute("buyer-id")> ByVal buyerid As Integer) As <System.Xml.Serialization.SoapElementAttribute("deals-list")> DealsStruct()
        ' The session handle, item id and buyer id are sent in declaration order, and the deals
        ' array comes back at index 0.
        Dim results() As Object = Me.Invoke("doGetDeals", New Object() {sessionhandle, itemid, buyerid})
        Return CType(results(0),DealsStruct())
    End Function
    
    '''<remarks/>
    Public Overloads Sub doGetDealsAsync(ByVal sessionhandle As String, ByVal itemid As Long, ByVal buyerid As Integer)
        ' Forwards with a Nothing userState.
        Me.doGetDealsAsync(sessionhandle, itemid, buyerid, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doGetDealsAsync(ByVal sessionhandle As String, ByVal itemid As Long, ByVal buyerid As Integer, ByVal userState As Object)
        If (Me.doGetDealsOperationCompleted Is Nothing) Then
            Me.doGetDealsOperationCompleted = AddressOf Me.OndoGetDealsOperationCompleted
        End If
        ' Completion is raised through OndoGetDealsOperationCompleted with the deals array in
        ' Results(0).
        Me.InvokeAsync("doGetDeals", New Object() {sessionhandle, itemid, buyerid}, Me.doGetDealsOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetfavouritecategories", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetFavouriteCategories(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String) As <System.Xml.Serialization.SoapElementAttribute("s-favourite-categories-list")> FavouritesCategoriesStruct()
        ' The only request value is the session handle, and the result is the favourite-categories
        ' array.
        Dim results() As Object = Me.Invoke("doGetFavouriteCategories", New Object() {sessionhandle})
        Return CType(results(0),FavouritesCategoriesStruct())
    End Function
    
    '''<remarks/>
    Public Overloads Sub doGetFavouriteCategoriesAsync(ByVal sessionhandle As String)
        Me.doGetFavouriteCategoriesAsync(sessionhandle, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doGetFavouriteCategoriesAsync(ByVal sessionhandle As String, ByVal userState As Object)
        If (Me.doGetFavouriteCategoriesOperationCompleted Is Nothing) Then
            Me.doGetFavouriteCategoriesOperationCompleted = AddressOf Me.OndoGetFavouriteCategoriesOperationCompleted
        End If
        ' Starts the call asynchronously; the reply is reported through
        ' doGetFavouriteCategoriesCompleted.
        Me.InvokeAsync("doGetFavouriteCategories", New Object() {sessionhandle}, Me.doGetFavouriteCategoriesOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetfavouritesellers", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetFavouriteSellers(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String) As <System.Xml.Serialization.SoapElementAttribute("s-favourite-sellers-list")> FavouritesSellersStruct()
        ' Same single-argument shape as doGetFavouriteCategories, returning the favourite-sellers
        ' array.
        Dim results() As Object = Me.Invoke("doGetFavouriteSellers", New Object() {sessionhandle})
        Return CType(results(0),FavouritesSellersStruct())
    End Function
    
    '''<remarks/>
    Public Overloads Sub doGetFavouriteSellersAsync(ByVal sessionhandle As String)
        Me.doGetFavouriteSellersAsync(sessionhandle, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doGetFavouriteSellersAsync(ByVal sessionhandle As String, ByVal userState As Object)
        If (Me.doGetFavouriteSellersOperationCompleted Is Nothing) Then
            Me.doGetFavouriteSellersOperationCompleted = AddressOf Me.OndoGetFavouriteSellersOperationCompleted
        End If
        ' Completion flows through OndoGetFavouriteSellersOperationCompleted, which raises only
        ' when a handler is attached.
        Me.InvokeAsync("doGetFavouriteSellers", New Object() {sessionhandle}, Me.doGetFavouriteSellersOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetfeedback", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetFeedback(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("feedback-from")> ByVal feedbackfrom As Integer, <System.Xml.Serialization.SoapElementAttribute("feedback-to")> ByVal feedbackto As Integer, <System.Xml.Serialization.SoapElementAttribute("feedback-offset")> ByVal feedbackoffset As Integer, <System.Xml.Serialization.SoapElementAttribute("feedback-kind-list")> ByVal feedbackkindlist As String, <System.Xml.Serialization.SoapElementAttribute("feedback-count")> ByRef feedbackcount As Integer) As <System.Xml.Serialization.SoapElementAttribute("feedback-list")> FeedbackList()
        ' Five request values are sent; the ByRef feedbackcount is excluded because it is read
        ' from the response.
        Dim results() As Object = Me.Invoke("doGetFeedback", New Object() {sessionhandle, feedbackfrom, feedbackto, feedbackoffset, feedbackkindlist})
        ' Index 1 holds the count output. For a response {list, 250}, feedbackcount becomes 250
        ' while the returned list may hold fewer entries.
        feedbackcount = CType(results(1),Integer)
        Return CType(results(0),FeedbackList())
    End Function
    
    '''<remarks/>
    Public Overloads Sub doGetFeedbackAsync(ByVal sessionhandle As String, ByVal feedbackfrom As Integer, ByVal feedbackto As Integer, ByVal feedbackoffset As Integer, ByVal feedbackkindlist As String)
        ' Forwards the five request values with a Nothing userState.
        Me.doGetFeedbackAsync(sessionhandle, feedbackfrom, feedbackto, feedbackoffset, feedbackkindlist, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doGetFeedbackAsync(ByVal sessionhandle As String, ByVal feedbackfrom As Integer, ByVal feedbackto As Integer, ByVal feedbackoffset As Integer, ByVal feedbackkindlist As String, ByVal userState As Object)
        If (Me.doGetFeedbackOperationCompleted Is Nothing) Then
            Me.doGetFeedbackOperationCompleted = AddressOf Me.OndoGetFeedbackOperationCompleted
        End If
        ' The async form has no ByRef parameter, so the count is available only as Results(1) in
        ' the completion event.
        Me.InvokeAsync("doGetFeedback", New Object() {sessionhandle, feedbackfrom, feedbackto, feedbackoffset, feedbackkindlist}, Me.doGetFeedbackOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetfilledpostbuyforms", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetFilledPostBuyForms(<System.Xml.Serialization.SoapElementAttribute("session-id")> ByVal sessionid As String, <System.Xml.Serialization.SoapElementAttribute("payment-type")> ByVal paymenttype As Integer, <System.Xml.Serialization.SoapElementAttribute("user-role")> ByVal userrole As Integer, <System.Xml.Serialization.SoapElementAttribute("filling-time-from")> ByVal fillingtimefrom As Long, <System.Xml.Serialization.SoapElementAttribute("filling-time-to")> ByVal fillingtimeto As Long) As <System.Xml.Serialization.SoapElementAttribute("filled-post-buy-forms")> FilledPostBuyFormsStruct
        ' Both filling-time bounds are Long and are sent after the payment type and user role, in
        ' this order.
        Dim results() As Object = Me.Invoke("doGetFilledPostBuyForms", New Object() {sessionid, paymenttype, userrole, fillingtimefrom, fillingtimeto})
        ' Returns a single FilledPostBuyFormsStruct, not an array; a missing result casts to
        ' Nothing.
        Return CType(results(0),FilledPostBuyFormsStruct)
    End Function
    
    '''<remarks/>
    Public Overloads Sub doGetFilledPostBuyFormsAsync(ByVal sessionid As String, ByVal paymenttype As Integer, ByVal userrole As Integer, ByVal fillingtimefrom As Long, ByVal fillingtimeto As Long)
        ' Forwards with a Nothing userState.
        Me.doGetFilledPostBuyFormsAsync(sessionid, paymenttype, userrole, fillingtimefrom, fillingtimeto, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doGetFilledPostBuyFormsAsync(ByVal sessionid As String, ByVal paymenttype As Integer, ByVal userrole As Integer, ByVal fillingtimefrom As Long, ByVal fillingtimeto As Long, ByVal userState As Object)
        If (Me.doGetFilledPostBuyFormsOperationCompleted Is Nothing) Then
            Me.doGetFilledPostBuyFormsOperationCompleted = AddressOf Me.OndoGetFilledPostBuyFormsOperationCompleted
        End If
        ' Binds OndoGetFilledPostBuyFormsOperationCompleted on first use and starts the call
        ' without blocking.
        Me.InvokeAsync("doGetFilledPostBuyForms", New Object() {sessionid, paymenttype, userrole, fillingtimefrom, fillingtimeto}, Me.doGetFilledPostBuyFormsOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetitemfields", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetItemFields(<System.Xml.Serialization.SoapElementAttribute("session-id")> ByVal sessionid As String, <System.Xml.Serialization.SoapElementAttribute("item-id")> ByVal itemid As Long) As <System.Xml.Serialization.SoapElementAttribute("item-fields")> FieldsValue()
        ' Sends the session id and item id, and returns the FieldsValue array from results(0) with
        ' no outputs to unpack.
        Dim results() As Object = Me.Invoke("doGetItemFields", New Object() {sessionid, itemid})
        Return CType(results(0),FieldsValue())
    End Function
    
End Class
