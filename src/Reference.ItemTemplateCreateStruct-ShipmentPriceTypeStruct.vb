' Declares data-only classes that XmlSerializer maps to SOAP-encoded XML, each tagged with the
' same namespace through SoapTypeAttribute. Every class pairs private backing fields with public
' properties, and each property's SoapElementAttribute fixes the hyphenated element name written
' and read on the wire. No class contains logic: getters hand back the stored field and setters
' store whatever they receive, so callers own all checks for range, null and consistency.
' ItemDiscountCouponStruct nests two PriceStruct objects and SpecialAuctionStruct nests an
' AttribStruct array, so serializing either walks into those members. Nothing depends on call
' order, and members never set keep their type defaults.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Holds one Integer and one String. Serializable lets runtime formatters copy the private fields
''' directly, so renaming a backing field changes that form of the data even though the XML names
''' stay fixed by the property attributes. DebuggerStepThrough makes step-into pass over these
''' accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class ItemTemplateCreateStruct
    
    ''' <summary>
    ''' Integer with no matching ...Specified member, so the serializer has no way to leave it out;
    ''' an instance whose setter never ran sends 0.
    ''' </summary>
    Private itemtemplateoptionField As Integer
    
    ''' <summary>
    ''' Stays Nothing until the setter runs; neither the field nor the property supplies a default
    ''' string.
    ''' </summary>
    Private itemtemplatenameField As String
    
    ''' <summary>
    ''' The element name comes only from this attribute. Renaming the property leaves the XML
    ''' unchanged, while editing the string changes what is written and which incoming element fills
    ''' this value.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("item-template-option")>  _
    Public Property itemtemplateoption() As Integer
        Get
            Return Me.itemtemplateoptionField
        End Get
        Set
            ' Stores the value without checks, so negative numbers and zero pass through as given.
            Me.itemtemplateoptionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("item-template-name")>  _
    Public Property itemtemplatename() As String
        Get
            Return Me.itemtemplatenameField
        End Get
        Set
            ' Nothing and an empty string are both accepted and kept as they are.
            Me.itemtemplatenameField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps a single String array under one element name; the class adds no count or index of its own,
''' so the array length is the only size information.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class MyFeedbackListStruct2
    
    ''' <summary>
    ''' Holds the caller's array reference, not a copy of its elements.
    ''' </summary>
    Private feedbackarrayField() As String
    
    <System.Xml.Serialization.SoapElementAttribute("feedback-array")>  _
    Public Property feedbackarray() As String()
        Get
            ' Returns the same array object kept in the field, so writing an element through this
            ' getter changes this instance's data.
            Return Me.feedbackarrayField
        End Get
        Set
            ' Assigns the reference as given; an empty array and Nothing are both accepted and
            ' stay distinct.
            Me.feedbackarrayField = value
        End Set
    End Property
End Class

''' <summary>
''' Fourteen-member record in which only contactuserid is numeric. Every other member, contactrating
''' and contactblocked included, is held as String, so no parsing happens here and whatever text is
''' read in is kept verbatim.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class MyContactList
    
    ''' <summary>
    ''' Integer is 32-bit, so values above 2,147,483,647 cannot be held. With Option Strict Off,
    ''' assigning a Long such as 3000000000 compiles but throws OverflowException at run time.
    ''' </summary>
    Private contactuseridField As Integer
    
    ''' <summary>
    ''' Text fields like this one are stored as received; no trimming, length limit or format rule
    ''' is applied here.
    ''' </summary>
    Private contactnickField As String
    
    Private contactfirstnameField As String
    
    Private contactlastnameField As String
    
    Private contactcompanyField As String
    
    Private contactemailField As String
    
    Private contactstreetField As String
    
    Private contactpostcodeField As String
    
    Private contactcityField As String
    
    Private contactcountryField As String
    
    Private contactphoneField As String
    
    Private contactphone2Field As String
    
    ''' <summary>
    ''' A rating kept as text. Comparing two of them with &lt; compares strings, so "9" ranks above
    ''' "10" because the first characters differ.
    ''' </summary>
    Private contactratingField As String
    
    ''' <summary>
    ''' Kept as String, so code testing it must decide which texts count as set; the class never
    ''' converts it to Boolean.
    ''' </summary>
    Private contactblockedField As String
    
    ''' <summary>
    ''' Each wire name differs from its property name only by hyphens, which Visual Basic
    ''' identifiers cannot contain; the same pattern holds for every property below.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("contact-user-id")>  _
    Public Property contactuserid() As Integer
        Get
            Return Me.contactuseridField
        End Get
        Set
            Me.contactuseridField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("contact-nick")>  _
    Public Property contactnick() As String
        Get
            Return Me.contactnickField
        End Get
        Set
            Me.contactnickField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("contact-first-name")>  _
    Public Property contactfirstname() As String
        Get
            Return Me.contactfirstnameField
        End Get
        Set
            Me.contactfirstnameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("contact-last-name")>  _
    Public Property contactlastname() As String
        Get
            Return Me.contactlastnameField
        End Get
        Set
            Me.contactlastnameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("contact-company")>  _
    Public Property contactcompany() As String
        Get
            Return Me.contactcompanyField
        End Get
        Set
            Me.contactcompanyField = value
        End Set
    End Property
    
    ''' <summary>
    ''' No address format is checked; any string, empty included, is stored.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("contact-email")>  _
    Public Property contactemail() As String
        Get
            Return Me.contactemailField
        End Get
        Set
            Me.contactemailField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("contact-street")>  _
    Public Property contactstreet() As String
        Get
            Return Me.contactstreetField
        End Get
        Set
            Me.contactstreetField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("contact-postcode")>  _
    Public Property contactpostcode() As String
        Get
            Return Me.contactpostcodeField
        End Get
        Set
            Me.contactpostcodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("contact-city")>  _
    Public Property contactcity() As String
        Get
            Return Me.contactcityField
        End Get
        Set
            Me.contactcityField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Country is text here, while UserItemList and SpecialAuctionStruct keep itcountry as Integer.
    ''' Moving a value between them relies on implicit conversion under Option Strict Off, which
    ''' throws InvalidCastException when the text is not a number.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("contact-country")>  _
    Public Property contactcountry() As String
        Get
            Return Me.contactcountryField
        End Get
        Set
            Me.contactcountryField = value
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
    
    ''' <summary>
    ''' Separate element from contact-phone; nothing requires contactphone to be filled before this
    ''' one.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("contact-phone2")>  _
    Public Property contactphone2() As String
        Get
            Return Me.contactphone2Field
        End Get
        Set
            Me.contactphone2Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("contact-rating")>  _
    Public Property contactrating() As String
        Get
            Return Me.contactratingField
        End Get
        Set
            Me.contactratingField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("contact-blocked")>  _
    Public Property contactblocked() As String
        Get
            Return Me.contactblockedField
        End Get
        Set
            Me.contactblockedField = value
        End Set
    End Property
End Class

''' <summary>
''' Name/value pair of Strings. bivalue is never parsed here; if it holds a decimal number,
''' converting it depends on culture, since Double.Parse("1.5") under a culture whose decimal
''' separator is a comma does not return 1.5.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class ItemBilling
    
    Private binameField As String
    
    ''' <summary>
    ''' Text only; an empty string and Nothing are both accepted.
    ''' </summary>
    Private bivalueField As String
    
    <System.Xml.Serialization.SoapElementAttribute("bi-name")>  _
    Public Property biname() As String
        Get
            Return Me.binameField
        End Get
        Set
            Me.binameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("bi-value")>  _
    Public Property bivalue() As String
        Get
            Return Me.bivalueField
        End Get
        Set
            Me.bivalueField = value
        End Set
    End Property
