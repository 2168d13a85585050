' Holds the values exchanged with a SOAP web service, one class per complex type, each bound to
' the SOAP namespace set in its attributes. Every class keeps private backing fields behind public
' read/write properties. XmlSerializer in SOAP-encoded mode reads and writes those properties
' under the hyphenated names given by SoapElementAttribute, so those strings, not the property
' names, must match the service's element names. The types nest by reference: the item classes
' hold ItemPriceStruct arrays and UserInfoStruct objects, WatchItemStruct also holds
' ItemReminderStruct arrays, SoldFilterOptionsStruct holds a FilterPriceStruct, and
' ItemPostBuyDataStruct holds a UserPostBuyDataStruct array. No accessor validates, converts or
' copies, so calls can come in any order, and an unset string, object or array reads back as
' Nothing while an unset number reads back as 0.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' The Serializable attribute lets runtime serialization save the private fields,
''' DebuggerStepThrough makes the debugger step over the trivial accessors, and SoapType ties the
''' class to the service namespace. Renaming a property is harmless on the wire, but editing its
''' SoapElement name changes the element that is read or written.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:AllegroWebApi")>  _
Public Class CompanySecondAddressStruct
    
    ''' <summary>
    ''' Each string field starts as Nothing and stays Nothing when the incoming message lacks its
    ''' element, so check for Nothing before trimming, concatenating or comparing names or address
    ''' parts.
    ''' </summary>
    Private companyworkerfirstnameField As String
    
    Private companyworkerlastnameField As String
    
    Private companyaddressField As String
    
    Private companypostcodeField As String
    
    Private companycityField As String
    
    ''' <summary>
    ''' Country and state are plain Integers, so an element missing from the message and an element
    ''' carrying 0 both read back as 0. The two cases cannot be told apart from this object.
    ''' </summary>
    Private companycountryidField As Integer
    
    Private companystateidField As Integer
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("company-worker-first-name")>  _
    Public Property companyworkerfirstname() As String
        Get
            ' Returns the stored reference unchanged; any formatting the sender used, such as
            ' spacing or case, comes through exactly as received.
            Return Me.companyworkerfirstnameField
        End Get
        Set
            ' Accepts any string, including Nothing and text longer than the service may allow; no
            ' length or format check is made here, so validation belongs to the caller.
            Me.companyworkerfirstnameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("company-worker-last-name")>  _
    Public Property companyworkerlastname() As String
        Get
            ' Getter and setter for the last name behave like the first-name pair; the two are
            ' independent and nothing joins or splits them.
            Return Me.companyworkerlastnameField
        End Get
        Set
            Me.companyworkerlastnameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("company-address")>  _
    Public Property companyaddress() As String
        Get
            ' The address is one free-text string; no street, number or unit parts are split out,
            ' so callers that need them must parse this value.
            Return Me.companyaddressField
        End Get
        Set
            Me.companyaddressField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("company-postcode")>  _
    Public Property companypostcode() As String
        Get
            ' The postcode is kept as text, not a number, so leading zeros survive; for example
            ' "01234" stays five characters, which it would not if parsed into an Integer.
            Return Me.companypostcodeField
        End Get
        Set
            Me.companypostcodeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("company-city")>  _
    Public Property companycity() As String
        Get
            ' The city name is returned exactly as stored, with no lookup or normalisation against
            ' the country id.
            Return Me.companycityField
        End Get
        Set
            Me.companycityField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("company-country-id")>  _
    Public Property companycountryid() As Integer
        Get
            ' Integer is 32-bit, so any country id above 2,147,483,647 in a response makes
            ' deserialization fail instead of wrapping around.
            Return Me.companycountryidField
        End Get
        Set
            Me.companycountryidField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("company-state-id")>  _
    Public Property companystateid() As Integer
        Get
            ' The state id is stored independently of the country id; nothing here checks that the
            ' state belongs to that country.
            Return Me.companystateidField
        End Get
        Set
            Me.companystateidField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:AllegroWebApi")>  _
