' Holds two separate arrays of ShipmentPaymentInfoStruct, one under the -pza element name and one
' under -non-pza. The XmlSerializer reads and writes each as its own SOAP-encoded element. The
' class does not merge, compare or de-duplicate the two lists.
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
Partial Public Class SellerPaymentInfoStruct
    
    ''' <summary>
    ''' Either array may be Nothing or empty independently of the other. Each getter returns the
    ''' stored array itself.
    ''' </summary>
    Private shipmentpaymentinfopzaField() As ShipmentPaymentInfoStruct
    
    Private shipmentpaymentinfononpzaField() As ShipmentPaymentInfoStruct
    
    <System.Xml.Serialization.SoapElementAttribute("shipment-payment-info-pza")>  _
    Public Property shipmentpaymentinfopza() As ShipmentPaymentInfoStruct()
        Get
            Return Me.shipmentpaymentinfopzaField
        End Get
        Set
            Me.shipmentpaymentinfopzaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The two element names differ only by the non- part, so this string must stay exact.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("shipment-payment-info-non-pza")>  _
    Public Property shipmentpaymentinfononpza() As ShipmentPaymentInfoStruct()
        Get
            Return Me.shipmentpaymentinfononpzaField
        End Get
        Set
            Me.shipmentpaymentinfononpzaField = value
        End Set
    End Property
End Class
