/*
 * Sends a group of ResidentKiosk operations through the WCF channel held by ClientBase, each in
 * three calling styles. The styles are a blocking method, a Begin/End pair and an event-based
 * ...Async pair. The blocking and Begin/End forms pass straight to base.Channel. The ...Async form
 * boxes its arguments into an object array and hands it to ClientBase.InvokeAsync, together with
 * three delegates cached in instance fields. InvokeAsync calls the OnBegin... adapter, which
 * unpacks the array by position and calls Begin. It then calls the OnEnd... adapter, which calls
 * End and wraps the result in a one-element array. Finally it posts the On...Completed handler,
 * which raises the matching ...Completed event.
 */
namespace libDraneTia.ResidentKioskSvc {
    /// <remarks/>
    public partial class ResidentKioskClient : System.ServiceModel.ClientBase<ResidentKiosk>, ResidentKiosk {
        /// <summary>
        /// Posted by InvokeAsync through the onRefreshDiscountedEmailsCompletedDelegate built
        /// below, after the call has finished or failed.
        /// </summary>
        private void OnRefreshDiscountedEmailsCompleted(object state) {
            // With no subscriber the outcome is dropped, and so is any Error it carries, which
            // nothing else observes. The test also keeps the raise from throwing
            // NullReferenceException.
            if ((this.RefreshDiscountedEmailsCompleted != null)) {
                // The cast depends on ClientBase passing its own InvokeAsyncCompletedEventArgs as
                // the callback state; any other object would throw InvalidCastException here.
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                // Results, Error, Cancelled and UserState are carried into the typed args, so a
                // handler can pair the reply with the userState it passed when starting the call.
                this.RefreshDiscountedEmailsCompleted(this, new RefreshDiscountedEmailsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }

        /// <remarks/>
        public void RefreshDiscountedEmailsAsync(System.Guid LoginTicket, int ExceptionID) {
            // Passes null as userState, so a handler cannot use UserState to tell apart several
            // RefreshDiscountedEmails calls that are running at the same time.
            this.RefreshDiscountedEmailsAsync(LoginTicket, ExceptionID, null);
        }

        /// <remarks/>
        public void RefreshDiscountedEmailsAsync(System.Guid LoginTicket, int ExceptionID, object userState) {
            // Each of the three delegates is built on the first async call and kept in its field,
            // so later calls on this client reuse the same instances.
            if ((this.onBeginRefreshDiscountedEmailsDelegate == null)) {
                this.onBeginRefreshDiscountedEmailsDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginRefreshDiscountedEmails);
            }
            if ((this.onEndRefreshDiscountedEmailsDelegate == null)) {
                this.onEndRefreshDiscountedEmailsDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndRefreshDiscountedEmails);
            }
            if ((this.onRefreshDiscountedEmailsCompletedDelegate == null)) {
                this.onRefreshDiscountedEmailsCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnRefreshDiscountedEmailsCompleted);
            }
            // The array order, LoginTicket at 0 and ExceptionID at 1, is the order the begin
            // delegate receives as inValues. InvokeAsync returns without waiting, and the reply
            // comes back only through RefreshDiscountedEmailsCompleted.
            base.InvokeAsync(this.onBeginRefreshDiscountedEmailsDelegate, new object[] {
                        LoginTicket,
                        ExceptionID}, this.onEndRefreshDiscountedEmailsDelegate, this.onRefreshDiscountedEmailsCompletedDelegate, userState);
        }

        /// <remarks/>
        public GenericResponse SetTabletID(System.Guid KioskGuid, int StationIndex, int StationBayIndex) {
            // Blocks until the service replies; a fault or communication failure comes back as an
            // exception from this call rather than through an event.
            return base.Channel.SetTabletID(KioskGuid, StationIndex, StationBayIndex);
        }

        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginSetTabletID(System.Guid KioskGuid, int StationIndex, int StationBayIndex, System.AsyncCallback callback, object asyncState) {
            // First half of the APM pair: callback runs when the reply is ready, and the returned
            // IAsyncResult must later go to EndSetTabletID. The Advanced setting hides this from
            // default IntelliSense lists.
            return base.Channel.BeginSetTabletID(KioskGuid, StationIndex, StationBayIndex, callback, asyncState);
        }

        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public GenericResponse EndSetTabletID(System.IAsyncResult result) {
            // Takes the IAsyncResult from BeginSetTabletID, waits if the call is still running,
            // and rethrows any failure of the call.
            return base.Channel.EndSetTabletID(result);
        }

