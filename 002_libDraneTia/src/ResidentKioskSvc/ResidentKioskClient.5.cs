namespace libDraneTia.ResidentKioskSvc {
    using System;
    
    using System.ServiceModel;
    
    
    public partial class ResidentKioskClient : System.ServiceModel.ClientBase<ResidentKiosk>, ResidentKiosk {
        
        /// <summary>
        /// Each event reports the end of one asynchronous service call and carries that call's
        /// result type. Handlers should check Error and Cancelled on the event args before using
        /// any result, because a failed or cancelled call still raises its event.
        /// </summary>
        public event System.EventHandler<SubmitTransitionDataCompletedEventArgs> SubmitTransitionDataCompleted;
        
        public event System.EventHandler<TransitionIssueCompletedEventArgs> TransitionIssueCompleted;
        
        public event System.EventHandler<GetTransactionListCompletedEventArgs> GetTransactionListCompleted;

        public event System.EventHandler<GetBooksCompletedEventArgs> GetBooksCompleted;

        /// <summary>
        /// Uses plain AsyncCompletedEventArgs, so this completion carries no result value, only the
        /// error and cancellation state.
        /// </summary>
        public event System.EventHandler<System.ComponentModel.AsyncCompletedEventArgs> LogKioskErrorCompleted;

        public event System.EventHandler<MarkMessageReadCompletedEventArgs> MarkMessageReadCompleted;

        public event System.EventHandler<GetUpdatedFeatureRestrictionsCompletedEventArgs> GetUpdatedFeatureRestrictionsCompleted;

        public event System.EventHandler<GetIdentifyingStationAndBayCompletedEventArgs> GetIdentifyingStationAndBayCompleted;

        /// <summary>
        /// GetSettings and GetSettings2 have separate events and argument types, so a handler on
        /// one is not notified when the other completes.
        /// </summary>
        public event System.EventHandler<GetSettingsCompletedEventArgs> GetSettingsCompleted;

        public event System.EventHandler<ReportNetworkStatusCompletedEventArgs> ReportNetworkStatusCompleted;

        public event System.EventHandler<GetSettings2CompletedEventArgs> GetSettings2Completed;

        public event System.EventHandler<GetCurrentSubscriptionRateCompletedEventArgs> GetCurrentSubscriptionRateCompleted;

        public event System.EventHandler<GetPendingSmartCardLoadsCompletedEventArgs> GetPendingSmartCardLoadsCompleted;

        /// <summary>
        /// LoadSmartCardCompleted and SmartCardLoadedCompleted are distinct events; subscribing to
        /// one does not cover the other.
        /// </summary>
        public event System.EventHandler<LoadSmartCardCompletedEventArgs> LoadSmartCardCompleted;

        public event System.EventHandler<SmartCardLoadedCompletedEventArgs> SmartCardLoadedCompleted;

        public event System.EventHandler<IsGoldPassActiveCompletedEventArgs> IsGoldPassActiveCompleted;

        public event System.EventHandler<IsAnalyticsEnabledCompletedEventArgs> IsAnalyticsEnabledCompleted;
        
        public event System.EventHandler<GetLockdownOrdersNeedingVerificationCompletedEventArgs> GetLockdownOrdersNeedingVerificationCompleted;
        
        public event System.EventHandler<GetLockdownOrderForVerificationCompletedEventArgs> GetLockdownOrderForVerificationCompleted;
        
        public event System.EventHandler<ConfirmOfficerUserCodeCompletedEventArgs> ConfirmOfficerUserCodeCompleted;
        
        public event System.EventHandler<SaveOfficerOrderVerificationModificationsCompletedEventArgs> SaveOfficerOrderVerificationModificationsCompleted;
        
        public event System.EventHandler<ConfirmInmateOrderVerificationCompletedEventArgs> ConfirmInmateOrderVerificationCompleted;
    }
}
