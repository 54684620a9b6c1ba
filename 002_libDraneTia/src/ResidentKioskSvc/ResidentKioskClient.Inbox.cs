namespace libDraneTia.ResidentKioskSvc {
    using System;
    
    
    public partial class ResidentKioskClient : System.ServiceModel.ClientBase<ResidentKiosk>, ResidentKiosk {
        /// <summary>
        /// Implement this helper method for the service operation ResidentCreateNewContactForGoldPass in Contract ResidentKiosk.
        /// </summary>
        public void ResidentCreateNewContactForGoldPassAsync(string SecurityToken, string ResidentEntityID, string ContactEmail, System.Guid KioskGUID, System.Object userState) {
            // The three delegates are created on the first asynchronous call and kept on this
            // client instance. Later calls reuse them instead of allocating new ones, so they must
            // stay bound to the same handler methods.
            if ((this.onBeginResidentCreateNewContactForGoldPassDelegate == null)) {
                this.onBeginResidentCreateNewContactForGoldPassDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginResidentCreateNewContactForGoldPass);
            }
            if ((this.onEndResidentCreateNewContactForGoldPassDelegate == null)) {
                this.onEndResidentCreateNewContactForGoldPassDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndResidentCreateNewContactForGoldPass);
            }
            if ((this.onResidentCreateNewContactForGoldPassCompletedDelegate == null)) {
                this.onResidentCreateNewContactForGoldPassCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnResidentCreateNewContactForGoldPassCompleted);
            }
            // The order of the four values in this array is the contract with the begin helper,
            // which reads them back by position. Reordering them here without changing the reads
            // there would pass the email address as the resident ID, or fail the Guid cast.
            this.InvokeAsync(this.onBeginResidentCreateNewContactForGoldPassDelegate, new object[] {
                    SecurityToken,
                    ResidentEntityID,
                    ContactEmail,
                    KioskGUID}, this.onEndResidentCreateNewContactForGoldPassDelegate, this.onResidentCreateNewContactForGoldPassCompletedDelegate, userState);
        }
        /// <summary>
        /// Implement this helper method for the service operation MarkOrientationVideoViewed in Contract ResidentKiosk.
        /// </summary>
        public ResidentUpdateResponse MarkOrientationVideoViewed(System.Guid LoginTicket) {
            // This blocks the calling thread until the service replies or the channel times out.
            // Called from a Windows Forms event handler, it freezes the form for that time. Faults
            // and communication errors are thrown from here rather than reported through an event.
            return base.Channel.MarkOrientationVideoViewed(LoginTicket);
        }
        
        /// <summary>
        /// Implement the asynchronous begin method for the service operation MarkOrientationVideoViewed in Contract ResidentKiosk.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginMarkOrientationVideoViewed(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState) {
            // The returned IAsyncResult must be passed to EndMarkOrientationVideoViewed on this
            // same client. That call yields the response, or rethrows any fault the service
            // raised.
            return base.Channel.BeginMarkOrientationVideoViewed(LoginTicket, callback, asyncState);
        }
        
        /// <summary>
        /// Implement the asynchronous end method for the service operation MarkOrientationVideoViewed in Contract ResidentKiosk.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public ResidentUpdateResponse EndMarkOrientationVideoViewed(System.IAsyncResult result) {
            // This rethrows any service fault or communication error captured during the call.
            // When it runs from OnEndMarkOrientationVideoViewed, InvokeAsync catches the exception
            // and delivers it as the Error of the completed event.
            return base.Channel.EndMarkOrientationVideoViewed(result);
        }
        
        /// <summary>
        /// Helper method to start the asynchronous call to BeginMarkOrientationVideoViewed.
        /// </summary>
        private System.IAsyncResult OnBeginMarkOrientationVideoViewed(object[] inValues, System.AsyncCallback callback, object asyncState) {
            // Position 0 must match the single-element array built in
            // MarkOrientationVideoViewedAsync. The unboxing cast requires a boxed Guid exactly, so
            // any other boxed type throws InvalidCastException.
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            return this.BeginMarkOrientationVideoViewed(LoginTicket, callback, asyncState);
        }
        
        /// <summary>
        /// Helper method to finish the asynchronous call to EndMarkOrientationVideoViewed.
        /// </summary>
        private object[] OnEndMarkOrientationVideoViewed(System.IAsyncResult result) {
            // The single result is wrapped in a one-element array because the completed event args
            // read it back from Results at index 0.
            ResidentUpdateResponse retVal = this.EndMarkOrientationVideoViewed(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Helper method called upon receiving async responses from ResidentKiosk server.
        /// </summary>
        private void OnMarkOrientationVideoViewedCompleted(object state) {
            // With no subscriber, the response is dropped and so is any error. A failed call on an
            // instance without a handler goes unnoticed.
            if ((this.MarkOrientationVideoViewedCompleted != null)) {
                // The state passed in by InvokeAsync is always its own completed-args type,
                // carrying the results array, the error, the cancelled flag and the caller's
                // userState.
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                // This runs through the SendOrPostCallback that InvokeAsync posts to the
                // synchronization context captured when the call started. When the call starts on
                // the UI thread, handlers may touch controls directly.
                this.MarkOrientationVideoViewedCompleted(this, new MarkOrientationVideoViewedCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Implement this helper method for the service operation MarkOrientationVideoViewed in Contract ResidentKiosk.
        /// </summary>
        public void MarkOrientationVideoViewedAsync(System.Guid LoginTicket) {
            // A null userState means the completion cannot be matched to a particular call. With
            // two of these calls in flight, the handler cannot tell which reply is which.
            this.MarkOrientationVideoViewedAsync(LoginTicket, null);
        }
        
        /// <summary>
        /// Implement this helper method for the service operation MarkOrientationVideoViewed in Contract ResidentKiosk.
        /// </summary>
        public void MarkOrientationVideoViewedAsync(System.Guid LoginTicket, object userState) {
            // The delegates are created lazily, once per client, and reused on every later call,
            // as for every other operation in this class.
            if ((this.onBeginMarkOrientationVideoViewedDelegate == null)) {
                this.onBeginMarkOrientationVideoViewedDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginMarkOrientationVideoViewed);
            }
            if ((this.onEndMarkOrientationVideoViewedDelegate == null)) {
                this.onEndMarkOrientationVideoViewedDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndMarkOrientationVideoViewed);
            }
            if ((this.onMarkOrientationVideoViewedCompletedDelegate == null)) {
                this.onMarkOrientationVideoViewedCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnMarkOrientationVideoViewedCompleted);
            }
            // InvokeAsync returns immediately. The result arrives only through
            // MarkOrientationVideoViewedCompleted, with e.Error set when the call failed instead
            // of throwing here.
            this.InvokeAsync(this.onBeginMarkOrientationVideoViewedDelegate, new object[] {
                    LoginTicket}, this.onEndMarkOrientationVideoViewedDelegate, this.onMarkOrientationVideoViewedCompletedDelegate, userState);
        }
        /// <summary>
        /// Implement this helper method for the service operation MarkPreaVideoViewed in Contract ResidentKiosk.
        /// </summary>
        public ResidentUpdateResponse MarkPreaVideoViewed(System.Guid LoginTicket) {
            // This blocks until the service replies, and throws on fault or timeout. Prefer the
            // Async overload from the UI thread.
            return base.Channel.MarkPreaVideoViewed(LoginTicket);
        }
        
        /// <summary>
        /// Implement the asynchronous begin method for the service operation MarkPreaVideoViewed in Contract ResidentKiosk.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginMarkPreaVideoViewed(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState) {
            // Pair this with EndMarkPreaVideoViewed on the same client, passing the IAsyncResult
            // returned here.
            return base.Channel.BeginMarkPreaVideoViewed(LoginTicket, callback, asyncState);
        }
        
        /// <summary>
        /// Implement the asynchronous end method for the service operation MarkPreaVideoViewed in Contract ResidentKiosk.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public ResidentUpdateResponse EndMarkPreaVideoViewed(System.IAsyncResult result) {
            // Faults captured during the call surface here as exceptions. On the event path,
            // InvokeAsync turns them into e.Error.
            return base.Channel.EndMarkPreaVideoViewed(result);
        }
        
        /// <summary>
        /// Helper method to start the asynchronous call to BeginMarkPreaVideoViewed.
        /// </summary>
        private System.IAsyncResult OnBeginMarkPreaVideoViewed(object[] inValues, System.AsyncCallback callback, object asyncState) {
            // The index must match the one-element array built in MarkPreaVideoViewedAsync. The
            // value is unboxed as Guid, so any other boxed type throws.
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            return this.BeginMarkPreaVideoViewed(LoginTicket, callback, asyncState);
        }
        
        /// <summary>
        /// Helper method to finish the asynchronous call to EndMarkPreaVideoViewed.
        /// </summary>
        private object[] OnEndMarkPreaVideoViewed(System.IAsyncResult result) {
            // Results[0] is where the completed event args expect this response.
            ResidentUpdateResponse retVal = this.EndMarkPreaVideoViewed(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Helper method called upon receiving async responses from ResidentKiosk server.
        /// </summary>
        private void OnMarkPreaVideoViewedCompleted(object state) {
            // Without a subscriber, both the response and any error are discarded.
            if ((this.MarkPreaVideoViewedCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                // This is posted to the synchronization context captured at the start of the call,
                // so on a form it runs on the UI thread.
                this.MarkPreaVideoViewedCompleted(this, new MarkPreaVideoViewedCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Implement this helper method for the service operation MarkPreaVideoViewed in Contract ResidentKiosk.
        /// </summary>
        public void MarkPreaVideoViewedAsync(System.Guid LoginTicket) {
            // Passes a null userState, so concurrent calls cannot be told apart in the completed
            // handler.
            this.MarkPreaVideoViewedAsync(LoginTicket, null);
        }
        
        /// <summary>
        /// Implement this helper method for the service operation MarkPreaVideoViewed in Contract ResidentKiosk.
        /// </summary>
        public void MarkPreaVideoViewedAsync(System.Guid LoginTicket, object userState) {
            // The handler delegates are cached on first use and reused for the life of this
            // client.
            if ((this.onBeginMarkPreaVideoViewedDelegate == null)) {
                this.onBeginMarkPreaVideoViewedDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginMarkPreaVideoViewed);
            }
            if ((this.onEndMarkPreaVideoViewedDelegate == null)) {
                this.onEndMarkPreaVideoViewedDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndMarkPreaVideoViewed);
            }
            if ((this.onMarkPreaVideoViewedCompletedDelegate == null)) {
                this.onMarkPreaVideoViewedCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnMarkPreaVideoViewedCompleted);
            }
            // The call returns at once. The outcome, including failure, comes only through
            // MarkPreaVideoViewedCompleted.
            this.InvokeAsync(this.onBeginMarkPreaVideoViewedDelegate, new object[] {
                    LoginTicket}, this.onEndMarkPreaVideoViewedDelegate, this.onMarkPreaVideoViewedCompletedDelegate, userState);
        }
        /// <summary>
        /// Implement this helper method for the service operation MarkHandbookViewed in Contract ResidentKiosk.
        /// </summary>
        public ResidentUpdateResponse MarkHandbookViewed(System.Guid LoginTicket) {
            // This blocks until the service answers. Faults and timeouts are thrown to the caller.
            return base.Channel.MarkHandbookViewed(LoginTicket);
        }
        
        /// <summary>
        /// Implement the asynchronous begin method for the service operation MarkHandbookViewed in Contract ResidentKiosk.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginMarkHandbookViewed(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState) {
            // The IAsyncResult must go back to EndMarkHandbookViewed on this same client.
            return base.Channel.BeginMarkHandbookViewed(LoginTicket, callback, asyncState);
        }
        
        /// <summary>
        /// Implement the asynchronous end method for the service operation MarkHandbookViewed in Contract ResidentKiosk.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public ResidentUpdateResponse EndMarkHandbookViewed(System.IAsyncResult result) {
            // Rethrows any fault from the call. When reached through the event path, the exception
            // becomes e.Error.
            return base.Channel.EndMarkHandbookViewed(result);
        }
        
        /// <summary>
        /// Helper method to start the asynchronous call to BeginMarkHandbookViewed.
        /// </summary>
        private System.IAsyncResult OnBeginMarkHandbookViewed(object[] inValues, System.AsyncCallback callback, object asyncState) {
            // Reads position 0 of the array built in MarkHandbookViewedAsync. The value must be a
            // boxed Guid.
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            return this.BeginMarkHandbookViewed(LoginTicket, callback, asyncState);
        }
        
        /// <summary>
        /// Helper method to finish the asynchronous call to EndMarkHandbookViewed.
        /// </summary>
        private object[] OnEndMarkHandbookViewed(System.IAsyncResult result) {
            // Wrapped as a single-element array so the completed args can read it at index 0.
            ResidentUpdateResponse retVal = this.EndMarkHandbookViewed(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Helper method called upon receiving async responses from ResidentKiosk server.
        /// </summary>
        private void OnMarkHandbookViewedCompleted(object state) {
            // With no handler attached, the result and any error are silently dropped.
            if ((this.MarkHandbookViewedCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                // This runs on the synchronization context captured when MarkHandbookViewedAsync
                // was called.
                this.MarkHandbookViewedCompleted(this, new MarkHandbookViewedCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Implement this helper method for the service operation MarkHandbookViewed in Contract ResidentKiosk.
        /// </summary>
        public void MarkHandbookViewedAsync(System.Guid LoginTicket) {
            // A null userState leaves overlapping calls indistinguishable in the handler.
            this.MarkHandbookViewedAsync(LoginTicket, null);
        }
        
        /// <summary>
        /// Implement this helper method for the service operation MarkHandbookViewed in Contract ResidentKiosk.
        /// </summary>
        public void MarkHandbookViewedAsync(System.Guid LoginTicket, object userState) {
            // The delegates are created once and reused on later calls from this instance.
            if ((this.onBeginMarkHandbookViewedDelegate == null)) {
                this.onBeginMarkHandbookViewedDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginMarkHandbookViewed);
            }
            if ((this.onEndMarkHandbookViewedDelegate == null)) {
                this.onEndMarkHandbookViewedDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndMarkHandbookViewed);
            }
            if ((this.onMarkHandbookViewedCompletedDelegate == null)) {
                this.onMarkHandbookViewedCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnMarkHandbookViewedCompleted);
            }
            // The outcome is reported only through MarkHandbookViewedCompleted. Nothing is thrown
            // here for a service failure.
            this.InvokeAsync(this.onBeginMarkHandbookViewedDelegate, new object[] {
                    LoginTicket}, this.onEndMarkHandbookViewedDelegate, this.onMarkHandbookViewedCompletedDelegate, userState);
        }
        /// <summary>
        /// Implement this helper method for the service operation GetNewEmailList in Contract ResidentKiosk.
        /// </summary>
        public string GetNewEmailList(string KioskID) {
            // This takes a kiosk ID string, not a resident's login ticket, and returns a single
            // string, unlike GetNewMailList2, which returns an array. The call blocks until the
            // reply.
            return base.Channel.GetNewEmailList(KioskID);
        }
        
        /// <summary>
        /// Implement the asynchronous begin method for the service operation GetNewEmailList in Contract ResidentKiosk.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetNewEmailList(string KioskID, System.AsyncCallback callback, object asyncState) {
            // The IAsyncResult must be ended with EndGetNewEmailList on this client.
            return base.Channel.BeginGetNewEmailList(KioskID, callback, asyncState);
        }
        
        /// <summary>
        /// Implement the asynchronous end method for the service operation GetNewEmailList in Contract ResidentKiosk.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public string EndGetNewEmailList(System.IAsyncResult result) {
            // Service faults are rethrown here. On the event path they reach e.Error instead.
            return base.Channel.EndGetNewEmailList(result);
        }
        
        /// <summary>
        /// Helper method to start the asynchronous call to BeginGetNewEmailList.
        /// </summary>
        private System.IAsyncResult OnBeginGetNewEmailList(object[] inValues, System.AsyncCallback callback, object asyncState) {
            // This is a reference-type cast, so a null KioskID passes through unchanged to the
            // service call.
            string KioskID = ((string)(inValues[0]));
            return this.BeginGetNewEmailList(KioskID, callback, asyncState);
        }
        
        /// <summary>
        /// Helper method to finish the asynchronous call to EndGetNewEmailList.
        /// </summary>
        private object[] OnEndGetNewEmailList(System.IAsyncResult result) {
            // A null string from the service is passed on as-is inside the results array.
            string retVal = this.EndGetNewEmailList(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Helper method called upon receiving async responses from ResidentKiosk server.
        /// </summary>
        private void OnGetNewEmailListCompleted(object state) {
            // Without a subscriber, the result and any error are lost.
            if ((this.GetNewEmailListCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                // Posted back to the synchronization context captured at the start of the call.
                this.GetNewEmailListCompleted(this, new GetNewEmailListCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Implement this helper method for the service operation GetNewEmailList in Contract ResidentKiosk.
        /// </summary>
        public void GetNewEmailListAsync(string KioskID) {
            // A null userState means concurrent calls cannot be told apart.
            this.GetNewEmailListAsync(KioskID, null);
        }
        
        /// <summary>
        /// Implement this helper method for the service operation GetNewEmailList in Contract ResidentKiosk.
        /// </summary>
        public void GetNewEmailListAsync(string KioskID, object userState) {
            // The delegates are cached after the first call, as for the other operations.
            if ((this.onBeginGetNewEmailListDelegate == null)) {
                this.onBeginGetNewEmailListDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginGetNewEmailList);
            }
            if ((this.onEndGetNewEmailListDelegate == null)) {
                this.onEndGetNewEmailListDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndGetNewEmailList);
            }
            if ((this.onGetNewEmailListCompletedDelegate == null)) {
                this.onGetNewEmailListCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetNewEmailListCompleted);
            }
            // The result arrives only through GetNewEmailListCompleted.
            this.InvokeAsync(this.onBeginGetNewEmailListDelegate, new object[] {
                    KioskID}, this.onEndGetNewEmailListDelegate, this.onGetNewEmailListCompletedDelegate, userState);
        }
        /// <summary>
        /// Implement this helper method for the service operation GetNewMailList2 in Contract ResidentKiosk.
        /// </summary>
        public string[] GetNewMailList2(string KioskID) {
            // Returns a string array for the same kiosk ID argument that GetNewEmailList takes.
            // This call blocks until the reply and throws on fault.
            return base.Channel.GetNewMailList2(KioskID);
        }
        
        /// <summary>
        /// Implement the asynchronous begin method for the service operation GetNewMailList2 in Contract ResidentKiosk.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetNewMailList2(string KioskID, System.AsyncCallback callback, object asyncState) {
            // The IAsyncResult must be ended with EndGetNewMailList2 on this client.
            return base.Channel.BeginGetNewMailList2(KioskID, callback, asyncState);
        }
        
        /// <summary>
        /// Implement the asynchronous end method for the service operation GetNewMailList2 in Contract ResidentKiosk.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public string[] EndGetNewMailList2(System.IAsyncResult result) {
            // Faults are rethrown here, and become e.Error on the event path.
            return base.Channel.EndGetNewMailList2(result);
        }
        
        /// <summary>
        /// Helper method to start the asynchronous call to BeginGetNewMailList2.
        /// </summary>
        private System.IAsyncResult OnBeginGetNewMailList2(object[] inValues, System.AsyncCallback callback, object asyncState) {
            // The value at position 0 is cast as a string reference, so null is allowed through.
            string KioskID = ((string)(inValues[0]));
            return this.BeginGetNewMailList2(KioskID, callback, asyncState);
        }
        
        /// <summary>
        /// Helper method to finish the asynchronous call to EndGetNewMailList2.
        /// </summary>
        private object[] OnEndGetNewMailList2(System.IAsyncResult result) {
            // The whole array, possibly null, is stored as one element so that Results[0] holds
            // it.
            string[] retVal = this.EndGetNewMailList2(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Helper method called upon receiving async responses from ResidentKiosk server.
        /// </summary>
        private void OnGetNewMailList2Completed(object state) {
            // If no handler is attached, the array and any error are dropped.
            if ((this.GetNewMailList2Completed != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                // This runs on the synchronization context captured by InvokeAsync.
                this.GetNewMailList2Completed(this, new GetNewMailList2CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Implement this helper method for the service operation GetNewMailList2 in Contract ResidentKiosk.
        /// </summary>
        public void GetNewMailList2Async(string KioskID) {
            // A null userState leaves overlapping calls indistinguishable.
            this.GetNewMailList2Async(KioskID, null);
        }
        
        /// <summary>
        /// Implement this helper method for the service operation GetNewMailList2 in Contract ResidentKiosk.
        /// </summary>
        public void GetNewMailList2Async(string KioskID, object userState) {
            // The delegates are created once per client and reused.
            if ((this.onBeginGetNewMailList2Delegate == null)) {
                this.onBeginGetNewMailList2Delegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginGetNewMailList2);
            }
            if ((this.onEndGetNewMailList2Delegate == null)) {
                this.onEndGetNewMailList2Delegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndGetNewMailList2);
            }
            if ((this.onGetNewMailList2CompletedDelegate == null)) {
                this.onGetNewMailList2CompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetNewMailList2Completed);
            }
            // The outcome arrives only through GetNewMailList2Completed.
            this.InvokeAsync(this.onBeginGetNewMailList2Delegate, new object[] {
                    KioskID}, this.onEndGetNewMailList2Delegate, this.onGetNewMailList2CompletedDelegate, userState);
        }
        /// <summary>
        /// Implement this helper method for the service operation GetApprovedInboxCount in Contract ResidentKiosk.
        /// </summary>
        public int GetApprovedInboxCount(System.Guid LoginTicket) {
            // Returns the count as a plain int and blocks until the service replies. Faults are
            // thrown.
            return base.Channel.GetApprovedInboxCount(LoginTicket);
        }
        
        /// <summary>
        /// Implement the asynchronous begin method for the service operation GetApprovedInboxCount in Contract ResidentKiosk.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetApprovedInboxCount(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState) {
            // The IAsyncResult must be ended with EndGetApprovedInboxCount on this client.
            return base.Channel.BeginGetApprovedInboxCount(LoginTicket, callback, asyncState);
        }
        
        /// <summary>
        /// Implement the asynchronous end method for the service operation GetApprovedInboxCount in Contract ResidentKiosk.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public int EndGetApprovedInboxCount(System.IAsyncResult result) {
            // Faults are rethrown here. On the event path they reach e.Error.
            return base.Channel.EndGetApprovedInboxCount(result);
        }
        
        /// <summary>
        /// Helper method to start the asynchronous call to BeginGetApprovedInboxCount.
        /// </summary>
        private System.IAsyncResult OnBeginGetApprovedInboxCount(object[] inValues, System.AsyncCallback callback, object asyncState) {
            // The value must be a boxed Guid at position 0, matching GetApprovedInboxCountAsync.
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            return this.BeginGetApprovedInboxCount(LoginTicket, callback, asyncState);
        }
        
        /// <summary>
        /// Helper method to finish the asynchronous call to EndGetApprovedInboxCount.
        /// </summary>
        private object[] OnEndGetApprovedInboxCount(System.IAsyncResult result) {
            // The int is boxed into Results[0]. Reading it back requires an unbox to int.
            int retVal = this.EndGetApprovedInboxCount(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Helper method called upon receiving async responses from ResidentKiosk server.
        /// </summary>
        private void OnGetApprovedInboxCountCompleted(object state) {
            // Without a subscriber, the count and any error are discarded.
            if ((this.GetApprovedInboxCountCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                // Posted to the synchronization context captured at the start of the call.
                this.GetApprovedInboxCountCompleted(this, new GetApprovedInboxCountCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Implement this helper method for the service operation GetApprovedInboxCount in Contract ResidentKiosk.
        /// </summary>
        public void GetApprovedInboxCountAsync(System.Guid LoginTicket) {
            // A null userState means concurrent calls cannot be matched to their replies.
            this.GetApprovedInboxCountAsync(LoginTicket, null);
        }
        
        /// <summary>
        /// Implement this helper method for the service operation GetApprovedInboxCount in Contract ResidentKiosk.
        /// </summary>
        public void GetApprovedInboxCountAsync(System.Guid LoginTicket, object userState) {
            // The delegates are cached on first use.
            if ((this.onBeginGetApprovedInboxCountDelegate == null)) {
                this.onBeginGetApprovedInboxCountDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginGetApprovedInboxCount);
            }
            if ((this.onEndGetApprovedInboxCountDelegate == null)) {
                this.onEndGetApprovedInboxCountDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndGetApprovedInboxCount);
            }
            if ((this.onGetApprovedInboxCountCompletedDelegate == null)) {
                this.onGetApprovedInboxCountCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetApprovedInboxCountCompleted);
            }
            // The count is delivered only through GetApprovedInboxCountCompleted.
            this.InvokeAsync(this.onBeginGetApprovedInboxCountDelegate, new object[] {
                    LoginTicket}, this.onEndGetApprovedInboxCountDelegate, this.onGetApprovedInboxCountCompletedDelegate, userState);
        }
        /// <summary>
        /// Implement this helper method for the service operation GetApprovedInboxLimited in Contract ResidentKiosk.
        /// </summary>
        public GetMailListingResult GetApprovedInboxLimited(string SecurityToken, System.Guid LoginTicket, int RequestedResultsPage, int MaxItemsPerPage) {
            // Takes a page number and a page size, both sent to the service as given, with no
            // range check here. The call blocks until the reply and throws on fault.
            return base.Channel.GetApprovedInboxLimited(SecurityToken, LoginTicket, RequestedResultsPage, MaxItemsPerPage);
        }
        
        /// <summary>
        /// Implement the asynchronous begin method for the service operation GetApprovedInboxLimited in Contract ResidentKiosk.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetApprovedInboxLimited(string SecurityToken, System.Guid LoginTicket, int RequestedResultsPage, int MaxItemsPerPage, System.AsyncCallback callback, object asyncState) {
            // The IAsyncResult must be ended with EndGetApprovedInboxLimited on this client.
            return base.Channel.BeginGetApprovedInboxLimited(SecurityToken, LoginTicket, RequestedResultsPage, MaxItemsPerPage, callback, asyncState);
        }
        
        /// <summary>
        /// Implement the asynchronous end method for the service operation GetApprovedInboxLimited in Contract ResidentKiosk.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public GetMailListingResult EndGetApprovedInboxLimited(System.IAsyncResult result) {
            // Faults are rethrown here, and become e.Error on the event path.
            return base.Channel.EndGetApprovedInboxLimited(result);
        }
        
        /// <summary>
        /// Helper method to start the asynchronous call to BeginGetApprovedInboxLimited.
        /// </summary>
        private System.IAsyncResult OnBeginGetApprovedInboxLimited(object[] inValues, System.AsyncCallback callback, object asyncState) {
            // Positions 0 to 3 must match the order of the array built in
            // GetApprovedInboxLimitedAsync: token, ticket, page, page size. Swapping the two ints
            // would not fail the casts but would exchange page and size.
            string SecurityToken = ((string)(inValues[0]));
            // A boxed Guid is required exactly at position 1.
            System.Guid LoginTicket = ((System.Guid)(inValues[1]));
            // The boxed values must be exactly int. A boxed long or short would throw on unboxing.
            int RequestedResultsPage = ((int)(inValues[2]));
            int MaxItemsPerPage = ((int)(inValues[3]));
            return this.BeginGetApprovedInboxLimited(SecurityToken, LoginTicket, RequestedResultsPage, MaxItemsPerPage, callback, asyncState);
        }
        
        /// <summary>
        /// Helper method to finish the asynchronous call to EndGetApprovedInboxLimited.
        /// </summary>
        private object[] OnEndGetApprovedInboxLimited(System.IAsyncResult result) {
            // The listing result is stored at Results[0] for the event args.
            GetMailListingResult retVal = this.EndGetApprovedInboxLimited(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Helper method called upon receiving async responses from ResidentKiosk server.
        /// </summary>
        private void OnGetApprovedInboxLimitedCompleted(object state) {
            // Without a handler, the page and any error are dropped.
            if ((this.GetApprovedInboxLimitedCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                // This runs on the synchronization context captured at the start of the call.
                this.GetApprovedInboxLimitedCompleted(this, new GetApprovedInboxLimitedCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Implement this helper method for the service operation GetApprovedInboxLimited in Contract ResidentKiosk.
        /// </summary>
        public void GetApprovedInboxLimitedAsync(string SecurityToken, System.Guid LoginTicket, int RequestedResultsPage, int MaxItemsPerPage) {
            // A null userState leaves overlapping page requests indistinguishable. Pass a state
            // value to tell which page a reply belongs to.
            this.GetApprovedInboxLimitedAsync(SecurityToken, LoginTicket, RequestedResultsPage, MaxItemsPerPage, null);
        }
        
        /// <summary>
        /// Implement this helper method for the service operation GetApprovedInboxLimited in Contract ResidentKiosk.
        /// </summary>
        public void GetApprovedInboxLimitedAsync(string SecurityToken, System.Guid LoginTicket, int RequestedResultsPage, int MaxItemsPerPage, object userState) {
            // The delegates are created once and reused.
            if ((this.onBeginGetApprovedInboxLimitedDelegate == null)) {
                this.onBeginGetApprovedInboxLimitedDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginGetApprovedInboxLimited);
            }
            if ((this.onEndGetApprovedInboxLimitedDelegate == null)) {
                this.onEndGetApprovedInboxLimitedDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndGetApprovedInboxLimited);
            }
            if ((this.onGetApprovedInboxLimitedCompletedDelegate == null)) {
                this.onGetApprovedInboxLimitedCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetApprovedInboxLimitedCompleted);
            }
            // The array order here is the order the begin helper reads back by index.
            this.InvokeAsync(this.onBeginGetApprovedInboxLimitedDelegate, new object[] {
                    SecurityToken,
                    LoginTicket,
                    RequestedResultsPage,
                    MaxItemsPerPage}, this.onEndGetApprovedInboxLimitedDelegate, this.onGetApprovedInboxLimitedCompletedDelegate, userState);
        }
        /// <summary>
        /// Implement this helper method for the service operation ResidentHasReceivedNewMail in Contract ResidentKiosk.
        /// </summary>
        public bool ResidentHasReceivedNewMail(string SecurityToken, System.Guid LoginTicket, System.DateTime DateLastChecked) {
            // DateLastChecked is sent as given. Its DateTime kind, local or UTC, is left to the
            // caller. The call blocks until the reply and throws on fault.
            return base.Channel.ResidentHasReceivedNewMail(SecurityToken, LoginTicket, DateLastChecked);
        }
        
        /// <summary>
        /// Implement the asynchronous begin method for the service operation ResidentHasReceivedNewMail in Contract ResidentKiosk.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginResidentHasReceivedNewMail(string SecurityToken, System.Guid LoginTicket, System.DateTime DateLastChecked, System.AsyncCallback callback, object asyncState) {
            // The IAsyncResult must be ended with EndResidentHasReceivedNewMail on this client.
            return base.Channel.BeginResidentHasReceivedNewMail(SecurityToken, LoginTicket, DateLastChecked, callback, asyncState);
        }
        
        /// <summary>
        /// Implement the asynchronous end method for the service operation ResidentHasReceivedNewMail in Contract ResidentKiosk.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public bool EndResidentHasReceivedNewMail(System.IAsyncResult result) {
            // Faults are rethrown here. On the event path they reach e.Error.
            return base.Channel.EndResidentHasReceivedNewMail(result);
        }
        
        /// <summary>
        /// Helper method to start the asynchronous call to BeginResidentHasReceivedNewMail.
        /// </summary>
        private System.IAsyncResult OnBeginResidentHasReceivedNewMail(object[] inValues, System.AsyncCallback callback, object asyncState) {
            // Positions 0 to 2 must match the array built in ResidentHasReceivedNewMailAsync:
            // token, ticket, date.
            string SecurityToken = ((string)(inValues[0]));
            System.Guid LoginTicket = ((System.Guid)(inValues[1]));
            // The value must be a boxed DateTime exactly at position 2.
            System.DateTime DateLastChecked = ((System.DateTime)(inValues[2]));
            return this.BeginResidentHasReceivedNewMail(SecurityToken, LoginTicket, DateLastChecked, callback, asyncState);
        }
        
        /// <summary>
        /// Helper method to finish the asynchronous call to EndResidentHasReceivedNewMail.
        /// </summary>
        private object[] OnEndResidentHasReceivedNewMail(System.IAsyncResult result) {
            // The bool is boxed into Results[0].
            bool retVal = this.EndResidentHasReceivedNewMail(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Helper method called upon receiving async responses from ResidentKiosk server.
        /// </summary>
        private void OnResidentHasReceivedNewMailCompleted(object state) {
            // Without a subscriber, the answer and any error are discarded.
            if ((this.ResidentHasReceivedNewMailCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                // Posted to the synchronization context captured by InvokeAsync.
                this.ResidentHasReceivedNewMailCompleted(this, new ResidentHasReceivedNewMailCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Implement this helper method for the service operation ResidentHasReceivedNewMail in Contract ResidentKiosk.
        /// </summary>
        public void ResidentHasReceivedNewMailAsync(string SecurityToken, System.Guid LoginTicket, System.DateTime DateLastChecked) {
            // A null userState means overlapping checks cannot be told apart.
            this.ResidentHasReceivedNewMailAsync(SecurityToken, LoginTicket, DateLastChecked, null);
        }
        
        /// <summary>
        /// Implement this helper method for the service operation ResidentHasReceivedNewMail in Contract ResidentKiosk.
        /// </summary>
        public void ResidentHasReceivedNewMailAsync(string SecurityToken, System.Guid LoginTicket, System.DateTime DateLastChecked, object userState) {
            // The delegates are cached on first use.
            if ((this.onBeginResidentHasReceivedNewMailDelegate == null)) {
                this.onBeginResidentHasReceivedNewMailDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginResidentHasReceivedNewMail);
            }
            if ((this.onEndResidentHasReceivedNewMailDelegate == null)) {
                this.onEndResidentHasReceivedNewMailDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndResidentHasReceivedNewMail);
            }
            if ((this.onResidentHasReceivedNewMailCompletedDelegate == null)) {
                this.onResidentHasReceivedNewMailCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnResidentHasReceivedNewMailCompleted);
            }
            // The answer arrives only through ResidentHasReceivedNewMailCompleted.
            this.InvokeAsync(this.onBeginResidentHasReceivedNewMailDelegate, new object[] {
                    SecurityToken,
                    LoginTicket,
                    DateLastChecked}, this.onEndResidentHasReceivedNewMailDelegate, this.onResidentHasReceivedNewMailCompletedDelegate, userState);
        }
        /// <summary>
        /// Implement this helper method for the service operation GetApprovedInboxList in Contract ResidentKiosk.
        /// </summary>
        public GetMailListingResult GetApprovedInboxList(System.Guid LoginTicket) {
            // Takes only the login ticket, with no paging arguments, unlike
            // GetApprovedInboxLimited. The call blocks until the reply and throws on fault.
            return base.Channel.GetApprovedInboxList(LoginTicket);
        }
        
        /// <summary>
        /// Implement the asynchronous begin method for the service operation GetApprovedInboxList in Contract ResidentKiosk.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetApprovedInboxList(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState) {
            // The IAsyncResult must be ended with EndGetApprovedInboxList on this client.
            return base.Channel.BeginGetApprovedInboxList(LoginTicket, callback, asyncState);
        }
        
        /// <summary>
        /// Implement the asynchronous end method for the service operation GetApprovedInboxList in Contract ResidentKiosk.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public GetMailListingResult EndGetApprovedInboxList(System.IAsyncResult result) {
            // Faults are rethrown here, and become e.Error on the event path.
            return base.Channel.EndGetApprovedInboxList(result);
        }
        
        /// <summary>
        /// Helper method to start the asynchronous call to BeginGetApprovedInboxList.
        /// </summary>
        private System.IAsyncResult OnBeginGetApprovedInboxList(object[] inValues, System.AsyncCallback callback, object asyncState) {
            // The value must be a boxed Guid at position 0.
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            return this.BeginGetApprovedInboxList(LoginTicket, callback, asyncState);
        }
        
        /// <summary>
        /// Helper method to finish the asynchronous call to EndGetApprovedInboxList.
        /// </summary>
        private object[] OnEndGetApprovedInboxList(System.IAsyncResult result) {
            // The result is stored at Results[0] for the event args.
            GetMailListingResult retVal = this.EndGetApprovedInboxList(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Helper method called upon receiving async responses from ResidentKiosk server.
        /// </summary>
        private void OnGetApprovedInboxListCompleted(object state) {
            // Without a handler, the listing and any error are lost.
            if ((this.GetApprovedInboxListCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                // This runs on the synchronization context captured at the start of the call.
                this.GetApprovedInboxListCompleted(this, new GetApprovedInboxListCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Implement this helper method for the service operation GetApprovedInboxList in Contract ResidentKiosk.
        /// </summary>
        public void GetApprovedInboxListAsync(System.Guid LoginTicket) {
            // A null userState leaves concurrent calls indistinguishable.
            this.GetApprovedInboxListAsync(LoginTicket, null);
        }
        
        /// <summary>
        /// Implement this helper method for the service operation GetApprovedInboxList in Contract ResidentKiosk.
        /// </summary>
        public void GetApprovedInboxListAsync(System.Guid LoginTicket, object userState) {
            // The delegates are created once per client.
            if ((this.onBeginGetApprovedInboxListDelegate == null)) {
                this.onBeginGetApprovedInboxListDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginGetApprovedInboxList);
            }
            if ((this.onEndGetApprovedInboxListDelegate == null)) {
                this.onEndGetApprovedInboxListDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndGetApprovedInboxList);
            }
            if ((this.onGetApprovedInboxListCompletedDelegate == null)) {
                this.onGetApprovedInboxListCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetApprovedInboxListCompleted);
            }
            // The listing is delivered only through GetApprovedInboxListCompleted.
            this.InvokeAsync(this.onBeginGetApprovedInboxListDelegate, new object[] {
                    LoginTicket}, this.onEndGetApprovedInboxListDelegate, this.onGetApprovedInboxListCompletedDelegate, userState);
        }
        /// <summary>
        /// Implement this helper method for the service operation GetDraftListLimited in Contract ResidentKiosk.
        /// </summary>
        public GetMailListingResult GetDraftListLimited(string SecurityToken, System.Guid LoginTicket, int RequestedResultsPage, int MaxItemsPerPage) {
            // The page and size values are sent as given, with no range check here. The call
            // blocks until the reply and throws on fault.
            return base.Channel.GetDraftListLimited(SecurityToken, LoginTicket, RequestedResultsPage, MaxItemsPerPage);
        }
        
        /// <summary>
        /// Implement the asynchronous begin method for the service operation GetDraftListLimited in Contract ResidentKiosk.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetDraftListLimited(string SecurityToken, System.Guid LoginTicket, int RequestedResultsPage, int MaxItemsPerPage, System.AsyncCallback callback, object asyncState) {
            // The IAsyncResult must be ended with EndGetDraftListLimited on this client.
            return base.Channel.BeginGetDraftListLimited(SecurityToken, LoginTicket, RequestedResultsPage, MaxItemsPerPage, callback, asyncState);
        }
        
        /// <summary>
        /// Implement the asynchronous end method for the service operation GetDraftListLimited in Contract ResidentKiosk.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public GetMailListingResult EndGetDraftListLimited(System.IAsyncResult result) {
            // Faults are rethrown here. On the event path they reach e.Error.
            return base.Channel.EndGetDraftListLimited(result);
        }
        
        /// <summary>
        /// Helper method to start the asynchronous call to BeginGetDraftListLimited.
        /// </summary>
        private System.IAsyncResult OnBeginGetDraftListLimited(object[] inValues, System.AsyncCallback callback, object asyncState) {
            // Positions 0 to 3 must match the array built in GetDraftListLimitedAsync. Swapping
            // the two ints would silently exchange page and size.
            string SecurityToken = ((string)(inValues[0]));
            System.Guid LoginTicket = ((System.Guid)(inValues[1]));
            int RequestedResultsPage = ((int)(inValues[2]));
            int MaxItemsPerPage = ((int)(inValues[3]));
            return this.BeginGetDraftListLimited(SecurityToken, LoginTicket, RequestedResultsPage, MaxItemsPerPage, callback, asyncState);
        }
        
        /// <summary>
        /// Helper method to finish the asynchronous call to EndGetDraftListLimited.
        /// </summary>
        private object[] OnEndGetDraftListLimited(System.IAsyncResult result) {
            // The result is stored at Results[0].
            GetMailListingResult retVal = this.EndGetDraftListLimited(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Helper method called upon receiving async responses from ResidentKiosk server.
        /// </summary>
        private void OnGetDraftListLimitedCompleted(object state) {
            // Without a handler, the drafts page and any error are dropped.
            if ((this.GetDraftListLimitedCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                // Posted to the synchronization context captured by InvokeAsync.
                this.GetDraftListLimitedCompleted(this, new GetDraftListLimitedCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Implement this helper method for the service operation GetDraftListLimited in Contract ResidentKiosk.
        /// </summary>
        public void GetDraftListLimitedAsync(string SecurityToken, System.Guid LoginTicket, int RequestedResultsPage, int MaxItemsPerPage) {
            // A null userState leaves overlapping page requests indistinguishable.
            this.GetDraftListLimitedAsync(SecurityToken, LoginTicket, RequestedResultsPage, MaxItemsPerPage, null);
        }
        
        /// <summary>
        /// Implement this helper method for the service operation GetDraftListLimited in Contract ResidentKiosk.
        /// </summary>
        public void GetDraftListLimitedAsync(string SecurityToken, System.Guid LoginTicket, int RequestedResultsPage, int MaxItemsPerPage, object userState) {
            // The delegates are cached on first use.
            if ((this.onBeginGetDraftListLimitedDelegate == null)) {
                this.onBeginGetDraftListLimitedDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginGetDraftListLimited);
            }
            if ((this.onEndGetDraftListLimitedDelegate == null)) {
                this.onEndGetDraftListLimitedDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndGetDraftListLimited);
            }
            if ((this.onGetDraftListLimitedCompletedDelegate == null)) {
                this.onGetDraftListLimitedCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetDraftListLimitedCompleted);
            }
            // The array order is what the begin helper reads back by index.
            this.InvokeAsync(this.onBeginGetDraftListLimitedDelegate, new object[] {
                    SecurityToken,
                    LoginTicket,
                    RequestedResultsPage,
                    MaxItemsPerPage}, this.onEndGetDraftListLimitedDelegate, this.onGetDraftListLimitedCompletedDelegate, userState);
        }
        /// <summary>
        /// Implement this helper method for the service operation GetDraftList in Contract ResidentKiosk.
        /// </summary>
        public GetMailListingResult GetDraftList(System.Guid LoginTicket) {
            // Returns all drafts for the ticket, with no paging. The call blocks until the reply
            // and throws on fault.
            return base.Channel.GetDraftList(LoginTicket);
        }
    }
}
