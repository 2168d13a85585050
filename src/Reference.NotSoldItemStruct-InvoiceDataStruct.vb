Imports System.Xml.Serialization

#Region "NotSoldItemStruct"

''' <summary>
''' Carrier for one unsold listing in SOAP-encoded messages. XmlSerializer builds it through the
''' implicit public parameterless constructor and fills it through the public read/write
''' properties. A constructor with parameters needs an explicit parameterless one alongside it.
''' DebuggerStepThrough makes the debugger step over these accessors instead of into them.
''' </summary>
<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), System.Diagnostics.DebuggerStepThrough(), System.ComponentModel.DesignerCategory("code"), System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")> _
Public Class NotSoldItemStruct

    ''' <summary>
    ''' Renaming a private field leaves the SOAP message unchanged, but it changes what
    ''' BinaryFormatter writes for this Serializable type.
    ''' </summary>
    Private itemidField As Long
    Private itemtitleField As String
    Private itemthumbnailurlField As String
    ''' <summary>
    ''' The pl.allegro.webapi prefix resolves against the enclosing
    ''' JK_Allegro_Oplaty_Prowizje_II namespace, so it names this same namespace. Unqualified
    ''' names such as PaymentDetailsStruct further down point to the same place.
    ''' </summary>
    Private itempriceField() As pl.allegro.webapi.ItemPriceStruct
    Private itemstartquantityField As Integer
    Private itemquantitytypeField As Integer
    ''' <summary>
    ''' Long and Integer fields stay 0 when the response omits their element, so a 0 here cannot
    ''' be told apart from a missing value.
    ''' </summary>
    Private itemstarttimeField As Long
    Private itemendtimeField As Long
    Private itembidderscounterField As Integer
    Private itemhighestbidderField As pl.allegro.webapi.UserInfoStruct
    Private itemcategoryidField As Integer
    Private itemwatcherscounterField As Integer
    Private itemviewscounterField As Integer
    Private itemnoteField As String
    Private itemspecialinfoField As Integer
    Private itemshopinfoField As Integer
    Private itemproductinfoField As Long
    Private itempayuinfoField As Integer

    ''' <summary>
    ''' Hyphenated element names are not valid VB identifiers, so each property is tied to its
    ''' element by the attribute string. The property can be renamed freely, but the string must
    ''' match the service's element name exactly, case included.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("item-id")> _
    Public Property itemid() As Long
        Get
            Return Me.itemidField
        End Get
        Set(ByVal value As Long)
            Me.itemidField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("item-title")> _
    Public Property itemtitle() As String
        Get
            Return Me.itemtitleField
        End Get
        Set(ByVal value As String)
            Me.itemtitleField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("item-thumbnail-url")> _
    Public Property itemthumbnailurl() As String
        Get
            Return Me.itemthumbnailurlField
        End Get
        Set(ByVal value As String)
            Me.itemthumbnailurlField = value
        End Set
    End Property

    ''' <summary>
    ''' The array stays Nothing when the response has no such element. Check for Nothing as well
    ''' as for zero length before indexing.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("item-price")> _
    Public Property itemprice() As pl.allegro.webapi.ItemPriceStruct()
        Get
            Return Me.itempriceField
        End Get
        Set(ByVal value As pl.allegro.webapi.ItemPriceStruct())
            Me.itempriceField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("item-start-quantity")> _
    Public Property itemstartquantity() As Integer
        Get
            Return Me.itemstartquantityField
        End Get
        Set(ByVal value As Integer)
            Me.itemstartquantityField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("item-quantity-type")> _
    Public Property itemquantitytype() As Integer
        Get
            Return Me.itemquantitytypeField
        End Get
        Set(ByVal value As Integer)
            Me.itemquantitytypeField = value
        End Set
    End Property

    ''' <summary>
    ''' Start and end times are kept as raw Long values. Nothing in this type turns them into
    ''' dates, so any conversion belongs to the caller.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("item-start-time")> _
    Public Property itemstarttime() As Long
        Get
            Return Me.itemstarttimeField
        End Get
        Set(ByVal value As Long)
            Me.itemstarttimeField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("item-end-time")> _
    Public Property itemendtime() As Long
        Get
            Return Me.itemendtimeField
        End Get
        Set(ByVal value As Long)
            Me.itemendtimeField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("item-bidders-counter")> _
    Public Property itembidderscounter() As Integer
        Get
            Return Me.itembidderscounterField
        End Get
        Set(ByVal value As Integer)
            Me.itembidderscounterField = value
        End Set
    End Property

    ''' <summary>
    ''' This stays Nothing when the element is absent, so read it only after a Nothing check.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("item-highest-bidder")> _
    Public Property itemhighestbidder() As pl.allegro.webapi.UserInfoStruct
        Get
            Return Me.itemhighestbidderField
        End Get
        Set(ByVal value As pl.allegro.webapi.UserInfoStruct)
            Me.itemhighestbidderField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("item-category-id")> _
    Public Property itemcategoryid() As Integer
        Get
            Return Me.itemcategoryidField
        End Get
        Set(ByVal value As Integer)
            Me.itemcategoryidField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("item-watchers-counter")> _
    Public Property itemwatcherscounter() As Integer
        Get
            Return Me.itemwatcherscounterField
        End Get
        Set(ByVal value As Integer)
            Me.itemwatcherscounterField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("item-views-counter")> _
    Public Property itemviewscounter() As Integer
        Get
            Return Me.itemviewscounterField
        End Get
        Set(ByVal value As Integer)
            Me.itemviewscounterField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("item-note")> _
    Public Property itemnote() As String
        Get
            Return Me.itemnoteField
        End Get
        Set(ByVal value As String)
            Me.itemnoteField = value
        End Set
    End Property

    ''' <summary>
    ''' Special, shop, product and PayU info are passed through as received. Nothing here checks
    ''' them against a set of allowed values or maps them to names.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("item-special-info")> _
    Public Property itemspecialinfo() As Integer
        Get
            Return Me.itemspecialinfoField
        End Get
        Set(ByVal value As Integer)
            Me.itemspecialinfoField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("item-shop-info")> _
    Public Property itemshopinfo() As Integer
        Get
            Return Me.itemshopinfoField
        End Get
        Set(ByVal value As Integer)
            Me.itemshopinfoField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("item-product-info")> _
    Public Property itemproductinfo() As Long
        Get
            Return Me.itemproductinfoField
        End Get
        Set(ByVal value As Long)
            Me.itemproductinfoField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("item-payu-info")> _
    Public Property itempayuinfo() As Integer
        Get
            Return Me.itempayuinfoField
        End Get
        Set(ByVal value As Integer)
            Me.itempayuinfoField = value
        End Set
    End Property

