' Describes one sell-form field in twenty SOAP-encoded values, mixing Integer codes, numeric
' settings and descriptive strings. Every property is a bare wrapper over its backing field, so
' the XmlSerializer sets each value as it reads the matching element, and nothing is derived,
' ordered or validated here. Numeric codes stay plain Integers with no enumeration, and fields
' whose elements are absent keep 0 or Nothing. Instances make up the array held by
' SellFormFieldsForCategoryStruct.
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
Partial Public Class SellFormType
    
    ''' <summary>
    ''' An Integer id; this class does not enforce uniqueness across an array of these.
    ''' </summary>
    Private sellformidField As Integer
    
    Private sellformtitleField As String
    
    Private sellformcatField As Integer
    
    ''' <summary>
    ''' The type, result-type, default-value and option values are plain Integers. Their meanings
    ''' are not defined here, so any Integer round-trips unchanged.
    ''' </summary>
    Private sellformtypeField As Integer
    
    Private sellformrestypeField As Integer
    
    Private sellformdefvalueField As Integer
    
    Private sellformoptField As Integer
    
    ''' <summary>
    ''' Position is only stored. The class does not sort instances by it, so any ordering must be
    ''' applied by whoever reads the array.
    ''' </summary>
    Private sellformposField As Integer
    
    ''' <summary>
    ''' An Integer with no lower bound, so 0 and negative numbers are accepted as given.
    ''' </summary>
    Private sellformlengthField As Integer
    
    ''' <summary>
    ''' Minimum and maximum are strings, not numbers, so comparing them needs explicit parsing: as
    ''' text "9" sorts after "10", although 9 is the smaller number.
    ''' </summary>
    Private sellminvalueField As String
    
    Private sellmaxvalueField As String
    
    ''' <summary>
    ''' The form description and the field description are stored independently of each other.
    ''' </summary>
    Private sellformdescField As String
    
    ''' <summary>
    ''' All option values arrive as one string, and this class does no splitting of it.
    ''' </summary>
    Private sellformoptsvaluesField As String
    
    Private sellformfielddescField As String
    
    ''' <summary>
    ''' Parameter id and parameter values are held separately from the sell-form id, with no check
    ''' that they agree.
    ''' </summary>
    Private sellformparamidField As Integer
    
    Private sellformparamvaluesField As String
    
    ''' <summary>
    ''' Parent id and parent value link this field to another field only by number and text; the
    ''' class holds no reference to a parent SellFormType object.
    ''' </summary>
    Private sellformparentidField As Integer
    
    Private sellformparentvalueField As String
    
    ''' <summary>
    ''' Free text, stored as received.
    ''' </summary>
    Private sellformunitField As String
    
    ''' <summary>
    ''' This is a separate element from sell-form-opt above. The two wire names differ only by a
    ''' suffix, so editing either attribute string risks mapping a value to the wrong element.
    ''' </summary>
    Private sellformoptionsField As Integer
    
    ''' <summary>
    ''' Each SoapElementAttribute string must match the hyphenated element name exactly; the
    ''' property name itself is never sent.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("sell-form-id")>  _
    Public Property sellformid() As Integer
        Get
            Return Me.sellformidField
        End Get
        Set
            Me.sellformidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("sell-form-title")>  _
    Public Property sellformtitle() As String
        Get
            Return Me.sellformtitleField
        End Get
        Set
            Me.sellformtitleField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("sell-form-cat")>  _
    Public Property sellformcat() As Integer
        Get
            Return Me.sellformcatField
        End Get
        Set
            Me.sellformcatField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("sell-form-type")>  _
    Public Property sellformtype() As Integer
        Get
            Return Me.sellformtypeField
        End Get
        Set
            Me.sellformtypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("sell-form-res-type")>  _
    Public Property sellformrestype() As Integer
        Get
            Return Me.sellformrestypeField
        End Get
        Set
            Me.sellformrestypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("sell-form-def-value")>  _
    Public Property sellformdefvalue() As Integer
        Get
            Return Me.sellformdefvalueField
        End Get
        Set
            Me.sellformdefvalueField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("sell-form-opt")>  _
    Public Property sellformopt() As Integer
        Get
            Return Me.sellformoptField
        End Get
        Set
            Me.sellformoptField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("sell-form-pos")>  _
    Public Property sellformpos() As Integer
        Get
            Return Me.sellformposField
        End Get
        Set
            Me.sellformposField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("sell-form-length")>  _
    Public Property sellformlength() As Integer
        Get
            Return Me.sellformlengthField
        End Get
        Set
            Me.sellformlengthField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("sell-min-value")>  _
    Public Property sellminvalue() As String
        Get
            Return Me.sellminvalueField
        End Get
        Set
            Me.sellminvalueField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("sell-max-value")>  _
    Public Property sellmaxvalue() As String
        Get
            Return Me.sellmaxvalueField
        End Get
        Set
            Me.sellmaxvalueField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("sell-form-desc")>  _
    Public Property sellformdesc() As String
        Get
            Return Me.sellformdescField
        End Get
        Set
            Me.sellformdescField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("sell-form-opts-values")>  _
    Public Property sellformoptsvalues() As String
        Get
            Return Me.sellformoptsvaluesField
        End Get
        Set
            Me.sellformoptsvaluesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("sell-form-field-desc")>  _
    Public Property sellformfielddesc() As String
        Get
            Return Me.sellformfielddescField
        End Get
        Set
            Me.sellformfielddescField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("sell-form-param-id")>  _
    Public Property sellformparamid() As Integer
        Get
            Return Me.sellformparamidField
        End Get
        Set
            Me.sellformparamidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("sell-form-param-values")>  _
    Public Property sellformparamvalues() As String
        Get
            Return Me.sellformparamvaluesField
        End Get
        Set
            Me.sellformparamvaluesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("sell-form-parent-id")>  _
    Public Property sellformparentid() As Integer
        Get
            Return Me.sellformparentidField
        End Get
        Set
            Me.sellformparentidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("sell-form-parent-value")>  _
    Public Property sellformparentvalue() As String
        Get
            Return Me.sellformparentvalueField
        End Get
        Set
            Me.sellformparentvalueField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("sell-form-unit")>  _
    Public Property sellformunit() As String
        Get
            Return Me.sellformunitField
        End Get
        Set
            Me.sellformunitField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("sell-form-options")>  _
    Public Property sellformoptions() As Integer
        Get
            Return Me.sellformoptionsField
        End Get
        Set
            Me.sellformoptionsField = value
        End Set
    End Property
End Class
