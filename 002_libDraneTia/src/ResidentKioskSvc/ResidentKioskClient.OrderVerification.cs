/*
 * Exposes several ResidentKiosk service operations in three calling styles each: a blocking method
 * that forwards to base.Channel, a Begin/End pair using the IAsyncResult pattern, and an
 * event-based Async method. The event-based path goes through ClientBase.InvokeAsync. An OnBegin
 * helper unpacks a boxed argument array into the Begin call, and an OnEnd helper wraps the End
 * result in an object array. An On...Completed helper then raises the matching public event. Each
 * operation keeps its three delegates in instance fields that are built on first use and reused,
 * and each boxed array's positions must match the indexes its OnBegin helper reads.
 */
namespace libDraneTia.ResidentKioskSvc {
    using System;
    using System.Xml.Serialization;
    using System.ComponentModel;
    
    
    public partial class ResidentKioskClient : System.ServiceModel.ClientBase<ResidentKiosk>, ResidentKiosk {
        /// <summary>
        /// InvokeAsync calls this once the reply is ready. The response becomes the only element of
        /// a new array, which InvokeAsync later hands to the completion callback as e.Results, so
        /// the response sits at index 0. If EndIsAnalyticsEnabled throws, no array is returned and
        /// InvokeAsync reports the exception through e.Error instead.
        /// </summary>
        private object[] OnEndIsAnalyticsEnabled(System.IAsyncResult result) {
            IsAnalyticsEnabledResponse retVal = this.EndIsAnalyticsEnabled(result);
            return new object[] {
                    retVal};
        }
        /// <summary>
        /// Runs as the SendOrPostCallback that InvokeAsync posts when the call finishes, on the
        /// synchronization context captured when the Async method was called. When no handler is
        /// attached, the outcome is dropped unobserved, including any exception captured in
        /// e.Error.
        /// </summary>
        private void OnIsAnalyticsEnabledCompleted(object state) {
            if ((this.IsAnalyticsEnabledCompleted != null)) {
                // The cast matches what InvokeAsync posts as the callback state. Results, Error,
                // Cancelled and the caller's UserState are copied one by one into the
                // operation-specific event args, so the subscriber sees the same values
                // InvokeAsync collected.
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.IsAnalyticsEnabledCompleted(this, new IsAnalyticsEnabledCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        /// <summary>
        /// Convenience overload that passes a null userState, so handlers cannot tell calls made
        /// through this overload apart by e.UserState.
        /// </summary>
        public void IsAnalyticsEnabledAsync(System.Guid LoginTicket) {
            this.IsAnalyticsEnabledAsync(LoginTicket, null);
        }
        /// <summary>
        /// Each delegate is created only while its field is still null and is reused afterwards, so
        /// repeated async calls on one client allocate no new delegates. The begin delegate starts
        /// the call, the end delegate collects the result, and the SendOrPostCallback raises the
        /// event.
        /// </summary>
        public void IsAnalyticsEnabledAsync(System.Guid LoginTicket, object userState) {
            if ((this.onBeginIsAnalyticsEnabledDelegate == null)) {
                this.onBeginIsAnalyticsEnabledDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginIsAnalyticsEnabled);
            }
            if ((this.onEndIsAnalyticsEnabledDelegate == null)) {
                this.onEndIsAnalyticsEnabledDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndIsAnalyticsEnabled);
            }
            if ((this.onIsAnalyticsEnabledCompletedDelegate == null)) {
                this.onIsAnalyticsEnabledCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnIsAnalyticsEnabledCompleted);
            }
            // The Guid is boxed into a one-element array that InvokeAsync passes unchanged to the
            // begin delegate as inValues. userState travels alongside and comes back as
            // e.UserState in the completed event.
            base.InvokeAsync(this.onBeginIsAnalyticsEnabledDelegate, new object[] {
                        LoginTicket}, this.onEndIsAnalyticsEnabledDelegate, this.onIsAnalyticsEnabledCompletedDelegate, userState);
        }
        /// <summary>
        /// Blocking call: the calling thread waits on the channel until the reply or a fault
        /// arrives. Any communication or fault exception surfaces here, not through an event.
        /// </summary>
        public GetLockdownOrdersNeedingVerificationResponse GetLockdownOrdersNeedingVerification(System.Guid LoginTicket, System.Guid KioskGUID) {
            return base.Channel.GetLockdownOrdersNeedingVerification(LoginTicket, KioskGUID);
        }

