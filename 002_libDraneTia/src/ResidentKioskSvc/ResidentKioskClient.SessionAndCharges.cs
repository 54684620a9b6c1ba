/*
 * Relays kiosk calls to the remote ResidentKiosk service over the WCF channel that ClientBase
 * holds. The calls cover session cookie data, device details, bonds, charges and email pricing.
 * Each operation has up to three forms: a blocking call, a Begin/End pair that goes straight to
 * the channel, and an event-based Async form built on ClientBase.InvokeAsync. The Async form
 * passes three cached delegates. The OnBegin adapter unpacks an object array and calls Begin, the
 * OnEnd adapter calls End and wraps the result in a one-element array, and the OnCompleted handler
 * turns that into typed event args. Each Async method must pack its arguments in the same order
 * its OnBegin adapter reads them back.
 */
namespace libDraneTia.ResidentKioskSvc {
    /// <remarks/>
    public partial class ResidentKioskClient : System.ServiceModel.ClientBase<ResidentKiosk>, ResidentKiosk {
        
        /// <remarks/>
        public SessionDetailCookieData[] GetSessionDetailCookieData(System.Guid LoginTicket) {
            // Blocks the calling thread until the channel returns a reply or throws; this class
            // adds no retry, caching or checks on LoginTicket.
            return base.Channel.GetSessionDetailCookieData(LoginTicket);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetSessionDetailCookieData(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState) {
            // Starts the call on the channel and returns at once; the IAsyncResult it gives back
            // must later go to EndGetSessionDetailCookieData, and asyncState travels through
            // untouched for the callback to read.
            return base.Channel.BeginGetSessionDetailCookieData(LoginTicket, callback, asyncState);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public SessionDetailCookieData[] EndGetSessionDetailCookieData(System.IAsyncResult result) {
            // Needs the IAsyncResult from the matching Begin call; it waits if the reply has not
            // arrived and rethrows any fault or communication error the call ran into.
            return base.Channel.EndGetSessionDetailCookieData(result);
        }
        
        private System.IAsyncResult OnBeginGetSessionDetailCookieData(object[] inValues, System.AsyncCallback callback, object asyncState) {
            // Slot 0 holds the LoginTicket boxed by GetSessionDetailCookieDataAsync; unboxing
            // throws if that slot holds null or anything other than a Guid.
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            return this.BeginGetSessionDetailCookieData(LoginTicket, callback, asyncState);
        }
        
        private object[] OnEndGetSessionDetailCookieData(System.IAsyncResult result) {
            // End is called first, so a service error escapes this adapter and InvokeAsync records
            // it as the completion error instead of building a result array.
            SessionDetailCookieData[] retVal = this.EndGetSessionDetailCookieData(result);
            // InvokeAsync carries results as object[], so the single return value is wrapped in a
            // one-element array and later handed on as e.Results.
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// InvokeAsync posts this through the synchronization context captured when the Async call
        /// started, so on a UI thread it runs back on that thread; with no subscriber, the result
        /// and any error are dropped.
        /// </summary>
        private void OnGetSessionDetailCookieDataCompleted(object state) {
            if ((this.GetSessionDetailCookieDataCompleted != null)) {
                InvokeAsyncCompletedEventArgs e = ((InvokeAsyncCompletedEventArgs)(state));
                // Results, Error, Cancelled and UserState are copied across one for one, so a
                // failed call reaches handlers with Error set rather than as a thrown exception.
                this.GetSessionDetailCookieDataCompleted(this, new GetSessionDetailCookieDataCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <remarks/>
        public void GetSessionDetailCookieDataAsync(System.Guid LoginTicket) {
            // Passing null as userState means handlers of overlapping calls cannot tell them apart
            // by UserState.
            this.GetSessionDetailCookieDataAsync(LoginTicket, null);
        }
        
        /// <remarks/>
        public void GetSessionDetailCookieDataAsync(System.Guid LoginTicket, object userState) {
            // The three delegates are created on the first Async call and kept in instance fields,
            // so later calls reuse them instead of allocating new ones each time.
            if ((this.onBeginGetSessionDetailCookieDataDelegate == null)) {
                this.onBeginGetSessionDetailCookieDataDelegate = new BeginOperationDelegate(this.OnBeginGetSessionDetailCookieData);
            }
            if ((this.onEndGetSessionDetailCookieDataDelegate == null)) {
                this.onEndGetSessionDetailCookieDataDelegate = new EndOperationDelegate(this.OnEndGetSessionDetailCookieData);
            }
            if ((this.onGetSessionDetailCookieDataCompletedDelegate == null)) {
                this.onGetSessionDetailCookieDataCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetSessionDetailCookieDataCompleted);
            }
            // InvokeAsync runs the Begin adapter with this array, then the End adapter on
            // completion, then posts the completed handler with userState attached.
            base.InvokeAsync(this.onBeginGetSessionDetailCookieDataDelegate, new object[] {
                        LoginTicket}, this.onEndGetSessionDetailCookieDataDelegate, this.onGetSessionDetailCookieDataCompletedDelegate, userState);
        }
        
        /// <remarks/>
        public bool UploadScreenConnectSessionID(System.Guid KioskGUID, string ScreenConnectSessionID) {
            // Sends the kiosk Guid with a session ID string; the bool is the service's reply, and
            // this method gives true or false no meaning of its own.
            return base.Channel.UploadScreenConnectSessionID(KioskGUID, ScreenConnectSessionID);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginUploadScreenConnectSessionID(System.Guid KioskGUID, string ScreenConnectSessionID, System.AsyncCallback callback, object asyncState) {
            // Returns immediately; the result is read later with EndUploadScreenConnectSessionID.
            return base.Channel.BeginUploadScreenConnectSessionID(KioskGUID, ScreenConnectSessionID, callback, asyncState);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public bool EndUploadScreenConnectSessionID(System.IAsyncResult result) {
            // Blocks until the reply arrives and rethrows any error from the call.
            return base.Channel.EndUploadScreenConnectSessionID(result);
        }
        
        private System.IAsyncResult OnBeginUploadScreenConnectSessionID(object[] inValues, System.AsyncCallback callback, object asyncState) {
            // The kiosk Guid is read from slot 0; a null there makes the unboxing throw.
            System.Guid KioskGUID = ((System.Guid)(inValues[0]));
            // The session string comes from slot 1; a null string unpacks without error and is
            // sent as null.
            string ScreenConnectSessionID = ((string)(inValues[1]));
            return this.BeginUploadScreenConnectSessionID(KioskGUID, ScreenConnectSessionID, callback, asyncState);
        }
        
        private object[] OnEndUploadScreenConnectSessionID(System.IAsyncResult result) {
            // The bool reply is boxed into a one-element array for InvokeAsync; an exception from
            // End skips this and becomes the completion error.
            bool retVal = this.EndUploadScreenConnectSessionID(result);
            return new object[] {
                    retVal};
        }
        
        private void OnUploadScreenConnectSessionIDCompleted(object state) {
            if ((this.UploadScreenConnectSessionIDCompleted != null)) {
                // The cast holds because ClientBase passes its own completed args as the post
                // state.
                InvokeAsyncCompletedEventArgs e = ((InvokeAsyncCompletedEventArgs)(state));
                // Raised only when a handler is attached; otherwise the outcome is discarded.
                this.UploadScreenConnectSessionIDCompleted(this, new UploadScreenConnectSessionIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <remarks/>
        public void UploadScreenConnectSessionIDAsync(System.Guid KioskGUID, string ScreenConnectSessionID) {
            this.UploadScreenConnectSessionIDAsync(KioskGUID, ScreenConnectSessionID, null);
        }
        
        /// <remarks/>
        public void UploadScreenConnectSessionIDAsync(System.Guid KioskGUID, string ScreenConnectSessionID, object userState) {
            // The delegates are cached in fields on first use, as in the other Async methods.
            if ((this.onBeginUploadScreenConnectSessionIDDelegate == null)) {
                this.onBeginUploadScreenConnectSessionIDDelegate = new BeginOperationDelegate(this.OnBeginUploadScreenConnectSessionID);
            }
            if ((this.onEndUploadScreenConnectSessionIDDelegate == null)) {
                this.onEndUploadScreenConnectSessionIDDelegate = new EndOperationDelegate(this.OnEndUploadScreenConnectSessionID);
            }
            if ((this.onUploadScreenConnectSessionIDCompletedDelegate == null)) {
                this.onUploadScreenConnectSessionIDCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnUploadScreenConnectSessionIDCompleted);
            }
            // KioskGUID goes in at index 0 and ScreenConnectSessionID at index 1, the positions
            // OnBeginUploadScreenConnectSessionID reads.
            base.InvokeAsync(this.onBeginUploadScreenConnectSessionIDDelegate, new object[] {
                        KioskGUID,
                        ScreenConnectSessionID}, this.onEndUploadScreenConnectSessionIDDelegate, this.onUploadScreenConnectSessionIDCompletedDelegate, userState);
        }
        
        /// <remarks/>
        public bool UploadComputerName(System.Guid KioskGUID, string ComputerName, string Make, string Model) {
            // Sends the kiosk Guid plus name, make and model strings in one call; the strings go
            // out as given, so null or empty values reach the service unchecked here.
            return base.Channel.UploadComputerName(KioskGUID, ComputerName, Make, Model);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginUploadComputerName(System.Guid KioskGUID, string ComputerName, string Make, string Model, System.AsyncCallback callback, object asyncState) {
            // Starts the four-argument call without waiting; pair it with EndUploadComputerName.
            return base.Channel.BeginUploadComputerName(KioskGUID, ComputerName, Make, Model, callback, asyncState);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public bool EndUploadComputerName(System.IAsyncResult result) {
            // Blocks until the reply arrives and returns the service's bool or rethrows its error.
            return base.Channel.EndUploadComputerName(result);
        }
        
        private System.IAsyncResult OnBeginUploadComputerName(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid KioskGUID = ((System.Guid)(inValues[0]));
            // Slots 1 to 3 are all strings, so a swap in the Async packing would not fail here. It
            // would instead send, say, the make under the ComputerName parameter.
            string ComputerName = ((string)(inValues[1]));
            string Make = ((string)(inValues[2]));
            string Model = ((string)(inValues[3]));
            // Arguments are passed back to Begin in the same order they came out of the array.
            return this.BeginUploadComputerName(KioskGUID, ComputerName, Make, Model, callback, asyncState);
        }
        
        private object[] OnEndUploadComputerName(System.IAsyncResult result) {
            // Any error from End propagates out, and InvokeAsync reports it as the completion
            // error.
            bool retVal = this.EndUploadComputerName(result);
            return new object[] {
                    retVal};
        }
        
        private void OnUploadComputerNameCompleted(object state) {
            if ((this.UploadComputerNameCompleted != null)) {
                InvokeAsyncCompletedEventArgs e = ((InvokeAsyncCompletedEventArgs)(state));
                // Wraps the raw InvokeAsync outcome in the operation's typed args before raising
                // the event.
                this.UploadComputerNameCompleted(this, new UploadComputerNameCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <remarks/>
        public void UploadComputerNameAsync(System.Guid KioskGUID, string ComputerName, string Make, string Model) {
            // Forwards with a null userState.
            this.UploadComputerNameAsync(KioskGUID, ComputerName, Make, Model, null);
        }
        
        /// <remarks/>
        public void UploadComputerNameAsync(System.Guid KioskGUID, string ComputerName, string Make, string Model, object userState) {
            if ((this.onBeginUploadComputerNameDelegate == null)) {
                this.onBeginUploadComputerNameDelegate = new BeginOperationDelegate(this.OnBeginUploadComputerName);
            }
            if ((this.onEndUploadComputerNameDelegate == null)) {
                this.onEndUploadComputerNameDelegate = new EndOperationDelegate(this.OnEndUploadComputerName);
            }
            if ((this.onUploadComputerNameCompletedDelegate == null)) {
                this.onUploadComputerNameCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnUploadComputerNameCompleted);
            }
            // The array order is the contract with OnBeginUploadComputerName. For example, name
            // K1, make M and model X pack as {KioskGUID, K1, M, X}, read back as slots 0 to 3.
            base.InvokeAsync(this.onBeginUploadComputerNameDelegate, new object[] {
                        KioskGUID,
                        ComputerName,
                        Make,
                        Model}, this.onEndUploadComputerNameDelegate, this.onUploadComputerNameCompletedDelegate, userState);
        }
        
        /// <remarks/>
        public GetBondsResponse GetBonds(System.Guid LoginTicket) {
            // Passes LoginTicket to the service and returns the GetBondsResponse the channel
            // deserializes; errors surface as exceptions.
            return base.Channel.GetBonds(LoginTicket);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetBonds(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState) {
            // Non-blocking start of GetBonds; the result comes from EndGetBonds with the returned
            // IAsyncResult.
            return base.Channel.BeginGetBonds(LoginTicket, callback, asyncState);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public GetBondsResponse EndGetBonds(System.IAsyncResult result) {
            // Waits for and returns the response, or rethrows the call's error.
            return base.Channel.EndGetBonds(result);
        }
        
        private System.IAsyncResult OnBeginGetBonds(object[] inValues, System.AsyncCallback callback, object asyncState) {
            // Reads the LoginTicket from slot 0, where GetBondsAsync packed it.
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            return this.BeginGetBonds(LoginTicket, callback, asyncState);
        }
        
        private object[] OnEndGetBonds(System.IAsyncResult result) {
            // Wraps the response in a one-element array; errors from End bypass this line.
            GetBondsResponse retVal = this.EndGetBonds(result);
            return new object[] {
                    retVal};
        }
        
        private void OnGetBondsCompleted(object state) {
            if ((this.GetBondsCompleted != null)) {
                InvokeAsyncCompletedEventArgs e = ((InvokeAsyncCompletedEventArgs)(state));
                // The typed args receive e.Results, so the response object travels inside that
                // array.
                this.GetBondsCompleted(this, new GetBondsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <remarks/>
        public void GetBondsAsync(System.Guid LoginTicket) {
            this.GetBondsAsync(LoginTicket, null);
        }
        
        /// <remarks/>
        public void GetBondsAsync(System.Guid LoginTicket, object userState) {
            // The delegates are built on first use and reused afterwards.
            if ((this.onBeginGetBondsDelegate == null)) {
                this.onBeginGetBondsDelegate = new BeginOperationDelegate(this.OnBeginGetBonds);
            }
            if ((this.onEndGetBondsDelegate == null)) {
                this.onEndGetBondsDelegate = new EndOperationDelegate(this.OnEndGetBonds);
            }
            if ((this.onGetBondsCompletedDelegate == null)) {
                this.onGetBondsCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetBondsCompleted);
            }
            // The single-element array carries only LoginTicket, matching the read in
            // OnBeginGetBonds.
            base.InvokeAsync(this.onBeginGetBondsDelegate, new object[] {
                        LoginTicket}, this.onEndGetBondsDelegate, this.onGetBondsCompletedDelegate, userState);
        }
        
        /// <remarks/>
        public GetResidentChargesResponse GetResidentCharges(System.Guid LoginTicket) {
            // Blocking fetch of the GetResidentChargesResponse for the given LoginTicket; it adds
            // nothing beyond the channel call.
            return base.Channel.GetResidentCharges(LoginTicket);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetResidentCharges(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState) {
            // Starts the charges request; pair it with EndGetResidentCharges.
            return base.Channel.BeginGetResidentCharges(LoginTicket, callback, asyncState);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public GetResidentChargesResponse EndGetResidentCharges(System.IAsyncResult result) {
            // Completes the request, blocking if needed and rethrowing any error.
            return base.Channel.EndGetResidentCharges(result);
        }
        
        private System.IAsyncResult OnBeginGetResidentCharges(object[] inValues, System.AsyncCallback callback, object asyncState) {
            // Slot 0 must be the boxed LoginTicket packed by GetResidentChargesAsync.
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            return this.BeginGetResidentCharges(LoginTicket, callback, asyncState);
        }
        
        private object[] OnEndGetResidentCharges(System.IAsyncResult result) {
            // Wraps the response for InvokeAsync; a thrown error becomes e.Error instead.
            GetResidentChargesResponse retVal = this.EndGetResidentCharges(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Runs on the captured synchronization context and does nothing when no handler is
        /// attached.
        /// </summary>
        private void OnGetResidentChargesCompleted(object state) {
            if ((this.GetResidentChargesCompleted != null)) {
                InvokeAsyncCompletedEventArgs e = ((InvokeAsyncCompletedEventArgs)(state));
                this.GetResidentChargesCompleted(this, new GetResidentChargesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <remarks/>
        public void GetResidentChargesAsync(System.Guid LoginTicket) {
            this.GetResidentChargesAsync(LoginTicket, null);
        }
        
        /// <remarks/>
        public void GetResidentChargesAsync(System.Guid LoginTicket, object userState) {
            // The three delegate fields are filled lazily so repeated calls allocate nothing new
            // for them.
            if ((this.onBeginGetResidentChargesDelegate == null)) {
                this.onBeginGetResidentChargesDelegate = new BeginOperationDelegate(this.OnBeginGetResidentCharges);
            }
            if ((this.onEndGetResidentChargesDelegate == null)) {
                this.onEndGetResidentChargesDelegate = new EndOperationDelegate(this.OnEndGetResidentCharges);
            }
            if ((this.onGetResidentChargesCompletedDelegate == null)) {
                this.onGetResidentChargesCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetResidentChargesCompleted);
            }
            // Packs only LoginTicket, in the position OnBeginGetResidentCharges expects.
            base.InvokeAsync(this.onBeginGetResidentChargesDelegate, new object[] {
                        LoginTicket}, this.onEndGetResidentChargesDelegate, this.onGetResidentChargesCompletedDelegate, userState);
        }
        
        /// <remarks/>
        public EmailPriceExceptionsResponse CheckEmailRestrictons(System.Guid LoginTicket) {
            // Returns an EmailPriceExceptionsResponse, the same type RefreshDiscountedEmails
            // returns, so callers can handle both replies with one code path.
            return base.Channel.CheckEmailRestrictons(LoginTicket);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginCheckEmailRestrictons(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState) {
            // Starts the check without blocking; EndCheckEmailRestrictons collects the response.
            return base.Channel.BeginCheckEmailRestrictons(LoginTicket, callback, asyncState);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public EmailPriceExceptionsResponse EndCheckEmailRestrictons(System.IAsyncResult result) {
            // Blocks until the reply is in and rethrows any failure.
            return base.Channel.EndCheckEmailRestrictons(result);
        }
        
        private System.IAsyncResult OnBeginCheckEmailRestrictons(object[] inValues, System.AsyncCallback callback, object asyncState) {
            // The LoginTicket is unboxed from slot 0 of the InvokeAsync argument array.
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            return this.BeginCheckEmailRestrictons(LoginTicket, callback, asyncState);
        }
        
        private object[] OnEndCheckEmailRestrictons(System.IAsyncResult result) {
            // The response is wrapped in a one-element array; if End throws, this line is never
            // reached.
            EmailPriceExceptionsResponse retVal = this.EndCheckEmailRestrictons(result);
            return new object[] {
                    retVal};
        }
        
        private void OnCheckEmailRestrictonsCompleted(object state) {
            if ((this.CheckEmailRestrictonsCompleted != null)) {
                InvokeAsyncCompletedEventArgs e = ((InvokeAsyncCompletedEventArgs)(state));
                // Handlers get Error, Cancelled and UserState alongside the wrapped response.
                this.CheckEmailRestrictonsCompleted(this, new CheckEmailRestrictonsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <remarks/>
        public void CheckEmailRestrictonsAsync(System.Guid LoginTicket) {
            this.CheckEmailRestrictonsAsync(LoginTicket, null);
        }
        
        /// <remarks/>
        public void CheckEmailRestrictonsAsync(System.Guid LoginTicket, object userState) {
            // Delegates are cached in fields on the first call.
            if ((this.onBeginCheckEmailRestrictonsDelegate == null)) {
                this.onBeginCheckEmailRestrictonsDelegate = new BeginOperationDelegate(this.OnBeginCheckEmailRestrictons);
            }
            if ((this.onEndCheckEmailRestrictonsDelegate == null)) {
                this.onEndCheckEmailRestrictonsDelegate = new EndOperationDelegate(this.OnEndCheckEmailRestrictons);
            }
            if ((this.onCheckEmailRestrictonsCompletedDelegate == null)) {
                this.onCheckEmailRestrictonsCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnCheckEmailRestrictonsCompleted);
            }
            // A one-element array with LoginTicket, matching OnBeginCheckEmailRestrictons.
            base.InvokeAsync(this.onBeginCheckEmailRestrictonsDelegate, new object[] {
                        LoginTicket}, this.onEndCheckEmailRestrictonsDelegate, this.onCheckEmailRestrictonsCompletedDelegate, userState);
        }
        
        /// <remarks/>
        public bool SendIndigentChoice(System.Guid LoginTicket, bool Choice, int ExceptionID) {
            // Sends a bool choice tied to ExceptionID with the LoginTicket; ExceptionID goes out
            // as given, and the service's bool reply is returned.
            return base.Channel.SendIndigentChoice(LoginTicket, Choice, ExceptionID);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginSendIndigentChoice(System.Guid LoginTicket, bool Choice, int ExceptionID, System.AsyncCallback callback, object asyncState) {
            // Starts the send without waiting; pair it with EndSendIndigentChoice.
            return base.Channel.BeginSendIndigentChoice(LoginTicket, Choice, ExceptionID, callback, asyncState);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public bool EndSendIndigentChoice(System.IAsyncResult result) {
            // Blocks until the service replies and rethrows any error.
            return base.Channel.EndSendIndigentChoice(result);
        }
        
        private System.IAsyncResult OnBeginSendIndigentChoice(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            // The bool and int slots are boxed value types. Unboxing fails if the packing ever
            // stores another type, such as a long for ExceptionID, since a boxed long cannot unbox
            // to int.
            bool Choice = ((bool)(inValues[1]));
            int ExceptionID = ((int)(inValues[2]));
            // Values go back to Begin in the order Guid, bool, int.
            return this.BeginSendIndigentChoice(LoginTicket, Choice, ExceptionID, callback, asyncState);
        }
        
        private object[] OnEndSendIndigentChoice(System.IAsyncResult result) {
            // The bool reply is boxed into a one-element result array.
            bool retVal = this.EndSendIndigentChoice(result);
            return new object[] {
                    retVal};
        }
        
        private void OnSendIndigentChoiceCompleted(object state) {
            if ((this.SendIndigentChoiceCompleted != null)) {
                InvokeAsyncCompletedEventArgs e = ((InvokeAsyncCompletedEventArgs)(state));
                // Typed args are built from the raw completion state and raised only if someone
                // subscribed.
                this.SendIndigentChoiceCompleted(this, new SendIndigentChoiceCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <remarks/>
        public void SendIndigentChoiceAsync(System.Guid LoginTicket, bool Choice, int ExceptionID) {
            this.SendIndigentChoiceAsync(LoginTicket, Choice, ExceptionID, null);
        }
        
        /// <remarks/>
        public void SendIndigentChoiceAsync(System.Guid LoginTicket, bool Choice, int ExceptionID, object userState) {
            // Lazily creates and caches the three delegates, as the other Async methods do.
            if ((this.onBeginSendIndigentChoiceDelegate == null)) {
                this.onBeginSendIndigentChoiceDelegate = new BeginOperationDelegate(this.OnBeginSendIndigentChoice);
            }
            if ((this.onEndSendIndigentChoiceDelegate == null)) {
                this.onEndSendIndigentChoiceDelegate = new EndOperationDelegate(this.OnEndSendIndigentChoice);
            }
            if ((this.onSendIndigentChoiceCompletedDelegate == null)) {
                this.onSendIndigentChoiceCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnSendIndigentChoiceCompleted);
            }
            // Packs LoginTicket, Choice and ExceptionID at indexes 0, 1 and 2. For example, true
            // with ExceptionID 7 packs as {LoginTicket, true, 7}.
            base.InvokeAsync(this.onBeginSendIndigentChoiceDelegate, new object[] {
                        LoginTicket,
                        Choice,
                        ExceptionID}, this.onEndSendIndigentChoiceDelegate, this.onSendIndigentChoiceCompletedDelegate, userState);
        }
        
        /// <remarks/>
        public EmailPriceExceptionsResponse RefreshDiscountedEmails(System.Guid LoginTicket, int ExceptionID) {
            // Sends LoginTicket and an ExceptionID and returns an EmailPriceExceptionsResponse,
            // the same shape CheckEmailRestrictons returns.
            return base.Channel.RefreshDiscountedEmails(LoginTicket, ExceptionID);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginRefreshDiscountedEmails(System.Guid LoginTicket, int ExceptionID, System.AsyncCallback callback, object asyncState) {
            // Starts the refresh without blocking; EndRefreshDiscountedEmails retrieves the
            // response.
            return base.Channel.BeginRefreshDiscountedEmails(LoginTicket, ExceptionID, callback, asyncState);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public EmailPriceExceptionsResponse EndRefreshDiscountedEmails(System.IAsyncResult result) {
            // Blocks for the reply and rethrows any error from the channel.
            return base.Channel.EndRefreshDiscountedEmails(result);
        }
        
        private System.IAsyncResult OnBeginRefreshDiscountedEmails(object[] inValues, System.AsyncCallback callback, object asyncState) {
            // Slot 0 is the Guid and slot 1 the int ExceptionID, mirroring the parameter order of
            // BeginRefreshDiscountedEmails.
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            int ExceptionID = ((int)(inValues[1]));
            return this.BeginRefreshDiscountedEmails(LoginTicket, ExceptionID, callback, asyncState);
        }
        
        private object[] OnEndRefreshDiscountedEmails(System.IAsyncResult result) {
            // End runs first, so a service error propagates out of this adapter and InvokeAsync
            // records it as the completion error.
            EmailPriceExceptionsResponse retVal = this.EndRefreshDiscountedEmails(result);
            // The response is wrapped in a one-element array, as every End adapter here does for
            // InvokeAsync.
            return new object[] {
                    retVal};
        }
    }
}
