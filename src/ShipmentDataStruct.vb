' Describes one shipment option with an Integer id, a name, an Integer type code and a nested
' ShipmentTimeStruct, all serialized as SOAP-encoded elements. The time range is a separate
' object, so the XmlSerializer writes it as a nested element, and reading it back creates a new
' ShipmentTimeStruct instance.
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
Partial Public Class ShipmentDataStruct
    
    ''' <summary>
    ''' Uses the same shipment-id element name and Integer type as ShipmentPaymentInfoStruct.
    ''' </summary>
    Private shipmentidField As Integer
    
    Private shipmentnameField As String
    
    ''' <summary>
    ''' No enumeration constrains this type code.
    ''' </summary>
    Private shipmenttypeField As Integer
    
    ''' <summary>
    ''' A reference to the nested time range. It is Nothing until assigned, so
    ''' shipmenttime.shipmenttimefrom throws NullReferenceException when no time was set.
    ''' </summary>
    Private shipmenttimeField As ShipmentTimeStruct
    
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
    
    <System.Xml.Serialization.SoapElementAttribute("shipment-type")>  _
    Public Property shipmenttype() As Integer
        Get
            Return Me.shipmenttypeField
        End Get
        Set
            Me.shipmenttypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("shipment-time")>  _
    Public Property shipmenttime() As ShipmentTimeStruct
        Get
            Return Me.shipmenttimeField
        End Get
        Set
            Me.shipmenttimeField = value
        End Set
    End Property
End Class
