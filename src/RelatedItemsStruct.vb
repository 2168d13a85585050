' Combines an array of RelatedItemStruct records with one Single amount for SOAP-encoded exchange.
' The array and the amount are stored independently, so the amount is never recomputed from the
' items.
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
Partial Public Class RelatedItemsStruct
    
    Private relateditemsinfoField() As RelatedItemStruct
    
    ''' <summary>
    ''' Single, so a total such as 10.1 is kept only approximately, and comparing it with a sum of
    ''' item values should allow a small tolerance.
    ''' </summary>
    Private relateditemsamountField As Single
    
    <System.Xml.Serialization.SoapElementAttribute("related-items-info")>  _
    Public Property relateditemsinfo() As RelatedItemStruct()
        Get
            Return Me.relateditemsinfoField
        End Get
        Set
            Me.relateditemsinfoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("related-items-amount")>  _
    Public Property relateditemsamount() As Single
        Get
            Return Me.relateditemsamountField
        End Get
        Set
            Me.relateditemsamountField = value
        End Set
    End Property
End Class
