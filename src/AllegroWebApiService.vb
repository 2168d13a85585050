' Acts as a SOAP-over-HTTP client proxy whose endpoint address comes from application settings at
' construction. The constructor, the shadowed Url setter and the shadowed UseDefaultCredentials
' setter share one flag. It records whether credentials came from the caller or were only implied
' by a local file-system address. Implied default credentials are dropped when Url later moves to
' a non-local address. The rest declares one completion event per listed operation, each typed by
' its own handler delegate.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class AllegroWebApiService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' False only after the constructor turned on default credentials for a local address. Any
    ''' assignment through UseDefaultCredentials makes it True, which stops Url from clearing
    ''' credentials later.
    ''' </summary>
    Private useDefaultCredentialsSetExplicitly As Boolean
    
    Public Sub New()
        MyBase.New
        Me.Url = My.MySettings.Default.JK_Allegro_Oplaty_Prowizje_II_pl_allegro_webapi_AllegroWebApiService
        ' A local address gets default credentials, marked as not explicit so that a later remote
        ' Url can undo them. A remote address sets the flag True, so later Url changes leave
        ' credentials alone.
        If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
            Me.UseDefaultCredentials = true
            Me.useDefaultCredentialsSetExplicitly = false
        Else
            Me.useDefaultCredentialsSetExplicitly = true
        End If
    End Sub
    
    Public Shadows Property Url() As String
        Get
            Return MyBase.Url
        End Get
        Set
            ' Example: construct with a local path, then assign a remote address. All three tests
            ' hold, so default credentials are turned off before the new address is stored.
            ' MyBase.Url must be read before the assignment, or the test would check the new
            ' address twice.
            If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                        AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                        AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                ' Goes through MyBase so the flag stays False; the shadowed setter would mark it
                ' True.
                MyBase.UseDefaultCredentials = false
            End If
            MyBase.Url = value
        End Set
    End Property
    
    Public Shadows Property UseDefaultCredentials() As Boolean
        Get
            Return MyBase.UseDefaultCredentials
        End Get
        Set
            MyBase.UseDefaultCredentials = value
            ' Every caller assignment counts as explicit, even one that repeats the current value.
            Me.useDefaultCredentialsSetExplicitly = true
        End Set
    End Property
    
    Public Event doAddDescToItemsCompleted As doAddDescToItemsCompletedEventHandler
    
    Public Event doAddPackageInfoToPostBuyFormCompleted As doAddPackageInfoToPostBuyFormCompletedEventHandler
    
    Public Event doAddToBlackListCompleted As doAddToBlackListCompletedEventHandler
    
    Public Event doAddToWatchListCompleted As doAddToWatchListCompletedEventHandler
    
    Public Event doBidItemCompleted As doBidItemCompletedEventHandler
    
    Public Event doCancelBidItemCompleted As doCancelBidItemCompletedEventHandler
    
    Public Event doCancelRefundFormsCompleted As doCancelRefundFormsCompletedEventHandler
    
    Public Event doCancelRefundWarningsCompleted As doCancelRefundWarningsCompletedEventHandler
    
    Public Event doCancelTransactionCompleted As doCancelTransactionCompletedEventHandler
    
    Public Event doChangeItemFieldsCompleted As doChangeItemFieldsCompletedEventHandler
    
    Public Event doChangePriceItemCompleted As doChangePriceItemCompletedEventHandler
    
    Public Event doChangeQuantityItemCompleted As doChangeQuantityItemCompletedEventHandler
    
    Public Event doCheckExternalKeyCompleted As doCheckExternalKeyCompletedEventHandler
    
    Public Event doCheckItemDescriptionCompleted As doCheckItemDescriptionCompletedEventHandler
    
    Public Event doCheckNewAuctionExtCompleted As doCheckNewAuctionExtCompletedEventHandler
    
    Public Event doCreateItemTemplateCompleted As doCreateItemTemplateCompletedEventHandler
    
    Public Event doFeedbackCompleted As doFeedbackCompletedEventHandler
    
    Public Event doFeedbackManyCompleted As doFeedbackManyCompletedEventHandler
    
    Public Event doFinishItemCompleted As doFinishItemCompletedEventHandler
    
    Public Event doFinishItemsCompleted As doFinishItemsCompletedEventHandler
    
    Public Event doGetAdminUserLicenceDateCompleted As doGetAdminUserLicenceDateCompletedEventHandler
    
    Public Event doGetBidItem2Completed As doGetBidItem2CompletedEventHandler
    
    Public Event doGetBlackListUsersCompleted As doGetBlackListUsersCompletedEventHandler
    
    Public Event doGetCategoryPathCompleted As doGetCategoryPathCompletedEventHandler
    
    Public Event doGetCatsDataCompleted As doGetCatsDataCompletedEventHandler
    
    Public Event doGetCatsDataCountCompleted As doGetCatsDataCountCompletedEventHandler
    
    Public Event doGetCatsDataLimitCompleted As doGetCatsDataLimitCompletedEventHandler
    
    Public Event doGetCountriesCompleted As doGetCountriesCompletedEventHandler
    
    Public Event doGetDealsCompleted As doGetDealsCompletedEventHandler
    
    Public Event doGetFavouriteCategoriesCompleted As doGetFavouriteCategoriesCompletedEventHandler
    
    Public Event doGetFavouriteSellersCompleted As doGetFavouriteSellersCompletedEventHandler
    
End Class
