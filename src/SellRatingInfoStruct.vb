' Groups SellRatingReasonStruct entries under an Integer group id and a group title, forming a
' two-level structure. The XmlSerializer reads and writes it as nested SOAP-encoded elements. The
' property accessors only store and return the fields.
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
Partial Public Class SellRatingInfoStruct
    
    ''' <summary>
    ''' The group id is separate from each reason's own id, and no link between them is checked.
    ''' </summary>
    Private sellratinggroupidField As Integer
    
    Private sellratinggrouptitleField As String
    
    ''' <summary>
    ''' A nested array of reasons. The getter returns the stored reference itself, and it is Nothing
    ''' when never set, so code iterating it should check for Nothing first.
    ''' </summary>
    Private sellratingreasonsField() As SellRatingReasonStruct
    
    <System.Xml.Serialization.SoapElementAttribute("sell-rating-group-id")>  _
    Public Property sellratinggroupid() As Integer
        Get
            Return Me.sellratinggroupidField
        End Get
        Set
            Me.sellratinggroupidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("sell-rating-group-title")>  _
    Public Property sellratinggrouptitle() As String
        Get
            Return Me.sellratinggrouptitleField
        End Get
        Set
            Me.sellratinggrouptitleField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("sell-rating-reasons")>  _
    Public Property sellratingreasons() As SellRatingReasonStruct()
        Get
            Return Me.sellratingreasonsField
        End Get
        Set
            Me.sellratingreasonsField = value
        End Set
    End Property
End Class
