#pragma warning disable 1591

namespace libDraneTia.ResidentKioskSvc {
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    public partial class ResidentKioskClient : System.ServiceModel.ClientBase<ResidentKiosk>, ResidentKiosk {
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetSessionDetailCookieDataDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetSessionDetailCookieDataDelegate;
        
        private System.Threading.SendOrPostCallback onGetSessionDetailCookieDataCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginUploadScreenConnectSessionIDDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndUploadScreenConnectSessionIDDelegate;
        
        private System.Threading.SendOrPostCallback onUploadScreenConnectSessionIDCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginUploadComputerNameDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndUploadComputerNameDelegate;
        
        private System.Threading.SendOrPostCallback onUploadComputerNameCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetBondsDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetBondsDelegate;
        
        private System.Threading.SendOrPostCallback onGetBondsCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetResidentChargesDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetResidentChargesDelegate;
        
        private System.Threading.SendOrPostCallback onGetResidentChargesCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginCheckEmailRestrictonsDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndCheckEmailRestrictonsDelegate;
        
        private System.Threading.SendOrPostCallback onCheckEmailRestrictonsCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginSendIndigentChoiceDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndSendIndigentChoiceDelegate;
        
        private System.Threading.SendOrPostCallback onSendIndigentChoiceCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginRefreshDiscountedEmailsDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndRefreshDiscountedEmailsDelegate;
        
        private System.Threading.SendOrPostCallback onRefreshDiscountedEmailsCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginSetTabletIDDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndSetTabletIDDelegate;
        
        private System.Threading.SendOrPostCallback onSetTabletIDCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetTabletIDFromIdentifyingStationDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetTabletIDFromIdentifyingStationDelegate;
        
        private System.Threading.SendOrPostCallback onGetTabletIDFromIdentifyingStationCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetCalendarEventsListDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetCalendarEventsListDelegate;
        
        private System.Threading.SendOrPostCallback onGetCalendarEventsListCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginMarkVersionedTermsAgreedToDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndMarkVersionedTermsAgreedToDelegate;
        
        private System.Threading.SendOrPostCallback onMarkVersionedTermsAgreedToCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginCreateAdminNotificationDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndCreateAdminNotificationDelegate;
        
        private System.Threading.SendOrPostCallback onCreateAdminNotificationCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginLogLowBatteryCallDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndLogLowBatteryCallDelegate;
        
        private System.Threading.SendOrPostCallback onLogLowBatteryCallCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginLogCallAfterWarningDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndLogCallAfterWarningDelegate;
        
        private System.Threading.SendOrPostCallback onLogCallAfterWarningCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetActiveCallDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetActiveCallDelegate;
        
        private System.Threading.SendOrPostCallback onGetActiveCallCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetRadioGenresDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetRadioGenresDelegate;
        
        private System.Threading.SendOrPostCallback onGetRadioGenresCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetRadioSubGenresDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetRadioSubGenresDelegate;
        
        private System.Threading.SendOrPostCallback onGetRadioSubGenresCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginCreateCallDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndCreateCallDelegate;
        
        private System.Threading.SendOrPostCallback onCreateCallCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginIsCallEndedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndIsCallEndedDelegate;
        
        private System.Threading.SendOrPostCallback onIsCallEndedCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginIsCallAnsweredDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndIsCallAnsweredDelegate;
        
        private System.Threading.SendOrPostCallback onIsCallAnsweredCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetCallToAnswerDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetCallToAnswerDelegate;
        
        private System.Threading.SendOrPostCallback onGetCallToAnswerCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetScheduledCallDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetScheduledCallDelegate;
        
        private System.Threading.SendOrPostCallback onGetScheduledCallCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginActivateWaitingTimedProductDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndActivateWaitingTimedProductDelegate;
        
        private System.Threading.SendOrPostCallback onActivateWaitingTimedProductCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginKioskTimeRemainingDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndKioskTimeRemainingDelegate;
        
        private System.Threading.SendOrPostCallback onKioskTimeRemainingCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginLoginDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndLoginDelegate;
        
        private System.Threading.SendOrPostCallback onLoginCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginLogin2Delegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndLogin2Delegate;
        
        private System.Threading.SendOrPostCallback onLogin2CompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginLoginOldDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndLoginOldDelegate;
        
        private System.Threading.SendOrPostCallback onLoginOldCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetCommissaryDataDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetCommissaryDataDelegate;
        
        private System.Threading.SendOrPostCallback onGetCommissaryDataCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginAddItemToOrderDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndAddItemToOrderDelegate;
        
        private System.Threading.SendOrPostCallback onAddItemToOrderCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetActualBalanceDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetActualBalanceDelegate;
        
        private System.Threading.SendOrPostCallback onGetActualBalanceCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetActualBalance2Delegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetActualBalance2Delegate;
        
        private System.Threading.SendOrPostCallback onGetActualBalance2CompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginLogoffDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndLogoffDelegate;
        
        private System.Threading.SendOrPostCallback onLogoffCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginHasPWDDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndHasPWDDelegate;
        
        private System.Threading.SendOrPostCallback onHasPWDCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginChangeResidentPasswordDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndChangeResidentPasswordDelegate;
        
        private System.Threading.SendOrPostCallback onChangeResidentPasswordCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginCreateResidentPasswordDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndCreateResidentPasswordDelegate;
        
        private System.Threading.SendOrPostCallback onCreateResidentPasswordCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetSubscriptionStatusDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetSubscriptionStatusDelegate;
        
        private System.Threading.SendOrPostCallback onGetSubscriptionStatusCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginSessionOpDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndSessionOpDelegate;
        
        private System.Threading.SendOrPostCallback onSessionOpCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginIsKioskRegisteredDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndIsKioskRegisteredDelegate;
        
        private System.Threading.SendOrPostCallback onIsKioskRegisteredCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginIsKioskRegistered2Delegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndIsKioskRegistered2Delegate;
        
        private System.Threading.SendOrPostCallback onIsKioskRegistered2CompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginIsKioskRegistered3Delegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndIsKioskRegistered3Delegate;
        
        private System.Threading.SendOrPostCallback onIsKioskRegistered3CompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginRegisterResidentKioskDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndRegisterResidentKioskDelegate;
        
        private System.Threading.SendOrPostCallback onRegisterResidentKioskCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetRingingCallsDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetRingingCallsDelegate;
        
        private System.Threading.SendOrPostCallback onGetRingingCallsCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginActivateResidentSubscriptionDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndActivateResidentSubscriptionDelegate;
        
        private System.Threading.SendOrPostCallback onActivateResidentSubscriptionCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginCancelSubscriptionDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndCancelSubscriptionDelegate;
        
        private System.Threading.SendOrPostCallback onCancelSubscriptionCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginCheckContactStatusDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndCheckContactStatusDelegate;
        
        private System.Threading.SendOrPostCallback onCheckContactStatusCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginResidentCreateNewContactDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndResidentCreateNewContactDelegate;
        
        private System.Threading.SendOrPostCallback onResidentCreateNewContactCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginResidentCreateNewContactForGoldPassDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndResidentCreateNewContactForGoldPassDelegate;
        
        private System.Threading.SendOrPostCallback onResidentCreateNewContactForGoldPassCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginMarkOrientationVideoViewedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndMarkOrientationVideoViewedDelegate;
        
        private System.Threading.SendOrPostCallback onMarkOrientationVideoViewedCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginMarkPreaVideoViewedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndMarkPreaVideoViewedDelegate;
        
        private System.Threading.SendOrPostCallback onMarkPreaVideoViewedCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginMarkHandbookViewedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndMarkHandbookViewedDelegate;
        
        private System.Threading.SendOrPostCallback onMarkHandbookViewedCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetNewEmailListDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetNewEmailListDelegate;
        
        private System.Threading.SendOrPostCallback onGetNewEmailListCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetNewMailList2Delegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetNewMailList2Delegate;
        
        private System.Threading.SendOrPostCallback onGetNewMailList2CompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetApprovedInboxCountDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetApprovedInboxCountDelegate;
        
        private System.Threading.SendOrPostCallback onGetApprovedInboxCountCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetApprovedInboxLimitedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetApprovedInboxLimitedDelegate;
        
        private System.Threading.SendOrPostCallback onGetApprovedInboxLimitedCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginResidentHasReceivedNewMailDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndResidentHasReceivedNewMailDelegate;
        
        private System.Threading.SendOrPostCallback onResidentHasReceivedNewMailCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetApprovedInboxListDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetApprovedInboxListDelegate;
        
        private System.Threading.SendOrPostCallback onGetApprovedInboxListCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetDraftListLimitedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetDraftListLimitedDelegate;
        
        private System.Threading.SendOrPostCallback onGetDraftListLimitedCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetDraftListDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetDraftListDelegate;
        
        private System.Threading.SendOrPostCallback onGetDraftListCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetEntityMessageDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetEntityMessageDelegate;
        
        private System.Threading.SendOrPostCallback onGetEntityMessageCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetMailListingFromResidentLimitedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetMailListingFromResidentLimitedDelegate;
        
        private System.Threading.SendOrPostCallback onGetMailListingFromResidentLimitedCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetMailListingFromResidentDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetMailListingFromResidentDelegate;
        
        private System.Threading.SendOrPostCallback onGetMailListingFromResidentCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetGoldPassOutsideUserListDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetGoldPassOutsideUserListDelegate;
        
        private System.Threading.SendOrPostCallback onGetGoldPassOutsideUserListCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginRequestGoldPassDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndRequestGoldPassDelegate;
        
        private System.Threading.SendOrPostCallback onRequestGoldPassCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginVerifyGoldPassActivationDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndVerifyGoldPassActivationDelegate;
        
        private System.Threading.SendOrPostCallback onVerifyGoldPassActivationCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginPurchaseGoldPassDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndPurchaseGoldPassDelegate;
        
        private System.Threading.SendOrPostCallback onPurchaseGoldPassCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetFacilityGoldPassListDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetFacilityGoldPassListDelegate;
        
        private System.Threading.SendOrPostCallback onGetFacilityGoldPassListCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetEmailApproveStatusDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetEmailApproveStatusDelegate;
        
        private System.Threading.SendOrPostCallback onGetEmailApproveStatusCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginSetEmailApproveStatusDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndSetEmailApproveStatusDelegate;
        
        private System.Threading.SendOrPostCallback onSetEmailApproveStatusCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginSaveNewMessageDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndSaveNewMessageDelegate;
        
        private System.Threading.SendOrPostCallback onSaveNewMessageCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginSendInitialMessageDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndSendInitialMessageDelegate;
        
        private System.Threading.SendOrPostCallback onSendInitialMessageCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginSendDraftDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndSendDraftDelegate;
        
        private System.Threading.SendOrPostCallback onSendDraftCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginSendMessageAttachmentToManyDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndSendMessageAttachmentToManyDelegate;
        
        private System.Threading.SendOrPostCallback onSendMessageAttachmentToManyCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginSendMessageAttachmentDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndSendMessageAttachmentDelegate;
        
        private System.Threading.SendOrPostCallback onSendMessageAttachmentCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginSendMessageToManyDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndSendMessageToManyDelegate;
        
        private System.Threading.SendOrPostCallback onSendMessageToManyCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginSendVideoVisitationInviteDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndSendVideoVisitationInviteDelegate;
        
        private System.Threading.SendOrPostCallback onSendVideoVisitationInviteCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginSendMessageDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndSendMessageDelegate;
        
        private System.Threading.SendOrPostCallback onSendMessageCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginSendMessageByTransportMethodDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndSendMessageByTransportMethodDelegate;
        
        private System.Threading.SendOrPostCallback onSendMessageByTransportMethodCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginSendSavedMessageDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndSendSavedMessageDelegate;
        
        private System.Threading.SendOrPostCallback onSendSavedMessageCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginSaveDraftDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndSaveDraftDelegate;
        
        private System.Threading.SendOrPostCallback onSaveDraftCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginUpdateDraftDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndUpdateDraftDelegate;
        
        private System.Threading.SendOrPostCallback onUpdateDraftCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginDeleteDraftDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndDeleteDraftDelegate;
        
        private System.Threading.SendOrPostCallback onDeleteDraftCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetContactListApprovedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetContactListApprovedDelegate;
        
        private System.Threading.SendOrPostCallback onGetContactListApprovedCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetContactListBlockedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetContactListBlockedDelegate;
        
        private System.Threading.SendOrPostCallback onGetContactListBlockedCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginProcessSubscriptionsDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndProcessSubscriptionsDelegate;
        
        private System.Threading.SendOrPostCallback onProcessSubscriptionsCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetIssueListDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetIssueListDelegate;
        
        private System.Threading.SendOrPostCallback onGetIssueListCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetClosedIssueListDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetClosedIssueListDelegate;
        
        private System.Threading.SendOrPostCallback onGetClosedIssueListCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginLoadIssueByIDDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndLoadIssueByIDDelegate;
        
        private System.Threading.SendOrPostCallback onLoadIssueByIDCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetWorkflowListDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetWorkflowListDelegate;
        
        private System.Threading.SendOrPostCallback onGetWorkflowListCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginCreateNewIssueDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndCreateNewIssueDelegate;
        
        private System.Threading.SendOrPostCallback onCreateNewIssueCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginSubmitTransitionDataDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndSubmitTransitionDataDelegate;
        
        private System.Threading.SendOrPostCallback onSubmitTransitionDataCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginTransitionIssueDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndTransitionIssueDelegate;
        
        private System.Threading.SendOrPostCallback onTransitionIssueCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetTransactionListDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetTransactionListDelegate;
        
        private System.Threading.SendOrPostCallback onGetTransactionListCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetBooksDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetBooksDelegate;
        
        private System.Threading.SendOrPostCallback onGetBooksCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginLogKioskErrorDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndLogKioskErrorDelegate;
        
        private System.Threading.SendOrPostCallback onLogKioskErrorCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginMarkMessageReadDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndMarkMessageReadDelegate;
        
        private System.Threading.SendOrPostCallback onMarkMessageReadCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetUpdatedFeatureRestrictionsDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetUpdatedFeatureRestrictionsDelegate;
        
        private System.Threading.SendOrPostCallback onGetUpdatedFeatureRestrictionsCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetIdentifyingStationAndBayDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetIdentifyingStationAndBayDelegate;
        
        private System.Threading.SendOrPostCallback onGetIdentifyingStationAndBayCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetSettingsDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetSettingsDelegate;
        
        private System.Threading.SendOrPostCallback onGetSettingsCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginReportNetworkStatusDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndReportNetworkStatusDelegate;
        
        private System.Threading.SendOrPostCallback onReportNetworkStatusCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetSettings2Delegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetSettings2Delegate;
        
        private System.Threading.SendOrPostCallback onGetSettings2CompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetCurrentSubscriptionRateDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetCurrentSubscriptionRateDelegate;
        
        private System.Threading.SendOrPostCallback onGetCurrentSubscriptionRateCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetPendingSmartCardLoadsDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetPendingSmartCardLoadsDelegate;
        
        private System.Threading.SendOrPostCallback onGetPendingSmartCardLoadsCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginLoadSmartCardDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndLoadSmartCardDelegate;
        
        private System.Threading.SendOrPostCallback onLoadSmartCardCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginSmartCardLoadedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndSmartCardLoadedDelegate;
        
        private System.Threading.SendOrPostCallback onSmartCardLoadedCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginIsGoldPassActiveDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndIsGoldPassActiveDelegate;
        
        private System.Threading.SendOrPostCallback onIsGoldPassActiveCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginIsAnalyticsEnabledDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndIsAnalyticsEnabledDelegate;
        
        private System.Threading.SendOrPostCallback onIsAnalyticsEnabledCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetLockdownOrdersNeedingVerificationDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetLockdownOrdersNeedingVerificationDelegate;
        
        private System.Threading.SendOrPostCallback onGetLockdownOrdersNeedingVerificationCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetLockdownOrderForVerificationDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetLockdownOrderForVerificationDelegate;
        
        private System.Threading.SendOrPostCallback onGetLockdownOrderForVerificationCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginConfirmOfficerUserCodeDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndConfirmOfficerUserCodeDelegate;
        
        private System.Threading.SendOrPostCallback onConfirmOfficerUserCodeCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginSaveOfficerOrderVerificationModificationsDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndSaveOfficerOrderVerificationModificationsDelegate;
        
        private System.Threading.SendOrPostCallback onSaveOfficerOrderVerificationModificationsCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginConfirmInmateOrderVerificationDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndConfirmInmateOrderVerificationDelegate;
        
        private System.Threading.SendOrPostCallback onConfirmInmateOrderVerificationCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginConfirmInmateOrderVerification2Delegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndConfirmInmateOrderVerification2Delegate;
        
        private System.Threading.SendOrPostCallback onConfirmInmateOrderVerification2CompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginStoreLoginPictureDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndStoreLoginPictureDelegate;
        
        private System.Threading.SendOrPostCallback onStoreLoginPictureCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetBookDataDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetBookDataDelegate;
        
        private System.Threading.SendOrPostCallback onGetBookDataCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginSaveBookDataDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndSaveBookDataDelegate;
        
        private System.Threading.SendOrPostCallback onSaveBookDataCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginSaveRadioStationDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndSaveRadioStationDelegate;
        
        private System.Threading.SendOrPostCallback onSaveRadioStationCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginGetRadioStationDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndGetRadioStationDelegate;
        
        private System.Threading.SendOrPostCallback onGetRadioStationCompletedDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate onBeginStoreSessionDetailCookieDataDelegate;
        
        private System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate onEndStoreSessionDetailCookieDataDelegate;
        
        private System.Threading.SendOrPostCallback onStoreSessionDetailCookieDataCompletedDelegate;
        
        public event System.EventHandler<GetSessionDetailCookieDataCompletedEventArgs> GetSessionDetailCookieDataCompleted;
        
        public event System.EventHandler<UploadScreenConnectSessionIDCompletedEventArgs> UploadScreenConnectSessionIDCompleted;
        
        public event System.EventHandler<UploadComputerNameCompletedEventArgs> UploadComputerNameCompleted;
        
        public event System.EventHandler<GetBondsCompletedEventArgs> GetBondsCompleted;
        
        public event System.EventHandler<GetResidentChargesCompletedEventArgs> GetResidentChargesCompleted;
        
        public event System.EventHandler<CheckEmailRestrictonsCompletedEventArgs> CheckEmailRestrictonsCompleted;
        
        public event System.EventHandler<SendIndigentChoiceCompletedEventArgs> SendIndigentChoiceCompleted;
        
        public event System.EventHandler<RefreshDiscountedEmailsCompletedEventArgs> RefreshDiscountedEmailsCompleted;
        
        public event System.EventHandler<SetTabletIDCompletedEventArgs> SetTabletIDCompleted;
        
        public event System.EventHandler<GetTabletIDFromIdentifyingStationCompletedEventArgs> GetTabletIDFromIdentifyingStationCompleted;
        
        public event System.EventHandler<GetCalendarEventsListCompletedEventArgs> GetCalendarEventsListCompleted;
        
        public event System.EventHandler<MarkVersionedTermsAgreedToCompletedEventArgs> MarkVersionedTermsAgreedToCompleted;
        
        public event System.EventHandler<CreateAdminNotificationCompletedEventArgs> CreateAdminNotificationCompleted;
        
        public event System.EventHandler<LogLowBatteryCallCompletedEventArgs> LogLowBatteryCallCompleted;
        
        public event System.EventHandler<LogCallAfterWarningCompletedEventArgs> LogCallAfterWarningCompleted;
        
        public event System.EventHandler<GetActiveCallCompletedEventArgs> GetActiveCallCompleted;
        
        public event System.EventHandler<GetRadioGenresCompletedEventArgs> GetRadioGenresCompleted;
        
        public event System.EventHandler<GetRadioSubGenresCompletedEventArgs> GetRadioSubGenresCompleted;
        
        public event System.EventHandler<CreateCallCompletedEventArgs> CreateCallCompleted;
        
        public event System.EventHandler<IsCallEndedCompletedEventArgs> IsCallEndedCompleted;
        
        public event System.EventHandler<IsCallAnsweredCompletedEventArgs> IsCallAnsweredCompleted;
        
        public event System.EventHandler<GetCallToAnswerCompletedEventArgs> GetCallToAnswerCompleted;
        
        public event System.EventHandler<GetScheduledCallCompletedEventArgs> GetScheduledCallCompleted;
        
        public event System.EventHandler<ActivateWaitingTimedProductCompletedEventArgs> ActivateWaitingTimedProductCompleted;
        
        public event System.EventHandler<KioskTimeRemainingCompletedEventArgs> KioskTimeRemainingCompleted;
        
        public event System.EventHandler<LoginCompletedEventArgs> LoginCompleted;
        
        public event System.EventHandler<Login2CompletedEventArgs> Login2Completed;
        
        public event System.EventHandler<LoginOldCompletedEventArgs> LoginOldCompleted;
        
        public event System.EventHandler<GetCommissaryDataCompletedEventArgs> GetCommissaryDataCompleted;
        
        public event System.EventHandler<AddItemToOrderCompletedEventArgs> AddItemToOrderCompleted;
        
        public event System.EventHandler<GetActualBalanceCompletedEventArgs> GetActualBalanceCompleted;
        
        public event System.EventHandler<GetActualBalance2CompletedEventArgs> GetActualBalance2Completed;
        
        public event System.EventHandler<LogoffCompletedEventArgs> LogoffCompleted;
        
        public event System.EventHandler<HasPWDCompletedEventArgs> HasPWDCompleted;
        
        public event System.EventHandler<ChangeResidentPasswordCompletedEventArgs> ChangeResidentPasswordCompleted;
        
        public event System.EventHandler<CreateResidentPasswordCompletedEventArgs> CreateResidentPasswordCompleted;
        
        public event System.EventHandler<GetSubscriptionStatusCompletedEventArgs> GetSubscriptionStatusCompleted;
        
        public event System.EventHandler<SessionOpCompletedEventArgs> SessionOpCompleted;
        
        public event System.EventHandler<IsKioskRegisteredCompletedEventArgs> IsKioskRegisteredCompleted;
        
        public event System.EventHandler<IsKioskRegistered2CompletedEventArgs> IsKioskRegistered2Completed;
        
        public event System.EventHandler<IsKioskRegistered3CompletedEventArgs> IsKioskRegistered3Completed;
        
        public event System.EventHandler<RegisterResidentKioskCompletedEventArgs> RegisterResidentKioskCompleted;
        
        public event System.EventHandler<GetRingingCallsCompletedEventArgs> GetRingingCallsCompleted;
        
        public event System.EventHandler<ActivateResidentSubscriptionCompletedEventArgs> ActivateResidentSubscriptionCompleted;
        
        public event System.EventHandler<CancelSubscriptionCompletedEventArgs> CancelSubscriptionCompleted;
        
        public event System.EventHandler<CheckContactStatusCompletedEventArgs> CheckContactStatusCompleted;
        
        public event System.EventHandler<ResidentCreateNewContactCompletedEventArgs> ResidentCreateNewContactCompleted;
        
        public event System.EventHandler<ResidentCreateNewContactForGoldPassCompletedEventArgs> ResidentCreateNewContactForGoldPassCompleted;
        
        public event System.EventHandler<MarkOrientationVideoViewedCompletedEventArgs> MarkOrientationVideoViewedCompleted;
        
        public event System.EventHandler<MarkPreaVideoViewedCompletedEventArgs> MarkPreaVideoViewedCompleted;
        
        public event System.EventHandler<MarkHandbookViewedCompletedEventArgs> MarkHandbookViewedCompleted;
        
        public event System.EventHandler<GetNewEmailListCompletedEventArgs> GetNewEmailListCompleted;
        
        public event System.EventHandler<GetNewMailList2CompletedEventArgs> GetNewMailList2Completed;
        
        public event System.EventHandler<GetApprovedInboxCountCompletedEventArgs> GetApprovedInboxCountCompleted;
        
        public event System.EventHandler<GetApprovedInboxLimitedCompletedEventArgs> GetApprovedInboxLimitedCompleted;
        
        public event System.EventHandler<ResidentHasReceivedNewMailCompletedEventArgs> ResidentHasReceivedNewMailCompleted;
        
        public event System.EventHandler<GetApprovedInboxListCompletedEventArgs> GetApprovedInboxListCompleted;
        
        public event System.EventHandler<GetDraftListLimitedCompletedEventArgs> GetDraftListLimitedCompleted;
        
        public event System.EventHandler<GetDraftListCompletedEventArgs> GetDraftListCompleted;
        
        public event System.EventHandler<GetEntityMessageCompletedEventArgs> GetEntityMessageCompleted;
        
        public event System.EventHandler<GetMailListingFromResidentLimitedCompletedEventArgs> GetMailListingFromResidentLimitedCompleted;
        
        public event System.EventHandler<GetMailListingFromResidentCompletedEventArgs> GetMailListingFromResidentCompleted;
        
        public event System.EventHandler<GetGoldPassOutsideUserListCompletedEventArgs> GetGoldPassOutsideUserListCompleted;
        
        public event System.EventHandler<System.ComponentModel.AsyncCompletedEventArgs> RequestGoldPassCompleted;
        
        public event System.EventHandler<VerifyGoldPassActivationCompletedEventArgs> VerifyGoldPassActivationCompleted;
        
        public event System.EventHandler<PurchaseGoldPassCompletedEventArgs> PurchaseGoldPassCompleted;
        
        public event System.EventHandler<GetFacilityGoldPassListCompletedEventArgs> GetFacilityGoldPassListCompleted;
        
        public event System.EventHandler<GetEmailApproveStatusCompletedEventArgs> GetEmailApproveStatusCompleted;
        
        public event System.EventHandler<SetEmailApproveStatusCompletedEventArgs> SetEmailApproveStatusCompleted;
        
        public event System.EventHandler<SaveNewMessageCompletedEventArgs> SaveNewMessageCompleted;
        
        public event System.EventHandler<SendInitialMessageCompletedEventArgs> SendInitialMessageCompleted;
        
        public event System.EventHandler<SendDraftCompletedEventArgs> SendDraftCompleted;
        
        public event System.EventHandler<SendMessageAttachmentToManyCompletedEventArgs> SendMessageAttachmentToManyCompleted;
        
        public event System.EventHandler<SendMessageAttachmentCompletedEventArgs> SendMessageAttachmentCompleted;
        
        public event System.EventHandler<SendMessageToManyCompletedEventArgs> SendMessageToManyCompleted;
        
        public event System.EventHandler<SendVideoVisitationInviteCompletedEventArgs> SendVideoVisitationInviteCompleted;
        
        public event System.EventHandler<SendMessageCompletedEventArgs> SendMessageCompleted;
        
        public event System.EventHandler<SendMessageByTransportMethodCompletedEventArgs> SendMessageByTransportMethodCompleted;
        
        public event System.EventHandler<SendSavedMessageCompletedEventArgs> SendSavedMessageCompleted;
        
        public event System.EventHandler<SaveDraftCompletedEventArgs> SaveDraftCompleted;
        
        public event System.EventHandler<UpdateDraftCompletedEventArgs> UpdateDraftCompleted;
        
        public event System.EventHandler<DeleteDraftCompletedEventArgs> DeleteDraftCompleted;
        
        public event System.EventHandler<GetContactListApprovedCompletedEventArgs> GetContactListApprovedCompleted;
        
        public event System.EventHandler<GetContactListBlockedCompletedEventArgs> GetContactListBlockedCompleted;
        
        public event System.EventHandler<System.ComponentModel.AsyncCompletedEventArgs> ProcessSubscriptionsCompleted;
        
        public event System.EventHandler<GetIssueListCompletedEventArgs> GetIssueListCompleted;
        
        public event System.EventHandler<GetClosedIssueListCompletedEventArgs> GetClosedIssueListCompleted;
        
        public event System.EventHandler<LoadIssueByIDCompletedEventArgs> LoadIssueByIDCompleted;
        
        public event System.EventHandler<GetWorkflowListCompletedEventArgs> GetWorkflowListCompleted;
        
        public event System.EventHandler<CreateNewIssueCompletedEventArgs> CreateNewIssueCompleted;
        
        public event System.EventHandler<SubmitTransitionDataCompletedEventArgs> SubmitTransitionDataCompleted;
        
        public event System.EventHandler<TransitionIssueCompletedEventArgs> TransitionIssueCompleted;
        
        public event System.EventHandler<GetTransactionListCompletedEventArgs> GetTransactionListCompleted;
        
        public event System.EventHandler<GetBooksCompletedEventArgs> GetBooksCompleted;
        
        public event System.EventHandler<System.ComponentModel.AsyncCompletedEventArgs> LogKioskErrorCompleted;
        
        public event System.EventHandler<MarkMessageReadCompletedEventArgs> MarkMessageReadCompleted;
        
        public event System.EventHandler<GetUpdatedFeatureRestrictionsCompletedEventArgs> GetUpdatedFeatureRestrictionsCompleted;
        
        public event System.EventHandler<GetIdentifyingStationAndBayCompletedEventArgs> GetIdentifyingStationAndBayCompleted;
        
        public event System.EventHandler<GetSettingsCompletedEventArgs> GetSettingsCompleted;
        
        public event System.EventHandler<ReportNetworkStatusCompletedEventArgs> ReportNetworkStatusCompleted;
        
        public event System.EventHandler<GetSettings2CompletedEventArgs> GetSettings2Completed;
        
        public event System.EventHandler<GetCurrentSubscriptionRateCompletedEventArgs> GetCurrentSubscriptionRateCompleted;
        
        public event System.EventHandler<GetPendingSmartCardLoadsCompletedEventArgs> GetPendingSmartCardLoadsCompleted;
        
        public event System.EventHandler<LoadSmartCardCompletedEventArgs> LoadSmartCardCompleted;
        
        public event System.EventHandler<SmartCardLoadedCompletedEventArgs> SmartCardLoadedCompleted;
        
        public event System.EventHandler<IsGoldPassActiveCompletedEventArgs> IsGoldPassActiveCompleted;
        
        public event System.EventHandler<IsAnalyticsEnabledCompletedEventArgs> IsAnalyticsEnabledCompleted;
        
        public event System.EventHandler<GetLockdownOrdersNeedingVerificationCompletedEventArgs> GetLockdownOrdersNeedingVerificationCompleted;
        
        public event System.EventHandler<GetLockdownOrderForVerificationCompletedEventArgs> GetLockdownOrderForVerificationCompleted;
        
        public event System.EventHandler<ConfirmOfficerUserCodeCompletedEventArgs> ConfirmOfficerUserCodeCompleted;
        
        public event System.EventHandler<SaveOfficerOrderVerificationModificationsCompletedEventArgs> SaveOfficerOrderVerificationModificationsCompleted;
        
        public event System.EventHandler<ConfirmInmateOrderVerificationCompletedEventArgs> ConfirmInmateOrderVerificationCompleted;
        
        public event System.EventHandler<ConfirmInmateOrderVerification2CompletedEventArgs> ConfirmInmateOrderVerification2Completed;
        
        public event System.EventHandler<StoreLoginPictureCompletedEventArgs> StoreLoginPictureCompleted;
        
        public event System.EventHandler<GetBookDataCompletedEventArgs> GetBookDataCompleted;
        
        public event System.EventHandler<SaveBookDataCompletedEventArgs> SaveBookDataCompleted;
        
        public event System.EventHandler<SaveRadioStationCompletedEventArgs> SaveRadioStationCompleted;
        
        public event System.EventHandler<GetRadioStationCompletedEventArgs> GetRadioStationCompleted;
        
        public event System.EventHandler<System.ComponentModel.AsyncCompletedEventArgs> StoreSessionDetailCookieDataCompleted;
    }
}
#pragma warning restore 1591
