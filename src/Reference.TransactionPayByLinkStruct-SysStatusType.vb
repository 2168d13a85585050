''' <summary>
''' Data classes for a SOAP-encoded web service, each pairing private backing fields with get/set
''' properties that hold no logic, so whatever a caller or the serializer stores is returned
''' unchanged. The SoapElementAttribute on a property sets its hyphenated wire name, and
''' SoapTypeAttribute puts every type in the same urn namespace, so renaming a property alone leaves
''' the message format intact while editing an attribute string changes it. Several classes nest
''' others: PostBuyFormStruct holds a TransactionPayByLinkStruct, NewPostBuyFormCommonStruct holds
''' an AddressUserDataStruct and an InvoiceInfoStruct that holds another, and SearchResponseType
''' holds advert, seller and attribute structures. No state is shared between instances and no call
''' order is required; an object is built through the implicit parameterless constructor and its
''' properties are then set one by one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class TransactionPayByLinkStruct

    ''' <summary>
    ''' Backing store for the method text. No check limits it to known HTTP verbs, so any string, or
    ''' Nothing, is kept and sent exactly as assigned.
    ''' </summary>
    Private actionhttpmethodField As String

    Private actionurlField As String

    ''' <summary>
    ''' The property below hands out this same array reference rather than a copy, so a caller that
    ''' changes an element after reading it also changes what this object later serializes.
    ''' </summary>
    Private actiondataField() As ActionDataStruct

    ''' <summary>
    ''' The wire name contains hyphens, which a Visual Basic identifier cannot, so this attribute
    ''' maps the hyphen-free property name onto the element name; the same pattern repeats on every
    ''' attributed property in these classes.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("action-http-method")>  _
    Public Property actionhttpmethod() As String
        Get
            Return Me.actionhttpmethodField
        End Get
        Set
            Me.actionhttpmethodField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("action-url")>  _
    Public Property actionurl() As String
        Get
            Return Me.actionurlField
        End Get
        Set
            Me.actionurlField = value
        End Set
    End Property

    ''' <summary>
    ''' Assigning Nothing leaves no array at all, which differs from a zero-length array; a For Each
    ''' over the returned value throws NullReferenceException in the Nothing case, so loops must
    ''' test for it first.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("action-data")>  _
    Public Property actiondata() As ActionDataStruct()
        Get
            Return Me.actiondataField
        End Get
        Set
            Me.actiondataField = value
        End Set
    End Property
End Class

''' <summary>
''' DebuggerStepThroughAttribute makes the debugger step over these accessors instead of into them,
''' so a breakpoint is needed inside a getter or setter to stop there. The nested pay-by-link object
''' is held by reference and stays Nothing until assigned; assigning one instance to two forms makes
''' both share it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class PostBuyFormStruct

    ''' <summary>
    ''' Long gives a 64-bit range, unlike the 32-bit Integer used for identifiers in several other
    ''' classes here; a value such as 3,000,000,000 fits here, but CInt on it raises
    ''' OverflowException.
    ''' </summary>
    Private transactionidField As Long

    ''' <summary>
    ''' Nothing ties the length of this array to any other member, so Nothing, an empty array or any
    ''' number of identifiers are all accepted as they stand.
    ''' </summary>
    Private transactionpackageidsField() As Long

    Private transactionpaybylinkField As TransactionPayByLinkStruct

    <System.Xml.Serialization.SoapElementAttribute("transaction-id")>  _
    Public Property transactionid() As Long
        Get
            Return Me.transactionidField
        End Get
        Set
            Me.transactionidField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("transaction-package-ids")>  _
    Public Property transactionpackageids() As Long()
        Get
            Return Me.transactionpackageidsField
        End Get
        Set
            Me.transactionpackageidsField = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this to Nothing drops the whole nested structure, its URL and its action data
    ''' together, from what this object carries.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("transaction-pay-by-link")>  _
    Public Property transactionpaybylink() As TransactionPayByLinkStruct
        Get
            Return Me.transactionpaybylinkField
        End Get
        Set
            Me.transactionpaybylinkField = value
        End Set
    End Property
