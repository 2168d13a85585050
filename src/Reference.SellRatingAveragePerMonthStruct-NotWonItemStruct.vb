
''' <summary>
''' Defines plain data classes that XmlSerializer maps to and from SOAP-encoded messages in the
''' urn:AllegroWebApi namespace. They cover seller ratings, listed and not-won items, sell filters,
''' payouts, refunds and payment transactions. Each class is a set of private fields behind
''' pass-through properties, and SoapElementAttribute supplies the hyphenated wire name, so all
''' behavior lives in the serializer. Larger records nest smaller ones: payment info holds user data
''' and payout settings, which hold automatic settings and their frequency, and a user payment holds
''' sellers that each hold items. No property checks, converts or copies its value, and a missing
''' element leaves a reference member Nothing and a numeric member zero.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class SellRatingAveragePerMonthStruct
    
    ''' <summary>
    ''' Kept as the raw text of the sell-rating-month element; nothing here parses it into a date,
    ''' so any date arithmetic or ordering is up to the caller.
    ''' </summary>
    Private sellratingmonthField As String
    
    ''' <summary>
    ''' Stays Nothing when the message carries no sell-rating-average-values element, so guard
    ''' against Nothing before looping over it.
    ''' </summary>
    Private sellratingaveragevaluesField() As SellRatingStatsStruct
    
    ''' <summary>
    ''' The wire name comes from this attribute, not from the property name, so renaming the
    ''' property leaves the SOAP element unchanged, while editing the attribute string changes which
    ''' element is read and written.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("sell-rating-month")>  _
    Public Property sellratingmonth() As String
        Get
            ' DebuggerStepThrough on the class makes the debugger pass over this getter when
            ' stepping, as it does for every accessor in these classes.
            Return Me.sellratingmonthField
        End Get
        Set
            Me.sellratingmonthField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("sell-rating-average-values")>  _
    Public Property sellratingaveragevalues() As SellRatingStatsStruct()
        Get
            ' Returns the stored array itself rather than a copy, so writing to an element of the
            ' result also changes this object.
            Return Me.sellratingaveragevaluesField
        End Get
        Set
            Me.sellratingaveragevaluesField = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs one reason title with its tally; instances arrive as the items of
''' SellRatingDetailStruct.sellratingreasonssummary.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class SellRatingReasonSumStruct
    
    ''' <summary>
    ''' Because the class is Serializable, runtime serializers store these private fields by name,
    ''' so renaming a field changes that stored form even though the SOAP element names stay fixed
    ''' by the attributes.
    ''' </summary>
    Private sellratingreasontitleField As String
    
    ''' <summary>
    ''' Integer defaults to 0, so a reason whose count element was missing reads the same as one
    ''' reported with a count of zero.
    ''' </summary>
    Private sellratingreasoncountField As Integer
    
    <System.Xml.Serialization.SoapElementAttribute("sell-rating-reason-title")>  _
    Public Property sellratingreasontitle() As String
        Get
            Return Me.sellratingreasontitleField
        End Get
        Set
            Me.sellratingreasontitleField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("sell-rating-reason-count")>  _
    Public Property sellratingreasoncount() As Integer
        Get
            Return Me.sellratingreasoncountField
        End Get
        Set
            Me.sellratingreasoncountField = value
        End Set
    End Property
End Class

''' <summary>
''' Groups reason tallies under a group title; the title uses the same sell-rating-group-title
''' element name as SellRatingAverageStruct, so callers can match the two classes by that string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class SellRatingDetailStruct
    
    Private sellratinggrouptitleField As String
    
    ''' <summary>
    ''' The array keeps the order of the items in the incoming message; the class neither sorts it
    ''' nor removes entries with duplicate titles.
    ''' </summary>
    Private sellratingreasonssummaryField() As SellRatingReasonSumStruct
    
    <System.Xml.Serialization.SoapElementAttribute("sell-rating-group-title")>  _
    Public Property sellratinggrouptitle() As String
        Get
            Return Me.sellratinggrouptitleField
        End Get
        Set
            Me.sellratinggrouptitleField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("sell-rating-reasons-summary")>  _
    Public Property sellratingreasonssummary() As SellRatingReasonSumStruct()
        Get
            Return Me.sellratingreasonssummaryField
        End Get
        Set
            ' The setter stores the given reference as is, so if the caller later changes an array
            ' it built, the changed contents are what get serialized.
            Me.sellratingreasonssummaryField = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs a group title with a single-precision average for that group.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class SellRatingAverageStruct
    
    Private sellratinggrouptitleField As String
    
    ''' <summary>
    ''' Single holds about seven significant digits, so a value such as 4.85 is stored as the
    ''' nearest Single and reads as 4.849999904632568 once widened to Double; round or format before
    ''' comparing with decimal literals.
    ''' </summary>
    Private sellratinggroupaverageField As Single
    
    <System.Xml.Serialization.SoapElementAttribute("sell-rating-group-title")>  _
    Public Property sellratinggrouptitle() As String
        Get
            Return Me.sellratinggrouptitleField
        End Get
        Set
            Me.sellratinggrouptitleField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("sell-rating-group-average")>  _
    Public Property sellratinggroupaverage() As Single
        Get
            Return Me.sellratinggroupaverageField
        End Get
        Set
            Me.sellratinggroupaverageField = value
        End Set
    End Property
End Class

''' <summary>
''' Describes one listed item with its prices, quantities, times, counters and highest bidder.
''' Compared with NotWonItemStruct, it adds start and sold quantities, a start time and a watcher
''' count, and it has no seller member.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class SellItemStruct
    
    ''' <summary>
    ''' The item id is a Long, while the category id below is an Integer, so moving an item id into
    ''' an Integer would overflow for any id above 2,147,483,647.
    ''' </summary>
    Private itemidField As Long
    
    Private itemtitleField As String
    
    Private itemthumbnailurlField As String
    
    ''' <summary>
    ''' An array of ItemPriceStruct with no rule here on how many entries it has; it is Nothing when
    ''' the item-price element is missing.
    ''' </summary>
    Private itempriceField() As ItemPriceStruct
    
    ''' <summary>
    ''' Start and sold quantities are stored independently, with no check that sold stays at or
    ''' below start; a remaining count, such as 10 minus 3 giving 7, must be worked out by the
    ''' caller.
    ''' </summary>
    Private itemstartquantityField As Integer
    
    Private itemsoldquantityField As Integer
    
    ''' <summary>
    ''' Kept as a raw Integer; this class attaches no meaning to its values.
    ''' </summary>
    Private itemquantitytypeField As Integer
    
    ''' <summary>
    ''' Start and end times are kept as Long numbers exactly as received; no conversion to DateTime
    ''' happens here, and an absent element reads as 0.
    ''' </summary>
    Private itemstarttimeField As Long
    
    Private itemendtimeField As Long
    
    ''' <summary>
    ''' The time-left value is a separate String, so nothing keeps it in step with itemendtime; each
    ''' holds only what the message carried.
    ''' </summary>
    Private itemendtimeleftField As String
    
    Private itembidderscounterField As Integer
    
    ''' <summary>
    ''' A UserInfoStruct reference that stays Nothing when the message has no item-highest-bidder
    ''' element; dereference it only after a Nothing check.
    ''' </summary>
    Private itemhighestbidderField As UserInfoStruct
    
    Private itemcategoryidField As Integer
    
    ''' <summary>
    ''' Watcher and view counters are Integer snapshots taken from the message and are not refreshed
    ''' after deserialization.
    ''' </summary>
    Private itemwatcherscounterField As Integer
    
    Private itemviewscounterField As Integer
    
    Private itemnoteField As String
    
    ''' <summary>
    ''' The special, shop, product and payu info members are carried as raw numbers that this class
    ''' does not interpret; product info alone is a Long, so it cannot be narrowed to Integer
    ''' without risking overflow.
    ''' </summary>
    Private itemspecialinfoField As Integer
    
    Private itemshopinfoField As Integer
    
    Private itemproductinfoField As Long
    
    Private itempayuinfoField As Integer
    
    ''' <summary>
    ''' Every property here has the same shape: the getter returns the private field and the setter
    ''' assigns it, so any combination of values is accepted without complaint.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("item-id")>  _
    Public Property itemid() As Long
        Get
            Return Me.itemidField
        End Get
        Set
            Me.itemidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("item-title")>  _
    Public Property itemtitle() As String
        Get
            Return Me.itemtitleField
        End Get
        Set
            Me.itemtitleField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("item-thumbnail-url")>  _
    Public Property itemthumbnailurl() As String
        Get
            Return Me.itemthumbnailurlField
        End Get
        Set
            Me.itemthumbnailurlField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("item-price")>  _
    Public Property itemprice() As ItemPriceStruct()
        Get
            Return Me.itempriceField
        End Get
        Set
            Me.itempriceField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("item-start-quantity")>  _
    Public Property itemstartquantity() As Integer
        Get
            Return Me.itemstartquantityField
        End Get
        Set
            Me.itemstartquantityField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("item-sold-quantity")>  _
    Public Property itemsoldquantity() As Integer
        Get
            Return Me.itemsoldquantityField
        End Get
        Set
            Me.itemsoldquantityField = value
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
    
    <System.Xml.Serialization.SoapElementAttribute("item-start-time")>  _
    Public Property itemstarttime() As Long
        Get
            Return Me.itemstarttimeField
        End Get
        Set
            Me.itemstarttimeField = value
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
    
    <System.Xml.Serialization.SoapElementAttribute("item-category-id")>  _
    Public Property itemcategoryid() As Integer
        Get
            Return Me.itemcategoryidField
        End Get
        Set
            Me.itemcategoryidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("item-watchers-counter")>  _
    Public Property itemwatcherscounter() As Integer
        Get
            Return Me.itemwatcherscounterField
        End Get
        Set
            Me.itemwatcherscounterField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("item-views-counter")>  _
    Public Property itemviewscounter() As Integer
        Get
            Return Me.itemviewscounterField
        End Get
        Set
            Me.itemviewscounterField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("item-note")>  _
    Public Property itemnote() As String
        Get
            Return Me.itemnoteField
        End Get
        Set
            Me.itemnoteField = value
        End Set
    End Property
    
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
            Me.itempayuinfoField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries a caller's filter choices. XmlSerializer writes value-type members that have no
''' Specified companion, so each Integer filter left untouched goes out as 0 rather than being
''' omitted.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class SellFilterOptionsStruct
    
    ''' <summary>
    ''' Filter codes are raw Integers, and this class defines no named constants for them.
    ''' </summary>
    Private filterformatField As Integer
    
    Private filterbidsField As Integer
    
    Private filtertoendField As Integer
    
    Private filterfromstartField As Integer
    
    Private filterautolistingField As Integer
    
    ''' <summary>
    ''' Stays Nothing unless a FilterPriceStruct is assigned, unlike the Integer filters above,
    ''' which always hold a number.
    ''' </summary>
    Private filterpriceField As FilterPriceStruct
    
    <System.Xml.Serialization.SoapElementAttribute("filter-format")>  _
    Public Property filterformat() As Integer
        Get
            Return Me.filterformatField
        End Get
        Set
            Me.filterformatField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("filter-bids")>  _
    Public Property filterbids() As Integer
        Get
            Return Me.filterbidsField
        End Get
        Set
            Me.filterbidsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("filter-to-end")>  _
    Public Property filtertoend() As Integer
        Get
            Return Me.filtertoendField
        End Get
        Set
            Me.filtertoendField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("filter-from-start")>  _
    Public Property filterfromstart() As Integer
        Get
            Return Me.filterfromstartField
        End Get
        Set
            Me.filterfromstartField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("filter-auto-listing")>  _
    Public Property filterautolisting() As Integer
        Get
            Return Me.filterautolistingField
        End Get
        Set
            Me.filterautolistingField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("filter-price")>  _
    Public Property filterprice() As FilterPriceStruct
        Get
            Return Me.filterpriceField
        End Get
        Set
            Me.filterpriceField = value
        End Set
    End Property
