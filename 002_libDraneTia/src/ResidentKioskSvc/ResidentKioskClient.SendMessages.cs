/*
 * Client calls to a resident kiosk service for message approval, saving, sending, drafts, bulk and
 * attachment sends, and video visitation invites, each passed through to the ClientBase channel.
 * Most operations come in three forms: a blocking call, a Begin/End pair, and an event-based
 * ...Async method with a matching Completed event. The event-based form packs its arguments into
 * an object array and gives InvokeAsync three cached delegates. InvokeAsync then calls the OnBegin
 * helper, which unpacks the array by position and calls Begin, and later the OnEnd helper, which
 * calls End and returns a one-element array. Last, it posts the OnCompleted helper, which raises
 * the event. The delegate fields are created on first use and shared by every later call of the
 * same operation on this client, while per-call data travels only in userState and the
 * IAsyncResult.
 */
namespace libDraneTia.ResidentKioskSvc {
    
    
    /// <remarks/>
    public partial class ResidentKioskClient : System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>, libDraneTia.ResidentKioskSvc.ResidentKiosk {
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginSetEmailApproveStatus(System.Guid LoginTicket, bool Status, System.AsyncCallback callback, object asyncState) {
            // Forwards straight to the channel with no checks, so a null callback or asyncState
            // reaches the channel unchanged; the returned IAsyncResult must later be passed to
            // EndSetEmailApproveStatus to get the response or see any error.
            return base.Channel.BeginSetEmailApproveStatus(LoginTicket, Status, callback, asyncState);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public libDraneTia.ResidentKioskSvc.GenericResponse EndSetEmailApproveStatus(System.IAsyncResult result) {
            // Must receive the IAsyncResult from BeginSetEmailApproveStatus on this channel; a
            // service fault or communication failure is raised here, not in Begin.
            return base.Channel.EndSetEmailApproveStatus(result);
        }
        
        /// <summary>
        /// Used only as the BeginOperationDelegate that InvokeAsync calls; inValues is the array
        /// built in SetEmailApproveStatusAsync, so position 0 must stay the ticket and position 1
        /// the status flag.
        /// </summary>
        private System.IAsyncResult OnBeginSetEmailApproveStatus(object[] inValues, System.AsyncCallback callback, object asyncState) {
            // Unboxing needs the exact boxed type: a Guid in slot 0 unboxes, but anything else
            // there throws InvalidCastException.
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            bool Status = ((bool)(inValues[1]));
            // Returns the channel's IAsyncResult so that InvokeAsync can later hand that same
            // object to OnEndSetEmailApproveStatus.
            return this.BeginSetEmailApproveStatus(LoginTicket, Status, callback, asyncState);
        }
        
        /// <summary>
        /// Used as the EndOperationDelegate; whatever array it returns becomes e.Results in the
        /// completion callback.
        /// </summary>
        private object[] OnEndSetEmailApproveStatus(System.IAsyncResult result) {
            // Any exception thrown by End is left to propagate; InvokeAsync then reports it
            // through e.Error, so it does not reach the Async caller directly.
            libDraneTia.ResidentKioskSvc.GenericResponse retVal = this.EndSetEmailApproveStatus(result);
            // Holds exactly one element, the GenericResponse, so the event args are built from a
            // one-item Results array with the response at index 0.
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Runs as the SendOrPostCallback that InvokeAsync posts once the call finishes, so with a
        /// captured SynchronizationContext, such as a UI thread, handlers run on that context.
        /// </summary>
        private void OnSetEmailApproveStatusCompleted(object state) {
            // With no subscriber the outcome, including any error, is dropped without notice, so
            // callers must subscribe before starting the call to see the result.
            if ((this.SetEmailApproveStatusCompleted != null)) {
                // The state object posted by InvokeAsync is its InvokeAsyncCompletedEventArgs,
                // which carries Results, Error, Cancelled and UserState.
                System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                // Error, Cancelled and UserState are copied across unchanged; Results is the
                // one-element array from OnEndSetEmailApproveStatus.
                this.SetEmailApproveStatusCompleted(this, new SetEmailApproveStatusCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <remarks/>
        public void SetEmailApproveStatusAsync(System.Guid LoginTicket, bool Status) {
            // Passes null as userState, so handlers of this call see e.UserState as null and
            // cannot tell it apart from other calls made the same way.
            this.SetEmailApproveStatusAsync(LoginTicket, Status, null);
        }
        
        /// <remarks/>
        public void SetEmailApproveStatusAsync(System.Guid LoginTicket, bool Status, object userState) {
            // Each delegate is built on the first Async call and then reused, so later calls of
            // this operation allocate only the argument array.
            if ((this.onBeginSetEmailApproveStatusDelegate == null)) {
                this.onBeginSetEmailApproveStatusDelegate = new System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.BeginOperationDelegate(this.OnBeginSetEmailApproveStatus);
            }
            if ((this.onEndSetEmailApproveStatusDelegate == null)) {
                this.onEndSetEmailApproveStatusDelegate = new System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.EndOperationDelegate(this.OnEndSetEmailApproveStatus);
            }
            // The completed callback is wrapped as a SendOrPostCallback because InvokeAsync posts
            // it through the async operation, not calls it directly.
            if ((this.onSetEmailApproveStatusCompletedDelegate == null)) {
                this.onSetEmailApproveStatusCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnSetEmailApproveStatusCompleted);
            }
            // The array order here, ticket then status, is the contract read by
            // OnBeginSetEmailApproveStatus; reordering one side without the other breaks unboxing
            // at run time.
            base.InvokeAsync(this.onBeginSetEmailApproveStatusDelegate, new object[] {
                        LoginTicket,
                        Status}, this.onEndSetEmailApproveStatusDelegate, this.onSetEmailApproveStatusCompletedDelegate, userState);
        }
        
        /// <remarks/>
        public libDraneTia.ResidentKioskSvc.SaveMessageResponse SaveNewMessage(
                    System.Guid LoginTicket, 
                    System.Guid ToEntityGUID, 
                    string Subject, 
                    string MessageText, 
                    System.Guid ParentGUID) {
            // Blocks the calling thread until the service replies; faults and communication
            // failures surface as exceptions from this call.
            return base.Channel.SaveNewMessage(LoginTicket, ToEntityGUID, Subject, MessageText, ParentGUID);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginSaveNewMessage(System.Guid LoginTicket, System.Guid ToEntityGUID, string Subject, string MessageText, System.Guid ParentGUID, System.AsyncCallback callback, object asyncState) {
            // Strings and Guids are passed through as given; a null Subject or MessageText is not
            // checked here and reaches the channel unchanged.
            return base.Channel.BeginSaveNewMessage(LoginTicket, ToEntityGUID, Subject, MessageText, ParentGUID, callback, asyncState);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public libDraneTia.ResidentKioskSvc.SaveMessageResponse EndSaveNewMessage(System.IAsyncResult result) {
            // Completes the pair started by BeginSaveNewMessage and returns its
            // SaveMessageResponse, raising any error from the call.
            return base.Channel.EndSaveNewMessage(result);
        }
        
        /// <summary>
        /// Reads the five-slot array built in SaveNewMessageAsync: 0 ticket, 1 recipient, 2
        /// subject, 3 text, 4 parent.
        /// </summary>
        private System.IAsyncResult OnBeginSaveNewMessage(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            System.Guid ToEntityGUID = ((System.Guid)(inValues[1]));
            // Casting a null object to string yields null without an exception, so a null Subject
            // passes through this unpacking step.
            string Subject = ((string)(inValues[2]));
            string MessageText = ((string)(inValues[3]));
            System.Guid ParentGUID = ((System.Guid)(inValues[4]));
            // The order of arguments here must match the Begin signature, which differs from the
            // order in which some other operations take the same values.
            return this.BeginSaveNewMessage(LoginTicket, ToEntityGUID, Subject, MessageText, ParentGUID, callback, asyncState);
        }
        
        /// <summary>
        /// Wraps the SaveMessageResponse as the single Results entry that
        /// SaveNewMessageCompletedEventArgs is built from.
        /// </summary>
        private object[] OnEndSaveNewMessage(System.IAsyncResult result) {
            libDraneTia.ResidentKioskSvc.SaveMessageResponse retVal = this.EndSaveNewMessage(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Posted by InvokeAsync after OnEndSaveNewMessage has run or failed; if End threw, e.Error
        /// carries that exception.
        /// </summary>
        private void OnSaveNewMessageCompleted(object state) {
            if ((this.SaveNewMessageCompleted != null)) {
                System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                // A new event args object is built for each completion, so handlers may keep it
                // without it being reused by a later call.
                this.SaveNewMessageCompleted(this, new SaveNewMessageCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <remarks/>
        public void SaveNewMessageAsync(
                    System.Guid LoginTicket, 
                    System.Guid ToEntityGUID, 
                    string Subject, 
                    string MessageText, 
                    System.Guid ParentGUID) {
            // Convenience overload that forwards all five values with a null userState.
            this.SaveNewMessageAsync(LoginTicket, ToEntityGUID, Subject, MessageText, ParentGUID, null);
        }
        
        /// <remarks/>
        public void SaveNewMessageAsync(
                    System.Guid LoginTicket, 
                    System.Guid ToEntityGUID, 
                    string Subject, 
                    string MessageText, 
                    System.Guid ParentGUID, 
                    object userState) {
            // The three checks run on every call, but only the first call of this operation on a
            // client instance creates the delegates.
            if ((this.onBeginSaveNewMessageDelegate == null)) {
                this.onBeginSaveNewMessageDelegate = new System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.BeginOperationDelegate(this.OnBeginSaveNewMessage);
            }
            if ((this.onEndSaveNewMessageDelegate == null)) {
                this.onEndSaveNewMessageDelegate = new System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.EndOperationDelegate(this.OnEndSaveNewMessage);
            }
            if ((this.onSaveNewMessageCompletedDelegate == null)) {
                this.onSaveNewMessageCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnSaveNewMessageCompleted);
            }
            // Five values are packed here; adding a parameter means changing this array, the
            // unpacking in OnBeginSaveNewMessage and the Begin call together.
            base.InvokeAsync(this.onBeginSaveNewMessageDelegate, new object[] {
                        LoginTicket,
                        ToEntityGUID,
                        Subject,
                        MessageText,
                        ParentGUID}, this.onEndSaveNewMessageDelegate, this.onSaveNewMessageCompletedDelegate, userState);
        }
        
        /// <remarks/>
        public libDraneTia.ResidentKioskSvc.SendMessageResponse SendInitialMessage(
                    System.Guid LoginTicket, 
                    libDraneTia.ResidentKioskSvc.clContact ToEntityContact, 
                    string Subject, 
                    string MessageText, 
                    System.Guid ParentGUID, 
                    libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes MessageType, 
                    System.Guid KioskGUID) {
            // Takes a clContact object for the recipient instead of a Guid, plus message type and
            // kiosk values, and blocks until the SendMessageResponse arrives.
            return base.Channel.SendInitialMessage(LoginTicket, ToEntityContact, Subject, MessageText, ParentGUID, MessageType, KioskGUID);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginSendInitialMessage(System.Guid LoginTicket, libDraneTia.ResidentKioskSvc.clContact ToEntityContact, string Subject, string MessageText, System.Guid ParentGUID, libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes MessageType, System.Guid KioskGUID, System.AsyncCallback callback, object asyncState) {
            // The nine arguments are passed through in declaration order; callback and asyncState
            // are handed to the channel for the async pattern.
            return base.Channel.BeginSendInitialMessage(LoginTicket, ToEntityContact, Subject, MessageText, ParentGUID, MessageType, KioskGUID, callback, asyncState);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public libDraneTia.ResidentKioskSvc.SendMessageResponse EndSendInitialMessage(System.IAsyncResult result) {
            // Must get the IAsyncResult from BeginSendInitialMessage; the response type here is
            // SendMessageResponse, the same type returned by SendMessageAttachment and
            // SendMessage.
            return base.Channel.EndSendInitialMessage(result);
        }
        
        /// <summary>
        /// Unpacks a seven-slot array: 0 ticket, 1 contact, 2 subject, 3 text, 4 parent, 5 message
        /// type, 6 kiosk.
        /// </summary>
        private System.IAsyncResult OnBeginSendInitialMessage(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            // The contact is a reference type, so a null in slot 1 casts to null instead of
            // throwing.
            libDraneTia.ResidentKioskSvc.clContact ToEntityContact = ((libDraneTia.ResidentKioskSvc.clContact)(inValues[1]));
            string Subject = ((string)(inValues[2]));
            string MessageText = ((string)(inValues[3]));
            System.Guid ParentGUID = ((System.Guid)(inValues[4]));
            // The enum was boxed as EntityMessageMessageTypes in SendInitialMessageAsync, so it
            // unboxes here; a boxed int in this slot would throw.
            libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes MessageType = ((libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes)(inValues[5]));
            System.Guid KioskGUID = ((System.Guid)(inValues[6]));
            // The callback given here is the one InvokeAsync supplies, which drives the call on to
            // OnEndSendInitialMessage.
            return this.BeginSendInitialMessage(LoginTicket, ToEntityContact, Subject, MessageText, ParentGUID, MessageType, KioskGUID, callback, asyncState);
        }
        
        /// <summary>
        /// The End call inside may throw; InvokeAsync reports that exception through e.Error
        /// instead of the caller seeing it here.
        /// </summary>
        private object[] OnEndSendInitialMessage(System.IAsyncResult result) {
            libDraneTia.ResidentKioskSvc.SendMessageResponse retVal = this.EndSendInitialMessage(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Turns the posted InvokeAsyncCompletedEventArgs into SendInitialMessageCompletedEventArgs
        /// for subscribers.
        /// </summary>
        private void OnSendInitialMessageCompleted(object state) {
            if ((this.SendInitialMessageCompleted != null)) {
                System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                // The event is read twice, in the null check and in the call; handlers are raised
                // with this client as the sender.
                this.SendInitialMessageCompleted(this, new SendInitialMessageCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <remarks/>
        public void SendInitialMessageAsync(System.Guid LoginTicket, libDraneTia.ResidentKioskSvc.clContact ToEntityContact, string Subject, string MessageText, System.Guid ParentGUID, libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes MessageType, System.Guid KioskGUID) {
            // Forwards to the userState overload with null.
            this.SendInitialMessageAsync(LoginTicket, ToEntityContact, Subject, MessageText, ParentGUID, MessageType, KioskGUID, null);
        }
        
        /// <remarks/>
        public void SendInitialMessageAsync(System.Guid LoginTicket, libDraneTia.ResidentKioskSvc.clContact ToEntityContact, string Subject, string MessageText, System.Guid ParentGUID, libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes MessageType, System.Guid KioskGUID, object userState) {
            // The Begin, End and Completed delegates for this operation are cached in their own
            // fields, separate from those of the other operations.
            if ((this.onBeginSendInitialMessageDelegate == null)) {
                this.onBeginSendInitialMessageDelegate = new System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.BeginOperationDelegate(this.OnBeginSendInitialMessage);
            }
            if ((this.onEndSendInitialMessageDelegate == null)) {
                this.onEndSendInitialMessageDelegate = new System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.EndOperationDelegate(this.OnEndSendInitialMessage);
            }
            if ((this.onSendInitialMessageCompletedDelegate == null)) {
                this.onSendInitialMessageCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnSendInitialMessageCompleted);
            }
            // Slot positions 0 to 6 set here must match the reads in OnBeginSendInitialMessage;
            // for example, MessageType goes in at index 5 and is read back from index 5.
            base.InvokeAsync(this.onBeginSendInitialMessageDelegate, new object[] {
                        LoginTicket,
                        ToEntityContact,
                        Subject,
                        MessageText,
                        ParentGUID,
                        MessageType,
                        KioskGUID}, this.onEndSendInitialMessageDelegate, this.onSendInitialMessageCompletedDelegate, userState);
        }
        
        /// <remarks/>
        public libDraneTia.ResidentKioskSvc.SendDraftResult SendDraft(System.Guid LoginTicket, libDraneTia.ResidentKioskSvc.WSEntityMessage Draft, libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes MessageType, System.Guid KioskGUID) {
            // Sends an existing WSEntityMessage draft along with a message type and kiosk; the
            // draft object is passed as given, with no checks here.
            return base.Channel.SendDraft(LoginTicket, Draft, MessageType, KioskGUID);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginSendDraft(System.Guid LoginTicket, libDraneTia.ResidentKioskSvc.WSEntityMessage Draft, libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes MessageType, System.Guid KioskGUID, System.AsyncCallback callback, object asyncState) {
            // The IAsyncResult returned here is what EndSendDraft needs to get the
            // SendDraftResult.
            return base.Channel.BeginSendDraft(LoginTicket, Draft, MessageType, KioskGUID, callback, asyncState);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public libDraneTia.ResidentKioskSvc.SendDraftResult EndSendDraft(System.IAsyncResult result) {
            // Returns SendDraftResult, a type used by no other operation here, and raises any
            // failure of the draft send.
            return base.Channel.EndSendDraft(result);
        }
        
        /// <summary>
        /// Reads four slots: 0 ticket, 1 draft, 2 message type, 3 kiosk, matching the array in
        /// SendDraftAsync.
        /// </summary>
        private System.IAsyncResult OnBeginSendDraft(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            // A null draft casts without an exception and is passed on unchanged to
            // BeginSendDraft.
            libDraneTia.ResidentKioskSvc.WSEntityMessage Draft = ((libDraneTia.ResidentKioskSvc.WSEntityMessage)(inValues[1]));
            libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes MessageType = ((libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes)(inValues[2]));
            System.Guid KioskGUID = ((System.Guid)(inValues[3]));
            // Starts the channel call with the InvokeAsync callback so that completion continues
            // into OnEndSendDraft.
            return this.BeginSendDraft(LoginTicket, Draft, MessageType, KioskGUID, callback, asyncState);
        }
        
        /// <summary>
        /// One-element result array; index 0 holds the SendDraftResult for
        /// SendDraftCompletedEventArgs.
        /// </summary>
        private object[] OnEndSendDraft(System.IAsyncResult result) {
            libDraneTia.ResidentKioskSvc.SendDraftResult retVal = this.EndSendDraft(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Raises SendDraftCompleted only when someone has subscribed; otherwise the result is
        /// discarded.
        /// </summary>
        private void OnSendDraftCompleted(object state) {
            if ((this.SendDraftCompleted != null)) {
                System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                // Cancelled is taken from the posted args as is; nothing in this client sets it.
                this.SendDraftCompleted(this, new SendDraftCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <remarks/>
        public void SendDraftAsync(System.Guid LoginTicket, libDraneTia.ResidentKioskSvc.WSEntityMessage Draft, libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes MessageType, System.Guid KioskGUID) {
            // Null userState overload; handlers see e.UserState as null.
            this.SendDraftAsync(LoginTicket, Draft, MessageType, KioskGUID, null);
        }
        
        /// <remarks/>
        public void SendDraftAsync(System.Guid LoginTicket, libDraneTia.ResidentKioskSvc.WSEntityMessage Draft, libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes MessageType, System.Guid KioskGUID, object userState) {
            // Creates the SendDraft delegates once per client instance and reuses them on later
            // calls.
            if ((this.onBeginSendDraftDelegate == null)) {
                this.onBeginSendDraftDelegate = new System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.BeginOperationDelegate(this.OnBeginSendDraft);
            }
            if ((this.onEndSendDraftDelegate == null)) {
                this.onEndSendDraftDelegate = new System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.EndOperationDelegate(this.OnEndSendDraft);
            }
            if ((this.onSendDraftCompletedDelegate == null)) {
                this.onSendDraftCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnSendDraftCompleted);
            }
            // Packs four values in the order that OnBeginSendDraft reads them, ticket first and
            // kiosk last.
            base.InvokeAsync(this.onBeginSendDraftDelegate, new object[] {
                        LoginTicket,
                        Draft,
                        MessageType,
                        KioskGUID}, this.onEndSendDraftDelegate, this.onSendDraftCompletedDelegate, userState);
        }
        
        /// <remarks/>
        public libDraneTia.ResidentKioskSvc.SendBulkMessageResponse SendMessageAttachmentToMany(
                    System.Guid LoginTicket, 
                    System.Guid SendingEntityGUID, 
                    System.Guid[] ToEntityGUIDs, 
                    string Subject, 
                    string MessageText, 
                    System.Guid ParentGUID, 
                    libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes MessageType, 
                    System.Guid KioskGUID, 
                    libDraneTia.ResidentKioskSvc.WSEntityDocument AttachmentDocument, 
                    bool BulkSend) {
            // Bulk form that takes a sender Guid, an array of recipient Guids, an attachment
            // document and a BulkSend flag, and returns a SendBulkMessageResponse; a null or empty
            // recipient array is not checked here.
            return base.Channel.SendMessageAttachmentToMany(LoginTicket, SendingEntityGUID, ToEntityGUIDs, Subject, MessageText, ParentGUID, MessageType, KioskGUID, AttachmentDocument, BulkSend);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginSendMessageAttachmentToMany(System.Guid LoginTicket, System.Guid SendingEntityGUID, System.Guid[] ToEntityGUIDs, string Subject, string MessageText, System.Guid ParentGUID, libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes MessageType, System.Guid KioskGUID, libDraneTia.ResidentKioskSvc.WSEntityDocument AttachmentDocument, bool BulkSend, System.AsyncCallback callback, object asyncState) {
            // Passes all ten operation arguments plus callback and asyncState straight to the
            // channel's Begin method.
            return base.Channel.BeginSendMessageAttachmentToMany(LoginTicket, SendingEntityGUID, ToEntityGUIDs, Subject, MessageText, ParentGUID, MessageType, KioskGUID, AttachmentDocument, BulkSend, callback, asyncState);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public libDraneTia.ResidentKioskSvc.SendBulkMessageResponse EndSendMessageAttachmentToMany(System.IAsyncResult result) {
            // Returns the SendBulkMessageResponse from the matching Begin call, or throws the
            // error from that call.
            return base.Channel.EndSendMessageAttachmentToMany(result);
        }
        
        /// <summary>
        /// Unpacks ten slots, 0 through 9; this is the largest array in these methods, so index
        /// mistakes are easiest to make here.
        /// </summary>
        private System.IAsyncResult OnBeginSendMessageAttachmentToMany(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            System.Guid SendingEntityGUID = ((System.Guid)(inValues[1]));
            // The recipient array is cast as a reference, so the same array object the caller
            // passed is handed on to Begin.
            System.Guid[] ToEntityGUIDs = ((System.Guid[])(inValues[2]));
            string Subject = ((string)(inValues[3]));
            string MessageText = ((string)(inValues[4]));
            System.Guid ParentGUID = ((System.Guid)(inValues[5]));
            libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes MessageType = ((libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes)(inValues[6]));
            System.Guid KioskGUID = ((System.Guid)(inValues[7]));
            // The attachment at slot 8 is a reference type; null passes the cast.
            libDraneTia.ResidentKioskSvc.WSEntityDocument AttachmentDocument = ((libDraneTia.ResidentKioskSvc.WSEntityDocument)(inValues[8]));
            // BulkSend sits in the last slot, index 9, and must be a boxed bool.
            bool BulkSend = ((bool)(inValues[9]));
            // The argument order matches the public Begin signature exactly, sender before
            // recipients.
            return this.BeginSendMessageAttachmentToMany(LoginTicket, SendingEntityGUID, ToEntityGUIDs, Subject, MessageText, ParentGUID, MessageType, KioskGUID, AttachmentDocument, BulkSend, callback, asyncState);
        }
        
        /// <summary>
        /// Wraps the bulk response as the only Results entry.
        /// </summary>
        private object[] OnEndSendMessageAttachmentToMany(System.IAsyncResult result) {
            libDraneTia.ResidentKioskSvc.SendBulkMessageResponse retVal = this.EndSendMessageAttachmentToMany(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Fires SendMessageAttachmentToManyCompleted with the posted error, cancel flag and user
        /// state.
        /// </summary>
        private void OnSendMessageAttachmentToManyCompleted(object state) {
            if ((this.SendMessageAttachmentToManyCompleted != null)) {
                System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                // The event args are built from e.Results, which holds the single element returned
                // by OnEndSendMessageAttachmentToMany.
                this.SendMessageAttachmentToManyCompleted(this, new SendMessageAttachmentToManyCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <remarks/>
        public void SendMessageAttachmentToManyAsync(System.Guid LoginTicket, System.Guid SendingEntityGUID, System.Guid[] ToEntityGUIDs, string Subject, string MessageText, System.Guid ParentGUID, libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes MessageType, System.Guid KioskGUID, libDraneTia.ResidentKioskSvc.WSEntityDocument AttachmentDocument, bool BulkSend) {
            // Forwards the ten values with a null userState.
            this.SendMessageAttachmentToManyAsync(LoginTicket, SendingEntityGUID, ToEntityGUIDs, Subject, MessageText, ParentGUID, MessageType, KioskGUID, AttachmentDocument, BulkSend, null);
        }
        
        /// <remarks/>
        public void SendMessageAttachmentToManyAsync(System.Guid LoginTicket, System.Guid SendingEntityGUID, System.Guid[] ToEntityGUIDs, string Subject, string MessageText, System.Guid ParentGUID, libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes MessageType, System.Guid KioskGUID, libDraneTia.ResidentKioskSvc.WSEntityDocument AttachmentDocument, bool BulkSend, object userState) {
            // The three delegates for this operation are set up lazily; each check runs on every
            // call.
            if ((this.onBeginSendMessageAttachmentToManyDelegate == null)) {
                this.onBeginSendMessageAttachmentToManyDelegate = new System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.BeginOperationDelegate(this.OnBeginSendMessageAttachmentToMany);
            }
            if ((this.onEndSendMessageAttachmentToManyDelegate == null)) {
                this.onEndSendMessageAttachmentToManyDelegate = new System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.EndOperationDelegate(this.OnEndSendMessageAttachmentToMany);
            }
            if ((this.onSendMessageAttachmentToManyCompletedDelegate == null)) {
                this.onSendMessageAttachmentToManyCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnSendMessageAttachmentToManyCompleted);
            }
            // The ten values go into slots 0 to 9 in parameter order; for example, KioskGUID is at
            // index 7 and AttachmentDocument at index 8, as OnBeginSendMessageAttachmentToMany
            // expects.
            base.InvokeAsync(this.onBeginSendMessageAttachmentToManyDelegate, new object[] {
                        LoginTicket,
                        SendingEntityGUID,
                        ToEntityGUIDs,
                        Subject,
                        MessageText,
                        ParentGUID,
                        MessageType,
                        KioskGUID,
                        AttachmentDocument,
                        BulkSend}, this.onEndSendMessageAttachmentToManyDelegate, this.onSendMessageAttachmentToManyCompletedDelegate, userState);
        }
        
        /// <remarks/>
        public libDraneTia.ResidentKioskSvc.SendMessageResponse SendMessageAttachment(System.Guid LoginTicket, System.Guid ToEntityGUID, string Subject, string MessageText, System.Guid ParentGUID, libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes MessageType, System.Guid KioskGUID, libDraneTia.ResidentKioskSvc.WSEntityDocument AttachmentDocument) {
            // Single-recipient form with an attachment; blocks until the SendMessageResponse
            // returns.
            return base.Channel.SendMessageAttachment(LoginTicket, ToEntityGUID, Subject, MessageText, ParentGUID, MessageType, KioskGUID, AttachmentDocument);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginSendMessageAttachment(System.Guid LoginTicket, System.Guid ToEntityGUID, string Subject, string MessageText, System.Guid ParentGUID, libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes MessageType, System.Guid KioskGUID, libDraneTia.ResidentKioskSvc.WSEntityDocument AttachmentDocument, System.AsyncCallback callback, object asyncState) {
            // The ten arguments, including callback and asyncState, are passed in signature order.
            return base.Channel.BeginSendMessageAttachment(LoginTicket, ToEntityGUID, Subject, MessageText, ParentGUID, MessageType, KioskGUID, AttachmentDocument, callback, asyncState);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public libDraneTia.ResidentKioskSvc.SendMessageResponse EndSendMessageAttachment(System.IAsyncResult result) {
            // Ends a SendMessageAttachment call; the IAsyncResult must come from
            // BeginSendMessageAttachment.
            return base.Channel.EndSendMessageAttachment(result);
        }
        
        /// <summary>
        /// Reads eight slots: 0 ticket, 1 recipient, 2 subject, 3 text, 4 parent, 5 type, 6 kiosk,
        /// 7 attachment.
        /// </summary>
        private System.IAsyncResult OnBeginSendMessageAttachment(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            System.Guid ToEntityGUID = ((System.Guid)(inValues[1]));
            string Subject = ((string)(inValues[2]));
            string MessageText = ((string)(inValues[3]));
            System.Guid ParentGUID = ((System.Guid)(inValues[4]));
            libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes MessageType = ((libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes)(inValues[5]));
            System.Guid KioskGUID = ((System.Guid)(inValues[6]));
            // The attachment is the last slot, index 7; the array has no bulk flag, unlike the
            // to-many form.
            libDraneTia.ResidentKioskSvc.WSEntityDocument AttachmentDocument = ((libDraneTia.ResidentKioskSvc.WSEntityDocument)(inValues[7]));
            // Starts the channel call so that InvokeAsync's callback later runs
            // OnEndSendMessageAttachment.
            return this.BeginSendMessageAttachment(LoginTicket, ToEntityGUID, Subject, MessageText, ParentGUID, MessageType, KioskGUID, AttachmentDocument, callback, asyncState);
        }
        
        /// <summary>
        /// The SendMessageResponse becomes Results[0] for SendMessageAttachmentCompletedEventArgs.
        /// </summary>
        private object[] OnEndSendMessageAttachment(System.IAsyncResult result) {
            libDraneTia.ResidentKioskSvc.SendMessageResponse retVal = this.EndSendMessageAttachment(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Runs on the posted context after the call ends, not on the thread that finished the
        /// network call.
        /// </summary>
        private void OnSendMessageAttachmentCompleted(object state) {
            if ((this.SendMessageAttachmentCompleted != null)) {
                System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                // Builds the event args from the posted values and raises the event with this
                // client as the sender.
                this.SendMessageAttachmentCompleted(this, new SendMessageAttachmentCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <remarks/>
        public void SendMessageAttachmentAsync(System.Guid LoginTicket, System.Guid ToEntityGUID, string Subject, string MessageText, System.Guid ParentGUID, libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes MessageType, System.Guid KioskGUID, libDraneTia.ResidentKioskSvc.WSEntityDocument AttachmentDocument) {
            // Null userState overload.
            this.SendMessageAttachmentAsync(LoginTicket, ToEntityGUID, Subject, MessageText, ParentGUID, MessageType, KioskGUID, AttachmentDocument, null);
        }
        
        /// <remarks/>
        public void SendMessageAttachmentAsync(System.Guid LoginTicket, System.Guid ToEntityGUID, string Subject, string MessageText, System.Guid ParentGUID, libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes MessageType, System.Guid KioskGUID, libDraneTia.ResidentKioskSvc.WSEntityDocument AttachmentDocument, object userState) {
            // Reuses the cached delegates after the first call of this operation.
            if ((this.onBeginSendMessageAttachmentDelegate == null)) {
                this.onBeginSendMessageAttachmentDelegate = new System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.BeginOperationDelegate(this.OnBeginSendMessageAttachment);
            }
            if ((this.onEndSendMessageAttachmentDelegate == null)) {
                this.onEndSendMessageAttachmentDelegate = new System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.EndOperationDelegate(this.OnEndSendMessageAttachment);
            }
            if ((this.onSendMessageAttachmentCompletedDelegate == null)) {
                this.onSendMessageAttachmentCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnSendMessageAttachmentCompleted);
            }
            // Eight values packed in the order read by OnBeginSendMessageAttachment.
            base.InvokeAsync(this.onBeginSendMessageAttachmentDelegate, new object[] {
                        LoginTicket,
                        ToEntityGUID,
                        Subject,
                        MessageText,
                        ParentGUID,
                        MessageType,
                        KioskGUID,
                        AttachmentDocument}, this.onEndSendMessageAttachmentDelegate, this.onSendMessageAttachmentCompletedDelegate, userState);
        }
        
        /// <remarks/>
        public libDraneTia.ResidentKioskSvc.SendBulkMessageResponse SendMessageToMany(System.Guid LoginTicket, System.Guid[] ToEntityGUIDs, string Subject, string MessageText, System.Guid ParentGUID, libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes MessageType, System.Guid KioskGUID) {
            // Sends one subject and text to an array of recipient Guids and blocks for the
            // SendBulkMessageResponse; unlike the attachment form, there is no sender Guid or bulk
            // flag.
            return base.Channel.SendMessageToMany(LoginTicket, ToEntityGUIDs, Subject, MessageText, ParentGUID, MessageType, KioskGUID);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginSendMessageToMany(System.Guid LoginTicket, System.Guid[] ToEntityGUIDs, string Subject, string MessageText, System.Guid ParentGUID, libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes MessageType, System.Guid KioskGUID, System.AsyncCallback callback, object asyncState) {
            // Hands the seven operation arguments plus callback and state to the channel's Begin
            // method.
            return base.Channel.BeginSendMessageToMany(LoginTicket, ToEntityGUIDs, Subject, MessageText, ParentGUID, MessageType, KioskGUID, callback, asyncState);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public libDraneTia.ResidentKioskSvc.SendBulkMessageResponse EndSendMessageToMany(System.IAsyncResult result) {
            // Completes a SendMessageToMany call started with BeginSendMessageToMany.
            return base.Channel.EndSendMessageToMany(result);
        }
        
        /// <summary>
        /// Seven slots: 0 ticket, 1 recipients, 2 subject, 3 text, 4 parent, 5 type, 6 kiosk.
        /// </summary>
        private System.IAsyncResult OnBeginSendMessageToMany(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            // The recipient array comes from slot 1 here, but from slot 2 in the attachment form,
            // because that form has a sender Guid before it.
            System.Guid[] ToEntityGUIDs = ((System.Guid[])(inValues[1]));
            string Subject = ((string)(inValues[2]));
            string MessageText = ((string)(inValues[3]));
            System.Guid ParentGUID = ((System.Guid)(inValues[4]));
            libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes MessageType = ((libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes)(inValues[5]));
            System.Guid KioskGUID = ((System.Guid)(inValues[6]));
            // Passes the unpacked values in the Begin signature order.
            return this.BeginSendMessageToMany(LoginTicket, ToEntityGUIDs, Subject, MessageText, ParentGUID, MessageType, KioskGUID, callback, asyncState);
        }
        
        /// <summary>
        /// Wraps the bulk response as the single Results entry.
        /// </summary>
        private object[] OnEndSendMessageToMany(System.IAsyncResult result) {
            libDraneTia.ResidentKioskSvc.SendBulkMessageResponse retVal = this.EndSendMessageToMany(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Raises SendMessageToManyCompleted if anyone is subscribed; otherwise the outcome is
        /// dropped.
        /// </summary>
        private void OnSendMessageToManyCompleted(object state) {
            if ((this.SendMessageToManyCompleted != null)) {
                System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                // The posted args' Results, Error, Cancelled and UserState are passed to the new
                // event args unchanged.
                this.SendMessageToManyCompleted(this, new SendMessageToManyCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <remarks/>
        public void SendMessageToManyAsync(System.Guid LoginTicket, System.Guid[] ToEntityGUIDs, string Subject, string MessageText, System.Guid ParentGUID, libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes MessageType, System.Guid KioskGUID) {
            // Null userState overload.
            this.SendMessageToManyAsync(LoginTicket, ToEntityGUIDs, Subject, MessageText, ParentGUID, MessageType, KioskGUID, null);
        }
        
        /// <remarks/>
        public void SendMessageToManyAsync(System.Guid LoginTicket, System.Guid[] ToEntityGUIDs, string Subject, string MessageText, System.Guid ParentGUID, libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes MessageType, System.Guid KioskGUID, object userState) {
            // Sets up the SendMessageToMany delegates once per client instance.
            if ((this.onBeginSendMessageToManyDelegate == null)) {
                this.onBeginSendMessageToManyDelegate = new System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.BeginOperationDelegate(this.OnBeginSendMessageToMany);
            }
            if ((this.onEndSendMessageToManyDelegate == null)) {
                this.onEndSendMessageToManyDelegate = new System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.EndOperationDelegate(this.OnEndSendMessageToMany);
            }
            if ((this.onSendMessageToManyCompletedDelegate == null)) {
                this.onSendMessageToManyCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnSendMessageToManyCompleted);
            }
            // The seven values must stay in the order read by OnBeginSendMessageToMany.
            base.InvokeAsync(this.onBeginSendMessageToManyDelegate, new object[] {
                        LoginTicket,
                        ToEntityGUIDs,
                        Subject,
                        MessageText,
                        ParentGUID,
                        MessageType,
                        KioskGUID}, this.onEndSendMessageToManyDelegate, this.onSendMessageToManyCompletedDelegate, userState);
        }
        
        /// <remarks/>
        public libDraneTia.ResidentKioskSvc.SendVideoVisitationInviteResponse SendVideoVisitationInvite(System.Guid LoginTicket, System.Guid KioskGUID, System.Guid ToEntityGUID) {
            // Takes the kiosk before the recipient, the opposite of the message operations, and
            // blocks for a SendVideoVisitationInviteResponse.
            return base.Channel.SendVideoVisitationInvite(LoginTicket, KioskGUID, ToEntityGUID);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginSendVideoVisitationInvite(System.Guid LoginTicket, System.Guid KioskGUID, System.Guid ToEntityGUID, System.AsyncCallback callback, object asyncState) {
            // Arguments are forwarded in the same kiosk-then-recipient order as the blocking call.
            return base.Channel.BeginSendVideoVisitationInvite(LoginTicket, KioskGUID, ToEntityGUID, callback, asyncState);
        }
        
        /// <remarks/>
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public libDraneTia.ResidentKioskSvc.SendVideoVisitationInviteResponse EndSendVideoVisitationInvite(System.IAsyncResult result) {
            // Returns the invite response from the matching Begin call, or throws its error.
            return base.Channel.EndSendVideoVisitationInvite(result);
        }
        
        /// <summary>
        /// Reads three Guid slots: 0 ticket, 1 kiosk, 2 recipient.
        /// </summary>
        private System.IAsyncResult OnBeginSendVideoVisitationInvite(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            System.Guid KioskGUID = ((System.Guid)(inValues[1]));
            System.Guid ToEntityGUID = ((System.Guid)(inValues[2]));
            // Swapping slots 1 and 2 would not throw, since both are Guids, so a wrong order here
            // would go unnoticed and send the kiosk and recipient values in each other's places.
            return this.BeginSendVideoVisitationInvite(LoginTicket, KioskGUID, ToEntityGUID, callback, asyncState);
        }
        
        /// <summary>
        /// One-element result array holding the invite response.
        /// </summary>
        private object[] OnEndSendVideoVisitationInvite(System.IAsyncResult result) {
            libDraneTia.ResidentKioskSvc.SendVideoVisitationInviteResponse retVal = this.EndSendVideoVisitationInvite(result);
            return new object[] {
                    retVal};
        }
        
        /// <summary>
        /// Raises SendVideoVisitationInviteCompleted on the posted context when a handler is
        /// attached.
        /// </summary>
        private void OnSendVideoVisitationInviteCompleted(object state) {
            if ((this.SendVideoVisitationInviteCompleted != null)) {
                System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                // Builds the invite event args from the posted InvokeAsyncCompletedEventArgs.
                this.SendVideoVisitationInviteCompleted(this, new SendVideoVisitationInviteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        /// <remarks/>
        public void SendVideoVisitationInviteAsync(System.Guid LoginTicket, System.Guid KioskGUID, System.Guid ToEntityGUID) {
            // Null userState overload.
            this.SendVideoVisitationInviteAsync(LoginTicket, KioskGUID, ToEntityGUID, null);
        }
        
        /// <remarks/>
        public void SendVideoVisitationInviteAsync(System.Guid LoginTicket, System.Guid KioskGUID, System.Guid ToEntityGUID, object userState) {
            // Creates the three invite delegates on the first Async call and reuses them
            // afterwards.
            if ((this.onBeginSendVideoVisitationInviteDelegate == null)) {
                this.onBeginSendVideoVisitationInviteDelegate = new System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.BeginOperationDelegate(this.OnBeginSendVideoVisitationInvite);
            }
            if ((this.onEndSendVideoVisitationInviteDelegate == null)) {
                this.onEndSendVideoVisitationInviteDelegate = new System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.EndOperationDelegate(this.OnEndSendVideoVisitationInvite);
            }
            if ((this.onSendVideoVisitationInviteCompletedDelegate == null)) {
                this.onSendVideoVisitationInviteCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnSendVideoVisitationInviteCompleted);
            }
            // The kiosk goes in at index 1 and the recipient at index 2, matching the reads in
            // OnBeginSendVideoVisitationInvite.
            base.InvokeAsync(this.onBeginSendVideoVisitationInviteDelegate, new object[] {
                        LoginTicket,
                        KioskGUID,
                        ToEntityGUID}, this.onEndSendVideoVisitationInviteDelegate, this.onSendVideoVisitationInviteCompletedDelegate, userState);
        }
        
        /// <remarks/>
        public libDraneTia.ResidentKioskSvc.SendMessageResponse SendMessage(System.Guid LoginTicket, System.Guid ToEntityGUID, string Subject, string MessageText, System.Guid ParentGUID, libDraneTia.ResidentKioskSvc.EntityMessageMessageTypes MessageType, System.Guid KioskGUID) {
            // Blocking single-recipient send that returns a SendMessageResponse; the arguments go
            // to the channel in declaration order with no checks here.
            return base.Channel.SendMessage(LoginTicket, ToEntityGUID, Subject, MessageText, ParentGUID, MessageType, KioskGUID);
        }
    }
}