Public Class ItemPostBuyDataStruct
    
    ''' <summary>
    ''' The item id is a 64-bit Long, the same type as the item ids in the item classes below, so
    ''' ids can be copied between them without narrowing; an Integer would overflow above
    ''' 2,147,483,647.
    ''' </summary>
    Private itemidField As Long
    
    ''' <summary>
    ''' The per-user array is Nothing until a value is assigned or deserialized, and it may also be
    ''' a zero-length array, so loops over it need a Nothing check first.
    ''' </summary>
    Private userspostbuydataField() As UserPostBuyDataStruct
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-id")>  _
    Public Property itemid() As Long
        Get
            Return Me.itemidField
        End Get
        Set
            Me.itemidField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("users-post-buy-data")>  _
    Public Property userspostbuydata() As UserPostBuyDataStruct()
        Get
            ' Returns the same array instance the object holds, so writing into its elements
            ' changes this record and whatever else shares that array.
            Return Me.userspostbuydataField
        End Get
        Set
            ' Stores the caller's array reference without copying it; later changes to that
            ' array's elements are seen through this property and go out on the next
            ' serialization.
            Me.userspostbuydataField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:AllegroWebApi")>  _
Public Class PaymentMethodStruct
    
    ''' <summary>
    ''' The payment method id is a String, so ids match as exact text; for example "01" and "1" are
    ''' different keys, and case also matters under ordinal comparison.
    ''' </summary>
    Private paymentmethodidField As String
    
    Private paymentmethodnameField As String
    
    ''' <summary>
    ''' The image value is kept as an uninterpreted string; nothing here loads, resolves or checks
    ''' it.
    ''' </summary>
    Private paymentmethodimageField As String
    
    ''' <summary>
    ''' Usage is an Integer and reads as 0 when absent. Because value types are always serialized in
    ''' this mode, an unset usage still goes out as 0.
    ''' </summary>
    Private paymentmethodusageField As Integer
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("payment-method-id")>  _
    Public Property paymentmethodid() As String
        Get
            ' Returns the id exactly as received; callers using it as a dictionary key should pick
            ' a comparer on purpose, since the default is case-sensitive.
            Return Me.paymentmethodidField
        End Get
        Set
            Me.paymentmethodidField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("payment-method-name")>  _
    Public Property paymentmethodname() As String
        Get
            ' The display name is independent of the id; two records may share a name, so the id
            ' is the value to key on.
            Return Me.paymentmethodnameField
        End Get
        Set
            Me.paymentmethodnameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("payment-method-image")>  _
    Public Property paymentmethodimage() As String
        Get
            Return Me.paymentmethodimageField
        End Get
        Set
            Me.paymentmethodimageField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("payment-method-usage")>  _
    Public Property paymentmethodusage() As Integer
        Get
            ' Plain read of the stored usage value, with no range check; negative numbers pass
            ' through unchanged.
            Return Me.paymentmethodusageField
        End Get
        Set
            Me.paymentmethodusageField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:AllegroWebApi")>  _
Public Class BillingDataType
    
    ''' <summary>
    ''' The billing id is the only Integer identifier in this class; every other member apart from
    ''' the auction type is text, so numeric work needs explicit parsing.
    ''' </summary>
    Private billingidField As Integer
    
    Private billingtypeField As String
    
    ''' <summary>
    ''' This value is held as text, so arithmetic requires parsing with a fixed culture; "0.5"
    ''' parsed under a culture whose decimal separator is a comma does not give one half.
    ''' </summary>
    Private billingfixpercField As String
    
    Private billingnameField As String
    
    ''' <summary>
    ''' The range bounds are strings, so comparing them directly orders them as text: "9" sorts
    ''' after "10". Parse both bounds to numbers before testing whether an amount falls inside a
    ''' range.
    ''' </summary>
    Private billingrangefromField As String
    
    ''' <summary>
    ''' The upper bound is kept apart from the lower one, and nothing here checks that from is not
    ''' greater than to, or that either is present.
    ''' </summary>
    Private billingrangetoField As String
    
    ''' <summary>
    ''' The category value is a string even though category ids elsewhere in this file are Integers,
    ''' so matching against those ids needs a parse or a string conversion.
    ''' </summary>
    Private billingcatField As String
    
    ''' <summary>
    ''' The rate is stored as text and read back verbatim; any percent sign or unit in it stays part
    ''' of the string.
    ''' </summary>
    Private billingrateField As String
    
    ''' <summary>
    ''' Auction type is an Integer that defaults to 0 and is always written on serialization, even
    ''' if never set.
    ''' </summary>
    Private billingauctiontypeField As Integer
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("billing-id")>  _
    Public Property billingid() As Integer
        Get
            Return Me.billingidField
        End Get
        Set
            Me.billingidField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("billing-type")>  _
    Public Property billingtype() As String
        Get
            ' Returns the billing type string unchanged; matching on it is exact, ordinal text
            ' comparison unless the caller chooses otherwise.
            Return Me.billingtypeField
        End Get
        Set
            Me.billingtypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("billing-fixperc")>  _
    Public Property billingfixperc() As String
        Get
            Return Me.billingfixpercField
        End Get
        Set
            Me.billingfixpercField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("billing-name")>  _
    Public Property billingname() As String
        Get
            Return Me.billingnameField
        End Get
        Set
            Me.billingnameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("billing-range-from")>  _
    Public Property billingrangefrom() As String
        Get
            Return Me.billingrangefromField
        End Get
        Set
            Me.billingrangefromField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("billing-range-to")>  _
    Public Property billingrangeto() As String
        Get
            Return Me.billingrangetoField
        End Get
        Set
            Me.billingrangetoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("billing-cat")>  _
    Public Property billingcat() As String
        Get
            Return Me.billingcatField
        End Get
        Set
            Me.billingcatField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("billing-rate")>  _
    Public Property billingrate() As String
        Get
            Return Me.billingrateField
        End Get
        Set
            Me.billingrateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("billing-auction-type")>  _
    Public Property billingauctiontype() As Integer
        Get
            Return Me.billingauctiontypeField
        End Get
        Set
            Me.billingauctiontypeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:AllegroWebApi")>  _
