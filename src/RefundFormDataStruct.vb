' Carries one refund-form record between the SOAP service and the program. When a response is
' read, the XmlSerializer fills each private field through its property setter; when a request is
' written, it reads each field back through the getter. The properties add no checks, so strings
' may be Nothing and numbers keep their default 0 when an element is absent. The strings in the
' attributes, not the property names, decide what matches on the wire.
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
Partial Public Class RefundFormDataStruct
    
    ''' <summary>
    ''' Long, while the buyer id is Integer, so the two ids accept different ranges: an item id of
    ''' 3,000,000,000 fits here but would overflow an Integer.
    ''' </summary>
    Private refformitidField As Long
    
    Private refformitnameField As String
    
    ''' <summary>
    ''' Kept as a raw Long with no date conversion in this class, so how the ending time and buy
    ''' date are read is left to the caller.
    ''' </summary>
    Private refformitendingtimeField As Long
    
    Private refformbuyeridField As Integer
    
    Private refformbuyerloginField As String
    
    ''' <summary>
    ''' Stored as given, with no format check on assignment.
    ''' </summary>
    Private refformbuyeremailField As String
    
    Private refformbuydateField As Long
    
    Private refformreasonidField As Integer
    
    Private refformitquantitysoldField As Integer
    
    ''' <summary>
    ''' An Integer rather than a Boolean, so any number can be stored, not only 0 and 1.
    ''' </summary>
    Private refformremindersentField As Integer
    
    ''' <summary>
    ''' The string in SoapElementAttribute is the wire name. Renaming the property leaves
    ''' serialization unchanged, but editing this string stops the element from matching.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("ref-form-it-id")>  _
    Public Property refformitid() As Long
        Get
            Return Me.refformitidField
        End Get
        Set
            Me.refformitidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("ref-form-it-name")>  _
    Public Property refformitname() As String
        Get
            Return Me.refformitnameField
        End Get
        Set
            Me.refformitnameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("ref-form-it-ending-time")>  _
    Public Property refformitendingtime() As Long
        Get
            Return Me.refformitendingtimeField
        End Get
        Set
            Me.refformitendingtimeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("ref-form-buyer-id")>  _
    Public Property refformbuyerid() As Integer
        Get
            Return Me.refformbuyeridField
        End Get
        Set
            Me.refformbuyeridField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("ref-form-buyer-login")>  _
    Public Property refformbuyerlogin() As String
        Get
            Return Me.refformbuyerloginField
        End Get
        Set
            Me.refformbuyerloginField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("ref-form-buyer-email")>  _
    Public Property refformbuyeremail() As String
        Get
            Return Me.refformbuyeremailField
        End Get
        Set
            Me.refformbuyeremailField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("ref-form-buy-date")>  _
    Public Property refformbuydate() As Long
        Get
            Return Me.refformbuydateField
        End Get
        Set
            Me.refformbuydateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("ref-form-reason-id")>  _
    Public Property refformreasonid() As Integer
        Get
            Return Me.refformreasonidField
        End Get
        Set
            Me.refformreasonidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("ref-form-it-quantity-sold")>  _
    Public Property refformitquantitysold() As Integer
        Get
            Return Me.refformitquantitysoldField
        End Get
        Set
            Me.refformitquantitysoldField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("ref-form-reminder-sent")>  _
    Public Property refformremindersent() As Integer
        Get
            Return Me.refformremindersentField
        End Get
        Set
            Me.refformremindersentField = value
        End Set
    End Property
End Class
