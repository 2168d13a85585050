' Holds a from/to pair of Integers for a shipment time range. It is nested inside
' ShipmentDataStruct and serialized as SOAP-encoded elements through plain accessors.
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
Partial Public Class ShipmentTimeStruct
    
    ''' <summary>
    ''' Nothing keeps the from value at or below the to value: a pair such as 5 and 2 is stored
    ''' unchanged, so callers that rely on the order must test it.
    ''' </summary>
    Private shipmenttimefromField As Integer
    
    Private shipmenttimetoField As Integer
    
    <System.Xml.Serialization.SoapElementAttribute("shipment-time-from")>  _
    Public Property shipmenttimefrom() As Integer
        Get
            Return Me.shipmenttimefromField
        End Get
        Set
            Me.shipmenttimefromField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("shipment-time-to")>  _
    Public Property shipmenttimeto() As Integer
        Get
            Return Me.shipmenttimetoField
        End Get
        Set
            Me.shipmenttimetoField = value
        End Set
    End Property
End Class
