' Declares the SOAP-encoded data shapes exchanged with the urn:AllegroWebApi service. Each class
' is a property bag whose public properties read and write one private backing field with no
' checks, and XmlSerializer turns them into and out of XML using the hyphenated element names set
' by each SoapElementAttribute. The classes nest to form larger messages: ItemInfoStruct gathers
' an ItemInfo with arrays of ItemCatList, ItemImageList, AttribStruct and PostageStruct, plus
' ItemPaymentOptions, CompanyInfoStruct and ProductStruct. ProductStruct descends through
' ProductParametersGroupStruct to ProductParametersStruct, and PostageStruct holds a
' FulfillmentTimeStruct. No call order matters and state lives only in each instance's fields, but
' array and object properties hand out the stored reference itself, so two objects given the same
' array see each other's edits.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:AllegroWebApi")>  _
Partial Public Class BidItemStruct
    
    ''' <summary>
    ''' XmlSerializer fills each instance through the implicit parameterless constructor and these
    ''' setters, one call per element present; an element missing from the reply leaves its field at
    ''' the default, 0 for numbers and Nothing for strings, arrays and objects. Because the class is
    ''' marked Serializable, binary serialization stores these private fields by name, so renaming a
    ''' field changes that form even though the SOAP element names stay fixed.
    ''' </summary>
    Private itemidField As Long
    
    Private itemtitleField As String
    
    Private itemthumbnailurlField As String
    
    ''' <summary>
    ''' Nothing until a setter runs or the reply carries the element, so code that walks the prices
    ''' must test for Nothing before reading Length or indexing.
    ''' </summary>
    Private itempriceField() As ItemPriceStruct
    
    Private itembidquantityField As Integer
    
    Private itemleftquantityField As Integer
    
    ''' <summary>
    ''' Kept as a raw Integer with no enum behind it; every Int32 value is accepted and passed on
    ''' unchanged, so callers must interpret the code themselves.
    ''' </summary>
    Private itemquantitytypeField As Integer
    
    ''' <summary>
    ''' Held as a 64-bit number and never converted to a DateTime here; whatever integer the service
    ''' sends is stored and returned unchanged.
    ''' </summary>
    Private itemendtimeField As Long
    
    ''' <summary>
    ''' Arrives as text, independently of itemendtimeField; nothing in this class derives one from
    ''' the other or keeps the two consistent.
    ''' </summary>
    Private itemendtimeleftField As String
    
    ''' <summary>
    ''' Seller and highest bidder are separate references; if the same UserInfoStruct object is
    ''' assigned to both, no copy is made and an edit through one property shows in the other.
    ''' </summary>
    Private itemsellerField As UserInfoStruct
    
    ''' <summary>
    ''' Bidder count is an Integer taken as sent; it is not derived from itemhighestbidder or from
    ''' the price array.
    ''' </summary>
    Private itembidderscounterField As Integer
    
    Private itemhighestbidderField As UserInfoStruct
    
    Private itemcategoryidField As Integer
    
    Private itemviewscounterField As Integer
    
    Private itemnoteField As String
    
    Private itemspecialinfoField As Integer
    
    Private itemshopinfoField As Integer
    
    ''' <summary>
    ''' Unlike the Integer info fields around it, this one is 64-bit, so a value such as
    ''' 3,000,000,000 fits here but would overflow any of the Integer fields in this class.
    ''' </summary>
    Private itemproductinfoField As Long
    
    Private itempayuinfoField As Integer
    
    ''' <summary>
    ''' The name in SoapElementAttribute, not the property name, is what the serializer writes and
    ''' looks for, so the property can be renamed freely while changing the element string stops
    ''' replies from filling this value.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("item-id")>  _
    Public Property itemid() As Long
        Get
            ' Plain field read: no lazy loading, caching or conversion happens in any getter of
            ' this file.
            Return Me.itemidField
        End Get
        Set
            ' No validation: zero, negative and duplicate ids are all stored as given.
            Me.itemidField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Title text is kept exactly as received; no trimming or length limit is applied before it is
    ''' stored or sent.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("item-title")>  _
    Public Property itemtitle() As String
        Get
            Return Me.itemtitleField
        End Get
        Set
            Me.itemtitleField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The thumbnail address is an unparsed String; nothing here fetches the image or checks that
    ''' the address is well formed.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("item-thumbnail-url")>  _
    Public Property itemthumbnailurl() As String
        Get
            Return Me.itemthumbnailurlField
        End Get
        Set
            Me.itemthumbnailurlField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The property type is an array of ItemPriceStruct, so the serializer reads and writes the
    ''' whole sequence of prices under the one item-price element.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("item-price")>  _
    Public Property itemprice() As ItemPriceStruct()
        Get
            ' Returns the stored array itself, not a copy; assigning to an element of the result
            ' changes this object's prices.
            Return Me.itempriceField
        End Get
        Set
            ' Keeps the caller's array reference, so later changes the caller makes to that array
            ' are visible through this property.
            Me.itempriceField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Bid and left quantities are independent fields; nothing enforces a relation between them or
    ''' rejects negative values.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("item-bid-quantity")>  _
    Public Property itembidquantity() As Integer
        Get
            Return Me.itembidquantityField
        End Get
        Set
            Me.itembidquantityField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("item-left-quantity")>  _
    Public Property itemleftquantity() As Integer
        Get
            Return Me.itemleftquantityField
        End Get
        Set
            Me.itemleftquantityField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("item-quantity-type")>  _
    Public Property itemquantitytype() As Integer
        Get
            Return Me.itemquantitytypeField
        End Get
        Set
            Me.itemquantitytypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("item-end-time")>  _
    Public Property itemendtime() As Long
        Get
            Return Me.itemendtimeField
        End Get
        Set
            Me.itemendtimeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("item-end-time-left")>  _
    Public Property itemendtimeleft() As String
        Get
            Return Me.itemendtimeleftField
        End Get
        Set
            Me.itemendtimeleftField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("item-seller")>  _
    Public Property itemseller() As UserInfoStruct
        Get
            Return Me.itemsellerField
        End Get
        Set
            Me.itemsellerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("item-bidders-counter")>  _
    Public Property itembidderscounter() As Integer
        Get
            Return Me.itembidderscounterField
        End Get
        Set
            Me.itembidderscounterField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("item-highest-bidder")>  _
    Public Property itemhighestbidder() As UserInfoStruct
        Get
            Return Me.itemhighestbidderField
        End Get
        Set
            Me.itemhighestbidderField = value
        End Set
    End Property
    
    ''' <summary>
    ''' An Integer holds at most 2,147,483,647; a larger category id in the XML cannot be converted,
    ''' and the read of the whole message fails instead of truncating.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("item-category-id")>  _
    Public Property itemcategoryid() As Integer
        Get
            Return Me.itemcategoryidField
        End Get
        Set
            Me.itemcategoryidField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Counters are stored as sent; nothing here increments them, so the value reflects only what
    ''' the last deserialization or setter call supplied.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("item-views-counter")>  _
    Public Property itemviewscounter() As Integer
        Get
            Return Me.itemviewscounterField
        End Get
        Set
            Me.itemviewscounterField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Free text; when it is written back out, XmlSerializer escapes characters such as &lt; and
    ''' &amp; so the note cannot break the surrounding XML.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("item-note")>  _
    Public Property itemnote() As String
        Get
            Return Me.itemnoteField
        End Get
        Set
            Me.itemnoteField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Like the shop, product and payment info values below, this carries a numeric code; no
    ''' mapping of its values exists in this class.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("item-special-info")>  _
    Public Property itemspecialinfo() As Integer
        Get
            Return Me.itemspecialinfoField
        End Get
        Set
            Me.itemspecialinfoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("item-shop-info")>  _
    Public Property itemshopinfo() As Integer
        Get
            Return Me.itemshopinfoField
        End Get
        Set
            Me.itemshopinfoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("item-product-info")>  _
    Public Property itemproductinfo() As Long
        Get
            Return Me.itemproductinfoField
        End Get
        Set
            Me.itemproductinfoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("item-payu-info")>  _
    Public Property itempayuinfo() As Integer
        Get
            Return Me.itempayuinfoField
        End Get
        Set
            ' Like every setter in the class, this assigns without raising any change
            ' notification, so bound controls are not told about updates.
            Me.itempayuinfoField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:AllegroWebApi")>  _
Partial Public Class SortOptionsStruct
    
    ''' <summary>
    ''' Both sort values are value-type Integers with no matching Specified member, so the
    ''' serializer always writes them; an instance left unset sends 0 for each, which cannot be told
    ''' apart from an explicit 0.
    ''' </summary>
    Private sorttypeField As Integer
    
    Private sortorderField As Integer
    
    ''' <summary>
    ''' No range check: any Int32 is stored, so an unsupported sort type is not caught before the
    ''' request is serialized.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("sort-type")>  _
    Public Property sorttype() As Integer
        Get
            Return Me.sorttypeField
        End Get
        Set
            Me.sorttypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("sort-order")>  _
    Public Property sortorder() As Integer
        Get
            Return Me.sortorderField
        End Get
        Set
            Me.sortorderField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:AllegroWebApi")>  _
Partial Public Class AddressInfoStruct
    
    ''' <summary>
    ''' Address type is a bare Integer code, and the user data object is Nothing until assigned or
    ''' read from a reply, so callers must check it before reading its members.
    ''' </summary>
    Private addresstypeField As Integer
    
    Private addressuserdataField As AddressUserDataStruct
    
    <System.Xml.Serialization.SoapElementAttribute("address-type")>  _
    Public Property addresstype() As Integer
        Get
            Return Me.addresstypeField
        End Get
        Set
            Me.addresstypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("address-user-data")>  _
    Public Property addressuserdata() As AddressUserDataStruct
        Get
            Return Me.addressuserdataField
        End Get
        Set
            ' Stores the reference given; the AddressUserDataStruct is not copied, so one object
            ' can back several AddressInfoStruct entries.
            Me.addressuserdataField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:AllegroWebApi")>  _
Partial Public Class MessageToBuyerStruct
    
    ''' <summary>
    ''' The seller id here is Integer, while ItemInfo keeps itsellerid as Long; copying an id from
    ''' there into this field needs a range check, since with default overflow checking CInt of a
    ''' value above 2,147,483,647 throws an OverflowException.
    ''' </summary>
    Private messageselleridField As Integer
    
    ''' <summary>
    ''' Message text is stored verbatim; any markup characters are escaped by the serializer on
    ''' output rather than here.
    ''' </summary>
    Private messagecontentField As String
    
    <System.Xml.Serialization.SoapElementAttribute("message-seller-id")>  _
    Public Property messagesellerid() As Integer
        Get
            Return Me.messageselleridField
        End Get
        Set
            Me.messageselleridField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("message-content")>  _
    Public Property messagecontent() As String
        Get
            Return Me.messagecontentField
        End Get
        Set
            Me.messagecontentField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:AllegroWebApi")>  _
