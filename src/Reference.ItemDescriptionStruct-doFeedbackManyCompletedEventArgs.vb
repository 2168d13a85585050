' Defines the SOAP-encoded data classes a web service client sends and receives, and the delegates
' and event-argument types that hand back the results of asynchronous calls. Each data class is a
' plain set of properties, each backed by one private field. The SoapType attribute ties the class
' to the service namespace, and each SoapElement attribute ties a property to a hyphenated element
' name, so the XML serializer can read and write them. Each event-argument class keeps the raw
' object array of a finished call and exposes typed, read-only views over fixed slots of it. Every
' view first calls RaiseExceptionIfNecessary, so a failed or cancelled call throws when a value is
' read instead of returning an empty one.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Wraps the single descriptionresult text; doCheckItemDescriptionCompletedEventArgs.Result casts
''' its slot 0 to this class. Serializable lets the runtime binary formatter persist the private
''' field, and DebuggerStepThrough makes the debugger step over these one-line accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class ItemDescriptionStruct
    
    ''' <summary>
    ''' Stays Nothing when the response has no description-result element, because the serializer
    ''' only assigns elements it finds.
    ''' </summary>
    Private descriptionresultField As String
    
    ''' <summary>
    ''' The quoted hyphenated name is what appears in the message. Renaming the property is
    ''' harmless, but changing this string stops the serializer from matching the service's element.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("description-result")>  _
    Public Property descriptionresult() As String
        Get
            Return Me.descriptionresultField
        End Get
        Set
            Me.descriptionresultField = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs a numeric amount with a separate currency sign; ItemSurchargeStruct nests one of these as
''' its surcharge amount.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class AmountStruct
    
    ''' <summary>
    ''' Single keeps about seven significant digits, so money values lose precision. For example,
    ''' 12345.678 is stored as 12345.677734375, so compare amounts with a tolerance or round them,
    ''' never with exact equality.
    ''' </summary>
    Private amountvalueField As Single
    
    ''' <summary>
    ''' The sign is free text held apart from the value; nothing here checks it or formats the two
    ''' together.
    ''' </summary>
    Private amountcurrencysignField As String
    
    <System.Xml.Serialization.SoapElementAttribute("amount-value")>  _
    Public Property amountvalue() As Single
        Get
            Return Me.amountvalueField
        End Get
        Set
            Me.amountvalueField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Maps to amount-currency-sign, so the sign travels as its own element beside amount-value and
    ''' not inside the number.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("amount-currency-sign")>  _
    Public Property amountcurrencysign() As String
        Get
            Return Me.amountcurrencysignField
        End Get
        Set
            Me.amountcurrencysignField = value
        End Set
    End Property
End Class

