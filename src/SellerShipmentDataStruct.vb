' Ties an Integer seller id to one SellerPaymentInfoStruct, which in turn holds the shipment
' payment arrays. Instances are collected in RelatedItemsShipmentDataStruct, giving the nesting
' seller list, seller, payment info, shipment entries.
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
Partial Public Class SellerShipmentDataStruct
    
    ''' <summary>
    ''' Integer, narrower than the Long seller id in RelatedItemStruct.
    ''' </summary>
    Private selleridField As Integer
    
    ''' <summary>
    ''' A single nested object, not an array. It is Nothing until set, so reading its arrays needs a
    ''' check first.
    ''' </summary>
    Private sellerpaymentinfoField As SellerPaymentInfoStruct
    
    <System.Xml.Serialization.SoapElementAttribute("seller-id")>  _
    Public Property sellerid() As Integer
        Get
            Return Me.selleridField
        End Get
        Set
            Me.selleridField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("seller-payment-info")>  _
    Public Property sellerpaymentinfo() As SellerPaymentInfoStruct
        Get
            Return Me.sellerpaymentinfoField
        End Get
        Set
            Me.sellerpaymentinfoField = value
        End Set
    End Property
End Class