End Class

''' <summary>
''' Same shape as MyFeedbackListStruct2, yet its array maps to another element name, so the two
''' classes do not read each other's XML even though their members share a type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class MyAccountStruct2
    
    Private myaccountarrayField() As String
    
    <System.Xml.Serialization.SoapElementAttribute("my-account-array")>  _
    Public Property myaccountarray() As String()
        Get
            ' Returns the stored array itself; callers changing elements change this object.
            Return Me.myaccountarrayField
        End Get
        Set
            Me.myaccountarrayField = value
        End Set
    End Property
End Class

''' <summary>
''' Amount and currency are independent members; nothing links them, so an amount with Nothing as
''' currency is accepted.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class PriceStruct
    
    ''' <summary>
    ''' Single keeps about seven significant digits. Near 123456 the gap between representable
    ''' values is 1/128, so 123456.78 is stored as 123456.78125; larger amounts lose cents entirely.
    ''' </summary>
    Private priceamountField As Single
    
    ''' <summary>
    ''' Currency text is stored unchecked; no list of allowed codes is applied.
    ''' </summary>
    Private pricecurrencyField As String
    
    <System.Xml.Serialization.SoapElementAttribute("price-amount")>  _
    Public Property priceamount() As Single
        Get
            Return Me.priceamountField
        End Get
        Set
            Me.priceamountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("price-currency")>  _
    Public Property pricecurrency() As String
        Get
            Return Me.pricecurrencyField
        End Get
        Set
            Me.pricecurrencyField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds two PriceStruct references. Nothing checks that the discounted amount is lower or that
''' both prices use the same currency, and one PriceStruct instance may be assigned to both members,
''' after which a change through either property shows in both.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class ItemDiscountCouponStruct
    
    ''' <summary>
    ''' Nothing on a new instance, so reading itempriceoriginal.priceamount before a set throws
    ''' NullReferenceException.
    ''' </summary>
    Private itempriceoriginalField As PriceStruct
    
    Private itempricediscountedField As PriceStruct
    
    <System.Xml.Serialization.SoapElementAttribute("item-price-original")>  _
    Public Property itempriceoriginal() As PriceStruct
        Get
            ' Returns the nested object by reference; setting priceamount through it changes this
            ' coupon.
            Return Me.itempriceoriginalField
        End Get
        Set
            Me.itempriceoriginalField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same rules as itempriceoriginal: Nothing until set and shared by reference.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("item-price-discounted")>  _
    Public Property itempricediscounted() As PriceStruct
        Get
            Return Me.itempricediscountedField
        End Get
        Set
            Me.itempricediscountedField = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs a Long id with a String id; each member is stored independently and neither is required by
''' the class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class DiscountDataStruct
    
    ''' <summary>
    ''' Long is 64-bit, reaching 9,223,372,036,854,775,807, unlike the Integer ids used in several
    ''' other classes here.
    ''' </summary>
    Private itemidField As Long
    
    ''' <summary>
    ''' Text id, so leading zeros or letters survive unchanged, which a numeric type would drop or
    ''' reject.
    ''' </summary>
    Private couponidField As String
    
    <System.Xml.Serialization.SoapElementAttribute("item-id")>  _
    Public Property itemid() As Long
        Get
            Return Me.itemidField
        End Get
        Set
            Me.itemidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("coupon-id")>  _
    Public Property couponid() As String
        Get
            Return Me.couponidField
        End Get
        Set
            Me.couponidField = value
        End Set
    End Property