        /// <summary>
        /// Converts the untyped InvokeAsync shape back into typed arguments. Unboxing needs the
        /// exact boxed type, so index 1 must hold an int, not a long or short. Example:
        /// SetTabletIDAsync(g, 2, 5) builds {g, 2, 5}, which is read back as KioskGuid g,
        /// StationIndex 2 and StationBayIndex 5.
        /// </summary>
        private System.IAsyncResult OnBeginSetTabletID(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid KioskGuid = ((System.Guid)(inValues[0]));
            int StationIndex = ((int)(inValues[1]));
            int StationBayIndex = ((int)(inValues[2]));
            return this.BeginSetTabletID(KioskGuid, StationIndex, StationBayIndex, callback, asyncState);
        }

        /// <summary>
        /// InvokeAsync expects results as object[], so the single GenericResponse goes in a
        /// one-element array that becomes Results on the completed args.
        /// </summary>
        private object[] OnEndSetTabletID(System.IAsyncResult result) {
            GenericResponse retVal = this.EndSetTabletID(result);
            return new object[] {
                    retVal};
        }

        /// <summary>
        /// Runs on the synchronization context captured when SetTabletIDAsync started the
        /// operation, so a UI-thread caller gets the event back on that thread.
        /// </summary>
        private void OnSetTabletIDCompleted(object state) {
            if ((this.SetTabletIDCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.SetTabletIDCompleted(this, new SetTabletIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }

        /// <remarks/>
        public void SetTabletIDAsync(System.Guid KioskGuid, int StationIndex, int StationBayIndex) {
            // Forwards with a null userState; the completed args then carry null as UserState.
            this.SetTabletIDAsync(KioskGuid, StationIndex, StationBayIndex, null);
        }

        /// <remarks/>
        public void SetTabletIDAsync(System.Guid KioskGuid, int StationIndex, int StationBayIndex, object userState) {
            // Lazy creation keeps one begin, end and completion delegate per client for
            // SetTabletID, whatever the number of calls made.
            if ((this.onBeginSetTabletIDDelegate == null)) {
                this.onBeginSetTabletIDDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginSetTabletID);
            }
            if ((this.onEndSetTabletIDDelegate == null)) {
                this.onEndSetTabletIDDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndSetTabletID);
            }
            if ((this.onSetTabletIDCompletedDelegate == null)) {
                this.onSetTabletIDCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnSetTabletIDCompleted);
            }
            // Must match the indices OnBeginSetTabletID reads: 0 KioskGuid, 1 StationIndex, 2
            // StationBayIndex. The two int indices share a type, so swapping them would not throw
            // but would send them crossed.
            base.InvokeAsync(this.onBeginSetTabletIDDelegate, new object[] {
                        KioskGuid,
                        StationIndex,
                        StationBayIndex}, this.onEndSetTabletIDDelegate, this.onSetTabletIDCompletedDelegate, userState);
        }

        /// <remarks/>
        public int GetTabletIDFromIdentifyingStation() {
            // No arguments go out; the int returned is whatever the service reply holds.
            return base.Channel.GetTabletIDFromIdentifyingStation();
        }

        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetTabletIDFromIdentifyingStation(System.AsyncCallback callback, object asyncState) {
            // Only callback and state are needed, since the operation itself has no parameters.
            return base.Channel.BeginGetTabletIDFromIdentifyingStation(callback, asyncState);
        }

        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public int EndGetTabletIDFromIdentifyingStation(System.IAsyncResult result) {
            // Pass the IAsyncResult from BeginGetTabletIDFromIdentifyingStation; the int reply is
            // unwrapped here.
            return base.Channel.EndGetTabletIDFromIdentifyingStation(result);
        }

        /// <summary>
        /// inValues is not read because the operation has no parameters; the async starter passes
        /// null for it.
        /// </summary>
        private System.IAsyncResult OnBeginGetTabletIDFromIdentifyingStation(object[] inValues, System.AsyncCallback callback, object asyncState) {
            return this.BeginGetTabletIDFromIdentifyingStation(callback, asyncState);
        }

        /// <summary>
        /// The int result is boxed into a one-element array so the completion path can handle every
        /// operation the same way.
        /// </summary>
        private object[] OnEndGetTabletIDFromIdentifyingStation(System.IAsyncResult result) {
            int retVal = this.EndGetTabletIDFromIdentifyingStation(result);
            return new object[] {
                    retVal};
        }