End Class

#End Region

#Region "NotSoldFilterOptionsStruct"

''' <summary>
''' Request-side filter for unsold listings. The Integer filters have no unset state: one that
''' is never assigned is still serialized, as 0. Leaving a filter untouched is therefore the
''' same as asking for 0.
''' </summary>
<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), System.Diagnostics.DebuggerStepThrough(), System.ComponentModel.DesignerCategory("code"), System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")> _
Public Class NotSoldFilterOptionsStruct

    Private filterformatField As Integer
    Private filterfromendField As Integer
    Private filterautolistingField As Integer
    Private filterpriceField As pl.allegro.webapi.FilterPriceStruct

    <System.Xml.Serialization.SoapElementAttribute("filter-format")> _
    Public Property filterformat() As Integer
        Get
            Return Me.filterformatField
        End Get
        Set(ByVal value As Integer)
            Me.filterformatField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("filter-from-end")> _
    Public Property filterfromend() As Integer
        Get
            Return Me.filterfromendField
        End Get
        Set(ByVal value As Integer)
            Me.filterfromendField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("filter-auto-listing")> _
    Public Property filterautolisting() As Integer
        Get
            Return Me.filterautolistingField
        End Get
        Set(ByVal value As Integer)
            Me.filterautolistingField = value
        End Set
    End Property

    ''' <summary>
    ''' This is the only member of the filter that can be Nothing. Code that reads it back must
    ''' allow for that.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("filter-price")> _
    Public Property filterprice() As pl.allegro.webapi.FilterPriceStruct
        Get
            Return Me.filterpriceField
        End Get
        Set(ByVal value As pl.allegro.webapi.FilterPriceStruct)
            Me.filterpriceField = value
        End Set
    End Property

