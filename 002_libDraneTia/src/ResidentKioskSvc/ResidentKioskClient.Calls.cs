/*
 * Forwards the remote service's operations to the WCF channel in three styles: a blocking call, a
 * Begin/End pair, and an event-based XAsync call. The event-based path runs through
 * ClientBase.InvokeAsync. XAsync passes it an object[] of arguments and three delegates. OnBeginX
 * unpacks the array by position and calls BeginX, OnEndX calls EndX and wraps the response in a
 * one-element array, and OnXCompleted turns the completion state into typed event args and raises
 * XCompleted. Each delegate is created on first use and kept in an instance field, and the array
 * order in XAsync must match the indices OnBeginX reads.
 */
namespace libDraneTia.ResidentKioskSvc {
    
    
    public partial class ResidentKioskClient : System.ServiceModel.ClientBase<ResidentKiosk>, ResidentKiosk {
        
        /// <summary>
        /// Starts GetRadioGenres on the event-based path and returns at once; the response arrives
        /// later through GetRadioGenresCompleted. userState is carried untouched into the event
        /// args' UserState, so a handler can tell overlapping calls apart.
        /// </summary>
        public void GetRadioGenresAsync(System.Guid LoginTicket, object userState) {
            // Each delegate is built only while its field is still null. The first call creates
            // it, and every later call reuses the same instance instead of allocating a new
            // wrapper.
            if ((this.onBeginGetRadioGenresDelegate == null)) {
                this.onBeginGetRadioGenresDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginGetRadioGenres);
            }
            if ((this.onEndGetRadioGenresDelegate == null)) {
                this.onEndGetRadioGenresDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndGetRadioGenres);
            }
            if ((this.onGetRadioGenresCompletedDelegate == null)) {
                // InvokeAsync posts this completion callback to the synchronization context that
                // was current when the call started. Handlers therefore run on that context, for
                // example the UI thread, rather than on the I/O thread that received the reply.
                this.onGetRadioGenresCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetRadioGenresCompleted);
            }
            // The single slot holds the login ticket, and OnBeginGetRadioGenres reads it back by
            // index. A parameter added here must be added at the same position on both sides.
            base.InvokeAsync(this.onBeginGetRadioGenresDelegate, new object[] {
                        LoginTicket}, this.onEndGetRadioGenresDelegate, this.onGetRadioGenresCompletedDelegate, userState);
        }
        
        /// <summary>
        /// Blocking form: waits on the channel for the reply and returns it. Faults and
        /// communication errors surface as exceptions in the caller. The sub-genre query returns
        /// the same GetRadioGenresResponse type as the top-level genre query.
        /// </summary>
        public GetRadioGenresResponse GetRadioSubGenres(System.Guid LoginTicket, string ParentGenreID) {
            return base.Channel.GetRadioSubGenres(LoginTicket, ParentGenreID);
        }
        
        /// <summary>
        /// Starts the call without blocking and returns the channel's IAsyncResult. callback fires
        /// when the reply is in, and asyncState comes back on the result. That same IAsyncResult
        /// must later be passed to EndGetRadioSubGenres.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetRadioSubGenres(System.Guid LoginTicket, string ParentGenreID, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginGetRadioSubGenres(LoginTicket, ParentGenreID, callback, asyncState);
        }
        
        /// <summary>
        /// Completes a call started by BeginGetRadioSubGenres, blocking until the reply is in if it
        /// is not already. Errors from the call are thrown here, not from Begin.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public GetRadioGenresResponse EndGetRadioSubGenres(System.IAsyncResult result) {
            return base.Channel.EndGetRadioSubGenres(result);
        }
        
        /// <summary>
        /// InvokeAsync calls this with the array built in GetRadioSubGenresAsync: index 0 is the
        /// Guid ticket and index 1 the parent genre id. A slot of the wrong type makes the cast
        /// throw InvalidCastException. A null ParentGenreID passes the string cast and is forwarded
        /// as null.
        /// </summary>
        private System.IAsyncResult OnBeginGetRadioSubGenres(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            string ParentGenreID = ((string)(inValues[1]));
            return this.BeginGetRadioSubGenres(LoginTicket, ParentGenreID, callback, asyncState);
        }
        
        /// <summary>
        /// InvokeAsync expects results as object[], so the single response is wrapped in a
        /// one-element array; handlers later see that array as e.Results. If EndGetRadioSubGenres
        /// throws, InvokeAsync records the exception as the completion's Error instead of letting
        /// it escape.
        /// </summary>
        private object[] OnEndGetRadioSubGenres(System.IAsyncResult result) {
            GetRadioGenresResponse retVal = this.EndGetRadioSubGenres(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Runs through the posted callback, where state is the InvokeAsyncCompletedEventArgs built
        /// by InvokeAsync. With no subscriber the outcome, including any error, is simply dropped.
        /// Otherwise Results, Error, Cancelled and UserState are copied into the typed args, so
        /// handlers read the response without casting.
        /// </summary>
        private void OnGetRadioSubGenresCompleted(object state) {
            if ((this.GetRadioSubGenresCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.GetRadioSubGenresCompleted(this, new GetRadioSubGenresCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Overload without userState: it forwards null, so the completed event reports UserState
        /// as null.
        /// </summary>
        public void GetRadioSubGenresAsync(System.Guid LoginTicket, string ParentGenreID) {
            this.GetRadioSubGenresAsync(LoginTicket, ParentGenreID, null);
        }
        
        public void GetRadioSubGenresAsync(System.Guid LoginTicket, string ParentGenreID, object userState) {
            if ((this.onBeginGetRadioSubGenresDelegate == null)) {
                this.onBeginGetRadioSubGenresDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginGetRadioSubGenres);
            }
            if ((this.onEndGetRadioSubGenresDelegate == null)) {
                this.onEndGetRadioSubGenresDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndGetRadioSubGenres);
            }
            if ((this.onGetRadioSubGenresCompletedDelegate == null)) {
                this.onGetRadioSubGenresCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetRadioSubGenresCompleted);
            }
            // The ticket goes first and the parent genre id second, which is the order
            // OnBeginGetRadioSubGenres unpacks.
            base.InvokeAsync(this.onBeginGetRadioSubGenresDelegate, new object[] {
                        LoginTicket,
                        ParentGenreID}, this.onEndGetRadioSubGenresDelegate, this.onGetRadioSubGenresCompletedDelegate, userState);
        }
        
        /// <summary>
        /// Blocking form. The ticket, entity id, call type and kiosk Guid reach the channel
        /// unchanged and the CreateCallResponse comes straight back. Nothing is checked on this
        /// side, so a zero or negative CalledEntityID is sent to the service as given.
        /// </summary>
        public CreateCallResponse CreateCall(System.Guid LoginTicket, int CalledEntityID, CallCallTypes CallType, System.Guid KioskGUID) {
            return base.Channel.CreateCall(LoginTicket, CalledEntityID, CallType, KioskGUID);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginCreateCall(System.Guid LoginTicket, int CalledEntityID, CallCallTypes CallType, System.Guid KioskGUID, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginCreateCall(LoginTicket, CalledEntityID, CallType, KioskGUID, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public CreateCallResponse EndCreateCall(System.IAsyncResult result) {
            return base.Channel.EndCreateCall(result);
        }
        
        /// <summary>
        /// Unpacks four boxed values in the order CreateCallAsync packed them: Guid, int,
        /// CallCallTypes, Guid. Slots 0 and 3 are both Guids, so swapping them in the builder would
        /// raise no cast error. It would quietly send the login ticket as the kiosk Guid and the
        /// kiosk Guid as the ticket.
        /// </summary>
        private System.IAsyncResult OnBeginCreateCall(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            int CalledEntityID = ((int)(inValues[1]));
            CallCallTypes CallType = ((CallCallTypes)(inValues[2]));
            System.Guid KioskGUID = ((System.Guid)(inValues[3]));
            return this.BeginCreateCall(LoginTicket, CalledEntityID, CallType, KioskGUID, callback, asyncState);
        }
        
        /// <summary>
        /// Same wrapping as the other OnEnd methods: one CreateCallResponse in a one-element array,
        /// which becomes e.Results for CreateCallCompletedEventArgs.
        /// </summary>
        private object[] OnEndCreateCall(System.IAsyncResult result) {
            CreateCallResponse retVal = this.EndCreateCall(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Raises CreateCallCompleted only when a handler is attached. The state cast relies on
        /// InvokeAsync always passing its own completion args here.
        /// </summary>
        private void OnCreateCallCompleted(object state) {
            if ((this.CreateCallCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.CreateCallCompleted(this, new CreateCallCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Forwards with a null userState, so several concurrent CreateCallAsync calls made through
        /// this overload cannot be told apart by UserState.
        /// </summary>
        public void CreateCallAsync(System.Guid LoginTicket, int CalledEntityID, CallCallTypes CallType, System.Guid KioskGUID) {
            this.CreateCallAsync(LoginTicket, CalledEntityID, CallType, KioskGUID, null);
        }
        
        public void CreateCallAsync(System.Guid LoginTicket, int CalledEntityID, CallCallTypes CallType, System.Guid KioskGUID, object userState) {
            if ((this.onBeginCreateCallDelegate == null)) {
                this.onBeginCreateCallDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginCreateCall);
            }
            if ((this.onEndCreateCallDelegate == null)) {
                this.onEndCreateCallDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndCreateCall);
            }
            if ((this.onCreateCallCompletedDelegate == null)) {
                this.onCreateCallCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnCreateCallCompleted);
            }
            // Four slots, matching indices 0 to 3 in OnBeginCreateCall. The int and the enum value
            // are boxed here and unboxed there.
            base.InvokeAsync(this.onBeginCreateCallDelegate, new object[] {
                        LoginTicket,
                        CalledEntityID,
                        CallType,
                        KioskGUID}, this.onEndCreateCallDelegate, this.onCreateCallCompletedDelegate, userState);
        }
        
        /// <summary>
        /// Unlike the other call operations, this one identifies the caller with a string token
        /// instead of a Guid login ticket, and the token is forwarded unchanged.
        /// </summary>
        public IsCallEndedResponse IsCallEnded(string Token, int CallID) {
            return base.Channel.IsCallEnded(Token, CallID);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginIsCallEnded(string Token, int CallID, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginIsCallEnded(Token, CallID, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public IsCallEndedResponse EndIsCallEnded(System.IAsyncResult result) {
            return base.Channel.EndIsCallEnded(result);
        }
        
        /// <summary>
        /// Index 0 is cast to string and index 1 unboxed to int. A null token survives the cast and
        /// reaches the service as null, while a null in slot 1 would throw on unboxing.
        /// </summary>
        private System.IAsyncResult OnBeginIsCallEnded(object[] inValues, System.AsyncCallback callback, object asyncState) {
            string Token = ((string)(inValues[0]));
            int CallID = ((int)(inValues[1]));
            return this.BeginIsCallEnded(Token, CallID, callback, asyncState);
        }
        
        /// <summary>
        /// Wraps the IsCallEndedResponse for InvokeAsync. An exception from EndIsCallEnded ends up
        /// in the completion's Error rather than propagating.
        /// </summary>
        private object[] OnEndIsCallEnded(System.IAsyncResult result) {
            IsCallEndedResponse retVal = this.EndIsCallEnded(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Skips all work when nobody listens to IsCallEndedCompleted. Otherwise it re-wraps the
        /// generic completion args into the typed ones.
        /// </summary>
        private void OnIsCallEndedCompleted(object state) {
            if ((this.IsCallEndedCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.IsCallEndedCompleted(this, new IsCallEndedCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Null userState overload.
        /// </summary>
        public void IsCallEndedAsync(string Token, int CallID) {
            this.IsCallEndedAsync(Token, CallID, null);
        }
        
        public void IsCallEndedAsync(string Token, int CallID, object userState) {
            if ((this.onBeginIsCallEndedDelegate == null)) {
                this.onBeginIsCallEndedDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginIsCallEnded);
            }
            if ((this.onEndIsCallEndedDelegate == null)) {
                this.onEndIsCallEndedDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndIsCallEnded);
            }
            if ((this.onIsCallEndedCompletedDelegate == null)) {
                this.onIsCallEndedCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnIsCallEndedCompleted);
            }
            // The string token goes at index 0 and the int call id at index 1, the order
            // OnBeginIsCallEnded reads them.
            base.InvokeAsync(this.onBeginIsCallEndedDelegate, new object[] {
                        Token,
                        CallID}, this.onEndIsCallEndedDelegate, this.onIsCallEndedCompletedDelegate, userState);
        }
        
        /// <summary>
        /// Blocking form. Each call is its own round trip to the service, taking the Guid ticket
        /// and the integer call id unchanged.
        /// </summary>
        public IsCallAnsweredResponse IsCallAnswered(System.Guid LoginTicket, int CallID) {
            return base.Channel.IsCallAnswered(LoginTicket, CallID);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginIsCallAnswered(System.Guid LoginTicket, int CallID, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginIsCallAnswered(LoginTicket, CallID, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public IsCallAnsweredResponse EndIsCallAnswered(System.IAsyncResult result) {
            return base.Channel.EndIsCallAnswered(result);
        }
        
        /// <summary>
        /// Slot 0 is unboxed as Guid and slot 1 as int. Because they differ in type, a swapped
        /// order fails loudly with InvalidCastException rather than sending wrong values.
        /// </summary>
        private System.IAsyncResult OnBeginIsCallAnswered(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            int CallID = ((int)(inValues[1]));
            return this.BeginIsCallAnswered(LoginTicket, CallID, callback, asyncState);
        }
        
        /// <summary>
        /// Single-response wrap for InvokeAsync, read back as e.Results by
        /// IsCallAnsweredCompletedEventArgs.
        /// </summary>
        private object[] OnEndIsCallAnswered(System.IAsyncResult result) {
            IsCallAnsweredResponse retVal = this.EndIsCallAnswered(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Raised on the context captured when IsCallAnsweredAsync was called, and only if a
        /// handler is attached.
        /// </summary>
        private void OnIsCallAnsweredCompleted(object state) {
            if ((this.IsCallAnsweredCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.IsCallAnsweredCompleted(this, new IsCallAnsweredCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Null userState overload.
        /// </summary>
        public void IsCallAnsweredAsync(System.Guid LoginTicket, int CallID) {
            this.IsCallAnsweredAsync(LoginTicket, CallID, null);
        }
        
        public void IsCallAnsweredAsync(System.Guid LoginTicket, int CallID, object userState) {
            if ((this.onBeginIsCallAnsweredDelegate == null)) {
                this.onBeginIsCallAnsweredDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginIsCallAnswered);
            }
            if ((this.onEndIsCallAnsweredDelegate == null)) {
                this.onEndIsCallAnsweredDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndIsCallAnswered);
            }
            if ((this.onIsCallAnsweredCompletedDelegate == null)) {
                this.onIsCallAnsweredCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnIsCallAnsweredCompleted);
            }
            // Ticket then call id, matching OnBeginIsCallAnswered.
            base.InvokeAsync(this.onBeginIsCallAnsweredDelegate, new object[] {
                        LoginTicket,
                        CallID}, this.onEndIsCallAnsweredDelegate, this.onIsCallAnsweredCompletedDelegate, userState);
        }
        
        /// <summary>
        /// Blocking form that takes the same two values as IsCallAnswered but returns a
        /// GetCallToAnswerResponse.
        /// </summary>
        public GetCallToAnswerResponse GetCallToAnswer(System.Guid LoginTicket, int CallID) {
            return base.Channel.GetCallToAnswer(LoginTicket, CallID);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetCallToAnswer(System.Guid LoginTicket, int CallID, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginGetCallToAnswer(LoginTicket, CallID, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public GetCallToAnswerResponse EndGetCallToAnswer(System.IAsyncResult result) {
            return base.Channel.EndGetCallToAnswer(result);
        }
        
        /// <summary>
        /// Slot order matches GetCallToAnswerAsync: Guid at 0 and int at 1.
        /// </summary>
        private System.IAsyncResult OnBeginGetCallToAnswer(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            int CallID = ((int)(inValues[1]));
            return this.BeginGetCallToAnswer(LoginTicket, CallID, callback, asyncState);
        }
        
        /// <summary>
        /// Wraps the GetCallToAnswerResponse in a one-element result array.
        /// </summary>
        private object[] OnEndGetCallToAnswer(System.IAsyncResult result) {
            GetCallToAnswerResponse retVal = this.EndGetCallToAnswer(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Typed re-raise of the completion. When no handler is attached, the response is
        /// discarded.
        /// </summary>
        private void OnGetCallToAnswerCompleted(object state) {
            if ((this.GetCallToAnswerCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.GetCallToAnswerCompleted(this, new GetCallToAnswerCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Null userState overload.
        /// </summary>
        public void GetCallToAnswerAsync(System.Guid LoginTicket, int CallID) {
            this.GetCallToAnswerAsync(LoginTicket, CallID, null);
        }
        
        public void GetCallToAnswerAsync(System.Guid LoginTicket, int CallID, object userState) {
            if ((this.onBeginGetCallToAnswerDelegate == null)) {
                this.onBeginGetCallToAnswerDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginGetCallToAnswer);
            }
            if ((this.onEndGetCallToAnswerDelegate == null)) {
                this.onEndGetCallToAnswerDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndGetCallToAnswer);
            }
            if ((this.onGetCallToAnswerCompletedDelegate == null)) {
                this.onGetCallToAnswerCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetCallToAnswerCompleted);
            }
            // Packs ticket and call id in the order OnBeginGetCallToAnswer expects.
            base.InvokeAsync(this.onBeginGetCallToAnswerDelegate, new object[] {
                        LoginTicket,
                        CallID}, this.onEndGetCallToAnswerDelegate, this.onGetCallToAnswerCompletedDelegate, userState);
        }
        
        /// <summary>
        /// Blocking form. It forwards a scheduled task id together with both the login ticket and
        /// the kiosk Guid.
        /// </summary>
        public GetScheduledCallResponse GetScheduledCall(System.Guid LoginTicket, int ScheduledTaskID, System.Guid KioskGUID) {
            return base.Channel.GetScheduledCall(LoginTicket, ScheduledTaskID, KioskGUID);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetScheduledCall(System.Guid LoginTicket, int ScheduledTaskID, System.Guid KioskGUID, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginGetScheduledCall(LoginTicket, ScheduledTaskID, KioskGUID, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public GetScheduledCallResponse EndGetScheduledCall(System.IAsyncResult result) {
            return base.Channel.EndGetScheduledCall(result);
        }
        
        /// <summary>
        /// Three slots: Guid, int, Guid. As with CreateCall, the two Guids in slots 0 and 2 can be
        /// swapped without any cast error, which would quietly exchange ticket and kiosk id.
        /// </summary>
        private System.IAsyncResult OnBeginGetScheduledCall(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            int ScheduledTaskID = ((int)(inValues[1]));
            System.Guid KioskGUID = ((System.Guid)(inValues[2]));
            return this.BeginGetScheduledCall(LoginTicket, ScheduledTaskID, KioskGUID, callback, asyncState);
        }
        
        /// <summary>
        /// Result wrap for InvokeAsync, exposed to handlers as e.Results.
        /// </summary>
        private object[] OnEndGetScheduledCall(System.IAsyncResult result) {
            GetScheduledCallResponse retVal = this.EndGetScheduledCall(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Converts the generic completion args into GetScheduledCallCompletedEventArgs and raises
        /// the event if subscribed.
        /// </summary>
        private void OnGetScheduledCallCompleted(object state) {
            if ((this.GetScheduledCallCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.GetScheduledCallCompleted(this, new GetScheduledCallCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Null userState overload.
        /// </summary>
        public void GetScheduledCallAsync(System.Guid LoginTicket, int ScheduledTaskID, System.Guid KioskGUID) {
            this.GetScheduledCallAsync(LoginTicket, ScheduledTaskID, KioskGUID, null);
        }
        
        public void GetScheduledCallAsync(System.Guid LoginTicket, int ScheduledTaskID, System.Guid KioskGUID, object userState) {
            if ((this.onBeginGetScheduledCallDelegate == null)) {
                this.onBeginGetScheduledCallDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginGetScheduledCall);
            }
            if ((this.onEndGetScheduledCallDelegate == null)) {
                this.onEndGetScheduledCallDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndGetScheduledCall);
            }
            if ((this.onGetScheduledCallCompletedDelegate == null)) {
                this.onGetScheduledCallCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetScheduledCallCompleted);
            }
            // Ticket, task id and kiosk Guid, in the order OnBeginGetScheduledCall unpacks them.
            base.InvokeAsync(this.onBeginGetScheduledCallDelegate, new object[] {
                        LoginTicket,
                        ScheduledTaskID,
                        KioskGUID}, this.onEndGetScheduledCallDelegate, this.onGetScheduledCallCompletedDelegate, userState);
        }
        
        /// <summary>
        /// Unlike most operations here, this one takes no login ticket; the resident is given by an
        /// integer entity id. Both bool flags and the product type enum are forwarded unchanged.
        /// </summary>
        public TimedProductActivationResponse ActivateWaitingTimedProduct(int ResidentEntityID, bool EndCurrentGoldPass, System.Guid KioskGUID, TimedProductProductTypes Type, bool VerificationEnabled) {
            return base.Channel.ActivateWaitingTimedProduct(ResidentEntityID, EndCurrentGoldPass, KioskGUID, Type, VerificationEnabled);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginActivateWaitingTimedProduct(int ResidentEntityID, bool EndCurrentGoldPass, System.Guid KioskGUID, TimedProductProductTypes Type, bool VerificationEnabled, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginActivateWaitingTimedProduct(ResidentEntityID, EndCurrentGoldPass, KioskGUID, Type, VerificationEnabled, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public TimedProductActivationResponse EndActivateWaitingTimedProduct(System.IAsyncResult result) {
            return base.Channel.EndActivateWaitingTimedProduct(result);
        }
        
        /// <summary>
        /// Five slots: int, bool, Guid, TimedProductProductTypes, bool. The two bools in slots 1
        /// and 4 share a type, so swapping them in the builder would raise no error. It would
        /// silently exchange EndCurrentGoldPass and VerificationEnabled.
        /// </summary>
        private System.IAsyncResult OnBeginActivateWaitingTimedProduct(object[] inValues, System.AsyncCallback callback, object asyncState) {
            int ResidentEntityID = ((int)(inValues[0]));
            bool EndCurrentGoldPass = ((bool)(inValues[1]));
            System.Guid KioskGUID = ((System.Guid)(inValues[2]));
            TimedProductProductTypes Type = ((TimedProductProductTypes)(inValues[3]));
            bool VerificationEnabled = ((bool)(inValues[4]));
            return this.BeginActivateWaitingTimedProduct(ResidentEntityID, EndCurrentGoldPass, KioskGUID, Type, VerificationEnabled, callback, asyncState);
        }
        
        /// <summary>
        /// Wraps the TimedProductActivationResponse so InvokeAsync can hand it on as e.Results.
        /// </summary>
        private object[] OnEndActivateWaitingTimedProduct(System.IAsyncResult result) {
            TimedProductActivationResponse retVal = this.EndActivateWaitingTimedProduct(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Raises ActivateWaitingTimedProductCompleted with the typed args, but only if it has a
        /// subscriber.
        /// </summary>
        private void OnActivateWaitingTimedProductCompleted(object state) {
            if ((this.ActivateWaitingTimedProductCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.ActivateWaitingTimedProductCompleted(this, new ActivateWaitingTimedProductCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Null userState overload.
        /// </summary>
        public void ActivateWaitingTimedProductAsync(int ResidentEntityID, bool EndCurrentGoldPass, System.Guid KioskGUID, TimedProductProductTypes Type, bool VerificationEnabled) {
            this.ActivateWaitingTimedProductAsync(ResidentEntityID, EndCurrentGoldPass, KioskGUID, Type, VerificationEnabled, null);
        }
        
        public void ActivateWaitingTimedProductAsync(int ResidentEntityID, bool EndCurrentGoldPass, System.Guid KioskGUID, TimedProductProductTypes Type, bool VerificationEnabled, object userState) {
            if ((this.onBeginActivateWaitingTimedProductDelegate == null)) {
                this.onBeginActivateWaitingTimedProductDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginActivateWaitingTimedProduct);
            }
            if ((this.onEndActivateWaitingTimedProductDelegate == null)) {
                this.onEndActivateWaitingTimedProductDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndActivateWaitingTimedProduct);
            }
            if ((this.onActivateWaitingTimedProductCompletedDelegate == null)) {
                this.onActivateWaitingTimedProductCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnActivateWaitingTimedProductCompleted);
            }
            // Order must stay entity id, end-pass flag, kiosk Guid, type, verification flag,
            // matching indices 0 to 4 in OnBeginActivateWaitingTimedProduct.
            base.InvokeAsync(this.onBeginActivateWaitingTimedProductDelegate, new object[] {
                        ResidentEntityID,
                        EndCurrentGoldPass,
                        KioskGUID,
                        Type,
                        VerificationEnabled}, this.onEndActivateWaitingTimedProductDelegate, this.onActivateWaitingTimedProductCompletedDelegate, userState);
        }
        
        /// <summary>
        /// Blocking form. The resident is given here as a string id rather than a ticket or an
        /// entity id, and is paired with the kiosk Guid.
        /// </summary>
        public KioskTimeRemainingResponse KioskTimeRemaining(string ResidentID, System.Guid KioskGUID) {
            return base.Channel.KioskTimeRemaining(ResidentID, KioskGUID);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginKioskTimeRemaining(string ResidentID, System.Guid KioskGUID, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginKioskTimeRemaining(ResidentID, KioskGUID, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public KioskTimeRemainingResponse EndKioskTimeRemaining(System.IAsyncResult result) {
            return base.Channel.EndKioskTimeRemaining(result);
        }
        
        /// <summary>
        /// A string at slot 0 and a Guid at slot 1. A null ResidentID passes the cast and is
        /// forwarded as null.
        /// </summary>
        private System.IAsyncResult OnBeginKioskTimeRemaining(object[] inValues, System.AsyncCallback callback, object asyncState) {
            string ResidentID = ((string)(inValues[0]));
            System.Guid KioskGUID = ((System.Guid)(inValues[1]));
            return this.BeginKioskTimeRemaining(ResidentID, KioskGUID, callback, asyncState);
        }
        
        /// <summary>
        /// Result wrap for KioskTimeRemainingCompletedEventArgs.
        /// </summary>
        private object[] OnEndKioskTimeRemaining(System.IAsyncResult result) {
            KioskTimeRemainingResponse retVal = this.EndKioskTimeRemaining(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Only raises KioskTimeRemainingCompleted when a handler is attached, on the context
        /// captured at call time.
        /// </summary>
        private void OnKioskTimeRemainingCompleted(object state) {
            if ((this.KioskTimeRemainingCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.KioskTimeRemainingCompleted(this, new KioskTimeRemainingCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Null userState overload.
        /// </summary>
        public void KioskTimeRemainingAsync(string ResidentID, System.Guid KioskGUID) {
            this.KioskTimeRemainingAsync(ResidentID, KioskGUID, null);
        }
        
        public void KioskTimeRemainingAsync(string ResidentID, System.Guid KioskGUID, object userState) {
            if ((this.onBeginKioskTimeRemainingDelegate == null)) {
                this.onBeginKioskTimeRemainingDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginKioskTimeRemaining);
            }
            if ((this.onEndKioskTimeRemainingDelegate == null)) {
                this.onEndKioskTimeRemainingDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndKioskTimeRemaining);
            }
            if ((this.onKioskTimeRemainingCompletedDelegate == null)) {
                this.onKioskTimeRemainingCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnKioskTimeRemainingCompleted);
            }
            // Resident id then kiosk Guid, the order OnBeginKioskTimeRemaining reads.
            base.InvokeAsync(this.onBeginKioskTimeRemainingDelegate, new object[] {
                        ResidentID,
                        KioskGUID}, this.onEndKioskTimeRemainingDelegate, this.onKioskTimeRemainingCompletedDelegate, userState);
        }
        
        /// <summary>
        /// Blocking form. The resident id, password, kiosk Guid, smart-card number, card balance
        /// and battery charge go to the channel unchanged, and the result is returned directly. No
        /// range check is made on the two integers.
        /// </summary>
        public ResidentLoginResult Login(string ResidentID, string ResidentPW, System.Guid KioskGUID, string SmartCardNumber, int SmartCardBalance, int CurrentBatteryCharge) {
            return base.Channel.Login(ResidentID, ResidentPW, KioskGUID, SmartCardNumber, SmartCardBalance, CurrentBatteryCharge);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginLogin(string ResidentID, string ResidentPW, System.Guid KioskGUID, string SmartCardNumber, int SmartCardBalance, int CurrentBatteryCharge, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginLogin(ResidentID, ResidentPW, KioskGUID, SmartCardNumber, SmartCardBalance, CurrentBatteryCharge, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public ResidentLoginResult EndLogin(System.IAsyncResult result) {
            return base.Channel.EndLogin(result);
        }
        
        /// <summary>
        /// Six slots of three types: strings at 0, 1 and 3, a Guid at 2, and ints at 4 and 5.
        /// Values of the same type can be swapped without a cast error. For example, exchanging
        /// slots 0 and 1 would send the password as the resident id.
        /// </summary>
        private System.IAsyncResult OnBeginLogin(object[] inValues, System.AsyncCallback callback, object asyncState) {
            string ResidentID = ((string)(inValues[0]));
            string ResidentPW = ((string)(inValues[1]));
            System.Guid KioskGUID = ((System.Guid)(inValues[2]));
            string SmartCardNumber = ((string)(inValues[3]));
            int SmartCardBalance = ((int)(inValues[4]));
            int CurrentBatteryCharge = ((int)(inValues[5]));
            return this.BeginLogin(ResidentID, ResidentPW, KioskGUID, SmartCardNumber, SmartCardBalance, CurrentBatteryCharge, callback, asyncState);
        }
        
        /// <summary>
        /// Wraps the ResidentLoginResult for InvokeAsync. A failure in EndLogin reaches handlers as
        /// e.Error rather than as a thrown exception.
        /// </summary>
        private object[] OnEndLogin(System.IAsyncResult result) {
            ResidentLoginResult retVal = this.EndLogin(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Typed re-raise of the login completion. Without a subscriber the login result is
        /// discarded.
        /// </summary>
        private void OnLoginCompleted(object state) {
            if ((this.LoginCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.LoginCompleted(this, new LoginCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Null userState overload.
        /// </summary>
        public void LoginAsync(string ResidentID, string ResidentPW, System.Guid KioskGUID, string SmartCardNumber, int SmartCardBalance, int CurrentBatteryCharge) {
            this.LoginAsync(ResidentID, ResidentPW, KioskGUID, SmartCardNumber, SmartCardBalance, CurrentBatteryCharge, null);
        }
        
        public void LoginAsync(string ResidentID, string ResidentPW, System.Guid KioskGUID, string SmartCardNumber, int SmartCardBalance, int CurrentBatteryCharge, object userState) {
            if ((this.onBeginLoginDelegate == null)) {
                this.onBeginLoginDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginLogin);
            }
            if ((this.onEndLoginDelegate == null)) {
                this.onEndLoginDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndLogin);
            }
            if ((this.onLoginCompletedDelegate == null)) {
                this.onLoginCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnLoginCompleted);
            }
            // Packs the six login values in the exact order OnBeginLogin unpacks them, from index
            // 0 to index 5.
            base.InvokeAsync(this.onBeginLoginDelegate, new object[] {
                        ResidentID,
                        ResidentPW,
                        KioskGUID,
                        SmartCardNumber,
                        SmartCardBalance,
                        CurrentBatteryCharge}, this.onEndLoginDelegate, this.onLoginCompletedDelegate, userState);
        }
        
        /// <summary>
        /// Same values as Login plus a Language string in seventh position, returning the same
        /// ResidentLoginResult type.
        /// </summary>
        public ResidentLoginResult Login2(string ResidentID, string ResidentPW, System.Guid KioskGUID, string SmartCardNumber, int SmartCardBalance, int CurrentBatteryCharge, string Language) {
            return base.Channel.Login2(ResidentID, ResidentPW, KioskGUID, SmartCardNumber, SmartCardBalance, CurrentBatteryCharge, Language);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginLogin2(string ResidentID, string ResidentPW, System.Guid KioskGUID, string SmartCardNumber, int SmartCardBalance, int CurrentBatteryCharge, string Language, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginLogin2(ResidentID, ResidentPW, KioskGUID, SmartCardNumber, SmartCardBalance, CurrentBatteryCharge, Language, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public ResidentLoginResult EndLogin2(System.IAsyncResult result) {
            return base.Channel.EndLogin2(result);
        }
        
        /// <summary>
        /// Reads the six Login slots at the same indices as OnBeginLogin, with Language appended at
        /// index 6. A null Language passes the string cast and is forwarded as null.
        /// </summary>
        private System.IAsyncResult OnBeginLogin2(object[] inValues, System.AsyncCallback callback, object asyncState) {
            string ResidentID = ((string)(inValues[0]));
            string ResidentPW = ((string)(inValues[1]));
            System.Guid KioskGUID = ((System.Guid)(inValues[2]));
            string SmartCardNumber = ((string)(inValues[3]));
            int SmartCardBalance = ((int)(inValues[4]));
            int CurrentBatteryCharge = ((int)(inValues[5]));
            string Language = ((string)(inValues[6]));
            return this.BeginLogin2(ResidentID, ResidentPW, KioskGUID, SmartCardNumber, SmartCardBalance, CurrentBatteryCharge, Language, callback, asyncState);
        }
        
        /// <summary>
        /// Result wrap for Login2CompletedEventArgs.
        /// </summary>
        private object[] OnEndLogin2(System.IAsyncResult result) {
            ResidentLoginResult retVal = this.EndLogin2(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Raises Login2Completed with the typed args only when a handler is attached.
        /// </summary>
        private void OnLogin2Completed(object state) {
            if ((this.Login2Completed != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.Login2Completed(this, new Login2CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Forwards to the userState overload with null, so UserState is null in the completed
        /// event.
        /// </summary>
        public void Login2Async(string ResidentID, string ResidentPW, System.Guid KioskGUID, string SmartCardNumber, int SmartCardBalance, int CurrentBatteryCharge, string Language) {
            this.Login2Async(ResidentID, ResidentPW, KioskGUID, SmartCardNumber, SmartCardBalance, CurrentBatteryCharge, Language, null);
        }
    }
}
