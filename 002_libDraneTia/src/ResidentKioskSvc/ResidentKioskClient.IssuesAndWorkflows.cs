/*
 * Wraps the kiosk service's remote operations (issue and workflow lists, loading, creating and
 * transitioning issues, transaction and book lists, error logging, marking messages read and
 * feature restrictions) so each can be called synchronously, through a Begin/End pair, or through
 * an event-based XxxAsync method. The synchronous and Begin/End methods hand their arguments
 * straight to the base client's Channel. Each XxxAsync method builds three delegates on first use
 * and keeps them in instance fields. It packs its arguments into an object array and passes
 * everything to ClientBase.InvokeAsync. InvokeAsync calls the OnBegin handler, which unpacks the
 * array by position. When the call finishes it calls the OnEnd handler, which wraps the reply in
 * an array, then posts the OnCompleted handler, which raises the matching Completed event if
 * anyone has subscribed.
 */
namespace libDraneTia.ResidentKioskSvc {
    public partial class ResidentKioskClient : System.ServiceModel.ClientBase<ResidentKiosk>, ResidentKiosk {
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetClosedIssueList(System.Guid LoginTicket, int WorkflowID, System.AsyncCallback callback, object asyncState) {
            // Returns the channel's IAsyncResult unchanged. The caller must later pass that same
            // object to EndGetClosedIssueList to collect the reply, and the callback, if given, is
            // invoked once the call has finished.
            return base.Channel.BeginGetClosedIssueList(LoginTicket, WorkflowID, callback, asyncState);
        }

        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public GetIssueListResponse EndGetClosedIssueList(System.IAsyncResult result) {
            // Waits for the call started by BeginGetClosedIssueList if it is still running. A
            // fault from the service or the transport is thrown here as an exception, not from the
            // Begin call.
            return base.Channel.EndGetClosedIssueList(result);
        }
        
        /// <summary>
        /// InvokeAsync calls this to start the request. inValues is the array built in
        /// GetClosedIssueListAsync, so index 0 must be a boxed Guid and index 1 a boxed int. Any
        /// other type at either position makes the unboxing cast throw InvalidCastException.
        /// </summary>
        private System.IAsyncResult OnBeginGetClosedIssueList(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            int WorkflowID = ((int)(inValues[1]));
            return this.BeginGetClosedIssueList(LoginTicket, WorkflowID, callback, asyncState);
        }
        