        /// <summary>
        /// Raises GetTabletIDFromIdentifyingStationCompleted only when a handler is attached;
        /// otherwise the int and any error are discarded.
        /// </summary>
        private void OnGetTabletIDFromIdentifyingStationCompleted(object state) {
            if ((this.GetTabletIDFromIdentifyingStationCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.GetTabletIDFromIdentifyingStationCompleted(this, new GetTabletIDFromIdentifyingStationCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }

        /// <remarks/>
        public void GetTabletIDFromIdentifyingStationAsync() {
            // Supplies null userState for callers that run a single request at a time.
            this.GetTabletIDFromIdentifyingStationAsync(null);
        }

        /// <remarks/>
        public void GetTabletIDFromIdentifyingStationAsync(object userState) {
            // The delegate fields are filled on first use and then shared by every later
            // GetTabletIDFromIdentifyingStationAsync call on this instance.
            if ((this.onBeginGetTabletIDFromIdentifyingStationDelegate == null)) {
                this.onBeginGetTabletIDFromIdentifyingStationDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginGetTabletIDFromIdentifyingStation);
            }
            if ((this.onEndGetTabletIDFromIdentifyingStationDelegate == null)) {
                this.onEndGetTabletIDFromIdentifyingStationDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndGetTabletIDFromIdentifyingStation);
            }
            if ((this.onGetTabletIDFromIdentifyingStationCompletedDelegate == null)) {
                this.onGetTabletIDFromIdentifyingStationCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetTabletIDFromIdentifyingStationCompleted);
            }
            // null is passed as the argument array, which is acceptable only because
            // OnBeginGetTabletIDFromIdentifyingStation ignores inValues.
            base.InvokeAsync(this.onBeginGetTabletIDFromIdentifyingStationDelegate, null, this.onEndGetTabletIDFromIdentifyingStationDelegate, this.onGetTabletIDFromIdentifyingStationCompletedDelegate, userState);
        }

        /// <remarks/>
        public GetCalendarEventsListResult GetCalendarEventsList(System.Guid LoginTicket, int RequestedResultsPage, int MaxItemsPerPage) {
            // RequestedResultsPage and MaxItemsPerPage go to the service unchanged. No range check
            // happens on this side, so zero or negative values reach the service as given.
            return base.Channel.GetCalendarEventsList(LoginTicket, RequestedResultsPage, MaxItemsPerPage);
        }

        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetCalendarEventsList(System.Guid LoginTicket, int RequestedResultsPage, int MaxItemsPerPage, System.AsyncCallback callback, object asyncState) {
            // Same arguments as the blocking form, plus callback and asyncState; pair every call
            // with EndGetCalendarEventsList.
            return base.Channel.BeginGetCalendarEventsList(LoginTicket, RequestedResultsPage, MaxItemsPerPage, callback, asyncState);
        }

        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public GetCalendarEventsListResult EndGetCalendarEventsList(System.IAsyncResult result) {
            // Waits for and returns the GetCalendarEventsListResult, or rethrows the call's
            // failure.
            return base.Channel.EndGetCalendarEventsList(result);
        }

        /// <summary>
        /// Index 1 is the page number and index 2 the page size; both are int, so an order mix-up
        /// would ask for the wrong page without any error. For example,
        /// GetCalendarEventsListAsync(t, 3, 20) unpacks as page 3 with 20 items per page.
        /// </summary>
        private System.IAsyncResult OnBeginGetCalendarEventsList(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            int RequestedResultsPage = ((int)(inValues[1]));
            int MaxItemsPerPage = ((int)(inValues[2]));
            return this.BeginGetCalendarEventsList(LoginTicket, RequestedResultsPage, MaxItemsPerPage, callback, asyncState);
        }

        /// <summary>
        /// The one-element array becomes e.Results, which is passed on to
        /// GetCalendarEventsListCompletedEventArgs in the completion handler.
        /// </summary>
        private object[] OnEndGetCalendarEventsList(System.IAsyncResult result) {
            GetCalendarEventsListResult retVal = this.EndGetCalendarEventsList(result);
            return new object[] {
                    retVal};
        }

        /// <summary>
        /// Hands the finished call to GetCalendarEventsListCompleted subscribers together with the
        /// userState that started it.
        /// </summary>
        private void OnGetCalendarEventsListCompleted(object state) {
            if ((this.GetCalendarEventsListCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.GetCalendarEventsListCompleted(this, new GetCalendarEventsListCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }

        /// <remarks/>
        public void GetCalendarEventsListAsync(System.Guid LoginTicket, int RequestedResultsPage, int MaxItemsPerPage) {
            // Overload without userState; the event args report null as UserState.
            this.GetCalendarEventsListAsync(LoginTicket, RequestedResultsPage, MaxItemsPerPage, null);
        }

        /// <remarks/>
        public void GetCalendarEventsListAsync(System.Guid LoginTicket, int RequestedResultsPage, int MaxItemsPerPage, object userState) {
            // Builds the three delegates only once per client instance; calls after the first skip
            // all three branches.
            if ((this.onBeginGetCalendarEventsListDelegate == null)) {
                this.onBeginGetCalendarEventsListDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginGetCalendarEventsList);
            }
            if ((this.onEndGetCalendarEventsListDelegate == null)) {
                this.onEndGetCalendarEventsListDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndGetCalendarEventsList);
            }
            if ((this.onGetCalendarEventsListCompletedDelegate == null)) {
                this.onGetCalendarEventsListCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetCalendarEventsListCompleted);
            }
            // Argument order here, LoginTicket, page, page size, is the order
            // OnBeginGetCalendarEventsList reads back by index.
            base.InvokeAsync(this.onBeginGetCalendarEventsListDelegate, new object[] {
                        LoginTicket,
                        RequestedResultsPage,
                        MaxItemsPerPage}, this.onEndGetCalendarEventsListDelegate, this.onGetCalendarEventsListCompletedDelegate, userState);
        }

