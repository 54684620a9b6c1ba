namespace libDraneTia.ResidentKioskSvc {
    using System;
    using System.ServiceModel;
    
    
    public partial class ResidentKioskClient : System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>, libDraneTia.ResidentKioskSvc.ResidentKiosk {
        
        /// <remarks/>
        public event System.EventHandler<GetScheduledCallCompletedEventArgs> GetScheduledCallCompleted;

        /// <remarks/>
        public event System.EventHandler<ActivateWaitingTimedProductCompletedEventArgs> ActivateWaitingTimedProductCompleted;
        
        /// <remarks/>
        public event System.EventHandler<KioskTimeRemainingCompletedEventArgs> KioskTimeRemainingCompleted;
        
        /// <remarks/>
        public event System.EventHandler<LoginCompletedEventArgs> LoginCompleted;
        
        /// <remarks/>
        public event System.EventHandler<Login2CompletedEventArgs> Login2Completed;
        
        /// <remarks/>
        public event System.EventHandler<LoginOldCompletedEventArgs> LoginOldCompleted;
        
        /// <remarks/>
        public event System.EventHandler<GetCommissaryDataCompletedEventArgs> GetCommissaryDataCompleted;
        
        /// <remarks/>
        public event System.EventHandler<AddItemToOrderCompletedEventArgs> AddItemToOrderCompleted;
        
        /// <remarks/>
        public event System.EventHandler<GetActualBalanceCompletedEventArgs> GetActualBalanceCompleted;
        
        /// <remarks/>
        public event System.EventHandler<GetActualBalance2CompletedEventArgs> GetActualBalance2Completed;
        
        /// <remarks/>
        public event System.EventHandler<LogoffCompletedEventArgs> LogoffCompleted;
        
        /// <remarks/>
        public event System.EventHandler<HasPWDCompletedEventArgs> HasPWDCompleted;
        
        /// <remarks/>
        public event System.EventHandler<ChangeResidentPasswordCompletedEventArgs> ChangeResidentPasswordCompleted;
        
        /// <remarks/>
        public event System.EventHandler<CreateResidentPasswordCompletedEventArgs> CreateResidentPasswordCompleted;
        
        /// <remarks/>
        public event System.EventHandler<GetSubscriptionStatusCompletedEventArgs> GetSubscriptionStatusCompleted;

        /// <remarks/>
        public event System.EventHandler<SessionOpCompletedEventArgs> SessionOpCompleted;
        
        /// <remarks/>
        public event System.EventHandler<IsKioskRegisteredCompletedEventArgs> IsKioskRegisteredCompleted;
        
        /// <remarks/>
        public event System.EventHandler<IsKioskRegistered2CompletedEventArgs> IsKioskRegistered2Completed;
        
        /// <remarks/>
        public event System.EventHandler<IsKioskRegistered3CompletedEventArgs> IsKioskRegistered3Completed;
        
        /// <remarks/>
        public event System.EventHandler<RegisterResidentKioskCompletedEventArgs> RegisterResidentKioskCompleted;
        
        /// <remarks/>
        public event System.EventHandler<GetRingingCallsCompletedEventArgs> GetRingingCallsCompleted;
        
        /// <remarks/>
        public event System.EventHandler<ActivateResidentSubscriptionCompletedEventArgs> ActivateResidentSubscriptionCompleted;
        
        /// <remarks/>
        public event System.EventHandler<CancelSubscriptionCompletedEventArgs> CancelSubscriptionCompleted;
    }
}
