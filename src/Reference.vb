' Declares the data shapes exchanged with a SOAP-encoded web service, plus one URL helper on the
' partial client class. Each data class is a plain holder. It has a private backing field per
' value and a public property whose SoapElementAttribute fixes the hyphenated element name that
' XmlSerializer reads and writes. Every class carries the same SoapType namespace. The serializer
' builds instances through the implicit parameterless constructor and fills them through the
' public setters, so both must stay public. The helper reports whether a given URL points at a
' port of 1024 or above on the local host name.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class AllegroWebApiService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Returns True only when the URL's host is localhost, compared ordinally and ignoring case,
    ''' and its port is 1024 or above. Every other input, including Nothing, returns False. For
    ''' example, host LocalHost with explicit port 8080 gives True. The same host over http with no
    ''' port written gets the scheme default of 80 and gives False. Port 1024 itself passes because
    ''' the bound is inclusive.
    ''' </summary>
    Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
        ' Guard before parsing: the System.Uri constructor throws on Nothing, so a missing URL
        ' ends here with False. OrElse skips the second test once the first is true.
        If ((url Is Nothing)  _
                    OrElse (url Is String.Empty)) Then
            Return false
        End If
        ' A string that is not an absolute URI makes this constructor throw UriFormatException,
        ' which reaches the caller instead of becoming a False result.
        Dim wsUri As System.Uri = New System.Uri(url)
        ' Port is the explicit port or the scheme's default when none is written, so the outcome
        ' for an unported URL depends on its scheme. AndAlso skips the host comparison once the
        ' port test fails.
        If ((wsUri.Port >= 1024)  _
                    AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
            Return true
        End If
        Return false
    End Function
End Class

''' <summary>
''' Pairs a numeric operator identifier with a package identifier held as text. As with every class
''' here, the serializer maps it to a SOAP type in the namespace named in SoapTypeAttribute, and
''' that string must match the service's schema for instances to be recognised.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class PackageInfoStruct
    
    ''' <summary>
    ''' Integer backing field: if the element is absent from a message, the field stays at 0.
    ''' Nothing here tells that case apart from an explicit zero.
    ''' </summary>
    Private operatoridField As Integer
    
    ''' <summary>
    ''' String backing field; it stays Nothing when the element is not supplied, so readers of
    ''' packageid should allow for a null value.
    ''' </summary>
    Private packageidField As String
    
    ''' <summary>
    ''' The string in the attribute, not the property name, is what appears in the message. Renaming
    ''' the property leaves the wire format alone, while editing the string stops the element from
    ''' matching the service's.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("operator-id")>  _
    Public Property [operatorid]() As Integer
        Get
            Return Me.operatoridField
        End Get
        Set
            Me.operatoridField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("package-id")>  _
    Public Property packageid() As String
        Get
            Return Me.packageidField
        End Get
        Set
            Me.packageidField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds five Integer feedback counters for one user. The class enforces no relation between them;
''' for example, it does not check that the last-week figure is at most the last-month or all-time
''' figure.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class ShowUserFeedbacks
    
    ''' <summary>
    ''' Each counter defaults to 0 when its element is missing, and each is limited to the Int32
    ''' range of up to 2147483647.
    ''' </summary>
    Private userflastweekField As Integer
    
    Private userflastmonthField As Integer
    
    Private userfallField As Integer
    
    Private userfsolditemsField As Integer
    
    Private userfbuyitemsField As Integer
    
    ''' <summary>
    ''' Each property maps one counter to its hyphenated element; userflastweek, for example,
    ''' becomes user-f-last-week. The other four follow the same pattern.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("user-f-last-week")>  _
    Public Property userflastweek() As Integer
        Get
            Return Me.userflastweekField
        End Get
        Set
            Me.userflastweekField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("user-f-last-month")>  _
    Public Property userflastmonth() As Integer
        Get
            Return Me.userflastmonthField
        End Get
        Set
            Me.userflastmonthField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("user-f-all")>  _
    Public Property userfall() As Integer
        Get
            Return Me.userfallField
        End Get
        Set
            Me.userfallField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("user-f-sold-items")>  _
    Public Property userfsolditems() As Integer
        Get
            Return Me.userfsolditemsField
        End Get
        Set
            Me.userfsolditemsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("user-f-buy-items")>  _
    Public Property userfbuyitems() As Integer
        Get
            Return Me.userfbuyitemsField
        End Get
        Set
            Me.userfbuyitemsField = value
        End Set
    End Property
End Class