''' <summary>
''' Describes one surcharge as a text plus a nested AmountStruct; ChangedItemStruct carries an array
''' of these.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class ItemSurchargeStruct
    
    Private surchargedescriptionField As String
    
    ''' <summary>
    ''' Nothing when the response omits surcharge-amount, so a caller must test it before reading
    ''' amountvalue or amountcurrencysign through it.
    ''' </summary>
    Private surchargeamountField As AmountStruct
    
    <System.Xml.Serialization.SoapElementAttribute("surcharge-description")>  _
    Public Property surchargedescription() As String
        Get
            Return Me.surchargedescriptionField
        End Get
        Set
            Me.surchargedescriptionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("surcharge-amount")>  _
    Public Property surchargeamount() As AmountStruct
        Get
            Return Me.surchargeamountField
        End Get
        Set
            Me.surchargeamountField = value
        End Set
    End Property
End Class

''' <summary>
''' Reports an item after its fields were changed: its id, an array of field values and an array of
''' surcharges. doChangeItemFieldsCompletedEventArgs.Result returns one instance.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class ChangedItemStruct
    
    ''' <summary>
    ''' Item ids are 64-bit Long across this file, while buyer and user ids are 32-bit Integer.
    ''' Narrowing an item id to Integer overflows once it passes 2,147,483,647.
    ''' </summary>
    Private itemidField As Long
    
    ''' <summary>
    ''' The setter stores the array reference it is given without copying, so later changes the
    ''' caller makes to that array show through this property.
    ''' </summary>
    Private itemfieldsField() As FieldsValue
    
    ''' <summary>
    ''' An absent item-surcharge element leaves this Nothing, which differs from a zero-length
    ''' array, so check for Nothing before looping.
    ''' </summary>
    Private itemsurchargeField() As ItemSurchargeStruct
    
    ''' <summary>
    ''' Same item-id element name as the other classes here, but each class maps it on its own;
    ''' changing one does not change the others.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("item-id")>  _
    Public Property itemid() As Long
        Get
            Return Me.itemidField
        End Get
        Set
            Me.itemidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("item-fields")>  _
    Public Property itemfields() As FieldsValue()
        Get
            Return Me.itemfieldsField
        End Get
        Set
            Me.itemfieldsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("item-surcharge")>  _
    Public Property itemsurcharge() As ItemSurchargeStruct()
        Get
            Return Me.itemsurchargeField
        End Get
        Set
            Me.itemsurchargeField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds the outcome for one item-and-buyer pair: cancelwarningresult is an integer status, and the
''' err code and message strings carry error text. doCancelRefundWarningsCompletedEventArgs.Result
''' returns an array of these.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class CancelRefundWarningResultStruct
    
    Private itemidField As Long
    
    ''' <summary>
    ''' Integer, unlike the Long item id beside it, so the two ids must not be assigned to each
    ''' other without a range check.
    ''' </summary>
    Private buyeridField As Integer
    
    ''' <summary>
    ''' The class gives no meaning to this status; it holds exactly what the serializer read, and 0
    ''' if the element was missing.
    ''' </summary>
    Private cancelwarningresultField As Integer
    
    ''' <summary>
    ''' The error code is text, not a number, so compare it as a string and expect Nothing when no
    ''' error element came back.
    ''' </summary>
    Private cancelwarningerrcodeField As String
    
    Private cancelwarningerrmsgField As String
    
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
    
    <System.Xml.Serialization.SoapElementAttribute("cancel-warning-result")>  _
    Public Property cancelwarningresult() As Integer
        Get
            Return Me.cancelwarningresultField
        End Get
        Set
            Me.cancelwarningresultField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("cancel-warning-err-code")>  _
    Public Property cancelwarningerrcode() As String
        Get
            Return Me.cancelwarningerrcodeField
        End Get
        Set
            Me.cancelwarningerrcodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("cancel-warning-err-msg")>  _
    Public Property cancelwarningerrmsg() As String
        Get
            Return Me.cancelwarningerrmsgField
        End Get
        Set
            Me.cancelwarningerrmsgField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds only the item-id and buyer-id pair, the same key that appears in
''' CancelRefundWarningResultStruct, with no result fields.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class CancelRefundWarningStruct
    
    Private itemidField As Long
    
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

''' <summary>
''' Same shape as CancelRefundWarningResultStruct, but its element names use the cancel-refund
''' prefix. The serializer matches by name, so the two classes cannot stand in for each other.
''' doCancelRefundFormsCompletedEventArgs.Result returns an array of it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class CancelRefundFormResultStruct
    
    Private itemidField As Long
    
    Private buyeridField As Integer
    
    ''' <summary>
    ''' Integer status copied as received; it is 0 when the cancel-refund-result element is missing.
    ''' </summary>
    Private cancelrefundresultField As Integer
    
    ''' <summary>
    ''' Text error code, Nothing when absent, matched by element name cancel-refund-err-code.
    ''' </summary>
    Private cancelrefunderrcodeField As String
    
    Private cancelrefunderrmsgField As String
    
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
    
    <System.Xml.Serialization.SoapElementAttribute("cancel-refund-result")>  _
    Public Property cancelrefundresult() As Integer
        Get
            Return Me.cancelrefundresultField
        End Get
        Set
            Me.cancelrefundresultField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("cancel-refund-err-code")>  _
    Public Property cancelrefunderrcode() As String
        Get
            Return Me.cancelrefunderrcodeField
        End Get
        Set
            Me.cancelrefunderrcodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("cancel-refund-err-msg")>  _
    Public Property cancelrefunderrmsg() As String
        Get
            Return Me.cancelrefunderrmsgField
        End Get
        Set
            Me.cancelrefunderrmsgField = value
        End Set
    End Property
