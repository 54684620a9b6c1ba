/*
 * Exposes the kiosk service's messaging, draft, contact-list, subscription and issue-list
 * operations on one WCF client in up to three calling styles: a blocking method that forwards
 * straight to base.Channel, a Begin/End pair over the channel's IAsyncResult pattern, and an
 * event-based XxxAsync method. The event-based path runs through ClientBase.InvokeAsync. The
 * XxxAsync method packs the arguments into an object array, the matching OnBegin method unpacks
 * them by position and calls Begin, and OnEnd calls End and wraps the reply in an array.
 * OnCompleted then raises the operation's Completed event. Each operation's three delegates are
 * built on first use and kept in instance fields for later calls.
 */
namespace libDraneTia.ResidentKioskSvc {
    using System;
    
    
    public partial class ResidentKioskClient : System.ServiceModel.ClientBase<ResidentKiosk>, ResidentKiosk {
        
        /// <summary>
        /// Starts the send on the channel and returns at once. The caller must later pass the
        /// returned IAsyncResult to EndSendMessage, which is also where a failed call throws its
        /// exception. The attribute only hides the method from editor completion in the default
        /// view; callers can still use it.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginSendMessage(System.Guid LoginTicket, System.Guid ToEntityGUID, string Subject, string MessageText, System.Guid ParentGUID, libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes MessageType, System.Guid KioskGUID, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginSendMessage(LoginTicket, ToEntityGUID, Subject, MessageText, ParentGUID, MessageType, KioskGUID, callback, asyncState);
        }
        
