' Holds only the key pair, a Long item-id and an Integer buyer-id, for SOAP-encoded XmlSerializer
' exchange. The properties just store and return the fields.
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
Partial Public Class RefundFormStatusStruct
    
    Private itemidField As Long
    
    ''' <summary>
    ''' Integer, so under Option Strict a Long id must be converted explicitly with CInt, which
    ''' throws OverflowException above 2,147,483,647.
    ''' </summary>
    Private buyeridField As Integer
    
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
End Class