End Class

''' <summary>
''' Records one payout transaction: its id, status text, amount, three date stamps and a report
''' string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class UserPayoutStruct
    
    Private paytransidField As Long
    
    ''' <summary>
    ''' Status is free text rather than an enumeration, so comparisons depend on the exact string
    ''' received, including its case under the default Option Compare Binary.
    ''' </summary>
    Private paytransstatusField As String
    
    ''' <summary>
    ''' The amount is a Single, so 123456.78 cannot be held exactly and is stored as 123456.78125;
    ''' totals built from many payouts drift from decimal sums.
    ''' </summary>
    Private paytransamountField As Single
    
    ''' <summary>
    ''' The create, receive and cancel dates are independent Long fields; a date the message omits
    ''' reads as 0, which this class does not distinguish from a real value of 0.
    ''' </summary>
    Private paytranscreatedateField As Long
    
    Private paytransrecvdateField As Long
    
    Private paytranscanceldateField As Long
    
    Private paytransreportField As String
    
    <System.Xml.Serialization.SoapElementAttribute("pay-trans-id")>  _
    Public Property paytransid() As Long
        Get
            Return Me.paytransidField
        End Get
        Set
            Me.paytransidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("pay-trans-status")>  _
    Public Property paytransstatus() As String
        Get
            Return Me.paytransstatusField
        End Get
        Set
            Me.paytransstatusField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("pay-trans-amount")>  _
    Public Property paytransamount() As Single
        Get
            Return Me.paytransamountField
        End Get
        Set
            Me.paytransamountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("pay-trans-create-date")>  _
    Public Property paytranscreatedate() As Long
        Get
            Return Me.paytranscreatedateField
        End Get
        Set
            Me.paytranscreatedateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("pay-trans-recv-date")>  _
    Public Property paytransrecvdate() As Long
        Get
            Return Me.paytransrecvdateField
        End Get
        Set
            Me.paytransrecvdateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("pay-trans-cancel-date")>  _
    Public Property paytranscanceldate() As Long
        Get
            Return Me.paytranscanceldateField
        End Get
        Set
            Me.paytranscanceldateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("pay-trans-report")>  _
    Public Property paytransreport() As String
        Get
            Return Me.paytransreportField
        End Get
        Set
            Me.paytransreportField = value
        End Set
    End Property
End Class

''' <summary>
''' Describes one refund: its transaction id, the pay-refund-it-id value, the seller id, the
''' refunded value, a reason text and a date.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class UserPaymentRefundsStruct
    
    ''' <summary>
    ''' payrefundtransid has the same Long width as UserPayoutStruct.paytransid and
    ''' UserPaymentStruct.paytransid, so values can be compared across these classes without
    ''' conversion.
    ''' </summary>
    Private payrefundtransidField As Long
    
    Private payrefunditidField As Long
    
    Private payrefundselleridField As Integer
    
    ''' <summary>
    ''' The refund value is a Single like the other amounts in this file, so an equality test
    ''' against a payment amount should allow for rounding.
    ''' </summary>
    Private payrefundvalueField As Single
    
    Private payrefundreasonField As String
    
    Private payrefunddateField As Long
    
    <System.Xml.Serialization.SoapElementAttribute("pay-refund-trans-id")>  _
    Public Property payrefundtransid() As Long
        Get
            Return Me.payrefundtransidField
        End Get
        Set
            Me.payrefundtransidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("pay-refund-it-id")>  _
    Public Property payrefunditid() As Long
        Get
            Return Me.payrefunditidField
        End Get
        Set
            Me.payrefunditidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("pay-refund-seller-id")>  _
    Public Property payrefundsellerid() As Integer
        Get
            Return Me.payrefundselleridField
        End Get
        Set
            Me.payrefundselleridField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("pay-refund-value")>  _
    Public Property payrefundvalue() As Single
        Get
            Return Me.payrefundvalueField
        End Get
        Set
            Me.payrefundvalueField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("pay-refund-reason")>  _
    Public Property payrefundreason() As String
        Get
            Return Me.payrefundreasonField
        End Get
        Set
            Me.payrefundreasonField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("pay-refund-date")>  _
    Public Property payrefunddate() As Long
        Get
            Return Me.payrefunddateField
        End Get
        Set
            Me.payrefunddateField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds the frequency settings nested inside PayoutAutoSettingsStruct; all three members are
''' Short.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class PayoutAutoFrequencyStruct
    
    ''' <summary>
    ''' Short limits each value to the range -32768 through 32767; a message carrying a larger
    ''' number fails to deserialize instead of being clipped.
    ''' </summary>
    Private frequencytypeField As Short
    
    ''' <summary>
    ''' The week and month values are stored side by side, and no rule ties either one to
    ''' frequencytype; both are kept whatever the type holds.
    ''' </summary>
    Private frequencyweekvalueField As Short
    
    Private frequencymonthvalueField As Short
    
    <System.Xml.Serialization.SoapElementAttribute("frequency-type")>  _
    Public Property frequencytype() As Short
        Get
            Return Me.frequencytypeField
        End Get
        Set
            Me.frequencytypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("frequency-week-value")>  _
    Public Property frequencyweekvalue() As Short
        Get
            Return Me.frequencyweekvalueField
        End Get
        Set
            Me.frequencyweekvalueField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("frequency-month-value")>  _
    Public Property frequencymonthvalue() As Short
        Get
            Return Me.frequencymonthvalueField
        End Get
        Set
            Me.frequencymonthvalueField = value
        End Set
    End Property