End Class

''' <summary>
''' Reuses AddressUserDataStruct for its address, so any change to that class's members alters both
''' the invoice address here and the shipment address in NewPostBuyFormCommonStruct.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class InvoiceInfoStruct

    ''' <summary>
    ''' A bare Integer with no enumeration behind it, so the set of meaningful values is not
    ''' enforced here, and an instance whose value was never assigned reads as 0.
    ''' </summary>
    Private invoiceaddresstypeField As Integer

    ''' <summary>
    ''' Independent of the address type above: setting one neither sets nor clears the other, so a
    ''' matching pair is up to the caller.
    ''' </summary>
    Private invoiceaddressdataField As AddressUserDataStruct

    ''' <summary>
    ''' Kept as String rather than a number, so leading zeros and separator characters survive a
    ''' round trip unchanged, and no length or format check is applied.
    ''' </summary>
    Private invoicenipField As String

    <System.Xml.Serialization.SoapElementAttribute("invoice-address-type")>  _
    Public Property invoiceaddresstype() As Integer
        Get
            Return Me.invoiceaddresstypeField
        End Get
        Set
            Me.invoiceaddresstypeField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("invoice-address-data")>  _
    Public Property invoiceaddressdata() As AddressUserDataStruct
        Get
            Return Me.invoiceaddressdataField
        End Get
        Set
            Me.invoiceaddressdataField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("invoice-nip")>  _
    Public Property invoicenip() As String
        Get
            Return Me.invoicenipField
        End Get
        Set
            Me.invoicenipField = value
        End Set
    End Property
End Class

''' <summary>
''' Five string members, all Nothing on a new instance. One class serves both as the shipment
''' address in NewPostBuyFormCommonStruct and as the invoice address in InvoiceInfoStruct.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class AddressUserDataStruct

    Private usercompanyField As String

    Private userfullnameField As String

    Private useraddressField As String

    ''' <summary>
    ''' A String, so postcodes containing a hyphen or letters fit without conversion; no length or
    ''' pattern is checked.
    ''' </summary>
    Private userpostcodeField As String

    Private usercityField As String

    <System.Xml.Serialization.SoapElementAttribute("user-company")>  _
    Public Property usercompany() As String
        Get
            Return Me.usercompanyField
        End Get
        Set
            Me.usercompanyField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("user-full-name")>  _
    Public Property userfullname() As String
        Get
            Return Me.userfullnameField
        End Get
        Set
            Me.userfullnameField = value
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
End Class

''' <summary>
''' Root of a nested object graph: filling it completely takes two AddressUserDataStruct instances,
''' one here and one inside invoiceinfo, and the caller must create each, because no property
''' creates its object on first read.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class NewPostBuyFormCommonStruct

    ''' <summary>
    ''' This identifier is a String, while most identifiers in these classes are Integer or Long, so
    ''' it is passed as text and no numeric parsing happens here.
    ''' </summary>
    Private paymentmethodidField As String

    Private shipmentaddresstypeField As Integer

    ''' <summary>
    ''' May be Nothing even when shipmentaddresstype is set; no code links the two members, so their
    ''' pairing is left to the caller.
    ''' </summary>
    Private shipmentaddressdataField As AddressUserDataStruct

    Private contactphoneField As String

    Private invoiceoptionField As Integer

    ''' <summary>
    ''' Like the shipment pair above, this is independent of invoiceoption: an invoice option can be
    ''' set with no invoice info, and the reverse, without any error here.
    ''' </summary>
    Private invoiceinfoField As InvoiceInfoStruct

    <System.Xml.Serialization.SoapElementAttribute("payment-method-id")>  _
    Public Property paymentmethodid() As String
        Get
            Return Me.paymentmethodidField
        End Get
        Set
            Me.paymentmethodidField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("shipment-address-type")>  _
    Public Property shipmentaddresstype() As Integer
        Get
            Return Me.shipmentaddresstypeField
        End Get
        Set
            Me.shipmentaddresstypeField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("shipment-address-data")>  _
    Public Property shipmentaddressdata() As AddressUserDataStruct
        Get
            Return Me.shipmentaddressdataField
        End Get
        Set
            Me.shipmentaddressdataField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("contact-phone")>  _
    Public Property contactphone() As String
        Get
            Return Me.contactphoneField
        End Get
        Set
            Me.contactphoneField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("invoice-option")>  _
    Public Property invoiceoption() As Integer
        Get
            Return Me.invoiceoptionField
        End Get
        Set
            Me.invoiceoptionField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("invoice-info")>  _
    Public Property invoiceinfo() As InvoiceInfoStruct
        Get
            Return Me.invoiceinfoField
        End Get
        Set
            Me.invoiceinfoField = value
        End Set
    End Property
