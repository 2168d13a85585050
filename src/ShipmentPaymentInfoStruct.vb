' Records one shipment payment as an id, a name, a Single amount, an Integer payment type and the
' array of Long item ids it covers. The XmlSerializer reads and writes these as SOAP-encoded
' elements. Instances fill the two arrays of SellerPaymentInfoStruct. The class keeps the amount
' and the item list side by side without checking one against the other.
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
Partial Public Class ShipmentPaymentInfoStruct
    
    Private shipmentidField As Integer
    
    Private shipmentnameField As String
    
    ''' <summary>
    ''' Single, so an amount such as 12.30 is stored only approximately, and adding many amounts can
    ''' build up small rounding errors.
    ''' </summary>
    Private shipmentamountField As Single
    
    Private shipmentpaymenttypeField As Integer
    
    ''' <summary>
    ''' Long ids, matching the Long item ids in RelatedItemStruct. The getter returns this same
    ''' array, and duplicates or an empty array are stored as given.
    ''' </summary>
    Private shipmentitemidsField() As Long
    
    <System.Xml.Serialization.SoapElementAttribute("shipment-id")>  _
    Public Property shipmentid() As Integer
        Get
            Return Me.shipmentidField
        End Get
        Set
            Me.shipmentidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("shipment-name")>  _
    Public Property shipmentname() As String
        Get
            Return Me.shipmentnameField
        End Get
        Set
            Me.shipmentnameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("shipment-amount")>  _
    Public Property shipmentamount() As Single
        Get
            Return Me.shipmentamountField
        End Get
        Set
            Me.shipmentamountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("shipment-payment-type")>  _
    Public Property shipmentpaymenttype() As Integer
        Get
            Return Me.shipmentpaymenttypeField
        End Get
        Set
            Me.shipmentpaymenttypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("shipment-item-ids")>  _
    Public Property shipmentitemids() As Long()
        Get
            Return Me.shipmentitemidsField
        End Get
        Set
            Me.shipmentitemidsField = value
        End Set
    End Property
End Class
