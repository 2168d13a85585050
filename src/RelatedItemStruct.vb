' Describes one related item for SOAP-encoded exchange, combining identity, display text, money
' values, a count and seller data in ten fields. The XmlSerializer sets each field through its
' property when reading and reads it back when writing. Nothing is computed or validated here, so
' prices and counts stay exactly as they were set.
Option Explicit On
Option Strict On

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
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Partial Public Class RelatedItemStruct
    
    Private itemidField As Long
    
    Private itemtitleField As String
    
    ''' <summary>
    ''' Stored as a string, not as binary data, unlike the base64 byte arrays in TemplateInfoType.
    ''' </summary>
    Private itemthumbnailField As String
    
    ''' <summary>
    ''' Single holds about seven significant digits in binary, so a price such as 19.99 is stored
    ''' only approximately, and sums of many prices can drift by small fractions.
    ''' </summary>
    Private itempriceField As Single
    
    Private itemboughtcountField As Integer
    
    ''' <summary>
    ''' Also a Single, with the same rounding. No relation between this amount, the price and the
    ''' bought count is enforced.
    ''' </summary>
    Private itemamountField As Single
    
    Private itempaymenttypeField As Integer
    
    ''' <summary>
    ''' Long here, whereas SellerShipmentDataStruct keeps seller-id as an Integer. Copying this
    ''' value there under Option Strict needs CInt, which throws for values above 2,147,483,647.
    ''' </summary>
    Private itemselleridField As Long
    
    Private itemsellernameField As String
    
    ''' <summary>
    ''' An Integer code with no enumeration behind it here, so any value round-trips.
    ''' </summary>
    Private iteminvoiceinfoField As Integer
    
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
    
    <System.Xml.Serialization.SoapElementAttribute("item-thumbnail")>  _
    Public Property itemthumbnail() As String
        Get
            Return Me.itemthumbnailField
        End Get
        Set
            Me.itemthumbnailField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("item-price")>  _
    Public Property itemprice() As Single
        Get
            Return Me.itempriceField
        End Get
        Set
            Me.itempriceField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("item-bought-count")>  _
    Public Property itemboughtcount() As Integer
        Get
            Return Me.itemboughtcountField
        End Get
        Set
            Me.itemboughtcountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("item-amount")>  _
    Public Property itemamount() As Single
        Get
            Return Me.itemamountField
        End Get
        Set
            Me.itemamountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("item-payment-type")>  _
    Public Property itempaymenttype() As Integer
        Get
            Return Me.itempaymenttypeField
        End Get
        Set
            Me.itempaymenttypeField = value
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
    
    <System.Xml.Serialization.SoapElementAttribute("item-seller-name")>  _
    Public Property itemsellername() As String
        Get
            Return Me.itemsellernameField
        End Get
        Set
            Me.itemsellernameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("item-invoice-info")>  _
    Public Property iteminvoiceinfo() As Integer
        Get
            Return Me.iteminvoiceinfoField
        End Get
        Set
            Me.iteminvoiceinfoField = value
        End Set
    End Property
End Class
