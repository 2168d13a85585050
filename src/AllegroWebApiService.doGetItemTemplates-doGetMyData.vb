' Client wrappers for a set of read-only SOAP RPC operations of a remote web API, mostly offered
' as a blocking function plus two asynchronous overloads that report back through a Completed
' event. A blocking call packs its arguments into an object array in declared parameter order,
' hands it to the inherited Invoke, and unpacks the returned array: element 0 is the return value
' and later elements fill ByRef parameters in order. An asynchronous call caches a callback
' delegate in a per-operation field on first use and starts InvokeAsync. That callback wraps the
' finished call's results, error, cancel flag and user state into operation-specific event args.
' Both paths share only those delegate fields and the inherited connection settings such as Url
' and credentials.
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
    ''' Completion callbacks, one per operation. Each stays Nothing until the first asynchronous
    ''' call of its operation, which then assigns it; every later call reuses it.
    ''' </summary>
    Private doGetItemFieldsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetItemTemplatesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetItemsImagesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetItemsInfoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetMessageToBuyerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetMyAddressesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetMyBidItemsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetMyCurrentShipmentPriceTypeOperationCompleted As System.Threading.SendOrPostCallback
    
    '''<remarks/>
    Public Overloads Sub doGetItemFieldsAsync(ByVal sessionid As String, ByVal itemid As Long)
        ' Passes Nothing as user state, so the Completed event reports UserState as Nothing, and
        ' the call cannot be singled out by a state object later, for example through the
        ' inherited CancelAsync.
        Me.doGetItemFieldsAsync(sessionid, itemid, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doGetItemFieldsAsync(ByVal sessionid As String, ByVal itemid As Long, ByVal userState As Object)
        ' The delegate is created only once; after that the field points at the same handler for
        ' every call, so repeated calls allocate no new delegate.
        If (Me.doGetItemFieldsOperationCompleted Is Nothing) Then
            Me.doGetItemFieldsOperationCompleted = AddressOf Me.OndoGetItemFieldsOperationCompleted
        End If
        ' The name string must match a method of this class whose SOAP attributes describe the
        ' message, and the array must follow that method's parameter order. InvokeAsync returns at
        ' once and later calls the cached delegate with an InvokeCompletedEventArgs. Calls running
        ' at the same time need distinct userState objects, because the base class tracks pending
        ' calls by that object.
        Me.InvokeAsync("doGetItemFields", New Object() {sessionid, itemid}, Me.doGetItemFieldsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the request finishes, posted to the synchronization context captured when the call
    ''' began, so a UI thread's handlers run back on that thread.
    ''' </summary>
    Private Sub OndoGetItemFieldsOperationCompleted(ByVal arg As Object)
        ' Builds no event args when no handler is attached; the call's result, including any error
        ' it carried, is then dropped without notice.
        If (Not (Me.doGetItemFieldsCompletedEvent) Is Nothing) Then
            ' The base class passes an InvokeCompletedEventArgs to callbacks started through
            ' InvokeAsync, so this cast holds for calls made by the method above.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is the same object array a blocking call would unpack; it is handed to the
            ' operation's own event args type along with the error, cancel flag and caller's
            ' state.
            RaiseEvent doGetItemFieldsCompleted(Me, New doGetItemFieldsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetitemtemplates", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetItemTemplates(<System.Xml.Serialization.SoapElementAttribute("session-id")> ByVal sessionid As String, <System.Xml.Serialization.SoapElementAttribute("item-template-ids")> ByVal itemtemplateids() As Integer) As <System.Xml.Serialization.SoapElementAttribute("item-templates")> ItemTemplatesStruct
        ' Blocks until the response arrives; a SOAP fault or transport failure comes out of Invoke
        ' as an exception, not as a return value.
        Dim results() As Object = Me.Invoke("doGetItemTemplates", New Object() {sessionid, itemtemplateids})
        ' The response carries a single item-templates element, so index 0 is the whole result.
        Return CType(results(0),ItemTemplatesStruct)
    End Function
    
    '''<remarks/>
    Public Overloads Sub doGetItemTemplatesAsync(ByVal sessionid As String, ByVal itemtemplateids() As Integer)
        ' Results of this path arrive only through doGetItemTemplatesCompleted, never as a return
        ' value.
        Me.doGetItemTemplatesAsync(sessionid, itemtemplateids, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doGetItemTemplatesAsync(ByVal sessionid As String, ByVal itemtemplateids() As Integer, ByVal userState As Object)
        ' Same lazy one-time delegate setup as the other operations.
        If (Me.doGetItemTemplatesOperationCompleted Is Nothing) Then
            Me.doGetItemTemplatesOperationCompleted = AddressOf Me.OndoGetItemTemplatesOperationCompleted
        End If
        ' Uses the same operation name as the blocking doGetItemTemplates, so both paths serialize
        ' through that method's SOAP attributes.
        Me.InvokeAsync("doGetItemTemplates", New Object() {sessionid, itemtemplateids}, Me.doGetItemTemplatesOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetItemTemplatesOperationCompleted(ByVal arg As Object)
        ' As in every handler here, nothing is raised when no one listens.
        If (Not (Me.doGetItemTemplatesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetItemTemplatesCompleted(Me, New doGetItemTemplatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetitemsimages", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetItemsImages(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("items-array")> ByVal itemsarray() As ItemGetImage, <System.Xml.Serialization.SoapElementAttribute("image-type")> ByVal imagetype As Integer) As <System.Xml.Serialization.SoapElementAttribute("get_items_images_result")> ItemImagesStruct()
        ' The SoapElement names on the parameters, such as session-handle and image-type, are what
        ' appear on the wire. Renaming a VB parameter leaves the request unchanged, but editing an
        ' attribute string alters it.
        Dim results() As Object = Me.Invoke("doGetItemsImages", New Object() {sessionhandle, itemsarray, imagetype})
        ' A Nothing first element casts to Nothing, so callers get Nothing rather than an empty
        ' array in that case.
        Return CType(results(0),ItemImagesStruct())
    End Function
    
    '''<remarks/>
    Public Overloads Sub doGetItemsImagesAsync(ByVal sessionhandle As String, ByVal itemsarray() As ItemGetImage, ByVal imagetype As Integer)
        Me.doGetItemsImagesAsync(sessionhandle, itemsarray, imagetype, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doGetItemsImagesAsync(ByVal sessionhandle As String, ByVal itemsarray() As ItemGetImage, ByVal imagetype As Integer, ByVal userState As Object)
        If (Me.doGetItemsImagesOperationCompleted Is Nothing) Then
            Me.doGetItemsImagesOperationCompleted = AddressOf Me.OndoGetItemsImagesOperationCompleted
        End If
        ' imagetype is sent as a plain Integer; this code does not check its range.
        Me.InvokeAsync("doGetItemsImages", New Object() {sessionhandle, itemsarray, imagetype}, Me.doGetItemsImagesOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetItemsImagesOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetItemsImagesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetItemsImagesCompleted(Me, New doGetItemsImagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetitemsinfo", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetItemsInfo(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("items-id-array")> ByVal itemsidarray() As Long, <System.Xml.Serialization.SoapElementAttribute("get-desc")> ByVal getdesc As Integer, <System.Xml.Serialization.SoapElementAttribute("get-image-url")> ByVal getimageurl As Integer, <System.Xml.Serialization.SoapElementAttribute("get-attribs")> ByVal getattribs As Integer, <System.Xml.Serialization.SoapElementAttribute("get-postage-options")> ByVal getpostageoptions As Integer, <System.Xml.Serialization.SoapElementAttribute("get-company-info")> ByVal getcompanyinfo As Integer, <System.Xml.Serialization.SoapElementAttribute("get-product-info")> ByVal getproductinfo As Integer, <System.Xml.Serialization.SoapElementAttribute("array-items-not-found")> ByRef arrayitemsnotfound() As Long, <System.Xml.Serialization.SoapElementAttribute("array-items-admin-killed")> ByRef arrayitemsadminkilled() As Long) As <System.Xml.Serialization.SoapElementAttribute("array-item-list-info")> ItemInfoStruct()
        ' Only the eight inputs are sent. The two ByRef arrays are output-only, so whatever the
        ' caller passes in them is ignored and overwritten. The six Integer flags go out exactly
        ' as given.
        Dim results() As Object = Me.Invoke("doGetItemsInfo", New Object() {sessionhandle, itemsidarray, getdesc, getimageurl, getattribs, getpostageoptions, getcompanyinfo, getproductinfo})
        ' Response elements follow declaration order. For a three-element response, index 0 is the
        ' item info list, index 1 fills arrayitemsnotfound, and index 2 fills
        ' arrayitemsadminkilled.
        arrayitemsnotfound = CType(results(1),Long())
        arrayitemsadminkilled = CType(results(2),Long())
        ' The list is cast last, so both ByRef outputs are already assigned; a wrong-typed first
        ' element throws InvalidCastException after they are set.
        Return CType(results(0),ItemInfoStruct())
    End Function
    
    '''<remarks/>
    Public Overloads Sub doGetItemsInfoAsync(ByVal sessionhandle As String, ByVal itemsidarray() As Long, ByVal getdesc As Integer, ByVal getimageurl As Integer, ByVal getattribs As Integer, ByVal getpostageoptions As Integer, ByVal getcompanyinfo As Integer, ByVal getproductinfo As Integer)
        ' The asynchronous path has no ByRef arrays; the not-found and admin-killed lists reach
        ' the caller only through the Completed event's results.
        Me.doGetItemsInfoAsync(sessionhandle, itemsidarray, getdesc, getimageurl, getattribs, getpostageoptions, getcompanyinfo, getproductinfo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doGetItemsInfoAsync(ByVal sessionhandle As String, ByVal itemsidarray() As Long, ByVal getdesc As Integer, ByVal getimageurl As Integer, ByVal getattribs As Integer, ByVal getpostageoptions As Integer, ByVal getcompanyinfo As Integer, ByVal getproductinfo As Integer, ByVal userState As Object)
        If (Me.doGetItemsInfoOperationCompleted Is Nothing) Then
            Me.doGetItemsInfoOperationCompleted = AddressOf Me.OndoGetItemsInfoOperationCompleted
        End If
        ' The array holds the same eight inputs as the blocking call, in the same order.
        Me.InvokeAsync("doGetItemsInfo", New Object() {sessionhandle, itemsidarray, getdesc, getimageurl, getattribs, getpostageoptions, getcompanyinfo, getproductinfo}, Me.doGetItemsInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetItemsInfoOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetItemsInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetItemsInfoCompleted(Me, New doGetItemsInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetmessagetobuyer", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetMessageToBuyer(<System.Xml.Serialization.SoapElementAttribute("session-id")> ByVal sessionid As String, <System.Xml.Serialization.SoapElementAttribute("item-id")> ByVal itemid As Long) As <System.Xml.Serialization.SoapElementAttribute("message-to-buyer")> MessageToBuyerStruct
        ' The item id goes as a Long alongside the session id; the response carries one
        ' message-to-buyer element.
        Dim results() As Object = Me.Invoke("doGetMessageToBuyer", New Object() {sessionid, itemid})
        Return CType(results(0),MessageToBuyerStruct)
    End Function
    
    '''<remarks/>
    Public Overloads Sub doGetMessageToBuyerAsync(ByVal sessionid As String, ByVal itemid As Long)
        ' Forwards with Nothing as state, like the other short overloads.
        Me.doGetMessageToBuyerAsync(sessionid, itemid, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doGetMessageToBuyerAsync(ByVal sessionid As String, ByVal itemid As Long, ByVal userState As Object)
        If (Me.doGetMessageToBuyerOperationCompleted Is Nothing) Then
            Me.doGetMessageToBuyerOperationCompleted = AddressOf Me.OndoGetMessageToBuyerOperationCompleted
        End If
        ' The operation name and argument order must stay in step with the blocking
        ' doGetMessageToBuyer.
        Me.InvokeAsync("doGetMessageToBuyer", New Object() {sessionid, itemid}, Me.doGetMessageToBuyerOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetMessageToBuyerOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetMessageToBuyerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetMessageToBuyerCompleted(Me, New doGetMessageToBuyerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetmyaddresses", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetMyAddresses(<System.Xml.Serialization.SoapElementAttribute("session-id")> ByVal sessionid As String) As <System.Xml.Serialization.SoapElementAttribute("addresses-info")> AddressInfoStruct()
        ' Sends only the session id; the whole address list comes back in one response element.
        Dim results() As Object = Me.Invoke("doGetMyAddresses", New Object() {sessionid})
        ' Gives Nothing when element 0 is Nothing, so callers should check for Nothing before
        ' iterating.
        Return CType(results(0),AddressInfoStruct())
    End Function
    
    '''<remarks/>
    Public Overloads Sub doGetMyAddressesAsync(ByVal sessionid As String)
        Me.doGetMyAddressesAsync(sessionid, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doGetMyAddressesAsync(ByVal sessionid As String, ByVal userState As Object)
        If (Me.doGetMyAddressesOperationCompleted Is Nothing) Then
            Me.doGetMyAddressesOperationCompleted = AddressOf Me.OndoGetMyAddressesOperationCompleted
        End If
        ' A single-element argument array, matching the one declared parameter of the blocking
        ' call.
        Me.InvokeAsync("doGetMyAddresses", New Object() {sessionid}, Me.doGetMyAddressesOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetMyAddressesOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetMyAddressesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetMyAddressesCompleted(Me, New doGetMyAddressesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetmybiditems", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetMyBidItems(<System.Xml.Serialization.SoapElementAttribute("session-id")> ByVal sessionid As String, <System.Xml.Serialization.SoapElementAttribute("sort-options")> ByVal sortoptions As SortOptionsStruct, <System.Xml.Serialization.SoapElementAttribute("search-value")> ByVal searchvalue As String, <System.Xml.Serialization.SoapElementAttribute("category-id")> ByVal categoryid As Integer, <System.Xml.Serialization.SoapElementAttribute("item-ids")> ByVal itemids() As Long, <System.Xml.Serialization.SoapElementAttribute("page-size")> ByVal pagesize As Integer, <System.Xml.Serialization.SoapElementAttribute("page-number")> ByVal pagenumber As Integer, <System.Xml.Serialization.SoapElementAttribute("bid-items-list")> ByRef biditemslist() As BidItemStruct) As <System.Xml.Serialization.SoapElementAttribute("bid-items-counter")> Integer
        ' Sends seven inputs. biditemslist is output-only, and its incoming value is never sent.
        Dim results() As Object = Me.Invoke("doGetMyBidItems", New Object() {sessionid, sortoptions, searchvalue, categoryid, itemids, pagesize, pagenumber})
        ' Element 1 fills the list, and element 0, bid-items-counter, becomes the return value.
        ' They come from separate response elements, and this code does not compare the counter
        ' with the list length.
        biditemslist = CType(results(1),BidItemStruct())
        ' The counter is unboxed with CType, so a Nothing element would turn into 0.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub doGetMyBidItemsAsync(ByVal sessionid As String, ByVal sortoptions As SortOptionsStruct, ByVal searchvalue As String, ByVal categoryid As Integer, ByVal itemids() As Long, ByVal pagesize As Integer, ByVal pagenumber As Integer)
        ' The short overload forwards all seven request values unchanged, with Nothing as state.
        Me.doGetMyBidItemsAsync(sessionid, sortoptions, searchvalue, categoryid, itemids, pagesize, pagenumber, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doGetMyBidItemsAsync(ByVal sessionid As String, ByVal sortoptions As SortOptionsStruct, ByVal searchvalue As String, ByVal categoryid As Integer, ByVal itemids() As Long, ByVal pagesize As Integer, ByVal pagenumber As Integer, ByVal userState As Object)
        If (Me.doGetMyBidItemsOperationCompleted Is Nothing) Then
            Me.doGetMyBidItemsOperationCompleted = AddressOf Me.OndoGetMyBidItemsOperationCompleted
        End If
        ' pagesize and pagenumber pass through unchanged; any paging happens in the service, not
        ' here.
        Me.InvokeAsync("doGetMyBidItems", New Object() {sessionid, sortoptions, searchvalue, categoryid, itemids, pagesize, pagenumber}, Me.doGetMyBidItemsOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetMyBidItemsOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetMyBidItemsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetMyBidItemsCompleted(Me, New doGetMyBidItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetmycurrentshipmentpricetype", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetMyCurrentShipmentPriceType(<System.Xml.Serialization.SoapElementAttribute("session-id")> ByVal sessionid As String) As <System.Xml.Serialization.SoapElementAttribute("shipment-price-type-id")> Integer
        ' Sends only the session id; the reply is a single shipment-price-type id.
        Dim results() As Object = Me.Invoke("doGetMyCurrentShipmentPriceType", New Object() {sessionid})
        ' CType turns a Nothing element into 0, so an absent value and an id of 0 look the same to
        ' the caller.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub doGetMyCurrentShipmentPriceTypeAsync(ByVal sessionid As String)
        Me.doGetMyCurrentShipmentPriceTypeAsync(sessionid, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub doGetMyCurrentShipmentPriceTypeAsync(ByVal sessionid As String, ByVal userState As Object)
        If (Me.doGetMyCurrentShipmentPriceTypeOperationCompleted Is Nothing) Then
            Me.doGetMyCurrentShipmentPriceTypeOperationCompleted = AddressOf Me.OndoGetMyCurrentShipmentPriceTypeOperationCompleted
        End If
        ' Same request shape as the blocking call; the id reaches handlers only through the
        ' Completed event.
        Me.InvokeAsync("doGetMyCurrentShipmentPriceType", New Object() {sessionid}, Me.doGetMyCurrentShipmentPriceTypeOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetMyCurrentShipmentPriceTypeOperationCompleted(ByVal arg As Object)
        ' The event args get the raw results array, so the id is read from element 0 there as
        ' well.
        If (Not (Me.doGetMyCurrentShipmentPriceTypeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetMyCurrentShipmentPriceTypeCompleted(Me, New doGetMyCurrentShipmentPriceTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetmydata", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetMyData(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("invoice-data")> ByRef invoicedata As InvoiceDataStruct, <System.Xml.Serialization.SoapElementAttribute("company-extra-data")> ByRef companyextradata As CompanyExtraDataStruct, <System.Xml.Serialization.SoapElementAttribute("company-second-address")> ByRef companysecondaddress As CompanySecondAddressStruct, <System.Xml.Serialization.SoapElementAttribute("pharmacy-data")> ByRef pharmacydata As PharmacyDataStruct, <System.Xml.Serialization.SoapElementAttribute("alcohol-data")> ByRef alcoholdata As AlcoholDataStruct, <System.Xml.Serialization.SoapElementAttribute("related-persons")> ByRef relatedpersons As RelatedPersonsStruct) As <System.Xml.Serialization.SoapElementAttribute("user-data")> UserDataStruct
        ' Only sessionhandle is sent, and all six ByRef structures are outputs whose incoming
        ' values are discarded. The response array therefore has seven elements: index 0 is the
        ' user data, and indexes 1 to 6 are the structures in parameter order.
        Dim results() As Object = Me.Invoke("doGetMyData", New Object() {sessionhandle})
        ' Outputs are assigned in parameter order. A failed cast part way through leaves the
        ' earlier outputs set and the later ones holding whatever the caller passed in.
        invoicedata = CType(results(1),InvoiceDataStruct)
        companyextradata = CType(results(2),CompanyExtraDataStruct)
        companysecondaddress = CType(results(3),CompanySecondAddressStruct)
        pharmacydata = CType(results(4),PharmacyDataStruct)
        alcoholdata = CType(results(5),AlcoholDataStruct)
        relatedpersons = CType(results(6),RelatedPersonsStruct)
        ' The user data is returned only after all six ByRef outputs have been assigned.
        Return CType(results(0),UserDataStruct)
    End Function
    
    '''<remarks/>
    Public Overloads Sub doGetMyDataAsync(ByVal sessionhandle As String)
        ' Passes Nothing as user state, so completion is reported with UserState Nothing, and this
        ' call cannot share a pending state object with another one.
        Me.doGetMyDataAsync(sessionhandle, Nothing)
    End Sub
    
End Class
