' Maps an Integer reason id to a reason name string for SOAP-encoded XmlSerializer exchange. The
' getters and setters only forward to the private fields.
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
Partial Public Class RefundReasonStruct
    
    Private refundreasonidField As Integer
    
    ''' <summary>
    ''' Nothing until set or deserialized, so code that reads the name should allow for that before
    ''' calling string methods on it.
    ''' </summary>
    Private refundreasonnameField As String
    
    ''' <summary>
    ''' DebuggerStepThrough on the class makes the debugger step over these accessors instead of
    ''' into them.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("refund-reason-id")>  _
    Public Property refundreasonid() As Integer
        Get
            Return Me.refundreasonidField
        End Get
        Set
            Me.refundreasonidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("refund-reason-name")>  _
    Public Property refundreasonname() As String
        Get
            Return Me.refundreasonnameField
        End Get
        Set
            Me.refundreasonnameField = value
        End Set
    End Property
End Class