End Class

''' <summary>
''' Combines an automatic payout amount with a nested frequency object and sits inside
''' PaymentsPayoutStruct.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class PayoutAutoSettingsStruct
    
    Private payoutautoamountField As Single
    
    ''' <summary>
    ''' Nothing until it is assigned or filled from a payout-auto-frequency element, so reading
    ''' frequencytype through this property needs a Nothing check first.
    ''' </summary>
    Private payoutautofrequencyField As PayoutAutoFrequencyStruct
    
    <System.Xml.Serialization.SoapElementAttribute("payout-auto-amount")>  _
    Public Property payoutautoamount() As Single
        Get
            Return Me.payoutautoamountField
        End Get
        Set
            Me.payoutautoamountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("payout-auto-frequency")>  _
    Public Property payoutautofrequency() As PayoutAutoFrequencyStruct
        Get
            Return Me.payoutautofrequencyField
        End Get
        Set
            Me.payoutautofrequencyField = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs a payout type code with automatic settings; PaymentsInfoStruct holds one of these in
''' paymentspayout.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class PaymentsPayoutStruct
    
    Private payouttypeField As Integer
    
    ''' <summary>
    ''' The settings object is kept whatever payouttype holds; this class neither clears it nor
    ''' requires it for any type value.
    ''' </summary>
    Private payoutautosettingsField As PayoutAutoSettingsStruct
    
    <System.Xml.Serialization.SoapElementAttribute("payout-type")>  _
    Public Property payouttype() As Integer
        Get
            Return Me.payouttypeField
        End Get
        Set
            Me.payouttypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("payout-auto-settings")>  _
    Public Property payoutautosettings() As PayoutAutoSettingsStruct
        Get
            Return Me.payoutautosettingsField
        End Get
        Set
            Me.payoutautosettingsField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds the contact fields attached to a payments account; every member is a String except
