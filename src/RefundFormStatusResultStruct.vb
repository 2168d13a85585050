' Pairs an item id and a buyer id with an Integer refund-form status, serialized by the
' XmlSerializer as SOAP-encoded elements. It repeats the two keys of RefundFormStatusStruct and
' adds the status, and each property simply passes through to its backing field.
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
Partial Public Class RefundFormStatusResultStruct
    
    ''' <summary>
    ''' Uses the same element name and Long type as the item id in RefundFormStatusStruct.
    ''' </summary>
    Private itemidField As Long
    
    Private buyeridField As Integer
    
    ''' <summary>
    ''' No enumeration is applied, so any Integer round-trips unchanged, and an absent element
    ''' leaves 0.
    ''' </summary>
    Private refundformstatusField As Integer
    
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
    
    <System.Xml.Serialization.SoapElementAttribute("refund-form-status")>  _
    Public Property refundformstatus() As Integer
        Get
            Return Me.refundformstatusField
        End Get
        Set
            Me.refundformstatusField = value
        End Set
    End Property
End Class