End Class

''' <summary>
''' Mixes one Long id with Integer ids and codes. The Integer codes in feop and fepossibilitytoadd
''' are not interpreted here; their meaning lies with whoever reads them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class WaitFeedbackStruct
    
    ''' <summary>
    ''' Long, so it can take item ids beyond the 32-bit range that fetouserid can hold.
    ''' </summary>
    Private feitemidField As Long
    
    Private feitemnameField As String
    
    ''' <summary>
    ''' Copying a Long into this Integer compiles under Option Strict Off but overflows for values
    ''' above 2,147,483,647.
    ''' </summary>
    Private fetouseridField As Integer
    
    Private feopField As Integer
    
    ''' <summary>
    ''' String rather than a numeric code, so comparisons against it are text comparisons.
    ''' </summary>
    Private feanscommenttypeField As String
    
    ''' <summary>
    ''' Integer with no range check; any value, negative included, is kept.
    ''' </summary>
    Private fepossibilitytoaddField As Integer
    
    <System.Xml.Serialization.SoapElementAttribute("fe-item-id")>  _
    Public Property feitemid() As Long
        Get
            Return Me.feitemidField
        End Get
        Set
            Me.feitemidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("fe-item-name")>  _
    Public Property feitemname() As String
        Get
            Return Me.feitemnameField
        End Get
        Set
            Me.feitemnameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("fe-to-user-id")>  _
    Public Property fetouserid() As Integer
        Get
            Return Me.fetouseridField
        End Get
        Set
            Me.fetouseridField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("fe-op")>  _
    Public Property feop() As Integer
        Get
            Return Me.feopField
        End Get
        Set
            Me.feopField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("fe-ans-comment-type")>  _
    Public Property feanscommenttype() As String
        Get
            Return Me.feanscommenttypeField
        End Get
        Set
            Me.feanscommenttypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("fe-possibility-to-add")>  _
    Public Property fepossibilitytoadd() As Integer
        Get
            Return Me.fepossibilitytoaddField
        End Get
        Set
            Me.fepossibilitytoaddField = value
        End Set
    End Property