Public Class WonItemStruct
    
    ''' <summary>
    ''' Item id as Long, matching ItemPostBuyDataStruct, so a won item's id can be used to look up
    ''' its post-buy data without conversion.
    ''' </summary>
    Private itemidField As Long
    
    Private itemtitleField As String
    
    ''' <summary>
    ''' The thumbnail value is only a string; nothing here fetches, resolves or checks it.
    ''' </summary>
    Private itemthumbnailurlField As String
    
    ''' <summary>
    ''' One item can carry several prices, each ItemPriceStruct pairing a type code with a value;
    ''' nothing here orders the array, so select an entry by its pricetype instead of by index.
    ''' </summary>
    Private itempriceField() As ItemPriceStruct
    
    ''' <summary>
    ''' Bought and left quantities are separate Integers; nothing ties them together, so a change to
    ''' one never updates the other.
    ''' </summary>
    Private itemboughtquantityField As Integer
    
    Private itemleftquantityField As Integer
    
    ''' <summary>
    ''' The quantity type is a numeric code stored as is; its meaning is not interpreted anywhere in
    ''' this class.
    ''' </summary>
    Private itemquantitytypeField As Integer
    
    ''' <summary>
    ''' End time is a Long here, and so it is in WatchedItemStruct and SoldItemStruct, but
    ''' WatchItemStruct stores it as a String, so code moving values between those classes must
    ''' convert.
    ''' </summary>
    Private itemendtimeField As Long
    
    ''' <summary>
    ''' The time left is text alongside the numeric end time; the two are stored independently and
    ''' never recomputed from each other.
    ''' </summary>
    Private itemendtimeleftField As String
    
    ''' <summary>
    ''' The seller is a nested object reference, Nothing when absent, so read its members only after
    ''' a Nothing check.
    ''' </summary>
    Private itemsellerField As UserInfoStruct
    
    ''' <summary>
    ''' Counters default to 0, and a 0 read back cannot be told apart from an element that was
    ''' missing.
    ''' </summary>
    Private itembidderscounterField As Integer
    
    Private itemcategoryidField As Integer
    
    Private itemviewscounterField As Integer
    
    ''' <summary>
    ''' The note is free text and is returned exactly as stored.
    ''' </summary>
    Private itemnoteField As String
    
    Private itemspecialinfoField As Integer
    
    Private itemshopinfoField As Integer
    
    ''' <summary>
    ''' Product info is a Long while the neighbouring info fields are Integers, so assigning it into
    ''' an Integer needs a range check to avoid an overflow exception.
    ''' </summary>
    Private itemproductinfoField As Long
    
    ''' <summary>
    ''' Plain Integer value that is always serialized, even when left at 0.
    ''' </summary>
    Private itempayuinfoField As Integer
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-id")>  _
    Public Property itemid() As Long
        Get
            Return Me.itemidField
        End Get
        Set
            Me.itemidField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-title")>  _
    Public Property itemtitle() As String
        Get
            Return Me.itemtitleField
        End Get
        Set
            Me.itemtitleField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-thumbnail-url")>  _
    Public Property itemthumbnailurl() As String
        Get
            Return Me.itemthumbnailurlField
        End Get
        Set
            Me.itemthumbnailurlField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-price")>  _
    Public Property itemprice() As ItemPriceStruct()
        Get
            ' Returns the live price array, not a copy; sorting or editing it changes the order
            ' and values this object will serialize.
            Return Me.itempriceField
        End Get
        Set
            ' Assigning Nothing drops all prices, and the property then reads back as Nothing
            ' rather than as an empty array.
            Me.itempriceField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-bought-quantity")>  _
    Public Property itemboughtquantity() As Integer
        Get
            Return Me.itemboughtquantityField
        End Get
        Set
            Me.itemboughtquantityField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-left-quantity")>  _
    Public Property itemleftquantity() As Integer
        Get
            Return Me.itemleftquantityField
        End Get
        Set
            Me.itemleftquantityField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-quantity-type")>  _
    Public Property itemquantitytype() As Integer
        Get
            Return Me.itemquantitytypeField
        End Get
        Set
            Me.itemquantitytypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-end-time")>  _
    Public Property itemendtime() As Long
        Get
            Return Me.itemendtimeField
        End Get
        Set
            Me.itemendtimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-end-time-left")>  _
    Public Property itemendtimeleft() As String
        Get
            Return Me.itemendtimeleftField
        End Get
        Set
            Me.itemendtimeleftField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-seller")>  _
    Public Property itemseller() As UserInfoStruct
        Get
            ' Returns the shared UserInfoStruct instance; changing its fields through this
            ' reference changes the seller held by this item.
            Return Me.itemsellerField
        End Get
        Set
            Me.itemsellerField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-bidders-counter")>  _
    Public Property itembidderscounter() As Integer
        Get
            Return Me.itembidderscounterField
        End Get
        Set
            Me.itembidderscounterField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-category-id")>  _
    Public Property itemcategoryid() As Integer
        Get
            Return Me.itemcategoryidField
        End Get
        Set
            Me.itemcategoryidField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-views-counter")>  _
    Public Property itemviewscounter() As Integer
        Get
            Return Me.itemviewscounterField
        End Get
        Set
            Me.itemviewscounterField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-note")>  _
    Public Property itemnote() As String
        Get
            Return Me.itemnoteField
        End Get
        Set
            Me.itemnoteField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-special-info")>  _
    Public Property itemspecialinfo() As Integer
        Get
            Return Me.itemspecialinfoField
        End Get
        Set
            Me.itemspecialinfoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-shop-info")>  _
    Public Property itemshopinfo() As Integer
        Get
            Return Me.itemshopinfoField
        End Get
        Set
            Me.itemshopinfoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-product-info")>  _
    Public Property itemproductinfo() As Long
        Get
            Return Me.itemproductinfoField
        End Get
        Set
            Me.itemproductinfoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-payu-info")>  _
    Public Property itempayuinfo() As Integer
        Get
            Return Me.itempayuinfoField
        End Get
        Set
            Me.itempayuinfoField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:AllegroWebApi")>  _