End Class

''' <summary>
''' Identical in shape to CancelRefundWarningStruct. It stays a separate type because SoapType, with
''' no TypeName given, uses the class name as the SOAP type name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class CancelRefundDataStruct
    
    Private itemidField As Long
    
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

''' <summary>
''' Five string properties for a recipient's first and last name, address, postcode and city, each
''' mapped to its own recipient-prefixed element. None of them is validated, trimmed or required
''' here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class PharmacyRecipientDataStruct
    
    Private recipientfirstnameField As String
    
    Private recipientlastnameField As String
    
    Private recipientaddressField As String
    
    ''' <summary>
    ''' Postcode is a String, so leading zeros and separators survive; a code such as 01234 keeps
    ''' its leading zero, which a numeric field would drop.
    ''' </summary>
    Private recipientpostcodeField As String
    
    Private recipientcityField As String
    
    <System.Xml.Serialization.SoapElementAttribute("recipient-first-name")>  _
    Public Property recipientfirstname() As String
        Get
            Return Me.recipientfirstnameField
        End Get
        Set
            Me.recipientfirstnameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("recipient-last-name")>  _
    Public Property recipientlastname() As String
        Get
            Return Me.recipientlastnameField
        End Get
        Set
            Me.recipientlastnameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("recipient-address")>  _
    Public Property recipientaddress() As String
        Get
            Return Me.recipientaddressField
        End Get
        Set
            Me.recipientaddressField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("recipient-postcode")>  _
    Public Property recipientpostcode() As String
        Get
            Return Me.recipientpostcodeField
        End Get
        Set
            Me.recipientpostcodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("recipient-city")>  _
    Public Property recipientcity() As String
        Get
            Return Me.recipientcityField
        End Get
        Set
            Me.recipientcityField = value
        End Set
    End Property
End Class

''' <summary>
''' Describes one item id that was not added, with a text error code and description;
''' WatchListInfoStruct.itemsnotadded holds an array of these.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class ItemsNotAddedStruct
    
    Private itemidField As Long
    
    Private itemerrorcodeField As String
    
    Private itemerrordescriptionField As String
    
    <System.Xml.Serialization.SoapElementAttribute("item-id")>  _
    Public Property itemid() As Long
        Get
            Return Me.itemidField
        End Get
        Set
            Me.itemidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("item-error-code")>  _
    Public Property itemerrorcode() As String
        Get
            Return Me.itemerrorcodeField
        End Get
        Set
            Me.itemerrorcodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("item-error-description")>  _
    Public Property itemerrordescription() As String
        Get
            Return Me.itemerrordescriptionField
        End Get
        Set
            Me.itemerrordescriptionField = value
        End Set
    End Property
End Class

