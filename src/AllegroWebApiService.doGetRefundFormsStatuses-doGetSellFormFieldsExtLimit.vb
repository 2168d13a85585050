' Wraps eight remote SOAP operations as methods of a client proxy, each in a blocking form and an
' event-driven form. A blocking method packs its request values into an object array and hands it
' to the inherited Invoke. It then unpacks the returned array: slot 0 is the main result, and
' later slots fill the ByRef outputs in declaration order. An async method stores one callback
' delegate per operation in a private field, created on first use, and passes it to InvokeAsync.
' When the call ends, a private handler wraps the library's completion arguments in an
' operation-specific args object and raises the matching Completed event. The operation name
' string, the argument order and the result-slot order must stay in step with the method signature
' and its SOAP attributes.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class AllegroWebApiService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Each of these eight fields caches the SendOrPostCallback for one operation; it stays Nothing
    ''' until the first async call of that operation and is then reused for every later call on this
    ''' instance.
    ''' </summary>
    Private doGetRefundFormsStatusesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetRefundReasonsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetRefundTransactionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetRelatedItemsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetSellFormAttribsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetSellFormFieldsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetSellFormFieldsExtOperationCompleted As System.Threading.SendOrPostCallback
    
    Private doGetSellFormFieldsExtLimitOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The attribute sets the SOAP action and the request and response namespaces for RPC encoding;
    ''' the SoapElement names on parameters and return value become the XML element names, so the
    ''' hyphenated names must match what the service expects.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetrefundformsstatuses", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetRefundFormsStatuses(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, <System.Xml.Serialization.SoapElementAttribute("refund-forms-statuses-data-arr")> ByVal refundformsstatusesdataarr() As RefundFormStatusStruct) As <System.Xml.Serialization.SoapElementAttribute("refund-forms-statuses-results-arr")> RefundFormStatusResultStruct()
        ' Invoke finds this method by the name string, serializes the array items by position
        ' against the parameter list, sends the request and blocks until the response arrives; a
        ' SOAP fault surfaces as an exception instead of a return value.
        Dim results() As Object = Me.Invoke("doGetRefundFormsStatuses", New Object() {sessionhandle, refundformsstatusesdataarr})
        ' Slot 0 holds the deserialized return value; if that slot is Nothing, the cast passes
        ' Nothing through to the caller unchanged.
        Return CType(results(0),RefundFormStatusResultStruct())
    End Function
    
    ''' <summary>
    ''' Convenience overload that passes Nothing as userState, so completed-event handlers cannot
    ''' tell apart concurrent calls made through it.
    ''' </summary>
    Public Overloads Sub doGetRefundFormsStatusesAsync(ByVal sessionhandle As String, ByVal refundformsstatusesdataarr() As RefundFormStatusStruct)
        Me.doGetRefundFormsStatusesAsync(sessionhandle, refundformsstatusesdataarr, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState comes back unchanged in the completed event args, letting a caller match each
    ''' completion to its request when several calls are in flight.
    ''' </summary>
    Public Overloads Sub doGetRefundFormsStatusesAsync(ByVal sessionhandle As String, ByVal refundformsstatusesdataarr() As RefundFormStatusStruct, ByVal userState As Object)
        ' The delegate is built only on first use and kept in the field, so repeated async calls
        ' don't create a new callback each time.
        If (Me.doGetRefundFormsStatusesOperationCompleted Is Nothing) Then
            Me.doGetRefundFormsStatusesOperationCompleted = AddressOf Me.OndoGetRefundFormsStatusesOperationCompleted
        End If
        ' InvokeAsync returns at once; when the call finishes, the callback receives an
        ' InvokeCompletedEventArgs carrying results, error, cancellation flag and the userState
        ' given here.
        Me.InvokeAsync("doGetRefundFormsStatuses", New Object() {sessionhandle, refundformsstatusesdataarr}, Me.doGetRefundFormsStatusesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for the async form; arg is typed Object by the SendOrPostCallback
    ''' signature and is cast back below.
    ''' </summary>
    Private Sub OndoGetRefundFormsStatusesOperationCompleted(ByVal arg As Object)
        ' doGetRefundFormsStatusesCompletedEvent is the backing field VB creates for the event;
        ' when no handler is attached, the outcome, including any error, is dropped without
        ' notice.
        If (Not (Me.doGetRefundFormsStatusesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied into the operation-specific args
            ' so handlers get a typed view; a failure or cancellation is passed through here, not
            ' thrown.
            RaiseEvent doGetRefundFormsStatusesCompleted(Me, New doGetRefundFormsStatusesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike the session-based calls, this one identifies the caller by a webapi key and sends the
    ''' country code as an Integer.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetrefundreasons", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetRefundReasons(<System.Xml.Serialization.SoapElementAttribute("webapi-key")> ByVal webapikey As String, <System.Xml.Serialization.SoapElementAttribute("country-code")> ByVal countrycode As Integer) As <System.Xml.Serialization.SoapElementAttribute("refund-reasons-arr")> RefundReasonStruct()
        ' Two inputs, sent in the order webapi-key then country-code, matching the parameter list.
        Dim results() As Object = Me.Invoke("doGetRefundReasons", New Object() {webapikey, countrycode})
        Return CType(results(0),RefundReasonStruct())
    End Function
    
    Public Overloads Sub doGetRefundReasonsAsync(ByVal webapikey As String, ByVal countrycode As Integer)
        Me.doGetRefundReasonsAsync(webapikey, countrycode, Nothing)
    End Sub
    
    Public Overloads Sub doGetRefundReasonsAsync(ByVal webapikey As String, ByVal countrycode As Integer, ByVal userState As Object)
        If (Me.doGetRefundReasonsOperationCompleted Is Nothing) Then
            Me.doGetRefundReasonsOperationCompleted = AddressOf Me.OndoGetRefundReasonsOperationCompleted
        End If
        Me.InvokeAsync("doGetRefundReasons", New Object() {webapikey, countrycode}, Me.doGetRefundReasonsOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetRefundReasonsOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetRefundReasonsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetRefundReasonsCompleted(Me, New doGetRefundReasonsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The ByRef refund-forms-list parameter is output only: it is not sent in the request, and
    ''' whatever array the caller passes in is replaced after the call.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetrefundtransactions", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetRefundTransactions(<System.Xml.Serialization.SoapElementAttribute("session-handle")> ByVal sessionhandle As String, ByVal offset As Integer, ByVal limit As Integer, <System.Xml.Serialization.SoapElementAttribute("refund-forms-list")> ByRef refundformslist() As RefundFormDataStruct) As <System.Xml.Serialization.SoapElementAttribute("refund-forms-count")> Integer
        ' Only session handle, offset and limit go into the request; offset and limit carry no
        ' SoapElement attribute, so their element names are the parameter names themselves.
        Dim results() As Object = Me.Invoke("doGetRefundTransactions", New Object() {sessionhandle, offset, limit})
        ' The response array has two slots: a reply holding a count of 3 and a list arrives as {3,
        ' list}, so slot 1 goes to refundformslist and slot 0 becomes the return value.
        refundformslist = CType(results(1),RefundFormDataStruct())
        ' If slot 0 were Nothing, CType to Integer would give 0 instead of failing.
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub doGetRefundTransactionsAsync(ByVal sessionhandle As String, ByVal offset As Integer, ByVal limit As Integer)
        Me.doGetRefundTransactionsAsync(sessionhandle, offset, limit, Nothing)
    End Sub
    
    Public Overloads Sub doGetRefundTransactionsAsync(ByVal sessionhandle As String, ByVal offset As Integer, ByVal limit As Integer, ByVal userState As Object)
        If (Me.doGetRefundTransactionsOperationCompleted Is Nothing) Then
            Me.doGetRefundTransactionsOperationCompleted = AddressOf Me.OndoGetRefundTransactionsOperationCompleted
        End If
        ' The async form sends the same three inputs; the list reaches the caller only through the
        ' completed event args, not through a ByRef parameter.
        Me.InvokeAsync("doGetRefundTransactions", New Object() {sessionhandle, offset, limit}, Me.doGetRefundTransactionsOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetRefundTransactionsOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetRefundTransactionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetRefundTransactionsCompleted(Me, New doGetRefundTransactionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This operation uses a session-id element rather than session-handle and returns a single
    ''' structure instead of an array.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetrelateditems", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetRelatedItems(<System.Xml.Serialization.SoapElementAttribute("session-id")> ByVal sessionid As String, <System.Xml.Serialization.SoapElementAttribute("item-ids")> ByVal itemids() As Long) As <System.Xml.Serialization.SoapElementAttribute("related-items")> RelatedItemsStruct
        ' itemids goes to Invoke as one array element exactly as given; nothing here checks it for
        ' Nothing or emptiness.
        Dim results() As Object = Me.Invoke("doGetRelatedItems", New Object() {sessionid, itemids})
        Return CType(results(0),RelatedItemsStruct)
    End Function
    
    Public Overloads Sub doGetRelatedItemsAsync(ByVal sessionid As String, ByVal itemids() As Long)
        Me.doGetRelatedItemsAsync(sessionid, itemids, Nothing)
    End Sub
    
    Public Overloads Sub doGetRelatedItemsAsync(ByVal sessionid As String, ByVal itemids() As Long, ByVal userState As Object)
        If (Me.doGetRelatedItemsOperationCompleted Is Nothing) Then
            Me.doGetRelatedItemsOperationCompleted = AddressOf Me.OndoGetRelatedItemsOperationCompleted
        End If
        Me.InvokeAsync("doGetRelatedItems", New Object() {sessionid, itemids}, Me.doGetRelatedItemsOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetRelatedItemsOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetRelatedItemsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetRelatedItemsCompleted(Me, New doGetRelatedItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Four inputs go in the order country-id, webapi-key, local-version, cat-id, which differs
    ''' from the order used by the form-fields calls below; the two ByRef values are outputs only.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetsellformattribs", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetSellFormAttribs(<System.Xml.Serialization.SoapElementAttribute("country-id")> ByVal countryid As Integer, <System.Xml.Serialization.SoapElementAttribute("webapi-key")> ByVal webapikey As String, <System.Xml.Serialization.SoapElementAttribute("local-version")> ByVal localversion As Long, <System.Xml.Serialization.SoapElementAttribute("cat-id")> ByVal catid As Integer, <System.Xml.Serialization.SoapElementAttribute("ver-key")> ByRef verkey As Long, <System.Xml.Serialization.SoapElementAttribute("ver-str")> ByRef verstr As String) As <System.Xml.Serialization.SoapElementAttribute("sell-form-fields")> SellFormType()
        ' The array order must follow the parameter order exactly, since Invoke matches values to
        ' parameters by position, not by name.
        Dim results() As Object = Me.Invoke("doGetSellFormAttribs", New Object() {countryid, webapikey, localversion, catid})
        ' Slots 1 and 2 carry ver-key and ver-str in the order those ByRef parameters are
        ' declared; slot 0 is the sell-form-fields array.
        verkey = CType(results(1),Long)
        verstr = CType(results(2),String)
        Return CType(results(0),SellFormType())
    End Function
    
    Public Overloads Sub doGetSellFormAttribsAsync(ByVal countryid As Integer, ByVal webapikey As String, ByVal localversion As Long, ByVal catid As Integer)
        Me.doGetSellFormAttribsAsync(countryid, webapikey, localversion, catid, Nothing)
    End Sub
    
    ''' <summary>
    ''' The async form has no ByRef outputs; ver-key and ver-str reach the caller only through the
    ''' completed event args.
    ''' </summary>
    Public Overloads Sub doGetSellFormAttribsAsync(ByVal countryid As Integer, ByVal webapikey As String, ByVal localversion As Long, ByVal catid As Integer, ByVal userState As Object)
        If (Me.doGetSellFormAttribsOperationCompleted Is Nothing) Then
            Me.doGetSellFormAttribsOperationCompleted = AddressOf Me.OndoGetSellFormAttribsOperationCompleted
        End If
        Me.InvokeAsync("doGetSellFormAttribs", New Object() {countryid, webapikey, localversion, catid}, Me.doGetSellFormAttribsOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetSellFormAttribsOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetSellFormAttribsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetSellFormAttribsCompleted(Me, New doGetSellFormAttribsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same result shape as the attribs call but without a category, and with country-code,
    ''' local-version, webapi-key as the input order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetsellformfields", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetSellFormFields(<System.Xml.Serialization.SoapElementAttribute("country-code")> ByVal countrycode As Integer, <System.Xml.Serialization.SoapElementAttribute("local-version")> ByVal localversion As Long, <System.Xml.Serialization.SoapElementAttribute("webapi-key")> ByVal webapikey As String, <System.Xml.Serialization.SoapElementAttribute("ver-key")> ByRef verkey As Long, <System.Xml.Serialization.SoapElementAttribute("ver-str")> ByRef verstr As String) As <System.Xml.Serialization.SoapElementAttribute("sell-form-fields")> SellFormType()
        ' Three values are sent; the caller's incoming verkey and verstr are ignored and
        ' overwritten from slots 1 and 2.
        Dim results() As Object = Me.Invoke("doGetSellFormFields", New Object() {countrycode, localversion, webapikey})
        verkey = CType(results(1),Long)
        verstr = CType(results(2),String)
        Return CType(results(0),SellFormType())
    End Function
    
    Public Overloads Sub doGetSellFormFieldsAsync(ByVal countrycode As Integer, ByVal localversion As Long, ByVal webapikey As String)
        Me.doGetSellFormFieldsAsync(countrycode, localversion, webapikey, Nothing)
    End Sub
    
    Public Overloads Sub doGetSellFormFieldsAsync(ByVal countrycode As Integer, ByVal localversion As Long, ByVal webapikey As String, ByVal userState As Object)
        If (Me.doGetSellFormFieldsOperationCompleted Is Nothing) Then
            Me.doGetSellFormFieldsOperationCompleted = AddressOf Me.OndoGetSellFormFieldsOperationCompleted
        End If
        Me.InvokeAsync("doGetSellFormFields", New Object() {countrycode, localversion, webapikey}, Me.doGetSellFormFieldsOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetSellFormFieldsOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetSellFormFieldsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetSellFormFieldsCompleted(Me, New doGetSellFormFieldsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same signature and result layout as doGetSellFormFields; only the operation name and SOAP
    ''' action differ, so the attribute and the name strings must change together if either is
    ''' renamed.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetsellformfieldsext", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetSellFormFieldsExt(<System.Xml.Serialization.SoapElementAttribute("country-code")> ByVal countrycode As Integer, <System.Xml.Serialization.SoapElementAttribute("local-version")> ByVal localversion As Long, <System.Xml.Serialization.SoapElementAttribute("webapi-key")> ByVal webapikey As String, <System.Xml.Serialization.SoapElementAttribute("ver-key")> ByRef verkey As Long, <System.Xml.Serialization.SoapElementAttribute("ver-str")> ByRef verstr As String) As <System.Xml.Serialization.SoapElementAttribute("sell-form-fields")> SellFormType()
        ' The name string must equal this method's name for Invoke to find its SOAP metadata.
        Dim results() As Object = Me.Invoke("doGetSellFormFieldsExt", New Object() {countrycode, localversion, webapikey})
        verkey = CType(results(1),Long)
        verstr = CType(results(2),String)
        Return CType(results(0),SellFormType())
    End Function
    
    Public Overloads Sub doGetSellFormFieldsExtAsync(ByVal countrycode As Integer, ByVal localversion As Long, ByVal webapikey As String)
        Me.doGetSellFormFieldsExtAsync(countrycode, localversion, webapikey, Nothing)
    End Sub
    
    Public Overloads Sub doGetSellFormFieldsExtAsync(ByVal countrycode As Integer, ByVal localversion As Long, ByVal webapikey As String, ByVal userState As Object)
        If (Me.doGetSellFormFieldsExtOperationCompleted Is Nothing) Then
            Me.doGetSellFormFieldsExtOperationCompleted = AddressOf Me.OndoGetSellFormFieldsExtOperationCompleted
        End If
        Me.InvokeAsync("doGetSellFormFieldsExt", New Object() {countrycode, localversion, webapikey}, Me.doGetSellFormFieldsExtOperationCompleted, userState)
    End Sub
    
    Private Sub OndoGetSellFormFieldsExtOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetSellFormFieldsExtCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetSellFormFieldsExtCompleted(Me, New doGetSellFormFieldsExtCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Extends the previous call with offset and package-element inputs and a third output,
    ''' form-fields-count; offset has no SoapElement attribute and is sent under its own name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("#dogetsellformfieldsextlimit", RequestNamespace:="urn:AllegroWebApi", ResponseNamespace:="urn:AllegroWebApi")>  _
    Public Function doGetSellFormFieldsExtLimit(<System.Xml.Serialization.SoapElementAttribute("country-code")> ByVal countrycode As Integer, <System.Xml.Serialization.SoapElementAttribute("local-version")> ByVal localversion As Long, <System.Xml.Serialization.SoapElementAttribute("webapi-key")> ByVal webapikey As String, ByVal offset As Integer, <System.Xml.Serialization.SoapElementAttribute("package-element")> ByVal packageelement As Integer, <System.Xml.Serialization.SoapElementAttribute("ver-key")> ByRef verkey As Long, <System.Xml.Serialization.SoapElementAttribute("ver-str")> ByRef verstr As String, <System.Xml.Serialization.SoapElementAttribute("form-fields-count")> ByRef formfieldscount As Integer) As <System.Xml.Serialization.SoapElementAttribute("sell-form-fields")> SellFormType()
        ' Five inputs, in the order country-code, local-version, webapi-key, offset,
        ' package-element.
        Dim results() As Object = Me.Invoke("doGetSellFormFieldsExtLimit", New Object() {countrycode, localversion, webapikey, offset, packageelement})
        ' Outputs come back in declaration order, with the field array in slot 0: a reply like
        ' {fields, 7L, "s", 120} sets verkey to 7, verstr to "s" and formfieldscount to 120.
        verkey = CType(results(1),Long)
        verstr = CType(results(2),String)
        formfieldscount = CType(results(3),Integer)
        Return CType(results(0),SellFormType())
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState, so completions from this overload carry no caller tag.
    ''' </summary>
    Public Overloads Sub doGetSellFormFieldsExtLimitAsync(ByVal countrycode As Integer, ByVal localversion As Long, ByVal webapikey As String, ByVal offset As Integer, ByVal packageelement As Integer)
        Me.doGetSellFormFieldsExtLimitAsync(countrycode, localversion, webapikey, offset, packageelement, Nothing)
    End Sub
    
    Public Overloads Sub doGetSellFormFieldsExtLimitAsync(ByVal countrycode As Integer, ByVal localversion As Long, ByVal webapikey As String, ByVal offset As Integer, ByVal packageelement As Integer, ByVal userState As Object)
        If (Me.doGetSellFormFieldsExtLimitOperationCompleted Is Nothing) Then
            Me.doGetSellFormFieldsExtLimitOperationCompleted = AddressOf Me.OndoGetSellFormFieldsExtLimitOperationCompleted
        End If
        ' The async request carries the same five inputs; the version outputs and formfieldscount
        ' are available only from the completed event args.
        Me.InvokeAsync("doGetSellFormFieldsExtLimit", New Object() {countrycode, localversion, webapikey, offset, packageelement}, Me.doGetSellFormFieldsExtLimitOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Follows the same pattern as the other completion handlers: with no handler attached the
    ''' outcome is discarded, otherwise the event is raised from the callback given to InvokeAsync.
    ''' </summary>
    Private Sub OndoGetSellFormFieldsExtLimitOperationCompleted(ByVal arg As Object)
        If (Not (Me.doGetSellFormFieldsExtLimitCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent doGetSellFormFieldsExtLimitCompleted(Me, New doGetSellFormFieldsExtLimitCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