        /// <remarks/>
        public MarkVersionedTermsAgreedToResult MarkVersionedTermsAgreedTo(string SecurityToken, int Entityid, int[] Terms2VersionIDs, Terms2AcceptanceAcceptanceTypes AcceptType, string TermsLanguage) {
            // Token, entity id, version array, acceptance type and language pass through
            // unchecked. What a null or empty value does is left to the channel and the service.
            return base.Channel.MarkVersionedTermsAgreedTo(SecurityToken, Entityid, Terms2VersionIDs, AcceptType, TermsLanguage);
        }

        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginMarkVersionedTermsAgreedTo(string SecurityToken, int Entityid, int[] Terms2VersionIDs, Terms2AcceptanceAcceptanceTypes AcceptType, string TermsLanguage, System.AsyncCallback callback, object asyncState) {
            // APM start for the terms operation; the callback receives asyncState back through the
            // IAsyncResult.
            return base.Channel.BeginMarkVersionedTermsAgreedTo(SecurityToken, Entityid, Terms2VersionIDs, AcceptType, TermsLanguage, callback, asyncState);
        }

        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public MarkVersionedTermsAgreedToResult EndMarkVersionedTermsAgreedTo(System.IAsyncResult result) {
            // Completes the call begun by BeginMarkVersionedTermsAgreedTo and returns its typed
            // result.
            return base.Channel.EndMarkVersionedTermsAgreedTo(result);
        }

        /// <summary>
        /// Five values are unpacked by position 0 to 4. The cast at index 2 returns the same int[]
        /// instance the caller passed, not a copy. The two strings sit at 0 and 4, so swapping them
        /// would still compile and run.
        /// </summary>
        private System.IAsyncResult OnBeginMarkVersionedTermsAgreedTo(object[] inValues, System.AsyncCallback callback, object asyncState) {
            string SecurityToken = ((string)(inValues[0]));
            int Entityid = ((int)(inValues[1]));
            int[] Terms2VersionIDs = ((int[])(inValues[2]));
            Terms2AcceptanceAcceptanceTypes AcceptType = ((Terms2AcceptanceAcceptanceTypes)(inValues[3]));
            string TermsLanguage = ((string)(inValues[4]));
            return this.BeginMarkVersionedTermsAgreedTo(SecurityToken, Entityid, Terms2VersionIDs, AcceptType, TermsLanguage, callback, asyncState);
        }

        /// <summary>
        /// Wraps MarkVersionedTermsAgreedToResult so the completion handler can find it as the
        /// first element of Results.
        /// </summary>
        private object[] OnEndMarkVersionedTermsAgreedTo(System.IAsyncResult result) {
            MarkVersionedTermsAgreedToResult retVal = this.EndMarkVersionedTermsAgreedTo(result);
            return new object[] {
                    retVal};
        }

        /// <summary>
        /// Raises MarkVersionedTermsAgreedToCompleted when subscribed; without a handler the result
        /// and any error are not seen by anyone.
        /// </summary>
        private void OnMarkVersionedTermsAgreedToCompleted(object state) {
            if ((this.MarkVersionedTermsAgreedToCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.MarkVersionedTermsAgreedToCompleted(this, new MarkVersionedTermsAgreedToCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }

        /// <remarks/>
        public void MarkVersionedTermsAgreedToAsync(string SecurityToken, int Entityid, int[] Terms2VersionIDs, Terms2AcceptanceAcceptanceTypes AcceptType, string TermsLanguage) {
            // Forwards all five arguments with null as userState.
            this.MarkVersionedTermsAgreedToAsync(SecurityToken, Entityid, Terms2VersionIDs, AcceptType, TermsLanguage, null);
        }

        /// <remarks/>
        public void MarkVersionedTermsAgreedToAsync(string SecurityToken, int Entityid, int[] Terms2VersionIDs, Terms2AcceptanceAcceptanceTypes AcceptType, string TermsLanguage, object userState) {
            // Caches the begin, end and completion delegates for this operation on first use.
            if ((this.onBeginMarkVersionedTermsAgreedToDelegate == null)) {
                this.onBeginMarkVersionedTermsAgreedToDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginMarkVersionedTermsAgreedTo);
            }
            if ((this.onEndMarkVersionedTermsAgreedToDelegate == null)) {
                this.onEndMarkVersionedTermsAgreedToDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndMarkVersionedTermsAgreedTo);
            }
            if ((this.onMarkVersionedTermsAgreedToCompletedDelegate == null)) {
                this.onMarkVersionedTermsAgreedToCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnMarkVersionedTermsAgreedToCompleted);
            }
            // Array order must stay SecurityToken, Entityid, Terms2VersionIDs, AcceptType,
            // TermsLanguage to match OnBeginMarkVersionedTermsAgreedTo's indices 0 to 4.
            base.InvokeAsync(this.onBeginMarkVersionedTermsAgreedToDelegate, new object[] {
                        SecurityToken,
                        Entityid,
                        Terms2VersionIDs,
                        AcceptType,
                        TermsLanguage}, this.onEndMarkVersionedTermsAgreedToDelegate, this.onMarkVersionedTermsAgreedToCompletedDelegate, userState);
        }