End Class

#End Region

#Region "UserIncomingPaymentRefundsStruct"

''' <summary>
''' One refund of an incoming payment. Its fields default to 0 or Nothing when the matching
''' elements are missing.
''' </summary>
<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), System.Diagnostics.DebuggerStepThrough(), System.ComponentModel.DesignerCategory("code"), System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")> _
Public Class UserIncomingPaymentRefundsStruct

    Private payrefundtransidField As Long
    Private payrefunditidField As Long
    Private payrefundbuyeridField As Integer
    ''' <summary>
    ''' Money values in these types are Single, which keeps about seven significant digits.
    ''' 123456.78 is held as 123456.78125, because neighbouring Single values near that size are
    ''' 0.0078125 apart. Sums over many refunds drift further from the exact total.
    ''' </summary>
    Private payrefundvalueField As Single
    Private payrefundreasonField As String
    Private payrefunddateField As Long

    <System.Xml.Serialization.SoapElementAttribute("pay-refund-trans-id")> _
    Public Property payrefundtransid() As Long
        Get
            Return Me.payrefundtransidField
        End Get
        Set(ByVal value As Long)
            Me.payrefundtransidField = value
        End Set
    End Property

    ''' <summary>
    ''' This is a Long, like item-id in the listing types, so it can be compared with those ids
    ''' without conversion.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("pay-refund-it-id")> _
    Public Property payrefunditid() As Long
        Get
            Return Me.payrefunditidField
        End Get
        Set(ByVal value As Long)
            Me.payrefunditidField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("pay-refund-buyer-id")> _
    Public Property payrefundbuyerid() As Integer
        Get
            Return Me.payrefundbuyeridField
        End Get
        Set(ByVal value As Integer)
            Me.payrefundbuyeridField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("pay-refund-value")> _
    Public Property payrefundvalue() As Single
        Get
            Return Me.payrefundvalueField
        End Get
        Set(ByVal value As Single)
            Me.payrefundvalueField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("pay-refund-reason")> _
    Public Property payrefundreason() As String
        Get
            Return Me.payrefundreasonField
        End Get
        Set(ByVal value As String)
            Me.payrefundreasonField = value
        End Set
    End Property

    ''' <summary>
    ''' The refund date is a raw Long like the listing times, not a DateTime, and it is 0 when
    ''' absent.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("pay-refund-date")> _
    Public Property payrefunddate() As Long
        Get
            Return Me.payrefunddateField
        End Get
        Set(ByVal value As Long)
            Me.payrefunddateField = value
        End Set
    End Property

End Class

#End Region

#Region "PaymentDetailsStruct"

''' <summary>
''' One line of a payment's breakdown. UserIncomingPaymentStruct holds an array of these under
''' pay-trans-details.
''' </summary>
<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), System.Diagnostics.DebuggerStepThrough(), _
System.ComponentModel.DesignerCategory("code"), _
System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")> _
Public Class PaymentDetailsStruct

    Private paytransdetailsitidField As Long
    Private paytransdetailspriceField As Single
    Private paytransdetailscountField As Integer

    <System.Xml.Serialization.SoapElementAttribute("pay-trans-details-it-id")> _
    Public Property paytransdetailsitid() As Long
        Get
            Return Me.paytransdetailsitidField
        End Get
        Set(ByVal value As Long)
            Me.paytransdetailsitidField = value
        End Set
    End Property

    ''' <summary>
    ''' In VB, price times count gives a Single, so a line total computed from these two fields
    ''' carries Single rounding.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("pay-trans-details-price")> _
    Public Property paytransdetailsprice() As Single
        Get
            Return Me.paytransdetailspriceField
        End Get
        Set(ByVal value As Single)
            Me.paytransdetailspriceField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("pay-trans-details-count")> _
    Public Property paytransdetailscount() As Integer
        Get
            Return Me.paytransdetailscountField
        End Get
        Set(ByVal value As Integer)
            Me.paytransdetailscountField = value
        End Set
    End Property

