' Declares plain data classes that the .NET XmlSerializer turns into and out of SOAP-encoded XML
' in the urn:AllegroWebApi namespace. Each class keeps its state in private fields and exposes
' each field through a public read/write property whose SoapElementAttribute fixes the element
' name used on the wire. No member computes, validates or converts anything: a getter returns its
' field and a setter overwrites it, so values travel exactly as given. Several classes nest
' others, so one serialization walks a graph, for example ItemTemplatesStruct to
' ItemTemplateListStruct to FieldsValue to the range classes.
Option Strict On
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Partial Public Class CategoryData
    
    ''' <summary>
    ''' A new instance comes from the implicit public parameterless constructor, which the
    ''' serializer needs, so numeric fields start at 0 and strings at Nothing. An element missing
    ''' from incoming XML leaves that default in place rather than raising an error.
    ''' </summary>
    Private catidField As Integer
    
    ''' <summary>
    ''' Holds a parent reference as a bare Integer. Nothing here links it to another CategoryData
    ''' object, so a tree can only be rebuilt by matching catparent values against catid values of
    ''' other instances.
    ''' </summary>
    Private catparentField As Integer
    
    Private catcountryField As Integer
    
    ''' <summary>
    ''' The level is stored as received, and no setter range-checks it, so 0, negative and repeated
    ''' values are all kept unchanged.
    ''' </summary>
    Private catlevelField As Integer
    
    ''' <summary>
    ''' Kept as Integer rather than Boolean, so whatever number the service sends is stored
    ''' verbatim. No code maps it to True or False, and a value such as 2 is accepted just like 0 or
    ''' 1.
    ''' </summary>
    Private catisleafField As Integer
    
    ''' <summary>
    ''' Stays Nothing when the cat-name element is absent, so string operations on it need a Nothing
    ''' check first.
    ''' </summary>
    Private catnameField As String
    
    ''' <summary>
    ''' Stored as one whole Integer; no member of this class reads individual values or bits out of
    ''' it.
    ''' </summary>
    Private catoptionsField As Integer
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("cat-id")>  _
    Public Property catid() As Integer
        Get
            ' Each accessor in these classes only reads or writes its backing field, so property
            ' access has no side effects. DebuggerStepThroughAttribute on the class makes the
            ' debugger step over these accessors.
            Return Me.catidField
        End Get
        Set
            ' No validation happens in any setter here: zero, negative and duplicate ids are all
            ' stored exactly as passed.
            Me.catidField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("cat-parent")>  _
    Public Property catparent() As Integer
        Get
            Return Me.catparentField
        End Get
        Set
            Me.catparentField = value
        End Set
    End Property

    ''' <summary>
    ''' Written without a trailing underscore, which VB accepts because an attribute list allows
    ''' implicit line continuation. The element mapping to cat-country works the same as in the
    ''' other properties.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("cat-country")>
    Public Property catcountry() As Integer
        Get
            Return Me.catcountryField
        End Get
        Set(value As Integer)
            ' The parameter is named explicitly here. This is equivalent to the implicit value
            ' parameter of the other setters, and under Option Strict On its declared type must be
            ' Integer to match the property.
            Me.catcountryField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("cat-level")>  _
    Public Property catlevel() As Integer
        Get
            ' Changing the string in any SoapElementAttribute changes the element name the
            ' serializer writes and expects. Incoming XML that still uses the old name would then
            ' leave the field at its default.
            Return Me.catlevelField
        End Get
        Set
            Me.catlevelField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("cat-is-leaf")>  _
    Public Property catisleaf() As Integer
        Get
            Return Me.catisleafField
        End Get
        Set
            Me.catisleafField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("cat-name")>  _
    Public Property catname() As String
        Get
            Return Me.catnameField
        End Get
        Set
            Me.catnameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("cat-options")>  _
    Public Property catoptions() As Integer
        Get
            Return Me.catoptionsField
        End Get
        Set
            Me.catoptionsField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Partial Public Class BlackListStruct
    
    ''' <summary>
    ''' The user id is a 64-bit Long here, reaching 9223372036854775807.
    ''' FeedbackManyStruct.fetouserid and the FeedbackList user ids are 32-bit Integer, so moving a
    ''' value above 2147483647 into them needs an explicit CInt under Option Strict On, and that
    ''' CInt throws OverflowException.
    ''' </summary>
    Private useridField As Long
    
    ''' <summary>
    ''' The login is a String that stays Nothing if the user-login element is missing.
    ''' </summary>
    Private userloginField As String
    
    ''' <summary>
    ''' Carried as Integer here, while FeedbackList.fuserrating is a String. Copying between them
    ''' needs an explicit conversion under Option Strict On, and Integer.Parse throws
    ''' FormatException on text that is not a number.
    ''' </summary>
    Private userratingField As Integer
    
    ''' <summary>
    ''' Integer here but a String in FeedbackList.fusercountry, so the same conversion rules apply
    ''' when values move between the two classes.
    ''' </summary>
    Private usercountryField As Integer
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("user-id")>  _
    Public Property userid() As Long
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")> _
Partial Public Class BidListStruct2

    ''' <summary>
    ''' The setter stores the caller's array reference rather than a copy, so later writes into that
    ''' array's elements show through this property. An unset array is Nothing, which is distinct
    ''' from a zero-length array.
    ''' </summary>
    Private bidsarrayField() As String

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("bids-array")> _
    Public Property bidsarray() As String()
        Get
            ' Returns the same array object on every call, so a caller that writes into it also
            ' changes this instance's state.
            Return Me.bidsarrayField
        End Get
        Set(ByVal value As String())
            Me.bidsarrayField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")> _