        /// <remarks/>
        public CreateAdminNotificationResponse CreateAdminNotification(System.Guid LoginTicket, AdminNotificationNotificationTypes NotificationType, System.Guid KioskGuid, string Message) {
            // Sends the notification type, kiosk Guid and message text under the given LoginTicket
            // and returns the service's response.
            return base.Channel.CreateAdminNotification(LoginTicket, NotificationType, KioskGuid, Message);
        }

        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginCreateAdminNotification(System.Guid LoginTicket, AdminNotificationNotificationTypes NotificationType, System.Guid KioskGuid, string Message, System.AsyncCallback callback, object asyncState) {
            // Begins the same request without blocking; end it with EndCreateAdminNotification.
            return base.Channel.BeginCreateAdminNotification(LoginTicket, NotificationType, KioskGuid, Message, callback, asyncState);
        }

        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public CreateAdminNotificationResponse EndCreateAdminNotification(System.IAsyncResult result) {
            // Returns the CreateAdminNotificationResponse for the matching Begin call, or throws
            // its failure.
            return base.Channel.EndCreateAdminNotification(result);
        }

        /// <summary>
        /// Both Guids, LoginTicket at 0 and KioskGuid at 2, have the same type, so a swap between
        /// them would send the kiosk id as the ticket without a cast error.
        /// </summary>
        private System.IAsyncResult OnBeginCreateAdminNotification(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            AdminNotificationNotificationTypes NotificationType = ((AdminNotificationNotificationTypes)(inValues[1]));
            System.Guid KioskGuid = ((System.Guid)(inValues[2]));
            string Message = ((string)(inValues[3]));
            return this.BeginCreateAdminNotification(LoginTicket, NotificationType, KioskGuid, Message, callback, asyncState);
        }

        /// <summary>
        /// A single-element array carries the response through InvokeAsync to the completion
        /// callback.
        /// </summary>
        private object[] OnEndCreateAdminNotification(System.IAsyncResult result) {
            CreateAdminNotificationResponse retVal = this.EndCreateAdminNotification(result);
            return new object[] {
                    retVal};
        }

        /// <summary>
        /// Turns ClientBase's generic completion args into
        /// CreateAdminNotificationCompletedEventArgs for subscribers.
        /// </summary>
        private void OnCreateAdminNotificationCompleted(object state) {
            if ((this.CreateAdminNotificationCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.CreateAdminNotificationCompleted(this, new CreateAdminNotificationCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }

        /// <remarks/>
        public void CreateAdminNotificationAsync(System.Guid LoginTicket, AdminNotificationNotificationTypes NotificationType, System.Guid KioskGuid, string Message) {
            // Overload that passes null for userState.
            this.CreateAdminNotificationAsync(LoginTicket, NotificationType, KioskGuid, Message, null);
        }

        /// <remarks/>
        public void CreateAdminNotificationAsync(System.Guid LoginTicket, AdminNotificationNotificationTypes NotificationType, System.Guid KioskGuid, string Message, object userState) {
            // Delegate fields for this operation are created lazily and reused afterwards.
            if ((this.onBeginCreateAdminNotificationDelegate == null)) {
                this.onBeginCreateAdminNotificationDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginCreateAdminNotification);
            }
            if ((this.onEndCreateAdminNotificationDelegate == null)) {
                this.onEndCreateAdminNotificationDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndCreateAdminNotification);
            }
            if ((this.onCreateAdminNotificationCompletedDelegate == null)) {
                this.onCreateAdminNotificationCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnCreateAdminNotificationCompleted);
            }
            // Boxes LoginTicket, NotificationType, KioskGuid and Message in the order
            // OnBeginCreateAdminNotification expects.
            base.InvokeAsync(this.onBeginCreateAdminNotificationDelegate, new object[] {
                        LoginTicket,
                        NotificationType,
                        KioskGuid,
                        Message}, this.onEndCreateAdminNotificationDelegate, this.onCreateAdminNotificationCompletedDelegate, userState);
        }