''' usercountry, which is an Integer code.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class PaymentsUserDataStruct
    
    Private userfullnameField As String
    
    Private useraddressField As String
    
    ''' <summary>
    ''' The postcode is a String, so leading zeros survive; storing it as a number would turn 01234
    ''' into 1234.
    ''' </summary>
    Private userpostcodeField As String
    
    Private usercityField As String
    
    Private usercountryField As Integer
    
    ''' <summary>
    ''' The phone is free text, with no format or length enforced.
    ''' </summary>
    Private userphoneField As String
    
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
    
    <System.Xml.Serialization.SoapElementAttribute("user-country")>  _
    Public Property usercountry() As Integer
        Get
            Return Me.usercountryField
        End Get
        Set
            Me.usercountryField = value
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
End Class

''' <summary>
''' Top of the payments account record: balance, bank account text, nested user data and payout
''' settings, and a notifications code. The nested members are Nothing until they are assigned or
''' received.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class PaymentsInfoStruct
    
    ''' <summary>
    ''' The balance is a Single, so it can be fractional or negative and carries Single rounding;
    ''' for example, 0.1 is stored as 0.100000001490116.
    ''' </summary>
    Private paymentsbalanceField As Single
    
    ''' <summary>
    ''' Kept as a String, so separators and leading zeros in the account text are preserved exactly
    ''' as received.
    ''' </summary>
    Private paymentsbankaccountField As String
    
    Private paymentsuserdataField As PaymentsUserDataStruct
    
    Private paymentspayoutField As PaymentsPayoutStruct
    
    ''' <summary>
    ''' A raw Integer code that the class does not interpret; it reads 0 when the element is absent.
    ''' </summary>
    Private paymentsnotificationsField As Integer
    
    <System.Xml.Serialization.SoapElementAttribute("payments-balance")>  _
    Public Property paymentsbalance() As Single
        Get
            Return Me.paymentsbalanceField
        End Get
        Set
            Me.paymentsbalanceField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("payments-bank-account")>  _
    Public Property paymentsbankaccount() As String
        Get
            Return Me.paymentsbankaccountField
        End Get
        Set
            Me.paymentsbankaccountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("payments-user-data")>  _
    Public Property paymentsuserdata() As PaymentsUserDataStruct
        Get
            Return Me.paymentsuserdataField
        End Get
        Set
            Me.paymentsuserdataField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("payments-payout")>  _
    Public Property paymentspayout() As PaymentsPayoutStruct
        Get
            Return Me.paymentspayoutField
        End Get
        Set
            Me.paymentspayoutField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("payments-notifications")>  _
    Public Property paymentsnotifications() As Integer
        Get
            Return Me.paymentsnotificationsField
        End Get
        Set
            Me.paymentsnotificationsField = value
        End Set
    End Property
End Class

''' <summary>
''' One line of a payment: the pay-trans-it-id value, a name, a count and a price. Instances fill
''' PaymentSellersStruct.paytransitems.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class PaymentItemsStruct
    
    Private paytransitidField As Long
    
    Private paytransitnameField As String
    
    ''' <summary>
    ''' Count and price are kept separately, and no line total is stored; a caller computing one,
    ''' such as 3 times 19.99, gets a Single result of about 59.97 rather than an exact decimal.
    ''' </summary>
    Private paytransitcountField As Integer
    
    Private paytransitpriceField As Single
    
    <System.Xml.Serialization.SoapElementAttribute("pay-trans-it-id")>  _
    Public Property paytransitid() As Long
        Get
            Return Me.paytransitidField
        End Get
        Set
            Me.paytransitidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("pay-trans-it-name")>  _
    Public Property paytransitname() As String
        Get
            Return Me.paytransitnameField
        End Get
        Set
            Me.paytransitnameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("pay-trans-it-count")>  _
    Public Property paytransitcount() As Integer
        Get
            Return Me.paytransitcountField
        End Get
        Set
            Me.paytransitcountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("pay-trans-it-price")>  _
    Public Property paytransitprice() As Single
        Get
            Return Me.paytransitpriceField
        End Get
        Set
            Me.paytransitpriceField = value
        End Set
    End Property