End Class

''' <summary>
''' Per-seller part of the form. sellerid is a 32-bit Integer while selleritemids holds 64-bit Long
''' values, so seller and item identifiers do not share a numeric type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class NewPostBuyFormSellerStruct

    Private selleridField As Integer

    ''' <summary>
    ''' The item identifiers are Long, so an item identifier of 3,000,000,000 fits here although it
    ''' would overflow the Integer seller identifier above.
    ''' </summary>
    Private selleritemidsField() As Long

    Private sellershipmentidField As Integer

    ''' <summary>
    ''' Single keeps about seven significant digits: 19.99 is stored as 19.9899997711181640625, and
    ''' 123456.78 becomes 123456.78125, so amounts read back from this member can differ from the
    ''' decimal text they came from.
    ''' </summary>
    Private sellershipmentamountField As Single

    ''' <summary>
    ''' Free text with no length limit or trimming applied by this class; Nothing and any string
    ''' pass through unchanged.
    ''' </summary>
    Private sellermessagetoField As String

    <System.Xml.Serialization.SoapElementAttribute("seller-id")>  _
    Public Property sellerid() As Integer
        Get
            Return Me.selleridField
        End Get
        Set
            Me.selleridField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("seller-item-ids")>  _
    Public Property selleritemids() As Long()
        Get
            Return Me.selleritemidsField
        End Get
        Set
            Me.selleritemidsField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("seller-shipment-id")>  _
    Public Property sellershipmentid() As Integer
        Get
            Return Me.sellershipmentidField
        End Get
        Set
            Me.sellershipmentidField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("seller-shipment-amount")>  _
    Public Property sellershipmentamount() As Single
        Get
            Return Me.sellershipmentamountField
        End Get
        Set
            Me.sellershipmentamountField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("seller-message-to")>  _
    Public Property sellermessageto() As String
        Get
            Return Me.sellermessagetoField
        End Get
        Set
            Me.sellermessagetoField = value
        End Set
    End Property
End Class

''' <summary>
''' Reports one failed item by its Long identifier with a fault code and a fault string. Both fault
''' members are plain text, so code that branches on the code compares strings exactly, including
''' case, because no normalisation happens here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class StructSellFailed

    Private sellitemidField As Long

    Private sellfaultcodeField As String

    Private sellfaultstringField As String

    <System.Xml.Serialization.SoapElementAttribute("sell-item-id")>  _
    Public Property sellitemid() As Long
        Get
            Return Me.sellitemidField
        End Get
        Set
            Me.sellitemidField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("sell-fault-code")>  _
    Public Property sellfaultcode() As String
        Get
            Return Me.sellfaultcodeField
        End Get
        Set
            Me.sellfaultcodeField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("sell-fault-string")>  _
    Public Property sellfaultstring() As String
        Get
            Return Me.sellfaultstringField
        End Get
        Set
            Me.sellfaultstringField = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs a 64-bit item identifier with a 32-bit local identifier, so the local one cannot hold
