Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class AllegroWebApiService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Each of these fields holds the completion callback for one asynchronous operation. It starts
    ''' as Nothing, is filled on the first ...Async call for that operation, and is then reused for
    ''' every later call on the same instance, so a single delegate object serves all outstanding
    ''' calls of that operation.
    ''' </summary>
    Private doGetShipmentDataForRelatedItemsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetShipmentPriceTypesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetShopCatsDataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetSiteJournalOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetSiteJournalDealsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetSiteJournalDealsInfoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetSiteJournalInfoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetSitesFlagInfoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetSitesInfoOperationCompleted As System.Threading.SendOrPostCallback
    
    '''<remarks/>
    Public Overloads Sub doGetShipmentDataForRelatedItemsAsync(ByVal sessionid As String, ByVal itemids() As Long, ByVal userState As Object)
        ' The check takes no lock, so two threads racing here may each create a delegate. Both
        ' delegates point at the same handler.
        If (Me.doGetShipmentDataForRelatedItemsOperationCompleted Is Nothing) Then
            Me.doGetShipmentDataForRelatedItemsOperationCompleted = AddressOf Me.OndoGetShipmentDataForRelatedItemsOperationCompleted
        End If
        ' InvokeAsync returns at once. The request carries sessionid and itemids in that order,
        ' and userState travels unchanged to the completion handler so the caller can tell
        ' overlapping calls apart.
        Me.InvokeAsync("doGetShipmentDataForRelatedItems", New Object() {sessionid, itemids}, Me.doGetShipmentDataForRelatedItemsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The base class hands over its completion object typed as Object. The callback is dispatched
    ''' through the synchronization context captured when InvokeAsync was called, so event handlers
    ''' run there, for example on a UI thread if the call started on one.
    ''' </summary>
    Private Sub OndoGetShipmentDataForRelatedItemsOperationCompleted(ByVal arg As Object)
        ' doGetShipmentDataForRelatedItemsCompletedEvent is the backing field Visual Basic creates
        ' for the event. Testing it for Nothing avoids building event arguments when no handler is
        ' attached, and in that case the reply is dropped.
        If (Not (Me.doGetShipmentDataForRelatedItemsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through unchanged. If the call
            ' failed, the exception travels in Error rather than being thrown here.
            RaiseEvent doGetShipmentDataForRelatedItemsCompleted(Me, New doGetShipmentDataForRelatedItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetshipmentpricetypes", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetShipmentPriceTypes(<System.Xml.Serialization.SoapElementAttribute("country-id")> ByVal countryid As Integer, <System.Xml.Serialization.SoapElementAttribute("webapi-key")> ByVal webapikey As String) As <System.Xml.Serialization.SoapElementAttribute("shipment-price-types")> ShipmentPriceTypeStruct()
        ' Invoke blocks until the reply arrives and serialises the array elements as the method's
        ' parameters by position, so the order must match the signature: country-id first, then
        ' webapi-key. A SOAP fault in the reply surfaces as a SoapException thrown from this line.
        Dim results() As Object = Me.Invoke("doGetShipmentPriceTypes", New Object() {countryid, webapikey})
        ' Element 0 is the return value. If it is Nothing, the cast yields Nothing rather than an
        ' empty array, so callers must handle both.
        Return CType(results(0),ShipmentPriceTypeStruct())
    End Function
    
    '''<remarks/>
    Public Overloads Sub doGetShipmentPriceTypesAsync(ByVal countryid As Integer, ByVal webapikey As String)
        ' With a Nothing user state, completions of overlapping calls made through this overload
        ' cannot be told apart by UserState.
        Me.doGetShipmentPriceTypesAsync(countryid, webapikey, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doGetShipmentPriceTypesAsync(ByVal countryid As Integer, ByVal webapikey As String, ByVal userState As Object)
        ' This is the same one-time delegate setup as for the other operations, and the field
        ' belongs to this operation only.
        If (Me.doGetShipmentPriceTypesOperationCompleted Is Nothing) Then
            Me.doGetShipmentPriceTypesOperationCompleted = AddressOf Me.OndoGetShipmentPriceTypesOperationCompleted
        End If
        ' The arguments are packed in the same order as in the blocking doGetShipmentPriceTypes,
        ' and the base class relies on that order to serialise them.
        Me.InvokeAsync("doGetShipmentPriceTypes", New Object() {countryid, webapikey}, Me.doGetShipmentPriceTypesOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetShipmentPriceTypesOperationCompleted(ByVal arg As Object)
        ' When nothing is subscribed, no event is raised and the reply is discarded.
        If (Not (Me.doGetShipmentPriceTypesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results(0) in these arguments holds the same ShipmentPriceTypeStruct array that the
            ' blocking method would return.
            RaiseEvent doGetShipmentPriceTypesCompleted(Me, New doGetShipmentPriceTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetshopcatsdata", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetShopCatsData(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String) As <System.Xml.Serialization.SoapElementAttribute("shop-cats-list")> CatInfoType()
        ' Only the session handle is sent. The reply's shop-cats-list element comes back as
        ' results(0).
        Dim results() As Object = Me.Invoke("doGetShopCatsData", New Object() {sessionhandle})
        ' A Nothing element gives a Nothing array here too, not an empty one.
        Return CType(results(0),CatInfoType())
    End Function
    
    '''<remarks/>
    Public Overloads Sub doGetShopCatsDataAsync(ByVal sessionhandle As String)
        ' This forwards to the four-argument form with no user state.
        Me.doGetShopCatsDataAsync(sessionhandle, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doGetShopCatsDataAsync(ByVal sessionhandle As String, ByVal userState As Object)
        If (Me.doGetShopCatsDataOperationCompleted Is Nothing) Then
            Me.doGetShopCatsDataOperationCompleted = AddressOf Me.OndoGetShopCatsDataOperationCompleted
        End If
        ' The single-element array must stay in step with the one parameter of doGetShopCatsData.
        Me.InvokeAsync("doGetShopCatsData", New Object() {sessionhandle}, Me.doGetShopCatsDataOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetShopCatsDataOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetShopCatsDataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results(0) here carries the CatInfoType array that the blocking call returns.
            RaiseEvent doGetShopCatsDataCompleted(Me, New doGetShopCatsDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetsitejournal", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetSiteJournal(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("starting-point")> ByVal startingpoint As Long, <System.Xml.Serialization.SoapElementAttribute("info-type")> ByVal infotype As Integer) As <System.Xml.Serialization.SoapElementAttribute("site-journal-array")> SiteJournal()
        ' Three arguments go out by position: session-handle, starting-point as a 64-bit Long and
        ' info-type as an Integer. Swapping startingpoint and infotype in the array would not
        ' match the types the serialiser expects for those positions.
        Dim results() As Object = Me.Invoke("doGetSiteJournal", New Object() {sessionhandle, startingpoint, infotype})
        ' The site-journal-array reply is cast to a SiteJournal array, which is Nothing when the
        ' element is Nothing.
        Return CType(results(0),SiteJournal())
    End Function
    
    '''<remarks/>
    Public Overloads Sub doGetSiteJournalAsync(ByVal sessionhandle As String, ByVal startingpoint As Long, ByVal infotype As Integer)
        ' This forwards with a Nothing user state.
        Me.doGetSiteJournalAsync(sessionhandle, startingpoint, infotype, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doGetSiteJournalAsync(ByVal sessionhandle As String, ByVal startingpoint As Long, ByVal infotype As Integer, ByVal userState As Object)
        If (Me.doGetSiteJournalOperationCompleted Is Nothing) Then
            Me.doGetSiteJournalOperationCompleted = AddressOf Me.OndoGetSiteJournalOperationCompleted
        End If
        ' The arguments are packed in the same order as in the blocking doGetSiteJournal.
        Me.InvokeAsync("doGetSiteJournal", New Object() {sessionhandle, startingpoint, infotype}, Me.doGetSiteJournalOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetSiteJournalOperationCompleted(ByVal arg As Object)
        ' The event's backing field is checked so that no event arguments are built when nothing
        ' listens.
        If (Not (Me.doGetSiteJournalCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetSiteJournalCompleted(Me, New doGetSiteJournalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetsitejournaldeals", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetSiteJournalDeals(<System.Xml.Serialization.SoapElementAttribute("session-id")> ByVal sessionid As String, <System.Xml.Serialization.SoapElementAttribute("journal-start")> ByVal journalstart As Long) As <System.Xml.Serialization.SoapElementAttribute("site-journal-deals")> SiteJournalDealsStruct()
        ' Only session-id and journal-start are sent. Their element names differ from the
        ' session-handle and starting-point pair that doGetSiteJournal uses.
        Dim results() As Object = Me.Invoke("doGetSiteJournalDeals", New Object() {sessionid, journalstart})
        ' The reply is cast to a SiteJournalDealsStruct array taken from element 0.
        Return CType(results(0),SiteJournalDealsStruct())
    End Function
    
    '''<remarks/>
    Public Overloads Sub doGetSiteJournalDealsAsync(ByVal sessionid As String, ByVal journalstart As Long)
        Me.doGetSiteJournalDealsAsync(sessionid, journalstart, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doGetSiteJournalDealsAsync(ByVal sessionid As String, ByVal journalstart As Long, ByVal userState As Object)
        If (Me.doGetSiteJournalDealsOperationCompleted Is Nothing) Then
            Me.doGetSiteJournalDealsOperationCompleted = AddressOf Me.OndoGetSiteJournalDealsOperationCompleted
        End If
        ' Argument order matches the blocking doGetSiteJournalDeals.
        Me.InvokeAsync("doGetSiteJournalDeals", New Object() {sessionid, journalstart}, Me.doGetSiteJournalDealsOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetSiteJournalDealsOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetSiteJournalDealsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetSiteJournalDealsCompleted(Me, New doGetSiteJournalDealsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetsitejournaldealsinfo", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetSiteJournalDealsInfo(<System.Xml.Serialization.SoapElementAttribute("session-id")> ByVal sessionid As String, <System.Xml.Serialization.SoapElementAttribute("journal-start")> ByVal journalstart As Long) As <System.Xml.Serialization.SoapElementAttribute("site-journal-deals-info")> SiteJournalDealsInfoStruct
        ' This takes the same two arguments as doGetSiteJournalDeals, but its reply is cast to a
        ' single SiteJournalDealsInfoStruct rather than an array.
        Dim results() As Object = Me.Invoke("doGetSiteJournalDealsInfo", New Object() {sessionid, journalstart})
        Return CType(results(0),SiteJournalDealsInfoStruct)
    End Function
    
    '''<remarks/>
    Public Overloads Sub doGetSiteJournalDealsInfoAsync(ByVal sessionid As String, ByVal journalstart As Long)
        Me.doGetSiteJournalDealsInfoAsync(sessionid, journalstart, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doGetSiteJournalDealsInfoAsync(ByVal sessionid As String, ByVal journalstart As Long, ByVal userState As Object)
        If (Me.doGetSiteJournalDealsInfoOperationCompleted Is Nothing) Then
            Me.doGetSiteJournalDealsInfoOperationCompleted = AddressOf Me.OndoGetSiteJournalDealsInfoOperationCompleted
        End If
        ' The completion handler for this operation wraps the single struct in Results(0) of its
        ' event arguments.
        Me.InvokeAsync("doGetSiteJournalDealsInfo", New Object() {sessionid, journalstart}, Me.doGetSiteJournalDealsInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetSiteJournalDealsInfoOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetSiteJournalDealsInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetSiteJournalDealsInfoCompleted(Me, New doGetSiteJournalDealsInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetsitejournalinfo", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetSiteJournalInfo(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("starting-point")> ByVal startingpoint As Long, <System.Xml.Serialization.SoapElementAttribute("info-type")> ByVal infotype As Integer) As <System.Xml.Serialization.SoapElementAttribute("site-journal-info")> SiteJournalInfo
        ' This takes the same three arguments as doGetSiteJournal, but the reply is cast to one
        ' SiteJournalInfo object.
        Dim results() As Object = Me.Invoke("doGetSiteJournalInfo", New Object() {sessionhandle, startingpoint, infotype})
        Return CType(results(0),SiteJournalInfo)
    End Function
    
    '''<remarks/>
    Public Overloads Sub doGetSiteJournalInfoAsync(ByVal sessionhandle As String, ByVal startingpoint As Long, ByVal infotype As Integer)
        Me.doGetSiteJournalInfoAsync(sessionhandle, startingpoint, infotype, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doGetSiteJournalInfoAsync(ByVal sessionhandle As String, ByVal startingpoint As Long, ByVal infotype As Integer, ByVal userState As Object)
        If (Me.doGetSiteJournalInfoOperationCompleted Is Nothing) Then
            Me.doGetSiteJournalInfoOperationCompleted = AddressOf Me.OndoGetSiteJournalInfoOperationCompleted
        End If
        ' Argument order matches the blocking doGetSiteJournalInfo.
        Me.InvokeAsync("doGetSiteJournalInfo", New Object() {sessionhandle, startingpoint, infotype}, Me.doGetSiteJournalInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetSiteJournalInfoOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetSiteJournalInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetSiteJournalInfoCompleted(Me, New doGetSiteJournalInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetsitesflaginfo", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetSitesFlagInfo(<System.Xml.Serialization.SoapElementAttribute("country-code")> ByVal countrycode As Integer, <System.Xml.Serialization.SoapElementAttribute("webapi-key")> ByVal webapikey As String, <System.Xml.Serialization.SoapElementAttribute("ver-key")> ByRef verkey As Long, <System.Xml.Serialization.SoapElementAttribute("ver-str")> ByRef verstr As String) As <System.Xml.Serialization.SoapElementAttribute("sites-info-list")> SiteFlagInfoType()
        ' verkey and verstr are ByRef but are left out of the request array, so whatever the
        ' caller passes in is not sent and is overwritten below.
        Dim results() As Object = Me.Invoke("doGetSitesFlagInfo", New Object() {countrycode, webapikey})
        ' Invoke places output values after the return value, in parameter order: results(1) is
        ' ver-key and results(2) is ver-str. For a reply of {list, 5L, "a"}, verkey becomes 5 and
        ' verstr becomes "a".
        verkey = CType(results(1),Long)
        verstr = CType(results(2),String)
        ' The outputs are assigned before the return. If the cast at results(2) throws, verkey has
        ' already been changed and no list is returned.
        Return CType(results(0),SiteFlagInfoType())
    End Function
    
    '''<remarks/>
    Public Overloads Sub doGetSitesFlagInfoAsync(ByVal countrycode As Integer, ByVal webapikey As String)
        Me.doGetSitesFlagInfoAsync(countrycode, webapikey, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doGetSitesFlagInfoAsync(ByVal countrycode As Integer, ByVal webapikey As String, ByVal userState As Object)
        If (Me.doGetSitesFlagInfoOperationCompleted Is Nothing) Then
            Me.doGetSitesFlagInfoOperationCompleted = AddressOf Me.OndoGetSitesFlagInfoOperationCompleted
        End If
        ' The asynchronous path cannot fill ByRef arguments. The ver-key and ver-str values reach
        ' the caller only inside the Results array of the completed event, at indices 1 and 2.
        Me.InvokeAsync("doGetSitesFlagInfo", New Object() {countrycode, webapikey}, Me.doGetSitesFlagInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetSitesFlagInfoOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetSitesFlagInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The full Results array is passed on, so the output values at indices 1 and 2 are
            ' kept alongside the list at index 0.
            RaiseEvent doGetSitesFlagInfoCompleted(Me, New doGetSitesFlagInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetsitesinfo", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetSitesInfo(<System.Xml.Serialization.SoapElementAttribute("country-code")> ByVal countrycode As Integer, <System.Xml.Serialization.SoapElementAttribute("webapi-key")> ByVal webapikey As String, <System.Xml.Serialization.SoapElementAttribute("ver-key")> ByRef verkey As Long, <System.Xml.Serialization.SoapElementAttribute("ver-str")> ByRef verstr As String) As <System.Xml.Serialization.SoapElementAttribute("sites-info-list")> SiteInfoType()
        ' The request shape and output handling are the same as in doGetSitesFlagInfo; only the
        ' element type of the returned array differs.
        Dim results() As Object = Me.Invoke("doGetSitesInfo", New Object() {countrycode, webapikey})
        ' Output values follow the return value in parameter order, so index 1 is ver-key and
        ' index 2 is ver-str.
        verkey = CType(results(1),Long)
        verstr = CType(results(2),String)
        Return CType(results(0),SiteInfoType())
    End Function
    
    '''<remarks/>
    Public Overloads Sub doGetSitesInfoAsync(ByVal countrycode As Integer, ByVal webapikey As String)
        Me.doGetSitesInfoAsync(countrycode, webapikey, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doGetSitesInfoAsync(ByVal countrycode As Integer, ByVal webapikey As String, ByVal userState As Object)
        If (Me.doGetSitesInfoOperationCompleted Is Nothing) Then
            Me.doGetSitesInfoOperationCompleted = AddressOf Me.OndoGetSitesInfoOperationCompleted
        End If
        ' As with doGetSitesFlagInfoAsync, the ver-key and ver-str values come back only through
        ' the event's Results array.
        Me.InvokeAsync("doGetSitesInfo", New Object() {countrycode, webapikey}, Me.doGetSitesInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetSitesInfoOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetSitesInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetSitesInfoCompleted(Me, New doGetSitesInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetspecialitems", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetSpecialItems(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("special-type")> ByVal specialtype As Integer, <System.Xml.Serialization.SoapElementAttribute("special-group")> ByVal specialgroup As Integer, ByVal offset As Integer, <System.Xml.Serialization.SoapElementAttribute("order-fulfillment-time")> ByVal orderfulfillmenttime As Integer) As <System.Xml.Serialization.SoapElementAttribute("s-special-list")> SpecialAuctionStruct()
        ' offset has no SoapElement attribute, so it is serialised under its own parameter name.
        ' The five values must stay in declared order: session-handle, special-type,
        ' special-group, offset, order-fulfillment-time.
        Dim results() As Object = Me.Invoke("doGetSpecialItems", New Object() {sessionhandle, specialtype, specialgroup, offset, orderfulfillmenttime})
        ' The s-special-list reply is cast to a SpecialAuctionStruct array, which is Nothing if
        ' the element is Nothing.
        Return CType(results(0),SpecialAuctionStruct())
    End Function
    
End Class
