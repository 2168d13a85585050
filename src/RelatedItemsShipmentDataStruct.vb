' Wraps an array of SellerShipmentDataStruct entries as one SOAP-encoded element. The property
' hands back the very array it stores, so changes made through the returned array are seen by this
' object.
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
Partial Public Class RelatedItemsShipmentDataStruct
    
    ''' <summary>
    ''' Nothing until assigned or deserialized, so loops over it need a null check first.
    ''' </summary>
    Private sellershipmentdataField() As SellerShipmentDataStruct
    
    <System.Xml.Serialization.SoapElementAttribute("seller-shipment-data")>  _
    Public Property sellershipmentdata() As SellerShipmentDataStruct()
        Get
            Return Me.sellershipmentdataField
        End Get
        Set
            Me.sellershipmentdataField = value
        End Set
    End Property
End Class