End Class

''' <summary>
''' Seventeen scalar members describing one record; despite the name, an instance holds no
''' collection. Prices are Single, times and ids Long, and the it-is and it-has members are Integers
''' rather than Booleans.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class UserItemList
    
    ''' <summary>
    ''' Long id, matching feitemid in WaitFeedbackStruct and itid in SpecialAuctionStruct.
    ''' </summary>
    Private itidField As Long
    
    Private itnameField As String
    
    ''' <summary>
    ''' Single, so the rounding described for PriceStruct applies; two prices that should match may
    ''' compare unequal after arithmetic.
    ''' </summary>
    Private itpriceField As Single
    
    ''' <summary>
    ''' A separate Single with no rule tying it to itprice; a buy-now price lower than itprice is
    ''' accepted.
    ''' </summary>
    Private itbuynowpriceField As Single
    
    ''' <summary>
    ''' Integer count, not checked against zero or negatives.
    ''' </summary>
    Private itbidcountField As Integer
    
    ''' <summary>
    ''' Long held as received; no unit conversion is made here, so callers must know the unit before
    ''' doing arithmetic with it.
    ''' </summary>
    Private ittimeleftField As Long
    
    Private itfotocountField As Integer
    
    ''' <summary>
    ''' Held as Integer, so values other than 0 and 1 survive untouched. Under Option Strict Off, If
    ''' itislistingthumb Then treats any nonzero number, such as 2 or -1, as True.
    ''' </summary>
    Private itislistingthumbField As Integer
    
    Private itisboldtitleField As Integer
    
    Private itisbuynowField As Integer
    
    ''' <summary>
    ''' Numeric country, unlike the text contactcountry in MyContactList.
    ''' </summary>
    Private itcountryField As Integer
    
    Private itisescrowField As Integer
    
    ''' <summary>
    ''' Long kept as received; nothing relates it to ittimeleft.
    ''' </summary>
    Private itstartingtimeField As Long
    
    Private itisreservedpriceField As Integer
    
    ''' <summary>
    ''' The address is stored as plain text; nothing checks its form.
    ''' </summary>
    Private itthumburlField As String
    
    Private itisallegrostandardField As Integer
    
    Private ithasfreeshippingField As Integer
    
    <System.Xml.Serialization.SoapElementAttribute("it-id")>  _
    Public Property itid() As Long
        Get
            Return Me.itidField
        End Get
        Set
            Me.itidField = value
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
    
    <System.Xml.Serialization.SoapElementAttribute("it-buy-now-price")>  _
    Public Property itbuynowprice() As Single
        Get
            Return Me.itbuynowpriceField
        End Get
        Set
            Me.itbuynowpriceField = value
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
    
    <System.Xml.Serialization.SoapElementAttribute("it-time-left")>  _
    Public Property ittimeleft() As Long
        Get
            Return Me.ittimeleftField
        End Get
        Set
            Me.ittimeleftField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-foto-count")>  _
    Public Property itfotocount() As Integer
        Get
            Return Me.itfotocountField
        End Get
        Set
            Me.itfotocountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-is-listing-thumb")>  _
    Public Property itislistingthumb() As Integer
        Get
            Return Me.itislistingthumbField
        End Get
        Set
            Me.itislistingthumbField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-is-bold-title")>  _
    Public Property itisboldtitle() As Integer
        Get
            Return Me.itisboldtitleField
        End Get
        Set
            Me.itisboldtitleField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-is-buy-now")>  _
    Public Property itisbuynow() As Integer
        Get
            Return Me.itisbuynowField
        End Get
        Set
            Me.itisbuynowField = value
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
    
    <System.Xml.Serialization.SoapElementAttribute("it-is-escrow")>  _
    Public Property itisescrow() As Integer
        Get
            Return Me.itisescrowField
        End Get
        Set
            Me.itisescrowField = value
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
    
    <System.Xml.Serialization.SoapElementAttribute("it-is-reserved-price")>  _
    Public Property itisreservedprice() As Integer
        Get
            Return Me.itisreservedpriceField
        End Get
        Set
            Me.itisreservedpriceField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-thumb-url")>  _
    Public Property itthumburl() As String
        Get
            Return Me.itthumburlField
        End Get
        Set
            Me.itthumburlField = value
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
    
    <System.Xml.Serialization.SoapElementAttribute("it-has-free-shipping")>  _
    Public Property ithasfreeshipping() As Integer
        Get
            Return Me.ithasfreeshippingField
        End Get
        Set
            Me.ithasfreeshippingField = value
        End Set
    End Property
End Class

''' <summary>
''' Id/name pair; nothing ties the name to the id, so two instances may share an id with different
''' names.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class StateInfoStruct
    
    Private stateidField As Integer
    
    Private statenameField As String
    
    <System.Xml.Serialization.SoapElementAttribute("state-id")>  _
    Public Property stateid() As Integer
        Get
            Return Me.stateidField
        End Get
        Set
            Me.stateidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("state-name")>  _
    Public Property statename() As String
        Get
            Return Me.statenameField
        End Get
        Set
            Me.statenameField = value
        End Set
    End Property