End Class

#End Region

#Region "UserIncomingPaymentStruct"

''' <summary>
''' One incoming payment as reported by the service. Amounts are Single, ids are Long except the
''' buyer id, and dates are raw Long values.
''' </summary>
<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), System.Diagnostics.DebuggerStepThrough(), _
System.ComponentModel.DesignerCategory("code"), _
System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")> _
Public Class UserIncomingPaymentStruct

    Private paytransidField As Long
    Private paytransitidField As Long
    ''' <summary>
    ''' Buyer ids are Integer while transaction and item ids are Long. A buyer id above
    ''' 2,147,483,647 in a response cannot be read into this field, and deserialization throws
    ''' rather than truncating.
    ''' </summary>
    Private paytransbuyeridField As Integer
    Private paytranstypeField As String
    Private paytransstatusField As String
    ''' <summary>
    ''' Amount, price and postage have the same Single precision as the refund value. Compare
    ''' them with a tolerance rather than with =, and expect totals rebuilt from them to differ
    ''' slightly from figures shown by the service.
    ''' </summary>
    Private paytransamountField As Single
    Private paytranscreatedateField As Long
    Private paytransrecvdateField As Long
    Private paytranspriceField As Single
    Private paytranscountField As Integer
    Private paytranspostageamountField As Single
    Private paytransdetailsField() As PaymentDetailsStruct
    Private paytransincompleteField As Integer
    Private paytransmainidField As Long

    <System.Xml.Serialization.SoapElementAttribute("pay-trans-id")> _
    Public Property paytransid() As Long
        Get
            Return Me.paytransidField
        End Get
        Set(ByVal value As Long)
            Me.paytransidField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("pay-trans-it-id")> _
    Public Property paytransitid() As Long
        Get
            Return Me.paytransitidField
        End Get
        Set(ByVal value As Long)
            Me.paytransitidField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("pay-trans-buyer-id")> _
    Public Property paytransbuyerid() As Integer
        Get
            Return Me.paytransbuyeridField
        End Get
        Set(ByVal value As Integer)
            Me.paytransbuyeridField = value
        End Set
    End Property

    ''' <summary>
    ''' Type and status arrive as free text. VB's default binary string comparison is
    ''' case-sensitive, so tests against them must use the service's exact spelling.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("pay-trans-type")> _
    Public Property paytranstype() As String
        Get
            Return Me.paytranstypeField
        End Get
        Set(ByVal value As String)
            Me.paytranstypeField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("pay-trans-status")> _
    Public Property paytransstatus() As String
        Get
            Return Me.paytransstatusField
        End Get
        Set(ByVal value As String)
            Me.paytransstatusField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("pay-trans-amount")> _
    Public Property paytransamount() As Single
        Get
            Return Me.paytransamountField
        End Get
        Set(ByVal value As Single)
            Me.paytransamountField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("pay-trans-create-date")> _
    Public Property paytranscreatedate() As Long
        Get
            Return Me.paytranscreatedateField
        End Get
        Set(ByVal value As Long)
            Me.paytranscreatedateField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("pay-trans-recv-date")> _
    Public Property paytransrecvdate() As Long
        Get
            Return Me.paytransrecvdateField
        End Get
        Set(ByVal value As Long)
            Me.paytransrecvdateField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("pay-trans-price")> _
    Public Property paytransprice() As Single
        Get
            Return Me.paytranspriceField
        End Get
        Set(ByVal value As Single)
            Me.paytranspriceField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("pay-trans-count")> _
    Public Property paytranscount() As Integer
        Get
            Return Me.paytranscountField
        End Get
        Set(ByVal value As Integer)
            Me.paytranscountField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("pay-trans-postage-amount")> _
    Public Property paytranspostageamount() As Single
        Get
            Return Me.paytranspostageamountField
        End Get
        Set(ByVal value As Single)
            Me.paytranspostageamountField = value
        End Set
    End Property

    ''' <summary>
    ''' The details array stays Nothing when the response has no details element. Loops over it
    ''' need a Nothing check first.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("pay-trans-details")> _
    Public Property paytransdetails() As PaymentDetailsStruct()
        Get
            Return Me.paytransdetailsField
        End Get
        Set(ByVal value As PaymentDetailsStruct())
            Me.paytransdetailsField = value
        End Set
    End Property

    ''' <summary>
    ''' Kept as Integer rather than Boolean, so whatever number the service sends is kept
    ''' unchanged.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("pay-trans-incomplete")> _
    Public Property paytransincomplete() As Integer
        Get
            Return Me.paytransincompleteField
        End Get
        Set(ByVal value As Integer)
            Me.paytransincompleteField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("pay-trans-main-id")> _
    Public Property paytransmainid() As Long
        Get
            Return Me.paytransmainidField
        End Get
        Set(ByVal value As Long)
            Me.paytransmainidField = value
        End Set
    End Property

End Class

#End Region

#Region "FutureItemStruct"

''' <summary>
''' Upcoming listing. It uses the same element names as NotSoldItemStruct, minus end time and
''' the bidder, watcher and view counters, plus item-status. The two classes are mapped
''' independently, so renaming a shared element means editing both.
''' </summary>
<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), System.Diagnostics.DebuggerStepThrough(), System.ComponentModel.DesignerCategory("code"), System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")> _
Public Class FutureItemStruct

    Private itemidField As Long
    Private itemtitleField As String
    Private itemthumbnailurlField As String
    Private itempriceField() As pl.allegro.webapi.ItemPriceStruct
    Private itemstartquantityField As Integer
    Private itemquantitytypeField As Integer
    Private itemstarttimeField As Long
    Private itemcategoryidField As Integer
    Private itemnoteField As String
    Private itemspecialinfoField As Integer
    Private itemshopinfoField As Integer
    Private itemproductinfoField As Long
    Private itempayuinfoField As Integer
    Private itemstatusField As Integer

    <System.Xml.Serialization.SoapElementAttribute("item-id")> _
    Public Property itemid() As Long
        Get
            Return Me.itemidField
        End Get
        Set(ByVal value As Long)
            Me.itemidField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("item-title")> _
    Public Property itemtitle() As String
        Get
            Return Me.itemtitleField
        End Get
        Set(ByVal value As String)
            Me.itemtitleField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("item-thumbnail-url")> _
    Public Property itemthumbnailurl() As String
        Get
            Return Me.itemthumbnailurlField
        End Get
        Set(ByVal value As String)
            Me.itemthumbnailurlField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("item-price")> _
    Public Property itemprice() As pl.allegro.webapi.ItemPriceStruct()
        Get
            Return Me.itempriceField
        End Get
        Set(ByVal value As pl.allegro.webapi.ItemPriceStruct())
            Me.itempriceField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("item-start-quantity")> _
    Public Property itemstartquantity() As Integer
        Get
            Return Me.itemstartquantityField
        End Get
        Set(ByVal value As Integer)
            Me.itemstartquantityField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("item-quantity-type")> _
    Public Property itemquantitytype() As Integer
        Get
            Return Me.itemquantitytypeField
        End Get
        Set(ByVal value As Integer)
            Me.itemquantitytypeField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("item-start-time")> _
    Public Property itemstarttime() As Long
        Get
            Return Me.itemstarttimeField
        End Get
        Set(ByVal value As Long)
            Me.itemstarttimeField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("item-category-id")> _
    Public Property itemcategoryid() As Integer
        Get
            Return Me.itemcategoryidField
        End Get
        Set(ByVal value As Integer)
            Me.itemcategoryidField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("item-note")> _
    Public Property itemnote() As String
        Get
            Return Me.itemnoteField
        End Get
        Set(ByVal value As String)
            Me.itemnoteField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("item-special-info")> _
    Public Property itemspecialinfo() As Integer
        Get
            Return Me.itemspecialinfoField
        End Get
        Set(ByVal value As Integer)
            Me.itemspecialinfoField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("item-shop-info")> _
    Public Property itemshopinfo() As Integer
        Get
            Return Me.itemshopinfoField
        End Get
        Set(ByVal value As Integer)
            Me.itemshopinfoField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("item-product-info")> _
    Public Property itemproductinfo() As Long
        Get
            Return Me.itemproductinfoField
        End Get
        Set(ByVal value As Long)
            Me.itemproductinfoField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("item-payu-info")> _
    Public Property itempayuinfo() As Integer
        Get
            Return Me.itempayuinfoField
        End Get
        Set(ByVal value As Integer)
            Me.itempayuinfoField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("item-status")> _
    Public Property itemstatus() As Integer
        Get
            Return Me.itemstatusField
        End Get
        Set(ByVal value As Integer)
            Me.itemstatusField = value
        End Set
    End Property