''' values above 2,147,483,647 while the item identifier can.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class StructSellAgain

    Private sellitemidField As Long

    Private selliteminfoField As String

    Private sellitemlocalidField As Integer

    <System.Xml.Serialization.SoapElementAttribute("sell-item-id")>  _
    Public Property sellitemid() As Long
        Get
            Return Me.sellitemidField
        End Get
        Set
            Me.sellitemidField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("sell-item-info")>  _
    Public Property selliteminfo() As String
        Get
            Return Me.selliteminfoField
        End Get
        Set
            Me.selliteminfoField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("sell-item-local-id")>  _
    Public Property sellitemlocalid() As Integer
        Get
            Return Me.sellitemlocalidField
        End Get
        Set
            Me.sellitemlocalidField = value
        End Set
    End Property
End Class

''' <summary>
''' Each entry names its parent only through categoryparentid; the class holds no child collection,
''' so a list of these becomes a tree only when the caller matches each parent value against another
''' entry's categoryid.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class CategoriesStruct

    Private categoryidField As Integer

    Private categorynameField As String

    Private categoryparentidField As Integer

    ''' <summary>
    ''' Integer count that defaults to 0, so an entry whose count was never assigned cannot be told
    ''' apart from one with a real count of 0.
    ''' </summary>
    Private categoryitemscountField As Integer

    <System.Xml.Serialization.SoapElementAttribute("category-id")>  _
    Public Property categoryid() As Integer
        Get
            Return Me.categoryidField
        End Get
        Set
            Me.categoryidField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("category-name")>  _
    Public Property categoryname() As String
        Get
            Return Me.categorynameField
        End Get
        Set
            Me.categorynameField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("category-parent-id")>  _
    Public Property categoryparentid() As Integer
        Get
            Return Me.categoryparentidField
        End Get
        Set
            Me.categoryparentidField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("category-items-count")>  _
    Public Property categoryitemscount() As Integer
        Get
            Return Me.categoryitemscountField
        End Get
        Set
            Me.categoryitemscountField = value
        End Set
    End Property
End Class

''' <summary>
''' Seller details nested inside SearchResponseType. An instance is only present there when
''' assigned, so sitsellerinfo can be Nothing and its members must not be read without a check.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class SellerInfoStruct

    Private selleridField As Integer

    Private sellernameField As String

    Private sellerratingField As Integer

    ''' <summary>
    ''' Typed as Integer despite the name, so it carries a number rather than text and reads as 0
    ''' when unassigned.
    ''' </summary>
    Private sellerinfoField As Integer

    <System.Xml.Serialization.SoapElementAttribute("seller-id")>  _
    Public Property sellerid() As Integer
        Get
            Return Me.selleridField
        End Get
        Set
            Me.selleridField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("seller-name")>  _
    Public Property sellername() As String
        Get
            Return Me.sellernameField
        End Get
        Set
            Me.sellernameField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("seller-rating")>  _
    Public Property sellerrating() As Integer
        Get
            Return Me.sellerratingField
        End Get
        Set
            Me.sellerratingField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("seller-info")>  _
    Public Property sellerinfo() As Integer
        Get
            Return Me.sellerinfoField
        End Get
        Set
            Me.sellerinfoField = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs an Integer member with a String identifier; the two are stored independently, so a nonzero
