/*
 * Exposes ResidentKiosk service operations to callers as a WCF client, most of them in three
 * calling styles: a blocking call, a Begin/End pair, and an event-based XxxAsync method with a
 * matching Completed event. Blocking and Begin/End members forward straight to base.Channel. The
 * event-based path packs the arguments into an object array and hands it, with three cached
 * delegates, to ClientBase.InvokeAsync. ClientBase then runs OnBeginXxx, later runs OnEndXxx when
 * the channel finishes, and posts OnXxxCompleted back to the caller's synchronization context. The
 * position of each argument in that array must match the index OnBeginXxx reads it from.
 */
namespace libDraneTia.ResidentKioskSvc {
    using System;
    
    
    public partial class ResidentKioskClient : System.ServiceModel.ClientBase<ResidentKiosk>, ResidentKiosk {
        
        /// <summary>
        /// Starts the draft-list request on the channel without blocking. The caller must later
        /// pass the returned IAsyncResult to EndGetDraftList to get the listing or to see a
        /// failure. The Advanced browsable state hides this pair from default IntelliSense in
        /// favour of GetDraftListAsync.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetDraftList(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginGetDraftList(LoginTicket, callback, asyncState);
        }
        
        /// <summary>
        /// Blocks until the operation started by BeginGetDraftList finishes and returns its
        /// listing. A service fault or communication error is thrown here, not from the Begin call.
        /// Drafts come back in the same GetMailListingResult type that the mail listing operations
        /// use.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public GetMailListingResult EndGetDraftList(System.IAsyncResult result) {
            return base.Channel.EndGetDraftList(result);
        }
        
        /// <summary>
        /// Adapter that ClientBase.InvokeAsync calls with the array built in GetDraftListAsync.
        /// Slot 0 holds the boxed login ticket, and the unboxing cast throws InvalidCastException
        /// if anything other than a Guid was stored there.
        /// </summary>
        private System.IAsyncResult OnBeginGetDraftList(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            return this.BeginGetDraftList(LoginTicket, callback, asyncState);
        }
        
        /// <summary>
        /// Runs when the channel operation completes and wraps the single result in a one-element
        /// array, which ClientBase carries to the completion callback as Results. If
        /// EndGetDraftList throws, ClientBase records the exception as the completion Error instead
        /// of letting it escape.
        /// </summary>
        private object[] OnEndGetDraftList(System.IAsyncResult result) {
            GetMailListingResult retVal = this.EndGetDraftList(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// ClientBase posts this through the AsyncOperation captured when GetDraftListAsync was
        /// called, so in a UI application it runs on that UI thread. With no subscriber, the result
        /// and any error are dropped. Otherwise Results, Error, Cancelled and UserState are copied
        /// into the typed event args.
        /// </summary>
        private void OnGetDraftListCompleted(object state) {
            if ((this.GetDraftListCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.GetDraftListCompleted(this, new GetDraftListCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Passes a null userState, so handlers cannot tell overlapping draft-list calls apart by
        /// their state object.
        /// </summary>
        public void GetDraftListAsync(System.Guid LoginTicket) {
            this.GetDraftListAsync(LoginTicket, null);
        }
        
        /// <summary>
        /// Creates each of the three delegates only on first use and reuses them for later calls on
        /// the same client. It then queues the call and returns at once, so the listing arrives
        /// only through GetDraftListCompleted.
        /// </summary>
        public void GetDraftListAsync(System.Guid LoginTicket, object userState) {
            if ((this.onBeginGetDraftListDelegate == null)) {
                this.onBeginGetDraftListDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginGetDraftList);
            }
            if ((this.onEndGetDraftListDelegate == null)) {
                this.onEndGetDraftListDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndGetDraftList);
            }
            if ((this.onGetDraftListCompletedDelegate == null)) {
                this.onGetDraftListCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetDraftListCompleted);
            }
            // The array order is the contract with OnBeginGetDraftList: element 0 is the ticket.
            // userState reaches the event args unchanged as UserState.
            base.InvokeAsync(this.onBeginGetDraftListDelegate, new object[] {
                        LoginTicket}, this.onEndGetDraftListDelegate, this.onGetDraftListCompletedDelegate, userState);
        }
        
        /// <summary>
        /// Blocking call that sends the ticket and message id over base.Channel and waits for the
        /// reply. Faults are thrown straight to the caller, and a client whose channel has already
        /// faulted throws instead of sending.
        /// </summary>
        public GetEntityMessageResponse GetEntityMessage(System.Guid LoginTicket, int MessageID) {
            return base.Channel.GetEntityMessage(LoginTicket, MessageID);
        }
        
        /// <summary>
        /// Non-blocking start of the message fetch. The IAsyncResult it returns must be given to
        /// EndGetEntityMessage to complete the exchange.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetEntityMessage(System.Guid LoginTicket, int MessageID, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginGetEntityMessage(LoginTicket, MessageID, callback, asyncState);
        }
        
        /// <summary>
        /// Waits for the fetch started by BeginGetEntityMessage and returns the response,
        /// rethrowing any fault the operation hit.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public GetEntityMessageResponse EndGetEntityMessage(System.IAsyncResult result) {
            return base.Channel.EndGetEntityMessage(result);
        }
        
        /// <summary>
        /// Reads the values back in the order GetEntityMessageAsync stores them: ticket at 0,
        /// message id at 1. Swapping the positions makes the casts fail, because a boxed int cannot
        /// be unboxed as a Guid.
        /// </summary>
        private System.IAsyncResult OnBeginGetEntityMessage(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            int MessageID = ((int)(inValues[1]));
            return this.BeginGetEntityMessage(LoginTicket, MessageID, callback, asyncState);
        }
        
        /// <summary>
        /// The response becomes element 0 of the Results array that
        /// GetEntityMessageCompletedEventArgs is built from.
        /// </summary>
        private object[] OnEndGetEntityMessage(System.IAsyncResult result) {
            GetEntityMessageResponse retVal = this.EndGetEntityMessage(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Raises GetEntityMessageCompleted only if a handler is attached. Otherwise the fetched
        /// message, or the exception that replaced it, goes nowhere.
        /// </summary>
        private void OnGetEntityMessageCompleted(object state) {
            if ((this.GetEntityMessageCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.GetEntityMessageCompleted(this, new GetEntityMessageCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Passes a null userState.
        /// </summary>
        public void GetEntityMessageAsync(System.Guid LoginTicket, int MessageID) {
            this.GetEntityMessageAsync(LoginTicket, MessageID, null);
        }
        
        /// <summary>
        /// Builds the begin, end and completion delegates lazily, once per client instance, then
        /// queues the two-value call.
        /// </summary>
        public void GetEntityMessageAsync(System.Guid LoginTicket, int MessageID, object userState) {
            if ((this.onBeginGetEntityMessageDelegate == null)) {
                this.onBeginGetEntityMessageDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginGetEntityMessage);
            }
            if ((this.onEndGetEntityMessageDelegate == null)) {
                this.onEndGetEntityMessageDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndGetEntityMessage);
            }
            if ((this.onGetEntityMessageCompletedDelegate == null)) {
                this.onGetEntityMessageCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetEntityMessageCompleted);
            }
            // Ticket first, message id second; this order must match the indices read in
            // OnBeginGetEntityMessage.
            base.InvokeAsync(this.onBeginGetEntityMessageDelegate, new object[] {
                        LoginTicket,
                        MessageID}, this.onEndGetEntityMessageDelegate, this.onGetEntityMessageCompletedDelegate, userState);
        }
        
        /// <summary>
        /// Paged variant of the resident mail listing that also takes a security token. The page
        /// number and page size go to the service unchecked here, so whether pages count from zero
        /// or one, and how zero or negative sizes are treated, is up to the service.
        /// </summary>
        public GetMailListingResult GetMailListingFromResidentLimited(string SecurityToken, System.Guid LoginTicket, int RequestedResultsPage, int MaxItemsPerPage) {
            return base.Channel.GetMailListingFromResidentLimited(SecurityToken, LoginTicket, RequestedResultsPage, MaxItemsPerPage);
        }
        
        /// <summary>
        /// Starts the paged listing without blocking. The four request values go straight to the
        /// channel, and EndGetMailListingFromResidentLimited collects the page.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetMailListingFromResidentLimited(string SecurityToken, System.Guid LoginTicket, int RequestedResultsPage, int MaxItemsPerPage, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginGetMailListingFromResidentLimited(SecurityToken, LoginTicket, RequestedResultsPage, MaxItemsPerPage, callback, asyncState);
        }
        
        /// <summary>
        /// Returns the requested page once the operation started by
        /// BeginGetMailListingFromResidentLimited completes, or throws its fault.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public GetMailListingResult EndGetMailListingFromResidentLimited(System.IAsyncResult result) {
            return base.Channel.EndGetMailListingFromResidentLimited(result);
        }
        
        /// <summary>
        /// Unpacks four values: string at 0, Guid at 1, then two ints. Because RequestedResultsPage
        /// and MaxItemsPerPage are both int, an array that swapped them would pass the casts
        /// silently: page 3 with 25 items per page would arrive as page 25 with 3 items.
        /// </summary>
        private System.IAsyncResult OnBeginGetMailListingFromResidentLimited(object[] inValues, System.AsyncCallback callback, object asyncState) {
            string SecurityToken = ((string)(inValues[0]));
            System.Guid LoginTicket = ((System.Guid)(inValues[1]));
            int RequestedResultsPage = ((int)(inValues[2]));
            int MaxItemsPerPage = ((int)(inValues[3]));
            return this.BeginGetMailListingFromResidentLimited(SecurityToken, LoginTicket, RequestedResultsPage, MaxItemsPerPage, callback, asyncState);
        }
        
        /// <summary>
        /// Wraps the page result as the single element ClientBase hands to the completion callback.
        /// </summary>
        private object[] OnEndGetMailListingFromResidentLimited(System.IAsyncResult result) {
            GetMailListingResult retVal = this.EndGetMailListingFromResidentLimited(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Converts the ClientBase completion state into
        /// GetMailListingFromResidentLimitedCompletedEventArgs, but only when someone listens for
        /// the event.
        /// </summary>
        private void OnGetMailListingFromResidentLimitedCompleted(object state) {
            if ((this.GetMailListingFromResidentLimitedCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.GetMailListingFromResidentLimitedCompleted(this, new GetMailListingFromResidentLimitedCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Passes a null userState.
        /// </summary>
        public void GetMailListingFromResidentLimitedAsync(string SecurityToken, System.Guid LoginTicket, int RequestedResultsPage, int MaxItemsPerPage) {
            this.GetMailListingFromResidentLimitedAsync(SecurityToken, LoginTicket, RequestedResultsPage, MaxItemsPerPage, null);
        }
        
        /// <summary>
        /// Caches the three delegates on first use, then queues the call with the four request
        /// values in order.
        /// </summary>
        public void GetMailListingFromResidentLimitedAsync(string SecurityToken, System.Guid LoginTicket, int RequestedResultsPage, int MaxItemsPerPage, object userState) {
            if ((this.onBeginGetMailListingFromResidentLimitedDelegate == null)) {
                this.onBeginGetMailListingFromResidentLimitedDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginGetMailListingFromResidentLimited);
            }
            if ((this.onEndGetMailListingFromResidentLimitedDelegate == null)) {
                this.onEndGetMailListingFromResidentLimitedDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndGetMailListingFromResidentLimited);
            }
            if ((this.onGetMailListingFromResidentLimitedCompletedDelegate == null)) {
                this.onGetMailListingFromResidentLimitedCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetMailListingFromResidentLimitedCompleted);
            }
            // Order is token, ticket, page, page size, matching indices 0 to 3 in
            // OnBeginGetMailListingFromResidentLimited.
            base.InvokeAsync(this.onBeginGetMailListingFromResidentLimitedDelegate, new object[] {
                        SecurityToken,
                        LoginTicket,
                        RequestedResultsPage,
                        MaxItemsPerPage}, this.onEndGetMailListingFromResidentLimitedDelegate, this.onGetMailListingFromResidentLimitedCompletedDelegate, userState);
        }
        
        /// <summary>
        /// Unpaged listing keyed only by the login ticket; there is no security token or page size.
        /// </summary>
        public GetMailListingResult GetMailListingFromResident(System.Guid LoginTicket) {
            return base.Channel.GetMailListingFromResident(LoginTicket);
        }
        
        /// <summary>
        /// Starts the unpaged listing; pair it with EndGetMailListingFromResident.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetMailListingFromResident(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginGetMailListingFromResident(LoginTicket, callback, asyncState);
        }
        
        /// <summary>
        /// Waits for and returns the unpaged listing, rethrowing any fault from the operation.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public GetMailListingResult EndGetMailListingFromResident(System.IAsyncResult result) {
            return base.Channel.EndGetMailListingFromResident(result);
        }
        
        /// <summary>
        /// Slot 0 must hold a boxed Guid, as placed there by GetMailListingFromResidentAsync.
        /// </summary>
        private System.IAsyncResult OnBeginGetMailListingFromResident(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            return this.BeginGetMailListingFromResident(LoginTicket, callback, asyncState);
        }
        
        /// <summary>
        /// The listing becomes element 0 of the Results array.
        /// </summary>
        private object[] OnEndGetMailListingFromResident(System.IAsyncResult result) {
            GetMailListingResult retVal = this.EndGetMailListingFromResident(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Forwards completion to GetMailListingFromResidentCompleted if it has subscribers. The
        /// Error and Cancelled flags are copied so handlers can check them before reading the
        /// result.
        /// </summary>
        private void OnGetMailListingFromResidentCompleted(object state) {
            if ((this.GetMailListingFromResidentCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.GetMailListingFromResidentCompleted(this, new GetMailListingFromResidentCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        public void GetMailListingFromResidentAsync(System.Guid LoginTicket) {
            this.GetMailListingFromResidentAsync(LoginTicket, null);
        }
        
        /// <summary>
        /// Lazily creates and reuses this operation's delegates, then queues the single-ticket
        /// call.
        /// </summary>
        public void GetMailListingFromResidentAsync(System.Guid LoginTicket, object userState) {
            if ((this.onBeginGetMailListingFromResidentDelegate == null)) {
                this.onBeginGetMailListingFromResidentDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginGetMailListingFromResident);
            }
            if ((this.onEndGetMailListingFromResidentDelegate == null)) {
                this.onEndGetMailListingFromResidentDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndGetMailListingFromResident);
            }
            if ((this.onGetMailListingFromResidentCompletedDelegate == null)) {
                this.onGetMailListingFromResidentCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetMailListingFromResidentCompleted);
            }
            base.InvokeAsync(this.onBeginGetMailListingFromResidentDelegate, new object[] {
                        LoginTicket}, this.onEndGetMailListingFromResidentDelegate, this.onGetMailListingFromResidentCompletedDelegate, userState);
        }
        
        /// <summary>
        /// Fetches the outside-user list for one resident, identified by the security token and
        /// resident entity id instead of a login ticket.
        /// </summary>
        public GetGoldPassOutsideUserListResult GetGoldPassOutsideUserList(string SecurityToken, int ResidentEntityID) {
            return base.Channel.GetGoldPassOutsideUserList(SecurityToken, ResidentEntityID);
        }
        
        /// <summary>
        /// Starts the outside-user list request; its result is collected by
        /// EndGetGoldPassOutsideUserList.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetGoldPassOutsideUserList(string SecurityToken, int ResidentEntityID, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginGetGoldPassOutsideUserList(SecurityToken, ResidentEntityID, callback, asyncState);
        }
        
        /// <summary>
        /// Returns the outside-user list once the request started by
        /// BeginGetGoldPassOutsideUserList completes, or throws its fault.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public GetGoldPassOutsideUserListResult EndGetGoldPassOutsideUserList(System.IAsyncResult result) {
            return base.Channel.EndGetGoldPassOutsideUserList(result);
        }
        
        /// <summary>
        /// Token at index 0, resident id at index 1, matching the array order in
        /// GetGoldPassOutsideUserListAsync.
        /// </summary>
        private System.IAsyncResult OnBeginGetGoldPassOutsideUserList(object[] inValues, System.AsyncCallback callback, object asyncState) {
            string SecurityToken = ((string)(inValues[0]));
            int ResidentEntityID = ((int)(inValues[1]));
            return this.BeginGetGoldPassOutsideUserList(SecurityToken, ResidentEntityID, callback, asyncState);
        }
        
        /// <summary>
        /// Single result wrapped for ClientBase's Results.
        /// </summary>
        private object[] OnEndGetGoldPassOutsideUserList(System.IAsyncResult result) {
            GetGoldPassOutsideUserListResult retVal = this.EndGetGoldPassOutsideUserList(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Raises GetGoldPassOutsideUserListCompleted with the typed args only when a handler is
        /// attached.
        /// </summary>
        private void OnGetGoldPassOutsideUserListCompleted(object state) {
            if ((this.GetGoldPassOutsideUserListCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.GetGoldPassOutsideUserListCompleted(this, new GetGoldPassOutsideUserListCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        public void GetGoldPassOutsideUserListAsync(string SecurityToken, int ResidentEntityID) {
            this.GetGoldPassOutsideUserListAsync(SecurityToken, ResidentEntityID, null);
        }
        
        /// <summary>
        /// Delegates are built on first use; later calls reuse them.
        /// </summary>
        public void GetGoldPassOutsideUserListAsync(string SecurityToken, int ResidentEntityID, object userState) {
            if ((this.onBeginGetGoldPassOutsideUserListDelegate == null)) {
                this.onBeginGetGoldPassOutsideUserListDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginGetGoldPassOutsideUserList);
            }
            if ((this.onEndGetGoldPassOutsideUserListDelegate == null)) {
                this.onEndGetGoldPassOutsideUserListDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndGetGoldPassOutsideUserList);
            }
            if ((this.onGetGoldPassOutsideUserListCompletedDelegate == null)) {
                this.onGetGoldPassOutsideUserListCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetGoldPassOutsideUserListCompleted);
            }
            base.InvokeAsync(this.onBeginGetGoldPassOutsideUserListDelegate, new object[] {
                        SecurityToken,
                        ResidentEntityID}, this.onEndGetGoldPassOutsideUserListDelegate, this.onGetGoldPassOutsideUserListCompletedDelegate, userState);
        }
        
        /// <summary>
        /// Returns nothing, so the only sign of failure is an exception thrown from the channel
        /// call.
        /// </summary>
        public void RequestGoldPass(string SecurityToken, int ResidentEntityID, int FundingEntityID) {
            base.Channel.RequestGoldPass(SecurityToken, ResidentEntityID, FundingEntityID);
        }
        
        /// <summary>
        /// Starts the request; EndRequestGoldPass must still be called afterwards to observe any
        /// failure.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginRequestGoldPass(string SecurityToken, int ResidentEntityID, int FundingEntityID, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginRequestGoldPass(SecurityToken, ResidentEntityID, FundingEntityID, callback, asyncState);
        }
        
        /// <summary>
        /// Has no result to return but still has to be called after BeginRequestGoldPass. A fault
        /// from the operation is raised only here.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public void EndRequestGoldPass(System.IAsyncResult result) {
            base.Channel.EndRequestGoldPass(result);
        }
        
        /// <summary>
        /// Three values: token at 0, then two ints. ResidentEntityID and FundingEntityID are both
        /// int, so a swapped array goes unnoticed: resident 12 with funding 40 would be sent as
        /// resident 40 with funding 12.
        /// </summary>
        private System.IAsyncResult OnBeginRequestGoldPass(object[] inValues, System.AsyncCallback callback, object asyncState) {
            string SecurityToken = ((string)(inValues[0]));
            int ResidentEntityID = ((int)(inValues[1]));
            int FundingEntityID = ((int)(inValues[2]));
            return this.BeginRequestGoldPass(SecurityToken, ResidentEntityID, FundingEntityID, callback, asyncState);
        }
        
        /// <summary>
        /// Returns null because the operation has no result. ClientBase then carries null Results,
        /// and the completion handler does not read them.
        /// </summary>
        private object[] OnEndRequestGoldPass(System.IAsyncResult result) {
            this.EndRequestGoldPass(result);
            return null;
        }
        
        /// <summary>
        /// Uses the plain AsyncCompletedEventArgs because there is no result to carry. Handlers
        /// learn the outcome only from Error and Cancelled.
        /// </summary>
        private void OnRequestGoldPassCompleted(object state) {
            if ((this.RequestGoldPassCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.RequestGoldPassCompleted(this, new System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState));
            }
        }
        
        public void RequestGoldPassAsync(string SecurityToken, int ResidentEntityID, int FundingEntityID) {
            this.RequestGoldPassAsync(SecurityToken, ResidentEntityID, FundingEntityID, null);
        }
        
        /// <summary>
        /// Same lazy delegate setup as the other operations, then queues the three-value request.
        /// </summary>
        public void RequestGoldPassAsync(string SecurityToken, int ResidentEntityID, int FundingEntityID, object userState) {
            if ((this.onBeginRequestGoldPassDelegate == null)) {
                this.onBeginRequestGoldPassDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginRequestGoldPass);
            }
            if ((this.onEndRequestGoldPassDelegate == null)) {
                this.onEndRequestGoldPassDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndRequestGoldPass);
            }
            if ((this.onRequestGoldPassCompletedDelegate == null)) {
                this.onRequestGoldPassCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnRequestGoldPassCompleted);
            }
            // Order must stay token, resident id, funding id, as OnBeginRequestGoldPass reads
            // indices 0, 1 and 2.
            base.InvokeAsync(this.onBeginRequestGoldPassDelegate, new object[] {
                        SecurityToken,
                        ResidentEntityID,
                        FundingEntityID}, this.onEndRequestGoldPassDelegate, this.onRequestGoldPassCompletedDelegate, userState);
        }
        
        /// <summary>
        /// Blocking check that returns the service's bool for the given resident and session. A
        /// fault is thrown rather than reported as false.
        /// </summary>
        public bool VerifyGoldPassActivation(string SecurityToken, int ResidentEntityID, int SessionID) {
            return base.Channel.VerifyGoldPassActivation(SecurityToken, ResidentEntityID, SessionID);
        }
        
        /// <summary>
        /// Starts the activation check; EndVerifyGoldPassActivation yields the bool.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginVerifyGoldPassActivation(string SecurityToken, int ResidentEntityID, int SessionID, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginVerifyGoldPassActivation(SecurityToken, ResidentEntityID, SessionID, callback, asyncState);
        }
        
        /// <summary>
        /// Returns the activation result once the check started by BeginVerifyGoldPassActivation
        /// finishes, or throws the fault from the check.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public bool EndVerifyGoldPassActivation(System.IAsyncResult result) {
            return base.Channel.EndVerifyGoldPassActivation(result);
        }
        
        /// <summary>
        /// Token at 0, then ResidentEntityID and SessionID as two ints. A mix-up between the two
        /// ints would pass the casts without error.
        /// </summary>
        private System.IAsyncResult OnBeginVerifyGoldPassActivation(object[] inValues, System.AsyncCallback callback, object asyncState) {
            string SecurityToken = ((string)(inValues[0]));
            int ResidentEntityID = ((int)(inValues[1]));
            int SessionID = ((int)(inValues[2]));
            return this.BeginVerifyGoldPassActivation(SecurityToken, ResidentEntityID, SessionID, callback, asyncState);
        }
        
        /// <summary>
        /// The bool is boxed into element 0 of the Results array.
        /// </summary>
        private object[] OnEndVerifyGoldPassActivation(System.IAsyncResult result) {
            bool retVal = this.EndVerifyGoldPassActivation(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Raises VerifyGoldPassActivationCompleted only with subscribers. The bool reaches the
        /// handler through the typed args built from e.Results.
        /// </summary>
        private void OnVerifyGoldPassActivationCompleted(object state) {
            if ((this.VerifyGoldPassActivationCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.VerifyGoldPassActivationCompleted(this, new VerifyGoldPassActivationCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        public void VerifyGoldPassActivationAsync(string SecurityToken, int ResidentEntityID, int SessionID) {
            this.VerifyGoldPassActivationAsync(SecurityToken, ResidentEntityID, SessionID, null);
        }
        
        /// <summary>
        /// Delegates are cached on first use, then the three values are queued in token, resident,
        /// session order.
        /// </summary>
        public void VerifyGoldPassActivationAsync(string SecurityToken, int ResidentEntityID, int SessionID, object userState) {
            if ((this.onBeginVerifyGoldPassActivationDelegate == null)) {
                this.onBeginVerifyGoldPassActivationDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginVerifyGoldPassActivation);
            }
            if ((this.onEndVerifyGoldPassActivationDelegate == null)) {
                this.onEndVerifyGoldPassActivationDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndVerifyGoldPassActivation);
            }
            if ((this.onVerifyGoldPassActivationCompletedDelegate == null)) {
                this.onVerifyGoldPassActivationCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnVerifyGoldPassActivationCompleted);
            }
            base.InvokeAsync(this.onBeginVerifyGoldPassActivationDelegate, new object[] {
                        SecurityToken,
                        ResidentEntityID,
                        SessionID}, this.onEndVerifyGoldPassActivationDelegate, this.onVerifyGoldPassActivationCompletedDelegate, userState);
        }
        
        /// <summary>
        /// Blocking purchase that forwards all six values in order and returns the service's
        /// PurchaseTimedProductResponse. Faults are thrown to the caller.
        /// </summary>
        public PurchaseTimedProductResponse PurchaseGoldPass(string SecurityToken, int ResidentEntityID, int ProductID, bool EndCurrentGoldPass, System.Guid KioskGuid, bool VerificationEnabled) {
            return base.Channel.PurchaseGoldPass(SecurityToken, ResidentEntityID, ProductID, EndCurrentGoldPass, KioskGuid, VerificationEnabled);
        }
        
        /// <summary>
        /// Starts the purchase without blocking; EndPurchaseGoldPass returns the response or the
        /// fault.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginPurchaseGoldPass(string SecurityToken, int ResidentEntityID, int ProductID, bool EndCurrentGoldPass, System.Guid KioskGuid, bool VerificationEnabled, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginPurchaseGoldPass(SecurityToken, ResidentEntityID, ProductID, EndCurrentGoldPass, KioskGuid, VerificationEnabled, callback, asyncState);
        }
        
        /// <summary>
        /// Waits for and returns the response of the purchase started by BeginPurchaseGoldPass.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public PurchaseTimedProductResponse EndPurchaseGoldPass(System.IAsyncResult result) {
            return base.Channel.EndPurchaseGoldPass(result);
        }
        
        /// <summary>
        /// Unpacks six values at fixed indices: string 0, int 1, int 2, bool 3, Guid 4, bool 5.
        /// EndCurrentGoldPass and VerificationEnabled are both bool, so exchanging positions 3 and
        /// 5 would still cast cleanly and silently swap their meaning.
        /// </summary>
        private System.IAsyncResult OnBeginPurchaseGoldPass(object[] inValues, System.AsyncCallback callback, object asyncState) {
            string SecurityToken = ((string)(inValues[0]));
            int ResidentEntityID = ((int)(inValues[1]));
            int ProductID = ((int)(inValues[2]));
            bool EndCurrentGoldPass = ((bool)(inValues[3]));
            System.Guid KioskGuid = ((System.Guid)(inValues[4]));
            bool VerificationEnabled = ((bool)(inValues[5]));
            return this.BeginPurchaseGoldPass(SecurityToken, ResidentEntityID, ProductID, EndCurrentGoldPass, KioskGuid, VerificationEnabled, callback, asyncState);
        }
        
        /// <summary>
        /// Wraps the purchase response as the single element of Results.
        /// </summary>
        private object[] OnEndPurchaseGoldPass(System.IAsyncResult result) {
            PurchaseTimedProductResponse retVal = this.EndPurchaseGoldPass(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Builds PurchaseGoldPassCompletedEventArgs from the ClientBase state, but only when a
        /// handler listens. Without one, the purchase outcome is not reported anywhere by this
        /// method.
        /// </summary>
        private void OnPurchaseGoldPassCompleted(object state) {
            if ((this.PurchaseGoldPassCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.PurchaseGoldPassCompleted(this, new PurchaseGoldPassCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        public void PurchaseGoldPassAsync(string SecurityToken, int ResidentEntityID, int ProductID, bool EndCurrentGoldPass, System.Guid KioskGuid, bool VerificationEnabled) {
            this.PurchaseGoldPassAsync(SecurityToken, ResidentEntityID, ProductID, EndCurrentGoldPass, KioskGuid, VerificationEnabled, null);
        }
        
        /// <summary>
        /// Caches the three delegates on first use, then queues the purchase. The method returns
        /// before the service has responded.
        /// </summary>
        public void PurchaseGoldPassAsync(string SecurityToken, int ResidentEntityID, int ProductID, bool EndCurrentGoldPass, System.Guid KioskGuid, bool VerificationEnabled, object userState) {
            if ((this.onBeginPurchaseGoldPassDelegate == null)) {
                this.onBeginPurchaseGoldPassDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginPurchaseGoldPass);
            }
            if ((this.onEndPurchaseGoldPassDelegate == null)) {
                this.onEndPurchaseGoldPassDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndPurchaseGoldPass);
            }
            if ((this.onPurchaseGoldPassCompletedDelegate == null)) {
                this.onPurchaseGoldPassCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnPurchaseGoldPassCompleted);
            }
            // This six-element order is what OnBeginPurchaseGoldPass indexes. Adding or reordering
            // a parameter means changing both places together.
            base.InvokeAsync(this.onBeginPurchaseGoldPassDelegate, new object[] {
                        SecurityToken,
                        ResidentEntityID,
                        ProductID,
                        EndCurrentGoldPass,
                        KioskGuid,
                        VerificationEnabled}, this.onEndPurchaseGoldPassDelegate, this.onPurchaseGoldPassCompletedDelegate, userState);
        }
        
        /// <summary>
        /// Blocking request for the facility's gold pass list for one resident, keyed by token and
        /// resident id.
        /// </summary>
        public FacilityGoldPassListResponse GetFacilityGoldPassList(string SecurityToken, int ResidentEntityID) {
            return base.Channel.GetFacilityGoldPassList(SecurityToken, ResidentEntityID);
        }
        
        /// <summary>
        /// Starts the facility list request; EndGetFacilityGoldPassList completes it.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetFacilityGoldPassList(string SecurityToken, int ResidentEntityID, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginGetFacilityGoldPassList(SecurityToken, ResidentEntityID, callback, asyncState);
        }
        
        /// <summary>
        /// Returns the facility list once the request started by BeginGetFacilityGoldPassList
        /// completes, or throws its fault.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public FacilityGoldPassListResponse EndGetFacilityGoldPassList(System.IAsyncResult result) {
            return base.Channel.EndGetFacilityGoldPassList(result);
        }
        
        /// <summary>
        /// Reads token from index 0 and resident id from index 1, matching
        /// GetFacilityGoldPassListAsync.
        /// </summary>
        private System.IAsyncResult OnBeginGetFacilityGoldPassList(object[] inValues, System.AsyncCallback callback, object asyncState) {
            string SecurityToken = ((string)(inValues[0]));
            int ResidentEntityID = ((int)(inValues[1]));
            return this.BeginGetFacilityGoldPassList(SecurityToken, ResidentEntityID, callback, asyncState);
        }
        
        /// <summary>
        /// The facility list response is placed at index 0 of Results.
        /// </summary>
        private object[] OnEndGetFacilityGoldPassList(System.IAsyncResult result) {
            FacilityGoldPassListResponse retVal = this.EndGetFacilityGoldPassList(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Raises GetFacilityGoldPassListCompleted with the typed args when it has subscribers.
        /// </summary>
        private void OnGetFacilityGoldPassListCompleted(object state) {
            if ((this.GetFacilityGoldPassListCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.GetFacilityGoldPassListCompleted(this, new GetFacilityGoldPassListCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        public void GetFacilityGoldPassListAsync(string SecurityToken, int ResidentEntityID) {
            this.GetFacilityGoldPassListAsync(SecurityToken, ResidentEntityID, null);
        }
        
        /// <summary>
        /// Lazily builds and reuses this operation's delegates, then queues the two-value call.
        /// </summary>
        public void GetFacilityGoldPassListAsync(string SecurityToken, int ResidentEntityID, object userState) {
            if ((this.onBeginGetFacilityGoldPassListDelegate == null)) {
                this.onBeginGetFacilityGoldPassListDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginGetFacilityGoldPassList);
            }
            if ((this.onEndGetFacilityGoldPassListDelegate == null)) {
                this.onEndGetFacilityGoldPassListDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndGetFacilityGoldPassList);
            }
            if ((this.onGetFacilityGoldPassListCompletedDelegate == null)) {
                this.onGetFacilityGoldPassListCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetFacilityGoldPassListCompleted);
            }
            base.InvokeAsync(this.onBeginGetFacilityGoldPassListDelegate, new object[] {
                        SecurityToken,
                        ResidentEntityID}, this.onEndGetFacilityGoldPassListDelegate, this.onGetFacilityGoldPassListCompletedDelegate, userState);
        }
        
        /// <summary>
        /// Blocking read of the email approval status for the session identified by the login
        /// ticket.
        /// </summary>
        public GetEmailApproveStatusResponse GetEmailApproveStatus(System.Guid LoginTicket) {
            return base.Channel.GetEmailApproveStatus(LoginTicket);
        }
        
        /// <summary>
        /// Starts the status read; EndGetEmailApproveStatus returns the response.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetEmailApproveStatus(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginGetEmailApproveStatus(LoginTicket, callback, asyncState);
        }
        
        /// <summary>
        /// Returns the status once the read started by BeginGetEmailApproveStatus completes, or
        /// throws its fault.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public GetEmailApproveStatusResponse EndGetEmailApproveStatus(System.IAsyncResult result) {
            return base.Channel.EndGetEmailApproveStatus(result);
        }
        
        /// <summary>
        /// Slot 0 must be the boxed Guid placed there by GetEmailApproveStatusAsync.
        /// </summary>
        private System.IAsyncResult OnBeginGetEmailApproveStatus(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            return this.BeginGetEmailApproveStatus(LoginTicket, callback, asyncState);
        }
        
        /// <summary>
        /// Wraps the status response as the single element of Results.
        /// </summary>
        private object[] OnEndGetEmailApproveStatus(System.IAsyncResult result) {
            GetEmailApproveStatusResponse retVal = this.EndGetEmailApproveStatus(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Raises GetEmailApproveStatusCompleted only when a handler is attached, copying the
        /// error, cancellation flag and user state alongside the result.
        /// </summary>
        private void OnGetEmailApproveStatusCompleted(object state) {
            if ((this.GetEmailApproveStatusCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.GetEmailApproveStatusCompleted(this, new GetEmailApproveStatusCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        public void GetEmailApproveStatusAsync(System.Guid LoginTicket) {
            this.GetEmailApproveStatusAsync(LoginTicket, null);
        }
        
        /// <summary>
        /// Caches the delegates on first use and queues the single-ticket call.
        /// </summary>
        public void GetEmailApproveStatusAsync(System.Guid LoginTicket, object userState) {
            if ((this.onBeginGetEmailApproveStatusDelegate == null)) {
                this.onBeginGetEmailApproveStatusDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginGetEmailApproveStatus);
            }
            if ((this.onEndGetEmailApproveStatusDelegate == null)) {
                this.onEndGetEmailApproveStatusDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndGetEmailApproveStatus);
            }
            if ((this.onGetEmailApproveStatusCompletedDelegate == null)) {
                this.onGetEmailApproveStatusCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetEmailApproveStatusCompleted);
            }
            base.InvokeAsync(this.onBeginGetEmailApproveStatusDelegate, new object[] {
                        LoginTicket}, this.onEndGetEmailApproveStatusDelegate, this.onGetEmailApproveStatusCompletedDelegate, userState);
        }
        
        /// <summary>
        /// Only a blocking form is offered for setting the status. It sends the ticket and the new
        /// flag over base.Channel and waits for the GenericResponse, and any fault is thrown on the
        /// calling thread.
        /// </summary>
        public GenericResponse SetEmailApproveStatus(System.Guid LoginTicket, bool Status) {
            return base.Channel.SetEmailApproveStatus(LoginTicket, Status);
        }
    }
}
