using System;
using System.Collections.Generic;
using System.ServiceModel;

namespace libDraneTia.ResidentKioskSvc
{
    [ServiceContract(Namespace="", ConfigurationName="ResidentKioskSvc.ResidentKiosk")]
    [System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "4.0.0.0")]
    public interface ResidentKiosk
    {
        [OperationContract(Action="urn:ResidentKiosk/GetSessionDetailCookieData", ReplyAction="urn:ResidentKiosk/GetSessionDetailCookieDataResponse")]
        SessionDetailCookieData[] GetSessionDetailCookieData(System.Guid LoginTicket);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetSessionDetailCookieData", ReplyAction="urn:ResidentKiosk/GetSessionDetailCookieDataResponse")]
        System.IAsyncResult BeginGetSessionDetailCookieData(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState);

        SessionDetailCookieData[] EndGetSessionDetailCookieData(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/UploadScreenConnectSessionID", ReplyAction="urn:ResidentKiosk/UploadScreenConnectSessionIDResponse")]
        bool UploadScreenConnectSessionID(System.Guid KioskGUID, string ScreenConnectSessionID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/UploadScreenConnectSessionID", ReplyAction="urn:ResidentKiosk/UploadScreenConnectSessionIDResponse")]
        System.IAsyncResult BeginUploadScreenConnectSessionID(System.Guid KioskGUID, string ScreenConnectSessionID, System.AsyncCallback callback, object asyncState);

        bool EndUploadScreenConnectSessionID(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/UploadComputerName", ReplyAction="urn:ResidentKiosk/UploadComputerNameResponse")]
        bool UploadComputerName(System.Guid KioskGUID, string ComputerName, string Make, string Model);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/UploadComputerName", ReplyAction="urn:ResidentKiosk/UploadComputerNameResponse")]
        System.IAsyncResult BeginUploadComputerName(System.Guid KioskGUID, string ComputerName, string Make, string Model, System.AsyncCallback callback, object asyncState);

        bool EndUploadComputerName(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetBonds", ReplyAction="urn:ResidentKiosk/GetBondsResponse")]
        GetBondsResponse GetBonds(System.Guid LoginTicket);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetBonds", ReplyAction="urn:ResidentKiosk/GetBondsResponse")]
        System.IAsyncResult BeginGetBonds(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState);

        GetBondsResponse EndGetBonds(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetResidentCharges", ReplyAction="urn:ResidentKiosk/GetResidentChargesResponse")]
        GetResidentChargesResponse GetResidentCharges(System.Guid LoginTicket);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetResidentCharges", ReplyAction="urn:ResidentKiosk/GetResidentChargesResponse")]
        System.IAsyncResult BeginGetResidentCharges(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState);

        GetResidentChargesResponse EndGetResidentCharges(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/CheckEmailRestrictons", ReplyAction="urn:ResidentKiosk/CheckEmailRestrictonsResponse")]
        EmailPriceExceptionsResponse CheckEmailRestrictons(System.Guid LoginTicket);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/CheckEmailRestrictons", ReplyAction="urn:ResidentKiosk/CheckEmailRestrictonsResponse")]
        System.IAsyncResult BeginCheckEmailRestrictons(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState);

        EmailPriceExceptionsResponse EndCheckEmailRestrictons(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/SendIndigentChoice", ReplyAction="urn:ResidentKiosk/SendIndigentChoiceResponse")]
        bool SendIndigentChoice(System.Guid LoginTicket, bool Choice, int ExceptionID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/SendIndigentChoice", ReplyAction="urn:ResidentKiosk/SendIndigentChoiceResponse")]
        System.IAsyncResult BeginSendIndigentChoice(System.Guid LoginTicket, bool Choice, int ExceptionID, System.AsyncCallback callback, object asyncState);

        bool EndSendIndigentChoice(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/RefreshDiscountedEmails", ReplyAction="urn:ResidentKiosk/RefreshDiscountedEmailsResponse")]
        EmailPriceExceptionsResponse RefreshDiscountedEmails(System.Guid LoginTicket, int ExceptionID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/RefreshDiscountedEmails", ReplyAction="urn:ResidentKiosk/RefreshDiscountedEmailsResponse")]
        System.IAsyncResult BeginRefreshDiscountedEmails(System.Guid LoginTicket, int ExceptionID, System.AsyncCallback callback, object asyncState);

        EmailPriceExceptionsResponse EndRefreshDiscountedEmails(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/SetTabletID", ReplyAction="urn:ResidentKiosk/SetTabletIDResponse")]
        GenericResponse SetTabletID(System.Guid KioskGuid, int StationIndex, int StationBayIndex);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/SetTabletID", ReplyAction="urn:ResidentKiosk/SetTabletIDResponse")]
        System.IAsyncResult BeginSetTabletID(System.Guid KioskGuid, int StationIndex, int StationBayIndex, System.AsyncCallback callback, object asyncState);

        GenericResponse EndSetTabletID(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetTabletIDFromIdentifyingStation", ReplyAction="urn:ResidentKiosk/GetTabletIDFromIdentifyingStationResponse")]
        int GetTabletIDFromIdentifyingStation();

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetTabletIDFromIdentifyingStation", ReplyAction="urn:ResidentKiosk/GetTabletIDFromIdentifyingStationResponse")]
        System.IAsyncResult BeginGetTabletIDFromIdentifyingStation(System.AsyncCallback callback, object asyncState);

        int EndGetTabletIDFromIdentifyingStation(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetCalendarEventsList", ReplyAction="urn:ResidentKiosk/GetCalendarEventsListResponse")]
        GetCalendarEventsListResult GetCalendarEventsList(System.Guid LoginTicket, int RequestedResultsPage, int MaxItemsPerPage);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetCalendarEventsList", ReplyAction="urn:ResidentKiosk/GetCalendarEventsListResponse")]
        System.IAsyncResult BeginGetCalendarEventsList(System.Guid LoginTicket, int RequestedResultsPage, int MaxItemsPerPage, System.AsyncCallback callback, object asyncState);

        GetCalendarEventsListResult EndGetCalendarEventsList(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/MarkVersionedTermsAgreedTo", ReplyAction="urn:ResidentKiosk/MarkVersionedTermsAgreedToResponse")]
        MarkVersionedTermsAgreedToResult MarkVersionedTermsAgreedTo(string SecurityToken, int Entityid, int[] Terms2VersionIDs, Terms2AcceptanceAcceptanceTypes AcceptType, string TermsLanguage);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/MarkVersionedTermsAgreedTo", ReplyAction="urn:ResidentKiosk/MarkVersionedTermsAgreedToResponse")]
        System.IAsyncResult BeginMarkVersionedTermsAgreedTo(string SecurityToken, int Entityid, int[] Terms2VersionIDs, Terms2AcceptanceAcceptanceTypes AcceptType, string TermsLanguage, System.AsyncCallback callback, object asyncState);

        MarkVersionedTermsAgreedToResult EndMarkVersionedTermsAgreedTo(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/CreateAdminNotification", ReplyAction="urn:ResidentKiosk/CreateAdminNotificationResponse")]
        CreateAdminNotificationResponse CreateAdminNotification(System.Guid LoginTicket, AdminNotificationNotificationTypes NotificationType, System.Guid KioskGuid, string Message);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/CreateAdminNotification", ReplyAction="urn:ResidentKiosk/CreateAdminNotificationResponse")]
        System.IAsyncResult BeginCreateAdminNotification(System.Guid LoginTicket, AdminNotificationNotificationTypes NotificationType, System.Guid KioskGuid, string Message, System.AsyncCallback callback, object asyncState);

        CreateAdminNotificationResponse EndCreateAdminNotification(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/LogLowBatteryCall", ReplyAction="urn:ResidentKiosk/LogLowBatteryCallResponse")]
        [ServiceKnownType(typeof(EmailPriceExceptionsResponse))]
        [ServiceKnownType(typeof(GetScheduledCallResponse))]
        [ServiceKnownType(typeof(TimedProductActivationResponse))]
        [ServiceKnownType(typeof(TimedProductActivationResponse.ActivationStatuses))]
        [ServiceKnownType(typeof(KioskTimeRemainingResponse))]
        [ServiceKnownType(typeof(KioskTimeRemainingResponse.TimeStatuses))]
        [ServiceKnownType(typeof(ResidentLoginResult))]
        [ServiceKnownType(typeof(WSKioskRestrictionRule[]))]
        [ServiceKnownType(typeof(WSKioskRestrictionRule))]
        [ServiceKnownType(typeof(ResidentLoginResult.ResidentIDStatusType))]
        [ServiceKnownType(typeof(WSScheduledTask[]))]
        [ServiceKnownType(typeof(WSTabletTerms[]))]
        [ServiceKnownType(typeof(WSTabletTerms))]
        [ServiceKnownType(typeof(GetCommissaryDataResponse))]
        [ServiceKnownType(typeof(GetCommissaryDataResponse.Responses))]
        [ServiceKnownType(typeof(AddItemToOrderResponse))]
        [ServiceKnownType(typeof(AddItemToOrderResponse.Responses))]
        [ServiceKnownType(typeof(GetActualBalanceResponse))]
        [ServiceKnownType(typeof(GetActualBalanceResponse.Responses))]
        [ServiceKnownType(typeof(KioskLogoffResponse))]
        [ServiceKnownType(typeof(HasPwdResponse))]
        [ServiceKnownType(typeof(HasPwdResponse.HasPwdResults))]
        [ServiceKnownType(typeof(ChangeResidentPasswordResponse))]
        [ServiceKnownType(typeof(ChangeResidentPasswordResponse.ChangePasswordResults))]
        [ServiceKnownType(typeof(CreateResidentPasswordResponse))]
        [ServiceKnownType(typeof(CreateResidentPasswordResponse.CreateResidentPasswordResults))]
        [ServiceKnownType(typeof(GetSubscriptionStatusResult))]
        [ServiceKnownType(typeof(GetSubscriptionStatusResult.SubscriptionStatuses))]
        [ServiceKnownType(typeof(clSessionOperateSessionOperate))]
        [ServiceKnownType(typeof(clSessionOperateOperateType))]
        [ServiceKnownType(typeof(clSessionOperateSessionResponse))]
        [ServiceKnownType(typeof(clSessionOperateOperateResultType))]
        [ServiceKnownType(typeof(IsKioskRegisteredResponse))]
        [ServiceKnownType(typeof(WSFacility[]))]
        [ServiceKnownType(typeof(WSFacility))]
        [ServiceKnownType(typeof(WSEntity[]))]
        [ServiceKnownType(typeof(WSEntity))]
        [ServiceKnownType(typeof(WSEntityMessage[]))]
        [ServiceKnownType(typeof(WSEntityMessage))]
        [ServiceKnownType(typeof(WSEntityDocument[]))]
        [ServiceKnownType(typeof(WSEntityDocument))]
        [ServiceKnownType(typeof(WSEntityDocumentPart[]))]
        [ServiceKnownType(typeof(WSEntityDocumentPart))]
        [ServiceKnownType(typeof(WSUser))]
        [ServiceKnownType(typeof(WSWorkflow[]))]
        [ServiceKnownType(typeof(WSWorkflow))]
        [ServiceKnownType(typeof(IsKioskRegisteredResponse2))]
        [ServiceKnownType(typeof(WSFacility2[]))]
        [ServiceKnownType(typeof(WSFacility2))]
        [ServiceKnownType(typeof(IsKioskRegisteredResponse3))]
        [ServiceKnownType(typeof(WSFacility3[]))]
        [ServiceKnownType(typeof(WSFacility3))]
        [ServiceKnownType(typeof(RegisterResidentKioskResponse))]
        [ServiceKnownType(typeof(RegisterResidentKioskResponse.RegisterKioskResults))]
        [ServiceKnownType(typeof(GetRingingCallsResponse))]
        [ServiceKnownType(typeof(GetRingingCallsResponse.Results))]
        [ServiceKnownType(typeof(CallRingerRungCall[]))]
        [ServiceKnownType(typeof(CallRingerRungCall))]
        [ServiceKnownType(typeof(ActivateResidentSubscriptionResult))]
        [ServiceKnownType(typeof(ActivateResidentSubscriptionResult.ActivateResults))]
        [ServiceKnownType(typeof(CancelSubscriptionResponse))]
        [ServiceKnownType(typeof(CheckContactStatusResponse))]
        [ServiceKnownType(typeof(CheckContactStatusResponse.CheckContactResponses))]
        [ServiceKnownType(typeof(ResidentCreateNewContactResponse))]
        [ServiceKnownType(typeof(ResidentCreateNewContactResponse.CreateContactResults))]
        [ServiceKnownType(typeof(ResidentUpdateResponse))]
        [ServiceKnownType(typeof(ResidentUpdateResponse.ResidentUpdateResults))]
        [ServiceKnownType(typeof(GetMailListingResult))]
        [ServiceKnownType(typeof(GetEntityMessageResponse))]
        [ServiceKnownType(typeof(GetEntityMessageResponse.GetEntityMessageResults))]
        [ServiceKnownType(typeof(GetGoldPassOutsideUserListResult))]
        [ServiceKnownType(typeof(GetGoldPassOutsideUserListResult.GoldPassOutsideUserData[]))]
        [ServiceKnownType(typeof(GetGoldPassOutsideUserListResult.GoldPassOutsideUserData))]
        [ServiceKnownType(typeof(PurchaseTimedProductResponse))]
        [ServiceKnownType(typeof(PurchaseTimedProductResponse.FundProductResults))]
        [ServiceKnownType(typeof(FacilityGoldPassListResponse))]
        [ServiceKnownType(typeof(FacilityGoldPassListResponse.FacilityGoldPass[]))]
        [ServiceKnownType(typeof(FacilityGoldPassListResponse.FacilityGoldPass))]
        [ServiceKnownType(typeof(GetEmailApproveStatusResponse))]
        [ServiceKnownType(typeof(SaveMessageResponse))]
        [ServiceKnownType(typeof(SendMessageResponse))]
        [ServiceKnownType(typeof(SendDraftResult))]
        [ServiceKnownType(typeof(SendBulkMessageResponse))]
        [ServiceKnownType(typeof(SendMessageResponse[]))]
        [ServiceKnownType(typeof(SendVideoVisitationInviteResponse))]
        [ServiceKnownType(typeof(SaveDraftResponse))]
        [ServiceKnownType(typeof(clGetContactListResponse))]
        [ServiceKnownType(typeof(GetIssueListResponse))]
        [ServiceKnownType(typeof(WSIssueListItem[]))]
        [ServiceKnownType(typeof(WSIssueListItem))]
        [ServiceKnownType(typeof(GetIssueListResponse.ResponseCodes))]
        [ServiceKnownType(typeof(LoadIssueByIDResponse))]
        [ServiceKnownType(typeof(LoadIssueByIDResponse.ResponseCodes))]
        [ServiceKnownType(typeof(GetWorkflowListResponse))]
        [ServiceKnownType(typeof(GetWorkflowListResponse.ResponseCodes))]
        [ServiceKnownType(typeof(CreateNewIssueResponse))]
        [ServiceKnownType(typeof(CreateNewIssueResponse.ResponseCodes))]
        [ServiceKnownType(typeof(SubmitTransitionDataResponse))]
        [ServiceKnownType(typeof(SubmitTransitionDataResponse.ResponseCodes))]
        [ServiceKnownType(typeof(TransitionIssueResponse))]
        [ServiceKnownType(typeof(TransitionIssueResponse.ResponseCodes))]
        [ServiceKnownType(typeof(GetTransactionListResponse))]
        [ServiceKnownType(typeof(DraneTiaDebt[]))]
        [ServiceKnownType(typeof(DraneTiaDebt))]
        [ServiceKnownType(typeof(GetTransactionListResponse.Responses))]
        [ServiceKnownType(typeof(DraneTiaTransaction[]))]
        [ServiceKnownType(typeof(DraneTiaTransaction))]
        [ServiceKnownType(typeof(GetBookListResponse))]
        [ServiceKnownType(typeof(GetBookListResponse.Book[]))]
        [ServiceKnownType(typeof(GetBookListResponse.Book))]
        [ServiceKnownType(typeof(GetBookListResponse.TypeOfBook))]
        [ServiceKnownType(typeof(GetBookListResponse.Responses))]
        [ServiceKnownType(typeof(MarkMessageReadResponse))]
        [ServiceKnownType(typeof(GetIdentifyingStationAndBayResponse))]
        [ServiceKnownType(typeof(GetSettingsResponse))]
        [ServiceKnownType(typeof(WSKioskNotification[]))]
        [ServiceKnownType(typeof(WSKioskNotification))]
        [ServiceKnownType(typeof(TabletCountStatusResponse))]
        [ServiceKnownType(typeof(GetPendingSmartCardLoadsResult))]
        [ServiceKnownType(typeof(GetPendingSmartCardLoadsResult.PendingLoadTypes))]
        [ServiceKnownType(typeof(GetPendingSmartCardLoadsResult.Responses))]
        [ServiceKnownType(typeof(LoadSmartCardResult))]
        [ServiceKnownType(typeof(LoadSmartCardResult.Responses))]
        [ServiceKnownType(typeof(SmartCardLoadedResult))]
        [ServiceKnownType(typeof(SmartCardLoadedResult.Responses))]
        [ServiceKnownType(typeof(IsGoldPassActiveResponse))]
        [ServiceKnownType(typeof(IsGoldPassActiveResponse.ResponseCodes))]
        [ServiceKnownType(typeof(IsAnalyticsEnabledResponse))]
        [ServiceKnownType(typeof(IsAnalyticsEnabledResponse.ResponseCodes))]
        [ServiceKnownType(typeof(GetLockdownOrdersNeedingVerificationResponse))]
        [ServiceKnownType(typeof(WSLockdownOrdersForVerification[]))]
        [ServiceKnownType(typeof(WSLockdownOrdersForVerification))]
        [ServiceKnownType(typeof(GetLockdownOrdersNeedingVerificationResponse.ResponseCodes))]
        [ServiceKnownType(typeof(GetKioskOrdersForVerificationResponse))]
        [ServiceKnownType(typeof(WSLockdownVerificationOrderItem[]))]
        [ServiceKnownType(typeof(WSLockdownVerificationOrderItem))]
        [ServiceKnownType(typeof(GetKioskOrdersForVerificationResponse.ResponseCodes))]
        [ServiceKnownType(typeof(ConfirmOfficerUserCodeResponse))]
        [ServiceKnownType(typeof(ConfirmOfficerUserCodeResponse.ResponseCodes))]
        [ServiceKnownType(typeof(SaveOfficerOrderVerificationModificationsResponse))]
        [ServiceKnownType(typeof(SaveOfficerOrderVerificationModificationsResponse.ResponseCodes))]
        [ServiceKnownType(typeof(ConfirmInmateOrderVerificationResponse))]
        [ServiceKnownType(typeof(ConfirmInmateOrderVerificationResponse.ResponseCodes))]
        [ServiceKnownType(typeof(StoreLoginPictureResponse))]
        [ServiceKnownType(typeof(StoreLoginPictureResponse.ResponseCodes))]
        [ServiceKnownType(typeof(KeyValuePair<string, string>))]
        [ServiceKnownType(typeof(SessionDetailRegistryTypeEnum))]
        [ServiceKnownType(typeof(Terms2AcceptanceAcceptanceTypes))]
        [ServiceKnownType(typeof(AdminNotificationNotificationTypes))]
        [ServiceKnownType(typeof(ScheduledTaskTypes))]
        [ServiceKnownType(typeof(CallCallServers))]
        [ServiceKnownType(typeof(CallCallTypes))]
        [ServiceKnownType(typeof(TimedProductProductTypes))]
        [ServiceKnownType(typeof(LockdownOrderItem[]))]
        [ServiceKnownType(typeof(LockdownOrderItem))]
        [ServiceKnownType(typeof(LockdownProduct))]
        [ServiceKnownType(typeof(LockdownProduct[]))]
        [ServiceKnownType(typeof(LockdownRequestorSetQuantityResponseType))]
        [ServiceKnownType(typeof(EntityMessageMessageTypes))]
        [ServiceKnownType(typeof(clContact))]
        [ServiceKnownType(typeof(EntityMessageTransportMethodType))]
        [ServiceKnownType(typeof(EntityEntityGroupEnum))]
        [ServiceKnownType(typeof(EntityMessageSendMessageResult))]
        [ServiceKnownType(typeof(clContact[]))]
        [ServiceKnownType(typeof(WSIssue))]
        [ServiceKnownType(typeof(WSWorkflowStep[]))]
        [ServiceKnownType(typeof(WSWorkflowStep))]
        [ServiceKnownType(typeof(WSWorkflowTransition[]))]
        [ServiceKnownType(typeof(WSWorkflowTransition))]
        [ServiceKnownType(typeof(WSIssueDetail[]))]
        [ServiceKnownType(typeof(WSIssueDetail))]
        [ServiceKnownType(typeof(WSCustomField[]))]
        [ServiceKnownType(typeof(WSCustomField))]
        [ServiceKnownType(typeof(CustomFieldDataTypes))]
        [ServiceKnownType(typeof(WSCustomFieldOption[]))]
        [ServiceKnownType(typeof(WSCustomFieldOption))]
        [ServiceKnownType(typeof(WSIssueComment[]))]
        [ServiceKnownType(typeof(WSIssueComment))]
        [ServiceKnownType(typeof(TabletCountCountStatus))]
        [ServiceKnownType(typeof(KioskNetworkStatusNetworkStatusEnum))]
        [ServiceKnownType(typeof(int[]))]
        [ServiceKnownType(typeof(Dictionary<string, string>))]
        [ServiceKnownType(typeof(Dictionary<string, object>))]
        [ServiceKnownType(typeof(string[]))]
        [ServiceKnownType(typeof(System.Guid[]))]
        [ServiceKnownType(typeof(Dictionary<int, WSWorkflowTransition[]>))]
        [ServiceKnownType(typeof(Dictionary<int, Dictionary<WSWorkflowTransition, WSCustomField>>))]
        [ServiceKnownType(typeof(Dictionary<WSWorkflowTransition, WSCustomField>))]
        [ServiceKnownType(typeof(Dictionary<int, object>))]
        [ServiceKnownType(typeof(UserDetails))]
        [ServiceKnownType(typeof(UserDetails.EntityGroupEnum))]
        [ServiceKnownType(typeof(UserDetails.FacilityUserSubGroupEnum))]
        [ServiceKnownType(typeof(DateTimeOffset))]
        [ServiceKnownType(typeof(SessionDetailCookieData[]))]
        [ServiceKnownType(typeof(SessionDetailCookieData))]
        [ServiceKnownType(typeof(GetBondsResponse))]
        [ServiceKnownType(typeof(DraneTiaBond[]))]
        [ServiceKnownType(typeof(DraneTiaBond))]
        [ServiceKnownType(typeof(GetBondsResponse.Responses))]
        [ServiceKnownType(typeof(GetResidentChargesResponse))]
        [ServiceKnownType(typeof(DraneTiaResidentCharge[]))]
        [ServiceKnownType(typeof(DraneTiaResidentCharge))]
        [ServiceKnownType(typeof(GetResidentChargesResponse.Responses))]
        [ServiceKnownType(typeof(DraneTiaEmailPriceException))]
        [ServiceKnownType(typeof(EmailPriceExceptionsResponse.Responses))]
        [ServiceKnownType(typeof(GenericResponse))]
        [ServiceKnownType(typeof(ResponseBase))]
        [ServiceKnownType(typeof(ResponseBase.ResponseCodes))]
        [ServiceKnownType(typeof(GetCalendarEventsListResult))]
        [ServiceKnownType(typeof(GetCalendarEventsListResult.Responses))]
        [ServiceKnownType(typeof(WSEntityCalendarEvent[]))]
        [ServiceKnownType(typeof(WSEntityCalendarEvent))]
        [ServiceKnownType(typeof(MarkVersionedTermsAgreedToResult))]
        [ServiceKnownType(typeof(MarkVersionedTermsAgreedToResult.Responses))]
        [ServiceKnownType(typeof(CreateAdminNotificationResponse))]
        [ServiceKnownType(typeof(CreateAdminNotificationResponse.Responses))]
        [ServiceKnownType(typeof(CallAfterWarningThresholdWarnings))]
        [ServiceKnownType(typeof(LogCallAfterWarningResponse))]
        [ServiceKnownType(typeof(LogCallAfterWarningResponse.Responses))]
        [ServiceKnownType(typeof(GetActiveCallResponse))]
        [ServiceKnownType(typeof(WSCall))]
        [ServiceKnownType(typeof(WSScheduledTask))]
        [ServiceKnownType(typeof(GetActiveCallResponse.Responses))]
        [ServiceKnownType(typeof(GetRadioGenresResponse))]
        [ServiceKnownType(typeof(Genre[]))]
        [ServiceKnownType(typeof(Genre))]
        [ServiceKnownType(typeof(GetRadioGenresResponse.ResponseCodes))]
        [ServiceKnownType(typeof(CreateCallResponse))]
        [ServiceKnownType(typeof(CreateCallResponse.ResponseCodes))]
        [ServiceKnownType(typeof(IsCallEndedResponse))]
        [ServiceKnownType(typeof(IsCallEndedResponse.ResponseCodes))]
        [ServiceKnownType(typeof(IsCallAnsweredResponse))]
        [ServiceKnownType(typeof(IsCallAnsweredResponse.ResponseCodes))]
        [ServiceKnownType(typeof(GetCallToAnswerResponse))]
        [ServiceKnownType(typeof(GetCallToAnswerResponse.Responses))]
        object LogLowBatteryCall(int CallID, bool CallAccepted, uint BatteryPercentage);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/LogLowBatteryCall", ReplyAction="urn:ResidentKiosk/LogLowBatteryCallResponse")]
        System.IAsyncResult BeginLogLowBatteryCall(int CallID, bool CallAccepted, uint BatteryPercentage, System.AsyncCallback callback, object asyncState);

        object EndLogLowBatteryCall(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/LogCallAfterWarning", ReplyAction="urn:ResidentKiosk/LogCallAfterWarningResponse")]
        LogCallAfterWarningResponse LogCallAfterWarning(System.Guid LoginTicket, int CallID, bool CallAccepted, uint BatteryPercentage, byte WifiStrength, byte CPUUsage, short MemoryAvailable, int DownloadSpeed, int UploadSpeed, float Temperature, CallAfterWarningThresholdWarnings ThresholdWarnings);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/LogCallAfterWarning", ReplyAction="urn:ResidentKiosk/LogCallAfterWarningResponse")]
        System.IAsyncResult BeginLogCallAfterWarning(System.Guid LoginTicket, int CallID, bool CallAccepted, uint BatteryPercentage, byte WifiStrength, byte CPUUsage, short MemoryAvailable, int DownloadSpeed, int UploadSpeed, float Temperature, CallAfterWarningThresholdWarnings ThresholdWarnings, System.AsyncCallback callback, object asyncState);

        LogCallAfterWarningResponse EndLogCallAfterWarning(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetActiveCall", ReplyAction="urn:ResidentKiosk/GetActiveCallResponse")]
        GetActiveCallResponse GetActiveCall(System.Guid LoginTicket, System.Guid KioskGuid);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetActiveCall", ReplyAction="urn:ResidentKiosk/GetActiveCallResponse")]
        System.IAsyncResult BeginGetActiveCall(System.Guid LoginTicket, System.Guid KioskGuid, System.AsyncCallback callback, object asyncState);

        GetActiveCallResponse EndGetActiveCall(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetRadioGenres", ReplyAction="urn:ResidentKiosk/GetRadioGenresResponse")]
        GetRadioGenresResponse GetRadioGenres(System.Guid LoginTicket);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetRadioGenres", ReplyAction="urn:ResidentKiosk/GetRadioGenresResponse")]
        System.IAsyncResult BeginGetRadioGenres(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState);

        GetRadioGenresResponse EndGetRadioGenres(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetRadioSubGenres", ReplyAction="urn:ResidentKiosk/GetRadioSubGenresResponse")]
        GetRadioGenresResponse GetRadioSubGenres(System.Guid LoginTicket, string ParentGenreID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetRadioSubGenres", ReplyAction="urn:ResidentKiosk/GetRadioSubGenresResponse")]
        System.IAsyncResult BeginGetRadioSubGenres(System.Guid LoginTicket, string ParentGenreID, System.AsyncCallback callback, object asyncState);

        GetRadioGenresResponse EndGetRadioSubGenres(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/CreateCall", ReplyAction="urn:ResidentKiosk/CreateCallResponse")]
        CreateCallResponse CreateCall(System.Guid LoginTicket, int CalledEntityID, CallCallTypes CallType, System.Guid KioskGUID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/CreateCall", ReplyAction="urn:ResidentKiosk/CreateCallResponse")]
        System.IAsyncResult BeginCreateCall(System.Guid LoginTicket, int CalledEntityID, CallCallTypes CallType, System.Guid KioskGUID, System.AsyncCallback callback, object asyncState);

        CreateCallResponse EndCreateCall(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/IsCallEnded", ReplyAction="urn:ResidentKiosk/IsCallEndedResponse")]
        IsCallEndedResponse IsCallEnded(string Token, int CallID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/IsCallEnded", ReplyAction="urn:ResidentKiosk/IsCallEndedResponse")]
        System.IAsyncResult BeginIsCallEnded(string Token, int CallID, System.AsyncCallback callback, object asyncState);

        IsCallEndedResponse EndIsCallEnded(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/IsCallAnswered", ReplyAction="urn:ResidentKiosk/IsCallAnsweredResponse")]
        IsCallAnsweredResponse IsCallAnswered(System.Guid LoginTicket, int CallID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/IsCallAnswered", ReplyAction="urn:ResidentKiosk/IsCallAnsweredResponse")]
        System.IAsyncResult BeginIsCallAnswered(System.Guid LoginTicket, int CallID, System.AsyncCallback callback, object asyncState);

        IsCallAnsweredResponse EndIsCallAnswered(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetCallToAnswer", ReplyAction="urn:ResidentKiosk/GetCallToAnswerResponse")]
        GetCallToAnswerResponse GetCallToAnswer(System.Guid LoginTicket, int CallID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetCallToAnswer", ReplyAction="urn:ResidentKiosk/GetCallToAnswerResponse")]
        System.IAsyncResult BeginGetCallToAnswer(System.Guid LoginTicket, int CallID, System.AsyncCallback callback, object asyncState);

        GetCallToAnswerResponse EndGetCallToAnswer(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetScheduledCall", ReplyAction="urn:ResidentKiosk/GetScheduledCallResponse")]
        GetScheduledCallResponse GetScheduledCall(System.Guid LoginTicket, int ScheduledTaskID, System.Guid KioskGUID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetScheduledCall", ReplyAction="urn:ResidentKiosk/GetScheduledCallResponse")]
        System.IAsyncResult BeginGetScheduledCall(System.Guid LoginTicket, int ScheduledTaskID, System.Guid KioskGUID, System.AsyncCallback callback, object asyncState);

        GetScheduledCallResponse EndGetScheduledCall(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/ActivateWaitingTimedProduct", ReplyAction="urn:ResidentKiosk/ActivateWaitingTimedProductResponse")]
        TimedProductActivationResponse ActivateWaitingTimedProduct(int ResidentEntityID, bool EndCurrentGoldPass, System.Guid KioskGUID, TimedProductProductTypes Type, bool VerificationEnabled);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/ActivateWaitingTimedProduct", ReplyAction="urn:ResidentKiosk/ActivateWaitingTimedProductResponse")]
        System.IAsyncResult BeginActivateWaitingTimedProduct(int ResidentEntityID, bool EndCurrentGoldPass, System.Guid KioskGUID, TimedProductProductTypes Type, bool VerificationEnabled, System.AsyncCallback callback, object asyncState);

        TimedProductActivationResponse EndActivateWaitingTimedProduct(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/KioskTimeRemaining", ReplyAction="urn:ResidentKiosk/KioskTimeRemainingResponse")]
        KioskTimeRemainingResponse KioskTimeRemaining(string ResidentID, System.Guid KioskGUID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/KioskTimeRemaining", ReplyAction="urn:ResidentKiosk/KioskTimeRemainingResponse")]
        System.IAsyncResult BeginKioskTimeRemaining(string ResidentID, System.Guid KioskGUID, System.AsyncCallback callback, object asyncState);

        KioskTimeRemainingResponse EndKioskTimeRemaining(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/Login", ReplyAction="urn:ResidentKiosk/LoginResponse")]
        ResidentLoginResult Login(string ResidentID, string ResidentPW, System.Guid KioskGUID, string SmartCardNumber, int SmartCardBalance, int CurrentBatteryCharge);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/Login", ReplyAction="urn:ResidentKiosk/LoginResponse")]
        System.IAsyncResult BeginLogin(string ResidentID, string ResidentPW, System.Guid KioskGUID, string SmartCardNumber, int SmartCardBalance, int CurrentBatteryCharge, System.AsyncCallback callback, object asyncState);

        ResidentLoginResult EndLogin(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/Login2", ReplyAction="urn:ResidentKiosk/Login2Response")]
        ResidentLoginResult Login2(string ResidentID, string ResidentPW, System.Guid KioskGUID, string SmartCardNumber, int SmartCardBalance, int CurrentBatteryCharge, string Language);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/Login2", ReplyAction="urn:ResidentKiosk/Login2Response")]
        System.IAsyncResult BeginLogin2(string ResidentID, string ResidentPW, System.Guid KioskGUID, string SmartCardNumber, int SmartCardBalance, int CurrentBatteryCharge, string Language, System.AsyncCallback callback, object asyncState);

        ResidentLoginResult EndLogin2(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/LoginOld", ReplyAction="urn:ResidentKiosk/LoginOldResponse")]
        ResidentLoginResult LoginOld(string ResidentID, string ResidentPW, System.Guid KioskGUID, System.DateTimeOffset LocalTime, string SmartCardNumber, int SmartCardBalance);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/LoginOld", ReplyAction="urn:ResidentKiosk/LoginOldResponse")]
        System.IAsyncResult BeginLoginOld(string ResidentID, string ResidentPW, System.Guid KioskGUID, System.DateTimeOffset LocalTime, string SmartCardNumber, int SmartCardBalance, System.AsyncCallback callback, object asyncState);

        ResidentLoginResult EndLoginOld(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetCommissaryData", ReplyAction="urn:ResidentKiosk/GetCommissaryDataResponse")]
        GetCommissaryDataResponse GetCommissaryData(System.Guid Loginticket);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetCommissaryData", ReplyAction="urn:ResidentKiosk/GetCommissaryDataResponse")]
        System.IAsyncResult BeginGetCommissaryData(System.Guid Loginticket, System.AsyncCallback callback, object asyncState);

        GetCommissaryDataResponse EndGetCommissaryData(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/AddItemToOrder", ReplyAction="urn:ResidentKiosk/AddItemToOrderResponse")]
        AddItemToOrderResponse AddItemToOrder(System.Guid LoginTicket, int ProductCode, int Qty);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/AddItemToOrder", ReplyAction="urn:ResidentKiosk/AddItemToOrderResponse")]
        System.IAsyncResult BeginAddItemToOrder(System.Guid LoginTicket, int ProductCode, int Qty, System.AsyncCallback callback, object asyncState);

        AddItemToOrderResponse EndAddItemToOrder(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetActualBalance", ReplyAction="urn:ResidentKiosk/GetActualBalanceResponse")]
        GetActualBalanceResponse GetActualBalance(System.Guid LoginTicket);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetActualBalance", ReplyAction="urn:ResidentKiosk/GetActualBalanceResponse")]
        System.IAsyncResult BeginGetActualBalance(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState);

        GetActualBalanceResponse EndGetActualBalance(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetActualBalance2", ReplyAction="urn:ResidentKiosk/GetActualBalance2Response")]
        GetActualBalanceResponse GetActualBalance2(string SecurityToken, int EntityID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetActualBalance2", ReplyAction="urn:ResidentKiosk/GetActualBalance2Response")]
        System.IAsyncResult BeginGetActualBalance2(string SecurityToken, int EntityID, System.AsyncCallback callback, object asyncState);

        GetActualBalanceResponse EndGetActualBalance2(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/Logoff", ReplyAction="urn:ResidentKiosk/LogoffResponse")]
        KioskLogoffResponse Logoff(int SessionID, System.Guid LoginTicket, System.Guid KioskGUID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/Logoff", ReplyAction="urn:ResidentKiosk/LogoffResponse")]
        System.IAsyncResult BeginLogoff(int SessionID, System.Guid LoginTicket, System.Guid KioskGUID, System.AsyncCallback callback, object asyncState);

        KioskLogoffResponse EndLogoff(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/HasPWD", ReplyAction="urn:ResidentKiosk/HasPWDResponse")]
        HasPwdResponse HasPWD(string ResidentID, System.Guid KioskGUID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/HasPWD", ReplyAction="urn:ResidentKiosk/HasPWDResponse")]
        System.IAsyncResult BeginHasPWD(string ResidentID, System.Guid KioskGUID, System.AsyncCallback callback, object asyncState);

        HasPwdResponse EndHasPWD(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/ChangeResidentPassword", ReplyAction="urn:ResidentKiosk/ChangeResidentPasswordResponse")]
        ChangeResidentPasswordResponse ChangeResidentPassword(System.Guid LoginTicket, string OldPassword, string NewPassword);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/ChangeResidentPassword", ReplyAction="urn:ResidentKiosk/ChangeResidentPasswordResponse")]
        System.IAsyncResult BeginChangeResidentPassword(System.Guid LoginTicket, string OldPassword, string NewPassword, System.AsyncCallback callback, object asyncState);

        ChangeResidentPasswordResponse EndChangeResidentPassword(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/CreateResidentPassword", ReplyAction="urn:ResidentKiosk/CreateResidentPasswordResponse")]
        CreateResidentPasswordResponse CreateResidentPassword(string ResidentID, System.Guid KioskGUID, string NewPassword);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/CreateResidentPassword", ReplyAction="urn:ResidentKiosk/CreateResidentPasswordResponse")]
        System.IAsyncResult BeginCreateResidentPassword(string ResidentID, System.Guid KioskGUID, string NewPassword, System.AsyncCallback callback, object asyncState);

        CreateResidentPasswordResponse EndCreateResidentPassword(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetSubscriptionStatus", ReplyAction="urn:ResidentKiosk/GetSubscriptionStatusResponse")]
        GetSubscriptionStatusResult GetSubscriptionStatus(System.Guid LoginTicket);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetSubscriptionStatus", ReplyAction="urn:ResidentKiosk/GetSubscriptionStatusResponse")]
        System.IAsyncResult BeginGetSubscriptionStatus(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState);

        GetSubscriptionStatusResult EndGetSubscriptionStatus(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/SessionOp", ReplyAction="urn:ResidentKiosk/SessionOpResponse")]
        clSessionOperateSessionResponse SessionOp(System.Guid LoginTicket, clSessionOperateSessionOperate Operation);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/SessionOp", ReplyAction="urn:ResidentKiosk/SessionOpResponse")]
        System.IAsyncResult BeginSessionOp(System.Guid LoginTicket, clSessionOperateSessionOperate Operation, System.AsyncCallback callback, object asyncState);

        clSessionOperateSessionResponse EndSessionOp(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/IsKioskRegistered", ReplyAction="urn:ResidentKiosk/IsKioskRegisteredResponse")]
        IsKioskRegisteredResponse IsKioskRegistered(System.Guid KioskGUID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/IsKioskRegistered", ReplyAction="urn:ResidentKiosk/IsKioskRegisteredResponse")]
        System.IAsyncResult BeginIsKioskRegistered(System.Guid KioskGUID, System.AsyncCallback callback, object asyncState);

        IsKioskRegisteredResponse EndIsKioskRegistered(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/IsKioskRegistered2", ReplyAction="urn:ResidentKiosk/IsKioskRegistered2Response")]
        IsKioskRegisteredResponse2 IsKioskRegistered2(System.Guid KioskGUID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/IsKioskRegistered2", ReplyAction="urn:ResidentKiosk/IsKioskRegistered2Response")]
        System.IAsyncResult BeginIsKioskRegistered2(System.Guid KioskGUID, System.AsyncCallback callback, object asyncState);

        IsKioskRegisteredResponse2 EndIsKioskRegistered2(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/IsKioskRegistered3", ReplyAction="urn:ResidentKiosk/IsKioskRegistered3Response")]
        IsKioskRegisteredResponse3 IsKioskRegistered3(System.Guid KioskGUID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/IsKioskRegistered3", ReplyAction="urn:ResidentKiosk/IsKioskRegistered3Response")]
        System.IAsyncResult BeginIsKioskRegistered3(System.Guid KioskGUID, System.AsyncCallback callback, object asyncState);

        IsKioskRegisteredResponse3 EndIsKioskRegistered3(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/RegisterResidentKiosk", ReplyAction="urn:ResidentKiosk/RegisterResidentKioskResponse")]
        RegisterResidentKioskResponse RegisterResidentKiosk(System.Guid KioskGUID, int FacilityID, string Name, Dictionary<string, object> Settings);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/RegisterResidentKiosk", ReplyAction="urn:ResidentKiosk/RegisterResidentKioskResponse")]
        System.IAsyncResult BeginRegisterResidentKiosk(System.Guid KioskGUID, int FacilityID, string Name, Dictionary<string, object> Settings, System.AsyncCallback callback, object asyncState);

        RegisterResidentKioskResponse EndRegisterResidentKiosk(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetRingingCalls", ReplyAction="urn:ResidentKiosk/GetRingingCallsResponse")]
        GetRingingCallsResponse GetRingingCalls(System.Guid KioskGuid, int CalledEntityID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetRingingCalls", ReplyAction="urn:ResidentKiosk/GetRingingCallsResponse")]
        System.IAsyncResult BeginGetRingingCalls(System.Guid KioskGuid, int CalledEntityID, System.AsyncCallback callback, object asyncState);

        GetRingingCallsResponse EndGetRingingCalls(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/ActivateResidentSubscription", ReplyAction="urn:ResidentKiosk/ActivateResidentSubscriptionResponse")]
        ActivateResidentSubscriptionResult ActivateResidentSubscription(System.Guid LoginTicket);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/ActivateResidentSubscription", ReplyAction="urn:ResidentKiosk/ActivateResidentSubscriptionResponse")]
        System.IAsyncResult BeginActivateResidentSubscription(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState);

        ActivateResidentSubscriptionResult EndActivateResidentSubscription(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/CancelSubscription", ReplyAction="urn:ResidentKiosk/CancelSubscriptionResponse")]
        CancelSubscriptionResponse CancelSubscription(System.Guid LoginTicket);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/CancelSubscription", ReplyAction="urn:ResidentKiosk/CancelSubscriptionResponse")]
        System.IAsyncResult BeginCancelSubscription(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState);

        CancelSubscriptionResponse EndCancelSubscription(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/CheckContactStatus", ReplyAction="urn:ResidentKiosk/CheckContactStatusResponse")]
        CheckContactStatusResponse CheckContactStatus(System.Guid LoginTicket, int ContactEntityID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/CheckContactStatus", ReplyAction="urn:ResidentKiosk/CheckContactStatusResponse")]
        System.IAsyncResult BeginCheckContactStatus(System.Guid LoginTicket, int ContactEntityID, System.AsyncCallback callback, object asyncState);

        CheckContactStatusResponse EndCheckContactStatus(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/ResidentCreateNewContact", ReplyAction="urn:ResidentKiosk/ResidentCreateNewContactResponse")]
        ResidentCreateNewContactResponse ResidentCreateNewContact(System.Guid LoginTicket, string ContactEmail);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/ResidentCreateNewContact", ReplyAction="urn:ResidentKiosk/ResidentCreateNewContactResponse")]
        System.IAsyncResult BeginResidentCreateNewContact(System.Guid LoginTicket, string ContactEmail, System.AsyncCallback callback, object asyncState);

        ResidentCreateNewContactResponse EndResidentCreateNewContact(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/ResidentCreateNewContactForGoldPass", ReplyAction="urn:ResidentKiosk/ResidentCreateNewContactForGoldPassResponse")]
        ResidentCreateNewContactResponse ResidentCreateNewContactForGoldPass(string SecurityToken, string ResidentEntityID, string ContactEmail, System.Guid KioskGUID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/ResidentCreateNewContactForGoldPass", ReplyAction="urn:ResidentKiosk/ResidentCreateNewContactForGoldPassResponse")]
        System.IAsyncResult BeginResidentCreateNewContactForGoldPass(string SecurityToken, string ResidentEntityID, string ContactEmail, System.Guid KioskGUID, System.AsyncCallback callback, object asyncState);

        ResidentCreateNewContactResponse EndResidentCreateNewContactForGoldPass(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/MarkOrientationVideoViewed", ReplyAction="urn:ResidentKiosk/MarkOrientationVideoViewedResponse")]
        ResidentUpdateResponse MarkOrientationVideoViewed(System.Guid LoginTicket);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/MarkOrientationVideoViewed", ReplyAction="urn:ResidentKiosk/MarkOrientationVideoViewedResponse")]
        System.IAsyncResult BeginMarkOrientationVideoViewed(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState);

        ResidentUpdateResponse EndMarkOrientationVideoViewed(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/MarkPreaVideoViewed", ReplyAction="urn:ResidentKiosk/MarkPreaVideoViewedResponse")]
        ResidentUpdateResponse MarkPreaVideoViewed(System.Guid LoginTicket);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/MarkPreaVideoViewed", ReplyAction="urn:ResidentKiosk/MarkPreaVideoViewedResponse")]
        System.IAsyncResult BeginMarkPreaVideoViewed(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState);

        ResidentUpdateResponse EndMarkPreaVideoViewed(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/MarkHandbookViewed", ReplyAction="urn:ResidentKiosk/MarkHandbookViewedResponse")]
        ResidentUpdateResponse MarkHandbookViewed(System.Guid LoginTicket);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/MarkHandbookViewed", ReplyAction="urn:ResidentKiosk/MarkHandbookViewedResponse")]
        System.IAsyncResult BeginMarkHandbookViewed(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState);

        ResidentUpdateResponse EndMarkHandbookViewed(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetNewEmailList", ReplyAction="urn:ResidentKiosk/GetNewEmailListResponse")]
        string GetNewEmailList(string KioskID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetNewEmailList", ReplyAction="urn:ResidentKiosk/GetNewEmailListResponse")]
        System.IAsyncResult BeginGetNewEmailList(string KioskID, System.AsyncCallback callback, object asyncState);

        string EndGetNewEmailList(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetNewMailList2", ReplyAction="urn:ResidentKiosk/GetNewMailList2Response")]
        string[] GetNewMailList2(string KioskID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetNewMailList2", ReplyAction="urn:ResidentKiosk/GetNewMailList2Response")]
        System.IAsyncResult BeginGetNewMailList2(string KioskID, System.AsyncCallback callback, object asyncState);

        string[] EndGetNewMailList2(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetApprovedInboxCount", ReplyAction="urn:ResidentKiosk/GetApprovedInboxCountResponse")]
        int GetApprovedInboxCount(System.Guid LoginTicket);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetApprovedInboxCount", ReplyAction="urn:ResidentKiosk/GetApprovedInboxCountResponse")]
        System.IAsyncResult BeginGetApprovedInboxCount(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState);

        int EndGetApprovedInboxCount(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetApprovedInboxLimited", ReplyAction="urn:ResidentKiosk/GetApprovedInboxLimitedResponse")]
        GetMailListingResult GetApprovedInboxLimited(string SecurityToken, System.Guid LoginTicket, int RequestedResultsPage, int MaxItemsPerPage);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetApprovedInboxLimited", ReplyAction="urn:ResidentKiosk/GetApprovedInboxLimitedResponse")]
        System.IAsyncResult BeginGetApprovedInboxLimited(string SecurityToken, System.Guid LoginTicket, int RequestedResultsPage, int MaxItemsPerPage, System.AsyncCallback callback, object asyncState);

        GetMailListingResult EndGetApprovedInboxLimited(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/ResidentHasReceivedNewMail", ReplyAction="urn:ResidentKiosk/ResidentHasReceivedNewMailResponse")]
        bool ResidentHasReceivedNewMail(string SecurityToken, System.Guid LoginTicket, System.DateTime DateLastChecked);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/ResidentHasReceivedNewMail", ReplyAction="urn:ResidentKiosk/ResidentHasReceivedNewMailResponse")]
        System.IAsyncResult BeginResidentHasReceivedNewMail(string SecurityToken, System.Guid LoginTicket, System.DateTime DateLastChecked, System.AsyncCallback callback, object asyncState);

        bool EndResidentHasReceivedNewMail(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetApprovedInboxList", ReplyAction="urn:ResidentKiosk/GetApprovedInboxListResponse")]
        GetMailListingResult GetApprovedInboxList(System.Guid LoginTicket);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetApprovedInboxList", ReplyAction="urn:ResidentKiosk/GetApprovedInboxListResponse")]
        System.IAsyncResult BeginGetApprovedInboxList(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState);

        GetMailListingResult EndGetApprovedInboxList(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetDraftListLimited", ReplyAction="urn:ResidentKiosk/GetDraftListLimitedResponse")]
        GetMailListingResult GetDraftListLimited(string SecurityToken, System.Guid LoginTicket, int RequestedResultsPage, int MaxItemsPerPage);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetDraftListLimited", ReplyAction="urn:ResidentKiosk/GetDraftListLimitedResponse")]
        System.IAsyncResult BeginGetDraftListLimited(string SecurityToken, System.Guid LoginTicket, int RequestedResultsPage, int MaxItemsPerPage, System.AsyncCallback callback, object asyncState);

        GetMailListingResult EndGetDraftListLimited(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetDraftList", ReplyAction="urn:ResidentKiosk/GetDraftListResponse")]
        GetMailListingResult GetDraftList(System.Guid LoginTicket);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetDraftList", ReplyAction="urn:ResidentKiosk/GetDraftListResponse")]
        System.IAsyncResult BeginGetDraftList(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState);

        GetMailListingResult EndGetDraftList(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetEntityMessage", ReplyAction="urn:ResidentKiosk/GetEntityMessageResponse")]
        GetEntityMessageResponse GetEntityMessage(System.Guid LoginTicket, int MessageID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetEntityMessage", ReplyAction="urn:ResidentKiosk/GetEntityMessageResponse")]
        System.IAsyncResult BeginGetEntityMessage(System.Guid LoginTicket, int MessageID, System.AsyncCallback callback, object asyncState);

        GetEntityMessageResponse EndGetEntityMessage(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetMailListingFromResidentLimited", ReplyAction="urn:ResidentKiosk/GetMailListingFromResidentLimitedResponse")]
        GetMailListingResult GetMailListingFromResidentLimited(string SecurityToken, System.Guid LoginTicket, int RequestedResultsPage, int MaxItemsPerPage);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetMailListingFromResidentLimited", ReplyAction="urn:ResidentKiosk/GetMailListingFromResidentLimitedResponse")]
        System.IAsyncResult BeginGetMailListingFromResidentLimited(string SecurityToken, System.Guid LoginTicket, int RequestedResultsPage, int MaxItemsPerPage, System.AsyncCallback callback, object asyncState);

        GetMailListingResult EndGetMailListingFromResidentLimited(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetMailListingFromResident", ReplyAction="urn:ResidentKiosk/GetMailListingFromResidentResponse")]
        GetMailListingResult GetMailListingFromResident(System.Guid LoginTicket);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetMailListingFromResident", ReplyAction="urn:ResidentKiosk/GetMailListingFromResidentResponse")]
        System.IAsyncResult BeginGetMailListingFromResident(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState);

        GetMailListingResult EndGetMailListingFromResident(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetGoldPassOutsideUserList", ReplyAction="urn:ResidentKiosk/GetGoldPassOutsideUserListResponse")]
        GetGoldPassOutsideUserListResult GetGoldPassOutsideUserList(string SecurityToken, int ResidentEntityID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetGoldPassOutsideUserList", ReplyAction="urn:ResidentKiosk/GetGoldPassOutsideUserListResponse")]
        System.IAsyncResult BeginGetGoldPassOutsideUserList(string SecurityToken, int ResidentEntityID, System.AsyncCallback callback, object asyncState);

        GetGoldPassOutsideUserListResult EndGetGoldPassOutsideUserList(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/RequestGoldPass", ReplyAction="urn:ResidentKiosk/RequestGoldPassResponse")]
        void RequestGoldPass(string SecurityToken, int ResidentEntityID, int FundingEntityID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/RequestGoldPass", ReplyAction="urn:ResidentKiosk/RequestGoldPassResponse")]
        System.IAsyncResult BeginRequestGoldPass(string SecurityToken, int ResidentEntityID, int FundingEntityID, System.AsyncCallback callback, object asyncState);

        void EndRequestGoldPass(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/VerifyGoldPassActivation", ReplyAction="urn:ResidentKiosk/VerifyGoldPassActivationResponse")]
        bool VerifyGoldPassActivation(string SecurityToken, int ResidentEntityID, int SessionID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/VerifyGoldPassActivation", ReplyAction="urn:ResidentKiosk/VerifyGoldPassActivationResponse")]
        System.IAsyncResult BeginVerifyGoldPassActivation(string SecurityToken, int ResidentEntityID, int SessionID, System.AsyncCallback callback, object asyncState);

        bool EndVerifyGoldPassActivation(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/PurchaseGoldPass", ReplyAction="urn:ResidentKiosk/PurchaseGoldPassResponse")]
        PurchaseTimedProductResponse PurchaseGoldPass(string SecurityToken, int ResidentEntityID, int ProductID, bool EndCurrentGoldPass, System.Guid KioskGuid, bool VerificationEnabled);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/PurchaseGoldPass", ReplyAction="urn:ResidentKiosk/PurchaseGoldPassResponse")]
        System.IAsyncResult BeginPurchaseGoldPass(string SecurityToken, int ResidentEntityID, int ProductID, bool EndCurrentGoldPass, System.Guid KioskGuid, bool VerificationEnabled, System.AsyncCallback callback, object asyncState);

        PurchaseTimedProductResponse EndPurchaseGoldPass(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetFacilityGoldPassList", ReplyAction="urn:ResidentKiosk/GetFacilityGoldPassListResponse")]
        FacilityGoldPassListResponse GetFacilityGoldPassList(string SecurityToken, int ResidentEntityID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetFacilityGoldPassList", ReplyAction="urn:ResidentKiosk/GetFacilityGoldPassListResponse")]
        System.IAsyncResult BeginGetFacilityGoldPassList(string SecurityToken, int ResidentEntityID, System.AsyncCallback callback, object asyncState);

        FacilityGoldPassListResponse EndGetFacilityGoldPassList(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetEmailApproveStatus", ReplyAction="urn:ResidentKiosk/GetEmailApproveStatusResponse")]
        GetEmailApproveStatusResponse GetEmailApproveStatus(System.Guid LoginTicket);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetEmailApproveStatus", ReplyAction="urn:ResidentKiosk/GetEmailApproveStatusResponse")]
        System.IAsyncResult BeginGetEmailApproveStatus(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState);

        GetEmailApproveStatusResponse EndGetEmailApproveStatus(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/SetEmailApproveStatus", ReplyAction="urn:ResidentKiosk/SetEmailApproveStatusResponse")]
        GenericResponse SetEmailApproveStatus(System.Guid LoginTicket, bool Status);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/SetEmailApproveStatus", ReplyAction="urn:ResidentKiosk/SetEmailApproveStatusResponse")]
        System.IAsyncResult BeginSetEmailApproveStatus(System.Guid LoginTicket, bool Status, System.AsyncCallback callback, object asyncState);

        GenericResponse EndSetEmailApproveStatus(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/SaveNewMessage", ReplyAction="urn:ResidentKiosk/SaveNewMessageResponse")]
        SaveMessageResponse SaveNewMessage(System.Guid LoginTicket, System.Guid ToEntityGUID, string Subject, string MessageText, System.Guid ParentGUID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/SaveNewMessage", ReplyAction="urn:ResidentKiosk/SaveNewMessageResponse")]
        System.IAsyncResult BeginSaveNewMessage(System.Guid LoginTicket, System.Guid ToEntityGUID, string Subject, string MessageText, System.Guid ParentGUID, System.AsyncCallback callback, object asyncState);

        SaveMessageResponse EndSaveNewMessage(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/SendInitialMessage", ReplyAction="urn:ResidentKiosk/SendInitialMessageResponse")]
        SendMessageResponse SendInitialMessage(System.Guid LoginTicket, clContact ToEntityContact, string Subject, string MessageText, System.Guid ParentGUID, EntityMessageMessageTypes MessageType, System.Guid KioskGUID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/SendInitialMessage", ReplyAction="urn:ResidentKiosk/SendInitialMessageResponse")]
        System.IAsyncResult BeginSendInitialMessage(System.Guid LoginTicket, clContact ToEntityContact, string Subject, string MessageText, System.Guid ParentGUID, EntityMessageMessageTypes MessageType, System.Guid KioskGUID, System.AsyncCallback callback, object asyncState);

        SendMessageResponse EndSendInitialMessage(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/SendDraft", ReplyAction="urn:ResidentKiosk/SendDraftResponse")]
        SendDraftResult SendDraft(System.Guid LoginTicket, WSEntityMessage Draft, EntityMessageMessageTypes MessageType, System.Guid KioskGUID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/SendDraft", ReplyAction="urn:ResidentKiosk/SendDraftResponse")]
        System.IAsyncResult BeginSendDraft(System.Guid LoginTicket, WSEntityMessage Draft, EntityMessageMessageTypes MessageType, System.Guid KioskGUID, System.AsyncCallback callback, object asyncState);

        SendDraftResult EndSendDraft(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/SendMessageAttachmentToMany", ReplyAction="urn:ResidentKiosk/SendMessageAttachmentToManyResponse")]
        SendBulkMessageResponse SendMessageAttachmentToMany(System.Guid LoginTicket, System.Guid SendingEntityGUID, System.Guid[] ToEntityGUIDs, string Subject, string MessageText, System.Guid ParentGUID, EntityMessageMessageTypes MessageType, System.Guid KioskGUID, WSEntityDocument AttachmentDocument, bool BulkSend);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/SendMessageAttachmentToMany", ReplyAction="urn:ResidentKiosk/SendMessageAttachmentToManyResponse")]
        System.IAsyncResult BeginSendMessageAttachmentToMany(System.Guid LoginTicket, System.Guid SendingEntityGUID, System.Guid[] ToEntityGUIDs, string Subject, string MessageText, System.Guid ParentGUID, EntityMessageMessageTypes MessageType, System.Guid KioskGUID, WSEntityDocument AttachmentDocument, bool BulkSend, System.AsyncCallback callback, object asyncState);

        SendBulkMessageResponse EndSendMessageAttachmentToMany(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/SendMessageAttachment", ReplyAction="urn:ResidentKiosk/SendMessageAttachmentResponse")]
        SendMessageResponse SendMessageAttachment(System.Guid LoginTicket, System.Guid ToEntityGUID, string Subject, string MessageText, System.Guid ParentGUID, EntityMessageMessageTypes MessageType, System.Guid KioskGUID, WSEntityDocument AttachmentDocument);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/SendMessageAttachment", ReplyAction="urn:ResidentKiosk/SendMessageAttachmentResponse")]
        System.IAsyncResult BeginSendMessageAttachment(System.Guid LoginTicket, System.Guid ToEntityGUID, string Subject, string MessageText, System.Guid ParentGUID, EntityMessageMessageTypes MessageType, System.Guid KioskGUID, WSEntityDocument AttachmentDocument, System.AsyncCallback callback, object asyncState);

        SendMessageResponse EndSendMessageAttachment(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/SendMessageToMany", ReplyAction="urn:ResidentKiosk/SendMessageToManyResponse")]
        SendBulkMessageResponse SendMessageToMany(System.Guid LoginTicket, System.Guid[] ToEntityGUIDs, string Subject, string MessageText, System.Guid ParentGUID, EntityMessageMessageTypes MessageType, System.Guid KioskGUID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/SendMessageToMany", ReplyAction="urn:ResidentKiosk/SendMessageToManyResponse")]
        System.IAsyncResult BeginSendMessageToMany(System.Guid LoginTicket, System.Guid[] ToEntityGUIDs, string Subject, string MessageText, System.Guid ParentGUID, EntityMessageMessageTypes MessageType, System.Guid KioskGUID, System.AsyncCallback callback, object asyncState);

        SendBulkMessageResponse EndSendMessageToMany(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/SendVideoVisitationInvite", ReplyAction="urn:ResidentKiosk/SendVideoVisitationInviteResponse")]
        SendVideoVisitationInviteResponse SendVideoVisitationInvite(System.Guid LoginTicket, System.Guid KioskGUID, System.Guid ToEntityGUID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/SendVideoVisitationInvite", ReplyAction="urn:ResidentKiosk/SendVideoVisitationInviteResponse")]
        System.IAsyncResult BeginSendVideoVisitationInvite(System.Guid LoginTicket, System.Guid KioskGUID, System.Guid ToEntityGUID, System.AsyncCallback callback, object asyncState);

        SendVideoVisitationInviteResponse EndSendVideoVisitationInvite(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/SendMessage", ReplyAction="urn:ResidentKiosk/SendMessageResponse")]
        SendMessageResponse SendMessage(System.Guid LoginTicket, System.Guid ToEntityGUID, string Subject, string MessageText, System.Guid ParentGUID, EntityMessageMessageTypes MessageType, System.Guid KioskGUID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/SendMessage", ReplyAction="urn:ResidentKiosk/SendMessageResponse")]
        System.IAsyncResult BeginSendMessage(System.Guid LoginTicket, System.Guid ToEntityGUID, string Subject, string MessageText, System.Guid ParentGUID, EntityMessageMessageTypes MessageType, System.Guid KioskGUID, System.AsyncCallback callback, object asyncState);

        SendMessageResponse EndSendMessage(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/SendMessageByTransportMethod", ReplyAction="urn:ResidentKiosk/SendMessageByTransportMethodResponse")]
        SendMessageResponse SendMessageByTransportMethod(System.Guid LoginTicket, System.Guid ToEntityGUID, string Subject, string MessageText, System.Guid ParentGUID, EntityMessageMessageTypes MessageType, System.Guid KioskGUID, EntityMessageTransportMethodType TransportMEthod);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/SendMessageByTransportMethod", ReplyAction="urn:ResidentKiosk/SendMessageByTransportMethodResponse")]
        System.IAsyncResult BeginSendMessageByTransportMethod(System.Guid LoginTicket, System.Guid ToEntityGUID, string Subject, string MessageText, System.Guid ParentGUID, EntityMessageMessageTypes MessageType, System.Guid KioskGUID, EntityMessageTransportMethodType TransportMEthod, System.AsyncCallback callback, object asyncState);

        SendMessageResponse EndSendMessageByTransportMethod(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/SendSavedMessage", ReplyAction="urn:ResidentKiosk/SendSavedMessageResponse")]
        SendMessageResponse SendSavedMessage(System.Guid LoginTicket, System.Guid MessageGUID, EntityMessageMessageTypes MessageType, System.Guid KioskGUID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/SendSavedMessage", ReplyAction="urn:ResidentKiosk/SendSavedMessageResponse")]
        System.IAsyncResult BeginSendSavedMessage(System.Guid LoginTicket, System.Guid MessageGUID, EntityMessageMessageTypes MessageType, System.Guid KioskGUID, System.AsyncCallback callback, object asyncState);

        SendMessageResponse EndSendSavedMessage(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/SaveDraft", ReplyAction="urn:ResidentKiosk/SaveDraftResponse")]
        SaveDraftResponse SaveDraft(System.Guid LoginTicket, System.Guid ToEntityGUID, string Subject, string MessageText, System.Guid ParentGUID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/SaveDraft", ReplyAction="urn:ResidentKiosk/SaveDraftResponse")]
        System.IAsyncResult BeginSaveDraft(System.Guid LoginTicket, System.Guid ToEntityGUID, string Subject, string MessageText, System.Guid ParentGUID, System.AsyncCallback callback, object asyncState);

        SaveDraftResponse EndSaveDraft(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/UpdateDraft", ReplyAction="urn:ResidentKiosk/UpdateDraftResponse")]
        SaveDraftResponse UpdateDraft(System.Guid LoginTicket, int MessageID, string Subject, string MessageText);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/UpdateDraft", ReplyAction="urn:ResidentKiosk/UpdateDraftResponse")]
        System.IAsyncResult BeginUpdateDraft(System.Guid LoginTicket, int MessageID, string Subject, string MessageText, System.AsyncCallback callback, object asyncState);

        SaveDraftResponse EndUpdateDraft(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/DeleteDraft", ReplyAction="urn:ResidentKiosk/DeleteDraftResponse")]
        SaveDraftResponse DeleteDraft(System.Guid LoginTicket, int MessageID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/DeleteDraft", ReplyAction="urn:ResidentKiosk/DeleteDraftResponse")]
        System.IAsyncResult BeginDeleteDraft(System.Guid LoginTicket, int MessageID, System.AsyncCallback callback, object asyncState);

        SaveDraftResponse EndDeleteDraft(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetContactListApproved", ReplyAction="urn:ResidentKiosk/GetContactListApprovedResponse")]
        clGetContactListResponse GetContactListApproved(System.Guid LoginTicket);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetContactListApproved", ReplyAction="urn:ResidentKiosk/GetContactListApprovedResponse")]
        System.IAsyncResult BeginGetContactListApproved(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState);

        clGetContactListResponse EndGetContactListApproved(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetContactListBlocked", ReplyAction="urn:ResidentKiosk/GetContactListBlockedResponse")]
        clGetContactListResponse GetContactListBlocked(System.Guid LoginTicket);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetContactListBlocked", ReplyAction="urn:ResidentKiosk/GetContactListBlockedResponse")]
        System.IAsyncResult BeginGetContactListBlocked(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState);

        clGetContactListResponse EndGetContactListBlocked(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/ProcessSubscriptions", ReplyAction="urn:ResidentKiosk/ProcessSubscriptionsResponse")]
        void ProcessSubscriptions();

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/ProcessSubscriptions", ReplyAction="urn:ResidentKiosk/ProcessSubscriptionsResponse")]
        System.IAsyncResult BeginProcessSubscriptions(System.AsyncCallback callback, object asyncState);

        void EndProcessSubscriptions(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetIssueList", ReplyAction="urn:ResidentKiosk/GetIssueListResponse")]
        GetIssueListResponse GetIssueList(System.Guid LoginTicket, int WorkflowID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetIssueList", ReplyAction="urn:ResidentKiosk/GetIssueListResponse")]
        System.IAsyncResult BeginGetIssueList(System.Guid LoginTicket, int WorkflowID, System.AsyncCallback callback, object asyncState);

        GetIssueListResponse EndGetIssueList(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetClosedIssueList", ReplyAction="urn:ResidentKiosk/GetClosedIssueListResponse")]
        GetIssueListResponse GetClosedIssueList(System.Guid LoginTicket, int WorkflowID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetClosedIssueList", ReplyAction="urn:ResidentKiosk/GetClosedIssueListResponse")]
        System.IAsyncResult BeginGetClosedIssueList(System.Guid LoginTicket, int WorkflowID, System.AsyncCallback callback, object asyncState);

        GetIssueListResponse EndGetClosedIssueList(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/LoadIssueByID", ReplyAction="urn:ResidentKiosk/LoadIssueByIDResponse")]
        LoadIssueByIDResponse LoadIssueByID(System.Guid LoginTicket, int IssueID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/LoadIssueByID", ReplyAction="urn:ResidentKiosk/LoadIssueByIDResponse")]
        System.IAsyncResult BeginLoadIssueByID(System.Guid LoginTicket, int IssueID, System.AsyncCallback callback, object asyncState);

        LoadIssueByIDResponse EndLoadIssueByID(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetWorkflowList", ReplyAction="urn:ResidentKiosk/GetWorkflowListResponse")]
        GetWorkflowListResponse GetWorkflowList(System.Guid LoginTicket);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetWorkflowList", ReplyAction="urn:ResidentKiosk/GetWorkflowListResponse")]
        System.IAsyncResult BeginGetWorkflowList(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState);

        GetWorkflowListResponse EndGetWorkflowList(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/CreateNewIssue", ReplyAction="urn:ResidentKiosk/CreateNewIssueResponse")]
        CreateNewIssueResponse CreateNewIssue(System.Guid LoginTicket, int WorkflowID, System.Guid KioskGUID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/CreateNewIssue", ReplyAction="urn:ResidentKiosk/CreateNewIssueResponse")]
        System.IAsyncResult BeginCreateNewIssue(System.Guid LoginTicket, int WorkflowID, System.Guid KioskGUID, System.AsyncCallback callback, object asyncState);

        CreateNewIssueResponse EndCreateNewIssue(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/SubmitTransitionData", ReplyAction="urn:ResidentKiosk/SubmitTransitionDataResponse")]
        SubmitTransitionDataResponse SubmitTransitionData(System.Guid LoginTicket, int IssueID, int EndStepID, Dictionary<int, object> TransitionData, WSIssue TempIssue, System.Guid KioskGUID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/SubmitTransitionData", ReplyAction="urn:ResidentKiosk/SubmitTransitionDataResponse")]
        System.IAsyncResult BeginSubmitTransitionData(System.Guid LoginTicket, int IssueID, int EndStepID, Dictionary<int, object> TransitionData, WSIssue TempIssue, System.Guid KioskGUID, System.AsyncCallback callback, object asyncState);

        SubmitTransitionDataResponse EndSubmitTransitionData(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/TransitionIssue", ReplyAction="urn:ResidentKiosk/TransitionIssueResponse")]
        TransitionIssueResponse TransitionIssue(System.Guid LoginTicket, int IssueID, int EndStepID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/TransitionIssue", ReplyAction="urn:ResidentKiosk/TransitionIssueResponse")]
        System.IAsyncResult BeginTransitionIssue(System.Guid LoginTicket, int IssueID, int EndStepID, System.AsyncCallback callback, object asyncState);

        TransitionIssueResponse EndTransitionIssue(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetTransactionList", ReplyAction="urn:ResidentKiosk/GetTransactionListResponse")]
        GetTransactionListResponse GetTransactionList(System.Guid LoginTicket, int LastTransID, bool OnlyDebt);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetTransactionList", ReplyAction="urn:ResidentKiosk/GetTransactionListResponse")]
        System.IAsyncResult BeginGetTransactionList(System.Guid LoginTicket, int LastTransID, bool OnlyDebt, System.AsyncCallback callback, object asyncState);

        GetTransactionListResponse EndGetTransactionList(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetBooks", ReplyAction="urn:ResidentKiosk/GetBooksResponse")]
        GetBookListResponse GetBooks(System.Guid LoginTicket);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetBooks", ReplyAction="urn:ResidentKiosk/GetBooksResponse")]
        System.IAsyncResult BeginGetBooks(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState);

        GetBookListResponse EndGetBooks(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/LogKioskError", ReplyAction="urn:ResidentKiosk/LogKioskErrorResponse")]
        void LogKioskError(System.Guid KioskGUID, System.DateTime ErrorDate, string MethodName, string ErrorMessage, bool IsFromIsoSto);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/LogKioskError", ReplyAction="urn:ResidentKiosk/LogKioskErrorResponse")]
        System.IAsyncResult BeginLogKioskError(System.Guid KioskGUID, System.DateTime ErrorDate, string MethodName, string ErrorMessage, bool IsFromIsoSto, System.AsyncCallback callback, object asyncState);

        void EndLogKioskError(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/MarkMessageRead", ReplyAction="urn:ResidentKiosk/MarkMessageReadResponse")]
        MarkMessageReadResponse MarkMessageRead(int MessageID, System.Guid KioskGUID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/MarkMessageRead", ReplyAction="urn:ResidentKiosk/MarkMessageReadResponse")]
        System.IAsyncResult BeginMarkMessageRead(int MessageID, System.Guid KioskGUID, System.AsyncCallback callback, object asyncState);

        MarkMessageReadResponse EndMarkMessageRead(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetUpdatedFeatureRestrictions", ReplyAction="urn:ResidentKiosk/GetUpdatedFeatureRestrictionsResponse")]
        string GetUpdatedFeatureRestrictions(System.Guid CurrentLoginTicket);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetUpdatedFeatureRestrictions", ReplyAction="urn:ResidentKiosk/GetUpdatedFeatureRestrictionsResponse")]
        System.IAsyncResult BeginGetUpdatedFeatureRestrictions(System.Guid CurrentLoginTicket, System.AsyncCallback callback, object asyncState);

        string EndGetUpdatedFeatureRestrictions(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetIdentifyingStationAndBay", ReplyAction="urn:ResidentKiosk/GetIdentifyingStationAndBayResponse")]
        GetIdentifyingStationAndBayResponse GetIdentifyingStationAndBay(System.Guid KioskGUID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetIdentifyingStationAndBay", ReplyAction="urn:ResidentKiosk/GetIdentifyingStationAndBayResponse")]
        System.IAsyncResult BeginGetIdentifyingStationAndBay(System.Guid KioskGUID, System.AsyncCallback callback, object asyncState);

        GetIdentifyingStationAndBayResponse EndGetIdentifyingStationAndBay(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetSettings", ReplyAction="urn:ResidentKiosk/GetSettingsResponse")]
        GetSettingsResponse GetSettings(System.Guid KioskGUID, System.Guid CurrentLoginTicket, int CurrentBatteryCharge);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetSettings", ReplyAction="urn:ResidentKiosk/GetSettingsResponse")]
        System.IAsyncResult BeginGetSettings(System.Guid KioskGUID, System.Guid CurrentLoginTicket, int CurrentBatteryCharge, System.AsyncCallback callback, object asyncState);

        GetSettingsResponse EndGetSettings(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/ReportNetworkStatus", ReplyAction="urn:ResidentKiosk/ReportNetworkStatusResponse")]
        GenericResponse ReportNetworkStatus(System.Guid KioskGUID, KioskNetworkStatusNetworkStatusEnum NetworkStatus);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/ReportNetworkStatus", ReplyAction="urn:ResidentKiosk/ReportNetworkStatusResponse")]
        System.IAsyncResult BeginReportNetworkStatus(System.Guid KioskGUID, KioskNetworkStatusNetworkStatusEnum NetworkStatus, System.AsyncCallback callback, object asyncState);

        GenericResponse EndReportNetworkStatus(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetSettings2", ReplyAction="urn:ResidentKiosk/GetSettings2Response")]
        GetSettingsResponse GetSettings2(System.Guid KioskGUID, System.Guid CurrentLoginTicket, int CurrentBatteryCharge, string ResidentKioskLoggingInfo);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetSettings2", ReplyAction="urn:ResidentKiosk/GetSettings2Response")]
        System.IAsyncResult BeginGetSettings2(System.Guid KioskGUID, System.Guid CurrentLoginTicket, int CurrentBatteryCharge, string ResidentKioskLoggingInfo, System.AsyncCallback callback, object asyncState);

        GetSettingsResponse EndGetSettings2(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetCurrentSubscriptionRate", ReplyAction="urn:ResidentKiosk/GetCurrentSubscriptionRateResponse")]
        int GetCurrentSubscriptionRate(System.Guid KioskGUID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetCurrentSubscriptionRate", ReplyAction="urn:ResidentKiosk/GetCurrentSubscriptionRateResponse")]
        System.IAsyncResult BeginGetCurrentSubscriptionRate(System.Guid KioskGUID, System.AsyncCallback callback, object asyncState);

        int EndGetCurrentSubscriptionRate(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetPendingSmartCardLoads", ReplyAction="urn:ResidentKiosk/GetPendingSmartCardLoadsResponse")]
        GetPendingSmartCardLoadsResult GetPendingSmartCardLoads(System.Guid LoginTicket, string CSN, int LastLoadID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetPendingSmartCardLoads", ReplyAction="urn:ResidentKiosk/GetPendingSmartCardLoadsResponse")]
        System.IAsyncResult BeginGetPendingSmartCardLoads(System.Guid LoginTicket, string CSN, int LastLoadID, System.AsyncCallback callback, object asyncState);

        GetPendingSmartCardLoadsResult EndGetPendingSmartCardLoads(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/LoadSmartCard", ReplyAction="urn:ResidentKiosk/LoadSmartCardResponse")]
        LoadSmartCardResult LoadSmartCard(System.Guid LoginTicket, int Amount, string CardID, int LastLoadID, System.Guid PendingLoadGuid);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/LoadSmartCard", ReplyAction="urn:ResidentKiosk/LoadSmartCardResponse")]
        System.IAsyncResult BeginLoadSmartCard(System.Guid LoginTicket, int Amount, string CardID, int LastLoadID, System.Guid PendingLoadGuid, System.AsyncCallback callback, object asyncState);

        LoadSmartCardResult EndLoadSmartCard(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/SmartCardLoaded", ReplyAction="urn:ResidentKiosk/SmartCardLoadedResponse")]
        SmartCardLoadedResult SmartCardLoaded(System.Guid LoginTicket, int LoadID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/SmartCardLoaded", ReplyAction="urn:ResidentKiosk/SmartCardLoadedResponse")]
        System.IAsyncResult BeginSmartCardLoaded(System.Guid LoginTicket, int LoadID, System.AsyncCallback callback, object asyncState);

        SmartCardLoadedResult EndSmartCardLoaded(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/IsGoldPassActive", ReplyAction="urn:ResidentKiosk/IsGoldPassActiveResponse")]
        IsGoldPassActiveResponse IsGoldPassActive(System.Guid LoginTicket);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/IsGoldPassActive", ReplyAction="urn:ResidentKiosk/IsGoldPassActiveResponse")]
        System.IAsyncResult BeginIsGoldPassActive(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState);

        IsGoldPassActiveResponse EndIsGoldPassActive(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/IsAnalyticsEnabled", ReplyAction="urn:ResidentKiosk/IsAnalyticsEnabledResponse")]
        IsAnalyticsEnabledResponse IsAnalyticsEnabled(System.Guid LoginTicket);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/IsAnalyticsEnabled", ReplyAction="urn:ResidentKiosk/IsAnalyticsEnabledResponse")]
        System.IAsyncResult BeginIsAnalyticsEnabled(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState);

        IsAnalyticsEnabledResponse EndIsAnalyticsEnabled(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetLockdownOrdersNeedingVerification", ReplyAction="urn:ResidentKiosk/GetLockdownOrdersNeedingVerificationResponse")]
        GetLockdownOrdersNeedingVerificationResponse GetLockdownOrdersNeedingVerification(System.Guid LoginTicket, System.Guid KioskGUID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetLockdownOrdersNeedingVerification", ReplyAction="urn:ResidentKiosk/GetLockdownOrdersNeedingVerificationResponse")]
        System.IAsyncResult BeginGetLockdownOrdersNeedingVerification(System.Guid LoginTicket, System.Guid KioskGUID, System.AsyncCallback callback, object asyncState);

        GetLockdownOrdersNeedingVerificationResponse EndGetLockdownOrdersNeedingVerification(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetLockdownOrderForVerification", ReplyAction="urn:ResidentKiosk/GetLockdownOrderForVerificationResponse")]
        GetKioskOrdersForVerificationResponse GetLockdownOrderForVerification(System.Guid LoginTicket, System.Guid KioskGuid, int InvoiceID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetLockdownOrderForVerification", ReplyAction="urn:ResidentKiosk/GetLockdownOrderForVerificationResponse")]
        System.IAsyncResult BeginGetLockdownOrderForVerification(System.Guid LoginTicket, System.Guid KioskGuid, int InvoiceID, System.AsyncCallback callback, object asyncState);

        GetKioskOrdersForVerificationResponse EndGetLockdownOrderForVerification(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/ConfirmOfficerUserCode", ReplyAction="urn:ResidentKiosk/ConfirmOfficerUserCodeResponse")]
        ConfirmOfficerUserCodeResponse ConfirmOfficerUserCode(System.Guid LoginTicket, System.Guid KioskGUID, string UserCode);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/ConfirmOfficerUserCode", ReplyAction="urn:ResidentKiosk/ConfirmOfficerUserCodeResponse")]
        System.IAsyncResult BeginConfirmOfficerUserCode(System.Guid LoginTicket, System.Guid KioskGUID, string UserCode, System.AsyncCallback callback, object asyncState);

        ConfirmOfficerUserCodeResponse EndConfirmOfficerUserCode(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/SaveOfficerOrderVerificationModifications", ReplyAction="urn:ResidentKiosk/SaveOfficerOrderVerificationModificationsResponse")]
        SaveOfficerOrderVerificationModificationsResponse SaveOfficerOrderVerificationModifications(System.Guid LoginTicket, System.Guid KioskGuid, int InvoiceID, string UserCode, int UserID, WSLockdownVerificationOrderItem[] ModifiedOrderItems);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/SaveOfficerOrderVerificationModifications", ReplyAction="urn:ResidentKiosk/SaveOfficerOrderVerificationModificationsResponse")]
        System.IAsyncResult BeginSaveOfficerOrderVerificationModifications(System.Guid LoginTicket, System.Guid KioskGuid, int InvoiceID, string UserCode, int UserID, WSLockdownVerificationOrderItem[] ModifiedOrderItems, System.AsyncCallback callback, object asyncState);

        SaveOfficerOrderVerificationModificationsResponse EndSaveOfficerOrderVerificationModifications(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/ConfirmInmateOrderVerification", ReplyAction="urn:ResidentKiosk/ConfirmInmateOrderVerificationResponse")]
        ConfirmInmateOrderVerificationResponse ConfirmInmateOrderVerification(System.Guid LoginTicket, System.Guid KioskGUID, int InvoiceID, WSLockdownVerificationOrderItem[] LockdownOrder);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/ConfirmInmateOrderVerification", ReplyAction="urn:ResidentKiosk/ConfirmInmateOrderVerificationResponse")]
        System.IAsyncResult BeginConfirmInmateOrderVerification(System.Guid LoginTicket, System.Guid KioskGUID, int InvoiceID, WSLockdownVerificationOrderItem[] LockdownOrder, System.AsyncCallback callback, object asyncState);

        ConfirmInmateOrderVerificationResponse EndConfirmInmateOrderVerification(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/ConfirmInmateOrderVerification2", ReplyAction="urn:ResidentKiosk/ConfirmInmateOrderVerification2Response")]
        ConfirmInmateOrderVerificationResponse ConfirmInmateOrderVerification2(System.Guid LoginTicket, System.Guid KioskGUID, int InvoiceID, WSLockdownVerificationOrderItem[] LockdownOrder, byte[] ImgArray);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/ConfirmInmateOrderVerification2", ReplyAction="urn:ResidentKiosk/ConfirmInmateOrderVerification2Response")]
        System.IAsyncResult BeginConfirmInmateOrderVerification2(System.Guid LoginTicket, System.Guid KioskGUID, int InvoiceID, WSLockdownVerificationOrderItem[] LockdownOrder, byte[] ImgArray, System.AsyncCallback callback, object asyncState);

        ConfirmInmateOrderVerificationResponse EndConfirmInmateOrderVerification2(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/StoreLoginPicture", ReplyAction="urn:ResidentKiosk/StoreLoginPictureResponse")]
        StoreLoginPictureResponse StoreLoginPicture(byte[] data, int SessionID, int ResidentID);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/StoreLoginPicture", ReplyAction="urn:ResidentKiosk/StoreLoginPictureResponse")]
        System.IAsyncResult BeginStoreLoginPicture(byte[] data, int SessionID, int ResidentID, System.AsyncCallback callback, object asyncState);

        StoreLoginPictureResponse EndStoreLoginPicture(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetBookData", ReplyAction="urn:ResidentKiosk/GetBookDataResponse")]
        string GetBookData(System.Guid LoginTicket, string BookName);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetBookData", ReplyAction="urn:ResidentKiosk/GetBookDataResponse")]
        System.IAsyncResult BeginGetBookData(System.Guid LoginTicket, string BookName, System.AsyncCallback callback, object asyncState);

        string EndGetBookData(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/SaveBookData", ReplyAction="urn:ResidentKiosk/SaveBookDataResponse")]
        bool SaveBookData(System.Guid LoginTicket, string Bookname, string Value);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/SaveBookData", ReplyAction="urn:ResidentKiosk/SaveBookDataResponse")]
        System.IAsyncResult BeginSaveBookData(System.Guid LoginTicket, string Bookname, string Value, System.AsyncCallback callback, object asyncState);

        bool EndSaveBookData(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/SaveRadioStation", ReplyAction="urn:ResidentKiosk/SaveRadioStationResponse")]
        bool SaveRadioStation(System.Guid LoginTicket, string StationName);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/SaveRadioStation", ReplyAction="urn:ResidentKiosk/SaveRadioStationResponse")]
        System.IAsyncResult BeginSaveRadioStation(System.Guid LoginTicket, string StationName, System.AsyncCallback callback, object asyncState);

        bool EndSaveRadioStation(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/GetRadioStation", ReplyAction="urn:ResidentKiosk/GetRadioStationResponse")]
        string GetRadioStation(System.Guid LoginTicket);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/GetRadioStation", ReplyAction="urn:ResidentKiosk/GetRadioStationResponse")]
        System.IAsyncResult BeginGetRadioStation(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState);

        string EndGetRadioStation(System.IAsyncResult result);

        [OperationContract(Action="urn:ResidentKiosk/StoreSessionDetailCookieData", ReplyAction="urn:ResidentKiosk/StoreSessionDetailCookieDataResponse")]
        void StoreSessionDetailCookieData(System.Guid LoginTicket, SessionDetailCookieData[] Cookies);

        [OperationContract(AsyncPattern=true, Action="urn:ResidentKiosk/StoreSessionDetailCookieData", ReplyAction="urn:ResidentKiosk/StoreSessionDetailCookieDataResponse")]
        System.IAsyncResult BeginStoreSessionDetailCookieData(System.Guid LoginTicket, SessionDetailCookieData[] Cookies, System.AsyncCallback callback, object asyncState);

        void EndStoreSessionDetailCookieData(System.IAsyncResult result);
    }
}