Partial Public Class ProductParametersStruct
    
    ''' <summary>
    ''' Describes one named parameter whose values form a String array, so a single name can carry
    ''' several values; the order of that array follows the order of the elements in the XML.
    ''' </summary>
    Private productparameternameField As String
    
    ''' <summary>
    ''' Nothing when no values were supplied; callers joining or iterating the values must handle
    ''' that case separately from a zero-length array.
    ''' </summary>
    Private productparametervaluesField() As String
    
    Private productparameterdescriptionField As String
    
    <System.Xml.Serialization.SoapElementAttribute("product-parameter-name")>  _
    Public Property productparametername() As String
        Get
            Return Me.productparameternameField
        End Get
        Set
            ' Name, values and description are set independently; a parameter with a name but
            ' Nothing for values is accepted.
            Me.productparameternameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("product-parameter-values")>  _
    Public Property productparametervalues() As String()
        Get
            Return Me.productparametervaluesField
        End Get
        Set
            Me.productparametervaluesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("product-parameter-description")>  _
    Public Property productparameterdescription() As String
        Get
            Return Me.productparameterdescriptionField
        End Get
        Set
            Me.productparameterdescriptionField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:AllegroWebApi")>  _
Partial Public Class ProductParametersGroupStruct
    
    ''' <summary>
    ''' Groups parameters under a shared name; the list is an array of ProductParametersStruct and
    ''' is Nothing until set, so a group with no list differs from a group with an empty one.
    ''' </summary>
    Private productparametersgroupnameField As String
    
    Private productparameterslistField() As ProductParametersStruct
    
    <System.Xml.Serialization.SoapElementAttribute("product-parameters-group-name")>  _
    Public Property productparametersgroupname() As String
        Get
            Return Me.productparametersgroupnameField
        End Get
        Set
            Me.productparametersgroupnameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("product-parameters-list")>  _
    Public Property productparameterslist() As ProductParametersStruct()
        Get
            Return Me.productparameterslistField
        End Get
        Set
            ' Keeps the caller's array; appending means building a new array and assigning it
            ' here, because ReDim Preserve on a variable holding the getter's result replaces only
            ' that variable's reference.
            Me.productparameterslistField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:AllegroWebApi")>  _