Partial Public Class FinishFailureStruct

    ''' <summary>
    ''' The same finish-item-id element name and Long type appear in FinishItemsStruct, so
    ''' finishitemid values of the two classes compare directly without conversion.
    ''' </summary>
    Private finishitemidField As Long

    ''' <summary>
    ''' The code is a String, so comparisons are textual: "10" and "010" are different values, and
    ''' no numeric parsing happens here.
    ''' </summary>
    Private finisherrorcodeField As String

    ''' <summary>
    ''' The message is free text, independent of finisherrorcode. Either string may be Nothing on
    ''' its own when its element is absent.
    ''' </summary>
    Private finisherrormessageField As String

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("finish-item-id")> _
    Public Property finishitemid() As Long
        Get
            Return Me.finishitemidField
        End Get
        Set(ByVal value As Long)
            Me.finishitemidField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("finish-error-code")> _
    Public Property finisherrorcode() As String
        Get
            Return Me.finisherrorcodeField
        End Get
        Set(ByVal value As String)
            Me.finisherrorcodeField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("finish-error-message")> _
    Public Property finisherrormessage() As String
        Get
            Return Me.finisherrormessageField
        End Get
        Set(ByVal value As String)
            Me.finisherrormessageField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")> _
Partial Public Class FinishItemsStruct

    Private finishitemidField As Long

    ''' <summary>
    ''' An Integer flag stored verbatim; no member turns it into a Boolean or limits it to 0 and 1.
    ''' </summary>
    Private finishcancelallbidsField As Integer

    ''' <summary>
    ''' The reason text is not checked against finishcancelallbids. A reason can be set while the
    ''' flag is 0, and the reverse is also allowed.
    ''' </summary>
    Private finishcancelreasonField As String

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("finish-item-id")> _
    Public Property finishitemid() As Long
        Get
            Return Me.finishitemidField
        End Get
        Set(ByVal value As Long)
            Me.finishitemidField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("finish-cancel-all-bids")> _
    Public Property finishcancelallbids() As Integer
        Get
            Return Me.finishcancelallbidsField
        End Get
        Set(ByVal value As Integer)
            Me.finishcancelallbidsField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("finish-cancel-reason")> _
    Public Property finishcancelreason() As String
        Get
            Return Me.finishcancelreasonField
        End Get
        Set(ByVal value As String)
            Me.finishcancelreasonField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")> _
Partial Public Class FeedbackResultStruct

    ''' <summary>
    ''' No member flags success, so telling a faulted entry from a successful one rests on the two
    ''' fault strings. Both stay Nothing when their elements are absent.
    ''' </summary>
    Private feitemidField As Long

    ''' <summary>
    ''' An Integer id paired with the Long feitemid. The two are stored independently, and nothing
    ''' checks that they refer to the same record.
    ''' </summary>
    Private feidField As Integer

    ''' <summary>
    ''' Both fault fields are Strings and are never parsed here. An empty string and Nothing are
    ''' different values, and code that checks for a fault has to decide how to treat each.
    ''' </summary>
    Private fefaultcodeField As String

    Private fefaultdescField As String

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("fe-item-id")> _
    Public Property feitemid() As Long
        Get
            Return Me.feitemidField
        End Get
        Set(ByVal value As Long)
            Me.feitemidField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("fe-id")> _
    Public Property feid() As Integer
        Get
            Return Me.feidField
        End Get
        Set(ByVal value As Integer)
            Me.feidField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("fe-fault-code")> _
    Public Property fefaultcode() As String
        Get
            Return Me.fefaultcodeField
        End Get
        Set(ByVal value As String)
            Me.fefaultcodeField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("fe-fault-desc")> _
    Public Property fefaultdesc() As String
        Get
            Return Me.fefaultdescField
        End Get
        Set(ByVal value As String)
            Me.fefaultdescField = value
        End Set
    End Property
End Class


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")> _
Partial Public Class FeedbackManyStruct

    ''' <summary>
    ''' Part of a request-side record: each property only holds a value until the serializer reads
    ''' it. The setter order does not matter, because no property depends on another.
    ''' </summary>
    Private feitemidField As Long

    ''' <summary>
    ''' Stored as an Integer, and nothing here links it to fecomment. Setting it does not clear the
    ''' comment, and setting a comment does not change it.
    ''' </summary>
    Private feusecommenttemplateField As Integer

    ''' <summary>
    ''' A 32-bit Integer, unlike the Long user id in BlackListStruct, so ids above 2147483647 cannot
    ''' be assigned here without an explicit, overflow-checked conversion.
    ''' </summary>
    Private fetouseridField As Integer

    Private fecommentField As String

    ''' <summary>
    ''' The type is a String that is never checked against a fixed set of values, so any text,
    ''' including Nothing, is kept.
    ''' </summary>
    Private fecommenttypeField As String

    ''' <summary>
    ''' An Integer stored verbatim; no member interprets its value.
    ''' </summary>
    Private feopField As Integer

    ''' <summary>
    ''' Each element is a SellRatingEstimationStruct declared at the end of this file; VB resolves
    ''' types regardless of declaration order. The array may be Nothing, zero-length, or contain
    ''' Nothing elements, and each of these is a distinct state.
    ''' </summary>
    Private feratingField() As SellRatingEstimationStruct

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("fe-item-id")> _
    Public Property feitemid() As Long
        Get
            Return Me.feitemidField
        End Get
        Set(ByVal value As Long)
            Me.feitemidField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("fe-use-comment-template")> _
    Public Property feusecommenttemplate() As Integer
        Get
            Return Me.feusecommenttemplateField
        End Get
        Set(ByVal value As Integer)
            Me.feusecommenttemplateField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("fe-to-user-id")> _
    Public Property fetouserid() As Integer
        Get
            Return Me.fetouseridField
        End Get
        Set(ByVal value As Integer)
            Me.fetouseridField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("fe-comment")> _
    Public Property fecomment() As String
        Get
            Return Me.fecommentField
        End Get
        Set(ByVal value As String)
            Me.fecommentField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("fe-comment-type")> _
    Public Property fecommenttype() As String
        Get
            Return Me.fecommenttypeField
        End Get
        Set(ByVal value As String)
            Me.fecommenttypeField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("fe-op")> _
    Public Property feop() As Integer
        Get
            Return Me.feopField
        End Get
        Set(ByVal value As Integer)
            Me.feopField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("fe-rating")> _
    Public Property ferating() As SellRatingEstimationStruct()
        Get
            ' Hands out the stored array reference itself, so replacing an element through the
            ' returned array alters this instance without calling the setter.
            Return Me.feratingField
        End Get
        Set(ByVal value As SellRatingEstimationStruct())
            ' Assigning Nothing clears the ratings. Assigning a new array replaces the old
            ' reference entirely, without merging the two arrays.
            Me.feratingField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Partial Public Class CreatedItemTemplateStruct
    
    ''' <summary>
    ''' The only member of the class. It uses the same item-template-id element name and Integer
    ''' type as ItemTemplateListStruct.itemtemplateid, so the two ids compare without conversion.
    ''' </summary>
    Private itemtemplateidField As Integer
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-template-id")>  _
    Public Property itemtemplateid() As Integer
        Get
            Return Me.itemtemplateidField
        End Get
        Set
            Me.itemtemplateidField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Partial Public Class CatInfoType
    
    ''' <summary>
    ''' Shares the cat-id, cat-name and cat-parent element names and types with CategoryData, but it
    ''' is a separate class with no conversion between them. Moving data across means copying
    ''' property by property.
    ''' </summary>
    Private catidField As Integer
    
    Private catnameField As String
    
    Private catparentField As Integer
    
    ''' <summary>
    ''' No code sorts these records or keeps positions unique, so duplicate or skipped positions are
    ''' stored exactly as given.
    ''' </summary>
    Private catpositionField As Integer
    
    ''' <summary>
    ''' An Integer flag, not a Boolean; it is kept verbatim, so any number the service sends
    ''' survives a round trip.
    ''' </summary>
    Private catisproductcatalogueenabledField As Integer
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("cat-id")>  _
    Public Property catid() As Integer
        Get
            Return Me.catidField
        End Get
        Set
            Me.catidField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("cat-name")>  _
    Public Property catname() As String
        Get
            Return Me.catnameField
        End Get
        Set
            Me.catnameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("cat-parent")>  _
    Public Property catparent() As Integer
        Get
            Return Me.catparentField
        End Get
        Set
            Me.catparentField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("cat-position")>  _
    Public Property catposition() As Integer
        Get
            Return Me.catpositionField
        End Get
        Set
            Me.catpositionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("cat-is-product-catalogue-enabled")>  _
    Public Property catisproductcatalogueenabled() As Integer
        Get
            Return Me.catisproductcatalogueenabledField
        End Get
        Set
            Me.catisproductcatalogueenabledField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Partial Public Class CountryInfoType
    
    ''' <summary>
    ''' An Integer like CategoryData.catcountry and BlackListStruct.usercountry, so those values
    ''' compare with this one without conversion.
    ''' </summary>
    Private countryidField As Integer
    
    ''' <summary>
    ''' The name is a plain String with no lookup or normalisation; two entries may carry the same
    ''' name under different ids.
    ''' </summary>
    Private countrynameField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("country-id")>  _
    Public Property countryid() As Integer
        Get
            Return Me.countryidField
        End Get
        Set
            Me.countryidField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("country-name")>  _
    Public Property countryname() As String
        Get
            Return Me.countrynameField
        End Get
        Set
            Me.countrynameField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Partial Public Class DealsStruct
    
    ''' <summary>
    ''' The deal id is a 64-bit Long, so it holds values above the 2147483647 limit of the Integer
    ''' ids elsewhere in this file.
    ''' </summary>
    Private dealidField As Long
    
    ''' <summary>
    ''' The date is kept as a raw Long, and no member converts it to or from DateTime.
    ''' </summary>
    Private dealdateField As Long
    
    ''' <summary>
    ''' An Integer quantity with no lower bound enforced: 0 and negative values are stored
    ''' unchanged.
    ''' </summary>
    Private dealquantityField As Integer
    
    ''' <summary>
    ''' Single keeps about seven significant decimal digits. Assigning 123456.78 stores the nearest
    ''' float, 123456.78125, and that rounded value is what gets serialized.
    ''' </summary>
    Private dealamountoriginalField As Single
    
    ''' <summary>
    ''' Independent of dealamountoriginal, and no code checks that it is smaller. Exact results come
    ''' only from binary fractions: 100.5 minus 80.25 gives exactly 20.25 in Single.
    ''' </summary>
    Private dealamountdiscountedField As Single
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("deal-id")>  _
    Public Property dealid() As Long
        Get
            Return Me.dealidField
        End Get
        Set
            Me.dealidField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("deal-date")>  _
    Public Property dealdate() As Long
        Get
            Return Me.dealdateField
        End Get
        Set
            Me.dealdateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("deal-quantity")>  _
    Public Property dealquantity() As Integer
        Get
            Return Me.dealquantityField
        End Get
        Set
            Me.dealquantityField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("deal-amount-original")>  _
    Public Property dealamountoriginal() As Single
        Get
            Return Me.dealamountoriginalField
        End Get
        Set
            Me.dealamountoriginalField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("deal-amount-discounted")>  _
    Public Property dealamountdiscounted() As Single
        Get
            Return Me.dealamountdiscountedField
        End Get
        Set
            Me.dealamountdiscountedField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Partial Public Class FavouritesCategoriesStruct
    
    ''' <summary>
    ''' Three of the four element names, s-subscription-status, s-position and s-buy-now-only, are
    ''' shared with FavouritesSellersStruct. The two classes differ only in their first member.
    ''' </summary>
    Private scategoryidField As Integer
    
    ''' <summary>
    ''' An Integer status stored verbatim; no member maps it to a fixed set of states.
    ''' </summary>
    Private ssubscriptionstatusField As Integer
    
    ''' <summary>
    ''' Positions are neither sorted nor checked for uniqueness here, so gaps and duplicates pass
    ''' through as given.
    ''' </summary>
    Private spositionField As Integer
    
    Private sbuynowonlyField As Integer
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("s-category-id")>  _
    Public Property scategoryid() As Integer
        Get
            Return Me.scategoryidField
        End Get
        Set
            Me.scategoryidField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("s-subscription-status")>  _
    Public Property ssubscriptionstatus() As Integer
        Get
            Return Me.ssubscriptionstatusField
        End Get
        Set
            Me.ssubscriptionstatusField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("s-position")>  _
    Public Property sposition() As Integer
        Get
            Return Me.spositionField
        End Get
        Set
            Me.spositionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("s-buy-now-only")>  _
    Public Property sbuynowonly() As Integer
        Get
            Return Me.sbuynowonlyField
        End Get
        Set
            Me.sbuynowonlyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Partial Public Class FavouritesSellersStruct
    
    ''' <summary>
    ''' The subscribed user id is a 32-bit Integer, so it shares the overflow limit of 2147483647
    ''' with the other Integer ids.
    ''' </summary>
    Private sfavuseridField As Integer
    
    Private ssubscriptionstatusField As Integer
    
    Private spositionField As Integer
    
    Private sbuynowonlyField As Integer
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("s-fav-user-id")>  _
    Public Property sfavuserid() As Integer
        Get
            Return Me.sfavuseridField
        End Get
        Set
            Me.sfavuseridField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("s-subscription-status")>  _
    Public Property ssubscriptionstatus() As Integer
        Get
            Return Me.ssubscriptionstatusField
        End Get
        Set
            Me.ssubscriptionstatusField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("s-position")>  _
    Public Property sposition() As Integer
        Get
            Return Me.spositionField
        End Get
        Set
            Me.spositionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("s-buy-now-only")>  _
    Public Property sbuynowonly() As Integer
        Get
            Return Me.sbuynowonlyField
        End Get
        Set
            Me.sbuynowonlyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Partial Public Class FeedbackList
    
    ''' <summary>
    ''' One feedback record with sixteen independent properties. None of them is derived from
    ''' another, so each must be set or read on its own.
    ''' </summary>
    Private fidField As Integer
    
    ''' <summary>
    ''' The item id is a Long while fid, ffromid and ftoid are Integer; mixing them in arithmetic
    ''' under Option Strict On widens the Integer values to Long without an explicit cast.
    ''' </summary>
    Private fitemidField As Long
    
    Private ffromidField As Integer
    
    Private ftoidField As Integer
    
    ''' <summary>
    ''' The date is stored as a raw Long and never converted to DateTime here.
    ''' </summary>
    Private fdateField As Long
    
    Private ftypeField As String
    
    Private fdescField As String
    
    ''' <summary>
    ''' The correction date and fcorrecttext are stored separately. Either can be set without the
    ''' other, and no member checks that they agree.
    ''' </summary>
    Private fcorrectdateField As Long
    
    Private fcorrecttextField As String
    
    ''' <summary>
    ''' A String kept as received; no member compares it against known values.
    ''' </summary>
    Private freceivertypeField As String
    
    Private fuserloginField As String
    
    ''' <summary>
    ''' A String here, unlike the Integer userrating in BlackListStruct, so numeric use needs
    ''' explicit parsing, which throws FormatException on text that is not a number.
    ''' </summary>
    Private fuserratingField As String
    
    ''' <summary>
    ''' Also a String, while other classes carry country as Integer; Integer.Parse of "12" gives 12,
    ''' and a blank value throws FormatException.
    ''' </summary>
    Private fusercountryField As String
    
    Private fuserblockedField As Integer
    
    ''' <summary>
    ''' The doubled s in both the property and the element name must stay as written. The serializer
    ''' matches the exact element string, so editing it would leave this field at 0 after
    ''' deserialization.
    ''' </summary>
    Private fuserssellerField As Integer
    
    ''' <summary>
    ''' A Long rather than a flag type; it is stored verbatim, and no member reads it as True or
    ''' False.
    ''' </summary>
    Private fcancelledField As Long
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("f-id")>  _
    Public Property fid() As Integer
        Get
            Return Me.fidField
        End Get
        Set
            Me.fidField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("f-item-id")>  _
    Public Property fitemid() As Long
        Get
            Return Me.fitemidField
        End Get
        Set
            Me.fitemidField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("f-from-id")>  _
    Public Property ffromid() As Integer
        Get
            Return Me.ffromidField
        End Get
        Set
            Me.ffromidField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("f-to-id")>  _
    Public Property ftoid() As Integer
        Get
            Return Me.ftoidField
        End Get
        Set
            Me.ftoidField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("f-date")>  _
    Public Property fdate() As Long
        Get
            Return Me.fdateField
        End Get
        Set
            Me.fdateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("f-type")>  _
    Public Property ftype() As String
        Get
            Return Me.ftypeField
        End Get
        Set
            Me.ftypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("f-desc")>  _
    Public Property fdesc() As String
        Get
            Return Me.fdescField
        End Get
        Set
            Me.fdescField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("f-correct-date")>  _
    Public Property fcorrectdate() As Long
        Get
            Return Me.fcorrectdateField
        End Get
        Set
            Me.fcorrectdateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("f-correct-text")>  _
    Public Property fcorrecttext() As String
        Get
            Return Me.fcorrecttextField
        End Get
        Set
            Me.fcorrecttextField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("f-receiver-type")>  _
    Public Property freceivertype() As String
        Get
            Return Me.freceivertypeField
        End Get
        Set
            Me.freceivertypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("f-user-login")>  _
    Public Property fuserlogin() As String
        Get
            Return Me.fuserloginField
        End Get
        Set
            Me.fuserloginField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("f-user-rating")>  _
    Public Property fuserrating() As String
        Get
            Return Me.fuserratingField
        End Get
        Set
            Me.fuserratingField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("f-user-country")>  _
    Public Property fusercountry() As String
        Get
            Return Me.fusercountryField
        End Get
        Set
            Me.fusercountryField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("f-user-blocked")>  _
    Public Property fuserblocked() As Integer
        Get
            Return Me.fuserblockedField
        End Get
        Set
            Me.fuserblockedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("f-user-sseller")>  _
    Public Property fusersseller() As Integer
        Get
            Return Me.fuserssellerField
        End Get
        Set
            Me.fuserssellerField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("f-cancelled")>  _
    Public Property fcancelled() As Long
        Get
            Return Me.fcancelledField
        End Get
        Set
            Me.fcancelledField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Partial Public Class FieldsValue
    
    ''' <summary>
    ''' fid carries no SoapElementAttribute, so the serializer uses the member name fid as the
    ''' element name. Each of the other nine members uses a hyphenated name.
    ''' </summary>
    Private fidField As Integer
    
    ''' <summary>
    ''' One slot per value kind. Nothing here picks the active slot from fid or clears the other
    ''' slots, so each slot keeps whatever it holds: 0 for unset numbers and Nothing for unset
    ''' strings, arrays and range objects.
    ''' </summary>
    Private fvaluestringField As String
    
    Private fvalueintField As Integer
    
    ''' <summary>
    ''' Single precision applies, so a value like 0.1 is stored as the nearest binary float rather
    ''' than exactly.
    ''' </summary>
    Private fvaluefloatField As Single
    
    ''' <summary>
    ''' Declared with DataType base64Binary, so the bytes travel as base64 text: 3 bytes become 4
    ''' characters, and 10 bytes become 16 characters including padding.
    ''' </summary>
    Private fvalueimageField() As Byte
    
    ''' <summary>
    ''' Single has a 24-bit significand, so not every whole number above 16777216 can be
    ''' represented: assigning 16777217 stores 16777216.
    ''' </summary>
    Private fvaluedatetimeField As Single
    
    ''' <summary>
    ''' The date is held as text and is never parsed or checked here.
    ''' </summary>
    Private fvaluedateField As String
    
    ''' <summary>
    ''' The three range fields are class references that start as Nothing. Reading a bound such as
    ''' fvaluerangeint.fvaluerangeintmin before assigning a range object throws
    ''' NullReferenceException.
    ''' </summary>
    Private fvaluerangeintField As RangeIntValueStruct
    
    Private fvaluerangefloatField As RangeFloatValueStruct
    
    Private fvaluerangedateField As RangeDateValueStruct
    
    '''<remarks/>
    Public Property fid() As Integer
        Get
            Return Me.fidField
        End Get
        Set
            Me.fidField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("fvalue-string")>  _
    Public Property fvaluestring() As String
        Get
            Return Me.fvaluestringField
        End Get
        Set
            Me.fvaluestringField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("fvalue-int")>  _
    Public Property fvalueint() As Integer
        Get
            Return Me.fvalueintField
        End Get
        Set
            Me.fvalueintField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("fvalue-float")>  _
    Public Property fvaluefloat() As Single
        Get
            Return Me.fvaluefloatField
        End Get
        Set
            Me.fvaluefloatField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("fvalue-image", DataType:="base64Binary")>  _
    Public Property fvalueimage() As Byte()
        Get
            ' Returns the stored byte array itself, not a copy, so writing into the result changes
            ' the image held by this instance.
            Return Me.fvalueimageField
        End Get
        Set
            Me.fvalueimageField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("fvalue-datetime")>  _
    Public Property fvaluedatetime() As Single
        Get
            Return Me.fvaluedatetimeField
        End Get
        Set
            Me.fvaluedatetimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("fvalue-date")>  _
    Public Property fvaluedate() As String
        Get
            Return Me.fvaluedateField
        End Get
        Set
            Me.fvaluedateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("fvalue-range-int")>  _
    Public Property fvaluerangeint() As RangeIntValueStruct
        Get
            Return Me.fvaluerangeintField
        End Get
        Set
            Me.fvaluerangeintField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("fvalue-range-float")>  _
    Public Property fvaluerangefloat() As RangeFloatValueStruct
        Get
            Return Me.fvaluerangefloatField
        End Get
        Set
            Me.fvaluerangefloatField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("fvalue-range-date")>  _
    Public Property fvaluerangedate() As RangeDateValueStruct
        Get
            Return Me.fvaluerangedateField
        End Get
        Set
            Me.fvaluerangedateField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Partial Public Class FilledPostBuyFormsStruct
    
    ''' <summary>
    ''' Each transaction id is a 64-bit Long. The array may be Nothing or empty, and nothing removes
    ''' duplicate ids.
    ''' </summary>
    Private transactionidsField() As Long
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("transaction-ids")>  _
    Public Property transactionids() As Long()
        Get
            Return Me.transactionidsField
        End Get
        Set
            Me.transactionidsField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Partial Public Class ItemGetImage
    
    ''' <summary>
    ''' Both the item id and the seller id are Long here, so seller ids from this class can exceed
    ''' the Integer range of user ids in FeedbackList and FeedbackManyStruct.
    ''' </summary>
    Private itidField As Long
    
    Private itselleridField As Long
    
    ''' <summary>
    ''' No code ties this count to any array or image data; it is stored exactly as received,
    ''' including 0 or negative values.
    ''' </summary>
    Private itfotocountField As Integer
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("it-id")>  _
    Public Property itid() As Long
        Get
            Return Me.itidField
        End Get
        Set
            Me.itidField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("it-seller-id")>  _
    Public Property itsellerid() As Long
        Get
            Return Me.itselleridField
        End Get
        Set
            Me.itselleridField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("it-foto-count")>  _
    Public Property itfotocount() As Integer
        Get
            Return Me.itfotocountField
        End Get
        Set
            Me.itfotocountField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Partial Public Class ItemTemplateListStruct
    
    ''' <summary>
    ''' The template id uses the same element name and Integer type as
    ''' CreatedItemTemplateStruct.itemtemplateid.
    ''' </summary>
    Private itemtemplateidField As Integer
    
    Private itemtemplatenameField As String
    
    ''' <summary>
    ''' Each element is a full FieldsValue, so serializing a template also walks every nested range
    ''' object inside those values.
    ''' </summary>
    Private itemtemplatefieldsField() As FieldsValue
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-template-id")>  _
    Public Property itemtemplateid() As Integer
        Get
            Return Me.itemtemplateidField
        End Get
        Set
            Me.itemtemplateidField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-template-name")>  _
    Public Property itemtemplatename() As String
        Get
            Return Me.itemtemplatenameField
        End Get
        Set
            Me.itemtemplatenameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-template-fields")>  _
    Public Property itemtemplatefields() As FieldsValue()
        Get
            Return Me.itemtemplatefieldsField
        End Get
        Set
            Me.itemtemplatefieldsField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Partial Public Class ItemTemplatesStruct
    
    ''' <summary>
    ''' The list and the incorrect ids are independent arrays. Nothing here keeps an id out of both,
    ''' checks their lengths, or treats Nothing differently from an empty array.
    ''' </summary>
    Private itemtemplatelistField() As ItemTemplateListStruct
    
    ''' <summary>
    ''' Plain Integer ids with no link back to any ItemTemplateListStruct; duplicates are kept as
    ''' given.
    ''' </summary>
    Private itemtemplateincorrectidsField() As Integer
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("item-template-list")>  _
    Public Property itemtemplatelist() As ItemTemplateListStruct()
        Get
            Return Me.itemtemplatelistField
        End Get
        Set
            Me.itemtemplatelistField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Partial Public Class RangeDateValueStruct
    
    ''' <summary>
    ''' Both bounds are Strings, and no parsing or comparison happens here, so a minimum later than
    ''' the maximum, or text that is not a date, is stored unchanged.
    ''' </summary>
    Private fvaluerangedateminField As String
    
    Private fvaluerangedatemaxField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("fvalue-range-date-min")>  _
    Public Property fvaluerangedatemin() As String
        Get
            Return Me.fvaluerangedateminField
        End Get
        Set
            Me.fvaluerangedateminField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("fvalue-range-date-max")>  _
    Public Property fvaluerangedatemax() As String
        Get
            Return Me.fvaluerangedatemaxField
        End Get
        Set
            Me.fvaluerangedatemaxField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Partial Public Class RangeFloatValueStruct
    
    ''' <summary>
    ''' Neither setter compares the two bounds, so a minimum of 5.5 with a maximum of 2.0 is kept
    ''' exactly as assigned.
    ''' </summary>
    Private fvaluerangefloatminField As Single
    
    Private fvaluerangefloatmaxField As Single
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("fvalue-range-float-min")>  _
    Public Property fvaluerangefloatmin() As Single
        Get
            Return Me.fvaluerangefloatminField
        End Get
        Set
            Me.fvaluerangefloatminField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("fvalue-range-float-max")>  _
    Public Property fvaluerangefloatmax() As Single
        Get
            Return Me.fvaluerangefloatmaxField
        End Get
        Set
            Me.fvaluerangefloatmaxField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Partial Public Class RangeIntValueStruct
    
    ''' <summary>
    ''' As with the other range classes, no ordering is enforced: a minimum of 10 with a maximum of
    ''' 3 passes through unchanged, and equal bounds are allowed.
    ''' </summary>
    Private fvaluerangeintminField As Integer
    
    Private fvaluerangeintmaxField As Integer
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("fvalue-range-int-min")>  _
    Public Property fvaluerangeintmin() As Integer
        Get
            Return Me.fvaluerangeintminField
        End Get
        Set
            Me.fvaluerangeintminField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("fvalue-range-int-max")>  _
    Public Property fvaluerangeintmax() As Integer
        Get
            Return Me.fvaluerangeintmaxField
        End Get
        Set
            Me.fvaluerangeintmaxField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Partial Public Class SellRatingEstimationStruct
    
    ''' <summary>
    ''' Each instance is one element of FeedbackManyStruct.ferating. Its three Integers are
    ''' independent and stored verbatim.
    ''' </summary>
    Private sellratinggroupidField As Integer
    
    ''' <summary>
    ''' No range check is applied, so an estimation of 0, a negative number or a large value is kept
    ''' as given and serialized unchanged.
    ''' </summary>
    Private sellratinggroupestimationField As Integer
    
    ''' <summary>
    ''' The reason id is not checked against sellratinggroupid. Any combination of the two is
    ''' accepted, and a reason of 0 is stored like any other value.
    ''' </summary>
    Private sellratingreasonidField As Integer
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("sell-rating-group-id")>  _
    Public Property sellratinggroupid() As Integer
        Get
            Return Me.sellratinggroupidField
        End Get
        Set
            Me.sellratinggroupidField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("sell-rating-group-estimation")>  _
    Public Property sellratinggroupestimation() As Integer
        Get
            Return Me.sellratinggroupestimationField
        End Get
        Set
            Me.sellratinggroupestimationField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute("sell-rating-reason-id")>  _
    Public Property sellratingreasonid() As Integer
        Get
            Return Me.sellratingreasonidField
        End Get
        Set
            Me.sellratingreasonidField = value
        End Set
    End Property
End Class
