' Exposes eight operations of a remote SOAP RPC service as client methods on this partial proxy
' class, each in a blocking form and an event-driven asynchronous form. A blocking call packs its
' arguments into an Object array in declared parameter order and passes it to the inherited
' Invoke. It then unpacks the returned array: element 0 is the return value, and later elements
' feed ByRef parameters in order. An asynchronous call creates one SendOrPostCallback per
' operation on first use, keeps it in a private field for later calls, and hands it to
' InvokeAsync. When the request ends, that callback wraps the outcome in an operation-specific
' event args object and raises the matching Completed event. Option Strict Off relaxes VB's
' conversion checks for the whole file, though every result is still converted with an explicit
' CType.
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
    ''' Cached completion delegate for doCancelTransactionAsync; it stays Nothing until the first
    ''' asynchronous call, then the same instance is passed to InvokeAsync on every later call.
    ''' </summary>
    Private doCancelTransactionOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This and the following six fields obey the same rule, one per operation; each is written and
    ''' read only by its own Async overload.
    ''' </summary>
    Private doChangeItemFieldsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doChangePriceItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doChangeQuantityItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doCheckExternalKeyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doCheckItemDescriptionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doCheckNewAuctionExtOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doCreateItemTemplateOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SoapRpcMethod sends the request in RPC style with the given SOAPAction value and namespaces;
    ''' the SoapElement names on parameters and return value set the hyphenated element names on the
    ''' wire, so renaming a VB parameter leaves the message unchanged but editing an attribute
    ''' string does not.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#docanceltransaction", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doCancelTransaction(<System.Xml.Serialization.SoapElementAttribute("session-id")> ByVal sessionid As String, <System.Xml.Serialization.SoapElementAttribute("transaction-id")> ByVal transactionid As Long) As <System.Xml.Serialization.SoapElementAttribute("cancellation-result")> Integer
        ' Invoke matches array elements to parameters by position, so this order must follow the
        ' declared parameter order; a SOAP fault surfaces here as a thrown SoapException rather
        ' than a return value.
        Dim results() As Object = Me.Invoke("doCancelTransaction", New Object() {sessionid, transactionid})
        ' If element 0 were Nothing, CType to Integer would give 0 in VB, so a missing result
        ' would read as 0 instead of failing.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState, so Completed handlers cannot tell overlapping calls made
    ''' through this overload apart by their state.
    ''' </summary>
    Public Overloads Sub doCancelTransactionAsync(ByVal sessionid As String, ByVal transactionid As Long)
        Me.doCancelTransactionAsync(sessionid, transactionid, Nothing)
    End Sub
    
    Public Overloads Sub doCancelTransactionAsync(ByVal sessionid As String, ByVal transactionid As Long, ByVal userState As Object)
        ' The delegate is built only on the first asynchronous call; afterwards the stored
        ' instance is reused.
        If (Me.doCancelTransactionOperationCompleted Is Nothing) Then
            Me.doCancelTransactionOperationCompleted = AddressOf Me.OndoCancelTransactionOperationCompleted
        End If
        ' Returns at once; the argument order matches the blocking doCancelTransaction, and
        ' userState is passed through to the completion callback together with the result or
        ' error.
        Me.InvokeAsync("doCancelTransaction", New Object() {sessionid, transactionid}, Me.doCancelTransactionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback shared by all doCancelTransactionAsync calls; arg is the outcome object
    ''' InvokeAsync hands to the delegate.
    ''' </summary>
    Private Sub OndoCancelTransactionOperationCompleted(ByVal arg As Object)
        ' The hidden doCancelTransactionCompletedEvent field backs the event; with no subscribers
        ' the outcome, including any error, is discarded.
        If (Not (Me.doCancelTransactionCompletedEvent) Is Nothing) Then
            ' The cast relies on InvokeAsync handing this callback an InvokeCompletedEventArgs;
            ' any other type would raise InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A server fault reaches subscribers through Error rather than being thrown, and
            ' Results keeps the raw reply array for the args type to read.
            RaiseEvent doCancelTransactionCompleted(Me, New doCancelTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' fieldstomodify and fieldstoremove go out as arrays of FieldsValue and Integer; previewonly
    ''' travels as an Integer, not a Boolean.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dochangeitemfields", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doChangeItemFields(<System.Xml.Serialization.SoapElementAttribute("session-id")> ByVal sessionid As String, <System.Xml.Serialization.SoapElementAttribute("item-id")> ByVal itemid As Long, <System.Xml.Serialization.SoapElementAttribute("fields-to-modify")> ByVal fieldstomodify() As FieldsValue, <System.Xml.Serialization.SoapElementAttribute("fields-to-remove")> ByVal fieldstoremove() As Integer, <System.Xml.Serialization.SoapElementAttribute("preview-only")> ByVal previewonly As Integer) As <System.Xml.Serialization.SoapElementAttribute("changed-item")> ChangedItemStruct
        ' Five arguments in declared order; with no ByRef parameters the reply carries only
        ' element 0.
        Dim results() As Object = Me.Invoke("doChangeItemFields", New Object() {sessionid, itemid, fieldstomodify, fieldstoremove, previewonly})
        Return CType(results(0),ChangedItemStruct)
    End Function
    
    Public Overloads Sub doChangeItemFieldsAsync(ByVal sessionid As String, ByVal itemid As Long, ByVal fieldstomodify() As FieldsValue, ByVal fieldstoremove() As Integer, ByVal previewonly As Integer)
        Me.doChangeItemFieldsAsync(sessionid, itemid, fieldstomodify, fieldstoremove, previewonly, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same lazy-delegate pattern as doCancelTransactionAsync; the five arguments keep the order
    ''' used by the blocking doChangeItemFields.
    ''' </summary>
    Public Overloads Sub doChangeItemFieldsAsync(ByVal sessionid As String, ByVal itemid As Long, ByVal fieldstomodify() As FieldsValue, ByVal fieldstoremove() As Integer, ByVal previewonly As Integer, ByVal userState As Object)
        If (Me.doChangeItemFieldsOperationCompleted Is Nothing) Then
            Me.doChangeItemFieldsOperationCompleted = AddressOf Me.OndoChangeItemFieldsOperationCompleted
        End If
        Me.InvokeAsync("doChangeItemFields", New Object() {sessionid, itemid, fieldstomodify, fieldstoremove, previewonly}, Me.doChangeItemFieldsOperationCompleted, userState)
    End Sub
    
    Private Sub OndoChangeItemFieldsOperationCompleted(ByVal arg As Object)
        If (Not (Me.doChangeItemFieldsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doChangeItemFieldsCompleted(Me, New doChangeItemFieldsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' itemid is ByRef: its current value is sent with the request and then replaced by the value
    ''' the service returns.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dochangepriceitem", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doChangePriceItem(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("item-id")> ByRef itemid As Long, <System.Xml.Serialization.SoapElementAttribute("new-starting-price")> ByVal newstartingprice As Single, <System.Xml.Serialization.SoapElementAttribute("new-reserve-price")> ByVal newreserveprice As Single, <System.Xml.Serialization.SoapElementAttribute("new-buy-now-price")> ByVal newbuynowprice As Single) As <System.Xml.Serialization.SoapElementAttribute("item-info")> String
        Dim results() As Object = Me.Invoke("doChangePriceItem", New Object() {sessionhandle, itemid, newstartingprice, newreserveprice, newbuynowprice})
        ' Element 1 holds the returned item-id because element 0 is the return value; a reply of
        ' {"info", 42} sets itemid to 42 and returns "info".
        itemid = CType(results(1),Long)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' The asynchronous form takes itemid ByVal, so the caller's variable is not updated; the
    ''' returned id is present only in the Results handed to the Completed args.
    ''' </summary>
    Public Overloads Sub doChangePriceItemAsync(ByVal sessionhandle As String, ByVal itemid As Long, ByVal newstartingprice As Single, ByVal newreserveprice As Single, ByVal newbuynowprice As Single)
        Me.doChangePriceItemAsync(sessionhandle, itemid, newstartingprice, newreserveprice, newbuynowprice, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same pattern as above, with the five values sent in the order of the blocking
    ''' doChangePriceItem.
    ''' </summary>
    Public Overloads Sub doChangePriceItemAsync(ByVal sessionhandle As String, ByVal itemid As Long, ByVal newstartingprice As Single, ByVal newreserveprice As Single, ByVal newbuynowprice As Single, ByVal userState As Object)
        If (Me.doChangePriceItemOperationCompleted Is Nothing) Then
            Me.doChangePriceItemOperationCompleted = AddressOf Me.OndoChangePriceItemOperationCompleted
        End If
        Me.InvokeAsync("doChangePriceItem", New Object() {sessionhandle, itemid, newstartingprice, newreserveprice, newbuynowprice}, Me.doChangePriceItemOperationCompleted, userState)
    End Sub
    
    Private Sub OndoChangePriceItemOperationCompleted(ByVal arg As Object)
        If (Not (Me.doChangePriceItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doChangePriceItemCompleted(Me, New doChangePriceItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Only sessionhandle, itemid and newitemquantity are sent; whatever the caller holds in
    ''' itemquantityleft and itemquantitysold is ignored and overwritten from the reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dochangequantityitem", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doChangeQuantityItem(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("item-id")> ByRef itemid As Long, <System.Xml.Serialization.SoapElementAttribute("new-item-quantity")> ByVal newitemquantity As Integer, <System.Xml.Serialization.SoapElementAttribute("item-quantity-left")> ByRef itemquantityleft As Integer, <System.Xml.Serialization.SoapElementAttribute("item-quantity-sold")> ByRef itemquantitysold As Integer) As <System.Xml.Serialization.SoapElementAttribute("item-info")> String
        Dim results() As Object = Me.Invoke("doChangeQuantityItem", New Object() {sessionhandle, itemid, newitemquantity})
        ' Reply elements map in order, 1 to itemid, 2 to quantity left and 3 to quantity sold; a
        ' reply of {"info", 7, 3, 2} leaves itemid 7, left 3, sold 2 and returns "info".
        itemid = CType(results(1),Long)
        itemquantityleft = CType(results(2),Integer)
        itemquantitysold = CType(results(3),Integer)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Only the three sent values are parameters here; the quantity results arrive through the
    ''' Completed event args, not through arguments.
    ''' </summary>
    Public Overloads Sub doChangeQuantityItemAsync(ByVal sessionhandle As String, ByVal itemid As Long, ByVal newitemquantity As Integer)
        Me.doChangeQuantityItemAsync(sessionhandle, itemid, newitemquantity, Nothing)
    End Sub
    
    Public Overloads Sub doChangeQuantityItemAsync(ByVal sessionhandle As String, ByVal itemid As Long, ByVal newitemquantity As Integer, ByVal userState As Object)
        If (Me.doChangeQuantityItemOperationCompleted Is Nothing) Then
            Me.doChangeQuantityItemOperationCompleted = AddressOf Me.OndoChangeQuantityItemOperationCompleted
        End If
        Me.InvokeAsync("doChangeQuantityItem", New Object() {sessionhandle, itemid, newitemquantity}, Me.doChangeQuantityItemOperationCompleted, userState)
    End Sub
    
    Private Sub OndoChangeQuantityItemOperationCompleted(ByVal arg As Object)
        If (Not (Me.doChangeQuantityItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doChangeQuantityItemCompleted(Me, New doChangeQuantityItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike the session-based operations it takes no session value; the four inputs are sent as
    ''' given and the Integer result is returned after conversion.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#docheckexternalkey", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doCheckExternalKey(<System.Xml.Serialization.SoapElementAttribute("webapi-key")> ByVal webapikey As String, <System.Xml.Serialization.SoapElementAttribute("user-id")> ByVal userid As Long, <System.Xml.Serialization.SoapElementAttribute("item-id")> ByVal itemid As Long, <System.Xml.Serialization.SoapElementAttribute("hash-key")> ByVal hashkey As String) As <System.Xml.Serialization.SoapElementAttribute("result")> Integer
        Dim results() As Object = Me.Invoke("doCheckExternalKey", New Object() {webapikey, userid, itemid, hashkey})
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub doCheckExternalKeyAsync(ByVal webapikey As String, ByVal userid As Long, ByVal itemid As Long, ByVal hashkey As String)
        Me.doCheckExternalKeyAsync(webapikey, userid, itemid, hashkey, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same pattern as the other Async overloads, with the four values in the order of the blocking
    ''' doCheckExternalKey.
    ''' </summary>
    Public Overloads Sub doCheckExternalKeyAsync(ByVal webapikey As String, ByVal userid As Long, ByVal itemid As Long, ByVal hashkey As String, ByVal userState As Object)
        If (Me.doCheckExternalKeyOperationCompleted Is Nothing) Then
            Me.doCheckExternalKeyOperationCompleted = AddressOf Me.OndoCheckExternalKeyOperationCompleted
        End If
        Me.InvokeAsync("doCheckExternalKey", New Object() {webapikey, userid, itemid, hashkey}, Me.doCheckExternalKeyOperationCompleted, userState)
    End Sub
    
    Private Sub OndoCheckExternalKeyOperationCompleted(ByVal arg As Object)
        If (Not (Me.doCheckExternalKeyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doCheckExternalKeyCompleted(Me, New doCheckExternalKeyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends the description text with the session id; the reply's single element is converted to
    ''' ItemDescriptionStruct.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#docheckitemdescription", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doCheckItemDescription(<System.Xml.Serialization.SoapElementAttribute("session-id")> ByVal sessionid As String, <System.Xml.Serialization.SoapElementAttribute("description-content")> ByVal descriptioncontent As String) As <System.Xml.Serialization.SoapElementAttribute("item-description")> ItemDescriptionStruct
        Dim results() As Object = Me.Invoke("doCheckItemDescription", New Object() {sessionid, descriptioncontent})
        Return CType(results(0),ItemDescriptionStruct)
    End Function
    
    Public Overloads Sub doCheckItemDescriptionAsync(ByVal sessionid As String, ByVal descriptioncontent As String)
        Me.doCheckItemDescriptionAsync(sessionid, descriptioncontent, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same pattern as above, sending sessionid and descriptioncontent in that order.
    ''' </summary>
    Public Overloads Sub doCheckItemDescriptionAsync(ByVal sessionid As String, ByVal descriptioncontent As String, ByVal userState As Object)
        If (Me.doCheckItemDescriptionOperationCompleted Is Nothing) Then
            Me.doCheckItemDescriptionOperationCompleted = AddressOf Me.OndoCheckItemDescriptionOperationCompleted
        End If
        Me.InvokeAsync("doCheckItemDescription", New Object() {sessionid, descriptioncontent}, Me.doCheckItemDescriptionOperationCompleted, userState)
    End Sub
    
    Private Sub OndoCheckItemDescriptionOperationCompleted(ByVal arg As Object)
        If (Not (Me.doCheckItemDescriptionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doCheckItemDescriptionCompleted(Me, New doCheckItemDescriptionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' fields has no SoapElement attribute, so it is serialized under its VB parameter name;
    ''' itempricedesc and itemisallegrostandard are outputs only and are never sent.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dochecknewauctionext", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doCheckNewAuctionExt(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, ByVal fields() As FieldsValue, <System.Xml.Serialization.SoapElementAttribute("item-price-desc")> ByRef itempricedesc As String, <System.Xml.Serialization.SoapElementAttribute("item-is-allegro-standard")> ByRef itemisallegrostandard As Integer) As <System.Xml.Serialization.SoapElementAttribute("item-price")> String
        ' Only two arguments go out, matching the two input parameters.
        Dim results() As Object = Me.Invoke("doCheckNewAuctionExt", New Object() {sessionhandle, fields})
        ' Element 1 feeds itempricedesc and element 2 feeds itemisallegrostandard; the return
        ' value, named item-price on the wire, is a String rather than a number.
        itempricedesc = CType(results(1),String)
        itemisallegrostandard = CType(results(2),Integer)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub doCheckNewAuctionExtAsync(ByVal sessionhandle As String, ByVal fields() As FieldsValue)
        Me.doCheckNewAuctionExtAsync(sessionhandle, fields, Nothing)
    End Sub
    
    Public Overloads Sub doCheckNewAuctionExtAsync(ByVal sessionhandle As String, ByVal fields() As FieldsValue, ByVal userState As Object)
        If (Me.doCheckNewAuctionExtOperationCompleted Is Nothing) Then
            Me.doCheckNewAuctionExtOperationCompleted = AddressOf Me.OndoCheckNewAuctionExtOperationCompleted
        End If
        Me.InvokeAsync("doCheckNewAuctionExt", New Object() {sessionhandle, fields}, Me.doCheckNewAuctionExtOperationCompleted, userState)
    End Sub
    
    Private Sub OndoCheckNewAuctionExtOperationCompleted(ByVal arg As Object)
        If (Not (Me.doCheckNewAuctionExtCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doCheckNewAuctionExtCompleted(Me, New doCheckNewAuctionExtCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Creates a template from a name and a FieldsValue array; with no ByRef outputs the reply has
    ''' only element 0, converted to CreatedItemTemplateStruct.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#docreateitemtemplate", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doCreateItemTemplate(<System.Xml.Serialization.SoapElementAttribute("session-id")> ByVal sessionid As String, <System.Xml.Serialization.SoapElementAttribute("item-template-name")> ByVal itemtemplatename As String, <System.Xml.Serialization.SoapElementAttribute("item-template-fields")> ByVal itemtemplatefields() As FieldsValue) As <System.Xml.Serialization.SoapElementAttribute("created-item-template")> CreatedItemTemplateStruct
        Dim results() As Object = Me.Invoke("doCreateItemTemplate", New Object() {sessionid, itemtemplatename, itemtemplatefields})
        Return CType(results(0),CreatedItemTemplateStruct)
    End Function
    
    Public Overloads Sub doCreateItemTemplateAsync(ByVal sessionid As String, ByVal itemtemplatename As String, ByVal itemtemplatefields() As FieldsValue)
        Me.doCreateItemTemplateAsync(sessionid, itemtemplatename, itemtemplatefields, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same lazy-delegate and InvokeAsync pattern as the other operations, with the three arguments
    ''' in declared order.
    ''' </summary>
    Public Overloads Sub doCreateItemTemplateAsync(ByVal sessionid As String, ByVal itemtemplatename As String, ByVal itemtemplatefields() As FieldsValue, ByVal userState As Object)
        If (Me.doCreateItemTemplateOperationCompleted Is Nothing) Then
            Me.doCreateItemTemplateOperationCompleted = AddressOf Me.OndoCreateItemTemplateOperationCompleted
        End If
        Me.InvokeAsync("doCreateItemTemplate", New Object() {sessionid, itemtemplatename, itemtemplatefields}, Me.doCreateItemTemplateOperationCompleted, userState)
    End Sub
    
    Private Sub OndoCreateItemTemplateOperationCompleted(ByVal arg As Object)
        ' As with the other handlers, nothing is raised and the outcome is dropped when
        ' doCreateItemTemplateCompleted has no subscribers.
        If (Not (Me.doCreateItemTemplateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doCreateItemTemplateCompleted(Me, New doCreateItemTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