        /// <summary>
        /// InvokeAsync calls this after the request completes. The single response goes into a
        /// one-element array because InvokeAsync passes the end delegate's array on as e.Results,
        /// so Results[0] is the GetIssueListResponse.
        /// </summary>
        private object[] OnEndGetClosedIssueList(System.IAsyncResult result) {
            GetIssueListResponse retVal = this.EndGetClosedIssueList(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// InvokeAsync posts this through the synchronization context captured when the async call
        /// started. With a UI context, subscribers therefore run on the UI thread rather than on
        /// the thread that received the reply.
        /// </summary>
        private void OnGetClosedIssueListCompleted(object state) {
            // With no subscriber, the reply and any error are dropped here and nothing is
            // rethrown.
            if ((this.GetClosedIssueListCompleted != null)) {
                // The state is the InvokeAsyncCompletedEventArgs built by InvokeAsync. It holds
                // the array from OnEndGetClosedIssueList, any exception thrown by
                // EndGetClosedIssueList, the cancelled flag and the caller's userState.
                InvokeAsyncCompletedEventArgs e = ((InvokeAsyncCompletedEventArgs)(state));
                // Passes all four values into the operation-specific args type unchanged. When the
                // End call threw, Error holds that exception and Results carries no response.
                this.GetClosedIssueListCompleted(this, new GetClosedIssueListCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <remarks/>
        public void GetClosedIssueListAsync(System.Guid LoginTicket, int WorkflowID) {
            // This overload passes a null userState, so subscribers cannot use UserState to tell
            // apart overlapping calls made through it.
            this.GetClosedIssueListAsync(LoginTicket, WorkflowID, null);
        }
        
        /// <remarks/>
        public void GetClosedIssueListAsync(System.Guid LoginTicket, int WorkflowID, object userState) {
            // The three delegates are created only while their fields are null. Later calls reuse
            // the cached instances instead of allocating new ones.
            if ((this.onBeginGetClosedIssueListDelegate == null)) {
                this.onBeginGetClosedIssueListDelegate = new BeginOperationDelegate(this.OnBeginGetClosedIssueList);
            }
            if ((this.onEndGetClosedIssueListDelegate == null)) {
                this.onEndGetClosedIssueListDelegate = new EndOperationDelegate(this.OnEndGetClosedIssueList);
            }
            if ((this.onGetClosedIssueListCompletedDelegate == null)) {
                this.onGetClosedIssueListCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetClosedIssueListCompleted);
            }
            // The order of this array sets the indices that OnBeginGetClosedIssueList reads:
            // LoginTicket at 0, WorkflowID at 1. InvokeAsync returns without waiting, and the
            // reply arrives through GetClosedIssueListCompleted.
            base.InvokeAsync(this.onBeginGetClosedIssueListDelegate, new object[] {
                        LoginTicket,
                        WorkflowID}, this.onEndGetClosedIssueListDelegate, this.onGetClosedIssueListCompletedDelegate, userState);
        }
        
        /// <remarks/>
        public LoadIssueByIDResponse LoadIssueByID(System.Guid LoginTicket, int IssueID) {
            // Blocks the calling thread until the service replies or the call fails. A failure
            // surfaces as an exception from the channel.
            return base.Channel.LoadIssueByID(LoginTicket, IssueID);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginLoadIssueByID(System.Guid LoginTicket, int IssueID, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginLoadIssueByID(LoginTicket, IssueID, callback, asyncState);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public LoadIssueByIDResponse EndLoadIssueByID(System.IAsyncResult result) {
            return base.Channel.EndLoadIssueByID(result);
        }
        
        /// <summary>
        /// Unpacks the array built in LoadIssueByIDAsync. For example, LoadIssueByIDAsync(ticket,
        /// 42) stores {ticket, 42}, and this method reads ticket from index 0 and 42 from index 1
        /// before starting BeginLoadIssueByID.
        /// </summary>
        private System.IAsyncResult OnBeginLoadIssueByID(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            int IssueID = ((int)(inValues[1]));
            return this.BeginLoadIssueByID(LoginTicket, IssueID, callback, asyncState);
        }
        
        /// <summary>
        /// The LoadIssueByIDResponse becomes element 0 of a one-element array, which reaches
        /// OnLoadIssueByIDCompleted as e.Results.
        /// </summary>
        private object[] OnEndLoadIssueByID(System.IAsyncResult result) {
            LoadIssueByIDResponse retVal = this.EndLoadIssueByID(result);
            return new object[] {
                    retVal};
        }
        
        private void OnLoadIssueByIDCompleted(object state) {
            // The event is checked before the cast, so with no handler attached the state object
            // is never examined.
            if ((this.LoadIssueByIDCompleted != null)) {
                InvokeAsyncCompletedEventArgs e = ((InvokeAsyncCompletedEventArgs)(state));
                this.LoadIssueByIDCompleted(this, new LoadIssueByIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <remarks/>
        public void LoadIssueByIDAsync(System.Guid LoginTicket, int IssueID) {
            this.LoadIssueByIDAsync(LoginTicket, IssueID, null);
        }
        
        /// <remarks/>
        public void LoadIssueByIDAsync(System.Guid LoginTicket, int IssueID, object userState) {
            // userState is handed to InvokeAsync untouched and comes back as UserState on
            // LoadIssueByIDCompleted. This lets a subscriber match a reply to the call that caused
            // it.
            if ((this.onBeginLoadIssueByIDDelegate == null)) {
                this.onBeginLoadIssueByIDDelegate = new BeginOperationDelegate(this.OnBeginLoadIssueByID);
            }
            if ((this.onEndLoadIssueByIDDelegate == null)) {
                this.onEndLoadIssueByIDDelegate = new EndOperationDelegate(this.OnEndLoadIssueByID);
            }
            if ((this.onLoadIssueByIDCompletedDelegate == null)) {
                this.onLoadIssueByIDCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnLoadIssueByIDCompleted);
            }
            // IssueID is boxed as int here, and OnBeginLoadIssueByID unboxes it as int. Storing a
            // long or short at index 1 instead would make that cast throw.
            base.InvokeAsync(this.onBeginLoadIssueByIDDelegate, new object[] {
                        LoginTicket,
                        IssueID}, this.onEndLoadIssueByIDDelegate, this.onLoadIssueByIDCompletedDelegate, userState);
        }

        /// <remarks/>
        public GetWorkflowListResponse GetWorkflowList(System.Guid LoginTicket) {
            // Takes only the login ticket, so the argument array in the async form below has a
            // single element.
            return base.Channel.GetWorkflowList(LoginTicket);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetWorkflowList(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginGetWorkflowList(LoginTicket, callback, asyncState);
        }

        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public GetWorkflowListResponse EndGetWorkflowList(System.IAsyncResult result) {
            return base.Channel.EndGetWorkflowList(result);
        }
        
        /// <summary>
        /// Reads only index 0. An argument added to GetWorkflowListAsync would also have to be read
        /// here at its matching index, or it would never reach BeginGetWorkflowList.
        /// </summary>
        private System.IAsyncResult OnBeginGetWorkflowList(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            return this.BeginGetWorkflowList(LoginTicket, callback, asyncState);
        }
        
        /// <summary>
        /// Wraps the GetWorkflowListResponse as Results[0] for the completion handler.
        /// </summary>
        private object[] OnEndGetWorkflowList(System.IAsyncResult result) {
            GetWorkflowListResponse retVal = this.EndGetWorkflowList(result);
            return new object[] {
                    retVal};
        }
        
        private void OnGetWorkflowListCompleted(object state) {
            // Returns without effect when no handler is attached to GetWorkflowListCompleted.
            if ((this.GetWorkflowListCompleted != null)) {
                InvokeAsyncCompletedEventArgs e = ((InvokeAsyncCompletedEventArgs)(state));
                this.GetWorkflowListCompleted(this, new GetWorkflowListCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <remarks/>
        public void GetWorkflowListAsync(System.Guid LoginTicket) {
            this.GetWorkflowListAsync(LoginTicket, null);
        }
        
        /// <remarks/>
        public void GetWorkflowListAsync(System.Guid LoginTicket, object userState) {
            if ((this.onBeginGetWorkflowListDelegate == null)) {
                this.onBeginGetWorkflowListDelegate = new BeginOperationDelegate(this.OnBeginGetWorkflowList);
            }
            if ((this.onEndGetWorkflowListDelegate == null)) {
                this.onEndGetWorkflowListDelegate = new EndOperationDelegate(this.OnEndGetWorkflowList);
            }
            if ((this.onGetWorkflowListCompletedDelegate == null)) {
                this.onGetWorkflowListCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetWorkflowListCompleted);
            }
            // The single-element array {LoginTicket} is enough because OnBeginGetWorkflowList
            // reads nothing beyond index 0.
            base.InvokeAsync(this.onBeginGetWorkflowListDelegate, new object[] {
                        LoginTicket}, this.onEndGetWorkflowListDelegate, this.onGetWorkflowListCompletedDelegate, userState);
        }
        
        /// <remarks/>
        public CreateNewIssueResponse CreateNewIssue(System.Guid LoginTicket, int WorkflowID, System.Guid KioskGUID) {
            // Nothing is checked here: the login ticket, workflow id and kiosk Guid are handed to
            // the channel exactly as received.
            return base.Channel.CreateNewIssue(LoginTicket, WorkflowID, KioskGUID);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginCreateNewIssue(System.Guid LoginTicket, int WorkflowID, System.Guid KioskGUID, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginCreateNewIssue(LoginTicket, WorkflowID, KioskGUID, callback, asyncState);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public CreateNewIssueResponse EndCreateNewIssue(System.IAsyncResult result) {
            return base.Channel.EndCreateNewIssue(result);
        }
        
        /// <summary>
        /// Index 0 and index 2 both unbox as Guid. If they were swapped in the array, the casts
        /// would still succeed and the two values would be sent in each other's roles.
        /// </summary>
        private System.IAsyncResult OnBeginCreateNewIssue(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            int WorkflowID = ((int)(inValues[1]));
            System.Guid KioskGUID = ((System.Guid)(inValues[2]));
            return this.BeginCreateNewIssue(LoginTicket, WorkflowID, KioskGUID, callback, asyncState);
        }
        
        /// <summary>
        /// Returns the CreateNewIssueResponse as the only element, which OnCreateNewIssueCompleted
        /// later passes on as Results.
        /// </summary>
        private object[] OnEndCreateNewIssue(System.IAsyncResult result) {
            CreateNewIssueResponse retVal = this.EndCreateNewIssue(result);
            return new object[] {
                    retVal};
        }
        
        private void OnCreateNewIssueCompleted(object state) {
            // When nobody listens on CreateNewIssueCompleted, the reply is discarded.
            if ((this.CreateNewIssueCompleted != null)) {
                InvokeAsyncCompletedEventArgs e = ((InvokeAsyncCompletedEventArgs)(state));
                this.CreateNewIssueCompleted(this, new CreateNewIssueCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <remarks/>
        public void CreateNewIssueAsync(System.Guid LoginTicket, int WorkflowID, System.Guid KioskGUID) {
            this.CreateNewIssueAsync(LoginTicket, WorkflowID, KioskGUID, null);
        }
        
        /// <remarks/>
        public void CreateNewIssueAsync(System.Guid LoginTicket, int WorkflowID, System.Guid KioskGUID, object userState) {
            if ((this.onBeginCreateNewIssueDelegate == null)) {
                this.onBeginCreateNewIssueDelegate = new BeginOperationDelegate(this.OnBeginCreateNewIssue);
            }
            if ((this.onEndCreateNewIssueDelegate == null)) {
                this.onEndCreateNewIssueDelegate = new EndOperationDelegate(this.OnEndCreateNewIssue);
            }
            if ((this.onCreateNewIssueCompletedDelegate == null)) {
                this.onCreateNewIssueCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnCreateNewIssueCompleted);
            }
            // The order LoginTicket, WorkflowID, KioskGUID matches the indices 0, 1 and 2 that
            // OnBeginCreateNewIssue reads.
            base.InvokeAsync(this.onBeginCreateNewIssueDelegate, new object[] {
                        LoginTicket,
                        WorkflowID,
                        KioskGUID}, this.onEndCreateNewIssueDelegate, this.onCreateNewIssueCompletedDelegate, userState);
        }
        
        /// <remarks/>
        public SubmitTransitionDataResponse SubmitTransitionData(System.Guid LoginTicket, int IssueID, int EndStepID, System.Collections.Generic.Dictionary<int, object> TransitionData, WSIssue TempIssue, System.Guid KioskGUID) {
            // Forwards all six arguments unchanged. TransitionData and TempIssue are reference
            // types and reach the channel as given, including null.
            return base.Channel.SubmitTransitionData(LoginTicket, IssueID, EndStepID, TransitionData, TempIssue, KioskGUID);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginSubmitTransitionData(System.Guid LoginTicket, int IssueID, int EndStepID, System.Collections.Generic.Dictionary<int, object> TransitionData, WSIssue TempIssue, System.Guid KioskGUID, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginSubmitTransitionData(LoginTicket, IssueID, EndStepID, TransitionData, TempIssue, KioskGUID, callback, asyncState);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public SubmitTransitionDataResponse EndSubmitTransitionData(System.IAsyncResult result) {
            return base.Channel.EndSubmitTransitionData(result);
        }
        
        /// <summary>
        /// The six positions must line up with the array in SubmitTransitionDataAsync: 0
        /// LoginTicket, 1 IssueID, 2 EndStepID, 3 TransitionData, 4 TempIssue, 5 KioskGUID. IssueID
        /// and EndStepID are both int, so exchanging them would pass the casts and submit the wrong
        /// values.
        /// </summary>
        private System.IAsyncResult OnBeginSubmitTransitionData(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            int IssueID = ((int)(inValues[1]));
            int EndStepID = ((int)(inValues[2]));
            // This is a reference cast, so a null element passes through as null. The Guid, int
            // and bool unboxing casts would instead throw NullReferenceException on null.
            System.Collections.Generic.Dictionary<int, object> TransitionData = ((System.Collections.Generic.Dictionary<int, object>)(inValues[3]));
            WSIssue TempIssue = ((WSIssue)(inValues[4]));
            System.Guid KioskGUID = ((System.Guid)(inValues[5]));
            return this.BeginSubmitTransitionData(LoginTicket, IssueID, EndStepID, TransitionData, TempIssue, KioskGUID, callback, asyncState);
        }
        
        /// <summary>
        /// The SubmitTransitionDataResponse is placed as element 0 of the array that becomes
        /// e.Results.
        /// </summary>
        private object[] OnEndSubmitTransitionData(System.IAsyncResult result) {
            SubmitTransitionDataResponse retVal = this.EndSubmitTransitionData(result);
            return new object[] {
                    retVal};
        }
        
        private void OnSubmitTransitionDataCompleted(object state) {
            // The reply is raised as an event only when a handler is attached; otherwise it is
            // dropped.
            if ((this.SubmitTransitionDataCompleted != null)) {
                InvokeAsyncCompletedEventArgs e = ((InvokeAsyncCompletedEventArgs)(state));
                this.SubmitTransitionDataCompleted(this, new SubmitTransitionDataCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <remarks/>
        public void SubmitTransitionDataAsync(System.Guid LoginTicket, int IssueID, int EndStepID, System.Collections.Generic.Dictionary<int, object> TransitionData, WSIssue TempIssue, System.Guid KioskGUID) {
            // Supplies null as userState and otherwise forwards all six arguments in the same
            // order.
            this.SubmitTransitionDataAsync(LoginTicket, IssueID, EndStepID, TransitionData, TempIssue, KioskGUID, null);
        }
        
        /// <remarks/>
        public void SubmitTransitionDataAsync(System.Guid LoginTicket, int IssueID, int EndStepID, System.Collections.Generic.Dictionary<int, object> TransitionData, WSIssue TempIssue, System.Guid KioskGUID, object userState) {
            if ((this.onBeginSubmitTransitionDataDelegate == null)) {
                this.onBeginSubmitTransitionDataDelegate = new BeginOperationDelegate(this.OnBeginSubmitTransitionData);
            }
            if ((this.onEndSubmitTransitionDataDelegate == null)) {
                this.onEndSubmitTransitionDataDelegate = new EndOperationDelegate(this.OnEndSubmitTransitionData);
            }
            if ((this.onSubmitTransitionDataCompletedDelegate == null)) {
                this.onSubmitTransitionDataCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnSubmitTransitionDataCompleted);
            }
            // The array holds references to the caller's Dictionary and WSIssue objects, not
            // copies of them. The values are stored in the order that OnBeginSubmitTransitionData
            // expects.
            base.InvokeAsync(this.onBeginSubmitTransitionDataDelegate, new object[] {
                        LoginTicket,
                        IssueID,
                        EndStepID,
                        TransitionData,
                        TempIssue,
                        KioskGUID}, this.onEndSubmitTransitionDataDelegate, this.onSubmitTransitionDataCompletedDelegate, userState);
        }
        
        /// <remarks/>
        public TransitionIssueResponse TransitionIssue(System.Guid LoginTicket, int IssueID, int EndStepID) {
            // Takes the same first three arguments as SubmitTransitionData, without transition
            // data, a temporary issue or a kiosk Guid.
            return base.Channel.TransitionIssue(LoginTicket, IssueID, EndStepID);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginTransitionIssue(System.Guid LoginTicket, int IssueID, int EndStepID, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginTransitionIssue(LoginTicket, IssueID, EndStepID, callback, asyncState);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public TransitionIssueResponse EndTransitionIssue(System.IAsyncResult result) {
            return base.Channel.EndTransitionIssue(result);
        }
        
        /// <summary>
        /// Indices 1 and 2 both unbox as int, so the casts alone cannot detect IssueID and
        /// EndStepID being placed in the wrong order.
        /// </summary>
        private System.IAsyncResult OnBeginTransitionIssue(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            int IssueID = ((int)(inValues[1]));
            int EndStepID = ((int)(inValues[2]));
            return this.BeginTransitionIssue(LoginTicket, IssueID, EndStepID, callback, asyncState);
        }
        
        /// <summary>
        /// Wraps the TransitionIssueResponse in a one-element array for the completion step.
        /// </summary>
        private object[] OnEndTransitionIssue(System.IAsyncResult result) {
            TransitionIssueResponse retVal = this.EndTransitionIssue(result);
            return new object[] {
                    retVal};
        }
        
        private void OnTransitionIssueCompleted(object state) {
            if ((this.TransitionIssueCompleted != null)) {
                InvokeAsyncCompletedEventArgs e = ((InvokeAsyncCompletedEventArgs)(state));
                this.TransitionIssueCompleted(this, new TransitionIssueCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <remarks/>
        public void TransitionIssueAsync(System.Guid LoginTicket, int IssueID, int EndStepID) {
            this.TransitionIssueAsync(LoginTicket, IssueID, EndStepID, null);
        }
        
        /// <remarks/>
        public void TransitionIssueAsync(System.Guid LoginTicket, int IssueID, int EndStepID, object userState) {
            if ((this.onBeginTransitionIssueDelegate == null)) {
                this.onBeginTransitionIssueDelegate = new BeginOperationDelegate(this.OnBeginTransitionIssue);
            }
            if ((this.onEndTransitionIssueDelegate == null)) {
                this.onEndTransitionIssueDelegate = new EndOperationDelegate(this.OnEndTransitionIssue);
            }
            if ((this.onTransitionIssueCompletedDelegate == null)) {
                this.onTransitionIssueCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnTransitionIssueCompleted);
            }
            // The order LoginTicket, IssueID, EndStepID fixes indices 0, 1 and 2 for
            // OnBeginTransitionIssue.
            base.InvokeAsync(this.onBeginTransitionIssueDelegate, new object[] {
                        LoginTicket,
                        IssueID,
                        EndStepID}, this.onEndTransitionIssueDelegate, this.onTransitionIssueCompletedDelegate, userState);
        }
        
        /// <remarks/>
        public GetTransactionListResponse GetTransactionList(System.Guid LoginTicket, int LastTransID, bool OnlyDebt) {
            // LastTransID and OnlyDebt are forwarded unchanged; nothing here acts on their values.
            return base.Channel.GetTransactionList(LoginTicket, LastTransID, OnlyDebt);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetTransactionList(System.Guid LoginTicket, int LastTransID, bool OnlyDebt, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginGetTransactionList(LoginTicket, LastTransID, OnlyDebt, callback, asyncState);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public GetTransactionListResponse EndGetTransactionList(System.IAsyncResult result) {
            return base.Channel.EndGetTransactionList(result);
        }
        
        /// <summary>
        /// Index 2 is unboxed as bool because GetTransactionListAsync stores OnlyDebt there. Any
        /// other value type at that position makes the cast throw.
        /// </summary>
        private System.IAsyncResult OnBeginGetTransactionList(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            int LastTransID = ((int)(inValues[1]));
            bool OnlyDebt = ((bool)(inValues[2]));
            return this.BeginGetTransactionList(LoginTicket, LastTransID, OnlyDebt, callback, asyncState);
        }
        
        /// <summary>
        /// The GetTransactionListResponse becomes Results[0] for OnGetTransactionListCompleted.
        /// </summary>
        private object[] OnEndGetTransactionList(System.IAsyncResult result) {
            GetTransactionListResponse retVal = this.EndGetTransactionList(result);
            return new object[] {
                    retVal};
        }
        
        private void OnGetTransactionListCompleted(object state) {
            if ((this.GetTransactionListCompleted != null)) {
                InvokeAsyncCompletedEventArgs e = ((InvokeAsyncCompletedEventArgs)(state));
                this.GetTransactionListCompleted(this, new GetTransactionListCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <remarks/>
        public void GetTransactionListAsync(System.Guid LoginTicket, int LastTransID, bool OnlyDebt) {
            this.GetTransactionListAsync(LoginTicket, LastTransID, OnlyDebt, null);
        }
        
        /// <remarks/>
        public void GetTransactionListAsync(System.Guid LoginTicket, int LastTransID, bool OnlyDebt, object userState) {
            if ((this.onBeginGetTransactionListDelegate == null)) {
                this.onBeginGetTransactionListDelegate = new BeginOperationDelegate(this.OnBeginGetTransactionList);
            }
            if ((this.onEndGetTransactionListDelegate == null)) {
                this.onEndGetTransactionListDelegate = new EndOperationDelegate(this.OnEndGetTransactionList);
            }
            if ((this.onGetTransactionListCompletedDelegate == null)) {
                this.onGetTransactionListCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetTransactionListCompleted);
            }
            // LastTransID and OnlyDebt are boxed at indices 1 and 2, matching the types
            // OnBeginGetTransactionList unboxes them to.
            base.InvokeAsync(this.onBeginGetTransactionListDelegate, new object[] {
                        LoginTicket,
                        LastTransID,
                        OnlyDebt}, this.onEndGetTransactionListDelegate, this.onGetTransactionListCompletedDelegate, userState);
        }
        
        /// <remarks/>
        public GetBookListResponse GetBooks(System.Guid LoginTicket) {
            // The operation is named GetBooks but returns GetBookListResponse. The completion path
            // below uses GetBooksCompletedEventArgs, named after the operation.
            return base.Channel.GetBooks(LoginTicket);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetBooks(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginGetBooks(LoginTicket, callback, asyncState);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public GetBookListResponse EndGetBooks(System.IAsyncResult result) {
            return base.Channel.EndGetBooks(result);
        }
        
        /// <summary>
        /// Only index 0 is read, since GetBooksAsync packs the login ticket alone.
        /// </summary>
        private System.IAsyncResult OnBeginGetBooks(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            return this.BeginGetBooks(LoginTicket, callback, asyncState);
        }
        
        /// <summary>
        /// Wraps the GetBookListResponse as the only element of the results array.
        /// </summary>
        private object[] OnEndGetBooks(System.IAsyncResult result) {
            GetBookListResponse retVal = this.EndGetBooks(result);
            return new object[] {
                    retVal};
        }
        
        private void OnGetBooksCompleted(object state) {
            if ((this.GetBooksCompleted != null)) {
                InvokeAsyncCompletedEventArgs e = ((InvokeAsyncCompletedEventArgs)(state));
                this.GetBooksCompleted(this, new GetBooksCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <remarks/>
        public void GetBooksAsync(System.Guid LoginTicket) {
            this.GetBooksAsync(LoginTicket, null);
        }
        
        /// <remarks/>
        public void GetBooksAsync(System.Guid LoginTicket, object userState) {
            if ((this.onBeginGetBooksDelegate == null)) {
                this.onBeginGetBooksDelegate = new BeginOperationDelegate(this.OnBeginGetBooks);
            }
            if ((this.onEndGetBooksDelegate == null)) {
                this.onEndGetBooksDelegate = new EndOperationDelegate(this.OnEndGetBooks);
            }
            if ((this.onGetBooksCompletedDelegate == null)) {
                this.onGetBooksCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetBooksCompleted);
            }
            // Starts the call and returns at once; the reply is delivered later through
            // GetBooksCompleted.
            base.InvokeAsync(this.onBeginGetBooksDelegate, new object[] {
                        LoginTicket}, this.onEndGetBooksDelegate, this.onGetBooksCompletedDelegate, userState);
        }
        
        /// <remarks/>
        public void LogKioskError(System.Guid KioskGUID, System.DateTime ErrorDate, string MethodName, string ErrorMessage, bool IsFromIsoSto) {
            // There is no reply value, so this call signals success only by returning without an
            // exception.
            base.Channel.LogKioskError(KioskGUID, ErrorDate, MethodName, ErrorMessage, IsFromIsoSto);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginLogKioskError(System.Guid KioskGUID, System.DateTime ErrorDate, string MethodName, string ErrorMessage, bool IsFromIsoSto, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginLogKioskError(KioskGUID, ErrorDate, MethodName, ErrorMessage, IsFromIsoSto, callback, asyncState);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public void EndLogKioskError(System.IAsyncResult result) {
            // Must still be called to finish the call started by BeginLogKioskError. This is where
            // a fault is thrown, even though nothing is returned.
            base.Channel.EndLogKioskError(result);
        }
        
        /// <summary>
        /// Reads five positions: a Guid, a DateTime, two strings and a bool. The string casts
        /// accept null, while the Guid, DateTime and bool unboxing casts throw on null.
        /// </summary>
        private System.IAsyncResult OnBeginLogKioskError(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid KioskGUID = ((System.Guid)(inValues[0]));
            System.DateTime ErrorDate = ((System.DateTime)(inValues[1]));
            string MethodName = ((string)(inValues[2]));
            string ErrorMessage = ((string)(inValues[3]));
            bool IsFromIsoSto = ((bool)(inValues[4]));
            return this.BeginLogKioskError(KioskGUID, ErrorDate, MethodName, ErrorMessage, IsFromIsoSto, callback, asyncState);
        }
        
        /// <summary>
        /// Returns null instead of an array because there is no reply. OnLogKioskErrorCompleted
        /// never reads Results, so nothing depends on an array here.
        /// </summary>
        private object[] OnEndLogKioskError(System.IAsyncResult result) {
            this.EndLogKioskError(result);
            return null;
        }
        
        /// <summary>
        /// Unlike the other completion handlers in this class, this one builds no
        /// operation-specific args type.
        /// </summary>
        private void OnLogKioskErrorCompleted(object state) {
            if ((this.LogKioskErrorCompleted != null)) {
                InvokeAsyncCompletedEventArgs e = ((InvokeAsyncCompletedEventArgs)(state));
                // Uses the plain AsyncCompletedEventArgs, which carries only Error, Cancelled and
                // UserState, because there is no result to deliver.
                this.LogKioskErrorCompleted(this, new System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <remarks/>
        public void LogKioskErrorAsync(System.Guid KioskGUID, System.DateTime ErrorDate, string MethodName, string ErrorMessage, bool IsFromIsoSto) {
            this.LogKioskErrorAsync(KioskGUID, ErrorDate, MethodName, ErrorMessage, IsFromIsoSto, null);
        }
        
        /// <remarks/>
        public void LogKioskErrorAsync(System.Guid KioskGUID, System.DateTime ErrorDate, string MethodName, string ErrorMessage, bool IsFromIsoSto, object userState) {
            if ((this.onBeginLogKioskErrorDelegate == null)) {
                this.onBeginLogKioskErrorDelegate = new BeginOperationDelegate(this.OnBeginLogKioskError);
            }
            if ((this.onEndLogKioskErrorDelegate == null)) {
                this.onEndLogKioskErrorDelegate = new EndOperationDelegate(this.OnEndLogKioskError);
            }
            if ((this.onLogKioskErrorCompletedDelegate == null)) {
                this.onLogKioskErrorCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnLogKioskErrorCompleted);
            }
            // The order KioskGUID, ErrorDate, MethodName, ErrorMessage, IsFromIsoSto matches
            // indices 0 to 4 in OnBeginLogKioskError.
            base.InvokeAsync(this.onBeginLogKioskErrorDelegate, new object[] {
                        KioskGUID,
                        ErrorDate,
                        MethodName,
                        ErrorMessage,
                        IsFromIsoSto}, this.onEndLogKioskErrorDelegate, this.onLogKioskErrorCompletedDelegate, userState);
        }
        
        /// <remarks/>
        public MarkMessageReadResponse MarkMessageRead(int MessageID, System.Guid KioskGUID) {
            // Like LogKioskError, this operation takes no login ticket; only the message id and
            // the kiosk Guid are sent.
            return base.Channel.MarkMessageRead(MessageID, KioskGUID);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginMarkMessageRead(int MessageID, System.Guid KioskGUID, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginMarkMessageRead(MessageID, KioskGUID, callback, asyncState);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public MarkMessageReadResponse EndMarkMessageRead(System.IAsyncResult result) {
            return base.Channel.EndMarkMessageRead(result);
        }
        
        /// <summary>
        /// The int MessageID is at index 0 and the Guid at index 1. Every other operation in this
        /// class puts a Guid first, so this order must not be copied from them.
        /// </summary>
        private System.IAsyncResult OnBeginMarkMessageRead(object[] inValues, System.AsyncCallback callback, object asyncState) {
            int MessageID = ((int)(inValues[0]));
            System.Guid KioskGUID = ((System.Guid)(inValues[1]));
            return this.BeginMarkMessageRead(MessageID, KioskGUID, callback, asyncState);
        }
        
        /// <summary>
        /// The MarkMessageReadResponse goes into a one-element array that becomes e.Results.
        /// </summary>
        private object[] OnEndMarkMessageRead(System.IAsyncResult result) {
            MarkMessageReadResponse retVal = this.EndMarkMessageRead(result);
            return new object[] {
                    retVal};
        }
        
        private void OnMarkMessageReadCompleted(object state) {
            // Without a handler on MarkMessageReadCompleted, the reply and any error are
            // discarded.
            if ((this.MarkMessageReadCompleted != null)) {
                InvokeAsyncCompletedEventArgs e = ((InvokeAsyncCompletedEventArgs)(state));
                this.MarkMessageReadCompleted(this, new MarkMessageReadCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <remarks/>
        public void MarkMessageReadAsync(int MessageID, System.Guid KioskGUID) {
            this.MarkMessageReadAsync(MessageID, KioskGUID, null);
        }
        
        /// <remarks/>
        public void MarkMessageReadAsync(int MessageID, System.Guid KioskGUID, object userState) {
            if ((this.onBeginMarkMessageReadDelegate == null)) {
                this.onBeginMarkMessageReadDelegate = new BeginOperationDelegate(this.OnBeginMarkMessageRead);
            }
            if ((this.onEndMarkMessageReadDelegate == null)) {
                this.onEndMarkMessageReadDelegate = new EndOperationDelegate(this.OnEndMarkMessageRead);
            }
            if ((this.onMarkMessageReadCompletedDelegate == null)) {
                this.onMarkMessageReadCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnMarkMessageReadCompleted);
            }
            // The int is boxed at index 0 and the Guid at index 1, matching the casts in
            // OnBeginMarkMessageRead.
            base.InvokeAsync(this.onBeginMarkMessageReadDelegate, new object[] {
                        MessageID,
                        KioskGUID}, this.onEndMarkMessageReadDelegate, this.onMarkMessageReadCompletedDelegate, userState);
        }
        
        /// <remarks/>
        public string GetUpdatedFeatureRestrictions(System.Guid CurrentLoginTicket) {
            // The reply is a plain string rather than a response object, and it is returned to the
            // caller unchanged.
            return base.Channel.GetUpdatedFeatureRestrictions(CurrentLoginTicket);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetUpdatedFeatureRestrictions(System.Guid CurrentLoginTicket, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginGetUpdatedFeatureRestrictions(CurrentLoginTicket, callback, asyncState);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public string EndGetUpdatedFeatureRestrictions(System.IAsyncResult result) {
            return base.Channel.EndGetUpdatedFeatureRestrictions(result);
        }
        
        /// <summary>
        /// Unboxes the single Guid at index 0, so the argument array for this operation must hold
        /// CurrentLoginTicket alone.
        /// </summary>
        private System.IAsyncResult OnBeginGetUpdatedFeatureRestrictions(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid CurrentLoginTicket = ((System.Guid)(inValues[0]));
            return this.BeginGetUpdatedFeatureRestrictions(CurrentLoginTicket, callback, asyncState);
        }
        
        /// <summary>
        /// Wraps the string reply in a one-element array, the shape InvokeAsync takes from an end
        /// delegate, so the string is at index 0.
        /// </summary>
        private object[] OnEndGetUpdatedFeatureRestrictions(System.IAsyncResult result) {
            string retVal = this.EndGetUpdatedFeatureRestrictions(result);
            return new object[] {
                    retVal};
        }
    }
}