''' <summary>
''' Splits the outcome of a watch-list add into bare accepted ids and rejected entries that carry
''' error details; doAddToWatchListCompletedEventArgs.Result returns one instance.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class WatchListInfoStruct
    
    ''' <summary>
    ''' Accepted ids are plain Long values with no reason attached; only itemsnotadded carries error
    ''' text.
    ''' </summary>
    Private itemsaddedField() As Long
    
    ''' <summary>
    ''' An array of ItemsNotAddedStruct; either array may be Nothing when its element is absent, so
    ''' check both before counting.
    ''' </summary>
    Private itemsnotaddedField() As ItemsNotAddedStruct
    
    <System.Xml.Serialization.SoapElementAttribute("items-added")>  _
    Public Property itemsadded() As Long()
        Get
            Return Me.itemsaddedField
        End Get
        Set
            Me.itemsaddedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("items-not-added")>  _
    Public Property itemsnotadded() As ItemsNotAddedStruct()
        Get
            Return Me.itemsnotaddedField
        End Get
        Set
            Me.itemsnotaddedField = value
        End Set
    End Property
End Class

''' <summary>
''' One outcome per user for a black-list add, with an Integer result and string error code and
''' message; doAddToBlackListCompletedEventArgs.Result returns an array of these.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class UserBlackListAddResultStruct
    
    Private useridField As Integer
    
    ''' <summary>
    ''' Integer status, left at 0 when add-to-black-list-result is missing, so a 0 here does not by
    ''' itself prove that the element was sent.
    ''' </summary>
    Private addtoblacklistresultField As Integer
    
    Private addtoblacklisterrcodeField As String
    
    Private addtoblacklisterrmsgField As String
    
    <System.Xml.Serialization.SoapElementAttribute("user-id")>  _
    Public Property userid() As Integer
        Get
            Return Me.useridField
        End Get
        Set
            Me.useridField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("add-to-black-list-result")>  _
    Public Property addtoblacklistresult() As Integer
        Get
            Return Me.addtoblacklistresultField
        End Get
        Set
            Me.addtoblacklistresultField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("add-to-black-list-err-code")>  _
    Public Property addtoblacklisterrcode() As String
        Get
            Return Me.addtoblacklisterrcodeField
        End Get
        Set
            Me.addtoblacklisterrcodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("add-to-black-list-err-msg")>  _
    Public Property addtoblacklisterrmsg() As String
        Get
            Return Me.addtoblacklisterrmsgField
        End Get
        Set
            Me.addtoblacklisterrmsgField = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs a 32-bit user id with a free-text note, mapped to user-id and user-black-list-note.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class UserBlackListStruct
    
    Private useridField As Integer
    
    Private userblacklistnoteField As String
    
    <System.Xml.Serialization.SoapElementAttribute("user-id")>  _
    Public Property userid() As Integer
        Get
            Return Me.useridField
        End Get
        Set
            Me.useridField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("user-black-list-note")>  _
    Public Property userblacklistnote() As String
        Get
            Return Me.userblacklistnoteField
        End Get
        Set
            Me.userblacklistnoteField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds three string arrays of package ids: those added, those not added for an incorrect operator
''' id, and those not added for an incorrect package id.
''' doAddPackageInfoToPostBuyFormCompletedEventArgs.Result returns it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:AllegroWebApi")>  _
Public Class PostBuyFormPackageInfoStruct
    
    ''' <summary>
    ''' Package ids are strings, unlike the numeric item ids, so matching them against input must
    ''' compare text exactly.
    ''' </summary>
    Private packageidsaddedField() As String
    
    Private packageidsnotaddedincorrectoperatoridField() As String
    
    Private packageidsnotaddedincorrectpackageidField() As String
    
    <System.Xml.Serialization.SoapElementAttribute("package-ids-added")>  _
    Public Property packageidsadded() As String()
        Get
            Return Me.packageidsaddedField
        End Get
        Set
            Me.packageidsaddedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("package-ids-not-added-incorrect-operator-id")>  _
    Public Property packageidsnotaddedincorrectoperatorid() As String()
        Get
            Return Me.packageidsnotaddedincorrectoperatoridField
        End Get
        Set
            Me.packageidsnotaddedincorrectoperatoridField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute("package-ids-not-added-incorrect-package-id")>  _
    Public Property packageidsnotaddedincorrectpackageid() As String()
        Get
            Return Me.packageidsnotaddedincorrectpackageidField
        End Get
        Set
            Me.packageidsnotaddedincorrectpackageidField = value
        End Set
    End Property
End Class