Partial Public Class ProductStruct
    
    ''' <summary>
    ''' Root of the product tree: a product holds image addresses as plain strings and a list of
    ''' parameter groups, each holding its own parameters, so reaching one value takes three array
    ''' levels, for example
    ''' productparametersgrouplist(0).productparameterslist(1).productparametervalues(0).
    ''' </summary>
    Private productidField As Long
    
    Private productnameField As String
    
    Private productdescriptionField As String
    
    ''' <summary>
    ''' Image entries are plain strings with no type code, unlike ItemImageList, which pairs each
    ''' URL with an image type.
    ''' </summary>
    Private productimageslistField() As String
    
    Private productparametersgrouplistField() As ProductParametersGroupStruct
    
    <System.Xml.Serialization.SoapElementAttribute("product-id")>  _
    Public Property productid() As Long
        Get
            Return Me.productidField
        End Get
        Set
            ' Product id is 64-bit and independent of BidItemStruct.itemproductinfo; nothing here
            ' links the two values.
            Me.productidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("product-name")>  _
    Public Property productname() As String
        Get
            Return Me.productnameField
        End Get
        Set
            Me.productnameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("product-description")>  _
    Public Property productdescription() As String
        Get
            Return Me.productdescriptionField
        End Get
        Set
            Me.productdescriptionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("product-images-list")>  _
    Public Property productimageslist() As String()
        Get
            Return Me.productimageslistField
        End Get
        Set
            Me.productimageslistField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("product-parameters-group-list")>  _
    Public Property productparametersgrouplist() As ProductParametersGroupStruct()
        Get
            ' Returns the group array by reference, so sorting or replacing an element of the
            ' result reorders this product's groups too.
            Return Me.productparametersgrouplistField
        End Get
        Set
            Me.productparametersgrouplistField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:AllegroWebApi")>  _