End Class

#End Region

#Region "FutureFilterOptionsStruct"

''' <summary>
''' Shares the filter-format element name with NotSoldFilterOptionsStruct but is a separate
''' type. Setting one does not affect the other.
''' </summary>
<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), System.Diagnostics.DebuggerStepThrough(), System.ComponentModel.DesignerCategory("code"), System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")> _
Public Class FutureFilterOptionsStruct

    Private filterformatField As Integer

    <System.Xml.Serialization.SoapElementAttribute("filter-format")> _
    Public Property filterformat() As Integer
        Get
            Return Me.filterformatField
        End Get
        Set(ByVal value As Integer)
            Me.filterformatField = value
        End Set
    End Property

End Class

#End Region

#Region "RelatedPersonsStruct"

''' <summary>
''' Both names stay Nothing when the response omits them. Nothing here checks or trims them.
''' </summary>
<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), System.Diagnostics.DebuggerStepThrough(), System.ComponentModel.DesignerCategory("code"), System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")> _
Public Class RelatedPersonsStruct

    Private spousefirstnameField As String
    Private spouselastnameField As String

    <System.Xml.Serialization.SoapElementAttribute("spouse-first-name")> _
    Public Property spousefirstname() As String
        Get
            Return Me.spousefirstnameField
        End Get
        Set(ByVal value As String)
            Me.spousefirstnameField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("spouse-last-name")> _
    Public Property spouselastname() As String
        Get
            Return Me.spouselastnameField
        End Get
        Set(ByVal value As String)
            Me.spouselastnameField = value
        End Set
    End Property

End Class

#End Region

#Region "AlcoholDataStruct"

''' <summary>
''' Alcohol permit data. Opening and expiration dates are String and are not parsed here. Parse
''' them with an explicit format rather than the current culture, so results do not change with
''' the machine's regional settings.
''' </summary>
<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), System.Diagnostics.DebuggerStepThrough(), System.ComponentModel.DesignerCategory("code"), System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")> _
Public Class AlcoholDataStruct

    Private alcoholopeningdateField As String
    Private alcoholexpirationdateField As String
    Private alcoholshopnameField As String
    Private alcoholshopaddressField As String
    ''' <summary>
    ''' The postcode is kept as text, so leading zeros and separators survive. Storing it as a
    ''' number would lose them.
    ''' </summary>
    Private alcoholshoppostcodeField As String
    Private alcoholshopcityField As String
    Private alcoholshopcommuneField As String
    ''' <summary>
    ''' Country and state are numeric ids, unlike the text address fields around them. 0 means
    ''' the element was absent as much as it means an id.
    ''' </summary>
    Private alcoholshopcountryidField As Integer
    Private alcoholshopstateidField As Integer
    Private alcoholpermitnumberField As String
    Private alcoholpermitauthorityField As String
    Private alcoholpermitinfoField As String

    <System.Xml.Serialization.SoapElementAttribute("alcohol-opening-date")> _
    Public Property alcoholopeningdate() As String
        Get
            Return Me.alcoholopeningdateField
        End Get
        Set(ByVal value As String)
            Me.alcoholopeningdateField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("alcohol-expiration-date")> _
    Public Property alcoholexpirationdate() As String
        Get
            Return Me.alcoholexpirationdateField
        End Get
        Set(ByVal value As String)
            Me.alcoholexpirationdateField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("alcohol-shop-name")> _
    Public Property alcoholshopname() As String
        Get
            Return Me.alcoholshopnameField
        End Get
        Set(ByVal value As String)
            Me.alcoholshopnameField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("alcohol-shop-address")> _
    Public Property alcoholshopaddress() As String
        Get
            Return Me.alcoholshopaddressField
        End Get
        Set(ByVal value As String)
            Me.alcoholshopaddressField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("alcohol-shop-postcode")> _
    Public Property alcoholshoppostcode() As String
        Get
            Return Me.alcoholshoppostcodeField
        End Get
        Set(ByVal value As String)
            Me.alcoholshoppostcodeField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("alcohol-shop-city")> _
    Public Property alcoholshopcity() As String
        Get
            Return Me.alcoholshopcityField
        End Get
        Set(ByVal value As String)
            Me.alcoholshopcityField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("alcohol-shop-commune")> _
    Public Property alcoholshopcommune() As String
        Get
            Return Me.alcoholshopcommuneField
        End Get
        Set(ByVal value As String)
            Me.alcoholshopcommuneField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("alcohol-shop-country-id")> _
    Public Property alcoholshopcountryid() As Integer
        Get
            Return Me.alcoholshopcountryidField
        End Get
        Set(ByVal value As Integer)
            Me.alcoholshopcountryidField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("alcohol-shop-state-id")> _
    Public Property alcoholshopstateid() As Integer
        Get
            Return Me.alcoholshopstateidField
        End Get
        Set(ByVal value As Integer)
            Me.alcoholshopstateidField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("alcohol-permit-number")> _
    Public Property alcoholpermitnumber() As String
        Get
            Return Me.alcoholpermitnumberField
        End Get
        Set(ByVal value As String)
            Me.alcoholpermitnumberField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("alcohol-permit-authority")> _
    Public Property alcoholpermitauthority() As String
        Get
            Return Me.alcoholpermitauthorityField
        End Get
        Set(ByVal value As String)
            Me.alcoholpermitauthorityField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("alcohol-permit-info")> _
    Public Property alcoholpermitinfo() As String
        Get
            Return Me.alcoholpermitinfoField
        End Get
        Set(ByVal value As String)
            Me.alcoholpermitinfoField = value
        End Set
    End Property