''' <summary>
''' Widest record in the file, holding one item's data. Identifiers, times and the hit count are
''' Long; prices and delivery costs are Single; counts and option codes are Integer; free text is
''' String. Values are stored exactly as received. Nothing here validates ranges, converts times, or
''' checks, say, that the starting price is below the buy-now price.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class ItemInfoExt
    
    ''' <summary>
    ''' Item identifier is Long (64-bit), unlike the Integer buyer ids in the reminder and refund
    ''' structs. Values beyond Int32.MaxValue (2147483647) fit here but would not fit there.
    ''' </summary>
    Private itidField As Long
    
    Private itcountryField As Integer
    
    Private itnameField As String
    
    ''' <summary>
    ''' Prices use Single, which keeps about seven significant decimal digits. Not every integer
    ''' above 16777216 can be represented; 16777217, for example, is stored as 16777216. Large
    ''' amounts or many decimal places can therefore round on assignment.
    ''' </summary>
    Private itpriceField As Single
    
    Private itbidcountField As Integer
    
    ''' <summary>
    ''' Ending time, like starting time, is a plain Long with no conversion to DateTime in this
    ''' class. How the number is interpreted is left to the code that reads it.
    ''' </summary>
    Private itendingtimeField As Long
    
    ''' <summary>
    ''' Seller id is Long like the item id. The high-bidder field below is only Integer, so the two
    ''' cannot be assumed to share a range.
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
    
    ''' <summary>
    ''' This and many other indicator values are Integer rather than Boolean. The class accepts any
    ''' Int32 and leaves the meaning of each value to the service.
    ''' </summary>
    Private itbuynowactiveField As Integer
    
    Private ithighbidderField As Integer
    
    Private ithighbidderloginField As String
    
    ''' <summary>
    ''' Description and the other String fields get no length limit, trimming or format check from
    ''' this class. Any of them may be Nothing when its element is missing.
    ''' </summary>
    Private itdescriptionField As String
    
    Private itoptionsField As Integer
    
    Private itstateField As Integer
    
    Private itwiretransferField As Single
    
    Private itpostdeliveryField As Single
    
    Private itpostinfoField As String
    
    Private itquantitytypeField As Integer
    
    Private itisecoField As Integer
    
    ''' <summary>
    ''' Hit count is Long, the only counter in this class wider than Integer; the other Long fields
    ''' are identifiers and times.
    ''' </summary>
    Private ithitcountField As Long
    
    Private itpostcodeField As String
    
    Private itvatinvoiceField As Integer
    
    ''' <summary>
    ''' Bank account values are strings, so leading zeros and separators are kept, which a numeric
    ''' type would drop.
    ''' </summary>
    Private itbankaccount1Field As String
    
    Private itbankaccount2Field As String
    
    Private itstartingquantityField As Integer
    
    Private itisforguestsField As Integer
    
    Private ithasproductField As Integer
    
    Private itorderfulfillmenttimeField As Integer
    
    Private itendinginfoField As Integer
    
    Private itisallegrostandardField As Integer
    
    Private itisnewusedField As Integer
    
    ''' <summary>
    ''' Element names follow the property names with hyphens put back; itbuynowprice, for example,
    ''' maps to it-buy-now-price. Only the attribute string matters to the serializer, so a new
    ''' field needs its own correct attribute.
    ''' </summary>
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
            Me.itlocationField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Buy-now and reserve prices are independent Single values. The class does not relate them to
    ''' itprice or itstartingprice, and each may hold 0 when the element is absent.
    ''' </summary>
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
    
    <System.Xml.Serialization.SoapElementAttribute("it-wire-transfer")>  _
    Public Property itwiretransfer() As Single
        Get
            Return Me.itwiretransferField
        End Get
        Set
            Me.itwiretransferField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-post-delivery")>  _
    Public Property itpostdelivery() As Single
        Get
            Return Me.itpostdeliveryField
        End Get
        Set
            Me.itpostdeliveryField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-post-info")>  _
    Public Property itpostinfo() As String
        Get
            Return Me.itpostinfoField
        End Get
        Set
            Me.itpostinfoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-quantity-type")>  _
    Public Property itquantitytype() As Integer
        Get
            Return Me.itquantitytypeField
        End Get
        Set
            Me.itquantitytypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("it-is-eco")>  _
    Public Property itiseco() As Integer
        Get
            Return Me.itisecoField
        End Get
        Set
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
    
    ''' <summary>
    ''' Starting quantity sits beside itquantity with no check that the current quantity does not
    ''' exceed it.
    ''' </summary>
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