Partial Public Class CompanyInfoStruct
    
    ''' <summary>
    ''' Every company field is a String, so whatever characters arrive, leading zeros and separators
    ''' included, are kept unchanged; nothing here checks format or length.
    ''' </summary>
    Private companyfirstnameField As String
    
    Private companylastnameField As String
    
    Private companynameField As String
    
    Private companyaddressField As String
    
    Private companypostcodeField As String
    
    Private companycityField As String
    
    ''' <summary>
    ''' Held as text rather than a number, so no arithmetic or digit check is applied to it in this
    ''' class.
    ''' </summary>
    Private companynipField As String
    
    <System.Xml.Serialization.SoapElementAttribute("company-first-name")>  _
    Public Property companyfirstname() As String
        Get
            Return Me.companyfirstnameField
        End Get
        Set
            Me.companyfirstnameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("company-last-name")>  _
    Public Property companylastname() As String
        Get
            Return Me.companylastnameField
        End Get
        Set
            Me.companylastnameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("company-name")>  _
    Public Property companyname() As String
        Get
            Return Me.companynameField
        End Get
        Set
            Me.companynameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("company-address")>  _
    Public Property companyaddress() As String
        Get
            Return Me.companyaddressField
        End Get
        Set
            Me.companyaddressField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("company-postcode")>  _
    Public Property companypostcode() As String
        Get
            Return Me.companypostcodeField
        End Get
        Set
            Me.companypostcodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("company-city")>  _
    Public Property companycity() As String
        Get
            Return Me.companycityField
        End Get
        Set
            Me.companycityField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("company-nip")>  _
    Public Property companynip() As String
        Get
            Return Me.companynipField
        End Get
        Set
            Me.companynipField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:AllegroWebApi")>  _
Partial Public Class ItemPaymentOptions
    
    ''' <summary>
    ''' Seven payment options, each an independent Integer; no member ensures that at least one or
    ''' only one is set, and each unset option serializes as 0.
    ''' </summary>
    Private payoptiontransferField As Integer
    
    Private payoptionondeliveryField As Integer
    
    Private payoptionallegropayField As Integer
    
    Private payoptionseedescField As Integer
    
    Private payoptionpayuField As Integer
    
    Private payoptionescrowField As Integer
    
    Private payoptionqiwiField As Integer
    
    <System.Xml.Serialization.SoapElementAttribute("pay-option-transfer")>  _
    Public Property payoptiontransfer() As Integer
        Get
            Return Me.payoptiontransferField
        End Get
        Set
            Me.payoptiontransferField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("pay-option-on-delivery")>  _
    Public Property payoptionondelivery() As Integer
        Get
            Return Me.payoptionondeliveryField
        End Get
        Set
            Me.payoptionondeliveryField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("pay-option-allegro-pay")>  _
    Public Property payoptionallegropay() As Integer
        Get
            Return Me.payoptionallegropayField
        End Get
        Set
            Me.payoptionallegropayField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("pay-option-see-desc")>  _
    Public Property payoptionseedesc() As Integer
        Get
            Return Me.payoptionseedescField
        End Get
        Set
            Me.payoptionseedescField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("pay-option-payu")>  _
    Public Property payoptionpayu() As Integer
        Get
            Return Me.payoptionpayuField
        End Get
        Set
            Me.payoptionpayuField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("pay-option-escrow")>  _
    Public Property payoptionescrow() As Integer
        Get
            Return Me.payoptionescrowField
        End Get
        Set
            Me.payoptionescrowField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("pay-option-qiwi")>  _
    Public Property payoptionqiwi() As Integer
        Get
            Return Me.payoptionqiwiField
        End Get
        Set
            Me.payoptionqiwiField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:AllegroWebApi")>  _
