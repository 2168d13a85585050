' Holds one rating reason as an Integer id and a title string for SOAP-encoded exchange. It is the
' element type of the reasons array in SellRatingInfoStruct.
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
Partial Public Class SellRatingReasonStruct
    
    ''' <summary>
    ''' Defaults to 0 when the element is missing, which this class cannot tell apart from a real id
    ''' of 0.
    ''' </summary>
    Private sellratingreasonidField As Integer
    
    ''' <summary>
    ''' Nothing until set or deserialized.
    ''' </summary>
    Private sellratingreasontitleField As String
    
    ''' <summary>
    ''' The element names use a sell-rating-reason prefix, distinct from the sell-rating-group
    ''' prefix on the enclosing group.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("sell-rating-reason-id")>  _
    Public Property sellratingreasonid() As Integer
        Get
            Return Me.sellratingreasonidField
        End Get
        Set
            Me.sellratingreasonidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("sell-rating-reason-title")>  _
    Public Property sellratingreasontitle() As String
        Get
            Return Me.sellratingreasontitleField
        End Get
        Set
            Me.sellratingreasontitleField = value
        End Set
    End Property
End Class