        /// <remarks/>
        public object LogLowBatteryCall(int CallID, bool CallAccepted, uint BatteryPercentage) {
            // The return type is object, so no typed result is offered; the reply value is passed
            // through as it comes.
            return base.Channel.LogLowBatteryCall(CallID, CallAccepted, BatteryPercentage);
        }

        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginLogLowBatteryCall(int CallID, bool CallAccepted, uint BatteryPercentage, System.AsyncCallback callback, object asyncState) {
            // The callback is invoked once the reply is ready; EndLogLowBatteryCall must then be
            // called with the result.
            return base.Channel.BeginLogLowBatteryCall(CallID, CallAccepted, BatteryPercentage, callback, asyncState);
        }

        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public object EndLogLowBatteryCall(System.IAsyncResult result) {
            // Gives back the same untyped object the blocking form returns.
            return base.Channel.EndLogLowBatteryCall(result);
        }

        /// <summary>
        /// BatteryPercentage is unboxed as uint and needs a boxed uint. LogLowBatteryCallAsync(7,
        /// true, 15) meets this, because the constant 15 converts to uint at the call and is boxed
        /// as uint, so index 2 reads back 15.
        /// </summary>
        private System.IAsyncResult OnBeginLogLowBatteryCall(object[] inValues, System.AsyncCallback callback, object asyncState) {
            int CallID = ((int)(inValues[0]));
            bool CallAccepted = ((bool)(inValues[1]));
            uint BatteryPercentage = ((uint)(inValues[2]));
            return this.BeginLogLowBatteryCall(CallID, CallAccepted, BatteryPercentage, callback, asyncState);
        }

        /// <summary>
        /// Even a null reply is wrapped, giving Results of length one whose only element is null.
        /// </summary>
        private object[] OnEndLogLowBatteryCall(System.IAsyncResult result) {
            object retVal = this.EndLogLowBatteryCall(result);
            return new object[] {
                    retVal};
        }

        /// <summary>
        /// Delivers the untyped reply to LogLowBatteryCallCompleted handlers when any are attached.
        /// </summary>
        private void OnLogLowBatteryCallCompleted(object state) {
            if ((this.LogLowBatteryCallCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.LogLowBatteryCallCompleted(this, new LogLowBatteryCallCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }

        /// <remarks/>
        public void LogLowBatteryCallAsync(int CallID, bool CallAccepted, uint BatteryPercentage) {
            // Starts the call with null userState.
            this.LogLowBatteryCallAsync(CallID, CallAccepted, BatteryPercentage, null);
        }

        /// <remarks/>
        public void LogLowBatteryCallAsync(int CallID, bool CallAccepted, uint BatteryPercentage, object userState) {
            // Begin, end and completion delegates are created on the first LogLowBatteryCallAsync
            // and reused after that.
            if ((this.onBeginLogLowBatteryCallDelegate == null)) {
                this.onBeginLogLowBatteryCallDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginLogLowBatteryCall);
            }
            if ((this.onEndLogLowBatteryCallDelegate == null)) {
                this.onEndLogLowBatteryCallDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndLogLowBatteryCall);
            }
            if ((this.onLogLowBatteryCallCompletedDelegate == null)) {
                this.onLogLowBatteryCallCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnLogLowBatteryCallCompleted);
            }
            // CallID, CallAccepted and BatteryPercentage are boxed with their declared types,
            // which is what the unboxing casts in OnBeginLogLowBatteryCall require.
            base.InvokeAsync(this.onBeginLogLowBatteryCallDelegate, new object[] {
                        CallID,
                        CallAccepted,
                        BatteryPercentage}, this.onEndLogLowBatteryCallDelegate, this.onLogLowBatteryCallCompletedDelegate, userState);
        }

        /// <remarks/>
        public LogCallAfterWarningResponse LogCallAfterWarning(System.Guid LoginTicket, int CallID, bool CallAccepted, uint BatteryPercentage, byte WifiStrength, byte CPUUsage, short MemoryAvailable, int DownloadSpeed, int UploadSpeed, float Temperature, CallAfterWarningThresholdWarnings ThresholdWarnings) {
            // Eleven values are forwarded unchanged under LoginTicket. The method does no checks
            // on them, so a negative MemoryAvailable or speed is sent as given.
            return base.Channel.LogCallAfterWarning(LoginTicket, CallID, CallAccepted, BatteryPercentage, WifiStrength, CPUUsage, MemoryAvailable, DownloadSpeed, UploadSpeed, Temperature, ThresholdWarnings);
        }

        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginLogCallAfterWarning(System.Guid LoginTicket, int CallID, bool CallAccepted, uint BatteryPercentage, byte WifiStrength, byte CPUUsage, short MemoryAvailable, int DownloadSpeed, int UploadSpeed, float Temperature, CallAfterWarningThresholdWarnings ThresholdWarnings, System.AsyncCallback callback, object asyncState) {
            // Same eleven arguments plus callback and asyncState; finish with
            // EndLogCallAfterWarning.
            return base.Channel.BeginLogCallAfterWarning(LoginTicket, CallID, CallAccepted, BatteryPercentage, WifiStrength, CPUUsage, MemoryAvailable, DownloadSpeed, UploadSpeed, Temperature, ThresholdWarnings, callback, asyncState);
        }

        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public LogCallAfterWarningResponse EndLogCallAfterWarning(System.IAsyncResult result) {
            // Returns the LogCallAfterWarningResponse for the Begin call that produced result.
            return base.Channel.EndLogCallAfterWarning(result);
        }