''' first member does not guarantee that the identifier is set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class AdvertInfoStruct

    Private itemisadvertField As Integer

    Private itemadvertidField As String

    <System.Xml.Serialization.SoapElementAttribute("item-is-advert")>  _
    Public Property itemisadvert() As Integer
        Get
            Return Me.itemisadvertField
        End Get
        Set
            Me.itemisadvertField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("item-advert-id")>  _
    Public Property itemadvertid() As String
        Get
            Return Me.itemadvertidField
        End Get
        Set
            Me.itemadvertidField = value
        End Set
    End Property
End Class

''' <summary>
''' The widest class here, with 29 properties, three of which hold a nested object or array rather
''' than a scalar value. Every value-typed member defaults to 0, so a response missing any of them
''' reads the same as one that sent 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class SearchResponseType

    Private sitidField As Long

    Private sitnameField As String

    ''' <summary>
    ''' Shares the Single precision limits of the other amount members: roughly seven significant
    ''' digits, so a price such as 19.99 reads back as 19.9899997711181640625.
    ''' </summary>
    Private sitpriceField As Single

    Private sitstartingpriceField As Single

    Private sitisbuynowField As Integer

    ''' <summary>
    ''' Stored separately from sitprice and sitisbuynow; nothing here keeps the three consistent
    ''' with each other.
    ''' </summary>
    Private sitbuynowpriceField As Single

    Private sitbidcountField As Integer

    Private sitfotocountField As Integer

    ''' <summary>
    ''' The three time members are 64-bit Long with no unit fixed by the code, and sittimeleft is
    ''' its own field, so it is not recomputed from sitendingtime when either changes.
    ''' </summary>
    Private sitstartingtimeField As Long

    Private sitendingtimeField As Long

    Private sittimeleftField As Long

    Private sitcityField As String

    Private sitstateField As Integer

    Private sitcountryField As Integer

    Private sitcategoryidField As Integer

    Private sitfeaturedField As Integer

    ''' <summary>
    ''' The thumbnail URL string and the Integer sitthumb below are independent fields; setting one
    ''' leaves the other untouched.
    ''' </summary>
    Private sitthumburlField As String

    Private sitthumbField As Integer

    Private sitpostageField As Single

    Private sitisforguestsField As Integer

    Private sitistablicaadvertField As Integer

    Private sitisallegrostandardField As Integer

    Private sithasfreeshippingField As Integer

    Private sitinstallmentsavailableField As Integer

    ''' <summary>
    ''' Separate from sitfulfillmenttime at the end of the class: the two have distinct wire names,
    ''' and neither property reads or writes the other's field.
    ''' </summary>
    Private sitorderfulfillmenttimeField As Integer

    Private sitadvertinfoField As AdvertInfoStruct

    Private sitsellerinfoField As SellerInfoStruct

    ''' <summary>
    ''' Each AttribStruct here holds its own string array, so a fully populated response carries
    ''' arrays two levels deep, and either level can be Nothing.
    ''' </summary>
    Private sitattribslistField() As AttribStruct

    Private sitfulfillmenttimeField As Integer

    <System.Xml.Serialization.SoapElementAttribute("s-it-id")>  _
    Public Property sitid() As Long
        Get
            Return Me.sitidField
        End Get
        Set
            Me.sitidField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("s-it-name")>  _
    Public Property sitname() As String
        Get
            Return Me.sitnameField
        End Get
        Set
            Me.sitnameField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("s-it-price")>  _
    Public Property sitprice() As Single
        Get
            Return Me.sitpriceField
        End Get
        Set
            Me.sitpriceField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("s-it-starting-price")>  _
    Public Property sitstartingprice() As Single
        Get
            Return Me.sitstartingpriceField
        End Get
        Set
            Me.sitstartingpriceField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("s-it-is-buy-now")>  _
    Public Property sitisbuynow() As Integer
        Get
            Return Me.sitisbuynowField
        End Get
        Set
            Me.sitisbuynowField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("s-it-buy-now-price")>  _
    Public Property sitbuynowprice() As Single
        Get
            Return Me.sitbuynowpriceField
        End Get
        Set
            Me.sitbuynowpriceField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("s-it-bid-count")>  _
    Public Property sitbidcount() As Integer
        Get
            Return Me.sitbidcountField
        End Get
        Set
            Me.sitbidcountField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("s-it-foto-count")>  _
    Public Property sitfotocount() As Integer
        Get
            Return Me.sitfotocountField
        End Get
        Set
            Me.sitfotocountField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("s-it-starting-time")>  _
    Public Property sitstartingtime() As Long
        Get
            Return Me.sitstartingtimeField
        End Get
        Set
            Me.sitstartingtimeField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("s-it-ending-time")>  _
    Public Property sitendingtime() As Long
        Get
            Return Me.sitendingtimeField
        End Get
        Set
            Me.sitendingtimeField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("s-it-time-left")>  _
    Public Property sittimeleft() As Long
        Get
            Return Me.sittimeleftField
        End Get
        Set
            Me.sittimeleftField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("s-it-city")>  _
    Public Property sitcity() As String
        Get
            Return Me.sitcityField
        End Get
        Set
            Me.sitcityField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("s-it-state")>  _
    Public Property sitstate() As Integer
        Get
            Return Me.sitstateField
        End Get
        Set
            Me.sitstateField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("s-it-country")>  _
    Public Property sitcountry() As Integer
        Get
            Return Me.sitcountryField
        End Get
        Set
            Me.sitcountryField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("s-it-category-id")>  _
    Public Property sitcategoryid() As Integer
        Get
            Return Me.sitcategoryidField
        End Get
        Set
            Me.sitcategoryidField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("s-it-featured")>  _
    Public Property sitfeatured() As Integer
        Get
            Return Me.sitfeaturedField
        End Get
        Set
            Me.sitfeaturedField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("s-it-thumb-url")>  _
    Public Property sitthumburl() As String
        Get
            Return Me.sitthumburlField
        End Get
        Set
            Me.sitthumburlField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("s-it-thumb")>  _
    Public Property sitthumb() As Integer
        Get
            Return Me.sitthumbField
        End Get
        Set
            Me.sitthumbField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("s-it-postage")>  _
    Public Property sitpostage() As Single
        Get
            Return Me.sitpostageField
        End Get
        Set
            Me.sitpostageField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("s-it-is-for-guests")>  _
    Public Property sitisforguests() As Integer
        Get
            Return Me.sitisforguestsField
        End Get
        Set
            Me.sitisforguestsField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("s-it-is-tablica-advert")>  _
    Public Property sitistablicaadvert() As Integer
        Get
            Return Me.sitistablicaadvertField
        End Get
        Set
            Me.sitistablicaadvertField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("s-it-is-allegro-standard")>  _
    Public Property sitisallegrostandard() As Integer
        Get
            Return Me.sitisallegrostandardField
        End Get
        Set
            Me.sitisallegrostandardField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("s-it-has-free-shipping")>  _
    Public Property sithasfreeshipping() As Integer
        Get
            Return Me.sithasfreeshippingField
        End Get
        Set
            Me.sithasfreeshippingField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("s-it-installments-available")>  _
    Public Property sitinstallmentsavailable() As Integer
        Get
            Return Me.sitinstallmentsavailableField
        End Get
        Set
            Me.sitinstallmentsavailableField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("s-it-order-fulfillment-time")>  _
    Public Property sitorderfulfillmenttime() As Integer
        Get
            Return Me.sitorderfulfillmenttimeField
        End Get
        Set
            Me.sitorderfulfillmenttimeField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("s-it-advert-info")>  _
    Public Property sitadvertinfo() As AdvertInfoStruct
        Get
            Return Me.sitadvertinfoField
        End Get
        Set
            Me.sitadvertinfoField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("s-it-seller-info")>  _
    Public Property sitsellerinfo() As SellerInfoStruct
        Get
            Return Me.sitsellerinfoField
        End Get
        Set
            Me.sitsellerinfoField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("s-it-attribs-list")>  _
    Public Property sitattribslist() As AttribStruct()
        Get
            Return Me.sitattribslistField
        End Get
        Set
            Me.sitattribslistField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("s-it-fulfillment-time")>  _
    Public Property sitfulfillmenttime() As Integer
        Get
            Return Me.sitfulfillmenttimeField
        End Get
        Set
            Me.sitfulfillmenttimeField = value
        End Set
    End Property
End Class

''' <summary>
''' One name with an array of values, so a single name can carry several strings; nothing prevents
''' two entries in one list from sharing the same name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class AttribStruct

    Private attribnameField As String

    Private attribvaluesField() As String

    <System.Xml.Serialization.SoapElementAttribute("attrib-name")>  _
    Public Property attribname() As String
        Get
            Return Me.attribnameField
        End Get
        Set
            Me.attribnameField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("attrib-values")>  _
    Public Property attribvalues() As String()
        Get
            Return Me.attribvaluesField
        End Get
        Set
            Me.attribvaluesField = value
        End Set
    End Property