Public Class ItemPriceStruct
    
    ''' <summary>
    ''' The price type is an Integer code that identifies which kind of price this entry holds
    ''' within the array it belongs to.
    ''' </summary>
    Private pricetypeField As Integer
    
    ''' <summary>
    ''' The value is a Single, which holds about seven significant digits; 123456.78 is stored as
    ''' 123456.78125 and by default prints as 123456.8, so convert to Decimal before doing money
    ''' arithmetic.
    ''' </summary>
    Private pricevalueField As Single
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("price-type")>  _
    Public Property pricetype() As Integer
        Get
            Return Me.pricetypeField
        End Get
        Set
            Me.pricetypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("price-value")>  _
    Public Property pricevalue() As Single
        Get
            ' Returns the stored Single unchanged; equality tests on it can fail after arithmetic
            ' because of binary rounding, so compare with a tolerance or after converting to
            ' Decimal.
            Return Me.pricevalueField
        End Get
        Set
            ' Any Single is accepted, including negatives, NaN and infinities; nothing here limits
            ' the range.
            Me.pricevalueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:AllegroWebApi")>  _
Public Class UserInfoStruct
    
    ''' <summary>
    ''' The user id is a 32-bit Integer, unlike the 64-bit item ids, so do not store item ids in
    ''' this field or user ids in a smaller type.
    ''' </summary>
    Private useridField As Integer
    
    ''' <summary>
    ''' The login string is returned exactly as received; nothing here trims it or changes its case.
    ''' </summary>
    Private userloginField As String
    
    ''' <summary>
    ''' Rating is a signed Integer and no range is enforced, so any value the service sends,
    ''' negative or large, is kept.
    ''' </summary>
    Private userratingField As Integer
    
    ''' <summary>
    ''' Icons are held as a single Integer; this class does not split it into individual parts.
    ''' </summary>
    Private usericonsField As Integer
    
    ''' <summary>
    ''' The country is an Integer code here but is named differently from the country id in
    ''' CompanySecondAddressStruct; the two fields are unrelated in code.
    ''' </summary>
    Private usercountryField As Integer
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("user-id")>  _
    Public Property userid() As Integer
        Get
            Return Me.useridField
        End Get
        Set
            Me.useridField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("user-login")>  _
    Public Property userlogin() As String
        Get
            Return Me.userloginField
        End Get
        Set
            Me.userloginField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("user-rating")>  _
    Public Property userrating() As Integer
        Get
            Return Me.userratingField
        End Get
        Set
            Me.userratingField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("user-icons")>  _
    Public Property usericons() As Integer
        Get
            Return Me.usericonsField
        End Get
        Set
            Me.usericonsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("user-country")>  _
    Public Property usercountry() As Integer
        Get
            Return Me.usercountryField
        End Get
        Set
            Me.usercountryField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:AllegroWebApi")>  _
Public Class WatchedItemStruct
    
    ''' <summary>
    ''' Shares most members and types with WonItemStruct but has no bought quantity or time-left
    ''' field, and adds a highest-bidder object.
    ''' </summary>
    Private itemidField As Long
    
    Private itemtitleField As String
    
    Private itemthumbnailurlField As String
    
    Private itempriceField() As ItemPriceStruct
    
    Private itemleftquantityField As Integer
    
    Private itemquantitytypeField As Integer
    
    ''' <summary>
    ''' End time is a Long, matching WonItemStruct but not WatchItemStruct, where the same element
    ''' name is a String.
    ''' </summary>
    Private itemendtimeField As Long
    
    Private itemsellerField As UserInfoStruct
    
    Private itembidderscounterField As Integer
    
    ''' <summary>
    ''' The highest bidder and the seller are separate references and either may be Nothing;
    ''' assigning one never affects the other, though both could point at the same object if the
    ''' caller sets them that way.
    ''' </summary>
    Private itemhighestbidderField As UserInfoStruct
    
    Private itemcategoryidField As Integer
    
    Private itemviewscounterField As Integer
    
    Private itemnoteField As String
    
    Private itemspecialinfoField As Integer
    
    Private itemshopinfoField As Integer
    
    Private itemproductinfoField As Long
    
    ''' <summary>
    ''' Integer defaulting to 0 and always written out, like the other info flags.
    ''' </summary>
    Private itempayuinfoField As Integer
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-id")>  _
    Public Property itemid() As Long
        Get
            Return Me.itemidField
        End Get
        Set
            Me.itemidField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-title")>  _
    Public Property itemtitle() As String
        Get
            Return Me.itemtitleField
        End Get
        Set
            Me.itemtitleField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-thumbnail-url")>  _
    Public Property itemthumbnailurl() As String
        Get
            Return Me.itemthumbnailurlField
        End Get
        Set
            Me.itemthumbnailurlField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-price")>  _
    Public Property itemprice() As ItemPriceStruct()
        Get
            ' Hands out the held array itself; callers that must not change this item's prices
            ' should copy it first.
            Return Me.itempriceField
        End Get
        Set
            Me.itempriceField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-left-quantity")>  _
    Public Property itemleftquantity() As Integer
        Get
            Return Me.itemleftquantityField
        End Get
        Set
            Me.itemleftquantityField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-quantity-type")>  _
    Public Property itemquantitytype() As Integer
        Get
            Return Me.itemquantitytypeField
        End Get
        Set
            Me.itemquantitytypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-end-time")>  _
    Public Property itemendtime() As Long
        Get
            Return Me.itemendtimeField
        End Get
        Set
            Me.itemendtimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-seller")>  _
    Public Property itemseller() As UserInfoStruct
        Get
            Return Me.itemsellerField
        End Get
        Set
            Me.itemsellerField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-bidders-counter")>  _
    Public Property itembidderscounter() As Integer
        Get
            Return Me.itembidderscounterField
        End Get
        Set
            Me.itembidderscounterField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-highest-bidder")>  _
    Public Property itemhighestbidder() As UserInfoStruct
        Get
            ' Returns the stored bidder reference, which is Nothing when the message had no bidder
            ' element.
            Return Me.itemhighestbidderField
        End Get
        Set
            Me.itemhighestbidderField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-category-id")>  _
    Public Property itemcategoryid() As Integer
        Get
            Return Me.itemcategoryidField
        End Get
        Set
            Me.itemcategoryidField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-views-counter")>  _
    Public Property itemviewscounter() As Integer
        Get
            Return Me.itemviewscounterField
        End Get
        Set
            Me.itemviewscounterField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-note")>  _
    Public Property itemnote() As String
        Get
            Return Me.itemnoteField
        End Get
        Set
            Me.itemnoteField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-special-info")>  _
    Public Property itemspecialinfo() As Integer
        Get
            Return Me.itemspecialinfoField
        End Get
        Set
            Me.itemspecialinfoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-shop-info")>  _
    Public Property itemshopinfo() As Integer
        Get
            Return Me.itemshopinfoField
        End Get
        Set
            Me.itemshopinfoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-product-info")>  _
    Public Property itemproductinfo() As Long
        Get
            Return Me.itemproductinfoField
        End Get
        Set
            Me.itemproductinfoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-payu-info")>  _
    Public Property itempayuinfo() As Integer
        Get
            Return Me.itempayuinfoField
        End Get
        Set
            Me.itempayuinfoField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:AllegroWebApi")>  _
Public Class ItemReminderStruct
    
    ''' <summary>
    ''' Both reminder values are Integers that default to 0, so a reminder object built with no
    ''' values set still serializes with zeros rather than being left out.
    ''' </summary>
    Private remindertypeField As Integer
    
    ''' <summary>
    ''' The time is a bare Integer; this class does not define a unit or convert it to a TimeSpan.
    ''' </summary>
    Private remindertimeField As Integer
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("reminder-type")>  _
    Public Property remindertype() As Integer
        Get
            Return Me.remindertypeField
        End Get
        Set
            Me.remindertypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("reminder-time")>  _
    Public Property remindertime() As Integer
        Get
            Return Me.remindertimeField
        End Get
        Set
            Me.remindertimeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:AllegroWebApi")>  _