End Class

''' <summary>
''' Groups the items a payment covers for one seller, together with that seller's postage amount;
''' UserPaymentStruct holds an array of these.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class PaymentSellersStruct
    
    Private paytransselleridField As Integer
    
    Private paytranssellernameField As String
    
    ''' <summary>
    ''' Nothing when the element is absent, so a loop over sellers and then their items must guard
    ''' this inner array as well as the outer one.
    ''' </summary>
    Private paytransitemsField() As PaymentItemsStruct
    
    ''' <summary>
    ''' Postage is stored per seller here and also as a single paytranspostageamount on
    ''' UserPaymentStruct; this class keeps no link between the two.
    ''' </summary>
    Private paytranssellerpostageamountField As Single
    
    <System.Xml.Serialization.SoapElementAttribute("pay-trans-seller-id")>  _
    Public Property paytranssellerid() As Integer
        Get
            Return Me.paytransselleridField
        End Get
        Set
            Me.paytransselleridField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("pay-trans-seller-name")>  _
    Public Property paytranssellername() As String
        Get
            Return Me.paytranssellernameField
        End Get
        Set
            Me.paytranssellernameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("pay-trans-items")>  _
    Public Property paytransitems() As PaymentItemsStruct()
        Get
            Return Me.paytransitemsField
        End Get
        Set
            Me.paytransitemsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("pay-trans-seller-postage-amount")>  _
    Public Property paytranssellerpostageamount() As Single
        Get
            Return Me.paytranssellerpostageamountField
        End Get
        Set
            Me.paytranssellerpostageamountField = value
        End Set
    End Property
End Class

''' <summary>
''' Top record of a payment transaction. It nests sellers and their items two levels deep, alongside
''' type, status, amounts and a create date.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class UserPaymentStruct
    
    Private paytransidField As Long
    
    ''' <summary>
    ''' Array of sellers, each holding its own item array, so reaching an item takes two index
    ''' steps; for example, paytranssellers(0).paytransitems(1) is the second item of the first
    ''' seller.
    ''' </summary>
    Private paytranssellersField() As PaymentSellersStruct
    
    Private paytranstypeField As String
    
    Private paytransstatusField As String
    
    ''' <summary>
    ''' Amount, price and postage amount are three independent Single values; no relation among them
    ''' is enforced, and any sum a caller forms is subject to Single rounding.
    ''' </summary>
    Private paytransamountField As Single
    
    Private paytranscreatedateField As Long
    
    Private paytranspriceField As Single
    
    Private paytranspostageamountField As Single
    
    ''' <summary>
    ''' A raw Integer passed through unchanged; the class does not interpret it.
    ''' </summary>
    Private paytransincompleteField As Integer
    
    <System.Xml.Serialization.SoapElementAttribute("pay-trans-id")>  _
    Public Property paytransid() As Long
        Get
            Return Me.paytransidField
        End Get
        Set
            Me.paytransidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("pay-trans-sellers")>  _
    Public Property paytranssellers() As PaymentSellersStruct()
        Get
            Return Me.paytranssellersField
        End Get
        Set
            Me.paytranssellersField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("pay-trans-type")>  _
    Public Property paytranstype() As String
        Get
            Return Me.paytranstypeField
        End Get
        Set
            Me.paytranstypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("pay-trans-status")>  _
    Public Property paytransstatus() As String
        Get
            Return Me.paytransstatusField
        End Get
        Set
            Me.paytransstatusField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("pay-trans-amount")>  _
    Public Property paytransamount() As Single
        Get
            Return Me.paytransamountField
        End Get
        Set
            Me.paytransamountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("pay-trans-create-date")>  _
    Public Property paytranscreatedate() As Long
        Get
            Return Me.paytranscreatedateField
        End Get
        Set
            Me.paytranscreatedateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("pay-trans-price")>  _
    Public Property paytransprice() As Single
        Get
            Return Me.paytranspriceField
        End Get
        Set
            Me.paytranspriceField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("pay-trans-postage-amount")>  _
    Public Property paytranspostageamount() As Single
        Get
            Return Me.paytranspostageamountField
        End Get
        Set
            Me.paytranspostageamountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("pay-trans-incomplete")>  _
    Public Property paytransincomplete() As Integer
        Get
            Return Me.paytransincompleteField
        End Get
        Set
            Me.paytransincompleteField = value
        End Set
    End Property
