' Declares SOAP-encoded data classes in the urn:AllegroWebApi namespace that carry post-purchase
' form records and user details in and out of web service calls. Each class is a plain holder:
' private fields sit behind public properties whose getters return the field and whose setters
' store the value with no checks. The SoapElementAttribute on each property fixes the hyphenated
' element name the XML serializer reads and writes. The classes nest: a form record holds arrays
' of item and tracking objects and several address objects, a per-buyer form holds an array of
' per-seller records built from the same pieces, and a user bundle holds a user record, a sent-to
' record, bank account strings and a second company address. Nothing here computes or validates,
' so any rule on the values must be kept by the code that fills or reads these objects.
Option Strict On
Option Explicit On



<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Partial Public Class PostBuyFormDataStruct
    
    ''' <summary>
    ''' Backing field for the form's identifier, declared Long. Like every field in this class it
    ''' starts at its .NET default (0 for numbers, Nothing for strings, arrays and nested objects)
    ''' and keeps that value until a setter or the serializer assigns one, so a 0 here can mean
    ''' either that the service sent 0 or that the element never arrived.
    ''' </summary>
    Private postbuyformidField As Long
    
    ''' <summary>
    ''' Array of line items for the form. Nothing and an empty array are different states: Nothing
    ''' means no array was ever assigned, while an empty array means one was assigned with no
    ''' entries. Code that loops over the items should check for Nothing first.
    ''' </summary>
    Private postbuyformitemsField() As PostBuyFormItemStruct
    
    ''' <summary>
    ''' Buyer id is Long here but Integer in PostBuyFormForBuyersDataStruct. Under Option Strict On,
    ''' copying this value into that class needs an explicit CInt, which throws OverflowException
    ''' for any value above 2147483647.
    ''' </summary>
    Private postbuyformbuyeridField As Long
    
    ''' <summary>
    ''' Amounts in this class are Single, which holds about seven significant digits. For example,
    ''' 123456.78 is stored as 123456.78125, because Singles near that size are spaced 0.0078125
    ''' apart. Compare totals with a tolerance rather than with equality.
    ''' </summary>
    Private postbuyformamountField As Single
    
    ''' <summary>
    ''' Postage is kept apart from the amount. No code in this class adds the two together or checks
    ''' either one against the payment amount, so each value is exactly what was last assigned.
    ''' </summary>
    Private postbuyformpostageamountField As Single
    
    ''' <summary>
    ''' Stored as a plain Integer with no range or enumeration attached, so any Integer value
    ''' round-trips unchanged.
    ''' </summary>
    Private postbuyforminvoiceoptionField As Integer
    
    ''' <summary>
    ''' Free text; Nothing and an empty string are both accepted and stay distinct.
    ''' </summary>
    Private postbuyformmsgtosellerField As String
    
    ''' <summary>
    ''' Invoice data, shipment address and the gd address all use PostBuyFormAddressStruct but are
    ''' separate references. If one instance is assigned to two of these properties, both share it,
    ''' and a change made through either property shows up in the other.
    ''' </summary>
    Private postbuyforminvoicedataField As PostBuyFormAddressStruct
    
    Private postbuyformshipmentaddressField As PostBuyFormAddressStruct
    
    ''' <summary>
    ''' Payment type and payment status are open strings, not enumerations. Code that branches on
    ''' them must match the text exactly as the service sends it, because nothing here normalises
    ''' case or spacing.
    ''' </summary>
    Private postbuyformpaytypeField As String
    
    ''' <summary>
    ''' Payment id is Long, like the form id, so it can exceed the Integer range that the shipment
    ''' id is limited to.
    ''' </summary>
    Private postbuyformpayidField As Long
    
    Private postbuyformpaystatusField As String
    
    ''' <summary>
    ''' The three date fields are kept as text with no parsing. Their format is whatever the service
    ''' sends, so a consumer that needs a DateTime must parse them itself with the format it
    ''' expects, and must handle Nothing or empty strings.
    ''' </summary>
    Private postbuyformdateinitField As String
    
    Private postbuyformdaterecvField As String
    
    Private postbuyformdatecancelField As String
    
    ''' <summary>
    ''' Shipment id is Integer, narrower than the Long ids above; the serializer maps each property
    ''' to the XML type that matches its .NET type.
    ''' </summary>
    Private postbuyformshipmentidField As Integer
    
    ''' <summary>
    ''' Second address slot of the same address type; it is independent of the invoice and shipment
    ''' addresses and defaults to Nothing.
    ''' </summary>
    Private postbuyformgdaddressField As PostBuyFormAddressStruct
    
    ''' <summary>
    ''' Tracking entries, one object per package, each holding an operator id, a package id and a
    ''' status string. The array's order is whatever the serializer read, and no sorting happens
    ''' here.
    ''' </summary>
    Private postbuyformshipmenttrackingField() As PostBuyFormShipmentTrackingStruct
    
    ''' <summary>
    ''' Surcharge list as an array of Long values, each serialized as a separate array item. This
    ''' class does nothing with the values beyond storing them.
    ''' </summary>
    Private postbuyformsurchargeslistField() As Long
    
    ''' <summary>
    ''' Extra text that goes with the gd address; it is stored separately from that address object,
    ''' so clearing the address leaves this string in place.
    ''' </summary>
    Private postbuyformgdadditionalinfoField As String
    
    ''' <summary>
    ''' Payment amount is a third independent Single beside amount and postage amount. No relation
    ''' among the three is enforced, so a mismatch passes through unchanged.
    ''' </summary>
    Private postbuyformpaymentamountField As Single
    
    ''' <summary>
    ''' Integer rather than Boolean, so values other than 0 and 1 are representable and are kept
    ''' exactly as received.
    ''' </summary>
    Private postbuyformsentbysellerField As Integer
    
    ''' <summary>
    ''' Buyer login and e-mail are copies held on the form itself; nothing links them to the buyer
    ''' id field, so they can disagree if set separately.
    ''' </summary>
    Private postbuyformbuyerloginField As String
    
    Private postbuyformbuyeremailField As String
    
    ''' <summary>
    ''' The string in SoapElementAttribute is the element name on the wire. Renaming the property
    ''' leaves the XML unchanged, while editing the string stops this property from matching the
    ''' element the service sends.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-id")>  _
    Public Property postbuyformid() As Long
        Get
            ' Getters return the backing field directly; reading a property never triggers a
            ' request, a computation or a lazy load.
            Return Me.postbuyformidField
        End Get
        Set
            ' Setters assign without checks, so zero, negative or duplicate ids are all accepted
            ' here.
            Me.postbuyformidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-items")>  _
    Public Property postbuyformitems() As PostBuyFormItemStruct()
        Get
            ' Returns the array reference held in the field, not a copy, so assigning to an
            ' element of the returned array changes this form's items too.
            Return Me.postbuyformitemsField
        End Get
        Set
            ' Stores the caller's array reference; later edits the caller makes to that array are
            ' visible through this property.
            Me.postbuyformitemsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-buyer-id")>  _
    Public Property postbuyformbuyerid() As Long
        Get
            Return Me.postbuyformbuyeridField
        End Get
        Set
            Me.postbuyformbuyeridField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element "post-buy-form-amount" also appears in PostBuyFormSellersStruct. Element names are
    ''' scoped to their SOAP type, so reusing a name in two classes causes no clash.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-amount")>  _
    Public Property postbuyformamount() As Single
        Get
            Return Me.postbuyformamountField
        End Get
        Set
            Me.postbuyformamountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-postage-amount")>  _
    Public Property postbuyformpostageamount() As Single
        Get
            Return Me.postbuyformpostageamountField
        End Get
        Set
            Me.postbuyformpostageamountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-invoice-option")>  _
    Public Property postbuyforminvoiceoption() As Integer
        Get
            Return Me.postbuyforminvoiceoptionField
        End Get
        Set
            Me.postbuyforminvoiceoptionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-msg-to-seller")>  _
    Public Property postbuyformmsgtoseller() As String
        Get
            Return Me.postbuyformmsgtosellerField
        End Get
        Set
            Me.postbuyformmsgtosellerField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Invoice data is a nested object, so reading one of its fields through this property throws
    ''' NullReferenceException while the property is still Nothing.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-invoice-data")>  _
    Public Property postbuyforminvoicedata() As PostBuyFormAddressStruct
        Get
            Return Me.postbuyforminvoicedataField
        End Get
        Set
            Me.postbuyforminvoicedataField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-shipment-address")>  _
    Public Property postbuyformshipmentaddress() As PostBuyFormAddressStruct
        Get
            Return Me.postbuyformshipmentaddressField
        End Get
        Set
            Me.postbuyformshipmentaddressField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reading this property returns Nothing until it is assigned, even after the object is
    ''' constructed.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-pay-type")>  _
    Public Property postbuyformpaytype() As String
        Get
            Return Me.postbuyformpaytypeField
        End Get
        Set
            Me.postbuyformpaytypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-pay-id")>  _
    Public Property postbuyformpayid() As Long
        Get
            Return Me.postbuyformpayidField
        End Get
        Set
            Me.postbuyformpayidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-pay-status")>  _
    Public Property postbuyformpaystatus() As String
        Get
            Return Me.postbuyformpaystatusField
        End Get
        Set
            Me.postbuyformpaystatusField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-date-init")>  _
    Public Property postbuyformdateinit() As String
        Get
            Return Me.postbuyformdateinitField
        End Get
        Set
            Me.postbuyformdateinitField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-date-recv")>  _
    Public Property postbuyformdaterecv() As String
        Get
            Return Me.postbuyformdaterecvField
        End Get
        Set
            Me.postbuyformdaterecvField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-date-cancel")>  _
    Public Property postbuyformdatecancel() As String
        Get
            Return Me.postbuyformdatecancelField
        End Get
        Set
            Me.postbuyformdatecancelField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-shipment-id")>  _
    Public Property postbuyformshipmentid() As Integer
        Get
            Return Me.postbuyformshipmentidField
        End Get
        Set
            Me.postbuyformshipmentidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-gd-address")>  _
    Public Property postbuyformgdaddress() As PostBuyFormAddressStruct
        Get
            Return Me.postbuyformgdaddressField
        End Get
        Set
            Me.postbuyformgdaddressField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Returns the tracking array itself, shared with the caller in the same way as the items
    ''' array.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-shipment-tracking")>  _
    Public Property postbuyformshipmenttracking() As PostBuyFormShipmentTrackingStruct()
        Get
            Return Me.postbuyformshipmenttrackingField
        End Get
        Set
            Me.postbuyformshipmenttrackingField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Long() rather than Integer(), so each surcharge entry can hold values outside the 32-bit
    ''' range.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-surcharges-list")>  _
    Public Property postbuyformsurchargeslist() As Long()
        Get
            Return Me.postbuyformsurchargeslistField
        End Get
        Set
            Me.postbuyformsurchargeslistField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-gd-additional-info")>  _
    Public Property postbuyformgdadditionalinfo() As String
        Get
            Return Me.postbuyformgdadditionalinfoField
        End Get
        Set
            Me.postbuyformgdadditionalinfoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-payment-amount")>  _
    Public Property postbuyformpaymentamount() As Single
        Get
            Return Me.postbuyformpaymentamountField
        End Get
        Set
            Me.postbuyformpaymentamountField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Stored and returned as an Integer with no mapping to Boolean.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-sent-by-seller")>  _
    Public Property postbuyformsentbyseller() As Integer
        Get
            Return Me.postbuyformsentbysellerField
        End Get
        Set
            Me.postbuyformsentbysellerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-buyer-login")>  _
    Public Property postbuyformbuyerlogin() As String
        Get
            Return Me.postbuyformbuyerloginField
        End Get
        Set
            Me.postbuyformbuyerloginField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last property of the class. The SOAP type as a whole is qualified by the namespace given in
    ''' the class-level SoapTypeAttribute, and each property keeps its own element name.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-buyer-email")>  _
    Public Property postbuyformbuyeremail() As String
        Get
            Return Me.postbuyformbuyeremailField
        End Get
        Set
            Me.postbuyformbuyeremailField = value
        End Set
    End Property
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PostBuyFormItemStruct
    
    ''' <summary>
    ''' One line item of a form. Quantity, amount and price are independent fields: nothing computes
    ''' amount from quantity times price. With quantity 3 and price 2.5, amount stays at whatever
    ''' was assigned, which is 0 if nothing was.
    ''' </summary>
    Private postbuyformitquantityField As Integer
    
    ''' <summary>
    ''' Item amount as Single; the same seven-digit precision limit applies as for the form totals.
    ''' </summary>
    Private postbuyformitamountField As Single
    
    ''' <summary>
    ''' Item id is Long, the same width as the form id.
    ''' </summary>
    Private postbuyformitidField As Long
    
    ''' <summary>
    ''' Title text, passed through unchanged, including Nothing.
    ''' </summary>
    Private postbuyformittitleField As String
    
    ''' <summary>
    ''' Country as an Integer code; no lookup or validation is done here.
    ''' </summary>
    Private postbuyformitcountryField As Integer
    
    ''' <summary>
    ''' Unit price as Single, stored separately from the item amount.
    ''' </summary>
    Private postbuyformitpriceField As Single
    
    ''' <summary>
    ''' The "post-buy-form-it-" prefix on these element names must be kept exactly as written to
    ''' match the service's messages.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-it-quantity")>  _
    Public Property postbuyformitquantity() As Integer
        Get
            ' Plain read of the backing field; a negative quantity would be returned as stored.
            Return Me.postbuyformitquantityField
        End Get
        Set
            Me.postbuyformitquantityField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Serializer element for the item amount; its value is not checked against the price or
    ''' quantity.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-it-amount")>  _
    Public Property postbuyformitamount() As Single
        Get
            Return Me.postbuyformitamountField
        End Get
        Set
            Me.postbuyformitamountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-it-id")>  _
    Public Property postbuyformitid() As Long
        Get
            Return Me.postbuyformitidField
        End Get
        Set
            Me.postbuyformitidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-it-title")>  _
    Public Property postbuyformittitle() As String
        Get
            Return Me.postbuyformittitleField
        End Get
        Set
            Me.postbuyformittitleField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-it-country")>  _
    Public Property postbuyformitcountry() As Integer
        Get
            Return Me.postbuyformitcountryField
        End Get
        Set
            Me.postbuyformitcountryField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Price is the last item field; the order of property declarations here has no bearing on any
    ''' calculation, since there is none.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-it-price")>  _
    Public Property postbuyformitprice() As Single
        Get
            Return Me.postbuyformitpriceField
        End Get
        Set
            Me.postbuyformitpriceField = value
        End Set
    End Property
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PostBuyFormAddressStruct
    
    ''' <summary>
    ''' Address record reused for the invoice, shipment and gd addresses of both form classes. Only
    ''' the country and the address type are numeric; every other part is text.
    ''' </summary>
    Private postbuyformadrcountryField As Integer
    
    ''' <summary>
    ''' Street is free text with no length limit or format check.
    ''' </summary>
    Private postbuyformadrstreetField As String
    
    ''' <summary>
    ''' Postcode is kept as text, so leading zeros and separators survive; an Integer would drop
    ''' them.
    ''' </summary>
    Private postbuyformadrpostcodeField As String
    
    Private postbuyformadrcityField As String
    
    ''' <summary>
    ''' Full name and company are separate strings; either one can be Nothing while the other is
    ''' set.
    ''' </summary>
    Private postbuyformadrfullnameField As String
    
    Private postbuyformadrcompanyField As String
    
    ''' <summary>
    ''' Phone is text, so spaces, plus signs and dashes are kept as received.
    ''' </summary>
    Private postbuyformadrphoneField As String
    
    ''' <summary>
    ''' Stored as text unchanged, so leading zeros are preserved and no checksum or format is
    ''' applied here.
    ''' </summary>
    Private postbuyformadrnipField As String
    
    ''' <summary>
    ''' Unlike its siblings, this element name has no "adr" part ("post-buy-form-created-date").
    ''' Keep the string exactly as written, or the serializer will not match the element.
    ''' </summary>
    Private postbuyformcreateddateField As String
    
    ''' <summary>
    ''' Address type as a plain Integer; the same class serves every address slot, and this value is
    ''' the only field that varies per use without being enforced by anything here.
    ''' </summary>
    Private postbuyformadrtypeField As Integer
    
    ''' <summary>
    ''' Country element; its Integer value has the same default 0 as the other numeric fields when
    ''' absent.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-adr-country")>  _
    Public Property postbuyformadrcountry() As Integer
        Get
            Return Me.postbuyformadrcountryField
        End Get
        Set
            Me.postbuyformadrcountryField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-adr-street")>  _
    Public Property postbuyformadrstreet() As String
        Get
            Return Me.postbuyformadrstreetField
        End Get
        Set
            Me.postbuyformadrstreetField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-adr-postcode")>  _
    Public Property postbuyformadrpostcode() As String
        Get
            Return Me.postbuyformadrpostcodeField
        End Get
        Set
            Me.postbuyformadrpostcodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-adr-city")>  _
    Public Property postbuyformadrcity() As String
        Get
            Return Me.postbuyformadrcityField
        End Get
        Set
            Me.postbuyformadrcityField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-adr-full-name")>  _
    Public Property postbuyformadrfullname() As String
        Get
            Return Me.postbuyformadrfullnameField
        End Get
        Set
            Me.postbuyformadrfullnameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-adr-company")>  _
    Public Property postbuyformadrcompany() As String
        Get
            Return Me.postbuyformadrcompanyField
        End Get
        Set
            Me.postbuyformadrcompanyField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-adr-phone")>  _
    Public Property postbuyformadrphone() As String
        Get
            Return Me.postbuyformadrphoneField
        End Get
        Set
            Me.postbuyformadrphoneField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer maps this text element as-is; no trimming or normalisation takes place.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-adr-nip")>  _
    Public Property postbuyformadrnip() As String
        Get
            Return Me.postbuyformadrnipField
        End Get
        Set
            Me.postbuyformadrnipField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Created date is text, like the form dates, and is not parsed.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-created-date")>  _
    Public Property postbuyformcreateddate() As String
        Get
            Return Me.postbuyformcreateddateField
        End Get
        Set
            Me.postbuyformcreateddateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Type element; any Integer value is accepted by the setter.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-adr-type")>  _
    Public Property postbuyformadrtype() As Integer
        Get
            Return Me.postbuyformadrtypeField
        End Get
        Set
            Me.postbuyformadrtypeField = value
        End Set
    End Property
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PostBuyFormShipmentTrackingStruct
    
    ''' <summary>
    ''' One tracking record. The operator is an Integer id, while the package id and the status are
    ''' text.
    ''' </summary>
    Private postbuyformoperatoridField As Integer
    
    ''' <summary>
    ''' Package id is kept as text, so alphanumeric ids and leading zeros are preserved.
    ''' </summary>
    Private postbuyformpackageidField As String
    
    ''' <summary>
    ''' Status is an open string with no fixed set of values in this code.
    ''' </summary>
    Private postbuyformpackagestatusField As String
    
    ''' <summary>
    ''' Element names for tracking carry no "it" or "adr" infix; match them exactly as written.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-operator-id")>  _
    Public Property postbuyformoperatorid() As Integer
        Get
            Return Me.postbuyformoperatoridField
        End Get
        Set
            Me.postbuyformoperatoridField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-package-id")>  _
    Public Property postbuyformpackageid() As String
        Get
            Return Me.postbuyformpackageidField
        End Get
        Set
            Me.postbuyformpackageidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-package-status")>  _
    Public Property postbuyformpackagestatus() As String
        Get
            ' Returns the stored status text, which is Nothing if the element was absent.
            Return Me.postbuyformpackagestatusField
        End Get
        Set
            Me.postbuyformpackagestatusField = value
        End Set
    End Property
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PostBuyFormSellersStruct
    
    ''' <summary>
    ''' Per-seller portion of a buyer's form. Seller id is Integer, so copying a Long id from
    ''' elsewhere needs CInt and fails above 2147483647.
    ''' </summary>
    Private postbuyformselleridField As Integer
    
    ''' <summary>
    ''' Seller name as free text.
    ''' </summary>
    Private postbuyformsellernameField As String
    
    ''' <summary>
    ''' Items sold by this seller, using the same item class as PostBuyFormDataStruct; the two
    ''' classes share no base type, so mapping between them means copying property by property.
    ''' </summary>
    Private postbuyformitemsField() As PostBuyFormItemStruct
    
    ''' <summary>
    ''' Shipment id, with the same Integer width as in PostBuyFormDataStruct.
    ''' </summary>
    Private postbuyformshipmentidField As Integer
    
    ''' <summary>
    ''' Per-seller postage, independent of the per-seller amount; nothing here sums them.
    ''' </summary>
    Private postbuyformpostageamountField As Single
    
    Private postbuyformmsgtosellerField As String
    
    ''' <summary>
    ''' Per-seller amount, held as Single.
    ''' </summary>
    Private postbuyformamountField As Single
    
    ''' <summary>
    ''' Per-seller surcharge list, a separate array from any list on the parent form.
    ''' </summary>
    Private postbuyformsurchargeslistField() As Long
    
    ''' <summary>
    ''' Tracking for this seller's packages only.
    ''' </summary>
    Private postbuyformshipmenttrackingField() As PostBuyFormShipmentTrackingStruct
    
    ''' <summary>
    ''' gd address for this seller, Nothing until assigned.
    ''' </summary>
    Private postbuyformgdaddressField As PostBuyFormAddressStruct
    
    Private postbuyformgdadditionalinfoField As String
    
    ''' <summary>
    ''' Integer kept as received, in the same way as the field of the same name on the form class.
    ''' </summary>
    Private postbuyformsentbysellerField As Integer
    
    ''' <summary>
    ''' Seller id element; the attribute decides the wire name, and the property name does not.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-seller-id")>  _
    Public Property postbuyformsellerid() As Integer
        Get
            Return Me.postbuyformselleridField
        End Get
        Set
            Me.postbuyformselleridField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-seller-name")>  _
    Public Property postbuyformsellername() As String
        Get
            Return Me.postbuyformsellernameField
        End Get
        Set
            Me.postbuyformsellernameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The same element name as the items in PostBuyFormDataStruct; it is resolved within this
    ''' type.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-items")>  _
    Public Property postbuyformitems() As PostBuyFormItemStruct()
        Get
            Return Me.postbuyformitemsField
        End Get
        Set
            Me.postbuyformitemsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-shipment-id")>  _
    Public Property postbuyformshipmentid() As Integer
        Get
            Return Me.postbuyformshipmentidField
        End Get
        Set
            Me.postbuyformshipmentidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-postage-amount")>  _
    Public Property postbuyformpostageamount() As Single
        Get
            Return Me.postbuyformpostageamountField
        End Get
        Set
            Me.postbuyformpostageamountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-msg-to-seller")>  _
    Public Property postbuyformmsgtoseller() As String
        Get
            Return Me.postbuyformmsgtosellerField
        End Get
        Set
            Me.postbuyformmsgtosellerField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Amount element for this seller alone, not the buyer's overall total.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-amount")>  _
    Public Property postbuyformamount() As Single
        Get
            Return Me.postbuyformamountField
        End Get
        Set
            Me.postbuyformamountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-surcharges-list")>  _
    Public Property postbuyformsurchargeslist() As Long()
        Get
            Return Me.postbuyformsurchargeslistField
        End Get
        Set
            Me.postbuyformsurchargeslistField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-shipment-tracking")>  _
    Public Property postbuyformshipmenttracking() As PostBuyFormShipmentTrackingStruct()
        Get
            Return Me.postbuyformshipmenttrackingField
        End Get
        Set
            Me.postbuyformshipmenttrackingField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-gd-address")>  _
    Public Property postbuyformgdaddress() As PostBuyFormAddressStruct
        Get
            Return Me.postbuyformgdaddressField
        End Get
        Set
            Me.postbuyformgdaddressField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-gd-additional-info")>  _
    Public Property postbuyformgdadditionalinfo() As String
        Get
            Return Me.postbuyformgdadditionalinfoField
        End Get
        Set
            Me.postbuyformgdadditionalinfoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-sent-by-seller")>  _
    Public Property postbuyformsentbyseller() As Integer
        Get
            Return Me.postbuyformsentbysellerField
        End Get
        Set
            Me.postbuyformsentbysellerField = value
        End Set
    End Property
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PostBuyFormForBuyersDataStruct
    
    ''' <summary>
    ''' One form as seen from the buyer's side, split into per-seller records. The form id is Long,
    ''' as in PostBuyFormDataStruct.
    ''' </summary>
    Private postbuyformidField As Long
    
    ''' <summary>
    ''' Buyer id is Integer here, while PostBuyFormDataStruct uses Long for the same element name.
    ''' </summary>
    Private postbuyformbuyeridField As Integer
    
    ''' <summary>
    ''' Array of seller records, one entry per seller in the order the serializer read them, or
    ''' Nothing if absent.
    ''' </summary>
    Private postbuyformsellersField() As PostBuyFormSellersStruct
    
    ''' <summary>
    ''' Total amount is stored, not derived. Two sellers with amounts 10 and 15 leave this at 0, not
    ''' 25, unless a caller or the serializer sets it.
    ''' </summary>
    Private postbuyformtotalamountField As Single
    
    ''' <summary>
    ''' Invoice option and the fields after it repeat PostBuyFormDataStruct's form-level fields,
    ''' with the same types except for the buyer id.
    ''' </summary>
    Private postbuyforminvoiceoptionField As Integer
    
    ''' <summary>
    ''' Invoice data is a form-level address, separate from each seller's gd address.
    ''' </summary>
    Private postbuyforminvoicedataField As PostBuyFormAddressStruct
    
    Private postbuyformshipmentaddressField As PostBuyFormAddressStruct
    
    Private postbuyformpaytypeField As String
    
    ''' <summary>
    ''' Payment id is Long, matching the other form class.
    ''' </summary>
    Private postbuyformpayidField As Long
    
    Private postbuyformpaystatusField As String
    
    ''' <summary>
    ''' Dates are kept as strings here too and are never converted.
    ''' </summary>
    Private postbuyformdateinitField As String
    
    Private postbuyformdaterecvField As String
    
    Private postbuyformdatecancelField As String
    
    ''' <summary>
    ''' Payment amount is stored apart from the total amount; no relation between them is checked.
    ''' </summary>
    Private postbuyformpaymentamountField As Single
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-id")>  _
    Public Property postbuyformid() As Long
        Get
            Return Me.postbuyformidField
        End Get
        Set
            Me.postbuyformidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-buyer-id")>  _
    Public Property postbuyformbuyerid() As Integer
        Get
            Return Me.postbuyformbuyeridField
        End Get
        Set
            Me.postbuyformbuyeridField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Sellers element; returns the array held in the field, shared with the caller.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-sellers")>  _
    Public Property postbuyformsellers() As PostBuyFormSellersStruct()
        Get
            Return Me.postbuyformsellersField
        End Get
        Set
            Me.postbuyformsellersField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Total amount element, serialized from whatever value was last assigned.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-total-amount")>  _
    Public Property postbuyformtotalamount() As Single
        Get
            Return Me.postbuyformtotalamountField
        End Get
        Set
            Me.postbuyformtotalamountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-invoice-option")>  _
    Public Property postbuyforminvoiceoption() As Integer
        Get
            Return Me.postbuyforminvoiceoptionField
        End Get
        Set
            Me.postbuyforminvoiceoptionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-invoice-data")>  _
    Public Property postbuyforminvoicedata() As PostBuyFormAddressStruct
        Get
            Return Me.postbuyforminvoicedataField
        End Get
        Set
            Me.postbuyforminvoicedataField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-shipment-address")>  _
    Public Property postbuyformshipmentaddress() As PostBuyFormAddressStruct
        Get
            Return Me.postbuyformshipmentaddressField
        End Get
        Set
            Me.postbuyformshipmentaddressField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-pay-type")>  _
    Public Property postbuyformpaytype() As String
        Get
            Return Me.postbuyformpaytypeField
        End Get
        Set
            Me.postbuyformpaytypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-pay-id")>  _
    Public Property postbuyformpayid() As Long
        Get
            Return Me.postbuyformpayidField
        End Get
        Set
            Me.postbuyformpayidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-pay-status")>  _
    Public Property postbuyformpaystatus() As String
        Get
            Return Me.postbuyformpaystatusField
        End Get
        Set
            Me.postbuyformpaystatusField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-date-init")>  _
    Public Property postbuyformdateinit() As String
        Get
            Return Me.postbuyformdateinitField
        End Get
        Set
            Me.postbuyformdateinitField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-date-recv")>  _
    Public Property postbuyformdaterecv() As String
        Get
            Return Me.postbuyformdaterecvField
        End Get
        Set
            Me.postbuyformdaterecvField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-date-cancel")>  _
    Public Property postbuyformdatecancel() As String
        Get
            Return Me.postbuyformdatecancelField
        End Get
        Set
            Me.postbuyformdatecancelField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("post-buy-form-payment-amount")>  _
    Public Property postbuyformpaymentamount() As Single
        Get
            Return Me.postbuyformpaymentamountField
        End Get
        Set
            Me.postbuyformpaymentamountField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Partial Public Class UserSentToDataStruct
    
    ''' <summary>
    ''' Recipient record. Its element names match a subset of UserDataStruct ("user-id",
    ''' "user-first-name" and so on), but the two are unrelated classes with no conversion between
    ''' them.
    ''' </summary>
    Private useridField As Long
    
    ''' <summary>
    ''' First and last name are separate strings with no combined form kept.
    ''' </summary>
    Private userfirstnameField As String
    
    Private userlastnameField As String
    
    Private usercompanyField As String
    
    ''' <summary>
    ''' Country as an Integer id; unlike UserDataStruct, this class has no state id.
    ''' </summary>
    Private usercountryidField As Integer
    
    ''' <summary>
    ''' Postcode kept as text.
    ''' </summary>
    Private userpostcodeField As String
    
    Private usercityField As String
    
    ''' <summary>
    ''' Address is one free-text string rather than a structured street and number.
    ''' </summary>
    Private useraddressField As String
    
    ''' <summary>
    ''' User id element, Long, the same as in UserDataStruct.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("user-id")>  _
    Public Property userid() As Long
        Get
            Return Me.useridField
        End Get
        Set
            Me.useridField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("user-first-name")>  _
    Public Property userfirstname() As String
        Get
            Return Me.userfirstnameField
        End Get
        Set
            Me.userfirstnameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("user-last-name")>  _
    Public Property userlastname() As String
        Get
            Return Me.userlastnameField
        End Get
        Set
            Me.userlastnameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("user-company")>  _
    Public Property usercompany() As String
        Get
            Return Me.usercompanyField
        End Get
        Set
            Me.usercompanyField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("user-country-id")>  _
    Public Property usercountryid() As Integer
        Get
            Return Me.usercountryidField
        End Get
        Set
            Me.usercountryidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("user-postcode")>  _
    Public Property userpostcode() As String
        Get
            Return Me.userpostcodeField
        End Get
        Set
            Me.userpostcodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("user-city")>  _
    Public Property usercity() As String
        Get
            Return Me.usercityField
        End Get
        Set
            Me.usercityField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("user-address")>  _
    Public Property useraddress() As String
        Get
            Return Me.useraddressField
        End Get
        Set
            Me.useraddressField = value
        End Set
    End Property
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class UserPostBuyDataStruct
    
    ''' <summary>
    ''' Bundle of user-related records for a post-purchase context; each member is an independent
    ''' reference that may be Nothing.
    ''' </summary>
    Private userdataField As UserDataStruct
    
    ''' <summary>
    ''' Sent-to data sits beside the user data; nothing here copies values between the two.
    ''' </summary>
    Private usersenttodataField As UserSentToDataStruct
    
    ''' <summary>
    ''' Bank accounts as a string array, so account numbers keep their formatting and leading zeros.
    ''' </summary>
    Private userbankaccountsField() As String
    
    ''' <summary>
    ''' Typed by CompanySecondAddressStruct; this class only holds the reference.
    ''' </summary>
    Private companysecondaddressField As CompanySecondAddressStruct
    
    ''' <summary>
    ''' Element names in this class drop the "post-buy-form" prefix and use "user-" and "company-"
    ''' names instead.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("user-data")>  _
    Public Property userdata() As UserDataStruct
        Get
            Return Me.userdataField
        End Get
        Set
            Me.userdataField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("user-sent-to-data")>  _
    Public Property usersenttodata() As UserSentToDataStruct
        Get
            Return Me.usersenttodataField
        End Get
        Set
            Me.usersenttodataField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("user-bank-accounts")>  _
    Public Property userbankaccounts() As String()
        Get
            Return Me.userbankaccountsField
        End Get
        Set
            Me.userbankaccountsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("company-second-address")>  _
    Public Property companysecondaddress() As CompanySecondAddressStruct
        Get
            Return Me.companysecondaddressField
        End Get
        Set
            Me.companysecondaddressField = value
        End Set
    End Property
End Class

<System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class UserDataStruct
    
    ''' <summary>
    ''' Full user record. Ids and flags are numeric, contact details are text, and the birth date is
    ''' a Long.
    ''' </summary>
    Private useridField As Long
    
    ''' <summary>
    ''' Login text as received.
    ''' </summary>
    Private userloginField As String
    
    ''' <summary>
    ''' Rating as an Integer, stored without bounds.
    ''' </summary>
    Private userratingField As Integer
    
    Private userfirstnameField As String
    
    Private userlastnameField As String
    
    ''' <summary>
    ''' An optional text field that defaults to Nothing.
    ''' </summary>
    Private usermaidennameField As String
    
    Private usercompanyField As String
    
    ''' <summary>
    ''' Country and state are both Integer ids and are not cross-checked.
    ''' </summary>
    Private usercountryidField As Integer
    
    Private userstateidField As Integer
    
    Private userpostcodeField As String
    
    Private usercityField As String
    
    Private useraddressField As String
    
    ''' <summary>
    ''' E-mail is free text with no format check.
    ''' </summary>
    Private useremailField As String
    
    Private userphoneField As String
    
    ''' <summary>
    ''' The element name is "user-phone2", with no hyphen before the digit; keep it as written.
    ''' </summary>
    Private userphone2Field As String
    
    ''' <summary>
    ''' Integer status kept as received.
    ''' </summary>
    Private userssstatusField As Integer
    
    ''' <summary>
    ''' A second country id, distinct from the user's country id; nothing links the two.
    ''' </summary>
    Private sitecountryidField As Integer
    
    ''' <summary>
    ''' Integer rather than Boolean, so any value round-trips.
    ''' </summary>
    Private userjuniorstatusField As Integer
    
    ''' <summary>
    ''' Birth date is held as a Long, not a DateTime, and no conversion happens here; a consumer
    ''' must apply whatever encoding the service uses.
    ''' </summary>
    Private userbirthdateField As Long
    
    ''' <summary>
    ''' This field and the next two are Integer values kept exactly as received; code testing them
    ''' should compare against specific values rather than treating them as Boolean.
    ''' </summary>
    Private userhasshopField As Integer
    
    Private usercompanyiconField As Integer
    
    Private userisallegrostandardField As Integer
    
    ''' <summary>
    ''' User id element, Long, shared by name with UserSentToDataStruct.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("user-id")>  _
    Public Property userid() As Long
        Get
            Return Me.useridField
        End Get
        Set
            Me.useridField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("user-login")>  _
    Public Property userlogin() As String
        Get
            Return Me.userloginField
        End Get
        Set
            Me.userloginField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("user-rating")>  _
    Public Property userrating() As Integer
        Get
            Return Me.userratingField
        End Get
        Set
            Me.userratingField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("user-first-name")>  _
    Public Property userfirstname() As String
        Get
            Return Me.userfirstnameField
        End Get
        Set
            Me.userfirstnameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("user-last-name")>  _
    Public Property userlastname() As String
        Get
            Return Me.userlastnameField
        End Get
        Set
            Me.userlastnameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("user-maiden-name")>  _
    Public Property usermaidenname() As String
        Get
            Return Me.usermaidennameField
        End Get
        Set
            Me.usermaidennameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("user-company")>  _
    Public Property usercompany() As String
        Get
            Return Me.usercompanyField
        End Get
        Set
            Me.usercompanyField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("user-country-id")>  _
    Public Property usercountryid() As Integer
        Get
            Return Me.usercountryidField
        End Get
        Set
            Me.usercountryidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("user-state-id")>  _
    Public Property userstateid() As Integer
        Get
            Return Me.userstateidField
        End Get
        Set
            Me.userstateidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("user-postcode")>  _
    Public Property userpostcode() As String
        Get
            Return Me.userpostcodeField
        End Get
        Set
            Me.userpostcodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("user-city")>  _
    Public Property usercity() As String
        Get
            Return Me.usercityField
        End Get
        Set
            Me.usercityField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("user-address")>  _
    Public Property useraddress() As String
        Get
            Return Me.useraddressField
        End Get
        Set
            Me.useraddressField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("user-email")>  _
    Public Property useremail() As String
        Get
            Return Me.useremailField
        End Get
        Set
            Me.useremailField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("user-phone")>  _
    Public Property userphone() As String
        Get
            Return Me.userphoneField
        End Get
        Set
            Me.userphoneField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("user-phone2")>  _
    Public Property userphone2() As String
        Get
            Return Me.userphone2Field
        End Get
        Set
            Me.userphone2Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("user-ss-status")>  _
    Public Property userssstatus() As Integer
        Get
            Return Me.userssstatusField
        End Get
        Set
            Me.userssstatusField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("site-country-id")>  _
    Public Property sitecountryid() As Integer
        Get
            Return Me.sitecountryidField
        End Get
        Set
            Me.sitecountryidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("user-junior-status")>  _
    Public Property userjuniorstatus() As Integer
        Get
            Return Me.userjuniorstatusField
        End Get
        Set
            Me.userjuniorstatusField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Birth date element, serialized as a number because the property is Long.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("user-birth-date")>  _
    Public Property userbirthdate() As Long
        Get
            Return Me.userbirthdateField
        End Get
        Set
            Me.userbirthdateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("user-has-shop")>  _
    Public Property userhasshop() As Integer
        Get
            Return Me.userhasshopField
        End Get
        Set
            Me.userhasshopField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("user-company-icon")>  _
    Public Property usercompanyicon() As Integer
        Get
            Return Me.usercompanyiconField
        End Get
        Set
            Me.usercompanyiconField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last element of the user record; the name is matched by exact string, like every
    ''' SoapElementAttribute here.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("user-is-allegro-standard")>  _
    Public Property userisallegrostandard() As Integer
        Get
            Return Me.userisallegrostandardField
        End Get
        Set
            Me.userisallegrostandardField = value
        End Set
    End Property
End Class