End Class

''' <summary>
''' Shares fourteen element names with UserItemList and adds itendingtime, itsellerid,
''' itsendcostprice and itattribslist, while lacking its buy-now flag, reserved-price flag and
''' thumbnail address. There is no common base class, so moving data between the two means copying
''' member by member.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class SpecialAuctionStruct
    
    Private itidField As Long
    
    Private itnameField As String
    
    Private itpriceField As Single
    
    Private itbuynowpriceField As Single
    
    Private itbidcountField As Integer
    
    Private itfotocountField As Integer
    
    Private ittimeleftField As Long
    
    ''' <summary>
    ''' Stored alongside ittimeleft and itstartingtime with nothing keeping the three consistent.
    ''' </summary>
    Private itendingtimeField As Long
    
    Private itcountryField As Integer
    
    Private itislistingthumbField As Integer
    
    Private itisescrowField As Integer
    
    ''' <summary>
    ''' Long here, whereas dealsellerid in SiteJournalDealsStruct is Integer; copying this into that
    ''' overflows above 2,147,483,647.
    ''' </summary>
    Private itselleridField As Long
    
    ''' <summary>
    ''' Single, like the other prices, with the same seven-digit precision limit.
    ''' </summary>
    Private itsendcostpriceField As Single
    
    Private itisboldtitleField As Integer
    
    Private itstartingtimeField As Long
    
    Private itisallegrostandardField As Integer
    
    Private ithasfreeshippingField As Integer
    
    ''' <summary>
    ''' Array of AttribStruct, Nothing until set; a For Each over it before assignment throws
    ''' NullReferenceException.
    ''' </summary>
    Private itattribslistField() As AttribStruct
    
    <System.Xml.Serialization.SoapElementAttribute("it-id")>  _
    Public Property itid() As Long
        Get
            Return Me.itidField
        End Get
        Set
            Me.itidField = value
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
    
    <System.Xml.Serialization.SoapElementAttribute("it-buy-now-price")>  _
    Public Property itbuynowprice() As Single
        Get
            Return Me.itbuynowpriceField
        End Get
        Set
            Me.itbuynowpriceField = value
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
    
    <System.Xml.Serialization.SoapElementAttribute("it-foto-count")>  _
    Public Property itfotocount() As Integer
        Get
            Return Me.itfotocountField
        End Get
        Set
            Me.itfotocountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-time-left")>  _
    Public Property ittimeleft() As Long
        Get
            Return Me.ittimeleftField
        End Get
        Set
            Me.ittimeleftField = value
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
    
    <System.Xml.Serialization.SoapElementAttribute("it-country")>  _
    Public Property itcountry() As Integer
        Get
            Return Me.itcountryField
        End Get
        Set
            Me.itcountryField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-is-listing-thumb")>  _
    Public Property itislistingthumb() As Integer
        Get
            Return Me.itislistingthumbField
        End Get
        Set
            Me.itislistingthumbField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-is-escrow")>  _
    Public Property itisescrow() As Integer
        Get
            Return Me.itisescrowField
        End Get
        Set
            Me.itisescrowField = value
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
    
    <System.Xml.Serialization.SoapElementAttribute("it-send-cost-price")>  _
    Public Property itsendcostprice() As Single
        Get
            Return Me.itsendcostpriceField
        End Get
        Set
            Me.itsendcostpriceField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-is-bold-title")>  _
    Public Property itisboldtitle() As Integer
        Get
            Return Me.itisboldtitleField
        End Get
        Set
            Me.itisboldtitleField = value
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
    
    <System.Xml.Serialization.SoapElementAttribute("it-is-allegro-standard")>  _
    Public Property itisallegrostandard() As Integer
        Get
            Return Me.itisallegrostandardField
        End Get
        Set
            Me.itisallegrostandardField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-has-free-shipping")>  _
    Public Property ithasfreeshipping() As Integer
        Get
            Return Me.ithasfreeshippingField
        End Get
        Set
            Me.ithasfreeshippingField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-attribs-list")>  _
    Public Property itattribslist() As AttribStruct()
        Get
            ' Returns the stored array reference; replacing an element through it changes this
            ' object.
            Return Me.itattribslistField
        End Get
        Set
            Me.itattribslistField = value
        End Set
    End Property
End Class

''' <summary>
''' Four scalar members plus an image as a byte array. sitecountrycode is Integer while sitecodepage
''' is String, so code-page text is never turned into a number here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class SiteInfoType
    
    Private sitenameField As String
    
    Private siteurlField As String
    
    Private sitecountrycodeField As Integer
    
    Private sitecodepageField As String
    
    ''' <summary>
    ''' Raw bytes kept as given; Nothing and an empty array are both accepted.
    ''' </summary>
    Private sitelogogifField() As Byte
    
    <System.Xml.Serialization.SoapElementAttribute("site-name")>  _
    Public Property sitename() As String
        Get
            Return Me.sitenameField
        End Get
        Set
            Me.sitenameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("site-url")>  _
    Public Property siteurl() As String
        Get
            Return Me.siteurlField
        End Get
        Set
            Me.siteurlField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("site-country-code")>  _
    Public Property sitecountrycode() As Integer
        Get
            Return Me.sitecountrycodeField
        End Get
        Set
            Me.sitecountrycodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("site-code-page")>  _
    Public Property sitecodepage() As String
        Get
            Return Me.sitecodepageField
        End Get
        Set
            Me.sitecodepageField = value
        End Set
    End Property
    
    ''' <summary>
    ''' DataType base64Binary makes the serializer write these bytes as base64 text, where every 3
    ''' bytes become 4 characters, so a 300-byte array grows to 400 characters in the XML.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("site-logo-gif", DataType:="base64Binary")>  _
    Public Property sitelogogif() As Byte()
        Get
            Return Me.sitelogogifField
        End Get
        Set
            Me.sitelogogifField = value
        End Set
    End Property