End Class

''' <summary>
''' Search request options. On a new instance every numeric member is 0 and both strings are
''' Nothing, so offset, limit, prices and the rest all hold 0 until set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class SearchOptType

    Private searchstringField As String

    Private searchoptionsField As Integer

    Private searchorderField As Integer

    Private searchordertypeField As Integer

    Private searchcountryField As Integer

    Private searchcategoryField As Integer

    ''' <summary>
    ''' Neither offset nor limit is range-checked here; a negative value is stored and sent exactly
    ''' as assigned.
    ''' </summary>
    Private searchoffsetField As Integer

    Private searchcityField As String

    Private searchstateField As Integer

    ''' <summary>
    ''' The price bounds are Single and unchecked against each other, so a from value above the to
    ''' value is accepted here without error.
    ''' </summary>
    Private searchpricefromField As Single

    Private searchpricetoField As Single

    Private searchlimitField As Integer

    Private searchorderfulfillmenttimeField As Integer

    Private searchuserField As Integer

    <System.Xml.Serialization.SoapElementAttribute("search-string")>  _
    Public Property searchstring() As String
        Get
            Return Me.searchstringField
        End Get
        Set
            Me.searchstringField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("search-options")>  _
    Public Property searchoptions() As Integer
        Get
            Return Me.searchoptionsField
        End Get
        Set
            Me.searchoptionsField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("search-order")>  _
    Public Property searchorder() As Integer
        Get
            Return Me.searchorderField
        End Get
        Set
            Me.searchorderField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("search-order-type")>  _
    Public Property searchordertype() As Integer
        Get
            Return Me.searchordertypeField
        End Get
        Set
            Me.searchordertypeField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("search-country")>  _
    Public Property searchcountry() As Integer
        Get
            Return Me.searchcountryField
        End Get
        Set
            Me.searchcountryField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("search-category")>  _
    Public Property searchcategory() As Integer
        Get
            Return Me.searchcategoryField
        End Get
        Set
            Me.searchcategoryField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("search-offset")>  _
    Public Property searchoffset() As Integer
        Get
            Return Me.searchoffsetField
        End Get
        Set
            Me.searchoffsetField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("search-city")>  _
    Public Property searchcity() As String
        Get
            Return Me.searchcityField
        End Get
        Set
            Me.searchcityField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("search-state")>  _
    Public Property searchstate() As Integer
        Get
            Return Me.searchstateField
        End Get
        Set
            Me.searchstateField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("search-price-from")>  _
    Public Property searchpricefrom() As Single
        Get
            Return Me.searchpricefromField
        End Get
        Set
            Me.searchpricefromField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("search-price-to")>  _
    Public Property searchpriceto() As Single
        Get
            Return Me.searchpricetoField
        End Get
        Set
            Me.searchpricetoField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("search-limit")>  _
    Public Property searchlimit() As Integer
        Get
            Return Me.searchlimitField
        End Get
        Set
            Me.searchlimitField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("search-order-fulfillment-time")>  _
    Public Property searchorderfulfillmenttime() As Integer
        Get
            Return Me.searchorderfulfillmenttimeField
        End Get
        Set
            Me.searchorderfulfillmenttimeField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("search-user")>  _
    Public Property searchuser() As Integer
        Get
            Return Me.searchuserField
        End Get
        Set
            Me.searchuserField = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs a Long identifier and a Long time with a Single amount; the amount carries the same
''' seven-digit precision limit as the other Single members in these classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class RequestPayoutStruct

    Private payoutidField As Long

    Private payoutamountField As Single

    Private payouttimeField As Long

    <System.Xml.Serialization.SoapElementAttribute("payout-id")>  _
    Public Property payoutid() As Long
        Get
            Return Me.payoutidField
        End Get
        Set
            Me.payoutidField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("payout-amount")>  _
    Public Property payoutamount() As Single
        Get
            Return Me.payoutamountField
        End Get
        Set
            Me.payoutamountField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("payout-time")>  _
    Public Property payouttime() As Long
        Get
            Return Me.payouttimeField
        End Get
        Set
            Me.payouttimeField = value
        End Set
    End Property
