' Declares, on one partial part of a SOAP client class built on SoapHttpClientProtocol, the
' completion events for a run of service operations from doGetFeedback through doGetRefundReasons.
' The class attributes bind the client to "AllegroWebApiBinding" in the "urn:AllegroWebApi"
' namespace. Each SoapInclude attribute registers a struct type so the XML serializer can
' recognise it in SOAP-encoded messages. DebuggerStepThrough makes the debugger step over this
' class's code unless a breakpoint is set inside it. Every event is named as its operation plus
' Completed, and is typed by that name plus EventHandler.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="AllegroWebApiBinding", [Namespace]:="urn:AllegroWebApi"),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(SendRefundFormResultStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(SendReminderMessageResultStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(SendReminderMessageStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(InfoCatList)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(ActionDataStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(NewPostBuyFormSellerStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(StructSellFailed)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(StructSellAgain)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(CategoriesStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(SearchResponseType)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(SendRefundFormStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(SysStatusType)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(MyFeedbackListStruct2)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(MyContactList)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(ItemBilling)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(MyAccountStruct2)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(WaitFeedbackStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(UserItemList)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(StateInfoStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(SpecialAuctionStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(SiteInfoType)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(SiteFlagInfoType)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(SiteJournalDealsStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(SiteJournal)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(BlackListResStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(ShipmentPaymentInfoStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(SellerShipmentDataStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(ShipmentDataStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(TemplateInfoType)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(ServiceInfoCatStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(ServiceInfoStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(SellRatingReasonStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(SellRatingInfoStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(SellFormType)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(RelatedItemStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(RefundFormDataStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(RefundReasonStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(RefundFormStatusResultStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(RefundFormStatusStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(PostBuyItemInfoStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(PostBuyFormDataStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(PostBuyFormShipmentTrackingStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(PostBuyFormItemStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(PostBuyFormSellersStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(PostBuyFormForBuyersDataStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(UserPostBuyDataStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(ItemPostBuyDataStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(PaymentMethodStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(BillingDataType)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(WonItemStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(WatchedItemStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(ItemReminderStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(ShipmentPriceTypeStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(SoldItemStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(SellRatingStatsStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(SellRatingAveragePerMonthStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(SellRatingReasonSumStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(SellRatingDetailStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(SellRatingAverageStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(SellItemStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(UserPayoutStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(UserPaymentRefundsStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(PaymentItemsStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(PaymentSellersStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(UserPaymentStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(NotWonItemStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(NotSoldItemStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(UserIncomingPaymentRefundsStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(PaymentDetailsStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(UserIncomingPaymentStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(FutureItemStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(ItemPriceStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(BidItemStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(AddressInfoStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(ProductParametersStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(ProductParametersGroupStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(PostageStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(AttribStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(ItemCatList)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(ItemInfoStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(ItemImageList)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(ItemImagesStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(ItemGetImage)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(ItemTemplateListStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(FeedbackList)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(FavouritesSellersStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(FavouritesCategoriesStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(DealsStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(CountryInfoType)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(CatInfoType)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(CategoryData)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(BlackListStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(BidListStruct2)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(FinishFailureStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(FinishItemsStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(FeedbackResultStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(FeedbackManyStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(SellRatingEstimationStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(ItemSurchargeStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(FieldsValue)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(CancelRefundWarningResultStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(CancelRefundWarningStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(CancelRefundFormResultStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(CancelRefundDataStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(ItemsNotAddedStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(UserBlackListAddResultStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(UserBlackListStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(PackageInfoStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(WatchItemStruct)),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(ItemRemoveWatchStruct))>  _
Partial Public Class AllegroWebApiService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Each event is an instance member, so handlers attached to one service object never fire for
    ''' another. VB backs this event with a hidden doGetFeedbackCompletedEvent delegate field.
    ''' </summary>
    Public Event doGetFeedbackCompleted As doGetFeedbackCompletedEventHandler
    
    ''' <summary>
    ''' Handlers attach through AddHandler, or through a WithEvents variable with a Handles clause.
    ''' The delegate type fixes which arguments they receive.
    ''' </summary>
    Public Event doGetFilledPostBuyFormsCompleted As doGetFilledPostBuyFormsCompletedEventHandler
    
    ''' <summary>
    ''' RaiseEvent with no handlers attached does nothing in VB, so a caller that never subscribes
    ''' gets no result through this route.
    ''' </summary>
    Public Event doGetItemFieldsCompleted As doGetItemFieldsCompletedEventHandler
    
    ''' <summary>
    ''' Events are multicast: several handlers may subscribe, and each raise invokes them in the
    ''' order they were added.
    ''' </summary>
    Public Event doGetItemTemplatesCompleted As doGetItemTemplatesCompletedEventHandler
    
    ''' <summary>
    ''' Adding the same handler twice makes it run twice per raise, and each RemoveHandler removes
    ''' only one occurrence.
    ''' </summary>
    Public Event doGetItemsImagesCompleted As doGetItemsImagesCompletedEventHandler
    
    ''' <summary>
    ''' If a handler throws, handlers added after it are skipped for that raise, and the exception
    ''' propagates to the code that raised the event.
    ''' </summary>
    Public Event doGetItemsInfoCompleted As doGetItemsInfoCompletedEventHandler
    
    ''' <summary>
    ''' RemoveHandler with a handler that was never added is ignored, so unsubscribing more than
    ''' once does not fail.
    ''' </summary>
    Public Event doGetMessageToBuyerCompleted As doGetMessageToBuyerCompletedEventHandler
    
    ''' <summary>
    ''' The backing delegate holds a reference to each handler's target object, which therefore
    ''' stays reachable while this service instance is alive and subscribed.
    ''' </summary>
    Public Event doGetMyAddressesCompleted As doGetMyAddressesCompletedEventHandler
    
    ''' <summary>
    ''' Only code inside AllegroWebApiService can raise this event. Outside code, including derived
    ''' classes, may only add or remove handlers.
    ''' </summary>
    Public Event doGetMyBidItemsCompleted As doGetMyBidItemsCompletedEventHandler
    
    ''' <summary>
    ''' A handler added as a lambda can be removed later only if the delegate was kept in a
    ''' variable, because a second identical lambda is a different delegate.
    ''' </summary>
    Public Event doGetMyCurrentShipmentPriceTypeCompleted As doGetMyCurrentShipmentPriceTypeCompletedEventHandler
    
    ''' <summary>
    ''' With a WithEvents field, reassigning the field moves Handles-based handlers to the new
    ''' instance, and setting it to Nothing detaches them.
    ''' </summary>
    Public Event doGetMyDataCompleted As doGetMyDataCompletedEventHandler
    
    ''' <summary>
    ''' Events are not Shared here, so subscribing needs a concrete service instance rather than the
    ''' class name.
    ''' </summary>
    Public Event doGetMyFutureItemsCompleted As doGetMyFutureItemsCompletedEventHandler
    
    ''' <summary>
    ''' Because the class is Partial, this name must stay unique across every part of
    ''' AllegroWebApiService.
    ''' </summary>
    Public Event doGetMyIncomingPaymentsCompleted As doGetMyIncomingPaymentsCompletedEventHandler
    
    ''' <summary>
    ''' Renaming an event breaks every Handles clause and AddHandler call that names it. The
    ''' matching EventHandler delegate name follows the same pairing.
    ''' </summary>
    Public Event doGetMyIncomingPaymentsRefundsCompleted As doGetMyIncomingPaymentsRefundsCompletedEventHandler
    
    ''' <summary>
    ''' Attaching the same delegate through both Handles and AddHandler makes it run twice for one
    ''' raise.
    ''' </summary>
    Public Event doGetMyNotSoldItemsCompleted As doGetMyNotSoldItemsCompletedEventHandler
    
    ''' <summary>
    ''' Handler order matters only when handlers share state, because each one sees the changes made
    ''' by those added before it.
    ''' </summary>
    Public Event doGetMyNotWonItemsCompleted As doGetMyNotWonItemsCompletedEventHandler
    
    ''' <summary>
    ''' A handler detached while a raise is in progress does not affect that raise, since VB invokes
    ''' the delegate list captured at the moment of raising.
    ''' </summary>
    Public Event doGetMyPaymentsCompleted As doGetMyPaymentsCompletedEventHandler
    
    ''' <summary>
    ''' doGetMyPaymentsInfoCompleted follows the same naming pattern as its neighbour
    ''' doGetMyPaymentsCompleted, so take care to subscribe to the intended one.
    ''' </summary>
    Public Event doGetMyPaymentsInfoCompleted As doGetMyPaymentsInfoCompletedEventHandler
    
    ''' <summary>
    ''' Subscribing inside a loop without removing earlier handlers stacks duplicates, and every
    ''' later raise then runs each copy.
    ''' </summary>
    Public Event doGetMyPaymentsRefundsCompleted As doGetMyPaymentsRefundsCompletedEventHandler
    
    ''' <summary>
    ''' An event field is not part of the SOAP messages, so the serializer attributes above have no
    ''' effect on it.
    ''' </summary>
    Public Event doGetMyPayoutsCompleted As doGetMyPayoutsCompletedEventHandler
    
    ''' <summary>
    ''' Handlers are plain delegates, so a handler that mutates shared objects should not assume it
    ''' is the only subscriber.
    ''' </summary>
    Public Event doGetMySellItemsCompleted As doGetMySellItemsCompletedEventHandler
    
    ''' <summary>
    ''' When DebuggerStepThrough is in effect, breaking inside a handler needs a breakpoint set in
    ''' the handler itself.
    ''' </summary>
    Public Event doGetMySellRatingCompleted As doGetMySellRatingCompletedEventHandler
    
    ''' <summary>
    ''' Declaring the event with As and a delegate type lets several events share a signature shape,
    ''' while each keeps its own delegate type here.
    ''' </summary>
    Public Event doGetMySoldItemsCompleted As doGetMySoldItemsCompletedEventHandler
    
    ''' <summary>
    ''' doGetMyWatchItemsCompleted and the next event differ by two letters, so take care when
    ''' wiring handlers.
    ''' </summary>
    Public Event doGetMyWatchItemsCompleted As doGetMyWatchItemsCompletedEventHandler
    
    ''' <summary>
    ''' Each event keeps its own subscriber list, so a handler attached here never receives
    ''' doGetMyWatchItemsCompleted.
    ''' </summary>
    Public Event doGetMyWatchedItemsCompleted As doGetMyWatchedItemsCompletedEventHandler
    
    ''' <summary>
    ''' Removing all handlers leaves the backing field Nothing, which VB's RaiseEvent checks before
    ''' invoking.
    ''' </summary>
    Public Event doGetMyWonItemsCompleted As doGetMyWonItemsCompletedEventHandler
    
    ''' <summary>
    ''' A handler that lets an exception escape can hide the outcome from handlers added after it,
    ''' so handle errors inside each handler.
    ''' </summary>
    Public Event doGetPaymentDataCompleted As doGetPaymentDataCompletedEventHandler
    
    ''' <summary>
    ''' Wire handlers with AddressOf to a method whose parameters match the delegate, or rely on
    ''' VB's relaxed delegate conversion for compatible ones.
    ''' </summary>
    Public Event doGetPaymentMethodsCompleted As doGetPaymentMethodsCompletedEventHandler
    
    ''' <summary>
    ''' Unsubscribe before discarding a short-lived listener so that this service instance stops
    ''' keeping it reachable.
    ''' </summary>
    Public Event doGetPostBuyDataCompleted As doGetPostBuyDataCompletedEventHandler
    
    ''' <summary>
    ''' The ForBuyers and ForSellers variants are separate events, and a handler for one is never
    ''' called for the other.
    ''' </summary>
    Public Event doGetPostBuyFormsDataForBuyersCompleted As doGetPostBuyFormsDataForBuyersCompletedEventHandler
    
    ''' <summary>
    ''' These events sit in declaration order only. The order of declaration has no effect on when
    ''' any of them is raised.
    ''' </summary>
    Public Event doGetPostBuyFormsDataForSellersCompleted As doGetPostBuyFormsDataForSellersCompletedEventHandler
    
    ''' <summary>
    ''' An object subscribed to many of these events needs one handler per event, since their
    ''' delegate types differ.
    ''' </summary>
    Public Event doGetPostBuyItemInfoCompleted As doGetPostBuyItemInfoCompletedEventHandler
    
    ''' <summary>
    ''' Nothing in this declaration limits how often the event may be raised, so handlers must
    ''' tolerate being called more than once.
    ''' </summary>
    Public Event doGetRefundFormsStatusesCompleted As doGetRefundFormsStatusesCompletedEventHandler
    
    ''' <summary>
    ''' The last event in this part. Adding another event for a new operation follows the same
    ''' naming and delegate-type pattern.
    ''' </summary>
    Public Event doGetRefundReasonsCompleted As doGetRefundReasonsCompletedEventHandler
    
End Class