End Class

''' <summary>
''' Repeats the five members of SiteInfoType under the same element names and adds one more byte
''' array. The two classes are unrelated types, so neither can be passed where the other is
''' expected.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class SiteFlagInfoType
    
    Private sitenameField As String
    
    Private siteurlField As String
    
    Private sitecountrycodeField As Integer
    
    Private sitecodepageField As String
    
    Private sitelogogifField() As Byte
    
    ''' <summary>
    ''' Separate byte array, independent of sitelogogif; setting one never fills the other.
    ''' </summary>
    Private siteflaggifField() As Byte
    
    <System.Xml.Serialization.SoapElementAttribute("site-name")>  _
    Public Property sitename() As String
        Get
            Return Me.sitenameField
        End Get
        Set
            Me.sitenameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("site-url")>  _
    Public Property siteurl() As String
        Get
            Return Me.siteurlField
        End Get
        Set
            Me.siteurlField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("site-country-code")>  _
    Public Property sitecountrycode() As Integer
        Get
            Return Me.sitecountrycodeField
        End Get
        Set
            Me.sitecountrycodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("site-code-page")>  _
    Public Property sitecodepage() As String
        Get
            Return Me.sitecodepageField
        End Get
        Set
            Me.sitecodepageField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("site-logo-gif", DataType:="base64Binary")>  _
    Public Property sitelogogif() As Byte()
        Get
            Return Me.sitelogogifField
        End Get
        Set
            Me.sitelogogifField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Also written as base64 text, so the four-characters-per-three-bytes growth applies here too.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("site-flag-gif", DataType:="base64Binary")>  _
    Public Property siteflaggif() As Byte()
        Get
            Return Me.siteflaggifField
        End Get
        Set
            Me.siteflaggifField = value
        End Set
    End Property
End Class

''' <summary>
''' A count and a Long time value; nothing checks that a zero count comes with a zero time.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class SiteJournalInfo
    
    ''' <summary>
    ''' Integer, so counts above 2,147,483,647 cannot be held.
    ''' </summary>
    Private itemsnumberField As Integer
    
    Private lastitemdateField As Long
    
    <System.Xml.Serialization.SoapElementAttribute("items-number")>  _
    Public Property itemsnumber() As Integer
        Get
            Return Me.itemsnumberField
        End Get
        Set
            Me.itemsnumberField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("last-item-date")>  _
    Public Property lastitemdate() As Long
        Get
            Return Me.lastitemdateField
        End Get
        Set
            Me.lastitemdateField = value
        End Set
    End Property
