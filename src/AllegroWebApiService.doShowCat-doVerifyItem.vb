' Wraps five remote SOAP operations as client calls, each offered in a blocking form and in an
' event-based asynchronous form. A blocking call packs its input arguments into an object array
' and hands it to the inherited Invoke. It then copies the reply back: element 0 of the reply
' array becomes the return value, and elements 1 onward go into the ByRef arguments. An
' asynchronous call first caches one completion delegate per operation in a private field, then
' starts InvokeAsync with a caller token. When the reply arrives, the cached delegate turns the
' raw reply into a typed completed-event argument object and raises the matching event.
Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class AllegroWebApiService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Holds the completion delegate for asynchronous doShowCat calls. It starts as Nothing and is
    ''' created on the first doShowCatAsync call, then reused for every later call. The four fields
    ''' below serve the same role for their own operations.
    ''' </summary>
    Private doShowCatOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doShowItemInfoExtOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doShowUserOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doShowUserPageOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doVerifyItemOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Marks the call as RPC-style SOAP, with request and response elements in the service
    ''' namespace. Each SoapElementAttribute maps a VB parameter to its hyphenated wire name, so
    ''' renaming a VB parameter leaves the wire format unchanged.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#doshowcat", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doShowCat(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("cat-id")> ByVal catid As Integer, <System.Xml.Serialization.SoapElementAttribute("cat-item-state")> ByVal catitemstate As Integer, <System.Xml.Serialization.SoapElementAttribute("cat-item-option")> ByVal catitemoption As Integer, <System.Xml.Serialization.SoapElementAttribute("cat-item-duration-option")> ByVal catitemdurationoption As DurationTimeInfo, <System.Xml.Serialization.SoapElementAttribute("cat-attrib-fields")> ByVal catattribfields() As FieldsValue, <System.Xml.Serialization.SoapElementAttribute("cat-sort-options")> ByVal catsortoptions As Integer, <System.Xml.Serialization.SoapElementAttribute("cat-items-price")> ByVal catitemsprice As PriceCatInfo, <System.Xml.Serialization.SoapElementAttribute("cat-items-offset")> ByVal catitemsoffset As Integer, <System.Xml.Serialization.SoapElementAttribute("cat-items-limit")> ByVal catitemslimit As Integer, <System.Xml.Serialization.SoapElementAttribute("cat-order-fulfillment-time")> ByVal catorderfulfillmenttime As Integer, <System.Xml.Serialization.SoapElementAttribute("cat-child-array")> ByRef catchildarray() As InfoCatList, <System.Xml.Serialization.SoapElementAttribute("cat-sister-array")> ByRef catsisterarray() As InfoCatList, <System.Xml.Serialization.SoapElementAttribute("cat-items-count")> ByRef catitemscount As Integer, <System.Xml.Serialization.SoapElementAttribute("cat-items-count-featured")> ByRef catitemscountfeatured As Integer, <System.Xml.Serialization.SoapElementAttribute("cat-items-array")> ByRef catitemsarray() As SearchResponseType) As <System.Xml.Serialization.SoapElementAttribute("cat-parent-array")> InfoCatList()
        ' Invoke finds this method's SOAP metadata by the name string, so the string must match
        ' the method name exactly. The eleven values must appear in the order the parameters are
        ' declared. The five ByRef arrays and counts are not sent and exist only to receive
        ' results.
        Dim results() As Object = Me.Invoke("doShowCat", New Object() {sessionhandle, catid, catitemstate, catitemoption, catitemdurationoption, catattribfields, catsortoptions, catitemsprice, catitemsoffset, catitemslimit, catorderfulfillmenttime})
        ' Reply positions follow the declared ByRef order after the return value at 0. For
        ' example, results(3) is cat-items-count and results(5) is the items array. If Invoke
        ' throws on a SOAP fault, none of these assignments run and the caller's ByRef variables
        ' keep their old values.
        catchildarray = CType(results(1),InfoCatList())
        catsisterarray = CType(results(2),InfoCatList())
        catitemscount = CType(results(3),Integer)
        catitemscountfeatured = CType(results(4),Integer)
        catitemsarray = CType(results(5),SearchResponseType())
        ' The cat-parent-array reply element sits at index 0 because the method's return value
        ' always comes first in the array Invoke returns.
        Return CType(results(0),InfoCatList())
    End Function
    
    ''' <summary>
    ''' Convenience overload that passes Nothing as the caller token. With no distinct token, the
    ''' caller cannot tell overlapping calls apart in the completed event, and CancelAsync cannot
    ''' target a single one of them.
    ''' </summary>
    Public Overloads Sub doShowCatAsync(ByVal sessionhandle As String, ByVal catid As Integer, ByVal catitemstate As Integer, ByVal catitemoption As Integer, ByVal catitemdurationoption As DurationTimeInfo, ByVal catattribfields() As FieldsValue, ByVal catsortoptions As Integer, ByVal catitemsprice As PriceCatInfo, ByVal catitemsoffset As Integer, ByVal catitemslimit As Integer, ByVal catorderfulfillmenttime As Integer)
        Me.doShowCatAsync(sessionhandle, catid, catitemstate, catitemoption, catitemdurationoption, catattribfields, catsortoptions, catitemsprice, catitemsoffset, catitemslimit, catorderfulfillmenttime, Nothing)
    End Sub
    
    Public Overloads Sub doShowCatAsync(ByVal sessionhandle As String, ByVal catid As Integer, ByVal catitemstate As Integer, ByVal catitemoption As Integer, ByVal catitemdurationoption As DurationTimeInfo, ByVal catattribfields() As FieldsValue, ByVal catsortoptions As Integer, ByVal catitemsprice As PriceCatInfo, ByVal catitemsoffset As Integer, ByVal catitemslimit As Integer, ByVal catorderfulfillmenttime As Integer, ByVal userState As Object)
        ' Creates the delegate lazily and only once, so repeated asynchronous calls share one
        ' callback instance instead of allocating a new one each time.
        If (Me.doShowCatOperationCompleted Is Nothing) Then
            Me.doShowCatOperationCompleted = AddressOf Me.OndoShowCatOperationCompleted
        End If
        ' Sends the same eleven inputs in the same order as the blocking call. The call returns at
        ' once, and the reply is delivered later to the cached delegate together with userState.
        Me.InvokeAsync("doShowCat", New Object() {sessionhandle, catid, catitemstate, catitemoption, catitemdurationoption, catattribfields, catsortoptions, catitemsprice, catitemsoffset, catitemslimit, catorderfulfillmenttime}, Me.doShowCatOperationCompleted, userState)
    End Sub
    
    Private Sub OndoShowCatOperationCompleted(ByVal arg As Object)
        ' Reads the event's hidden backing field, which is Nothing while no handler is attached.
        ' In that case the reply, including any error or cancellation, is silently dropped.
        If (Not (Me.doShowCatCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the raw reply array through unchanged, so the completed-event argument object
            ' is expected to read positions 0 to 5 the same way the blocking call does. Faults
            ' arrive here in the Error property instead of being thrown.
            RaiseEvent doShowCatCompleted(Me, New doShowCatCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Declares the same RPC call shape for the item-details operation. Its eight input flags are
    ''' sent as integers.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#doshowiteminfoext", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doShowItemInfoExt(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("item-id")> ByVal itemid As Long, <System.Xml.Serialization.SoapElementAttribute("get-desc")> ByVal getdesc As Integer, <System.Xml.Serialization.SoapElementAttribute("get-image-url")> ByVal getimageurl As Integer, <System.Xml.Serialization.SoapElementAttribute("get-attribs")> ByVal getattribs As Integer, <System.Xml.Serialization.SoapElementAttribute("get-postage-options")> ByVal getpostageoptions As Integer, <System.Xml.Serialization.SoapElementAttribute("get-company-info")> ByVal getcompanyinfo As Integer, <System.Xml.Serialization.SoapElementAttribute("get-product-info")> ByVal getproductinfo As Integer, <System.Xml.Serialization.SoapElementAttribute("item-cat-path")> ByRef itemcatpath() As ItemCatList, <System.Xml.Serialization.SoapElementAttribute("item-img-list")> ByRef itemimglist() As ItemImageList, <System.Xml.Serialization.SoapElementAttribute("item-attrib-list")> ByRef itemattriblist() As AttribStruct, <System.Xml.Serialization.SoapElementAttribute("item-postage-options")> ByRef itempostageoptions() As PostageStruct, <System.Xml.Serialization.SoapElementAttribute("item-payment-options")> ByRef itempaymentoptions As ItemPaymentOptions, <System.Xml.Serialization.SoapElementAttribute("item-company-info")> ByRef itemcompanyinfo As CompanyInfoStruct, <System.Xml.Serialization.SoapElementAttribute("item-product-info")> ByRef itemproductinfo As ProductStruct) As <System.Xml.Serialization.SoapElementAttribute("item-list-info-ext")> ItemInfoExt
        ' Sends the session handle, the item id and six integer flags. The seven ByRef values are
        ' filled only from the reply, so anything the caller stored in them beforehand is
        ' replaced.
        Dim results() As Object = Me.Invoke("doShowItemInfoExt", New Object() {sessionhandle, itemid, getdesc, getimageurl, getattribs, getpostageoptions, getcompanyinfo, getproductinfo})
        ' Indices 1 to 7 follow the declared order: category path, images, attributes, postage,
        ' payment, company and product. Index 0, read last, is the main item record.
        itemcatpath = CType(results(1),ItemCatList())
        itemimglist = CType(results(2),ItemImageList())
        itemattriblist = CType(results(3),AttribStruct())
        itempostageoptions = CType(results(4),PostageStruct())
        itempaymentoptions = CType(results(5),ItemPaymentOptions)
        itemcompanyinfo = CType(results(6),CompanyInfoStruct)
        itemproductinfo = CType(results(7),ProductStruct)
        Return CType(results(0),ItemInfoExt)
    End Function
    
    Public Overloads Sub doShowItemInfoExtAsync(ByVal sessionhandle As String, ByVal itemid As Long, ByVal getdesc As Integer, ByVal getimageurl As Integer, ByVal getattribs As Integer, ByVal getpostageoptions As Integer, ByVal getcompanyinfo As Integer, ByVal getproductinfo As Integer)
        Me.doShowItemInfoExtAsync(sessionhandle, itemid, getdesc, getimageurl, getattribs, getpostageoptions, getcompanyinfo, getproductinfo, Nothing)
    End Sub
    
    Public Overloads Sub doShowItemInfoExtAsync(ByVal sessionhandle As String, ByVal itemid As Long, ByVal getdesc As Integer, ByVal getimageurl As Integer, ByVal getattribs As Integer, ByVal getpostageoptions As Integer, ByVal getcompanyinfo As Integer, ByVal getproductinfo As Integer, ByVal userState As Object)
        If (Me.doShowItemInfoExtOperationCompleted Is Nothing) Then
            Me.doShowItemInfoExtOperationCompleted = AddressOf Me.OndoShowItemInfoExtOperationCompleted
        End If
        Me.InvokeAsync("doShowItemInfoExt", New Object() {sessionhandle, itemid, getdesc, getimageurl, getattribs, getpostageoptions, getcompanyinfo, getproductinfo}, Me.doShowItemInfoExtOperationCompleted, userState)
    End Sub
    
    Private Sub OndoShowItemInfoExtOperationCompleted(ByVal arg As Object)
        If (Not (Me.doShowItemInfoExtCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doShowItemInfoExtCompleted(Me, New doShowItemInfoExtCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike the other operations here, this one authenticates with webapi-key rather than a
    ''' session handle. The user-country value is its return.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#doshowuser", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doShowUser(<System.Xml.Serialization.SoapElementAttribute("webapi-key")> ByVal webapikey As String, <System.Xml.Serialization.SoapElementAttribute("country-id")> ByVal countryid As Integer, <System.Xml.Serialization.SoapElementAttribute("user-id")> ByRef userid As Long, <System.Xml.Serialization.SoapElementAttribute("user-login")> ByRef userlogin As String, <System.Xml.Serialization.SoapElementAttribute("user-create-date")> ByRef usercreatedate As Long, <System.Xml.Serialization.SoapElementAttribute("user-login-date")> ByRef userlogindate As Long, <System.Xml.Serialization.SoapElementAttribute("user-rating")> ByRef userrating As Integer, <System.Xml.Serialization.SoapElementAttribute("user-is-new-user")> ByRef userisnewuser As Integer, <System.Xml.Serialization.SoapElementAttribute("user-not-activated")> ByRef usernotactivated As Integer, <System.Xml.Serialization.SoapElementAttribute("user-closed")> ByRef userclosed As Integer, <System.Xml.Serialization.SoapElementAttribute("user-blocked")> ByRef userblocked As Integer, <System.Xml.Serialization.SoapElementAttribute("user-terminated")> ByRef userterminated As Integer, <System.Xml.Serialization.SoapElementAttribute("user-has-page")> ByRef userhaspage As Integer, <System.Xml.Serialization.SoapElementAttribute("user-is-sseller")> ByRef userissseller As Integer, <System.Xml.Serialization.SoapElementAttribute("user-is-eco")> ByRef useriseco As Integer, <System.Xml.Serialization.SoapElementAttribute("user-positive-feedback")> ByRef userpositivefeedback As ShowUserFeedbacks, <System.Xml.Serialization.SoapElementAttribute("user-negative-feedback")> ByRef usernegativefeedback As ShowUserFeedbacks, <System.Xml.Serialization.SoapElementAttribute("user-neutral-feedback")> ByRef userneutralfeedback As ShowUserFeedbacks, <System.Xml.Serialization.SoapElementAttribute("user-junior-status")> ByRef userjuniorstatus As Integer, <System.Xml.Serialization.SoapElementAttribute("user-has-shop")> ByRef userhasshop As Integer, <System.Xml.Serialization.SoapElementAttribute("user-company-icon")> ByRef usercompanyicon As Integer, <System.Xml.Serialization.SoapElementAttribute("user-sell-rating-count")> ByRef usersellratingcount As Integer, <System.Xml.Serialization.SoapElementAttribute("user-sell-rating-average")> ByRef usersellratingaverage() As SellRatingAverageStruct, <System.Xml.Serialization.SoapElementAttribute("user-is-allegro-standard")> ByRef userisallegrostandard As Integer, <System.Xml.Serialization.SoapElementAttribute("user-is-b2c-seller")> ByRef userisb2cseller As Integer) As <System.Xml.Serialization.SoapElementAttribute("user-country")> Integer
        ' userid and userlogin are both sent and also overwritten from the reply, which makes them
        ' in/out values. The other twenty-two ByRef values are output only. Adding a new input
        ' means inserting it here at its declared position.
        Dim results() As Object = Me.Invoke("doShowUser", New Object() {webapikey, countryid, userid, userlogin})
        ' The reply holds twenty-four values: the country at index 0 and twenty-three ByRef
        ' outputs at indices 1 to 23, in parameter order. For example, results(14) to results(16)
        ' are the positive, negative and neutral feedback records.
        userid = CType(results(1),Long)
        userlogin = CType(results(2),String)
        usercreatedate = CType(results(3),Long)
        userlogindate = CType(results(4),Long)
        userrating = CType(results(5),Integer)
        userisnewuser = CType(results(6),Integer)
        usernotactivated = CType(results(7),Integer)
        userclosed = CType(results(8),Integer)
        userblocked = CType(results(9),Integer)
        userterminated = CType(results(10),Integer)
        userhaspage = CType(results(11),Integer)
        userissseller = CType(results(12),Integer)
        useriseco = CType(results(13),Integer)
        userpositivefeedback = CType(results(14),ShowUserFeedbacks)
        usernegativefeedback = CType(results(15),ShowUserFeedbacks)
        userneutralfeedback = CType(results(16),ShowUserFeedbacks)
        userjuniorstatus = CType(results(17),Integer)
        userhasshop = CType(results(18),Integer)
        usercompanyicon = CType(results(19),Integer)
        usersellratingcount = CType(results(20),Integer)
        usersellratingaverage = CType(results(21),SellRatingAverageStruct())
        userisallegrostandard = CType(results(22),Integer)
        userisb2cseller = CType(results(23),Integer)
        ' Returns the user-country integer from index 0. All ByRef outputs are assigned before
        ' this point, so a caller sees them only after the call succeeds.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' userid and userlogin are taken ByVal here, so the asynchronous path never writes values back
    ''' into the caller's variables. Results come only through the completed event.
    ''' </summary>
    Public Overloads Sub doShowUserAsync(ByVal webapikey As String, ByVal countryid As Integer, ByVal userid As Long, ByVal userlogin As String)
        Me.doShowUserAsync(webapikey, countryid, userid, userlogin, Nothing)
    End Sub
    
    ''' <summary>
    ''' The asynchronous form sends the same four inputs as the blocking call, in the same order, so
    ''' both paths produce the same request.
    ''' </summary>
    Public Overloads Sub doShowUserAsync(ByVal webapikey As String, ByVal countryid As Integer, ByVal userid As Long, ByVal userlogin As String, ByVal userState As Object)
        If (Me.doShowUserOperationCompleted Is Nothing) Then
            Me.doShowUserOperationCompleted = AddressOf Me.OndoShowUserOperationCompleted
        End If
        Me.InvokeAsync("doShowUser", New Object() {webapikey, countryid, userid, userlogin}, Me.doShowUserOperationCompleted, userState)
    End Sub
    
    Private Sub OndoShowUserOperationCompleted(ByVal arg As Object)
        If (Not (Me.doShowUserCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doShowUserCompleted(Me, New doShowUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Uses the same RPC attribute pattern, authenticated with webapi-key and a country id.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#doshowuserpage", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doShowUserPage(<System.Xml.Serialization.SoapElementAttribute("webapi-key")> ByVal webapikey As String, <System.Xml.Serialization.SoapElementAttribute("country-id")> ByVal countryid As Integer, <System.Xml.Serialization.SoapElementAttribute("user-id")> ByVal userid As Long, <System.Xml.Serialization.SoapElementAttribute("user-page-pharmacy-permit")> ByRef userpagepharmacypermit As String, <System.Xml.Serialization.SoapElementAttribute("user-page-alcohol-permit")> ByRef userpagealcoholpermit As String) As <System.Xml.Serialization.SoapElementAttribute("user-page-content")> String
        ' Three inputs are sent. The reply has three elements: the page content at index 0 and the
        ' two permit strings at indices 1 and 2.
        Dim results() As Object = Me.Invoke("doShowUserPage", New Object() {webapikey, countryid, userid})
        userpagepharmacypermit = CType(results(1),String)
        userpagealcoholpermit = CType(results(2),String)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub doShowUserPageAsync(ByVal webapikey As String, ByVal countryid As Integer, ByVal userid As Long)
        Me.doShowUserPageAsync(webapikey, countryid, userid, Nothing)
    End Sub
    
    Public Overloads Sub doShowUserPageAsync(ByVal webapikey As String, ByVal countryid As Integer, ByVal userid As Long, ByVal userState As Object)
        ' Same lazy, single creation of the completion delegate as the other operations, kept in
        ' this operation's own field.
        If (Me.doShowUserPageOperationCompleted Is Nothing) Then
            Me.doShowUserPageOperationCompleted = AddressOf Me.OndoShowUserPageOperationCompleted
        End If
        Me.InvokeAsync("doShowUserPage", New Object() {webapikey, countryid, userid}, Me.doShowUserPageOperationCompleted, userState)
    End Sub
    
    Private Sub OndoShowUserPageOperationCompleted(ByVal arg As Object)
        If (Not (Me.doShowUserPageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doShowUserPageCompleted(Me, New doShowUserPageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Looks up an item through a caller-side local id and returns the service's item id as a Long.
    ''' The item-listed and item-starting-time values come back as ByRef outputs.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#doverifyitem", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doVerifyItem(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("local-id")> ByVal localid As Integer, <System.Xml.Serialization.SoapElementAttribute("item-listed")> ByRef itemlisted As Integer, <System.Xml.Serialization.SoapElementAttribute("item-starting-time")> ByRef itemstartingtime As Long) As <System.Xml.Serialization.SoapElementAttribute("item-id")> Long
        ' Only the session handle and local id are sent. The reply supplies the item id at index
        ' 0, the listed flag at 1 and the starting time at 2.
        Dim results() As Object = Me.Invoke("doVerifyItem", New Object() {sessionhandle, localid})
        itemlisted = CType(results(1),Integer)
        itemstartingtime = CType(results(2),Long)
        Return CType(results(0),Long)
    End Function
    
    Public Overloads Sub doVerifyItemAsync(ByVal sessionhandle As String, ByVal localid As Integer)
        Me.doVerifyItemAsync(sessionhandle, localid, Nothing)
    End Sub
    
    ''' <summary>
    ''' The token passed as userState reaches the completed event unchanged, and the same token is
    ''' the value to pass to CancelAsync to cancel this call.
    ''' </summary>
    Public Overloads Sub doVerifyItemAsync(ByVal sessionhandle As String, ByVal localid As Integer, ByVal userState As Object)
        If (Me.doVerifyItemOperationCompleted Is Nothing) Then
            Me.doVerifyItemOperationCompleted = AddressOf Me.OndoVerifyItemOperationCompleted
        End If
        Me.InvokeAsync("doVerifyItem", New Object() {sessionhandle, localid}, Me.doVerifyItemOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' As with the other callbacks, this does nothing unless a handler is attached to
    ''' doVerifyItemCompleted.
    ''' </summary>
    Private Sub OndoVerifyItemOperationCompleted(ByVal arg As Object)
        If (Not (Me.doVerifyItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doVerifyItemCompleted(Me, New doVerifyItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Shadows the inherited method and simply forwards to it. Passing the token given to an
    ''' asynchronous call cancels that pending call, and its completed event then reports Cancelled.
    ''' </summary>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        MyBase.CancelAsync(userState)
    End Sub
End Class
