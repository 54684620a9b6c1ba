namespace libDraneTia.ResidentKioskSvc {
    public partial class ResidentKioskClient : System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>, libDraneTia.ResidentKioskSvc.ResidentKiosk {
        /// <summary>
        /// Each event uses an args type named for its own operation, so a handler is tied to one
        /// call and cannot be attached to another event without changing its signature.
        /// </summary>
        public event System.EventHandler<libDraneTia.ResidentKioskSvc.CheckContactStatusCompletedEventArgs> CheckContactStatusCompleted;
        
        public event System.EventHandler<libDraneTia.ResidentKioskSvc.ResidentCreateNewContactCompletedEventArgs> ResidentCreateNewContactCompleted;
        
        /// <summary>
        /// This is a separate event from ResidentCreateNewContactCompleted, so a handler on either
        /// one is not called for the other operation.
        /// </summary>
        public event System.EventHandler<libDraneTia.ResidentKioskSvc.ResidentCreateNewContactForGoldPassCompletedEventArgs> ResidentCreateNewContactForGoldPassCompleted;
        
        public event System.EventHandler<libDraneTia.ResidentKioskSvc.MarkOrientationVideoViewedCompletedEventArgs> MarkOrientationVideoViewedCompleted;
        
        public event System.EventHandler<libDraneTia.ResidentKioskSvc.MarkPreaVideoViewedCompletedEventArgs> MarkPreaVideoViewedCompleted;
        
        public event System.EventHandler<libDraneTia.ResidentKioskSvc.MarkHandbookViewedCompletedEventArgs> MarkHandbookViewedCompleted;
        
        public event System.EventHandler<libDraneTia.ResidentKioskSvc.GetNewEmailListCompletedEventArgs> GetNewEmailListCompleted;
        
        /// <summary>
        /// The "2" is part of the operation name and has its own args type, so handlers written for
        /// GetNewEmailListCompleted do not fit here.
        /// </summary>
        public event System.EventHandler<libDraneTia.ResidentKioskSvc.GetNewMailList2CompletedEventArgs> GetNewMailList2Completed;
        
        public event System.EventHandler<libDraneTia.ResidentKioskSvc.GetApprovedInboxCountCompletedEventArgs> GetApprovedInboxCountCompleted;
        
        /// <summary>
        /// The Limited and full list events are distinct, so a screen that issues both calls needs
        /// a handler on each event.
        /// </summary>
        public event System.EventHandler<libDraneTia.ResidentKioskSvc.GetApprovedInboxLimitedCompletedEventArgs> GetApprovedInboxLimitedCompleted;
        
        public event System.EventHandler<libDraneTia.ResidentKioskSvc.ResidentHasReceivedNewMailCompletedEventArgs> ResidentHasReceivedNewMailCompleted;
        
        public event System.EventHandler<libDraneTia.ResidentKioskSvc.GetApprovedInboxListCompletedEventArgs> GetApprovedInboxListCompleted;
        
        public event System.EventHandler<libDraneTia.ResidentKioskSvc.GetDraftListLimitedCompletedEventArgs> GetDraftListLimitedCompleted;
        
        public event System.EventHandler<libDraneTia.ResidentKioskSvc.GetDraftListCompletedEventArgs> GetDraftListCompleted;
        
        public event System.EventHandler<libDraneTia.ResidentKioskSvc.GetEntityMessageCompletedEventArgs> GetEntityMessageCompleted;
        
        public event System.EventHandler<libDraneTia.ResidentKioskSvc.GetMailListingFromResidentLimitedCompletedEventArgs> GetMailListingFromResidentLimitedCompleted;
        
        public event System.EventHandler<libDraneTia.ResidentKioskSvc.GetMailListingFromResidentCompletedEventArgs> GetMailListingFromResidentCompleted;
        
        public event System.EventHandler<libDraneTia.ResidentKioskSvc.GetGoldPassOutsideUserListCompletedEventArgs> GetGoldPassOutsideUserListCompleted;
        
        /// <summary>
        /// This event alone uses the plain AsyncCompletedEventArgs, so handlers get only the error,
        /// cancellation flag and user state, with no result value to read.
        /// </summary>
        public event System.EventHandler<System.ComponentModel.AsyncCompletedEventArgs> RequestGoldPassCompleted;
        
        public event System.EventHandler<libDraneTia.ResidentKioskSvc.VerifyGoldPassActivationCompletedEventArgs> VerifyGoldPassActivationCompleted;
        
        public event System.EventHandler<libDraneTia.ResidentKioskSvc.PurchaseGoldPassCompletedEventArgs> PurchaseGoldPassCompleted;
        
        public event System.EventHandler<libDraneTia.ResidentKioskSvc.GetFacilityGoldPassListCompletedEventArgs> GetFacilityGoldPassListCompleted;
    }
}