End Class

''' <summary>
''' Two independent Integer arrays; as far as this class goes, an identifier may appear in both, in
''' neither, or more than once in one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class RemovedItemTemplatesStruct

    Private itemtemplateidsField() As Integer

    Private itemtemplateincorrectidsField() As Integer

    <System.Xml.Serialization.SoapElementAttribute("item-template-ids")>  _
    Public Property itemtemplateids() As Integer()
        Get
            Return Me.itemtemplateidsField
        End Get
        Set
            Me.itemtemplateidsField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("item-template-incorrect-ids")>  _
    Public Property itemtemplateincorrectids() As Integer()
        Get
            Return Me.itemtemplateincorrectidsField
        End Get
        Set
            Me.itemtemplateincorrectidsField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class ItemRemoveWatchStruct

    Private itemidField As Long

    Private resultField As Integer

    <System.Xml.Serialization.SoapElementAttribute("item-id")>  _
    Public Property itemid() As Long
        Get
            Return Me.itemidField
        End Get
        Set
            Me.itemidField = value
        End Set
    End Property

    ''' <summary>
    ''' No SoapElementAttribute here, so the serializer takes the element name from the property
    ''' name itself; renaming this property therefore changes the wire format, unlike the attributed
    ''' properties.
    ''' </summary>
    Public Property result() As Integer
        Get
            Return Me.resultField
        End Get
        Set
            Me.resultField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class BlackListResStruct

    Private useridField As Long

    Private resultField As Integer

    <System.Xml.Serialization.SoapElementAttribute("user-id")>  _
    Public Property userid() As Long
        Get
            Return Me.useridField
        End Get
        Set
            Me.useridField = value
        End Set
    End Property

    ''' <summary>
    ''' Uses the same unattributed mapping as the result property of ItemRemoveWatchStruct, so both
    ''' classes use the element name result, though the two types are unrelated.
    ''' </summary>
    Public Property result() As Integer
        Get
            Return Me.resultField
        End Get
        Set
            Me.resultField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds one Integer, six version strings and one Long. The version members are text, so ordinary
