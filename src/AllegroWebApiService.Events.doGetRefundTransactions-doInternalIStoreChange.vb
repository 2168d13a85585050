Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class AllegroWebApiService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Handlers bind to these events by name and handler type through Handles or AddHandler, so
    ''' renaming an event or changing its handler type breaks those callers at compile time. In
    ''' Visual Basic, raising an event that has no handler attached does nothing, so a call
    ''' whose event has no subscriber finishes without any notice.
    ''' </summary>
    Public Event doGetRefundTransactionsCompleted As doGetRefundTransactionsCompletedEventHandler

    ''' <summary>
    ''' Each event is declared with its own delegate type rather than a parameter list, so a handler
    ''' must match that delegate's signature exactly, and the arguments a subscriber receives change
    ''' only when the delegate changes.
    ''' </summary>
    Public Event doGetRelatedItemsCompleted As doGetRelatedItemsCompletedEventHandler

    Public Event doGetSellFormAttribsCompleted As doGetSellFormAttribsCompletedEventHandler

    Public Event doGetSellFormFieldsCompleted As doGetSellFormFieldsCompletedEventHandler

    Public Event doGetSellFormFieldsExtCompleted As doGetSellFormFieldsExtCompletedEventHandler

    Public Event doGetSellFormFieldsExtLimitCompleted As doGetSellFormFieldsExtLimitCompletedEventHandler

    Public Event doGetSellFormFieldsForCategoryCompleted As doGetSellFormFieldsForCategoryCompletedEventHandler

    ''' <summary>
    ''' Events are multicast: every handler attached with AddHandler or Handles runs when the event
    ''' is raised, in the order attached, and attaching the same handler twice makes it run twice.
    ''' </summary>
    Public Event doGetSellFormFieldsLimitCompleted As doGetSellFormFieldsLimitCompletedEventHandler

    Public Event doGetSellRatingReasonsCompleted As doGetSellRatingReasonsCompletedEventHandler

    Public Event doGetServiceInfoCompleted As doGetServiceInfoCompletedEventHandler

    Public Event doGetServiceInfoCategoriesCompleted As doGetServiceInfoCategoriesCompletedEventHandler

    Public Event doGetServiceTemplatesCompleted As doGetServiceTemplatesCompletedEventHandler

    Public Event doGetSessionHandleForWidgetCompleted As doGetSessionHandleForWidgetCompletedEventHandler

    Public Event doGetShipmentDataCompleted As doGetShipmentDataCompletedEventHandler

    Public Event doGetShipmentDataForRelatedItemsCompleted As doGetShipmentDataForRelatedItemsCompletedEventHandler

    ''' <summary>
    ''' If one handler throws, the handlers after it do not run and the exception passes to the code
    ''' that raised the event.
    ''' </summary>
    Public Event doGetShipmentPriceTypesCompleted As doGetShipmentPriceTypesCompletedEventHandler

    Public Event doGetShopCatsDataCompleted As doGetShopCatsDataCompletedEventHandler

    Public Event doGetSiteJournalCompleted As doGetSiteJournalCompletedEventHandler

    Public Event doGetSiteJournalDealsCompleted As doGetSiteJournalDealsCompletedEventHandler

    Public Event doGetSiteJournalDealsInfoCompleted As doGetSiteJournalDealsInfoCompletedEventHandler

    Public Event doGetSiteJournalInfoCompleted As doGetSiteJournalInfoCompletedEventHandler

    Public Event doGetSitesFlagInfoCompleted As doGetSitesFlagInfoCompletedEventHandler

    Public Event doGetSitesInfoCompleted As doGetSitesInfoCompletedEventHandler

    ''' <summary>
    ''' RemoveHandler detaches a handler only when given the same method on the same object that was
    ''' added; otherwise the call does nothing and the handler stays attached.
    ''' </summary>
    Public Event doGetSpecialItemsCompleted As doGetSpecialItemsCompletedEventHandler

    Public Event doGetStatesInfoCompleted As doGetStatesInfoCompletedEventHandler

    Public Event doGetSystemTimeCompleted As doGetSystemTimeCompletedEventHandler

    Public Event doGetTransactionsIDsCompleted As doGetTransactionsIDsCompletedEventHandler

    Public Event doGetUserIDCompleted As doGetUserIDCompletedEventHandler

    Public Event doGetUserItemsCompleted As doGetUserItemsCompletedEventHandler

    ''' <summary>
    ''' A class subscribing through a WithEvents field loses its Handles bindings on the old
    ''' instance whenever that field is set to Nothing or to another instance, and gains them on the
    ''' new one.
    ''' </summary>
    Public Event doGetUserLicenceDateCompleted As doGetUserLicenceDateCompletedEventHandler

    Public Event doGetUserLoginCompleted As doGetUserLoginCompletedEventHandler

    Public Event doGetWaitingFeedbacksCompleted As doGetWaitingFeedbacksCompletedEventHandler

    Public Event doGetWaitingFeedbacksCountCompleted As doGetWaitingFeedbacksCountCompletedEventHandler

    ''' <summary>
    ''' Because the event is Public, any code holding an instance can attach handlers, and an
    ''' attached handler keeps its subscriber object reachable for as long as this instance lives.
    ''' </summary>
    Public Event doInternalIStoreChangeCompleted As doInternalIStoreChangeCompletedEventHandler

End Class