''' <summary>
''' One category entry: a Long identifier, its name, and a Long item count. Because the count is
''' Long, totals above 2147483647 still fit.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class InfoCatList
    
    Private catidField As Long
    
    Private catnameField As String
    
    ''' <summary>
    ''' Item count defaults to 0 when the element is missing, the same value a genuinely empty
    ''' category would carry.
    ''' </summary>
    Private catitemscountField As Long
    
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
    
    <System.Xml.Serialization.SoapElementAttribute("cat-items-count")>  _
    Public Property catitemscount() As Long
        Get
            Return Me.catitemscountField
        End Get
        Set
            Me.catitemscountField = value
        End Set
    End Property
End Class

''' <summary>
''' A minimum and maximum price pair, both Single. The class does not ensure that pricemin is no
''' greater than pricemax, so code that needs an ordered range must check it itself.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class PriceCatInfo
    
    ''' <summary>
    ''' Both bounds share the Single rounding of the item prices, so comparing them with values from
    ''' ItemInfoExt works on the same precision.
    ''' </summary>
    Private priceminField As Single
    
    Private pricemaxField As Single
    
    <System.Xml.Serialization.SoapElementAttribute("price-min")>  _
    Public Property pricemin() As Single
        Get
            Return Me.priceminField
        End Get
        Set
            Me.priceminField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("price-max")>  _
    Public Property pricemax() As Single
        Get
            Return Me.pricemaxField
        End Get
        Set
            Me.pricemaxField = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs a duration option code with its value, both Integer. The code assigns no unit to either,
''' and neither is range-checked.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class DurationTimeInfo
    
    Private durationoptionField As Integer
    
    Private durationvalueField As Integer
    
    <System.Xml.Serialization.SoapElementAttribute("duration-option")>  _
    Public Property durationoption() As Integer
        Get
            Return Me.durationoptionField
        End Get
        Set
            Me.durationoptionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("duration-value")>  _
    Public Property durationvalue() As Integer
        Get
            Return Me.durationvalueField
        End Get
        Set
            Me.durationvalueField = value
        End Set
    End Property
End Class

''' <summary>
''' Outcome of one reminder send, carrying the same item-id and buyer-id element names as the
''' request class below. It adds a numeric result plus an error code and message held as text.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class SendReminderMessageResultStruct
    
    Private itemidField As Long
    
    ''' <summary>
    ''' Buyer id is Integer while item id is Long, so a buyer identifier above 2147483647 cannot be
    ''' held here.
    ''' </summary>
    Private buyeridField As Integer
    
    Private remindermsgresultField As Integer
    
    ''' <summary>
    ''' Error code is a String, not a number, so comparisons against it are text comparisons and are
    ''' case-sensitive unless the caller says otherwise.
    ''' </summary>
    Private remindermsgerrcodeField As String
    
    Private remindermsgerrmsgField As String
    
    <System.Xml.Serialization.SoapElementAttribute("item-id")>  _
    Public Property itemid() As Long
        Get
            Return Me.itemidField
        End Get
        Set
            Me.itemidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("buyer-id")>  _
    Public Property buyerid() As Integer
        Get
            Return Me.buyeridField
        End Get
        Set
            Me.buyeridField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("reminder-msg-result")>  _
    Public Property remindermsgresult() As Integer
        Get
            Return Me.remindermsgresultField
        End Get
        Set
            Me.remindermsgresultField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("reminder-msg-err-code")>  _
    Public Property remindermsgerrcode() As String
        Get
            Return Me.remindermsgerrcodeField
        End Get
        Set
            Me.remindermsgerrcodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("reminder-msg-err-msg")>  _
    Public Property remindermsgerrmsg() As String
        Get
            Return Me.remindermsgerrmsgField
        End Get
        Set
            Me.remindermsgerrmsgField = value
        End Set
    End Property
End Class