End Class

''' <summary>
''' Same count-plus-time shape as SiteJournalInfo but with other element names, so XML for one does
''' not fill the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class SiteJournalDealsInfoStruct
    
    Private dealeventscountField As Integer
    
    Private deallasteventtimeField As Long
    
    <System.Xml.Serialization.SoapElementAttribute("deal-events-count")>  _
    Public Property dealeventscount() As Integer
        Get
            Return Me.dealeventscountField
        End Get
        Set
            Me.dealeventscountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("deal-last-event-time")>  _
    Public Property deallasteventtime() As Long
        Get
            Return Me.deallasteventtimeField
        End Get
        Set
            Me.deallasteventtimeField = value
        End Set
    End Property
End Class

''' <summary>
''' Nine members: event, deal, transaction and item ids are Long, while seller, buyer, event type
''' and quantity are Integer. dealeventtype is a bare number the class does not interpret.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class SiteJournalDealsStruct
    
    Private dealeventidField As Long
    
    Private dealeventtypeField As Integer
    
    Private dealeventtimeField As Long
    
    Private dealidField As Long
    
    Private dealtransactionidField As Long
    
    ''' <summary>
    ''' Integer seller id, narrower than the Long itemsellerid in SiteJournal.
    ''' </summary>
    Private dealselleridField As Integer
    
    Private dealitemidField As Long
    
    Private dealbuyeridField As Integer
    
    ''' <summary>
    ''' Integer with no check, so zero or negative quantities are stored as given.
    ''' </summary>
    Private dealquantityField As Integer
    
    <System.Xml.Serialization.SoapElementAttribute("deal-event-id")>  _
    Public Property dealeventid() As Long
        Get
            Return Me.dealeventidField
        End Get
        Set
            Me.dealeventidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("deal-event-type")>  _
    Public Property dealeventtype() As Integer
        Get
            Return Me.dealeventtypeField
        End Get
        Set
            Me.dealeventtypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("deal-event-time")>  _
    Public Property dealeventtime() As Long
        Get
            Return Me.dealeventtimeField
        End Get
        Set
            Me.dealeventtimeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("deal-id")>  _
    Public Property dealid() As Long
        Get
            Return Me.dealidField
        End Get
        Set
            Me.dealidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("deal-transaction-id")>  _
    Public Property dealtransactionid() As Long
        Get
            Return Me.dealtransactionidField
        End Get
        Set
            Me.dealtransactionidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("deal-seller-id")>  _
    Public Property dealsellerid() As Integer
        Get
            Return Me.dealselleridField
        End Get
        Set
            Me.dealselleridField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("deal-item-id")>  _
    Public Property dealitemid() As Long
        Get
            Return Me.dealitemidField
        End Get
        Set
            Me.dealitemidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("deal-buyer-id")>  _
    Public Property dealbuyerid() As Integer
        Get
            Return Me.dealbuyeridField
        End Get
        Set
            Me.dealbuyeridField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("deal-quantity")>  _
    Public Property dealquantity() As Integer
        Get
            Return Me.dealquantityField
        End Get
        Set
            Me.dealquantityField = value
        End Set
    End Property