        /// <summary>
        /// Hidden from the default IntelliSense view. Callers who start the call here must pass the
        /// returned IAsyncResult to EndGetLockdownOrdersNeedingVerification to get the response or
        /// to see the call's failure.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetLockdownOrdersNeedingVerification(System.Guid LoginTicket, System.Guid KioskGUID, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginGetLockdownOrdersNeedingVerification(LoginTicket, KioskGUID, callback, asyncState);
        }
        
        /// <summary>
        /// Finishes the channel call started by BeginGetLockdownOrdersNeedingVerification. Callers
        /// using the IAsyncResult pattern call it directly, and
        /// OnEndGetLockdownOrdersNeedingVerification calls it on the event-based path.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public GetLockdownOrdersNeedingVerificationResponse EndGetLockdownOrdersNeedingVerification(System.IAsyncResult result) {
            return base.Channel.EndGetLockdownOrdersNeedingVerification(result);
        }
        
        /// <summary>
        /// Unpacks the array built in GetLockdownOrdersNeedingVerificationAsync by position: index
        /// 0 is LoginTicket and index 1 is KioskGUID. Both are Guids, so swapping their order in
        /// the Async method would send each value as the other parameter with no cast failure to
        /// warn of it.
        /// </summary>
        private System.IAsyncResult OnBeginGetLockdownOrdersNeedingVerification(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            System.Guid KioskGUID = ((System.Guid)(inValues[1]));
            return this.BeginGetLockdownOrdersNeedingVerification(LoginTicket, KioskGUID, callback, asyncState);
        }
        
        /// <summary>
        /// The single response object becomes element 0 of the returned array, which InvokeAsync
        /// forwards as e.Results to OnGetLockdownOrdersNeedingVerificationCompleted.
        /// </summary>
        private object[] OnEndGetLockdownOrdersNeedingVerification(System.IAsyncResult result) {
            GetLockdownOrdersNeedingVerificationResponse retVal = this.EndGetLockdownOrdersNeedingVerification(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Raises GetLockdownOrdersNeedingVerificationCompleted only when a handler is attached;
        /// the null check avoids a NullReferenceException when no one subscribed.
        /// </summary>
        private void OnGetLockdownOrdersNeedingVerificationCompleted(object state) {
            if ((this.GetLockdownOrdersNeedingVerificationCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.GetLockdownOrdersNeedingVerificationCompleted(this, new GetLockdownOrdersNeedingVerificationCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Passes a null userState through to the full overload below.
        /// </summary>
        public void GetLockdownOrdersNeedingVerificationAsync(System.Guid LoginTicket, System.Guid KioskGUID) {
            this.GetLockdownOrdersNeedingVerificationAsync(LoginTicket, KioskGUID, null);
        }
        
        /// <summary>
        /// Builds the begin, end and completion delegates lazily and reuses them on later calls
        /// from this client instance.
        /// </summary>
        public void GetLockdownOrdersNeedingVerificationAsync(System.Guid LoginTicket, System.Guid KioskGUID, object userState) {
            if ((this.onBeginGetLockdownOrdersNeedingVerificationDelegate == null)) {
                this.onBeginGetLockdownOrdersNeedingVerificationDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginGetLockdownOrdersNeedingVerification);
            }
            if ((this.onEndGetLockdownOrdersNeedingVerificationDelegate == null)) {
                this.onEndGetLockdownOrdersNeedingVerificationDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndGetLockdownOrdersNeedingVerification);
            }
            if ((this.onGetLockdownOrdersNeedingVerificationCompletedDelegate == null)) {
                this.onGetLockdownOrdersNeedingVerificationCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetLockdownOrdersNeedingVerificationCompleted);
            }
            // LoginTicket goes first and KioskGUID second, matching the indexes read in
            // OnBeginGetLockdownOrdersNeedingVerification.
            base.InvokeAsync(this.onBeginGetLockdownOrdersNeedingVerificationDelegate, new object[] {
                        LoginTicket,
                        KioskGUID}, this.onEndGetLockdownOrdersNeedingVerificationDelegate, this.onGetLockdownOrdersNeedingVerificationCompletedDelegate, userState);
        }
        
        /// <summary>
        /// Adds an InvoiceID to the ticket and kiosk Guids. The return type is
        /// GetKioskOrdersForVerificationResponse, a type name that differs from the operation's own
        /// name. The Begin/End and event-based paths below carry the same type.
        /// </summary>
        public GetKioskOrdersForVerificationResponse GetLockdownOrderForVerification(System.Guid LoginTicket, System.Guid KioskGuid, int InvoiceID) {
            return base.Channel.GetLockdownOrderForVerification(LoginTicket, KioskGuid, InvoiceID);
        }
        
        /// <summary>
        /// Starts the channel call without blocking. callback fires when the reply is ready, and
        /// asyncState is handed back through the IAsyncResult.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetLockdownOrderForVerification(System.Guid LoginTicket, System.Guid KioskGuid, int InvoiceID, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginGetLockdownOrderForVerification(LoginTicket, KioskGuid, InvoiceID, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public GetKioskOrdersForVerificationResponse EndGetLockdownOrderForVerification(System.IAsyncResult result) {
            return base.Channel.EndGetLockdownOrderForVerification(result);
        }
        
        /// <summary>
        /// Index 2 is unboxed as int. For the array {ticket, kiosk, 42}, InvoiceID becomes 42. A
        /// value of any other type at that position makes the unboxing cast throw
        /// InvalidCastException before the channel call begins.
        /// </summary>
        private System.IAsyncResult OnBeginGetLockdownOrderForVerification(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            System.Guid KioskGuid = ((System.Guid)(inValues[1]));
            int InvoiceID = ((int)(inValues[2]));
            return this.BeginGetLockdownOrderForVerification(LoginTicket, KioskGuid, InvoiceID, callback, asyncState);
        }
        
        /// <summary>
        /// Wraps the response as element 0 of e.Results for the completed event.
        /// </summary>
        private object[] OnEndGetLockdownOrderForVerification(System.IAsyncResult result) {
            GetKioskOrdersForVerificationResponse retVal = this.EndGetLockdownOrderForVerification(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// The state cast relies on InvokeAsync posting its completed-event args. Results, error,
        /// cancellation and userState are then copied into
        /// GetLockdownOrderForVerificationCompletedEventArgs.
        /// </summary>
        private void OnGetLockdownOrderForVerificationCompleted(object state) {
            if ((this.GetLockdownOrderForVerificationCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.GetLockdownOrderForVerificationCompleted(this, new GetLockdownOrderForVerificationCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Forwards to the full overload with a null userState.
        /// </summary>
        public void GetLockdownOrderForVerificationAsync(System.Guid LoginTicket, System.Guid KioskGuid, int InvoiceID) {
            this.GetLockdownOrderForVerificationAsync(LoginTicket, KioskGuid, InvoiceID, null);
        }
        
        /// <summary>
        /// The null checks mean only the first async call creates these three delegates; later
        /// calls reuse them.
        /// </summary>
        public void GetLockdownOrderForVerificationAsync(System.Guid LoginTicket, System.Guid KioskGuid, int InvoiceID, object userState) {
            if ((this.onBeginGetLockdownOrderForVerificationDelegate == null)) {
                this.onBeginGetLockdownOrderForVerificationDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginGetLockdownOrderForVerification);
            }
            if ((this.onEndGetLockdownOrderForVerificationDelegate == null)) {
                this.onEndGetLockdownOrderForVerificationDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndGetLockdownOrderForVerification);
            }
            if ((this.onGetLockdownOrderForVerificationCompletedDelegate == null)) {
                this.onGetLockdownOrderForVerificationCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetLockdownOrderForVerificationCompleted);
            }
            // Three values are boxed in the order ticket, kiosk, invoice, which is exactly the
            // order OnBeginGetLockdownOrderForVerification reads at indexes 0, 1 and 2.
            base.InvokeAsync(this.onBeginGetLockdownOrderForVerificationDelegate, new object[] {
                        LoginTicket,
                        KioskGuid,
                        InvoiceID}, this.onEndGetLockdownOrderForVerificationDelegate, this.onGetLockdownOrderForVerificationCompletedDelegate, userState);
        }
        
        /// <summary>
        /// UserCode is forwarded to the channel unchanged, and the proxy itself does no checks on
        /// it. The call blocks until the service replies.
        /// </summary>
        public ConfirmOfficerUserCodeResponse ConfirmOfficerUserCode(System.Guid LoginTicket, System.Guid KioskGUID, string UserCode) {
            return base.Channel.ConfirmOfficerUserCode(LoginTicket, KioskGUID, UserCode);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginConfirmOfficerUserCode(System.Guid LoginTicket, System.Guid KioskGUID, string UserCode, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginConfirmOfficerUserCode(LoginTicket, KioskGUID, UserCode, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public ConfirmOfficerUserCodeResponse EndConfirmOfficerUserCode(System.IAsyncResult result) {
            return base.Channel.EndConfirmOfficerUserCode(result);
        }
        
        /// <summary>
        /// Index 2 uses a reference cast to string, so a null UserCode passes through as null
        /// rather than failing the cast. The two Guids at indexes 0 and 1 are unboxed.
        /// </summary>
        private System.IAsyncResult OnBeginConfirmOfficerUserCode(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            System.Guid KioskGUID = ((System.Guid)(inValues[1]));
            string UserCode = ((string)(inValues[2]));
            return this.BeginConfirmOfficerUserCode(LoginTicket, KioskGUID, UserCode, callback, asyncState);
        }
        
        /// <summary>
        /// The response object ends up at index 0 of e.Results.
        /// </summary>
        private object[] OnEndConfirmOfficerUserCode(System.IAsyncResult result) {
            ConfirmOfficerUserCodeResponse retVal = this.EndConfirmOfficerUserCode(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Raises ConfirmOfficerUserCodeCompleted on the posted context; with no subscriber, the
        /// result and any error are discarded.
        /// </summary>
        private void OnConfirmOfficerUserCodeCompleted(object state) {
            if ((this.ConfirmOfficerUserCodeCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.ConfirmOfficerUserCodeCompleted(this, new ConfirmOfficerUserCodeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Null userState overload.
        /// </summary>
        public void ConfirmOfficerUserCodeAsync(System.Guid LoginTicket, System.Guid KioskGUID, string UserCode) {
            this.ConfirmOfficerUserCodeAsync(LoginTicket, KioskGUID, UserCode, null);
        }
        
        /// <summary>
        /// Creates each delegate on first use only, then starts the call through InvokeAsync.
        /// </summary>
        public void ConfirmOfficerUserCodeAsync(System.Guid LoginTicket, System.Guid KioskGUID, string UserCode, object userState) {
            if ((this.onBeginConfirmOfficerUserCodeDelegate == null)) {
                this.onBeginConfirmOfficerUserCodeDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginConfirmOfficerUserCode);
            }
            if ((this.onEndConfirmOfficerUserCodeDelegate == null)) {
                this.onEndConfirmOfficerUserCodeDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndConfirmOfficerUserCode);
            }
            if ((this.onConfirmOfficerUserCodeCompletedDelegate == null)) {
                this.onConfirmOfficerUserCodeCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnConfirmOfficerUserCodeCompleted);
            }
            // Order ticket, kiosk, UserCode matches the indexes unpacked in
            // OnBeginConfirmOfficerUserCode.
            base.InvokeAsync(this.onBeginConfirmOfficerUserCodeDelegate, new object[] {
                        LoginTicket,
                        KioskGUID,
                        UserCode}, this.onEndConfirmOfficerUserCodeDelegate, this.onConfirmOfficerUserCodeCompletedDelegate, userState);
        }
        
        /// <summary>
        /// Sends UserCode and UserID together with the invoice number and the array of modified
        /// items. The array reference goes to the channel, which serializes its contents into the
        /// request message.
        /// </summary>
        public SaveOfficerOrderVerificationModificationsResponse SaveOfficerOrderVerificationModifications(System.Guid LoginTicket, System.Guid KioskGuid, int InvoiceID, string UserCode, int UserID, WSLockdownVerificationOrderItem[] ModifiedOrderItems) {
            return base.Channel.SaveOfficerOrderVerificationModifications(LoginTicket, KioskGuid, InvoiceID, UserCode, UserID, ModifiedOrderItems);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginSaveOfficerOrderVerificationModifications(System.Guid LoginTicket, System.Guid KioskGuid, int InvoiceID, string UserCode, int UserID, WSLockdownVerificationOrderItem[] ModifiedOrderItems, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginSaveOfficerOrderVerificationModifications(LoginTicket, KioskGuid, InvoiceID, UserCode, UserID, ModifiedOrderItems, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public SaveOfficerOrderVerificationModificationsResponse EndSaveOfficerOrderVerificationModifications(System.IAsyncResult result) {
            return base.Channel.EndSaveOfficerOrderVerificationModifications(result);
        }
        
        /// <summary>
        /// The positions are 0 ticket, 1 kiosk, 2 InvoiceID, 3 UserCode, 4 UserID and 5
        /// ModifiedOrderItems. Indexes 2 and 4 are both ints, so an exchange in the Async method
        /// would not fail any cast. For {t, k, 1001, "c", 7, items} the call sends InvoiceID 1001
        /// and UserID 7; the swapped array would send 7 and 1001.
        /// </summary>
        private System.IAsyncResult OnBeginSaveOfficerOrderVerificationModifications(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            System.Guid KioskGuid = ((System.Guid)(inValues[1]));
            int InvoiceID = ((int)(inValues[2]));
            string UserCode = ((string)(inValues[3]));
            int UserID = ((int)(inValues[4]));
            WSLockdownVerificationOrderItem[] ModifiedOrderItems = ((WSLockdownVerificationOrderItem[])(inValues[5]));
            return this.BeginSaveOfficerOrderVerificationModifications(LoginTicket, KioskGuid, InvoiceID, UserCode, UserID, ModifiedOrderItems, callback, asyncState);
        }
        
        /// <summary>
        /// Wraps the save response as element 0 of e.Results.
        /// </summary>
        private object[] OnEndSaveOfficerOrderVerificationModifications(System.IAsyncResult result) {
            SaveOfficerOrderVerificationModificationsResponse retVal = this.EndSaveOfficerOrderVerificationModifications(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Builds SaveOfficerOrderVerificationModificationsCompletedEventArgs from the state
        /// InvokeAsync posted, only when a handler is attached.
        /// </summary>
        private void OnSaveOfficerOrderVerificationModificationsCompleted(object state) {
            if ((this.SaveOfficerOrderVerificationModificationsCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.SaveOfficerOrderVerificationModificationsCompleted(this, new SaveOfficerOrderVerificationModificationsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Passes a null userState to the full overload.
        /// </summary>
        public void SaveOfficerOrderVerificationModificationsAsync(System.Guid LoginTicket, System.Guid KioskGuid, int InvoiceID, string UserCode, int UserID, WSLockdownVerificationOrderItem[] ModifiedOrderItems) {
            this.SaveOfficerOrderVerificationModificationsAsync(LoginTicket, KioskGuid, InvoiceID, UserCode, UserID, ModifiedOrderItems, null);
        }
        
        /// <summary>
        /// Lazily creates and caches the begin, end and completion delegates for this operation,
        /// then starts the call.
        /// </summary>
        public void SaveOfficerOrderVerificationModificationsAsync(System.Guid LoginTicket, System.Guid KioskGuid, int InvoiceID, string UserCode, int UserID, WSLockdownVerificationOrderItem[] ModifiedOrderItems, object userState) {
            if ((this.onBeginSaveOfficerOrderVerificationModificationsDelegate == null)) {
                this.onBeginSaveOfficerOrderVerificationModificationsDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginSaveOfficerOrderVerificationModifications);
            }
            if ((this.onEndSaveOfficerOrderVerificationModificationsDelegate == null)) {
                this.onEndSaveOfficerOrderVerificationModificationsDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndSaveOfficerOrderVerificationModifications);
            }
            if ((this.onSaveOfficerOrderVerificationModificationsCompletedDelegate == null)) {
                this.onSaveOfficerOrderVerificationModificationsCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnSaveOfficerOrderVerificationModificationsCompleted);
            }
            // Six arguments are boxed in the order
            // OnBeginSaveOfficerOrderVerificationModifications expects. Any change to this list
            // must be mirrored in that helper's indexes.
            base.InvokeAsync(this.onBeginSaveOfficerOrderVerificationModificationsDelegate, new object[] {
                        LoginTicket,
                        KioskGuid,
                        InvoiceID,
                        UserCode,
                        UserID,
                        ModifiedOrderItems}, this.onEndSaveOfficerOrderVerificationModificationsDelegate, this.onSaveOfficerOrderVerificationModificationsCompletedDelegate, userState);
        }
        
        /// <summary>
        /// Sends the invoice number with the full array of order items as LockdownOrder and blocks
        /// until the ConfirmInmateOrderVerificationResponse arrives.
        /// </summary>
        public ConfirmInmateOrderVerificationResponse ConfirmInmateOrderVerification(System.Guid LoginTicket, System.Guid KioskGUID, int InvoiceID, WSLockdownVerificationOrderItem[] LockdownOrder) {
            return base.Channel.ConfirmInmateOrderVerification(LoginTicket, KioskGUID, InvoiceID, LockdownOrder);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginConfirmInmateOrderVerification(System.Guid LoginTicket, System.Guid KioskGUID, int InvoiceID, WSLockdownVerificationOrderItem[] LockdownOrder, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginConfirmInmateOrderVerification(LoginTicket, KioskGUID, InvoiceID, LockdownOrder, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public ConfirmInmateOrderVerificationResponse EndConfirmInmateOrderVerification(System.IAsyncResult result) {
            return base.Channel.EndConfirmInmateOrderVerification(result);
        }
        
        /// <summary>
        /// Index 2 is unboxed as int and index 3 is cast to the item array. A null LockdownOrder
        /// casts to null without error and is forwarded as null.
        /// </summary>
        private System.IAsyncResult OnBeginConfirmInmateOrderVerification(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            System.Guid KioskGUID = ((System.Guid)(inValues[1]));
            int InvoiceID = ((int)(inValues[2]));
            WSLockdownVerificationOrderItem[] LockdownOrder = ((WSLockdownVerificationOrderItem[])(inValues[3]));
            return this.BeginConfirmInmateOrderVerification(LoginTicket, KioskGUID, InvoiceID, LockdownOrder, callback, asyncState);
        }
        
        /// <summary>
        /// The response becomes the sole element of e.Results.
        /// </summary>
        private object[] OnEndConfirmInmateOrderVerification(System.IAsyncResult result) {
            ConfirmInmateOrderVerificationResponse retVal = this.EndConfirmInmateOrderVerification(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Raises ConfirmInmateOrderVerificationCompleted only when at least one handler is
        /// subscribed.
        /// </summary>
        private void OnConfirmInmateOrderVerificationCompleted(object state) {
            if ((this.ConfirmInmateOrderVerificationCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.ConfirmInmateOrderVerificationCompleted(this, new ConfirmInmateOrderVerificationCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Null userState overload.
        /// </summary>
        public void ConfirmInmateOrderVerificationAsync(System.Guid LoginTicket, System.Guid KioskGUID, int InvoiceID, WSLockdownVerificationOrderItem[] LockdownOrder) {
            this.ConfirmInmateOrderVerificationAsync(LoginTicket, KioskGUID, InvoiceID, LockdownOrder, null);
        }
        
        /// <summary>
        /// The three delegates are built once per client instance and reused on each later call.
        /// </summary>
        public void ConfirmInmateOrderVerificationAsync(System.Guid LoginTicket, System.Guid KioskGUID, int InvoiceID, WSLockdownVerificationOrderItem[] LockdownOrder, object userState) {
            if ((this.onBeginConfirmInmateOrderVerificationDelegate == null)) {
                this.onBeginConfirmInmateOrderVerificationDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginConfirmInmateOrderVerification);
            }
            if ((this.onEndConfirmInmateOrderVerificationDelegate == null)) {
                this.onEndConfirmInmateOrderVerificationDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndConfirmInmateOrderVerification);
            }
            if ((this.onConfirmInmateOrderVerificationCompletedDelegate == null)) {
                this.onConfirmInmateOrderVerificationCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnConfirmInmateOrderVerificationCompleted);
            }
            // Ticket, kiosk, invoice and order array are boxed in the order
            // OnBeginConfirmInmateOrderVerification unpacks them.
            base.InvokeAsync(this.onBeginConfirmInmateOrderVerificationDelegate, new object[] {
                        LoginTicket,
                        KioskGUID,
                        InvoiceID,
                        LockdownOrder}, this.onEndConfirmInmateOrderVerificationDelegate, this.onConfirmInmateOrderVerificationCompletedDelegate, userState);
        }
        
        /// <summary>
        /// Takes the same arguments as ConfirmInmateOrderVerification plus a byte array, ImgArray,
        /// and returns the same response type. Its completed event uses
        /// ConfirmInmateOrderVerification2CompletedEventArgs instead.
        /// </summary>
        public ConfirmInmateOrderVerificationResponse ConfirmInmateOrderVerification2(System.Guid LoginTicket, System.Guid KioskGUID, int InvoiceID, WSLockdownVerificationOrderItem[] LockdownOrder, byte[] ImgArray) {
            return base.Channel.ConfirmInmateOrderVerification2(LoginTicket, KioskGUID, InvoiceID, LockdownOrder, ImgArray);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginConfirmInmateOrderVerification2(System.Guid LoginTicket, System.Guid KioskGUID, int InvoiceID, WSLockdownVerificationOrderItem[] LockdownOrder, byte[] ImgArray, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginConfirmInmateOrderVerification2(LoginTicket, KioskGUID, InvoiceID, LockdownOrder, ImgArray, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public ConfirmInmateOrderVerificationResponse EndConfirmInmateOrderVerification2(System.IAsyncResult result) {
            return base.Channel.EndConfirmInmateOrderVerification2(result);
        }
        
        /// <summary>
        /// ImgArray is read from index 4 with a reference cast, so a null byte array passes through
        /// as null. Indexes 0 to 3 match the version without an image.
        /// </summary>
        private System.IAsyncResult OnBeginConfirmInmateOrderVerification2(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            System.Guid KioskGUID = ((System.Guid)(inValues[1]));
            int InvoiceID = ((int)(inValues[2]));
            WSLockdownVerificationOrderItem[] LockdownOrder = ((WSLockdownVerificationOrderItem[])(inValues[3]));
            byte[] ImgArray = ((byte[])(inValues[4]));
            return this.BeginConfirmInmateOrderVerification2(LoginTicket, KioskGUID, InvoiceID, LockdownOrder, ImgArray, callback, asyncState);
        }
        
        /// <summary>
        /// Wraps the response at index 0 of e.Results.
        /// </summary>
        private object[] OnEndConfirmInmateOrderVerification2(System.IAsyncResult result) {
            ConfirmInmateOrderVerificationResponse retVal = this.EndConfirmInmateOrderVerification2(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Uses its own event and event-args type, so handlers attached to
        /// ConfirmInmateOrderVerificationCompleted are not raised for this operation.
        /// </summary>
        private void OnConfirmInmateOrderVerification2Completed(object state) {
            if ((this.ConfirmInmateOrderVerification2Completed != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.ConfirmInmateOrderVerification2Completed(this, new ConfirmInmateOrderVerification2CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void ConfirmInmateOrderVerification2Async(System.Guid LoginTicket, System.Guid KioskGUID, int InvoiceID, WSLockdownVerificationOrderItem[] LockdownOrder, byte[] ImgArray) {
            this.ConfirmInmateOrderVerification2Async(LoginTicket, KioskGUID, InvoiceID, LockdownOrder, ImgArray, null);
        }
        
        /// <summary>
        /// This operation has its own set of cached delegate fields, separate from
        /// ConfirmInmateOrderVerification's, so the two operations never share begin or end
        /// handlers.
        /// </summary>
        public void ConfirmInmateOrderVerification2Async(System.Guid LoginTicket, System.Guid KioskGUID, int InvoiceID, WSLockdownVerificationOrderItem[] LockdownOrder, byte[] ImgArray, object userState) {
            if ((this.onBeginConfirmInmateOrderVerification2Delegate == null)) {
                this.onBeginConfirmInmateOrderVerification2Delegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginConfirmInmateOrderVerification2);
            }
            if ((this.onEndConfirmInmateOrderVerification2Delegate == null)) {
                this.onEndConfirmInmateOrderVerification2Delegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndConfirmInmateOrderVerification2);
            }
            if ((this.onConfirmInmateOrderVerification2CompletedDelegate == null)) {
                this.onConfirmInmateOrderVerification2CompletedDelegate = new System.Threading.SendOrPostCallback(this.OnConfirmInmateOrderVerification2Completed);
            }
            // Five values are boxed, with ImgArray last at index 4 as
            // OnBeginConfirmInmateOrderVerification2 expects.
            base.InvokeAsync(this.onBeginConfirmInmateOrderVerification2Delegate, new object[] {
                        LoginTicket,
                        KioskGUID,
                        InvoiceID,
                        LockdownOrder,
                        ImgArray}, this.onEndConfirmInmateOrderVerification2Delegate, this.onConfirmInmateOrderVerification2CompletedDelegate, userState);
        }
        
        /// <summary>
        /// Unlike the other operations here, it takes no LoginTicket. The byte array comes first,
        /// followed by the integer SessionID and ResidentID. The call blocks until the
        /// StoreLoginPictureResponse arrives.
        /// </summary>
        public StoreLoginPictureResponse StoreLoginPicture(byte[] data, int SessionID, int ResidentID) {
            return base.Channel.StoreLoginPicture(data, SessionID, ResidentID);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginStoreLoginPicture(byte[] data, int SessionID, int ResidentID, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginStoreLoginPicture(data, SessionID, ResidentID, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public StoreLoginPictureResponse EndStoreLoginPicture(System.IAsyncResult result) {
            return base.Channel.EndStoreLoginPicture(result);
        }
        
        /// <summary>
        /// Index 0 is the byte array and indexes 1 and 2 are unboxed ints. With two ints adjacent,
        /// exchanging SessionID and ResidentID in StoreLoginPictureAsync would go unnoticed at the
        /// cast.
        /// </summary>
        private System.IAsyncResult OnBeginStoreLoginPicture(object[] inValues, System.AsyncCallback callback, object asyncState) {
            byte[] data = ((byte[])(inValues[0]));
            int SessionID = ((int)(inValues[1]));
            int ResidentID = ((int)(inValues[2]));
            return this.BeginStoreLoginPicture(data, SessionID, ResidentID, callback, asyncState);
        }
        
        /// <summary>
        /// Places the response at index 0 of e.Results.
        /// </summary>
        private object[] OnEndStoreLoginPicture(System.IAsyncResult result) {
            StoreLoginPictureResponse retVal = this.EndStoreLoginPicture(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Raises StoreLoginPictureCompleted on the context captured by InvokeAsync, when a handler
        /// exists.
        /// </summary>
        private void OnStoreLoginPictureCompleted(object state) {
            if ((this.StoreLoginPictureCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.StoreLoginPictureCompleted(this, new StoreLoginPictureCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Null userState overload.
        /// </summary>
        public void StoreLoginPictureAsync(byte[] data, int SessionID, int ResidentID) {
            this.StoreLoginPictureAsync(data, SessionID, ResidentID, null);
        }
        
        /// <summary>
        /// Caches the three delegates on first use, then hands the boxed arguments to InvokeAsync.
        /// </summary>
        public void StoreLoginPictureAsync(byte[] data, int SessionID, int ResidentID, object userState) {
            if ((this.onBeginStoreLoginPictureDelegate == null)) {
                this.onBeginStoreLoginPictureDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginStoreLoginPicture);
            }
            if ((this.onEndStoreLoginPictureDelegate == null)) {
                this.onEndStoreLoginPictureDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndStoreLoginPicture);
            }
            if ((this.onStoreLoginPictureCompletedDelegate == null)) {
                this.onStoreLoginPictureCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnStoreLoginPictureCompleted);
            }
            // Order data, SessionID, ResidentID matches the indexes read in
            // OnBeginStoreLoginPicture.
            base.InvokeAsync(this.onBeginStoreLoginPictureDelegate, new object[] {
                        data,
                        SessionID,
                        ResidentID}, this.onEndStoreLoginPictureDelegate, this.onStoreLoginPictureCompletedDelegate, userState);
        }
        
        /// <summary>
        /// Returns a plain string rather than a response wrapper object; the blocking call waits
        /// for it on the calling thread.
        /// </summary>
        public string GetBookData(System.Guid LoginTicket, string BookName) {
            return base.Channel.GetBookData(LoginTicket, BookName);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetBookData(System.Guid LoginTicket, string BookName, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginGetBookData(LoginTicket, BookName, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public string EndGetBookData(System.IAsyncResult result) {
            return base.Channel.EndGetBookData(result);
        }
        
        /// <summary>
        /// Index 0 is the unboxed Guid ticket and index 1 the BookName string, which may be null
        /// after the reference cast.
        /// </summary>
        private System.IAsyncResult OnBeginGetBookData(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            string BookName = ((string)(inValues[1]));
            return this.BeginGetBookData(LoginTicket, BookName, callback, asyncState);
        }
        
        /// <summary>
        /// The string reference itself becomes element 0 of e.Results; no boxing is involved
        /// because string is a reference type.
        /// </summary>
        private object[] OnEndGetBookData(System.IAsyncResult result) {
            string retVal = this.EndGetBookData(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Raises GetBookDataCompleted only when subscribed; otherwise the returned string is
        /// discarded.
        /// </summary>
        private void OnGetBookDataCompleted(object state) {
            if ((this.GetBookDataCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.GetBookDataCompleted(this, new GetBookDataCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Passes a null userState to the full overload.
        /// </summary>
        public void GetBookDataAsync(System.Guid LoginTicket, string BookName) {
            this.GetBookDataAsync(LoginTicket, BookName, null);
        }
        
        /// <summary>
        /// Lazily builds and reuses this operation's begin, end and completion delegates.
        /// </summary>
        public void GetBookDataAsync(System.Guid LoginTicket, string BookName, object userState) {
            if ((this.onBeginGetBookDataDelegate == null)) {
                this.onBeginGetBookDataDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginGetBookData);
            }
            if ((this.onEndGetBookDataDelegate == null)) {
                this.onEndGetBookDataDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndGetBookData);
            }
            if ((this.onGetBookDataCompletedDelegate == null)) {
                this.onGetBookDataCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetBookDataCompleted);
            }
            // Ticket first and BookName second, matching OnBeginGetBookData's indexes.
            base.InvokeAsync(this.onBeginGetBookDataDelegate, new object[] {
                        LoginTicket,
                        BookName}, this.onEndGetBookDataDelegate, this.onGetBookDataCompletedDelegate, userState);
        }
        
        /// <summary>
        /// Returns the service's bool directly. The parameter here is spelled Bookname, while
        /// GetBookData uses BookName, which matters to callers that use named arguments.
        /// </summary>
        public bool SaveBookData(System.Guid LoginTicket, string Bookname, string Value) {
            return base.Channel.SaveBookData(LoginTicket, Bookname, Value);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginSaveBookData(System.Guid LoginTicket, string Bookname, string Value, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginSaveBookData(LoginTicket, Bookname, Value, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public bool EndSaveBookData(System.IAsyncResult result) {
            return base.Channel.EndSaveBookData(result);
        }
    }
}
