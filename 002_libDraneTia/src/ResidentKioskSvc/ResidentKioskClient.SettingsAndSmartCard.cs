/*
 * Wraps remote kiosk operations on top of WCF's ClientBase. These cover settings and station
 * lookup, network status reporting, subscription rate, smart-card loads and account-flag queries,
 * and each is offered in up to three calling styles. The blocking method and its Begin/End pair
 * forward straight to base.Channel. The event-based XxxAsync method builds and caches three
 * delegates per operation and hands them to ClientBase.InvokeAsync. InvokeAsync calls the private
 * OnBeginXxx adapter with a packed object[] of arguments, calls OnEndXxx when the channel
 * finishes, and posts OnXxxCompleted through the synchronization context captured at the start,
 * which raises the public XxxCompleted event. The element order packed in each XxxAsync must match
 * the indices read back in its OnBeginXxx.
 */
namespace libDraneTia.ResidentKioskSvc {
    public partial class ResidentKioskClient : System.ServiceModel.ClientBase<ResidentKiosk>, ResidentKiosk {

        /// <summary>
        /// InvokeAsync posts this callback to the synchronization context that was current when
        /// GetUpdatedFeatureRestrictionsAsync was called. If that call started on a UI thread with
        /// such a context, the event handlers run on that thread.
        /// </summary>
        private void OnGetUpdatedFeatureRestrictionsCompleted(object state) {
            // With no subscriber the outcome, including any captured exception, is dropped.
            // Nothing is rethrown to whoever called the Async method, so an unobserved failure
            // goes unnoticed.
            if ((this.GetUpdatedFeatureRestrictionsCompleted != null)) {
                // The posted state is the InvokeAsyncCompletedEventArgs that ClientBase built,
                // either from the object[] returned by the end adapter or from the exception that
                // adapter threw.
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                // All four fields are forwarded, so a subscriber gets back the exact userState
                // object it passed in, alongside the results, error and cancel flag.
                this.GetUpdatedFeatureRestrictionsCompleted(this, new GetUpdatedFeatureRestrictionsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }

        /// <summary>
        /// Passes a null userState, so handlers cannot tell overlapping calls on this client apart
        /// by their state object.
        /// </summary>
        public void GetUpdatedFeatureRestrictionsAsync(System.Guid CurrentLoginTicket) {
            this.GetUpdatedFeatureRestrictionsAsync(CurrentLoginTicket, null);
        }

        /// <summary>
        /// Returns at once without a result; the reply or failure reaches the caller only through
        /// the GetUpdatedFeatureRestrictionsCompleted event.
        /// </summary>
        public void GetUpdatedFeatureRestrictionsAsync(System.Guid CurrentLoginTicket, object userState) {
            // Each delegate is created on the first call and kept in a field, so later calls on
            // the same client instance reuse it instead of allocating a new one.
            if ((this.onBeginGetUpdatedFeatureRestrictionsDelegate == null)) {
                this.onBeginGetUpdatedFeatureRestrictionsDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginGetUpdatedFeatureRestrictions);
            }
            if ((this.onEndGetUpdatedFeatureRestrictionsDelegate == null)) {
                this.onEndGetUpdatedFeatureRestrictionsDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndGetUpdatedFeatureRestrictions);
            }
            if ((this.onGetUpdatedFeatureRestrictionsCompletedDelegate == null)) {
                this.onGetUpdatedFeatureRestrictionsCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetUpdatedFeatureRestrictionsCompleted);
            }
            // The ticket is boxed at index 0 of the argument array, and
            // OnBeginGetUpdatedFeatureRestrictions must read it from that same position.
            base.InvokeAsync(this.onBeginGetUpdatedFeatureRestrictionsDelegate, new object[] {
                        CurrentLoginTicket}, this.onEndGetUpdatedFeatureRestrictionsDelegate, this.onGetUpdatedFeatureRestrictionsCompletedDelegate, userState);
        }

        /// <summary>
        /// Blocks the calling thread until the reply arrives. Communication errors and service
        /// faults surface here as exceptions, whereas the Async variant reports them through the
        /// event's Error property.
        /// </summary>
        public GetIdentifyingStationAndBayResponse GetIdentifyingStationAndBay(System.Guid KioskGUID) {
            // base.Channel is the channel that ClientBase creates for this client. On a fresh
            // client the first call may also open the connection and bear that cost.
            return base.Channel.GetIdentifyingStationAndBay(KioskGUID);
        }