Partial Public Class FulfillmentTimeStruct
    
    ''' <summary>
    ''' The from and to bounds are not compared: an instance with from 5 and to 2 is accepted and
    ''' serialized as is, so any from-not-after-to rule must be kept by the caller.
    ''' </summary>
    Private fulfillmenttimefromField As Integer
    
    Private fulfillmenttimetoField As Integer
    
    <System.Xml.Serialization.SoapElementAttribute("fulfillment-time-from")>  _
    Public Property fulfillmenttimefrom() As Integer
        Get
            Return Me.fulfillmenttimefromField
        End Get
        Set
            ' Setter stores the bound even if it is negative or larger than fulfillmenttimeto.
            Me.fulfillmenttimefromField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("fulfillment-time-to")>  _
    Public Property fulfillmenttimeto() As Integer
        Get
            Return Me.fulfillmenttimetoField
        End Get
        Set
            Me.fulfillmenttimetoField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:AllegroWebApi")>  _
Partial Public Class PostageStruct
    
    ''' <summary>
    ''' Postage amounts are Single, which keeps about seven significant digits; for example,
    ''' 1234567.89 is stored as 1234567.875, because representable values near that size are 0.125
    ''' apart.
    ''' </summary>
    Private postageamountField As Single
    
    ''' <summary>
    ''' Stored separately from postageamount; nothing here adds the two or relates the extra amount
    ''' to pack size.
    ''' </summary>
    Private postageamountaddField As Single
    
    Private postagepacksizeField As Integer
    
    Private postageidField As Integer
    
    Private postagefreeshippingField As Integer
    
    ''' <summary>
    ''' Nested FulfillmentTimeStruct, Nothing unless assigned or present in the reply; reading
    ''' postagefulfillmenttime.fulfillmenttimefrom without a check throws a NullReferenceException
    ''' in that case.
    ''' </summary>
    Private postagefulfillmenttimeField As FulfillmentTimeStruct
    
    <System.Xml.Serialization.SoapElementAttribute("postage-amount")>  _
    Public Property postageamount() As Single
        Get
            Return Me.postageamountField
        End Get
        Set
            Me.postageamountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("postage-amount-add")>  _
    Public Property postageamountadd() As Single
        Get
            Return Me.postageamountaddField
        End Get
        Set
            Me.postageamountaddField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("postage-pack-size")>  _
    Public Property postagepacksize() As Integer
        Get
            Return Me.postagepacksizeField
        End Get
        Set
            ' Pack size is an Integer with no lower-bound check; zero and negative values are
            ' stored unchanged.
            Me.postagepacksizeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("postage-id")>  _
    Public Property postageid() As Integer
        Get
            Return Me.postageidField
        End Get
        Set
            ' Postage id is an Integer code; duplicates across entries of the same postage array
            ' are not detected.
            Me.postageidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("postage-free-shipping")>  _
    Public Property postagefreeshipping() As Integer
        Get
            Return Me.postagefreeshippingField
        End Get
        Set
            Me.postagefreeshippingField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("postage-fulfillment-time")>  _
    Public Property postagefulfillmenttime() As FulfillmentTimeStruct
        Get
            Return Me.postagefulfillmenttimeField
        End Get
        Set
            Me.postagefulfillmenttimeField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:AllegroWebApi")>  _
Partial Public Class ItemCatList
    
    ''' <summary>
    ''' One entry in a category path: level is an Integer and id a Long; the array in ItemInfoStruct
    ''' keeps entries in XML order, and nothing here sorts them by level.
    ''' </summary>
    Private catlevelField As Integer
    
    Private catidField As Long
    
    Private catnameField As String
    
    <System.Xml.Serialization.SoapElementAttribute("cat-level")>  _
    Public Property catlevel() As Integer
        Get
            Return Me.catlevelField
        End Get
        Set
            ' Level is taken as sent; nothing ensures that levels in one array are unique or
            ' consecutive.
            Me.catlevelField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("cat-id")>  _
    Public Property catid() As Long
        Get
            Return Me.catidField
        End Get
        Set
            Me.catidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("cat-name")>  _
    Public Property catname() As String
        Get
            Return Me.catnameField
        End Get
        Set
            Me.catnameField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:AllegroWebApi")>  _
