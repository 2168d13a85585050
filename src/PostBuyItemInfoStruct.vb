' Holds an item-id and an item-post-buy-form-info value, which the XmlSerializer reads and writes
' as SOAP-encoded elements in the namespace set on the class. Each property only forwards to its
' private backing field, so nothing is checked or converted here.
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
Partial Public Class PostBuyItemInfoStruct
    
    ''' <summary>
    ''' Long, so ids above Integer.MaxValue (2,147,483,647) still fit. The value stays 0 until the
    ''' setter runs.
    ''' </summary>
    Private itemidField As Long
    
    Private itempostbuyforminfoField As Integer
    
    <System.Xml.Serialization.SoapElementAttribute("item-id")>  _
    Public Property itemid() As Long
        Get
            Return Me.itemidField
        End Get
        Set
            Me.itemidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("item-post-buy-form-info")>  _
    Public Property itempostbuyforminfo() As Integer
        Get
            Return Me.itempostbuyforminfoField
        End Get
        Set
            Me.itempostbuyforminfoField = value
        End Set
    End Property
End Class