        /// <summary>
        /// EditorBrowsable(Advanced) keeps this APM pair out of default IntelliSense listings. The
        /// event-based wrapper below uses this pair through its adapters.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetIdentifyingStationAndBay(System.Guid KioskGUID, System.AsyncCallback callback, object asyncState) {
            // callback and asyncState go directly to the channel. The returned IAsyncResult must
            // later be given to EndGetIdentifyingStationAndBay to collect the response or the
            // exception.
            return base.Channel.BeginGetIdentifyingStationAndBay(KioskGUID, callback, asyncState);
        }

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public GetIdentifyingStationAndBayResponse EndGetIdentifyingStationAndBay(System.IAsyncResult result) {
            // Blocks if the operation has not finished yet. A fault from the remote call is thrown
            // here, not from the Begin method.
            return base.Channel.EndGetIdentifyingStationAndBay(result);
        }

        /// <summary>
        /// Matches ClientBase.BeginOperationDelegate. A wrong element type at index 0 makes the
        /// unboxing cast throw InvalidCastException, and a null element makes it throw
        /// NullReferenceException.
        /// </summary>
        private System.IAsyncResult OnBeginGetIdentifyingStationAndBay(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid KioskGUID = ((System.Guid)(inValues[0]));
            return this.BeginGetIdentifyingStationAndBay(KioskGUID, callback, asyncState);
        }

        /// <summary>
        /// Matches EndOperationDelegate. The single typed response is wrapped in a one-element
        /// array because InvokeAsync carries results as object[]. An exception from the End call
        /// propagates to InvokeAsync, which stores it as the completed args' Error.
        /// </summary>
        private object[] OnEndGetIdentifyingStationAndBay(System.IAsyncResult result) {
            GetIdentifyingStationAndBayResponse retVal = this.EndGetIdentifyingStationAndBay(result);
            return new object[] {
                    retVal};
        }

        /// <summary>
        /// Same dispatch pattern as the other completed handlers: this runs on the captured context
        /// and is a no-op when GetIdentifyingStationAndBayCompleted has no subscribers.
        /// </summary>
        private void OnGetIdentifyingStationAndBayCompleted(object state) {
            if ((this.GetIdentifyingStationAndBayCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.GetIdentifyingStationAndBayCompleted(this, new GetIdentifyingStationAndBayCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }

        /// <summary>
        /// Null-userState shorthand for the overload below.
        /// </summary>
        public void GetIdentifyingStationAndBayAsync(System.Guid KioskGUID) {
            this.GetIdentifyingStationAndBayAsync(KioskGUID, null);
        }

        /// <summary>
        /// Builds the begin, end and completion delegates on first use, then lets InvokeAsync drive
        /// the begin, end and post sequence.
        /// </summary>
        public void GetIdentifyingStationAndBayAsync(System.Guid KioskGUID, object userState) {
            if ((this.onBeginGetIdentifyingStationAndBayDelegate == null)) {
                this.onBeginGetIdentifyingStationAndBayDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginGetIdentifyingStationAndBay);
            }
            if ((this.onEndGetIdentifyingStationAndBayDelegate == null)) {
                this.onEndGetIdentifyingStationAndBayDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndGetIdentifyingStationAndBay);
            }
            if ((this.onGetIdentifyingStationAndBayCompletedDelegate == null)) {
                this.onGetIdentifyingStationAndBayCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetIdentifyingStationAndBayCompleted);
            }
            // The kiosk Guid goes in as the only array element, matching the index 0 read in
            // OnBeginGetIdentifyingStationAndBay.
            base.InvokeAsync(this.onBeginGetIdentifyingStationAndBayDelegate, new object[] {
                        KioskGUID}, this.onEndGetIdentifyingStationAndBayDelegate, this.onGetIdentifyingStationAndBayCompletedDelegate, userState);
        }

        /// <summary>
        /// The three values pass through unchanged. The battery charge is a plain int that gets no
        /// range check here, so any value, including a negative one, is sent as given.
        /// </summary>
        public GetSettingsResponse GetSettings(System.Guid KioskGUID, System.Guid CurrentLoginTicket, int CurrentBatteryCharge) {
            return base.Channel.GetSettings(KioskGUID, CurrentLoginTicket, CurrentBatteryCharge);
        }

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetSettings(System.Guid KioskGUID, System.Guid CurrentLoginTicket, int CurrentBatteryCharge, System.AsyncCallback callback, object asyncState) {
            // Argument order here must follow the channel contract's parameter order: kiosk Guid,
            // ticket, charge, then the APM callback and state.
            return base.Channel.BeginGetSettings(KioskGUID, CurrentLoginTicket, CurrentBatteryCharge, callback, asyncState);
        }

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public GetSettingsResponse EndGetSettings(System.IAsyncResult result) {
            return base.Channel.EndGetSettings(result);
        }

        /// <summary>
        /// For GetSettingsAsync(k, t, 85) the array is {k, t, 85}. Indices 0 and 1 both hold Guids,
        /// so swapping them would still compile and run but would send the ticket as the kiosk id.
        /// Index 2 must hold a boxed int, because unboxing to int from any other boxed type throws.
        /// </summary>
        private System.IAsyncResult OnBeginGetSettings(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid KioskGUID = ((System.Guid)(inValues[0]));
            System.Guid CurrentLoginTicket = ((System.Guid)(inValues[1]));
            int CurrentBatteryCharge = ((int)(inValues[2]));
            return this.BeginGetSettings(KioskGUID, CurrentLoginTicket, CurrentBatteryCharge, callback, asyncState);
        }

        /// <summary>
        /// The GetSettingsResponse is boxed into Results[0] for the completed args.
        /// </summary>
        private object[] OnEndGetSettings(System.IAsyncResult result) {
            GetSettingsResponse retVal = this.EndGetSettings(result);
            return new object[] {
                    retVal};
        }

        /// <summary>
        /// Raised on the captured context and skipped when GetSettingsCompleted has no handler.
        /// </summary>
        private void OnGetSettingsCompleted(object state) {
            if ((this.GetSettingsCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.GetSettingsCompleted(this, new GetSettingsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }

        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void GetSettingsAsync(System.Guid KioskGUID, System.Guid CurrentLoginTicket, int CurrentBatteryCharge) {
            this.GetSettingsAsync(KioskGUID, CurrentLoginTicket, CurrentBatteryCharge, null);
        }

        /// <summary>
        /// Delegate caching and dispatch follow the same lazy pattern as the other Async methods,
        /// so the fields stay null until the first call.
        /// </summary>
        public void GetSettingsAsync(System.Guid KioskGUID, System.Guid CurrentLoginTicket, int CurrentBatteryCharge, object userState) {
            if ((this.onBeginGetSettingsDelegate == null)) {
                this.onBeginGetSettingsDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginGetSettings);
            }
            if ((this.onEndGetSettingsDelegate == null)) {
                this.onEndGetSettingsDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndGetSettings);
            }
            if ((this.onGetSettingsCompletedDelegate == null)) {
                this.onGetSettingsCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetSettingsCompleted);
            }
            // Element order {KioskGUID, CurrentLoginTicket, CurrentBatteryCharge} is the contract
            // that OnBeginGetSettings relies on. Reordering one side without the other breaks the
            // call.
            base.InvokeAsync(this.onBeginGetSettingsDelegate, new object[] {
                        KioskGUID,
                        CurrentLoginTicket,
                        CurrentBatteryCharge}, this.onEndGetSettingsDelegate, this.onGetSettingsCompletedDelegate, userState);
        }

        /// <summary>
        /// Sends the network status enum value with the kiosk id and returns the service's
        /// GenericResponse synchronously.
        /// </summary>
        public GenericResponse ReportNetworkStatus(System.Guid KioskGUID, KioskNetworkStatusNetworkStatusEnum NetworkStatus) {
            return base.Channel.ReportNetworkStatus(KioskGUID, NetworkStatus);
        }

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginReportNetworkStatus(System.Guid KioskGUID, KioskNetworkStatusNetworkStatusEnum NetworkStatus, System.AsyncCallback callback, object asyncState) {
            // Hands the typed enum straight to the channel. Serializing it to the wire is left to
            // WCF.
            return base.Channel.BeginReportNetworkStatus(KioskGUID, NetworkStatus, callback, asyncState);
        }

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public GenericResponse EndReportNetworkStatus(System.IAsyncResult result) {
            return base.Channel.EndReportNetworkStatus(result);
        }

        /// <summary>
        /// Reads index 0 as the kiosk Guid and index 1 as the enum. ReportNetworkStatusAsync's
        /// typed signature guarantees the boxed element has the right type.
        /// </summary>
        private System.IAsyncResult OnBeginReportNetworkStatus(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid KioskGUID = ((System.Guid)(inValues[0]));
            KioskNetworkStatusNetworkStatusEnum NetworkStatus = ((KioskNetworkStatusNetworkStatusEnum)(inValues[1]));
            return this.BeginReportNetworkStatus(KioskGUID, NetworkStatus, callback, asyncState);
        }

        private object[] OnEndReportNetworkStatus(System.IAsyncResult result) {
            // Wraps the GenericResponse in a one-element results array.
            GenericResponse retVal = this.EndReportNetworkStatus(result);
            return new object[] {
                    retVal};
        }

        /// <summary>
        /// Does nothing when ReportNetworkStatusCompleted has no subscribers, so a failed report is
        /// lost in that case.
        /// </summary>
        private void OnReportNetworkStatusCompleted(object state) {
            if ((this.ReportNetworkStatusCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.ReportNetworkStatusCompleted(this, new ReportNetworkStatusCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }

        public void ReportNetworkStatusAsync(System.Guid KioskGUID, KioskNetworkStatusNetworkStatusEnum NetworkStatus) {
            this.ReportNetworkStatusAsync(KioskGUID, NetworkStatus, null);
        }

        /// <summary>
        /// Packs the kiosk Guid and the status in that order and starts the call through
        /// InvokeAsync.
        /// </summary>
        public void ReportNetworkStatusAsync(System.Guid KioskGUID, KioskNetworkStatusNetworkStatusEnum NetworkStatus, object userState) {
            if ((this.onBeginReportNetworkStatusDelegate == null)) {
                this.onBeginReportNetworkStatusDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginReportNetworkStatus);
            }
            if ((this.onEndReportNetworkStatusDelegate == null)) {
                this.onEndReportNetworkStatusDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndReportNetworkStatus);
            }
            if ((this.onReportNetworkStatusCompletedDelegate == null)) {
                this.onReportNetworkStatusCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnReportNetworkStatusCompleted);
            }
            base.InvokeAsync(this.onBeginReportNetworkStatusDelegate, new object[] {
                        KioskGUID,
                        NetworkStatus}, this.onEndReportNetworkStatusDelegate, this.onReportNetworkStatusCompletedDelegate, userState);
        }

        /// <summary>
        /// Takes the same inputs as GetSettings plus a logging string, and returns the same
        /// GetSettingsResponse type, so one reply handler can serve both calls.
        /// </summary>
        public GetSettingsResponse GetSettings2(System.Guid KioskGUID, System.Guid CurrentLoginTicket, int CurrentBatteryCharge, string ResidentKioskLoggingInfo) {
            return base.Channel.GetSettings2(KioskGUID, CurrentLoginTicket, CurrentBatteryCharge, ResidentKioskLoggingInfo);
        }

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetSettings2(System.Guid KioskGUID, System.Guid CurrentLoginTicket, int CurrentBatteryCharge, string ResidentKioskLoggingInfo, System.AsyncCallback callback, object asyncState) {
            // The logging string is handed to the channel as-is; no length or content check is
            // made here.
            return base.Channel.BeginGetSettings2(KioskGUID, CurrentLoginTicket, CurrentBatteryCharge, ResidentKioskLoggingInfo, callback, asyncState);
        }

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public GetSettingsResponse EndGetSettings2(System.IAsyncResult result) {
            // Returns the same response type as EndGetSettings.
            return base.Channel.EndGetSettings2(result);
        }

        /// <summary>
        /// Unpacks four elements. The Guid, Guid, int, string layout must stay in step with
        /// GetSettings2Async.
        /// </summary>
        private System.IAsyncResult OnBeginGetSettings2(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid KioskGUID = ((System.Guid)(inValues[0]));
            System.Guid CurrentLoginTicket = ((System.Guid)(inValues[1]));
            int CurrentBatteryCharge = ((int)(inValues[2]));
            // Casting null to string succeeds, so a null logging string travels through the array
            // to the channel without error here.
            string ResidentKioskLoggingInfo = ((string)(inValues[3]));
            return this.BeginGetSettings2(KioskGUID, CurrentLoginTicket, CurrentBatteryCharge, ResidentKioskLoggingInfo, callback, asyncState);
        }

        private object[] OnEndGetSettings2(System.IAsyncResult result) {
            // The response is boxed into the single-element array that InvokeAsync expects.
            GetSettingsResponse retVal = this.EndGetSettings2(result);
            return new object[] {
                    retVal};
        }

        /// <summary>
        /// The completed event uses its own GetSettings2CompletedEventArgs type even though the
        /// payload type matches GetSettings.
        /// </summary>
        private void OnGetSettings2Completed(object state) {
            if ((this.GetSettings2Completed != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.GetSettings2Completed(this, new GetSettings2CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }

        public void GetSettings2Async(System.Guid KioskGUID, System.Guid CurrentLoginTicket, int CurrentBatteryCharge, string ResidentKioskLoggingInfo) {
            this.GetSettings2Async(KioskGUID, CurrentLoginTicket, CurrentBatteryCharge, ResidentKioskLoggingInfo, null);
        }

        /// <summary>
        /// Stores four arguments in the array in the order OnBeginGetSettings2 reads them.
        /// </summary>
        public void GetSettings2Async(System.Guid KioskGUID, System.Guid CurrentLoginTicket, int CurrentBatteryCharge, string ResidentKioskLoggingInfo, object userState) {
            if ((this.onBeginGetSettings2Delegate == null)) {
                this.onBeginGetSettings2Delegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginGetSettings2);
            }
            if ((this.onEndGetSettings2Delegate == null)) {
                this.onEndGetSettings2Delegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndGetSettings2);
            }
            if ((this.onGetSettings2CompletedDelegate == null)) {
                this.onGetSettings2CompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetSettings2Completed);
            }
            base.InvokeAsync(this.onBeginGetSettings2Delegate, new object[] {
                        KioskGUID,
                        CurrentLoginTicket,
                        CurrentBatteryCharge,
                        ResidentKioskLoggingInfo}, this.onEndGetSettings2Delegate, this.onGetSettings2CompletedDelegate, userState);
        }

        /// <summary>
        /// Returns the rate as a bare int, with no wrapper object; a failure comes back as an
        /// exception rather than a sentinel value.
        /// </summary>
        public int GetCurrentSubscriptionRate(System.Guid KioskGUID) {
            return base.Channel.GetCurrentSubscriptionRate(KioskGUID);
        }

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetCurrentSubscriptionRate(System.Guid KioskGUID, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginGetCurrentSubscriptionRate(KioskGUID, callback, asyncState);
        }

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public int EndGetCurrentSubscriptionRate(System.IAsyncResult result) {
            // The int result from the channel is returned directly to the caller.
            return base.Channel.EndGetCurrentSubscriptionRate(result);
        }

        /// <summary>
        /// Only index 0 is read, and it must be the boxed kiosk Guid.
        /// </summary>
        private System.IAsyncResult OnBeginGetCurrentSubscriptionRate(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid KioskGUID = ((System.Guid)(inValues[0]));
            return this.BeginGetCurrentSubscriptionRate(KioskGUID, callback, asyncState);
        }

        private object[] OnEndGetCurrentSubscriptionRate(System.IAsyncResult result) {
            // The int is boxed into Results[0] so that it can travel through InvokeAsync's
            // object[] results.
            int retVal = this.EndGetCurrentSubscriptionRate(result);
            return new object[] {
                    retVal};
        }

        /// <summary>
        /// Fires only when GetCurrentSubscriptionRateCompleted has a subscriber, and runs on the
        /// context captured by GetCurrentSubscriptionRateAsync.
        /// </summary>
        private void OnGetCurrentSubscriptionRateCompleted(object state) {
            if ((this.GetCurrentSubscriptionRateCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.GetCurrentSubscriptionRateCompleted(this, new GetCurrentSubscriptionRateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }

        public void GetCurrentSubscriptionRateAsync(System.Guid KioskGUID) {
            this.GetCurrentSubscriptionRateAsync(KioskGUID, null);
        }

        /// <summary>
        /// Caches the three delegates on first use, then starts the call with a one-element
        /// argument array.
        /// </summary>
        public void GetCurrentSubscriptionRateAsync(System.Guid KioskGUID, object userState) {
            if ((this.onBeginGetCurrentSubscriptionRateDelegate == null)) {
                this.onBeginGetCurrentSubscriptionRateDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginGetCurrentSubscriptionRate);
            }
            if ((this.onEndGetCurrentSubscriptionRateDelegate == null)) {
                this.onEndGetCurrentSubscriptionRateDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndGetCurrentSubscriptionRate);
            }
            if ((this.onGetCurrentSubscriptionRateCompletedDelegate == null)) {
                this.onGetCurrentSubscriptionRateCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetCurrentSubscriptionRateCompleted);
            }
            base.InvokeAsync(this.onBeginGetCurrentSubscriptionRateDelegate, new object[] {
                        KioskGUID}, this.onEndGetCurrentSubscriptionRateDelegate, this.onGetCurrentSubscriptionRateCompletedDelegate, userState);
        }

        /// <summary>
        /// LoginTicket, CSN and LastLoadID are forwarded unchanged; nothing on the client validates
        /// CSN or the integer id.
        /// </summary>
        public GetPendingSmartCardLoadsResult GetPendingSmartCardLoads(System.Guid LoginTicket, string CSN, int LastLoadID) {
            return base.Channel.GetPendingSmartCardLoads(LoginTicket, CSN, LastLoadID);
        }

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetPendingSmartCardLoads(System.Guid LoginTicket, string CSN, int LastLoadID, System.AsyncCallback callback, object asyncState) {
            // Parameter order ticket, CSN, LastLoadID must match the channel's Begin signature.
            return base.Channel.BeginGetPendingSmartCardLoads(LoginTicket, CSN, LastLoadID, callback, asyncState);
        }

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public GetPendingSmartCardLoadsResult EndGetPendingSmartCardLoads(System.IAsyncResult result) {
            return base.Channel.EndGetPendingSmartCardLoads(result);
        }

        /// <summary>
        /// Layout is Guid at 0, string at 1, int at 2. A null CSN unpacks fine because the string
        /// cast accepts null.
        /// </summary>
        private System.IAsyncResult OnBeginGetPendingSmartCardLoads(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            string CSN = ((string)(inValues[1]));
            int LastLoadID = ((int)(inValues[2]));
            return this.BeginGetPendingSmartCardLoads(LoginTicket, CSN, LastLoadID, callback, asyncState);
        }

        private object[] OnEndGetPendingSmartCardLoads(System.IAsyncResult result) {
            // The GetPendingSmartCardLoadsResult is boxed into a one-element results array.
            GetPendingSmartCardLoadsResult retVal = this.EndGetPendingSmartCardLoads(result);
            return new object[] {
                    retVal};
        }

        /// <summary>
        /// Skipped when GetPendingSmartCardLoadsCompleted has no handler, so the pending list is
        /// discarded in that case.
        /// </summary>
        private void OnGetPendingSmartCardLoadsCompleted(object state) {
            if ((this.GetPendingSmartCardLoadsCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.GetPendingSmartCardLoadsCompleted(this, new GetPendingSmartCardLoadsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }

        public void GetPendingSmartCardLoadsAsync(System.Guid LoginTicket, string CSN, int LastLoadID) {
            this.GetPendingSmartCardLoadsAsync(LoginTicket, CSN, LastLoadID, null);
        }

        /// <summary>
        /// Packs ticket, CSN and LastLoadID in the order OnBeginGetPendingSmartCardLoads reads
        /// them.
        /// </summary>
        public void GetPendingSmartCardLoadsAsync(System.Guid LoginTicket, string CSN, int LastLoadID, object userState) {
            if ((this.onBeginGetPendingSmartCardLoadsDelegate == null)) {
                this.onBeginGetPendingSmartCardLoadsDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginGetPendingSmartCardLoads);
            }
            if ((this.onEndGetPendingSmartCardLoadsDelegate == null)) {
                this.onEndGetPendingSmartCardLoadsDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndGetPendingSmartCardLoads);
            }
            if ((this.onGetPendingSmartCardLoadsCompletedDelegate == null)) {
                this.onGetPendingSmartCardLoadsCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetPendingSmartCardLoadsCompleted);
            }
            base.InvokeAsync(this.onBeginGetPendingSmartCardLoadsDelegate, new object[] {
                        LoginTicket,
                        CSN,
                        LastLoadID}, this.onEndGetPendingSmartCardLoadsDelegate, this.onGetPendingSmartCardLoadsCompletedDelegate, userState);
        }

        /// <summary>
        /// All five arguments pass through as given. Amount is an int that gets no sign or range
        /// check on this side.
        /// </summary>
        public LoadSmartCardResult LoadSmartCard(System.Guid LoginTicket, int Amount, string CardID, int LastLoadID, System.Guid PendingLoadGuid) {
            return base.Channel.LoadSmartCard(LoginTicket, Amount, CardID, LastLoadID, PendingLoadGuid);
        }

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginLoadSmartCard(System.Guid LoginTicket, int Amount, string CardID, int LastLoadID, System.Guid PendingLoadGuid, System.AsyncCallback callback, object asyncState) {
            // The five operation arguments precede the APM callback and state, following the
            // channel's Begin signature.
            return base.Channel.BeginLoadSmartCard(LoginTicket, Amount, CardID, LastLoadID, PendingLoadGuid, callback, asyncState);
        }

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public LoadSmartCardResult EndLoadSmartCard(System.IAsyncResult result) {
            return base.Channel.EndLoadSmartCard(result);
        }

        /// <summary>
        /// LoadSmartCardAsync(t, 500, "id", 7, g) packs {t, 500, "id", 7, g}. The ints sit at 1 and
        /// 3 and the Guids at 0 and 4, so misaligned indices could silently swap Amount with
        /// LastLoadID, or the ticket with PendingLoadGuid, without any cast failing.
        /// </summary>
        private System.IAsyncResult OnBeginLoadSmartCard(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            int Amount = ((int)(inValues[1]));
            string CardID = ((string)(inValues[2]));
            int LastLoadID = ((int)(inValues[3]));
            System.Guid PendingLoadGuid = ((System.Guid)(inValues[4]));
            return this.BeginLoadSmartCard(LoginTicket, Amount, CardID, LastLoadID, PendingLoadGuid, callback, asyncState);
        }

        private object[] OnEndLoadSmartCard(System.IAsyncResult result) {
            // The LoadSmartCardResult is wrapped in the single-element array that InvokeAsync
            // forwards to the completed handler.
            LoadSmartCardResult retVal = this.EndLoadSmartCard(result);
            return new object[] {
                    retVal};
        }

        /// <summary>
        /// Raised on the captured context, and only when LoadSmartCardCompleted has subscribers.
        /// </summary>
        private void OnLoadSmartCardCompleted(object state) {
            if ((this.LoadSmartCardCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.LoadSmartCardCompleted(this, new LoadSmartCardCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }

        public void LoadSmartCardAsync(System.Guid LoginTicket, int Amount, string CardID, int LastLoadID, System.Guid PendingLoadGuid) {
            this.LoadSmartCardAsync(LoginTicket, Amount, CardID, LastLoadID, PendingLoadGuid, null);
        }

        /// <summary>
        /// Order {LoginTicket, Amount, CardID, LastLoadID, PendingLoadGuid} must stay identical to
        /// the unpacking in OnBeginLoadSmartCard.
        /// </summary>
        public void LoadSmartCardAsync(System.Guid LoginTicket, int Amount, string CardID, int LastLoadID, System.Guid PendingLoadGuid, object userState) {
            if ((this.onBeginLoadSmartCardDelegate == null)) {
                this.onBeginLoadSmartCardDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginLoadSmartCard);
            }
            if ((this.onEndLoadSmartCardDelegate == null)) {
                this.onEndLoadSmartCardDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndLoadSmartCard);
            }
            if ((this.onLoadSmartCardCompletedDelegate == null)) {
                this.onLoadSmartCardCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnLoadSmartCardCompleted);
            }
            base.InvokeAsync(this.onBeginLoadSmartCardDelegate, new object[] {
                        LoginTicket,
                        Amount,
                        CardID,
                        LastLoadID,
                        PendingLoadGuid}, this.onEndLoadSmartCardDelegate, this.onLoadSmartCardCompletedDelegate, userState);
        }

        /// <summary>
        /// Sends the ticket and the integer load id, and blocks until the SmartCardLoadedResult
        /// comes back.
        /// </summary>
        public SmartCardLoadedResult SmartCardLoaded(System.Guid LoginTicket, int LoadID) {
            return base.Channel.SmartCardLoaded(LoginTicket, LoadID);
        }

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginSmartCardLoaded(System.Guid LoginTicket, int LoadID, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginSmartCardLoaded(LoginTicket, LoadID, callback, asyncState);
        }

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public SmartCardLoadedResult EndSmartCardLoaded(System.IAsyncResult result) {
            return base.Channel.EndSmartCardLoaded(result);
        }

        /// <summary>
        /// Index 0 is the Guid ticket and index 1 is the boxed int load id, as packed by
        /// SmartCardLoadedAsync.
        /// </summary>
        private System.IAsyncResult OnBeginSmartCardLoaded(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            int LoadID = ((int)(inValues[1]));
            return this.BeginSmartCardLoaded(LoginTicket, LoadID, callback, asyncState);
        }

        private object[] OnEndSmartCardLoaded(System.IAsyncResult result) {
            // Boxes the result into a one-element array for the completed args.
            SmartCardLoadedResult retVal = this.EndSmartCardLoaded(result);
            return new object[] {
                    retVal};
        }

        /// <summary>
        /// With no SmartCardLoadedCompleted subscriber, the result and any error are dropped.
        /// </summary>
        private void OnSmartCardLoadedCompleted(object state) {
            if ((this.SmartCardLoadedCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.SmartCardLoadedCompleted(this, new SmartCardLoadedCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }

        public void SmartCardLoadedAsync(System.Guid LoginTicket, int LoadID) {
            this.SmartCardLoadedAsync(LoginTicket, LoadID, null);
        }

        /// <summary>
        /// Creates the delegates on the first call and reuses them after that, then starts the
        /// two-argument call.
        /// </summary>
        public void SmartCardLoadedAsync(System.Guid LoginTicket, int LoadID, object userState) {
            if ((this.onBeginSmartCardLoadedDelegate == null)) {
                this.onBeginSmartCardLoadedDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginSmartCardLoaded);
            }
            if ((this.onEndSmartCardLoadedDelegate == null)) {
                this.onEndSmartCardLoadedDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndSmartCardLoaded);
            }
            if ((this.onSmartCardLoadedCompletedDelegate == null)) {
                this.onSmartCardLoadedCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnSmartCardLoadedCompleted);
            }
            base.InvokeAsync(this.onBeginSmartCardLoadedDelegate, new object[] {
                        LoginTicket,
                        LoadID}, this.onEndSmartCardLoadedDelegate, this.onSmartCardLoadedCompletedDelegate, userState);
        }

        /// <summary>
        /// Takes only the login ticket and returns the service's IsGoldPassActiveResponse
        /// synchronously.
        /// </summary>
        public IsGoldPassActiveResponse IsGoldPassActive(System.Guid LoginTicket) {
            return base.Channel.IsGoldPassActive(LoginTicket);
        }

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginIsGoldPassActive(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginIsGoldPassActive(LoginTicket, callback, asyncState);
        }

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public IsGoldPassActiveResponse EndIsGoldPassActive(System.IAsyncResult result) {
            return base.Channel.EndIsGoldPassActive(result);
        }

        /// <summary>
        /// Reads the single boxed ticket from index 0 and starts the APM call.
        /// </summary>
        private System.IAsyncResult OnBeginIsGoldPassActive(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            return this.BeginIsGoldPassActive(LoginTicket, callback, asyncState);
        }

        private object[] OnEndIsGoldPassActive(System.IAsyncResult result) {
            // The response object is placed at Results[0].
            IsGoldPassActiveResponse retVal = this.EndIsGoldPassActive(result);
            return new object[] {
                    retVal};
        }

        /// <summary>
        /// Dispatches to IsGoldPassActiveCompleted handlers on the captured context, if any are
        /// attached.
        /// </summary>
        private void OnIsGoldPassActiveCompleted(object state) {
            if ((this.IsGoldPassActiveCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.IsGoldPassActiveCompleted(this, new IsGoldPassActiveCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }

        public void IsGoldPassActiveAsync(System.Guid LoginTicket) {
            this.IsGoldPassActiveAsync(LoginTicket, null);
        }

        /// <summary>
        /// Packs the ticket alone and uses the same lazily built delegate trio as the other
        /// operations.
        /// </summary>
        public void IsGoldPassActiveAsync(System.Guid LoginTicket, object userState) {
            if ((this.onBeginIsGoldPassActiveDelegate == null)) {
                this.onBeginIsGoldPassActiveDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginIsGoldPassActive);
            }
            if ((this.onEndIsGoldPassActiveDelegate == null)) {
                this.onEndIsGoldPassActiveDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndIsGoldPassActive);
            }
            if ((this.onIsGoldPassActiveCompletedDelegate == null)) {
                this.onIsGoldPassActiveCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnIsGoldPassActiveCompleted);
            }
            base.InvokeAsync(this.onBeginIsGoldPassActiveDelegate, new object[] {
                        LoginTicket}, this.onEndIsGoldPassActiveDelegate, this.onIsGoldPassActiveCompletedDelegate, userState);
        }

        /// <summary>
        /// Synchronous query keyed only by the login ticket; exceptions from the channel reach the
        /// caller directly.
        /// </summary>
        public IsAnalyticsEnabledResponse IsAnalyticsEnabled(System.Guid LoginTicket) {
            return base.Channel.IsAnalyticsEnabled(LoginTicket);
        }

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginIsAnalyticsEnabled(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState) {
            // Forwards to the channel's Begin method; the IAsyncResult must be passed to
            // EndIsAnalyticsEnabled to obtain the response.
            return base.Channel.BeginIsAnalyticsEnabled(LoginTicket, callback, asyncState);
        }

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public IsAnalyticsEnabledResponse EndIsAnalyticsEnabled(System.IAsyncResult result) {
            // Blocks until the pending call completes, then returns the response or rethrows its
            // fault.
            return base.Channel.EndIsAnalyticsEnabled(result);
        }

        /// <summary>
        /// Adapter in the BeginOperationDelegate shape; the ticket must be the boxed Guid at index
        /// 0 of the argument array.
        /// </summary>
        private System.IAsyncResult OnBeginIsAnalyticsEnabled(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            return this.BeginIsAnalyticsEnabled(LoginTicket, callback, asyncState);
        }
    }
}
