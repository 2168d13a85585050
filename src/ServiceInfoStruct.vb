' Carries one service-information entry as Integer ids, a title, a body held as raw bytes, a
' country id and a Long date, all read and written by the XmlSerializer as SOAP-encoded elements.
' The body is the only binary member. Its base64 DataType makes the serializer convert between the
' byte array and base64 text, so the class itself never encodes or decodes anything.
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
Partial Public Class ServiceInfoStruct
    
    Private anitidField As Integer
    
    Private ancatidField As Integer
    
    Private anittitleField As String
    
    ''' <summary>
    ''' Raw bytes with no text encoding applied here, so turning them into a string requires the
    ''' caller to choose an encoding.
    ''' </summary>
    Private anitbodyField() As Byte
    
    Private countryidField As Integer
    
    ''' <summary>
    ''' The date is kept as a raw Long, with no conversion in this class.
    ''' </summary>
    Private anitdateField As Long
    
    <System.Xml.Serialization.SoapElementAttribute("an-it-id")>  _
    Public Property anitid() As Integer
        Get
            Return Me.anitidField
        End Get
        Set
            Me.anitidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("an-cat-id")>  _
    Public Property ancatid() As Integer
        Get
            Return Me.ancatidField
        End Get
        Set
            Me.ancatidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("an-it-title")>  _
    Public Property anittitle() As String
        Get
            Return Me.anittitleField
        End Get
        Set
            Me.anittitleField = value
        End Set
    End Property
    
    ''' <summary>
    ''' On the wire the bytes become base64 text, where every 3 bytes produce 4 characters, so a
    ''' 300-byte body is sent as 400 characters.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("an-it-body", DataType:="base64Binary")>  _
    Public Property anitbody() As Byte()
        Get
            Return Me.anitbodyField
        End Get
        Set
            Me.anitbodyField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("country-id")>  _
    Public Property countryid() As Integer
        Get
            Return Me.countryidField
        End Get
        Set
            Me.countryidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("an-it-date")>  _
    Public Property anitdate() As Long
        Get
            Return Me.anitdateField
        End Get
        Set
            Me.anitdateField = value
        End Set
    End Property
End Class