Partial Public Class ItemInfo
    
    ''' <summary>
    ''' Flat record of one item's details, read as a whole from the item-info element; itid,
    ''' itsellerid, ithitcount and the starting and ending times are 64-bit Longs, while most counts
    ''' and codes are 32-bit Integers and prices are Single.
    ''' </summary>
    Private itidField As Long
    
    Private itcountryField As Integer
    
    Private itnameField As String
    
    ''' <summary>
    ''' Current, starting, reserve and buy-now prices all use Single; near one million,
    ''' representable values are 0.0625 apart, so a price of 1000000.01 is stored as 1000000.0.
    ''' </summary>
    Private itpriceField As Single
    
    Private itbidcountField As Integer
    
    Private itendingtimeField As Long
    
    ''' <summary>
    ''' Seller id is Long here, but ithighbidder below is Integer; assigning one to the other needs
    ''' a range check, because values above 2,147,483,647 fit only in the Long.
    ''' </summary>
    Private itselleridField As Long
    
    Private itsellerloginField As String
    
    Private itsellerratingField As Integer
    
    Private itstartingtimeField As Long
    
    Private itstartingpriceField As Single
    
    Private itquantityField As Integer
    
    Private itfotocountField As Integer
    
    Private itreservepriceField As Single
    
    Private itlocationField As String
    
    Private itbuynowpriceField As Single
    
    Private itbuynowactiveField As Integer
    
    ''' <summary>
    ''' A bare Integer; the bidder's name travels separately in ithighbidderlogin, and nothing here
    ''' keeps the two in step.
    ''' </summary>
    Private ithighbidderField As Integer
    
    Private ithighbidderloginField As String
    
    Private itdescriptionField As String
    
    ''' <summary>
    ''' Options arrive as a single Integer; no enum or helper here splits it into individual
    ''' settings, so any interpretation is left to the caller.
    ''' </summary>
    Private itoptionsField As Integer
    
    Private itstateField As Integer
    
    Private itisecoField As Integer
    
    ''' <summary>
    ''' Hit count is Long while bid count is Integer; each must be read into a variable of matching
    ''' width, since assigning ithitcount to an Integer throws once it passes 2,147,483,647.
    ''' </summary>
    Private ithitcountField As Long
    
    Private itpostcodeField As String
    
    Private itvatinvoiceField As Integer
    
    ''' <summary>
    ''' The two bank account strings are independent; either or both may be Nothing when the reply
    ''' omits them.
    ''' </summary>
    Private itbankaccount1Field As String
    
    Private itbankaccount2Field As String
    
    ''' <summary>
    ''' Starting quantity and itquantity are separate fields; no code here derives sold units from
    ''' their difference or checks that one does not exceed the other.
    ''' </summary>
    Private itstartingquantityField As Integer
    
    Private itisforguestsField As Integer
    
    Private ithasproductField As Integer
    
    Private itorderfulfillmenttimeField As Integer
    
    Private itendinginfoField As Integer
    
    Private itisallegrostandardField As Integer
    
    Private itisnewusedField As Integer
    
    <System.Xml.Serialization.SoapElementAttribute("it-id")>  _
    Public Property itid() As Long
        Get
            Return Me.itidField
        End Get
        Set
            Me.itidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-country")>  _
    Public Property itcountry() As Integer
        Get
            Return Me.itcountryField
        End Get
        Set
            Me.itcountryField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-name")>  _
    Public Property itname() As String
        Get
            Return Me.itnameField
        End Get
        Set
            Me.itnameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-price")>  _
    Public Property itprice() As Single
        Get
            Return Me.itpriceField
        End Get
        Set
            Me.itpriceField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-bid-count")>  _
    Public Property itbidcount() As Integer
        Get
            Return Me.itbidcountField
        End Get
        Set
            Me.itbidcountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-ending-time")>  _
    Public Property itendingtime() As Long
        Get
            Return Me.itendingtimeField
        End Get
        Set
            Me.itendingtimeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-seller-id")>  _
    Public Property itsellerid() As Long
        Get
            Return Me.itselleridField
        End Get
        Set
            Me.itselleridField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-seller-login")>  _
    Public Property itsellerlogin() As String
        Get
            Return Me.itsellerloginField
        End Get
        Set
            Me.itsellerloginField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-seller-rating")>  _
    Public Property itsellerrating() As Integer
        Get
            Return Me.itsellerratingField
        End Get
        Set
            Me.itsellerratingField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-starting-time")>  _
    Public Property itstartingtime() As Long
        Get
            Return Me.itstartingtimeField
        End Get
        Set
            Me.itstartingtimeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-starting-price")>  _
    Public Property itstartingprice() As Single
        Get
            Return Me.itstartingpriceField
        End Get
        Set
            Me.itstartingpriceField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-quantity")>  _
    Public Property itquantity() As Integer
        Get
            Return Me.itquantityField
        End Get
        Set
            Me.itquantityField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Photo count is reported independently of any image array; nothing here compares it with the
    ''' length of ItemInfoStruct.itemimages.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("it-foto-count")>  _
    Public Property itfotocount() As Integer
        Get
            Return Me.itfotocountField
        End Get
        Set
            Me.itfotocountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-reserve-price")>  _
    Public Property itreserveprice() As Single
        Get
            Return Me.itreservepriceField
        End Get
        Set
            Me.itreservepriceField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-location")>  _
    Public Property itlocation() As String
        Get
            Return Me.itlocationField
        End Get
        Set
            ' Location and itpostcode are separate strings with no cross-check between them.
            Me.itlocationField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-buy-now-price")>  _
    Public Property itbuynowprice() As Single
        Get
            Return Me.itbuynowpriceField
        End Get
        Set
            Me.itbuynowpriceField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-buy-now-active")>  _
    Public Property itbuynowactive() As Integer
        Get
            Return Me.itbuynowactiveField
        End Get
        Set
            Me.itbuynowactiveField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-high-bidder")>  _
    Public Property ithighbidder() As Integer
        Get
            Return Me.ithighbidderField
        End Get
        Set
            Me.ithighbidderField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-high-bidder-login")>  _
    Public Property ithighbidderlogin() As String
        Get
            Return Me.ithighbidderloginField
        End Get
        Set
            Me.ithighbidderloginField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-description")>  _
    Public Property itdescription() As String
        Get
            Return Me.itdescriptionField
        End Get
        Set
            Me.itdescriptionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-options")>  _
    Public Property itoptions() As Integer
        Get
            Return Me.itoptionsField
        End Get
        Set
            Me.itoptionsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-state")>  _
    Public Property itstate() As Integer
        Get
            Return Me.itstateField
        End Get
        Set
            Me.itstateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-is-eco")>  _
    Public Property itiseco() As Integer
        Get
            Return Me.itisecoField
        End Get
        Set
            ' Like the other it-is fields in ItemInfo, this is stored as an Integer rather than a
            ' Boolean, so values other than 0 and 1 are kept as sent.
            Me.itisecoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-hit-count")>  _
    Public Property ithitcount() As Long
        Get
            Return Me.ithitcountField
        End Get
        Set
            Me.ithitcountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-postcode")>  _
    Public Property itpostcode() As String
        Get
            Return Me.itpostcodeField
        End Get
        Set
            Me.itpostcodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-vat-invoice")>  _
    Public Property itvatinvoice() As Integer
        Get
            Return Me.itvatinvoiceField
        End Get
        Set
            Me.itvatinvoiceField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-bank-account1")>  _
    Public Property itbankaccount1() As String
        Get
            Return Me.itbankaccount1Field
        End Get
        Set
            Me.itbankaccount1Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-bank-account2")>  _
    Public Property itbankaccount2() As String
        Get
            Return Me.itbankaccount2Field
        End Get
        Set
            Me.itbankaccount2Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-starting-quantity")>  _
    Public Property itstartingquantity() As Integer
        Get
            Return Me.itstartingquantityField
        End Get
        Set
            Me.itstartingquantityField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-is-for-guests")>  _
    Public Property itisforguests() As Integer
        Get
            Return Me.itisforguestsField
        End Get
        Set
            Me.itisforguestsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-has-product")>  _
    Public Property ithasproduct() As Integer
        Get
            Return Me.ithasproductField
        End Get
        Set
            Me.ithasproductField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-order-fulfillment-time")>  _
    Public Property itorderfulfillmenttime() As Integer
        Get
            Return Me.itorderfulfillmenttimeField
        End Get
        Set
            ' An Integer with no unit attached in this class; it is stored and returned unchanged.
            Me.itorderfulfillmenttimeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-ending-info")>  _
    Public Property itendinginfo() As Integer
        Get
            Return Me.itendinginfoField
        End Get
        Set
            Me.itendinginfoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-is-allegro-standard")>  _
    Public Property itisallegrostandard() As Integer
        Get
            Return Me.itisallegrostandardField
        End Get
        Set
            Me.itisallegrostandardField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-is-new-used")>  _
    Public Property itisnewused() As Integer
        Get
            Return Me.itisnewusedField
        End Get
        Set
            Me.itisnewusedField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:AllegroWebApi")>  _
