' Declares, for a SOAP client proxy derived from SoapHttpClientProtocol, one public completion
' event per web service operation, each typed by its own delegate so handler signatures match per
' operation. Option Strict Off permits late binding and implicit narrowing conversions throughout
' this file, while Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class AllegroWebApiService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Because the event uses a named delegate type, any handler attached with AddHandler or a
    ''' Handles clause must have exactly that delegate's parameter list; in Visual Basic, raising an
    ''' event with no handlers attached does nothing.
    ''' </summary>
    Public Event doInternalSendMessageCompleted As doInternalSendMessageCompletedEventHandler
    
    ''' <summary>
    ''' This is a separate event from doLoginEncCompleted, so a handler subscribed to one of these
    ''' two login events is not called for the other.
    ''' </summary>
    Public Event doLoginCompleted As doLoginCompletedEventHandler
    
    Public Event doLoginEncCompleted As doLoginEncCompletedEventHandler
    
    Public Event doMakeDiscountCompleted As doMakeDiscountCompletedEventHandler
    
    Public Event doMakeDiscountByCouponCompleted As doMakeDiscountByCouponCompletedEventHandler
    
    Public Event doMyAccount2Completed As doMyAccount2CompletedEventHandler
    
    Public Event doMyAccountItemsCountCompleted As doMyAccountItemsCountCompletedEventHandler
    
    Public Event doMyBillingCompleted As doMyBillingCompletedEventHandler
    
    Public Event doMyBillingItemCompleted As doMyBillingItemCompletedEventHandler
    
    Public Event doMyContactCompleted As doMyContactCompletedEventHandler
    
    Public Event doMyFeedback2Completed As doMyFeedback2CompletedEventHandler
    
    Public Event doMyFeedback2LimitCompleted As doMyFeedback2LimitCompletedEventHandler
    
    Public Event doNewAuctionExtCompleted As doNewAuctionExtCompletedEventHandler
    
    Public Event doQueryAllSysStatusCompleted As doQueryAllSysStatusCompletedEventHandler
    
    Public Event doQuerySysStatusCompleted As doQuerySysStatusCompletedEventHandler
    
    Public Event doRemoveFromBlackListCompleted As doRemoveFromBlackListCompletedEventHandler
    
    Public Event doRemoveFromWatchListCompleted As doRemoveFromWatchListCompletedEventHandler
    
    Public Event doRemoveItemTemplatesCompleted As doRemoveItemTemplatesCompletedEventHandler
    
    Public Event doRequestCancelBidCompleted As doRequestCancelBidCompletedEventHandler
    
    Public Event doRequestPayoutCompleted As doRequestPayoutCompletedEventHandler
    
    Public Event doRequestSurchargeCompleted As doRequestSurchargeCompletedEventHandler
    
    ''' <summary>
    ''' Each event keeps its own invocation list, so one instance can have handlers attached to
    ''' several of these events at once.
    ''' </summary>
    Public Event doSearchCompleted As doSearchCompletedEventHandler
    
    Public Event doSellSomeAgainCompleted As doSellSomeAgainCompletedEventHandler
    
    Public Event doSellSomeAgainInShopCompleted As doSellSomeAgainInShopCompletedEventHandler
    
    Public Event doSendEmailToUserCompleted As doSendEmailToUserCompletedEventHandler
    
    Public Event doSendPostBuyFormCompleted As doSendPostBuyFormCompletedEventHandler
    
    Public Event doSendRefundFormsCompleted As doSendRefundFormsCompletedEventHandler
    
    Public Event doSendReminderMessagesCompleted As doSendReminderMessagesCompletedEventHandler
    
    Public Event doSetShipmentPriceTypeCompleted As doSetShipmentPriceTypeCompletedEventHandler
    
    Public Event doSetUserLicenceDateCompleted As doSetUserLicenceDateCompletedEventHandler
    
    Public Event doShowCatCompleted As doShowCatCompletedEventHandler
    
    Public Event doShowItemInfoExtCompleted As doShowItemInfoExtCompletedEventHandler
    
    Public Event doShowUserCompleted As doShowUserCompletedEventHandler
    
    Public Event doShowUserPageCompleted As doShowUserPageCompletedEventHandler
    
    ''' <summary>
    ''' A WithEvents field of this class type lets a form or module bind to any of these events by
    ''' name through Handles clauses.
    ''' </summary>
    Public Event doVerifyItemCompleted As doVerifyItemCompletedEventHandler
    
End Class