''' <summary>
''' Request for one reminder message: the item and buyer it concerns, the message text, and two
''' Integer option values.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class SendReminderMessageStruct
    
    Private itemidField As Long
    
    Private buyeridField As Integer
    
    ''' <summary>
    ''' Message body goes out exactly as set; this class applies no length check, and Nothing leaves
    ''' the element without a value.
    ''' </summary>
    Private messagebodyField As String
    
    ''' <summary>
    ''' Option values are Integer rather than Boolean, so the class passes any Int32 on to the
    ''' service unchanged.
    ''' </summary>
    Private includemydataField As Integer
    
    Private sendcctomeField As Integer
    
    <System.Xml.Serialization.SoapElementAttribute("item-id")>  _
    Public Property itemid() As Long
        Get
            Return Me.itemidField
        End Get
        Set
            Me.itemidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("buyer-id")>  _
    Public Property buyerid() As Integer
        Get
            Return Me.buyeridField
        End Get
        Set
            Me.buyeridField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("message-body")>  _
    Public Property messagebody() As String
        Get
            Return Me.messagebodyField
        End Get
        Set
            Me.messagebodyField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("include-my-data")>  _
    Public Property includemydata() As Integer
        Get
            Return Me.includemydataField
        End Get
        Set
            Me.includemydataField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("send-cc-to-me")>  _
    Public Property sendcctome() As Integer
        Get
            Return Me.sendcctomeField
        End Get
        Set
            Me.sendcctomeField = value
        End Set
    End Property
End Class

''' <summary>
''' Outcome of one refund form submission, with the same shape as the reminder result: item and
''' buyer ids, a numeric result, and an error code and message as text.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class SendRefundFormResultStruct
    
    Private itemidField As Long
    
    Private buyeridField As Integer
    
    ''' <summary>
    ''' Result is an Integer whose meaning is not defined in this class. Callers should read the
    ''' error fields together with it rather than infer success from any particular number.
    ''' </summary>
    Private sendrefundresultField As Integer
    
    Private sendrefunderrcodeField As String
    
    Private sendrefunderrmsgField As String
    
    <System.Xml.Serialization.SoapElementAttribute("item-id")>  _
    Public Property itemid() As Long
        Get
            Return Me.itemidField
        End Get
        Set
            Me.itemidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("buyer-id")>  _
    Public Property buyerid() As Integer
        Get
            Return Me.buyeridField
        End Get
        Set
            Me.buyeridField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("send-refund-result")>  _
    Public Property sendrefundresult() As Integer
        Get
            Return Me.sendrefundresultField
        End Get
        Set
            Me.sendrefundresultField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("send-refund-err-code")>  _
    Public Property sendrefunderrcode() As String
        Get
            Return Me.sendrefunderrcodeField
        End Get
        Set
            Me.sendrefunderrcodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("send-refund-err-msg")>  _
    Public Property sendrefunderrmsg() As String
        Get
            Return Me.sendrefunderrmsgField
        End Get
        Set
            Me.sendrefunderrmsgField = value
        End Set
    End Property
End Class

''' <summary>
''' Request for one refund form: item, buyer, an Integer reason code, and the quantity sold.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class SendRefundFormStruct
    
    Private itemidField As Long
    
    Private buyeridField As Integer
    
    ''' <summary>
    ''' Reason is an unrestricted Integer code; this class does not limit it to a set of values.
    ''' </summary>
    Private refundreasonField As Integer
    
    ''' <summary>
    ''' Quantity sold is not checked here, so zero or negative values are passed on as given.
    ''' </summary>
    Private itemquantitysoldField As Integer
    
    <System.Xml.Serialization.SoapElementAttribute("item-id")>  _
    Public Property itemid() As Long
        Get
            Return Me.itemidField
        End Get
        Set
            Me.itemidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("buyer-id")>  _
    Public Property buyerid() As Integer
        Get
            Return Me.buyeridField
        End Get
        Set
            Me.buyeridField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("refund-reason")>  _
    Public Property refundreason() As Integer
        Get
            Return Me.refundreasonField
        End Get
        Set
            Me.refundreasonField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("item-quantity-sold")>  _
    Public Property itemquantitysold() As Integer
        Get
            Return Me.itemquantitysoldField
        End Get
        Set
            Me.itemquantitysoldField = value
        End Set
    End Property
End Class

''' <summary>
''' A text key and text value pair. Nothing in this class prevents two instances from carrying the
''' same key.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class ActionDataStruct
    
    ''' <summary>
    ''' Key defaults to Nothing when its element is missing, so lookups by key should handle a null
    ''' value.
    ''' </summary>
    Private actionkeyField As String
    
    Private actionvalueField As String
    
    <System.Xml.Serialization.SoapElementAttribute("action-key")>  _
    Public Property actionkey() As String
        Get
            Return Me.actionkeyField
        End Get
        Set
            Me.actionkeyField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Value is always text, even for numeric data, so callers must parse it themselves and handle
    ''' parse failures.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("action-value")>  _
    Public Property actionvalue() As String
        Get
            Return Me.actionvalueField
        End Get
        Set
            Me.actionvalueField = value
        End Set
    End Property
End Class