End Class

''' <summary>
''' Describes an item the user did not win. It shares most members with SellItemStruct but carries a
''' left quantity and a seller, and it lacks start and sold quantities, a start time and a watcher
''' count.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class NotWonItemStruct
    
    Private itemidField As Long
    
    Private itemtitleField As String
    
    Private itemthumbnailurlField As String
    
    Private itempriceField() As ItemPriceStruct
    
    ''' <summary>
    ''' Only a remaining quantity is kept, so unlike SellItemStruct there is no start count from
    ''' which to derive sales.
    ''' </summary>
    Private itemleftquantityField As Integer
    
    Private itemquantitytypeField As Integer
    
    Private itemendtimeField As Long
    
    Private itemendtimeleftField As String
    
    ''' <summary>
    ''' Seller and highest bidder are separate UserInfoStruct references, each Nothing when its
    ''' element is missing; setting one has no effect on the other.
    ''' </summary>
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
    ''' For the members the two classes share, such as item-id and item-end-time-left, the element
    ''' names here match those in SellItemStruct, so code mapping one class onto the other can copy
    ''' these members by name.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("item-id")>  _
    Public Property itemid() As Long
        Get
            Return Me.itemidField
        End Get
        Set
            Me.itemidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("item-title")>  _
    Public Property itemtitle() As String
        Get
            Return Me.itemtitleField
        End Get
        Set
            Me.itemtitleField = value
        End Set
    End Property
    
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
    ''' Same ItemPriceStruct array shape as in SellItemStruct; the getter hands out the stored array
    ''' itself, not a copy.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("item-price")>  _
    Public Property itemprice() As ItemPriceStruct()
        Get
            Return Me.itempriceField
        End Get
        Set
            Me.itempriceField = value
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
    
    <System.Xml.Serialization.SoapElementAttribute("item-category-id")>  _
    Public Property itemcategoryid() As Integer
        Get
            Return Me.itemcategoryidField
        End Get
        Set
            Me.itemcategoryidField = value
        End Set
    End Property
    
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
    ''' The note is free text, stored as received, and it is Nothing when the item-note element is
    ''' absent.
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
            Me.itempayuinfoField = value
        End Set
    End Property
End Class