''' string comparison orders them character by character: "1.10" sorts before "1.9".
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class SysStatusType

    Private countryidField As Integer

    Private programversionField As String

    Private catsversionField As String

    Private apiversionField As String

    Private attribversionField As String

    Private formsellversionField As String

    Private siteversionField As String

    ''' <summary>
    ''' A 64-bit Long kept apart from the version strings; CInt on it raises OverflowException once
    ''' it exceeds 2,147,483,647.
    ''' </summary>
    Private verkeyField As Long

    <System.Xml.Serialization.SoapElementAttribute("country-id")>  _
    Public Property countryid() As Integer
        Get
            Return Me.countryidField
        End Get
        Set
            Me.countryidField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("program-version")>  _
    Public Property programversion() As String
        Get
            Return Me.programversionField
        End Get
        Set
            Me.programversionField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("cats-version")>  _
    Public Property catsversion() As String
        Get
            Return Me.catsversionField
        End Get
        Set
            Me.catsversionField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("api-version")>  _
    Public Property apiversion() As String
        Get
            Return Me.apiversionField
        End Get
        Set
            Me.apiversionField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("attrib-version")>  _
    Public Property attribversion() As String
        Get
            Return Me.attribversionField
        End Get
        Set
            Me.attribversionField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("form-sell-version")>  _
    Public Property formsellversion() As String
        Get
            Return Me.formsellversionField
        End Get
        Set
            Me.formsellversionField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("site-version")>  _
    Public Property siteversion() As String
        Get
            Return Me.siteversionField
        End Get
        Set
            Me.siteversionField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("ver-key")>  _
    Public Property verkey() As Long
        Get
            Return Me.verkeyField
        End Get
        Set
            Me.verkeyField = value
        End Set
    End Property
End Class