        /// <summary>
        /// Reads indices 0 to 10 by fixed position, and the uint, byte, short and float casts each
        /// need exactly that boxed type. Neighbours share types: WifiStrength and CPUUsage are both
        /// byte at 4 and 5, and DownloadSpeed and UploadSpeed both int at 7 and 8. A swapped index
        /// therefore runs but sends the values crossed.
        /// </summary>
        private System.IAsyncResult OnBeginLogCallAfterWarning(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            int CallID = ((int)(inValues[1]));
            bool CallAccepted = ((bool)(inValues[2]));
            uint BatteryPercentage = ((uint)(inValues[3]));
            byte WifiStrength = ((byte)(inValues[4]));
            byte CPUUsage = ((byte)(inValues[5]));
            short MemoryAvailable = ((short)(inValues[6]));
            int DownloadSpeed = ((int)(inValues[7]));
            int UploadSpeed = ((int)(inValues[8]));
            float Temperature = ((float)(inValues[9]));
            CallAfterWarningThresholdWarnings ThresholdWarnings = ((CallAfterWarningThresholdWarnings)(inValues[10]));
            return this.BeginLogCallAfterWarning(LoginTicket, CallID, CallAccepted, BatteryPercentage, WifiStrength, CPUUsage, MemoryAvailable, DownloadSpeed, UploadSpeed, Temperature, ThresholdWarnings, callback, asyncState);
        }

        /// <summary>
        /// Wraps the response as the single element of the results array.
        /// </summary>
        private object[] OnEndLogCallAfterWarning(System.IAsyncResult result) {
            LogCallAfterWarningResponse retVal = this.EndLogCallAfterWarning(result);
            return new object[] {
                    retVal};
        }

        /// <summary>
        /// Builds LogCallAfterWarningCompletedEventArgs from ClientBase's args and raises the event
        /// if anyone listens.
        /// </summary>
        private void OnLogCallAfterWarningCompleted(object state) {
            if ((this.LogCallAfterWarningCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.LogCallAfterWarningCompleted(this, new LogCallAfterWarningCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }

        /// <remarks/>
        public void LogCallAfterWarningAsync(System.Guid LoginTicket, int CallID, bool CallAccepted, uint BatteryPercentage, byte WifiStrength, byte CPUUsage, short MemoryAvailable, int DownloadSpeed, int UploadSpeed, float Temperature, CallAfterWarningThresholdWarnings ThresholdWarnings) {
            // Forwards every argument and adds null as userState.
            this.LogCallAfterWarningAsync(LoginTicket, CallID, CallAccepted, BatteryPercentage, WifiStrength, CPUUsage, MemoryAvailable, DownloadSpeed, UploadSpeed, Temperature, ThresholdWarnings, null);
        }

        /// <remarks/>
        public void LogCallAfterWarningAsync(System.Guid LoginTicket, int CallID, bool CallAccepted, uint BatteryPercentage, byte WifiStrength, byte CPUUsage, short MemoryAvailable, int DownloadSpeed, int UploadSpeed, float Temperature, CallAfterWarningThresholdWarnings ThresholdWarnings, object userState) {
            // First call creates the three delegates for this operation; later calls find them
            // already set.
            if ((this.onBeginLogCallAfterWarningDelegate == null)) {
                this.onBeginLogCallAfterWarningDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginLogCallAfterWarning);
            }
            if ((this.onEndLogCallAfterWarningDelegate == null)) {
                this.onEndLogCallAfterWarningDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndLogCallAfterWarning);
            }
            if ((this.onLogCallAfterWarningCompletedDelegate == null)) {
                this.onLogCallAfterWarningCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnLogCallAfterWarningCompleted);
            }
            // The array order here defines the indices OnBeginLogCallAfterWarning uses. Adding or
            // reordering a parameter means changing both places together.
            base.InvokeAsync(this.onBeginLogCallAfterWarningDelegate, new object[] {
                        LoginTicket,
                        CallID,
                        CallAccepted,
                        BatteryPercentage,
                        WifiStrength,
                        CPUUsage,
                        MemoryAvailable,
                        DownloadSpeed,
                        UploadSpeed,
                        Temperature,
                        ThresholdWarnings}, this.onEndLogCallAfterWarningDelegate, this.onLogCallAfterWarningCompletedDelegate, userState);
        }

