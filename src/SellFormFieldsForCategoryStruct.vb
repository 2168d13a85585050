' Bundles a list of SellFormType field descriptions with a Long version key and a string component
' value, all read and written as SOAP-encoded elements through plain property accessors. The class
' never compares or updates the version key itself; it only carries whatever value was set or
' deserialized.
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
Partial Public Class SellFormFieldsForCategoryStruct
    
    ''' <summary>
    ''' The getter returns this same array reference, so editing its elements changes this object's
    ''' list. It is Nothing until assigned.
    ''' </summary>
    Private sellformfieldslistField() As SellFormType
    
    Private sellformfieldsversionkeyField As Long
    
    ''' <summary>
    ''' Kept as an opaque string that this class never parses.
    ''' </summary>
    Private sellformfieldscomponentvalueField As String
    
    <System.Xml.Serialization.SoapElementAttribute("sell-form-fields-list")>  _
    Public Property sellformfieldslist() As SellFormType()
        Get
            Return Me.sellformfieldslistField
        End Get
        Set
            Me.sellformfieldslistField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("sell-form-fields-version-key")>  _
    Public Property sellformfieldsversionkey() As Long
        Get
            Return Me.sellformfieldsversionkeyField
        End Get
        Set
            Me.sellformfieldsversionkeyField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("sell-form-fields-component-value")>  _
    Public Property sellformfieldscomponentvalue() As String
        Get
            Return Me.sellformfieldscomponentvalueField
        End Get
        Set
            Me.sellformfieldscomponentvalueField = value
        End Set
    End Property
End Class