        /// <summary>
        /// Blocks until the call behind result finishes, then returns the service reply or rethrows
        /// the failure. The result must come from BeginSendMessage on this same client, because the
        /// channel matches it to its own pending call.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public SendMessageResponse EndSendMessage(System.IAsyncResult result) {
            return base.Channel.EndSendMessage(result);
        }
        
        /// <summary>
        /// Begin delegate handed to InvokeAsync. inValues is the array built in SendMessageAsync,
        /// so each index here must match the order used there. If an element moves, the cast
        /// throws, or a value of the same type goes to the wrong parameter without any error.
        /// </summary>
        private System.IAsyncResult OnBeginSendMessage(object[] inValues, System.AsyncCallback callback, object asyncState) {
            // Unboxing to Guid throws if the slot holds null or a boxed value of another type. The
            // string slots below accept null and pass it on unchanged.
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            System.Guid ToEntityGUID = ((System.Guid)(inValues[1]));
            string Subject = ((string)(inValues[2]));
            string MessageText = ((string)(inValues[3]));
            System.Guid ParentGUID = ((System.Guid)(inValues[4]));
            libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes MessageType = ((libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes)(inValues[5]));
            System.Guid KioskGUID = ((System.Guid)(inValues[6]));
            // The callback and asyncState from InvokeAsync pass through untouched, so
            // InvokeAsync's own completion handling runs when the channel call ends.
            return this.BeginSendMessage(LoginTicket, ToEntityGUID, Subject, MessageText, ParentGUID, MessageType, KioskGUID, callback, asyncState);
        }
        
        /// <summary>
        /// End delegate, run when the channel call completes. The one-element array it returns
        /// becomes Results on the InvokeAsyncCompletedEventArgs. If EndSendMessage throws,
        /// InvokeAsync catches the exception and reports it through Error, so it does not reach the
        /// caller.
        /// </summary>
        private object[] OnEndSendMessage(System.IAsyncResult result) {
            libDraneTia.ResidentKioskSvc.SendMessageResponse retVal = this.EndSendMessage(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Completion callback that InvokeAsync posts back. state is the
        /// InvokeAsyncCompletedEventArgs that InvokeAsync built for this call, so the cast below
        /// depends on this method being wired only through SendMessageAsync.
        /// </summary>
        private void OnSendMessageCompleted(object state) {
            // With no subscriber, the reply and any error are dropped here. Nothing is rethrown to
            // whoever called SendMessageAsync.
            if ((this.SendMessageCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                // Copies the results, error, cancel flag and userState into the operation-specific
                // args type, which is what handlers receive. The client itself is passed as the
                // sender.
                this.SendMessageCompleted(this, new SendMessageCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Convenience overload that passes a null userState. When several sends run at once, a
        /// handler therefore cannot tell them apart by UserState.
        /// </summary>
        public void SendMessageAsync(System.Guid LoginTicket, System.Guid ToEntityGUID, string Subject, string MessageText, System.Guid ParentGUID, libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes MessageType, System.Guid KioskGUID) {
            this.SendMessageAsync(LoginTicket, ToEntityGUID, Subject, MessageText, ParentGUID, MessageType, KioskGUID, null);
        }
        
        /// <summary>
        /// Returns immediately. The outcome arrives only through SendMessageCompleted, which is
        /// raised through the synchronization context captured when the call starts, such as the UI
        /// thread in a WinForms or WPF app.
        /// </summary>
        public void SendMessageAsync(System.Guid LoginTicket, System.Guid ToEntityGUID, string Subject, string MessageText, System.Guid ParentGUID, libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes MessageType, System.Guid KioskGUID, object userState) {
            // The three delegates are created on the first call and reused afterwards, so every
            // later call on this client shares the same instances. They bind only to this object's
            // methods and carry no per-call data; arguments travel in the array instead.
            if ((this.onBeginSendMessageDelegate == null)) {
                this.onBeginSendMessageDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginSendMessage);
            }
            if ((this.onEndSendMessageDelegate == null)) {
                this.onEndSendMessageDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndSendMessage);
            }
            if ((this.onSendMessageCompletedDelegate == null)) {
                this.onSendMessageCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnSendMessageCompleted);
            }
            // The order of this array sets the indexes that OnBeginSendMessage reads, from
            // LoginTicket at 0 through KioskGUID at 6.
            base.InvokeAsync(this.onBeginSendMessageDelegate, new object[] {
                        LoginTicket,
                        ToEntityGUID,
                        Subject,
                        MessageText,
                        ParentGUID,
                        MessageType,
                        KioskGUID}, this.onEndSendMessageDelegate, this.onSendMessageCompletedDelegate, userState);
        }
        
        /// <summary>
        /// Blocking send that adds a transport method to the SendMessage arguments. It waits for
        /// the service reply, and a communication failure or service fault is thrown from here.
        /// </summary>
        public SendMessageResponse SendMessageByTransportMethod(System.Guid LoginTicket, System.Guid ToEntityGUID, string Subject, string MessageText, System.Guid ParentGUID, libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes MessageType, System.Guid KioskGUID, libDraneTia.ResidentKioskSvc.EntityMessageTransportMethodType TransportMEthod) {
            return base.Channel.SendMessageByTransportMethod(LoginTicket, ToEntityGUID, Subject, MessageText, ParentGUID, MessageType, KioskGUID, TransportMEthod);
        }
        
        /// <summary>
        /// Same non-blocking start as BeginSendMessage, with the transport method as an eighth
        /// argument before the callback. Pair it with EndSendMessageByTransportMethod.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginSendMessageByTransportMethod(System.Guid LoginTicket, System.Guid ToEntityGUID, string Subject, string MessageText, System.Guid ParentGUID, libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes MessageType, System.Guid KioskGUID, libDraneTia.ResidentKioskSvc.EntityMessageTransportMethodType TransportMEthod, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginSendMessageByTransportMethod(LoginTicket, ToEntityGUID, Subject, MessageText, ParentGUID, MessageType, KioskGUID, TransportMEthod, callback, asyncState);
        }
        
        /// <summary>
        /// Returns the same SendMessageResponse type as the plain send. The result must come from
        /// BeginSendMessageByTransportMethod on this client.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public SendMessageResponse EndSendMessageByTransportMethod(System.IAsyncResult result) {
            return base.Channel.EndSendMessageByTransportMethod(result);
        }
        
        /// <summary>
        /// Unpacks the eight values built in SendMessageByTransportMethodAsync. Indexes 0 to 6
        /// follow the same layout as OnBeginSendMessage, and index 7 holds the transport method.
        /// </summary>
        private System.IAsyncResult OnBeginSendMessageByTransportMethod(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            System.Guid ToEntityGUID = ((System.Guid)(inValues[1]));
            string Subject = ((string)(inValues[2]));
            string MessageText = ((string)(inValues[3]));
            System.Guid ParentGUID = ((System.Guid)(inValues[4]));
            libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes MessageType = ((libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes)(inValues[5]));
            System.Guid KioskGUID = ((System.Guid)(inValues[6]));
            // Index 7 is the only slot this operation adds to the SendMessage layout, so the array
            // built in SendMessageByTransportMethodAsync must put the transport method last.
            libDraneTia.ResidentKioskSvc.EntityMessageTransportMethodType TransportMEthod = ((libDraneTia.ResidentKioskSvc.EntityMessageTransportMethodType)(inValues[7]));
            return this.BeginSendMessageByTransportMethod(LoginTicket, ToEntityGUID, Subject, MessageText, ParentGUID, MessageType, KioskGUID, TransportMEthod, callback, asyncState);
        }
        
        /// <summary>
        /// Wraps the reply in a one-element array, which reaches
        /// SendMessageByTransportMethodCompletedEventArgs as Results.
        /// </summary>
        private object[] OnEndSendMessageByTransportMethod(System.IAsyncResult result) {
            libDraneTia.ResidentKioskSvc.SendMessageResponse retVal = this.EndSendMessageByTransportMethod(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Raises SendMessageByTransportMethodCompleted through the posted context. When nobody has
        /// subscribed, the whole step is skipped and the reply is lost.
        /// </summary>
        private void OnSendMessageByTransportMethodCompleted(object state) {
            if ((this.SendMessageByTransportMethodCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.SendMessageByTransportMethodCompleted(this, new SendMessageByTransportMethodCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Overload with a null userState; it forwards all eight operation arguments unchanged.
        /// </summary>
        public void SendMessageByTransportMethodAsync(System.Guid LoginTicket, System.Guid ToEntityGUID, string Subject, string MessageText, System.Guid ParentGUID, libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes MessageType, System.Guid KioskGUID, libDraneTia.ResidentKioskSvc.EntityMessageTransportMethodType TransportMEthod) {
            this.SendMessageByTransportMethodAsync(LoginTicket, ToEntityGUID, Subject, MessageText, ParentGUID, MessageType, KioskGUID, TransportMEthod, null);
        }
        
        /// <summary>
        /// Event-based variant. Its delegates are cached in their own fields, separate from the
        /// plain SendMessage ones, so the two operations do not share callbacks or completion
        /// events.
        /// </summary>
        public void SendMessageByTransportMethodAsync(System.Guid LoginTicket, System.Guid ToEntityGUID, string Subject, string MessageText, System.Guid ParentGUID, libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes MessageType, System.Guid KioskGUID, libDraneTia.ResidentKioskSvc.EntityMessageTransportMethodType TransportMEthod, object userState) {
            if ((this.onBeginSendMessageByTransportMethodDelegate == null)) {
                this.onBeginSendMessageByTransportMethodDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginSendMessageByTransportMethod);
            }
            if ((this.onEndSendMessageByTransportMethodDelegate == null)) {
                this.onEndSendMessageByTransportMethodDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndSendMessageByTransportMethod);
            }
            if ((this.onSendMessageByTransportMethodCompletedDelegate == null)) {
                this.onSendMessageByTransportMethodCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnSendMessageByTransportMethodCompleted);
            }
            // Eight-element array; its order is the contract with
            // OnBeginSendMessageByTransportMethod.
            base.InvokeAsync(this.onBeginSendMessageByTransportMethodDelegate, new object[] {
                        LoginTicket,
                        ToEntityGUID,
                        Subject,
                        MessageText,
                        ParentGUID,
                        MessageType,
                        KioskGUID,
                        TransportMEthod}, this.onEndSendMessageByTransportMethodDelegate, this.onSendMessageByTransportMethodCompletedDelegate, userState);
        }
        
        /// <summary>
        /// Sends by MessageGUID instead of recipient, subject and text. It blocks for the reply,
        /// which uses the same SendMessageResponse type as the direct sends.
        /// </summary>
        public SendMessageResponse SendSavedMessage(System.Guid LoginTicket, System.Guid MessageGUID, libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes MessageType, System.Guid KioskGUID) {
            return base.Channel.SendSavedMessage(LoginTicket, MessageGUID, MessageType, KioskGUID);
        }
        
        /// <summary>
        /// Starts SendSavedMessage without blocking; finish it with EndSendSavedMessage.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginSendSavedMessage(System.Guid LoginTicket, System.Guid MessageGUID, libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes MessageType, System.Guid KioskGUID, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginSendSavedMessage(LoginTicket, MessageGUID, MessageType, KioskGUID, callback, asyncState);
        }
        
        /// <summary>
        /// Blocks on result and returns the reply, or rethrows whatever failed during the call.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public SendMessageResponse EndSendSavedMessage(System.IAsyncResult result) {
            return base.Channel.EndSendSavedMessage(result);
        }
        
        /// <summary>
        /// Four-slot layout matching SendSavedMessageAsync: ticket, message GUID, type and kiosk.
        /// MessageType sits at index 2 here, not at 5 as in the send operations, so these unpackers
        /// cannot be swapped between operations.
        /// </summary>
        private System.IAsyncResult OnBeginSendSavedMessage(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            System.Guid MessageGUID = ((System.Guid)(inValues[1]));
            libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes MessageType = ((libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes)(inValues[2]));
            System.Guid KioskGUID = ((System.Guid)(inValues[3]));
            return this.BeginSendSavedMessage(LoginTicket, MessageGUID, MessageType, KioskGUID, callback, asyncState);
        }
        
        /// <summary>
        /// One-element result array, handed on as Results to SendSavedMessageCompletedEventArgs.
        /// </summary>
        private object[] OnEndSendSavedMessage(System.IAsyncResult result) {
            libDraneTia.ResidentKioskSvc.SendMessageResponse retVal = this.EndSendSavedMessage(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Reports the completion, whether a reply or an error, only to SendSavedMessageCompleted
        /// subscribers.
        /// </summary>
        private void OnSendSavedMessageCompleted(object state) {
            if ((this.SendSavedMessageCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.SendSavedMessageCompleted(this, new SendSavedMessageCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Overload without a userState, which leaves UserState null in the completed args.
        /// </summary>
        public void SendSavedMessageAsync(System.Guid LoginTicket, System.Guid MessageGUID, libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes MessageType, System.Guid KioskGUID) {
            this.SendSavedMessageAsync(LoginTicket, MessageGUID, MessageType, KioskGUID, null);
        }
        
        /// <summary>
        /// Same lazy delegate setup as the other Async methods, using the SendSavedMessage fields.
        /// </summary>
        public void SendSavedMessageAsync(System.Guid LoginTicket, System.Guid MessageGUID, libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes MessageType, System.Guid KioskGUID, object userState) {
            if ((this.onBeginSendSavedMessageDelegate == null)) {
                this.onBeginSendSavedMessageDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginSendSavedMessage);
            }
            if ((this.onEndSendSavedMessageDelegate == null)) {
                this.onEndSendSavedMessageDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndSendSavedMessage);
            }
            if ((this.onSendSavedMessageCompletedDelegate == null)) {
                this.onSendSavedMessageCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnSendSavedMessageCompleted);
            }
            // The order here must match the four indexes read in OnBeginSendSavedMessage.
            base.InvokeAsync(this.onBeginSendSavedMessageDelegate, new object[] {
                        LoginTicket,
                        MessageGUID,
                        MessageType,
                        KioskGUID}, this.onEndSendSavedMessageDelegate, this.onSendSavedMessageCompletedDelegate, userState);
        }
        
        /// <summary>
        /// Blocking draft save with recipient, subject, text and parent id. Unlike the send
        /// operations, it takes no message type or kiosk id, and it returns SaveDraftResponse.
        /// </summary>
        public SaveDraftResponse SaveDraft(System.Guid LoginTicket, System.Guid ToEntityGUID, string Subject, string MessageText, System.Guid ParentGUID) {
            return base.Channel.SaveDraft(LoginTicket, ToEntityGUID, Subject, MessageText, ParentGUID);
        }
        
        /// <summary>
        /// Non-blocking start of SaveDraft. The five operation arguments come before the callback
        /// and state.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginSaveDraft(System.Guid LoginTicket, System.Guid ToEntityGUID, string Subject, string MessageText, System.Guid ParentGUID, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginSaveDraft(LoginTicket, ToEntityGUID, Subject, MessageText, ParentGUID, callback, asyncState);
        }
        
        /// <summary>
        /// Blocks until the SaveDraft call behind result ends, then returns its reply or rethrows
        /// its failure.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public SaveDraftResponse EndSaveDraft(System.IAsyncResult result) {
            return base.Channel.EndSaveDraft(result);
        }
        
        /// <summary>
        /// Reads the five slots that SaveDraftAsync packs. ParentGUID at index 4 is the last slot;
        /// this layout has no message type or kiosk entries.
        /// </summary>
        private System.IAsyncResult OnBeginSaveDraft(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            System.Guid ToEntityGUID = ((System.Guid)(inValues[1]));
            string Subject = ((string)(inValues[2]));
            string MessageText = ((string)(inValues[3]));
            System.Guid ParentGUID = ((System.Guid)(inValues[4]));
            return this.BeginSaveDraft(LoginTicket, ToEntityGUID, Subject, MessageText, ParentGUID, callback, asyncState);
        }
        
        /// <summary>
        /// Wraps the SaveDraft reply so that InvokeAsync can pass it on as Results.
        /// </summary>
        private object[] OnEndSaveDraft(System.IAsyncResult result) {
            libDraneTia.ResidentKioskSvc.SaveDraftResponse retVal = this.EndSaveDraft(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Raises SaveDraftCompleted with the reply or error. Without a subscriber, the result is
        /// dropped.
        /// </summary>
        private void OnSaveDraftCompleted(object state) {
            if ((this.SaveDraftCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.SaveDraftCompleted(this, new SaveDraftCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Overload with a null userState.
        /// </summary>
        public void SaveDraftAsync(System.Guid LoginTicket, System.Guid ToEntityGUID, string Subject, string MessageText, System.Guid ParentGUID) {
            this.SaveDraftAsync(LoginTicket, ToEntityGUID, Subject, MessageText, ParentGUID, null);
        }
        
        /// <summary>
        /// Builds the SaveDraft delegates on first use, then queues the call through InvokeAsync
        /// and returns without waiting.
        /// </summary>
        public void SaveDraftAsync(System.Guid LoginTicket, System.Guid ToEntityGUID, string Subject, string MessageText, System.Guid ParentGUID, object userState) {
            if ((this.onBeginSaveDraftDelegate == null)) {
                this.onBeginSaveDraftDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginSaveDraft);
            }
            if ((this.onEndSaveDraftDelegate == null)) {
                this.onEndSaveDraftDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndSaveDraft);
            }
            if ((this.onSaveDraftCompletedDelegate == null)) {
                this.onSaveDraftCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnSaveDraftCompleted);
            }
            // The argument order becomes indexes 0 to 4 in OnBeginSaveDraft.
            base.InvokeAsync(this.onBeginSaveDraftDelegate, new object[] {
                        LoginTicket,
                        ToEntityGUID,
                        Subject,
                        MessageText,
                        ParentGUID}, this.onEndSaveDraftDelegate, this.onSaveDraftCompletedDelegate, userState);
        }
        
        /// <summary>
        /// Edits a draft identified by an int MessageID, not by a Guid as SendSavedMessage is. It
        /// shares the SaveDraftResponse type with SaveDraft and DeleteDraft.
        /// </summary>
        public SaveDraftResponse UpdateDraft(System.Guid LoginTicket, int MessageID, string Subject, string MessageText) {
            return base.Channel.UpdateDraft(LoginTicket, MessageID, Subject, MessageText);
        }
        
        /// <summary>
        /// Starts UpdateDraft on the channel; finish it with EndUpdateDraft.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginUpdateDraft(System.Guid LoginTicket, int MessageID, string Subject, string MessageText, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginUpdateDraft(LoginTicket, MessageID, Subject, MessageText, callback, asyncState);
        }
        
        /// <summary>
        /// Completes the call started by BeginUpdateDraft and returns its SaveDraftResponse.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public SaveDraftResponse EndUpdateDraft(System.IAsyncResult result) {
            return base.Channel.EndUpdateDraft(result);
        }
        
        /// <summary>
        /// Unpacks the four values from UpdateDraftAsync: ticket, id, subject and text.
        /// </summary>
        private System.IAsyncResult OnBeginUpdateDraft(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            // UpdateDraftAsync boxes MessageID as an int. Unboxing to int needs exactly a boxed
            // int or a boxed enum with an int base, so a boxed long in this slot would throw.
            int MessageID = ((int)(inValues[1]));
            string Subject = ((string)(inValues[2]));
            string MessageText = ((string)(inValues[3]));
            return this.BeginUpdateDraft(LoginTicket, MessageID, Subject, MessageText, callback, asyncState);
        }
        
        /// <summary>
        /// One-element array carrying the UpdateDraft reply.
        /// </summary>
        private object[] OnEndUpdateDraft(System.IAsyncResult result) {
            libDraneTia.ResidentKioskSvc.SaveDraftResponse retVal = this.EndUpdateDraft(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Forwards the completion to UpdateDraftCompleted subscribers and does nothing when there
        /// are none.
        /// </summary>
        private void OnUpdateDraftCompleted(object state) {
            if ((this.UpdateDraftCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.UpdateDraftCompleted(this, new UpdateDraftCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Overload with a null userState.
        /// </summary>
        public void UpdateDraftAsync(System.Guid LoginTicket, int MessageID, string Subject, string MessageText) {
            this.UpdateDraftAsync(LoginTicket, MessageID, Subject, MessageText, null);
        }
        
        /// <summary>
        /// Lazily creates the UpdateDraft delegates, then starts the call and returns at once.
        /// </summary>
        public void UpdateDraftAsync(System.Guid LoginTicket, int MessageID, string Subject, string MessageText, object userState) {
            if ((this.onBeginUpdateDraftDelegate == null)) {
                this.onBeginUpdateDraftDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginUpdateDraft);
            }
            if ((this.onEndUpdateDraftDelegate == null)) {
                this.onEndUpdateDraftDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndUpdateDraft);
            }
            if ((this.onUpdateDraftCompletedDelegate == null)) {
                this.onUpdateDraftCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnUpdateDraftCompleted);
            }
            // The order here fixes indexes 0 to 3 for OnBeginUpdateDraft.
            base.InvokeAsync(this.onBeginUpdateDraftDelegate, new object[] {
                        LoginTicket,
                        MessageID,
                        Subject,
                        MessageText}, this.onEndUpdateDraftDelegate, this.onUpdateDraftCompletedDelegate, userState);
        }
        
        /// <summary>
        /// Deletes a draft by its int MessageID and blocks for the reply. The reply reuses the
        /// SaveDraftResponse type.
        /// </summary>
        public SaveDraftResponse DeleteDraft(System.Guid LoginTicket, int MessageID) {
            return base.Channel.DeleteDraft(LoginTicket, MessageID);
        }
        
        /// <summary>
        /// Starts DeleteDraft without blocking.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginDeleteDraft(System.Guid LoginTicket, int MessageID, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginDeleteDraft(LoginTicket, MessageID, callback, asyncState);
        }
        
        /// <summary>
        /// Waits for the DeleteDraft call behind result and returns its reply.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public SaveDraftResponse EndDeleteDraft(System.IAsyncResult result) {
            return base.Channel.EndDeleteDraft(result);
        }
        
        /// <summary>
        /// Two slots: the ticket at 0 and the int id at 1, as packed by DeleteDraftAsync.
        /// </summary>
        private System.IAsyncResult OnBeginDeleteDraft(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            int MessageID = ((int)(inValues[1]));
            return this.BeginDeleteDraft(LoginTicket, MessageID, callback, asyncState);
        }
        
        /// <summary>
        /// Wraps the DeleteDraft reply for Results.
        /// </summary>
        private object[] OnEndDeleteDraft(System.IAsyncResult result) {
            libDraneTia.ResidentKioskSvc.SaveDraftResponse retVal = this.EndDeleteDraft(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Raises DeleteDraftCompleted with the reply or error, and only when someone has
        /// subscribed.
        /// </summary>
        private void OnDeleteDraftCompleted(object state) {
            if ((this.DeleteDraftCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.DeleteDraftCompleted(this, new DeleteDraftCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Overload with a null userState.
        /// </summary>
        public void DeleteDraftAsync(System.Guid LoginTicket, int MessageID) {
            this.DeleteDraftAsync(LoginTicket, MessageID, null);
        }
        
        /// <summary>
        /// Lazily creates the DeleteDraft delegates, then starts the call and returns at once.
        /// </summary>
        public void DeleteDraftAsync(System.Guid LoginTicket, int MessageID, object userState) {
            if ((this.onBeginDeleteDraftDelegate == null)) {
                this.onBeginDeleteDraftDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginDeleteDraft);
            }
            if ((this.onEndDeleteDraftDelegate == null)) {
                this.onEndDeleteDraftDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndDeleteDraft);
            }
            if ((this.onDeleteDraftCompletedDelegate == null)) {
                this.onDeleteDraftCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnDeleteDraftCompleted);
            }
            // Two-element array read back by OnBeginDeleteDraft.
            base.InvokeAsync(this.onBeginDeleteDraftDelegate, new object[] {
                        LoginTicket,
                        MessageID}, this.onEndDeleteDraftDelegate, this.onDeleteDraftCompletedDelegate, userState);
        }
        
        /// <summary>
        /// Fetches the approved contact list for the ticket's session and blocks until the reply
        /// arrives.
        /// </summary>
        public clGetContactListResponse GetContactListApproved(System.Guid LoginTicket) {
            return base.Channel.GetContactListApproved(LoginTicket);
        }
        
        /// <summary>
        /// Starts GetContactListApproved without blocking.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetContactListApproved(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginGetContactListApproved(LoginTicket, callback, asyncState);
        }
        
        /// <summary>
        /// Completes GetContactListApproved and returns the clGetContactListResponse.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public clGetContactListResponse EndGetContactListApproved(System.IAsyncResult result) {
            return base.Channel.EndGetContactListApproved(result);
        }
        
        /// <summary>
        /// A single slot: the ticket at index 0.
        /// </summary>
        private System.IAsyncResult OnBeginGetContactListApproved(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            return this.BeginGetContactListApproved(LoginTicket, callback, asyncState);
        }
        
        /// <summary>
        /// Wraps the approved-list reply for Results.
        /// </summary>
        private object[] OnEndGetContactListApproved(System.IAsyncResult result) {
            libDraneTia.ResidentKioskSvc.clGetContactListResponse retVal = this.EndGetContactListApproved(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Raises GetContactListApprovedCompleted when it has subscribers; otherwise the list is
        /// discarded.
        /// </summary>
        private void OnGetContactListApprovedCompleted(object state) {
            if ((this.GetContactListApprovedCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.GetContactListApprovedCompleted(this, new GetContactListApprovedCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Overload with a null userState.
        /// </summary>
        public void GetContactListApprovedAsync(System.Guid LoginTicket) {
            this.GetContactListApprovedAsync(LoginTicket, null);
        }
        
        /// <summary>
        /// Lazily creates the GetContactListApproved delegates, then starts the call and returns at
        /// once.
        /// </summary>
        public void GetContactListApprovedAsync(System.Guid LoginTicket, object userState) {
            if ((this.onBeginGetContactListApprovedDelegate == null)) {
                this.onBeginGetContactListApprovedDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginGetContactListApproved);
            }
            if ((this.onEndGetContactListApprovedDelegate == null)) {
                this.onEndGetContactListApprovedDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndGetContactListApproved);
            }
            if ((this.onGetContactListApprovedCompletedDelegate == null)) {
                this.onGetContactListApprovedCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetContactListApprovedCompleted);
            }
            // One-element argument array matching OnBeginGetContactListApproved.
            base.InvokeAsync(this.onBeginGetContactListApprovedDelegate, new object[] {
                        LoginTicket}, this.onEndGetContactListApprovedDelegate, this.onGetContactListApprovedCompletedDelegate, userState);
        }
        
        /// <summary>
        /// Same shape as GetContactListApproved, with the same ticket argument and response type,
        /// but it calls the service's blocked-list operation.
        /// </summary>
        public clGetContactListResponse GetContactListBlocked(System.Guid LoginTicket) {
            return base.Channel.GetContactListBlocked(LoginTicket);
        }
        
        /// <summary>
        /// Starts GetContactListBlocked without blocking.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetContactListBlocked(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginGetContactListBlocked(LoginTicket, callback, asyncState);
        }
        
        /// <summary>
        /// Completes GetContactListBlocked and returns its list response.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public clGetContactListResponse EndGetContactListBlocked(System.IAsyncResult result) {
            return base.Channel.EndGetContactListBlocked(result);
        }
        
        /// <summary>
        /// Reads the ticket from index 0.
        /// </summary>
        private System.IAsyncResult OnBeginGetContactListBlocked(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            return this.BeginGetContactListBlocked(LoginTicket, callback, asyncState);
        }
        
        /// <summary>
        /// Wraps the blocked-list reply for Results.
        /// </summary>
        private object[] OnEndGetContactListBlocked(System.IAsyncResult result) {
            libDraneTia.ResidentKioskSvc.clGetContactListResponse retVal = this.EndGetContactListBlocked(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Raises GetContactListBlockedCompleted when it has subscribers; it uses its own args type
        /// even though the reply type matches the approved list.
        /// </summary>
        private void OnGetContactListBlockedCompleted(object state) {
            if ((this.GetContactListBlockedCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.GetContactListBlockedCompleted(this, new GetContactListBlockedCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Overload with a null userState.
        /// </summary>
        public void GetContactListBlockedAsync(System.Guid LoginTicket) {
            this.GetContactListBlockedAsync(LoginTicket, null);
        }
        
        /// <summary>
        /// The delegate fields here are separate from the approved-list ones, so handlers of the
        /// two list events stay apart.
        /// </summary>
        public void GetContactListBlockedAsync(System.Guid LoginTicket, object userState) {
            if ((this.onBeginGetContactListBlockedDelegate == null)) {
                this.onBeginGetContactListBlockedDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginGetContactListBlocked);
            }
            if ((this.onEndGetContactListBlockedDelegate == null)) {
                this.onEndGetContactListBlockedDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndGetContactListBlocked);
            }
            if ((this.onGetContactListBlockedCompletedDelegate == null)) {
                this.onGetContactListBlockedCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetContactListBlockedCompleted);
            }
            // One-element argument array read by OnBeginGetContactListBlocked.
            base.InvokeAsync(this.onBeginGetContactListBlockedDelegate, new object[] {
                        LoginTicket}, this.onEndGetContactListBlockedDelegate, this.onGetContactListBlockedCompletedDelegate, userState);
        }
        
        /// <summary>
        /// Takes no login ticket and returns nothing. It blocks until the service call finishes,
        /// and it reports failure only by throwing.
        /// </summary>
        public void ProcessSubscriptions() {
            base.Channel.ProcessSubscriptions();
        }
        
        /// <summary>
        /// Starts ProcessSubscriptions without blocking; there is no reply, only completion.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginProcessSubscriptions(System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginProcessSubscriptions(callback, asyncState);
        }
        
        /// <summary>
        /// Waits for completion. Its only output is an exception if the call failed.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public void EndProcessSubscriptions(System.IAsyncResult result) {
            base.Channel.EndProcessSubscriptions(result);
        }
        
        /// <summary>
        /// Ignores inValues, which is null because ProcessSubscriptionsAsync passes no argument
        /// array.
        /// </summary>
        private System.IAsyncResult OnBeginProcessSubscriptions(object[] inValues, System.AsyncCallback callback, object asyncState) {
            return this.BeginProcessSubscriptions(callback, asyncState);
        }
        
        /// <summary>
        /// Still calls End so that a failure of the call is raised and captured by InvokeAsync as
        /// Error.
        /// </summary>
        private object[] OnEndProcessSubscriptions(System.IAsyncResult result) {
            this.EndProcessSubscriptions(result);
            // There is no reply to carry, so Results is null for this operation.
            return null;
        }
        
        /// <summary>
        /// Completion for a void operation, so it needs no operation-specific args type.
        /// </summary>
        private void OnProcessSubscriptionsCompleted(object state) {
            if ((this.ProcessSubscriptionsCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                // Plain AsyncCompletedEventArgs carries only the error, the cancel flag and the
                // user state, because there are no results to expose.
                this.ProcessSubscriptionsCompleted(this, new System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Overload with a null userState.
        /// </summary>
        public void ProcessSubscriptionsAsync() {
            this.ProcessSubscriptionsAsync(null);
        }
        
        /// <summary>
        /// Same lazy delegate caching as the other operations, using the ProcessSubscriptions
        /// fields.
        /// </summary>
        public void ProcessSubscriptionsAsync(object userState) {
            if ((this.onBeginProcessSubscriptionsDelegate == null)) {
                this.onBeginProcessSubscriptionsDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginProcessSubscriptions);
            }
            if ((this.onEndProcessSubscriptionsDelegate == null)) {
                this.onEndProcessSubscriptionsDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndProcessSubscriptions);
            }
            if ((this.onProcessSubscriptionsCompletedDelegate == null)) {
                this.onProcessSubscriptionsCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnProcessSubscriptionsCompleted);
            }
            // Passes null as the argument array. OnBeginProcessSubscriptions must keep not reading
            // it, or it would fail on every call.
            base.InvokeAsync(this.onBeginProcessSubscriptionsDelegate, null, this.onEndProcessSubscriptionsDelegate, this.onProcessSubscriptionsCompletedDelegate, userState);
        }
        
        /// <summary>
        /// Fetches the issue list for one WorkflowID under the given ticket and blocks for the
        /// reply.
        /// </summary>
        public GetIssueListResponse GetIssueList(System.Guid LoginTicket, int WorkflowID) {
            return base.Channel.GetIssueList(LoginTicket, WorkflowID);
        }
        
        /// <summary>
        /// Starts GetIssueList without blocking.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetIssueList(System.Guid LoginTicket, int WorkflowID, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginGetIssueList(LoginTicket, WorkflowID, callback, asyncState);
        }
        
        /// <summary>
        /// Completes GetIssueList and returns its response.
        /// </summary>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public GetIssueListResponse EndGetIssueList(System.IAsyncResult result) {
            return base.Channel.EndGetIssueList(result);
        }
        
        /// <summary>
        /// Ticket at 0, int WorkflowID at 1, matching the array built in GetIssueListAsync.
        /// </summary>
        private System.IAsyncResult OnBeginGetIssueList(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            int WorkflowID = ((int)(inValues[1]));
            return this.BeginGetIssueList(LoginTicket, WorkflowID, callback, asyncState);
        }
        
        /// <summary>
        /// Wraps the issue-list reply for Results.
        /// </summary>
        private object[] OnEndGetIssueList(System.IAsyncResult result) {
            libDraneTia.ResidentKioskSvc.GetIssueListResponse retVal = this.EndGetIssueList(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Raises GetIssueListCompleted when it has subscribers; without one, the list and any
        /// error are discarded.
        /// </summary>
        private void OnGetIssueListCompleted(object state) {
            if ((this.GetIssueListCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.GetIssueListCompleted(this, new GetIssueListCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <summary>
        /// Overload with a null userState.
        /// </summary>
        public void GetIssueListAsync(System.Guid LoginTicket, int WorkflowID) {
            this.GetIssueListAsync(LoginTicket, WorkflowID, null);
        }
        
        /// <summary>
        /// Lazily creates the GetIssueList delegates, then queues the call and returns at once.
        /// </summary>
        public void GetIssueListAsync(System.Guid LoginTicket, int WorkflowID, object userState) {
            if ((this.onBeginGetIssueListDelegate == null)) {
                this.onBeginGetIssueListDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginGetIssueList);
            }
            if ((this.onEndGetIssueListDelegate == null)) {
                this.onEndGetIssueListDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndGetIssueList);
            }
            if ((this.onGetIssueListCompletedDelegate == null)) {
                this.onGetIssueListCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetIssueListCompleted);
            }
            // The order of this two-element array must stay in step with OnBeginGetIssueList.
            base.InvokeAsync(this.onBeginGetIssueListDelegate, new object[] {
                        LoginTicket,
                        WorkflowID}, this.onEndGetIssueListDelegate, this.onGetIssueListCompletedDelegate, userState);
        }
        
        /// <summary>
        /// Same arguments and response type as GetIssueList, sent to the separate
        /// GetClosedIssueList operation. It blocks until a reply or a fault arrives.
        /// </summary>
        public GetIssueListResponse GetClosedIssueList(System.Guid LoginTicket, int WorkflowID) {
            return base.Channel.GetClosedIssueList(LoginTicket, WorkflowID);
        }
    }
}