        /// <remarks/>
        public GetActiveCallResponse GetActiveCall(System.Guid LoginTicket, System.Guid KioskGuid) {
            // Queries the service with the ticket and kiosk Guid and returns the
            // GetActiveCallResponse directly.
            return base.Channel.GetActiveCall(LoginTicket, KioskGuid);
        }

        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetActiveCall(System.Guid LoginTicket, System.Guid KioskGuid, System.AsyncCallback callback, object asyncState) {
            // Non-blocking start of the same query; must be paired with EndGetActiveCall.
            return base.Channel.BeginGetActiveCall(LoginTicket, KioskGuid, callback, asyncState);
        }

        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public GetActiveCallResponse EndGetActiveCall(System.IAsyncResult result) {
            // Waits for and returns the reply of the matching BeginGetActiveCall.
            return base.Channel.EndGetActiveCall(result);
        }

        /// <summary>
        /// Index 0 is LoginTicket and index 1 KioskGuid; both are Guid, so the order is kept by
        /// position alone.
        /// </summary>
        private System.IAsyncResult OnBeginGetActiveCall(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            System.Guid KioskGuid = ((System.Guid)(inValues[1]));
            return this.BeginGetActiveCall(LoginTicket, KioskGuid, callback, asyncState);
        }

        /// <summary>
        /// Places the response in a one-element results array for InvokeAsync.
        /// </summary>
        private object[] OnEndGetActiveCall(System.IAsyncResult result) {
            GetActiveCallResponse retVal = this.EndGetActiveCall(result);
            return new object[] {
                    retVal};
        }

        /// <summary>
        /// Raises GetActiveCallCompleted, carrying e.Error when the call failed instead of throwing
        /// here.
        /// </summary>
        private void OnGetActiveCallCompleted(object state) {
            if ((this.GetActiveCallCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.GetActiveCallCompleted(this, new GetActiveCallCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }

        /// <remarks/>
        public void GetActiveCallAsync(System.Guid LoginTicket, System.Guid KioskGuid) {
            // Delegates to the userState overload with null.
            this.GetActiveCallAsync(LoginTicket, KioskGuid, null);
        }

        /// <remarks/>
        public void GetActiveCallAsync(System.Guid LoginTicket, System.Guid KioskGuid, object userState) {
            // Lazy one-time setup of the begin, end and completion delegates for GetActiveCall.
            if ((this.onBeginGetActiveCallDelegate == null)) {
                this.onBeginGetActiveCallDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginGetActiveCall);
            }
            if ((this.onEndGetActiveCallDelegate == null)) {
                this.onEndGetActiveCallDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndGetActiveCall);
            }
            if ((this.onGetActiveCallCompletedDelegate == null)) {
                this.onGetActiveCallCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetActiveCallCompleted);
            }
            // Sends LoginTicket then KioskGuid, the order OnBeginGetActiveCall reads.
            base.InvokeAsync(this.onBeginGetActiveCallDelegate, new object[] {
                        LoginTicket,
                        KioskGuid}, this.onEndGetActiveCallDelegate, this.onGetActiveCallCompletedDelegate, userState);
        }

        /// <remarks/>
        public GetRadioGenresResponse GetRadioGenres(System.Guid LoginTicket) {
            // Needs only the login ticket; returns the service's GetRadioGenresResponse.
            return base.Channel.GetRadioGenres(LoginTicket);
        }

        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetRadioGenres(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState) {
            // Begins the genre request; the IAsyncResult must go to EndGetRadioGenres.
            return base.Channel.BeginGetRadioGenres(LoginTicket, callback, asyncState);
        }

        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public GetRadioGenresResponse EndGetRadioGenres(System.IAsyncResult result) {
            // Completes the genre request and returns its typed response.
            return base.Channel.EndGetRadioGenres(result);
        }

        /// <summary>
        /// The only argument is LoginTicket at index 0.
        /// </summary>
        private System.IAsyncResult OnBeginGetRadioGenres(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            return this.BeginGetRadioGenres(LoginTicket, callback, asyncState);
        }

        /// <summary>
        /// Wraps the response so the completion handler receives it as Results[0].
        /// </summary>
        private object[] OnEndGetRadioGenres(System.IAsyncResult result) {
            GetRadioGenresResponse retVal = this.EndGetRadioGenres(result);
            return new object[] {
                    retVal};
        }

        /// <summary>
        /// Raises GetRadioGenresCompleted if subscribed; otherwise the result is discarded.
        /// </summary>
        private void OnGetRadioGenresCompleted(object state) {
            if ((this.GetRadioGenresCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.GetRadioGenresCompleted(this, new GetRadioGenresCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <remarks/>
        public void GetRadioGenresAsync(System.Guid LoginTicket) {
            // Forwards to the overload that takes a userState, passing null.
            this.GetRadioGenresAsync(LoginTicket, null);
        }
    }
}