End Class

''' <summary>
''' Journal row with Long ids and time, a String change type and a Single price; rowid and itemid
''' are separate members with no rule relating them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class SiteJournal
    
    Private rowidField As Long
    
    Private itemidField As Long
    
    ''' <summary>
    ''' Text, so callers comparing change types compare strings, with case mattering under the
    ''' default binary comparison.
    ''' </summary>
    Private changetypeField As String
    
    Private changedateField As Long
    
    ''' <summary>
    ''' Single, carrying the rounding noted for PriceStruct.
    ''' </summary>
    Private currentpriceField As Single
    
    ''' <summary>
    ''' Long seller id, matching itsellerid in SpecialAuctionStruct.
    ''' </summary>
    Private itemselleridField As Long
    
    <System.Xml.Serialization.SoapElementAttribute("row-id")>  _
    Public Property rowid() As Long
        Get
            Return Me.rowidField
        End Get
        Set
            Me.rowidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("item-id")>  _
    Public Property itemid() As Long
        Get
            Return Me.itemidField
        End Get
        Set
            Me.itemidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("change-type")>  _
    Public Property changetype() As String
        Get
            Return Me.changetypeField
        End Get
        Set
            Me.changetypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("change-date")>  _
    Public Property changedate() As Long
        Get
            Return Me.changedateField
        End Get
        Set
            Me.changedateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("current-price")>  _
    Public Property currentprice() As Single
        Get
            Return Me.currentpriceField
        End Get
        Set
            Me.currentpriceField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("item-seller-id")>  _
    Public Property itemsellerid() As Long
        Get
            Return Me.itemselleridField
        End Get
        Set
            Me.itemselleridField = value
        End Set
    End Property
End Class

''' <summary>
''' Id/name pair with the same shape as StateInfoStruct but different element names; the id is
''' stored unchecked and the name may be Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class ShipmentPriceTypeStruct
    
    Private shipmentpricetypeidField As Integer
    
    Private shipmentpricetypenameField As String
    
    <System.Xml.Serialization.SoapElementAttribute("shipment-price-type-id")>  _
    Public Property shipmentpricetypeid() As Integer
        Get
            Return Me.shipmentpricetypeidField
        End Get
        Set
            Me.shipmentpricetypeidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("shipment-price-type-name")>  _
    Public Property shipmentpricetypename() As String
        Get
            Return Me.shipmentpricetypenameField
        End Get
        Set
            Me.shipmentpricetypenameField = value
        End Set
    End Property
End Class