Public Class WatchItemStruct
    
    ''' <summary>
    ''' Carries the WatchedItemStruct members plus a time-left string and an array of reminders, but
    ''' its end time is text instead of a Long.
    ''' </summary>
    Private itemidField As Long
    
    Private itemtitleField As String
    
    Private itemthumbnailurlField As String
    
    Private itempriceField() As ItemPriceStruct
    
    Private itemleftquantityField As Integer
    
    Private itemquantitytypeField As Integer
    
    ''' <summary>
    ''' End time is a String in this class, so assigning from a WatchedItemStruct or WonItemStruct
    ''' Long needs an explicit conversion, and reading it back as a number needs parsing.
    ''' </summary>
    Private itemendtimeField As String
    
    ''' <summary>
    ''' Time left is text, like the end time in this class; neither is derived from the other.
    ''' </summary>
    Private itemendtimeleftField As String
    
    Private itemsellerField As UserInfoStruct
    
    Private itembidderscounterField As Integer
    
    Private itemhighestbidderField As UserInfoStruct
    
    Private itemcategoryidField As Integer
    
    Private itemviewscounterField As Integer
    
    Private itemnoteField As String
    
    Private itemspecialinfoField As Integer
    
    Private itemshopinfoField As Integer
    
    Private itemproductinfoField As Long
    
    Private itempayuinfoField As Integer
    
    ''' <summary>
    ''' Reminders are an array of ItemReminderStruct references, Nothing until assigned; an item
    ''' with no reminders may read back as Nothing or as an empty array.
    ''' </summary>
    Private itemreminderField() As ItemReminderStruct
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-id")>  _
    Public Property itemid() As Long
        Get
            Return Me.itemidField
        End Get
        Set
            Me.itemidField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-title")>  _
    Public Property itemtitle() As String
        Get
            Return Me.itemtitleField
        End Get
        Set
            Me.itemtitleField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-thumbnail-url")>  _
    Public Property itemthumbnailurl() As String
        Get
            Return Me.itemthumbnailurlField
        End Get
        Set
            Me.itemthumbnailurlField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-price")>  _
    Public Property itemprice() As ItemPriceStruct()
        Get
            Return Me.itempriceField
        End Get
        Set
            Me.itempriceField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-left-quantity")>  _
    Public Property itemleftquantity() As Integer
        Get
            Return Me.itemleftquantityField
        End Get
        Set
            Me.itemleftquantityField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-quantity-type")>  _
    Public Property itemquantitytype() As Integer
        Get
            Return Me.itemquantitytypeField
        End Get
        Set
            Me.itemquantitytypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-end-time")>  _
    Public Property itemendtime() As String
        Get
            ' Returns the end-time text unchanged; any parsing into a date or number is left to
            ' the caller.
            Return Me.itemendtimeField
        End Get
        Set
            Me.itemendtimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-end-time-left")>  _
    Public Property itemendtimeleft() As String
        Get
            Return Me.itemendtimeleftField
        End Get
        Set
            Me.itemendtimeleftField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-seller")>  _
    Public Property itemseller() As UserInfoStruct
        Get
            Return Me.itemsellerField
        End Get
        Set
            Me.itemsellerField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-bidders-counter")>  _
    Public Property itembidderscounter() As Integer
        Get
            Return Me.itembidderscounterField
        End Get
        Set
            Me.itembidderscounterField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-highest-bidder")>  _
    Public Property itemhighestbidder() As UserInfoStruct
        Get
            Return Me.itemhighestbidderField
        End Get
        Set
            Me.itemhighestbidderField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-category-id")>  _
    Public Property itemcategoryid() As Integer
        Get
            Return Me.itemcategoryidField
        End Get
        Set
            Me.itemcategoryidField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-views-counter")>  _
    Public Property itemviewscounter() As Integer
        Get
            Return Me.itemviewscounterField
        End Get
        Set
            Me.itemviewscounterField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-note")>  _
    Public Property itemnote() As String
        Get
            Return Me.itemnoteField
        End Get
        Set
            Me.itemnoteField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-special-info")>  _
    Public Property itemspecialinfo() As Integer
        Get
            Return Me.itemspecialinfoField
        End Get
        Set
            Me.itemspecialinfoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-shop-info")>  _
    Public Property itemshopinfo() As Integer
        Get
            Return Me.itemshopinfoField
        End Get
        Set
            Me.itemshopinfoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-product-info")>  _
    Public Property itemproductinfo() As Long
        Get
            Return Me.itemproductinfoField
        End Get
        Set
            Me.itemproductinfoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-payu-info")>  _
    Public Property itempayuinfo() As Integer
        Get
            Return Me.itempayuinfoField
        End Get
        Set
            Me.itempayuinfoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-reminder")>  _
    Public Property itemreminder() As ItemReminderStruct()
        Get
            ' Returns the live reminder array, so changes made to its elements show up in this
            ' item's next serialization.
            Return Me.itemreminderField
        End Get
        Set
            ' Stores the given array reference as is; passing Nothing clears all reminders.
            Me.itemreminderField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:AllegroWebApi")>  _
Public Class SoldItemStruct
    
    ''' <summary>
    ''' Sold items use a Long id like the other item classes, so ids can move between them without
    ''' narrowing.
    ''' </summary>
    Private itemidField As Long
    
    Private itemtitleField As String
    
    Private itemthumbnailurlField As String
    
    Private itempriceField() As ItemPriceStruct
    
    ''' <summary>
    ''' Start and sold quantities are independent Integers; unlike the won and watched classes there
    ''' is no left-quantity field, and nothing here checks that sold does not exceed start.
    ''' </summary>
    Private itemstartquantityField As Integer
    
    Private itemsoldquantityField As Integer
    
    Private itemquantitytypeField As Integer
    
    ''' <summary>
    ''' Start and end times are both Longs, so their difference is a Long; for example 1000 and 4600
    ''' differ by 3600 in whatever unit the service uses, and this class performs no such arithmetic
    ''' itself.
    ''' </summary>
    Private itemstarttimeField As Long
    
    Private itemendtimeField As Long
    
    ''' <summary>
    ''' The time-left text sits beside the numeric times and is not recalculated when either of them
    ''' changes.
    ''' </summary>
    Private itemendtimeleftField As String
    
    Private itembidderscounterField As Integer
    
    ''' <summary>
    ''' Sold items carry a highest bidder but no seller object, unlike the won and watched classes.
    ''' </summary>
    Private itemhighestbidderField As UserInfoStruct
    
    Private itemcategoryidField As Integer
    
    ''' <summary>
    ''' The watcher counter is present only in this class among the item types here.
    ''' </summary>
    Private itemwatcherscounterField As Integer
    
    Private itemviewscounterField As Integer
    
    Private itemnoteField As String
    
    Private itemspecialinfoField As Integer
    
    Private itemshopinfoField As Integer
    
    Private itemproductinfoField As Long
    
    ''' <summary>
    ''' Integer defaulting to 0; there is no Specified flag, so it is always sent.
    ''' </summary>
    Private itempayuinfoField As Integer
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-id")>  _
    Public Property itemid() As Long
        Get
            Return Me.itemidField
        End Get
        Set
            Me.itemidField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-title")>  _
    Public Property itemtitle() As String
        Get
            Return Me.itemtitleField
        End Get
        Set
            Me.itemtitleField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-thumbnail-url")>  _
    Public Property itemthumbnailurl() As String
        Get
            Return Me.itemthumbnailurlField
        End Get
        Set
            Me.itemthumbnailurlField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-price")>  _
    Public Property itemprice() As ItemPriceStruct()
        Get
            Return Me.itempriceField
        End Get
        Set
            Me.itempriceField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-start-quantity")>  _
    Public Property itemstartquantity() As Integer
        Get
            Return Me.itemstartquantityField
        End Get
        Set
            Me.itemstartquantityField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-sold-quantity")>  _
    Public Property itemsoldquantity() As Integer
        Get
            Return Me.itemsoldquantityField
        End Get
        Set
            Me.itemsoldquantityField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-quantity-type")>  _
    Public Property itemquantitytype() As Integer
        Get
            Return Me.itemquantitytypeField
        End Get
        Set
            Me.itemquantitytypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-start-time")>  _
    Public Property itemstarttime() As Long
        Get
            Return Me.itemstarttimeField
        End Get
        Set
            Me.itemstarttimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-end-time")>  _
    Public Property itemendtime() As Long
        Get
            ' Returns the stored Long as is; it is never turned into a DateTime here.
            Return Me.itemendtimeField
        End Get
        Set
            Me.itemendtimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-end-time-left")>  _
    Public Property itemendtimeleft() As String
        Get
            Return Me.itemendtimeleftField
        End Get
        Set
            Me.itemendtimeleftField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-bidders-counter")>  _
    Public Property itembidderscounter() As Integer
        Get
            Return Me.itembidderscounterField
        End Get
        Set
            Me.itembidderscounterField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-highest-bidder")>  _
    Public Property itemhighestbidder() As UserInfoStruct
        Get
            Return Me.itemhighestbidderField
        End Get
        Set
            Me.itemhighestbidderField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-category-id")>  _
    Public Property itemcategoryid() As Integer
        Get
            Return Me.itemcategoryidField
        End Get
        Set
            Me.itemcategoryidField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-watchers-counter")>  _
    Public Property itemwatcherscounter() As Integer
        Get
            Return Me.itemwatcherscounterField
        End Get
        Set
            Me.itemwatcherscounterField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-views-counter")>  _
    Public Property itemviewscounter() As Integer
        Get
            Return Me.itemviewscounterField
        End Get
        Set
            Me.itemviewscounterField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-note")>  _
    Public Property itemnote() As String
        Get
            Return Me.itemnoteField
        End Get
        Set
            Me.itemnoteField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-special-info")>  _
    Public Property itemspecialinfo() As Integer
        Get
            Return Me.itemspecialinfoField
        End Get
        Set
            Me.itemspecialinfoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-shop-info")>  _
    Public Property itemshopinfo() As Integer
        Get
            Return Me.itemshopinfoField
        End Get
        Set
            Me.itemshopinfoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-product-info")>  _
    Public Property itemproductinfo() As Long
        Get
            Return Me.itemproductinfoField
        End Get
        Set
            Me.itemproductinfoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-payu-info")>  _
    Public Property itempayuinfo() As Integer
        Get
            Return Me.itempayuinfoField
        End Get
        Set
            Me.itempayuinfoField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:AllegroWebApi")>  _
Public Class SoldFilterOptionsStruct
    
    ''' <summary>
    ''' All three option codes are Integers with no Specified flags, so an unset option is still
    ''' written as 0. If 0 means something to the service, callers cannot leave an option out simply
    ''' by not setting it.
    ''' </summary>
    Private filterformatField As Integer
    
    ''' <summary>
    ''' Stored as given, with no range check; negative numbers pass through unchanged.
    ''' </summary>
    Private filterfromendField As Integer
    
    Private filterautolistingField As Integer
    
    ''' <summary>
    ''' The price filter is an optional nested object; it stays Nothing unless a FilterPriceStruct
    ''' is assigned, and the serializer then has no price range to write.
    ''' </summary>
    Private filterpriceField As FilterPriceStruct
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("filter-format")>  _
    Public Property filterformat() As Integer
        Get
            Return Me.filterformatField
        End Get
        Set
            Me.filterformatField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("filter-from-end")>  _
    Public Property filterfromend() As Integer
        Get
            Return Me.filterfromendField
        End Get
        Set
            Me.filterfromendField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("filter-auto-listing")>  _
    Public Property filterautolisting() As Integer
        Get
            Return Me.filterautolistingField
        End Get
        Set
            Me.filterautolistingField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("filter-price")>  _
    Public Property filterprice() As FilterPriceStruct
        Get
            ' Returns the shared FilterPriceStruct, so editing its bounds through this reference
            ' changes the options object.
            Return Me.filterpriceField
        End Get
        Set
            Me.filterpriceField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:AllegroWebApi")>  _
Public Class FilterPriceStruct
    
    ''' <summary>
    ''' Both bounds are Singles, with the same seven-digit precision as ItemPriceStruct values;
    ''' nothing checks that the lower bound is not above the upper, so 50 and 20 are stored as is.
    ''' </summary>
    Private filterpricefromField As Single
    
    ''' <summary>
    ''' An unset bound reads as 0, which is indistinguishable from an explicit zero bound.
    ''' </summary>
    Private filterpricetoField As Single
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("filter-price-from")>  _
    Public Property filterpricefrom() As Single
        Get
            ' Returns the stored Single directly, with no rounding or conversion.
            Return Me.filterpricefromField
        End Get
        Set
            Me.filterpricefromField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("filter-price-to")>  _
    Public Property filterpriceto() As Single
        Get
            Return Me.filterpricetoField
        End Get
        Set
            ' Any Single is accepted, including negatives and NaN; validating the range is the
            ' caller's job.
            Me.filterpricetoField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:AllegroWebApi")>  _
Public Class SellRatingStatsStruct
    
    ''' <summary>
    ''' Both members are plain strings with no numeric parsing, so the group statistics are kept as
    ''' text; any counts inside must be parsed before they are summed or compared.
    ''' </summary>
    Private sellratinggrouptitleField As String
    
    Private sellratinggroupstatsField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("sell-rating-group-title")>  _
    Public Property sellratinggrouptitle() As String
        Get
            ' Returns the group title exactly as received, Nothing if the element was missing.
            Return Me.sellratinggrouptitleField
        End Get
        Set
            Me.sellratinggrouptitleField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("sell-rating-group-stats")>  _
    Public Property sellratinggroupstats() As String
        Get
            ' Returns the statistics text unchanged; nothing here splits it into separate numbers.
            Return Me.sellratinggroupstatsField
        End Get
        Set
            ' Stores any string, including Nothing; on the next serialization this exact value
            ' goes out as the element's content.
            Me.sellratinggroupstatsField = value
        End Set
    End Property
End Class
