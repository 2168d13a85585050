' Holds one service-information category as an Integer id and a name string, exchanged as
' SOAP-encoded elements through plain accessors.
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
Partial Public Class ServiceInfoCatStruct
    
    ''' <summary>
    ''' Uses the same an-cat-id element name and Integer type as ServiceInfoStruct.ancatid, so the
    ''' two values can be compared directly without conversion.
    ''' </summary>
    Private ancatidField As Integer
    
    ''' <summary>
    ''' Nothing until set or deserialized.
    ''' </summary>
    Private ancatnameField As String
    
    <System.Xml.Serialization.SoapElementAttribute("an-cat-id")>  _
    Public Property ancatid() As Integer
        Get
            Return Me.ancatidField
        End Get
        Set
            Me.ancatidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("an-cat-name")>  _
    Public Property ancatname() As String
        Get
            Return Me.ancatnameField
        End Get
        Set
            Me.ancatnameField = value
        End Set
    End Property
End Class
