' Describes one template with an Integer id, a name and two byte arrays for the thumbnail and the
' description images. The XmlSerializer converts the arrays to and from base64 text as
' SOAP-encoded elements. The arrays are stored and returned by reference, with no size limit or
' format check.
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
Partial Public Class TemplateInfoType
    
    Private templateidField As Integer
    
    Private templatenameField As String
    
    ''' <summary>
    ''' Raw bytes; this class attaches no image format, so callers must interpret the content
    ''' themselves.
    ''' </summary>
    Private templatethumbField() As Byte
    
    ''' <summary>
    ''' Separate from the thumbnail. It may be Nothing while the thumbnail is set, or the other way
    ''' round.
    ''' </summary>
    Private templatedescimagesField() As Byte
    
    <System.Xml.Serialization.SoapElementAttribute("template-id")>  _
    Public Property templateid() As Integer
        Get
            Return Me.templateidField
        End Get
        Set
            Me.templateidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("template-name")>  _
    Public Property templatename() As String
        Get
            Return Me.templatenameField
        End Get
        Set
            Me.templatenameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' base64Binary turns every 3 bytes into 4 characters, so a 6,000-byte thumbnail travels as
    ''' 8,000 characters.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("template-thumb", DataType:="base64Binary")>  _
    Public Property templatethumb() As Byte()
        Get
            Return Me.templatethumbField
        End Get
        Set
            Me.templatethumbField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("template-desc-images", DataType:="base64Binary")>  _
    Public Property templatedescimages() As Byte()
        Get
            Return Me.templatedescimagesField
        End Get
        Set
            Me.templatedescimagesField = value
        End Set
    End Property
End Class