Partial Public Class ItemInfoStruct
    
    ''' <summary>
    ''' Aggregates a full item view from nested structures; each member is Nothing until supplied,
    ''' so callers walking iteminfo, the category, image, attribute or postage arrays, or the
    ''' payment, company and product objects must test each one before use.
    ''' </summary>
    Private iteminfoField As ItemInfo
    
    Private itemcatsField() As ItemCatList
    
    ''' <summary>
    ''' Uses the same ItemImageList type as ItemImagesStruct, so image entries read from either
    ''' reply can be handled by one routine.
    ''' </summary>
    Private itemimagesField() As ItemImageList
    
    Private itemattribsField() As AttribStruct
    
    ''' <summary>
    ''' Array of postage options: each PostageStruct carries its own amounts and an optional
    ''' fulfillment window, and their order is the order of the elements in the XML.
    ''' </summary>
    Private itempostageoptionsField() As PostageStruct
    
    Private itempaymentoptionsField As ItemPaymentOptions
    
    Private itemcompanyinfoField As CompanyInfoStruct
    
    Private itemproductinfoField As ProductStruct
    
    <System.Xml.Serialization.SoapElementAttribute("item-info")>  _
    Public Property iteminfo() As ItemInfo
        Get
            Return Me.iteminfoField
        End Get
        Set
            ' Stores the ItemInfo reference as given; replacing it changes only this instance,
            ' since other holders of the previous object keep their own reference.
            Me.iteminfoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("item-cats")>  _
    Public Property itemcats() As ItemCatList()
        Get
            Return Me.itemcatsField
        End Get
        Set
            Me.itemcatsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("item-images")>  _
    Public Property itemimages() As ItemImageList()
        Get
            Return Me.itemimagesField
        End Get
        Set
            Me.itemimagesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("item-attribs")>  _
    Public Property itemattribs() As AttribStruct()
        Get
            Return Me.itemattribsField
        End Get
        Set
            Me.itemattribsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("item-postage-options")>  _
    Public Property itempostageoptions() As PostageStruct()
        Get
            Return Me.itempostageoptionsField
        End Get
        Set
            Me.itempostageoptionsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("item-payment-options")>  _
    Public Property itempaymentoptions() As ItemPaymentOptions
        Get
            Return Me.itempaymentoptionsField
        End Get
        Set
            ' Assigning Nothing is allowed; no setter in this file rejects Nothing.
            Me.itempaymentoptionsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("item-company-info")>  _
    Public Property itemcompanyinfo() As CompanyInfoStruct
        Get
            Return Me.itemcompanyinfoField
        End Get
        Set
            Me.itemcompanyinfoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("item-product-info")>  _
    Public Property itemproductinfo() As ProductStruct
        Get
            Return Me.itemproductinfoField
        End Get
        Set
            Me.itemproductinfoField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:AllegroWebApi")>  _
Partial Public Class ItemImageList
    
    ''' <summary>
    ''' Pairs an Integer image type code with a URL string; the URL is not parsed or checked, so a
    ''' malformed value is stored as received.
    ''' </summary>
    Private imagetypeField As Integer
    
    Private imageurlField As String
    
    <System.Xml.Serialization.SoapElementAttribute("image-type")>  _
    Public Property imagetype() As Integer
        Get
            Return Me.imagetypeField
        End Get
        Set
            ' Image type code is stored without a range check; any Int32 is accepted.
            Me.imagetypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("image-url")>  _
    Public Property imageurl() As String
        Get
            Return Me.imageurlField
        End Get
        Set
            Me.imageurlField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:AllegroWebApi")>  _
Partial Public Class ItemImagesStruct
    
    ''' <summary>
    ''' Ties an image list to a 64-bit item id; nothing here checks that the id matches itid of any
    ''' ItemInfo, so matching images to items is up to the caller.
    ''' </summary>
    Private itemidField As Long
    
    Private itemimagesField() As ItemImageList
    
    <System.Xml.Serialization.SoapElementAttribute("item-id")>  _
    Public Property itemid() As Long
        Get
            Return Me.itemidField
        End Get
        Set
            Me.itemidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("item-images")>  _
    Public Property itemimages() As ItemImageList()
        Get
            ' Returns the stored ItemImageList array by reference; replacing an element through
            ' the result changes this object's list.
            Return Me.itemimagesField
        End Get
        Set
            Me.itemimagesField = value
        End Set
    End Property
End Class