''' <summary>
''' Signature a handler needs for doAddDescToItems completion; sender is whatever raises the event,
''' and e carries the typed result slots.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doAddDescToItemsCompletedEventHandler(ByVal sender As Object, ByVal e As doAddDescToItemsCompletedEventArgs)

''' <summary>
''' Exposes three Long arrays from one call: slot 0 through Result, slot 1 through
''' arrayitemsdesctolong and slot 2 through arrayitemsnotfound.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doAddDescToItemsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The call's raw return values, in order. Each property reads one fixed index, so reordering
    ''' the array would silently give every property the wrong data.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code inside this assembly can build these. Exception, cancelled and
    ''' userState go to AsyncCompletedEventArgs, which RaiseExceptionIfNecessary checks later.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array reference as given; nothing is cast or checked until a property is read.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Each read starts with the base check: a set Error is rethrown wrapped in
    ''' TargetInvocationException, and a true Cancelled throws InvalidOperationException. Only when
    ''' both are clear is the slot cast.
    ''' </summary>
    Public ReadOnly Property Result() As Long()
        Get
            Me.RaiseExceptionIfNecessary
            ' CType to an array type is a reference cast. Nothing in slot 0 comes back as Nothing,
            ' and an object of another type throws InvalidCastException.
            Return CType(Me.results(0),Long())
        End Get
    End Property
    
    Public ReadOnly Property arrayitemsdesctolong() As Long()
        Get
            Me.RaiseExceptionIfNecessary
            ' Reads index 1, so an array with fewer than two entries throws
            ' IndexOutOfRangeException here even after the error check passes.
            Return CType(Me.results(1),Long())
        End Get
    End Property
    
    Public ReadOnly Property arrayitemsnotfound() As Long()
        Get
            Me.RaiseExceptionIfNecessary
            ' Reads index 2, so this property needs at least three entries in the array.
            Return CType(Me.results(2),Long())
        End Get
    End Property
End Class

''' <summary>
''' Handler signature for doAddPackageInfoToPostBuyForm completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doAddPackageInfoToPostBuyFormCompletedEventHandler(ByVal sender As Object, ByVal e As doAddPackageInfoToPostBuyFormCompletedEventArgs)

''' <summary>
''' A single slot whose value is a PostBuyFormPackageInfoStruct.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doAddPackageInfoToPostBuyFormCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Shares the caller's array, not a copy, so later writes into that array change what
        ' Result returns.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As PostBuyFormPackageInfoStruct
        Get
            Me.RaiseExceptionIfNecessary
            ' Hands out the stored object itself on every read, so changes made through one reader
            ' are seen by every other reader.
            Return CType(Me.results(0),PostBuyFormPackageInfoStruct)
        End Get
    End Property
End Class

''' <summary>
''' Handler signature for doAddToBlackList completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doAddToBlackListCompletedEventHandler(ByVal sender As Object, ByVal e As doAddToBlackListCompletedEventArgs)

''' <summary>
''' A single slot holding an array of UserBlackListAddResultStruct, one element per result entry.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doAddToBlackListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As UserBlackListAddResultStruct()
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the stored array itself; sorting or editing it in one handler changes it for
            ' every later read.
            Return CType(Me.results(0),UserBlackListAddResultStruct())
        End Get
    End Property
End Class

''' <summary>
''' Handler signature for doAddToWatchList completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doAddToWatchListCompletedEventHandler(ByVal sender As Object, ByVal e As doAddToWatchListCompletedEventArgs)

''' <summary>
''' A single slot holding a WatchListInfoStruct.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doAddToWatchListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As WatchListInfoStruct
        Get
            Me.RaiseExceptionIfNecessary
            ' The cast runs only after the error and cancel checks, so a failed call never reaches
            ' this line.
            Return CType(Me.results(0),WatchListInfoStruct)
        End Get
    End Property
End Class

''' <summary>
''' Handler signature for doBidItem completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doBidItemCompletedEventHandler(ByVal sender As Object, ByVal e As doBidItemCompletedEventArgs)

''' <summary>
''' A single String slot.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doBidItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' CType of Nothing to String gives Nothing, so a missing value reads as Nothing and
            ' not as an exception.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Handler signature for doCancelBidItem completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doCancelBidItemCompletedEventHandler(ByVal sender As Object, ByVal e As doCancelBidItemCompletedEventArgs)

''' <summary>
''' One Integer result at slot 0 followed by two Integer arrays at slots 1 and 2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doCancelBidItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Under Option Strict Off this CType converts the boxed value. Nothing becomes 0, a
            ' boxed Long of 42 becomes 42, and a boxed Long of 3,000,000,000 throws
            ' OverflowException.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    Public ReadOnly Property cancelledbids() As Integer()
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 1, cast as a reference to Integer(); a different array type such as Long()
            ' throws InvalidCastException instead of being converted.
            Return CType(Me.results(1),Integer())
        End Get
    End Property
    
    Public ReadOnly Property notcancelledbids() As Integer()
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 2 is read on its own; this property does not compare or merge it with slot 1.
            Return CType(Me.results(2),Integer())
        End Get
    End Property
End Class

''' <summary>
''' Handler signature for doCancelRefundForms completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doCancelRefundFormsCompletedEventHandler(ByVal sender As Object, ByVal e As doCancelRefundFormsCompletedEventArgs)

''' <summary>
''' A single slot holding an array of CancelRefundFormResultStruct.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doCancelRefundFormsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As CancelRefundFormResultStruct()
        Get
            Me.RaiseExceptionIfNecessary
            ' Every element of the returned array still needs its own status and error fields
            ' checked; a call that did not throw says nothing about the single entries.
            Return CType(Me.results(0),CancelRefundFormResultStruct())
        End Get
    End Property
End Class

''' <summary>
''' Handler signature for doCancelRefundWarnings completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doCancelRefundWarningsCompletedEventHandler(ByVal sender As Object, ByVal e As doCancelRefundWarningsCompletedEventArgs)

''' <summary>
''' A single slot holding an array of CancelRefundWarningResultStruct.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doCancelRefundWarningsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As CancelRefundWarningResultStruct()
        Get
            Me.RaiseExceptionIfNecessary
            ' As with the refund-form results, an error on one entry shows up only in that
            ' element's fields, not as an exception here.
            Return CType(Me.results(0),CancelRefundWarningResultStruct())
        End Get
    End Property
End Class

''' <summary>
''' Handler signature for doCancelTransaction completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doCancelTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As doCancelTransactionCompletedEventArgs)

''' <summary>
''' A single Integer slot.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doCancelTransactionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' An empty slot reads as 0, the same value a real zero result gives.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Handler signature for doChangeItemFields completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doChangeItemFieldsCompletedEventHandler(ByVal sender As Object, ByVal e As doChangeItemFieldsCompletedEventArgs)

''' <summary>
''' A single slot holding a ChangedItemStruct.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doChangeItemFieldsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As ChangedItemStruct
        Get
            Me.RaiseExceptionIfNecessary
            ' Its arrays and nested surcharge amounts may each be Nothing, so check them before
            ' use.
            Return CType(Me.results(0),ChangedItemStruct)
        End Get
    End Property
End Class

''' <summary>
''' Handler signature for doChangePriceItem completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doChangePriceItemCompletedEventHandler(ByVal sender As Object, ByVal e As doChangePriceItemCompletedEventArgs)

''' <summary>
''' A String at slot 0 and a Long item id at slot 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doChangePriceItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
    
    Public ReadOnly Property itemid() As Long
        Get
            Me.RaiseExceptionIfNecessary
            ' Converts slot 1 to Long. A boxed Integer such as 42 widens to 42, and Nothing gives
            ' 0, which looks the same as a real zero id.
            Return CType(Me.results(1),Long)
        End Get
    End Property
End Class

''' <summary>
''' Handler signature for doChangeQuantityItem completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doChangeQuantityItemCompletedEventHandler(ByVal sender As Object, ByVal e As doChangeQuantityItemCompletedEventArgs)

''' <summary>
''' Four slots: a String at 0, a Long item id at 1, and two Integer counts at 2 and 3.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doChangeQuantityItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
    
    Public ReadOnly Property itemid() As Long
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),Long)
        End Get
    End Property
    
    Public ReadOnly Property itemquantityleft() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Index 2 must stay the quantity left; swapping it with index 3 would exchange left
            ' and sold with no error raised.
            Return CType(Me.results(2),Integer)
        End Get
    End Property
    
    Public ReadOnly Property itemquantitysold() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 3, the last one, so the array needs four entries for this property to read.
            Return CType(Me.results(3),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Handler signature for doCheckExternalKey completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doCheckExternalKeyCompletedEventHandler(ByVal sender As Object, ByVal e As doCheckExternalKeyCompletedEventArgs)

''' <summary>
''' A single Integer slot.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doCheckExternalKeyCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing converts to 0 here, so a missing value cannot be told apart from a zero
            ' status.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Handler signature for doCheckItemDescription completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doCheckItemDescriptionCompletedEventHandler(ByVal sender As Object, ByVal e As doCheckItemDescriptionCompletedEventArgs)

''' <summary>
''' A single slot holding the ItemDescriptionStruct defined at the top of this file.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doCheckItemDescriptionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As ItemDescriptionStruct
        Get
            Me.RaiseExceptionIfNecessary
            ' The object returned may carry a Nothing descriptionresult even when this cast
            ' succeeds.
            Return CType(Me.results(0),ItemDescriptionStruct)
        End Get
    End Property
End Class

''' <summary>
''' Handler signature for doCheckNewAuctionExt completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doCheckNewAuctionExtCompletedEventHandler(ByVal sender As Object, ByVal e As doCheckNewAuctionExtCompletedEventArgs)

''' <summary>
''' Three slots: Strings at 0 and 1 and an Integer at 2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doCheckNewAuctionExtCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
    
    Public ReadOnly Property itempricedesc() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 1, also a String, so putting a value into the wrong one of these two string
            ' slots is not caught by any cast.
            Return CType(Me.results(1),String)
        End Get
    End Property
    
    Public ReadOnly Property itemisallegrostandard() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Integer conversion of slot 2; Nothing gives 0.
            Return CType(Me.results(2),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Handler signature for doCreateItemTemplate completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doCreateItemTemplateCompletedEventHandler(ByVal sender As Object, ByVal e As doCreateItemTemplateCompletedEventArgs)

''' <summary>
''' A single slot holding a CreatedItemTemplateStruct.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doCreateItemTemplateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As CreatedItemTemplateStruct
        Get
            Me.RaiseExceptionIfNecessary
            ' A reference cast; a slot holding any other type throws InvalidCastException when
            ' Result is read.
            Return CType(Me.results(0),CreatedItemTemplateStruct)
        End Get
    End Property
End Class

''' <summary>
''' Handler signature for doFeedback completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doFeedbackCompletedEventHandler(ByVal sender As Object, ByVal e As doFeedbackCompletedEventArgs)

''' <summary>
''' A single Integer slot.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doFeedbackCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Integer conversion of slot 0, which throws OverflowException if the boxed value is
            ' outside the Integer range.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Handler signature for doFeedbackMany completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub doFeedbackManyCompletedEventHandler(ByVal sender As Object, ByVal e As doFeedbackManyCompletedEventArgs)

''' <summary>
''' A single slot holding an array of FeedbackResultStruct, one element per result entry.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class doFeedbackManyCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Same pattern as the other event-argument classes: the array is kept uncast until Result
        ' is read.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As FeedbackResultStruct()
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the stored array as is; Nothing in slot 0 reads back as Nothing, not as an
            ' empty array.
            Return CType(Me.results(0),FeedbackResultStruct())
        End Get
    End Property
End Class