End Class

#End Region

#Region "PharmacyDataStruct"

''' <summary>
''' Pharmacy permit data. It has the same layout as AlcoholDataStruct plus a pharmacist name,
''' with different element names. The two classes are mapped separately, so a change to one is
''' not picked up by the other.
''' </summary>
<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), System.Diagnostics.DebuggerStepThrough(), System.ComponentModel.DesignerCategory("code"), System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")> _
Public Class PharmacyDataStruct

    Private pharmacyopeningdateField As String
    ''' <summary>
    ''' The dates here are unparsed strings, as in AlcoholDataStruct. The same advice on parsing
    ''' with an explicit format applies.
    ''' </summary>
    Private pharmacyexpirationdateField As String
    Private pharmacynameField As String
    Private pharmacypharmacistfullnameField As String
    Private pharmacyaddressField As String
    Private pharmacypostcodeField As String
    Private pharmacycityField As String
    Private pharmacycommuneField As String
    Private pharmacycountryidField As Integer
    Private pharmacystateidField As Integer
    Private pharmacypermitnumberField As String
    Private pharmacypermitinfoField As String

    <System.Xml.Serialization.SoapElementAttribute("pharmacy-opening-date")> _
    Public Property pharmacyopeningdate() As String
        Get
            Return Me.pharmacyopeningdateField
        End Get
        Set(ByVal value As String)
            Me.pharmacyopeningdateField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("pharmacy-expiration-date")> _
    Public Property pharmacyexpirationdate() As String
        Get
            Return Me.pharmacyexpirationdateField
        End Get
        Set(ByVal value As String)
            Me.pharmacyexpirationdateField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("pharmacy-name")> _
    Public Property pharmacyname() As String
        Get
            Return Me.pharmacynameField
        End Get
        Set(ByVal value As String)
            Me.pharmacynameField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("pharmacy-pharmacist-full-name")> _
    Public Property pharmacypharmacistfullname() As String
        Get
            Return Me.pharmacypharmacistfullnameField
        End Get
        Set(ByVal value As String)
            Me.pharmacypharmacistfullnameField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("pharmacy-address")> _
    Public Property pharmacyaddress() As String
        Get
            Return Me.pharmacyaddressField
        End Get
        Set(ByVal value As String)
            Me.pharmacyaddressField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("pharmacy-postcode")> _
    Public Property pharmacypostcode() As String
        Get
            Return Me.pharmacypostcodeField
        End Get
        Set(ByVal value As String)
            Me.pharmacypostcodeField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("pharmacy-city")> _
    Public Property pharmacycity() As String
        Get
            Return Me.pharmacycityField
        End Get
        Set(ByVal value As String)
            Me.pharmacycityField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("pharmacy-commune")> _
    Public Property pharmacycommune() As String
        Get
            Return Me.pharmacycommuneField
        End Get
        Set(ByVal value As String)
            Me.pharmacycommuneField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("pharmacy-country-id")> _
    Public Property pharmacycountryid() As Integer
        Get
            Return Me.pharmacycountryidField
        End Get
        Set(ByVal value As Integer)
            Me.pharmacycountryidField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("pharmacy-state-id")> _
    Public Property pharmacystateid() As Integer
        Get
            Return Me.pharmacystateidField
        End Get
        Set(ByVal value As Integer)
            Me.pharmacystateidField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("pharmacy-permit-number")> _
    Public Property pharmacypermitnumber() As String
        Get
            Return Me.pharmacypermitnumberField
        End Get
        Set(ByVal value As String)
            Me.pharmacypermitnumberField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("pharmacy-permit-info")> _
    Public Property pharmacypermitinfo() As String
        Get
            Return Me.pharmacypermitinfoField
        End Get
        Set(ByVal value As String)
            Me.pharmacypermitinfoField = value
        End Set
    End Property

End Class

#End Region

#Region "CompanyExtraDataStruct"

''' <summary>
''' Company identifiers are kept as text, so leading zeros and any separators survive.
''' Converting them to numbers would drop leading zeros.
''' </summary>
<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), System.Diagnostics.DebuggerStepThrough(), System.ComponentModel.DesignerCategory("code"), System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")> _
Public Class CompanyExtraDataStruct

    Private companytypeField As String
    Private companynipField As String
    Private companyregonField As String
    Private companykrsField As String
    Private companyactivitysortField As String

    <System.Xml.Serialization.SoapElementAttribute("company-type")> _
    Public Property companytype() As String
        Get
            Return Me.companytypeField
        End Get
        Set(ByVal value As String)
            Me.companytypeField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("company-nip")> _
    Public Property companynip() As String
        Get
            Return Me.companynipField
        End Get
        Set(ByVal value As String)
            Me.companynipField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("company-regon")> _
    Public Property companyregon() As String
        Get
            Return Me.companyregonField
        End Get
        Set(ByVal value As String)
            Me.companyregonField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("company-krs")> _
    Public Property companykrs() As String
        Get
            Return Me.companykrsField
        End Get
        Set(ByVal value As String)
            Me.companykrsField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("company-activity-sort")> _
    Public Property companyactivitysort() As String
        Get
            Return Me.companyactivitysortField
        End Get
        Set(ByVal value As String)
            Me.companyactivitysortField = value
        End Set
    End Property

End Class

#End Region

#Region "InvoiceDataStruct"

''' <summary>
''' InvoiceDataStruct and CompanyExtraDataStruct both map company-nip but are unrelated types. A
''' value moves between them only by explicit assignment.
''' </summary>
<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), System.Diagnostics.DebuggerStepThrough(), System.ComponentModel.DesignerCategory("code"), System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")> _
Public Class InvoiceDataStruct

    Private companynameField As String
    Private companynipField As String

    <System.Xml.Serialization.SoapElementAttribute("company-name")> _
    Public Property companyname() As String
        Get
            Return Me.companynameField
        End Get
        Set(ByVal value As String)
            Me.companynameField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute("company-nip")> _
    Public Property companynip() As String
        Get
            Return Me.companynipField
        End Get
        Set(ByVal value As String)
            Me.companynipField = value
        End Set
    End Property

End Class

#End Region
